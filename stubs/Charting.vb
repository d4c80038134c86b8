' STAND-IN for the chart control of System.Windows.Forms.DataVisualization (Mono's copy throws
' NotImplementedException on ChartAreas.Add). Only the types and members Battery Reader uses. The
' chart draws its first area's axes and grid, each series' points as lines, the legend and the
' titles; the X view zooms and maps pixels to values over that plot area; SaveImage writes the same
' drawing. Style-only properties are kept and not drawn.
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Windows.Forms

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum ChartDashStyle
        NotSet
        Dash
        DashDot
        DashDotDot
        Dot
        Solid
    End Enum

    Public Enum ChartImageAlignmentStyle
        TopLeft
        Top
        TopRight
    End Enum

    Public Enum ChartImageFormat
        Jpeg
        Png
        Bmp
    End Enum

    Public Enum ChartValueType
        Auto
        [Double]
        [String]
        DateTime
    End Enum

    Public Enum LegendStyle
        Column
        Row
        Table
    End Enum

    ''' <summary>
    ''' Only two chart types exist here, and the stub draws both the same way, as a two-pixel line
    ''' through the points; the library offers many more types and renders each differently.
    ''' </summary>
    Public Enum SeriesChartType
        Line
        FastLine
    End Enum

    Public Enum ChartElementType
        [Nothing]
        DataPoint
    End Enum

    Public Class Grid
        Public Property LineDashStyle As ChartDashStyle
    End Class

    Public Class TickMark
        Inherits Grid
    End Class

    Public Class LabelStyle
        Public Property Format As String = ""
    End Class

    Public Class AxisScaleView
        Private ReadOnly Axis As Axis
        Private Low As Double = Double.NaN, High As Double = Double.NaN

        Friend Sub New(ByVal Owner As Axis)
            Axis = Owner
        End Sub

        Public ReadOnly Property ViewMinimum As Double
            Get
                Return If(Double.IsNaN(Low), Axis.Minimum, Low)
            End Get
        End Property

        Public ReadOnly Property ViewMaximum As Double
            Get
                Return If(Double.IsNaN(High), Axis.Maximum, High)
            End Get
        End Property

        Public Sub Zoom(ByVal viewStart As Double, ByVal viewEnd As Double)
            Low = viewStart : High = viewEnd
            Axis.Redraw()
        End Sub

        ''' <summary>
        ''' ZoomReset here drops every zoom at once and returns to the full range, whereas the
        ''' library's parameterless ZoomReset undoes only the most recent zoom from its view
        ''' history.
        ''' </summary>
        Public Sub ZoomReset()
            Low = Double.NaN : High = Double.NaN
            Axis.Redraw()
        End Sub
    End Class

    Public Class Axis
        Friend Area As ChartArea
        Private ReadOnly IsX As Boolean
        Private Low As Double = Double.NaN, High As Double = Double.NaN

        Public Property LineDashStyle As ChartDashStyle
        Public ReadOnly Property MajorGrid As New Grid
        Public ReadOnly Property MinorGrid As New Grid
        Public ReadOnly Property MajorTickMark As New TickMark
        Public ReadOnly Property MinorTickMark As New TickMark
        Public ReadOnly Property LabelStyle As New LabelStyle
        Public ReadOnly Property ScaleView As AxisScaleView

        Friend Sub New(ByVal Owner As ChartArea, ByVal X As Boolean)
            Area = Owner : IsX = X
            ScaleView = New AxisScaleView(Me)
        End Sub

        ' A set limit, else the data's own range once there is data (NaN before).
        Public Property Minimum As Double
            Get
                ' With no set limit this returns the raw lowest or highest data value over every
                ' series in the chart; the library's automatic scale rounds to interval boundaries
                ' and assigns series to axes by area and axis type.
                Return If(Double.IsNaN(Low), DataRange(True), Low)
            End Get
            Set(ByVal value As Double)
                Low = value : Redraw()
            End Set
        End Property

        Public Property Maximum As Double
            Get
                Return If(Double.IsNaN(High), DataRange(False), High)
            End Get
            Set(ByVal value As Double)
                High = value : Redraw()
            End Set
        End Property

        Private Function DataRange(ByVal Lowest As Boolean) As Double
            Dim Found = Double.NaN
            If Area.Chart Is Nothing Then Return Found
            For Each S In Area.Chart.Series
                For Each P In S.Points
                    Dim V = If(IsX, P.XValue, P.YValues(0))
                    If Double.IsNaN(Found) OrElse (Lowest AndAlso V < Found) OrElse (Not Lowest AndAlso V > Found) Then Found = V
                Next
            Next
            Return Found
        End Function

        Friend Sub Redraw()
            If Area.Chart IsNot Nothing Then Area.Chart.Invalidate()
        End Sub

        ' The axis value at a pixel of the chart, over the plot area and the current view.
        Public Function PixelPositionToValue(ByVal position As Double) As Double
            Dim Plot = Area.Chart.PlotArea(Area.Chart.ClientSize)
            If IsX Then Return ScaleView.ViewMinimum + (position - Plot.Left) / Plot.Width * (ScaleView.ViewMaximum - ScaleView.ViewMinimum)
            Return ScaleView.ViewMinimum + (Plot.Bottom - position) / Plot.Height * (ScaleView.ViewMaximum - ScaleView.ViewMinimum)
        End Function
    End Class

    Public Class ChartArea
        Friend Chart As Chart
        Public Property Name As String = ""
        Public Property BackColor As Color = Color.Empty
        Public ReadOnly Property AxisX As Axis
        Public ReadOnly Property AxisY As Axis
        Public ReadOnly Property AxisX2 As Axis
        Public ReadOnly Property AxisY2 As Axis

        Public Sub New()
            AxisX = New Axis(Me, True) : AxisY = New Axis(Me, False)
            AxisX2 = New Axis(Me, True) : AxisY2 = New Axis(Me, False)
        End Sub
    End Class

    Public Class ElementPosition
        Public Property Auto As Boolean = True
        Public Property X As Single
        Public Property Y As Single
        Public Property Width As Single
        Public Property Height As Single
    End Class

    Public Class Legend
        Public Property Name As String = ""
        Public Property Alignment As StringAlignment
        Public Property BackColor As Color = Color.Empty
        Public Property BackImageAlignment As ChartImageAlignmentStyle
        Public Property LegendStyle As LegendStyle
        Public ReadOnly Property Position As New ElementPosition
    End Class

    Public Class Title
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property Alignment As ContentAlignment
        Public Property BackColor As Color = Color.Empty
    End Class

    Public Class PolygonAnnotation
        Public Property Name As String = ""
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)
        Friend Series As Series

        ' A date X value is kept as an OLE automation date, as the tooltips and exports read it.
        Public Function AddXY(ByVal xValue As Object, ByVal yValue As Object) As Integer
            Dim X = If(TypeOf xValue Is Date, CDate(xValue).ToOADate(), CDbl(xValue))
            Add(New DataPoint With {.XValue = X, .YValues = New Double() {CDbl(yValue)}})
            If Series.Chart IsNot Nothing Then Series.Chart.Invalidate()
            Return Count - 1
        End Function
    End Class

    Public Class Series
        Friend Chart As Chart
        Public Property Name As String = ""
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public Property ChartType As SeriesChartType
        Public Property Color As Color = Color.Empty
        Public Property XValueType As ChartValueType
        Public Property YValueType As ChartValueType
        Public ReadOnly Property Points As New DataPointCollection

        Public Sub New()
            Points.Series = Me
        End Sub

        Public Sub New(ByVal name As String)
            Me.New()
            Me.Name = name
        End Sub
    End Class

    Public Class ChartAreaCollection
        Inherits Collection(Of ChartArea)
        Friend Chart As Chart

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As ChartArea)
            item.Chart = Chart
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)
        Friend Chart As Chart

        Public Overloads Function Add(ByVal name As String) As Series
            Add = New Series(name)
            Add(Add)
        End Function

        Public Overloads Function IndexOf(ByVal name As String) As Integer
            For i = 0 To Count - 1
                If Item(i).Name = name Then Return i
            Next
            Return -1
        End Function

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Series)
            item.Chart = Chart
            MyBase.InsertItem(index, item)
            Chart.Invalidate()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            Chart.Invalidate()
        End Sub
    End Class

    Public Class HitTestResult
        Public Property ChartElementType As ChartElementType
        Public Property Series As Series
        Public Property PointIndex As Integer
    End Class

    Public Class ToolTipEventArgs
        Inherits EventArgs
        Public Property HitTestResult As HitTestResult
        Public Property Text As String = ""
    End Class

    Public Class Chart
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Public Property BorderlineColor As Color
        Public Property BorderlineDashStyle As ChartDashStyle
        Public ReadOnly Property ChartAreas As New ChartAreaCollection
        Public ReadOnly Property Series As New SeriesCollection
        Public ReadOnly Property Legends As New Collection(Of Legend)
        Public ReadOnly Property Titles As New Collection(Of Title)
        Public ReadOnly Property Annotations As New Collection(Of PolygonAnnotation)
        Public Event GetToolTipText(ByVal sender As Object, ByVal e As ToolTipEventArgs)

        Private ReadOnly Tip As New ToolTip
        Private TipText As String = ""

        Public Sub New()
            ChartAreas.Chart = Me
            Series.Chart = Me
            SetStyle(ControlStyles.AllPaintingInWmPaint, True)
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            Invalidate()
        End Sub

        ''' <summary>
        ''' The plot area uses fixed margins of 70 pixels at the left, 30 at the top and 20 at the
        ''' right, and 60 pixels of height are reserved for the top and bottom margins together,
        ''' whatever the labels, titles or legend need; the library lays the inner plot out from
        ''' those elements.
        ''' </summary>
        Friend Function PlotArea(ByVal Size As Size) As Rectangle
            Return New Rectangle(70, 30, Math.Max(Size.Width - 90, 1), Math.Max(Size.Height - 60, 1))
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Draw(e.Graphics, ClientSize)
        End Sub

        Private Sub Draw(ByVal G As Graphics, ByVal Size As Size)
            G.Clear(BackColor)
            If BorderlineDashStyle <> ChartDashStyle.NotSet Then
                Using Border As New Pen(BorderlineColor)
                    G.DrawRectangle(Border, 0, 0, Size.Width - 1, Size.Height - 1)
                End Using
            End If
            ' Every title is drawn at the same top-left spot, so several titles overlap; their
            ' Alignment and BackColor are ignored.
            For Each T In Titles
                G.DrawString(T.Text, Font, Brushes.Black, 6, 6)
            Next
            ' The legend strip is built from the Series collection alone; the Legends entries,
            ' their Position, LegendStyle and Alignment take no part, and Annotations are never
            ' drawn.
            Dim LegendX As Single = Size.Width * 0.3F
            For Each S In Series
                Using Mark As New SolidBrush(S.Color)
                    G.FillRectangle(Mark, LegendX, 10, 18, 6)
                End Using
                G.DrawString(S.Name, Font, Brushes.Black, LegendX + 22, 5)
                LegendX += 30 + G.MeasureString(S.Name, Font).Width
            Next
            If ChartAreas.Count = 0 Then Return
            Dim Plot = PlotArea(Size)
            Dim X = ChartAreas(0).AxisX, Y = ChartAreas(0).AxisY
            Dim X0 = X.ScaleView.ViewMinimum, X1 = X.ScaleView.ViewMaximum
            Dim Y0 = Y.ScaleView.ViewMinimum, Y1 = Y.ScaleView.ViewMaximum
            If Double.IsNaN(X0) OrElse X1 <= X0 Then X0 = If(Double.IsNaN(X0), 0, X0) : X1 = X0 + 1.0 / 1440
            If Double.IsNaN(Y0) OrElse Y1 <= Y0 Then Y0 = If(Double.IsNaN(Y0), 0, Y0) : Y1 = Y0 + 1
            Using GridPen As New Pen(Color.Gray) With {.DashStyle = Drawing2D.DashStyle.Dot}
                ' The grid always has five equal divisions on each axis, with no interval or tick
                ' settings, and only the first chart area is drawn.
                For i = 0 To 5
                    Dim Gx = Plot.Left + Plot.Width * i / 5.0F, Gy = Plot.Bottom - Plot.Height * i / 5.0F
                    G.DrawLine(GridPen, Gx, Plot.Top, Gx, Plot.Bottom)
                    G.DrawLine(GridPen, Plot.Left, Gy, Plot.Right, Gy)
                    Dim Xv = X0 + (X1 - X0) * i / 5, Yv = Y0 + (Y1 - Y0) * i / 5
                    Dim XText = If(ChartAreas(0).AxisX.LabelStyle.Format <> "" AndAlso Series.Count > 0 AndAlso Series(0).XValueType = ChartValueType.DateTime,
                                   DateTime.FromOADate(Xv).ToString(X.LabelStyle.Format), Xv.ToString("0.###"))
                    G.DrawString(XText, Font, Brushes.Black, Gx - 15, Plot.Bottom + 4)
                    G.DrawString(Yv.ToString(If(Y.LabelStyle.Format = "", "0.###", Y.LabelStyle.Format)), Font, Brushes.Black, 2, Gy - 7)
                Next
            End Using
            G.DrawRectangle(Pens.Black, Plot)
            G.SetClip(Plot)
            ' All series are drawn in the first area regardless of their ChartArea name, and a
            ' series with fewer than two points draws nothing.
            For Each S In Series
                If S.Points.Count < 2 Then Continue For
                Dim Line = S.Points.Select(Function(P) New PointF(CSng(Plot.Left + (P.XValue - X0) / (X1 - X0) * Plot.Width),
                                                                  CSng(Plot.Bottom - (P.YValues(0) - Y0) / (Y1 - Y0) * Plot.Height))).ToArray()
                Using LinePen As New Pen(S.Color, 2)
                    G.DrawLines(LinePen, Line)
                End Using
            Next
            G.ResetClip()
        End Sub

        Public Sub SaveImage(ByVal imageStream As Stream, ByVal format As ImageFormat)
            Using Image As New Bitmap(Math.Max(Width, 1), Math.Max(Height, 1))
                Using G = Graphics.FromImage(Image)
                    Draw(G, Image.Size)
                End Using
                Image.Save(imageStream, format)
            End Using
        End Sub

        Public Sub SaveImage(ByVal imageFileName As String, ByVal format As ImageFormat)
            Using Target As New FileStream(imageFileName, FileMode.Create)
                SaveImage(Target, format)
            End Using
        End Sub

        ' Hovering near a point asks the program for its tooltip text.
        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If ChartAreas.Count = 0 Then Return
            Dim Args As New ToolTipEventArgs With {.HitTestResult = New HitTestResult}
            Dim X = ChartAreas(0).AxisX.PixelPositionToValue(e.X), Y = ChartAreas(0).AxisY
            ' A point counts as hit when it lies within five pixels' worth of X and a twentieth of
            ' the Y range from the cursor, and the last such point wins; the library hit-tests the
            ' drawn geometry instead.
            Dim Near = (ChartAreas(0).AxisX.ScaleView.ViewMaximum - ChartAreas(0).AxisX.ScaleView.ViewMinimum) * 5 / PlotArea(ClientSize).Width
            For Each S In Series
                For i = 0 To S.Points.Count - 1
                    If Math.Abs(S.Points(i).XValue - X) <= Near AndAlso Math.Abs(Y.PixelPositionToValue(e.Y) - S.Points(i).YValues(0)) <= (Y.Maximum - Y.Minimum) / 20 Then
                        Args.HitTestResult = New HitTestResult With {.ChartElementType = ChartElementType.DataPoint, .Series = S, .PointIndex = i}
                    End If
                Next
            Next
            RaiseEvent GetToolTipText(Me, Args)
            If Args.Text <> TipText Then
                TipText = Args.Text
                Tip.SetToolTip(Me, TipText)
            End If
        End Sub
    End Class

End Namespace
