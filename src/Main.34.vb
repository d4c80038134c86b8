' Handles the output actions of the trend-graph tab. A right-click on the voltage, current or
' temperature chart builds a context menu whose items export chart data to CSV, copy a chart image
' to the clipboard or save chart images as PNG files. Chart_MouseUp records the clicked chart in
' the shared fields SenderChart and oChart, and the action methods read those fields, so they act
' on whichever chart was last released over. The CSV exports clear
' NewGauges_Data_Flash.InterruptAllowed while writing and afterwards run any timer work requested
' meanwhile. The CSV and image-file actions catch their own exceptions and hand them to
' ShowThreadExceptionDialog on a new thread.
Option Explicit On
Option Strict On

Imports System
Imports System.Windows.Forms
Imports System.IO
Imports System.Threading
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography
Imports Microsoft.Win32
Imports System.Math
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Threading.Thread
Imports System.ComponentModel

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally guarantees the base Form disposal runs even if disposing the component container
        ' throws.
        Try
            ' Managed components are released only on an explicit Dispose call (disposing True),
            ' not during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region "TAB 3 Code: Trend Graph View"

    '*********************************************************************************************
    ' Context Menu related code
    '*********************************************************************************************
    Private Sub Chart_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VoltageChart.MouseUp, TemperatureChart.MouseUp, CurrentChart.MouseUp
        ' All three menus are cleared first, so a menu built for a previously clicked chart never
        ' stays attached to it.
        VoltageChart.ContextMenu = Nothing
        CurrentChart.ContextMenu = Nothing
        TemperatureChart.ContextMenu = Nothing
        ' A fresh menu is built on every mouse-up. Its items capture no chart; they act on
        ' whatever oChart and SenderChart hold when the item is clicked.
        Dim CMenu = New ContextMenu
        ' sender is compared by reference with each chart. SenderChart becomes the label used in
        ' the menu text and the CSV default file name, and oChart becomes the chart the actions
        ' work on.
        If sender Is VoltageChart Then
            SenderChart = "Volt."
            oChart = VoltageChart
        End If
        If sender Is CurrentChart Then
            SenderChart = "Curr."
            oChart = CurrentChart
        End If
        If sender Is TemperatureChart Then
            SenderChart = "Temp."
            oChart = TemperatureChart
        End If
        ' To beging up menu, the right mouse button must be used.
        If oChart.Series(0).Points.Count = 0 OrElse Not e.Button = System.Windows.Forms.MouseButtons.Right Then Exit Sub
        Dim CMenuItem0 As New MenuItem("Export " & SenderChart & " Data to CSV file")
        ' The lambdas drop the Click sender and arguments; each action reads the shared oChart and
        ' SenderChart fields instead.
        AddHandler CMenuItem0.Click, Sub() ExportChartDataToCSVFile()
        CMenu.MenuItems.Add(CMenuItem0)

        Dim CMenuItem1 As New MenuItem("Copy " & SenderChart & " Chart to ClipBoard")
        AddHandler CMenuItem1.Click, Sub() CopyChartImageToClipBoard()
        CMenu.MenuItems.Add(CMenuItem1)

        Dim CMenuItem2 As New MenuItem("Save " & SenderChart & " Chart as Image")
        AddHandler CMenuItem2.Click, Sub() SaveChartAsImage()
        CMenu.MenuItems.Add(CMenuItem2)

        ' The two all-charts items work the same no matter which chart was clicked.
        Dim CMenuItem3 As New MenuItem("Export All Charts Data to CSV file")
        AddHandler CMenuItem3.Click, Sub() ExportAllChartsDataToCSVFile()
        CMenu.MenuItems.Add(CMenuItem3)

        Dim CMenuItem4 As New MenuItem("Save All Charts as Image")
        AddHandler CMenuItem4.Click, Sub() SaveAllChartsAsImage()
        CMenu.MenuItems.Add(CMenuItem4)

        ' Only the clicked chart gets the menu; the other two keep none until they are
        ' right-clicked themselves.
        oChart.ContextMenu = CMenu
    End Sub

    ''' <summary>
    ''' Renders oChart to a PNG in memory at the primary screen's size, puts that image on the
    ''' clipboard, then gives the chart back its size.
    ''' </summary>
    Private Sub CopyChartImageToClipBoard()
        ' The on-screen size is saved so it can be restored after rendering at screen size.
        Dim oSize As Size = oChart.Size
        Using oMemoryStream As New MemoryStream()
            Try
                ' Must first re-sized Chart to either full screen size or a fixed size..
                ' Chart does not like being re-sized on the fly.
                oChart.Size = New System.Drawing.Size(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width, System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height)
                ' The chart is rendered into the memory stream rather than a file, then read back
                ' as a bitmap.
                DirectCast(oChart, Chart).SaveImage(oMemoryStream, System.Drawing.Imaging.ImageFormat.Png)
                ' After writing, the stream position sits at its end, so it is rewound before the
                ' Bitmap constructor reads it.
                oMemoryStream.Seek(0, SeekOrigin.Begin)
                Using oBitmap As New Bitmap(oMemoryStream)
                    ' A Bitmap built from a stream needs that stream for as long as it lives;
                    ' copying it into a new Bitmap gives the clipboard an image that outlives the
                    ' stream.
                    System.Windows.Forms.Clipboard.SetImage(New Bitmap(oBitmap))
                End Using
                ' Put back the Chart's original size.
                oChart.Size = oSize
            Finally
                oMemoryStream.Close()
                oMemoryStream.Dispose()
            End Try
        End Using
    End Sub

    '*************************************************************************************
    '       EXPORT CHART DATA TO CSV FILE
    '*************************************************************************************
    Sub ExportChartDataToCSVFile()
        ' Writes the chart named by SenderChart to a user-chosen CSV file: a title block, a header
        ' row, then one row per point of that chart's first series. For the voltage chart up to
        ' five series become value columns; for the current and temperature charts only Series(0)
        ' is written. With 1000 or more points, CSV_Export_Progres_Label shows a percentage while
        ' rows are written.
        Try
            With New SaveFileDialog
                .AddExtension = True
                .CheckPathExists = True
                .CreatePrompt = False
                .OverwritePrompt = True
                .ValidateNames = True
                .ShowHelp = False
                .DefaultExt = "csv"
                ' Left(..., 4) drops the trailing period, so the voltage chart suggests
                ' "Volt_Chart_Data", and DefaultExt adds ".csv".
                .FileName = Microsoft.VisualBasic.Left(SenderChart, 4) & "_Chart_Data"
                .Filter = "Text files (*.csv)|*.csv|All files|*.*"
                .FilterIndex = 1
                If .ShowDialog = System.Windows.Forms.DialogResult.OK Then
                    ' While the file is written, InterruptAllowed is False and both request flags
                    ' start False. The code after End Try checks whether either flag became True
                    ' in the meantime.
                    NewGauges_Data_Flash.InterruptAllowed = False
                    NewGauges_Data_Flash.I2CReadRequestIsMade = False
                    NewGauges_Data_Flash.AutoCycleCheckRequestIsMade = False
                    Dim CurrChart As Chart = Nothing
                    ' SenderChart chooses the chart. If it holds none of the three labels,
                    ' CurrChart stays Nothing and the next access throws, which the Catch reports.
                    If SenderChart = "Volt." Then CurrChart = VoltageChart
                    If SenderChart = "Curr." Then CurrChart = CurrentChart
                    If SenderChart = "Temp." Then CurrChart = TemperatureChart
                    Dim oFileText As String = ""
                    Dim sCommand As String = vbCrLf ' used to add line spacing
                    ' The series count comes from the voltage chart and only drives the
                    ' multi-column voltage branch below.
                    Dim SeriesCount As Integer = VoltageChart.Series.Count
                    Dim oProgress As Integer = 0
                    Dim DeviderNum As Integer = 0
                    Dim oSeries As Integer = 0
                    ' Progress is shown only at 1000 points or more. DeviderNum is the row step
                    ' between label updates, one hundredth of the point count: for 2500 points it
                    ' is 25, so the label updates at rows 0, 25, 50 and so on.
                    If CurrChart.Series(0).Points.Count >= 1000 Then
                        DeviderNum = CurrChart.Series(0).Points.Count \ 100
                        CSV_Export_Progres_Label.BringToFront()
                        CSV_Export_Progres_Label.Visible = True
                    End If

                    ' *********************************************************
                    '       DATE/TIME
                    ' *********************************************************
                    oFileText = AppName & sCommand & Format(Now, "MM/dd/yyyy HH:mm:ss") _
                        & sCommand & sCommand & "Date/Time"
                    ' WriteAllText with append False creates or replaces the file with the title
                    ' lines. "Date/Time" ends without a line break, so the column names written
                    ' next continue that line, giving "Date/Time,<name 0>,<name 1>,...".
                    My.Computer.FileSystem.WriteAllText(.FileName, oFileText, False)
                    oFileText = ""
                    ' The StreamWriter appends after the title text and is closed at the end of
                    ' the OK branch.
                    Dim sw As StreamWriter = File.AppendText(.FileName)
                    ' *********************************************************
                    '       VOLTAGE CHART
                    ' *********************************************************
                    If SenderChart = "Volt." Then
                        ' *********************************************************
                        '       CREATE COLUMN HEADING.
                        ' *********************************************************
                        If SeriesCount >= 1 Then
                            ' Up to five voltage series become header columns in series order; any
                            ' further series are not exported.
                            oFileText = oFileText & "," & VoltageChart.Series(0).Name
                        End If
                        If SeriesCount >= 2 Then
                            oFileText = oFileText & "," & VoltageChart.Series(1).Name
                        End If
                        If SeriesCount >= 3 Then
                            oFileText = oFileText & "," & VoltageChart.Series(2).Name
                        End If
                        If SeriesCount >= 4 Then
                            oFileText = oFileText & "," & VoltageChart.Series(3).Name
                        End If
                        If SeriesCount >= 5 Then
                            oFileText = oFileText & "," & VoltageChart.Series(4).Name
                        End If
                        sw.WriteLine(oFileText)
                        ' *********************************************************
                        ' OK, now on to putting the data in the columns.
                        ' *********************************************************
                        For i As Integer = 0 To VoltageChart.Series(0).Points.Count - 1
                            ' Voltage rows are keyed by the X value of series 0, read as an OLE
                            ' Automation date and printed with a two-digit year.
                            oFileText = Format(DateTime.FromOADate(VoltageChart.Series(0).Points(i).XValue) _
                            , "MM/dd/yy HH:mm:ss")
                            If SeriesCount >= 1 Then
                                oFileText = oFileText & "," & CStr(VoltageChart.Series(0).Points(i).YValues(0))
                            End If
                            If SeriesCount >= 2 Then
                                ' Shorter series are aligned to the end of series 0. With 10
                                ' points in series 0 and 7 in series 1 the offset is 3: rows 0 to
                                ' 2 get an empty cell, row 3 takes series 1 point 0, and row 9
                                ' takes point 6.
                                If i < (VoltageChart.Series(0).Points.Count - VoltageChart.Series(1).Points.Count) Then
                                    oFileText = oFileText & ","
                                Else
                                    oFileText = oFileText & "," & CStr(VoltageChart.Series(1).Points(i - (VoltageChart.Series(0).Points.Count - VoltageChart.Series(1).Points.Count)).YValues(0))
                                End If
                            End If
                            ' Series 2, 3 and 4 use the same end alignment, each with its own
                            ' offset from series 0.
                            If SeriesCount >= 3 Then
                                If i < (VoltageChart.Series(0).Points.Count - VoltageChart.Series(2).Points.Count) Then
                                    oFileText = oFileText & ","
                                Else
                                    oFileText = oFileText & "," & CStr(VoltageChart.Series(2).Points(i - (VoltageChart.Series(0).Points.Count - VoltageChart.Series(2).Points.Count)).YValues(0))
                                End If
                            End If
                            If SeriesCount >= 4 Then
                                If i < (VoltageChart.Series(0).Points.Count - VoltageChart.Series(3).Points.Count) Then
                                    oFileText = oFileText & ","
                                Else
                                    oFileText = oFileText & "," & CStr(VoltageChart.Series(3).Points(i - (VoltageChart.Series(0).Points.Count - VoltageChart.Series(3).Points.Count)).YValues(0))
                                End If
                            End If
                            If SeriesCount >= 5 Then
                                If i < (VoltageChart.Series(0).Points.Count - VoltageChart.Series(4).Points.Count) Then
                                    oFileText = oFileText & ","
                                Else
                                    oFileText = oFileText & "," & CStr(VoltageChart.Series(4).Points(i - (VoltageChart.Series(0).Points.Count - VoltageChart.Series(4).Points.Count)).YValues(0))
                                End If
                            End If
                            ' *********************************************************
                            '       DISPLAY DATA POINT NUMBER: COUNTING PROGRESS BEING MADE.
                            '       THIS OPERATION CAN BE LONG AT TIME, AND WE DON'T WANT
                            '       TO THINK WE CRASH. WE ONLY TALLY IF MORE THAN 1000 ENTRIES.
                            ' *********************************************************
                            If VoltageChart.Series(0).Points.Count >= 1000 Then
                                ' oSeries holds the next row index at which the label updates.
                                ' Each update advances it by DeviderNum and raises oProgress by
                                ' one, capped at 100, so with 2500 points the label shows 0% at
                                ' row 0 and 99% at row 2475.
                                If oSeries = i Then
                                    CSV_Export_Progres_Label.Text = "Exporting chart data - " & CStr(oProgress) & "% done."
                                    ' DoEvents repaints the label and lets other queued UI events,
                                    ' such as timer ticks, run in the middle of the loop.
                                    Application.DoEvents()
                                    oSeries += DeviderNum
                                    If oProgress < 100 Then oProgress += 1
                                End If
                            End If
                            sw.WriteLine(oFileText)
                        Next
                    Else
                        ' *********************************************************
                        ' ALL OTHER CHART. CREATE COLUMN HEADING. USE DIRECT I/O.
                        ' *********************************************************
                        oFileText = ""
                        ' Non-voltage charts get a single value column named after their first
                        ' series.
                        sw.WriteLine("," & CurrChart.Series(0).Name)
                        ' *********************************************************
                        ' ON TO PUTTING THE DATA IN THE COLUMNS.
                        ' *********************************************************
                        For i As Integer = 0 To CurrChart.Series(0).Points.Count - 1

                            ' These rows print the year with four digits, unlike the voltage
                            ' branch.
                            oFileText = Format(DateTime.FromOADate(CurrChart.Series(0).Points(i).XValue) _
                                    , "MM/dd/yyyy HH:mm:ss") & "," & CStr(CurrChart.Series(0).Points(i).YValues(0))
                            ' *********************************************************
                            '       DISPLAY DATA POINT NUMBER: COUNTING PROGRESS BEING MADE.
                            '       THIS OPERATION CAN BE LONG AT TIME, AND WE DON'T WANT
                            '       TO THINK WE CRASH. WE ONLY TALLY IF MORE THAN 1000 ENTRIES.
                            ' *********************************************************
                            If CurrChart.Series(0).Points.Count >= 1000 Then
                                If oSeries = i Then
                                    CSV_Export_Progres_Label.Text = "Exporting chart data - " & CStr(oProgress) & "% done."
                                    Application.DoEvents()
                                    oSeries += DeviderNum
                                    If oProgress < 100 Then oProgress += 1
                                End If
                            End If
                            sw.WriteLine(oFileText)
                        Next
                    End If
                    ' The cap above keeps oProgress at 100 or less, so with 1000 or more points
                    ' this final 100% update always runs.
                    If CurrChart.Series(0).Points.Count >= 1000 And Not oProgress > 100 Then
                        CSV_Export_Progres_Label.Text = "Exporting chart data - 100% done."
                        Application.DoEvents()
                    End If
                    sw.Close()
                End If
            End With
        Catch ex As Exception
            ' The error dialog runs on its own thread, so this handler continues straight on to
            ' the cleanup below.
            Dim ThreadErrorReportingThread As New Thread(Sub() ShowThreadExceptionDialog(ex))
            ThreadErrorReportingThread.Start()
        End Try
        ' This cleanup runs after success, a cancelled dialog or an error: the label is hidden and
        ' interrupts are allowed again.
        CSV_Export_Progres_Label.Visible = False
        NewGauges_Data_Flash.InterruptAllowed = True
        ' A scan or auto-cycle request raised during the export is served now by calling that
        ' timer's handler directly, with no sender or arguments.
        If NewGauges_Data_Flash.I2CReadRequestIsMade Then
            ScaningIntervalTimer_Tick(Nothing, Nothing)
        End If
        If NewGauges_Data_Flash.AutoCycleCheckRequestIsMade Then
            AutoCycleCheckTimer_Tick(Nothing, Nothing)
        End If
    End Sub

    '*************************************************************************************
    '       EXPORT ALL CHART DATA TO CSV FILE
    '*************************************************************************************
    Private Sub ExportAllChartsDataToCSVFile()
        ' Writes all three charts into one CSV file. The voltage columns are followed by the first
        ' series of the current chart and then of the temperature chart, with one row per point of
        ' voltage series 0.
        Try
            With New SaveFileDialog
                .AddExtension = True
                .CheckPathExists = True
                .CreatePrompt = False
                .OverwritePrompt = True
                .ValidateNames = True
                .ShowHelp = False
                .DefaultExt = "csv"
                .FileName = "All_Charts_Data"
                .Filter = "Text files (*.csv)|*.csv|All files|*.*"
                .FilterIndex = 1
                If .ShowDialog = System.Windows.Forms.DialogResult.OK Then
                    ' Interrupts are suspended and the request flags cleared exactly as in the
                    ' single-chart export, and the same check runs after End Try.
                    NewGauges_Data_Flash.InterruptAllowed = False
                    NewGauges_Data_Flash.I2CReadRequestIsMade = False
                    NewGauges_Data_Flash.AutoCycleCheckRequestIsMade = False
                    Dim oFileText As String = ""
                    Dim sCommand As String = vbCrLf ' used to add line spacing
                    Dim SeriesCount As Integer = VoltageChart.Series.Count
                    Dim oProgress As Integer = 0
                    Dim DeviderNum As Integer = 0
                    Dim oSeries As Integer = 0
                    ' Both the row count and the progress pacing come from voltage series 0.
                    If VoltageChart.Series(0).Points.Count >= 1000 Then
                        DeviderNum = VoltageChart.Series(0).Points.Count \ 100
                        CSV_Export_Progres_Label.BringToFront()
                        CSV_Export_Progres_Label.Visible = True
                    End If

                    ' *********************************************************
                    '       DATE/TIME
                    ' *********************************************************
                    oFileText = AppName & sCommand & Format(Now, "MM/dd/yyyy HH:mm:ss") _
                        & sCommand & sCommand & "Date/Time"
                    ' *********************************************************
                    '       VOLTAGE CHART
                    ' *********************************************************
                    If SeriesCount >= 1 Then
                        oFileText = oFileText & "," & VoltageChart.Series(0).Name
                    End If
                    If SeriesCount >= 2 Then
                        oFileText = oFileText & "," & VoltageChart.Series(1).Name
                    End If
                    If SeriesCount >= 3 Then
                        oFileText = oFileText & "," & VoltageChart.Series(2).Name
                    End If
                    If SeriesCount >= 4 Then
                        oFileText = oFileText & "," & VoltageChart.Series(3).Name
                    End If
                    If SeriesCount >= 5 Then
                        oFileText = oFileText & "," & VoltageChart.Series(4).Name
                    End If
                    ' *********************************************************
                    ' CURRENT CHART
                    ' *********************************************************
                    oFileText = oFileText & "," & CurrentChart.Series(0).Name
                    ' *********************************************************
                    ' TEMPERATURE CHART
                    ' *********************************************************
                    oFileText = oFileText & "," & TemperatureChart.Series(0).Name & sCommand
                    ' Here the whole header, ending with a line break, is written before
                    ' appending, so the data rows start on a line of their own.
                    My.Computer.FileSystem.WriteAllText(.FileName, oFileText, False)
                    ' *********************************************************
                    ' ON TO PUTTING THE DATA IN THE COLUMNS.
                    ' *********************************************************
                    Using sw As StreamWriter = File.AppendText(.FileName)
                    For i As Integer = 0 To VoltageChart.Series(0).Points.Count - 1
                        oFileText = Format(DateTime.FromOADate(VoltageChart.Series(0).Points(i).XValue) _
                            , "MM/dd/yy HH:mm:ss")
                        If SeriesCount >= 1 Then
                            oFileText = oFileText & "," & CStr(VoltageChart.Series(0).Points(i).YValues(0))
                        End If
                        If SeriesCount >= 2 Then
                            If i < (VoltageChart.Series(0).Points.Count - VoltageChart.Series(1).Points.Count) Then
                                oFileText = oFileText & ","
                            Else
                                oFileText = oFileText & "," & CStr(VoltageChart.Series(1).Points(i - (VoltageChart.Series(0).Points.Count - VoltageChart.Series(1).Points.Count)).YValues(0))
                            End If
                        End If
                        If SeriesCount >= 3 Then
                            If i < (VoltageChart.Series(0).Points.Count - VoltageChart.Series(2).Points.Count) Then
                                oFileText = oFileText & ","
                            Else
                                oFileText = oFileText & "," & CStr(VoltageChart.Series(2).Points(i - (VoltageChart.Series(0).Points.Count - VoltageChart.Series(2).Points.Count)).YValues(0))
                            End If
                        End If
                        If SeriesCount >= 4 Then
                            If i < (VoltageChart.Series(0).Points.Count - VoltageChart.Series(3).Points.Count) Then
                                oFileText = oFileText & ","
                            Else
                                oFileText = oFileText & "," & CStr(VoltageChart.Series(3).Points(i - (VoltageChart.Series(0).Points.Count - VoltageChart.Series(3).Points.Count)).YValues(0))
                            End If
                        End If
                        If SeriesCount >= 5 Then
                            If i < (VoltageChart.Series(0).Points.Count - VoltageChart.Series(4).Points.Count) Then
                                oFileText = oFileText & ","
                            Else
                                oFileText = oFileText & "," & CStr(VoltageChart.Series(4).Points(i - (VoltageChart.Series(0).Points.Count - VoltageChart.Series(4).Points.Count)).YValues(0))
                            End If
                        End If
                        ' Current and temperature values are read at the same index i with no end
                        ' alignment. Each of those series therefore needs at least as many points
                        ' as voltage series 0; with fewer, the indexer throws and the Catch
                        ' reports it.
                        oFileText = oFileText & "," & CStr(CurrentChart.Series(0).Points(i).YValues(0)) _
                            & "," & CStr(TemperatureChart.Series(0).Points(i).YValues(0))
                        ' *********************************************************
                        '       DISPLAY DATA POINT NUMBER: COUNTING PROGRESS BEING MADE.
                        '       THIS OPERATION CAN BE LONG AT TIME, AND WE DON'T WANT
                        '       TO THINK WE CRASH. WE ONLY TALLY IF MORE THAN 1000 ENTRIES.
                        ' *********************************************************
                        If VoltageChart.Series(0).Points.Count >= 1000 Then
                            If oSeries = i Then
                                CSV_Export_Progres_Label.Text = "Exporting charts data - " & CStr(oProgress) & "% done."
                                Application.DoEvents()
                                oSeries += DeviderNum
                                If oProgress < 100 Then oProgress += 1
                            End If
                        End If
                        sw.WriteLine(oFileText)
                    Next
                    If VoltageChart.Series(0).Points.Count >= 1000 And Not oProgress > 100 Then
                        CSV_Export_Progres_Label.Text = "Exporting charts data - 100% done."
                        Application.DoEvents()
                    End If
                    sw.Close()
                    End Using
                End If
            End With
        Catch ex As Exception
            Dim ThreadErrorReportingThread As New Thread(Sub() ShowThreadExceptionDialog(ex))
            ThreadErrorReportingThread.Start()
        End Try
        ' Runs whether the dialog was accepted, cancelled or failed, restoring the label and
        ' interrupt state.
        CSV_Export_Progres_Label.Visible = False
        NewGauges_Data_Flash.InterruptAllowed = True
        If NewGauges_Data_Flash.I2CReadRequestIsMade Then
            ScaningIntervalTimer_Tick(Nothing, Nothing)
        End If
        If NewGauges_Data_Flash.AutoCycleCheckRequestIsMade Then
            AutoCycleCheckTimer_Tick(Nothing, Nothing)
        End If
    End Sub

    '*************************************************************************************
    '       SAVE IMAGE FROM CHART
    '*************************************************************************************
    Public Sub SaveChartAsImage()
        ' oChart is re-selected from SenderChart, so the image comes from the chart last set by
        ' Chart_MouseUp.
        If SenderChart = "Volt." Then oChart = VoltageChart
        If SenderChart = "Curr." Then oChart = CurrentChart
        If SenderChart = "Temp." Then oChart = TemperatureChart
        Try
            With New SaveFileDialog
                .Filter = "Image Files|*.png;"
                ' Only this second Filter assignment stays in effect, so the dialog offers PNG
                ' only.
                .Filter = "Png Image (.png)|*.png"
                .Title = "Save " & oChart.Name & " As Image File"
                .FileName = oChart.Name.ToString
                .DefaultExt = ".png"
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' The dictionary serves as the list of allowed extensions, and ".png" is its
                    ' only key.
                    Dim ImageFormatDictionary = New Dictionary(Of String, Windows.Forms.DataVisualization.Charting.ChartImageFormat)
                    ImageFormatDictionary.Add(".png", DataVisualization.Charting.ChartImageFormat.Png)
                    ' The extension is lower-cased, so "Volt.PNG" matches ".png". A name such as
                    ' "chart.jpg" yields ".jpg", which is not a key.
                    Dim extension As String = System.IO.Path.GetExtension(.FileName).ToString.ToLower
                    Dim oSaveSize As Size = oChart.Size
                    If ImageFormatDictionary.ContainsKey(extension) Then
                        ' Must first re-sized Chart to either full screen size or a fixed size..
                        ' Chart does not like being re-sized on the fly.
                        oChart.Size = New System.Drawing.Size(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width, System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height)
                        ' As in the clipboard copy, the chart is rendered at the primary screen's
                        ' size and then given back its saved size.
                        DirectCast(oChart, Chart).SaveImage(.FileName, System.Drawing.Imaging.ImageFormat.Png)
                        ' Put back the Chart's original size.
                        oChart.Size = oSaveSize
                    Else
                        ' The message lists the allowed keys, giving "Only image formats '.png'
                        ' supported". The Catch below reports it.
                        Throw New Exception(String.Format("Only image formats '{0}' supported",
                                             String.Join(", ", ImageFormatDictionary.Keys)))

                    End If
                End If

            End With
        Catch ex As Exception
            Dim ThreadErrorReportingThread As New Thread(Sub() ShowThreadExceptionDialog(ex))
            ThreadErrorReportingThread.Start()
        End Try
    End Sub

    '*************************************************************************************
    '       SAVE IMAGE FROM ALL CHARTS
    '*************************************************************************************
    Public Sub SaveAllChartsAsImage()
        ' Captures the whole trend-graph tab page, with all three charts as currently laid out,
        ' into one image file.
        Try
            With New SaveFileDialog
                .Filter = "Image Files|*.png;"
                .Filter = "Png Image (.png)|*.png"
                .Title = "Save All Charts As Image File"
                .FileName = "All_Charts"
                .DefaultExt = ".png"
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    Dim ImageFormatDictionary = New Dictionary(Of String, Windows.Forms.DataVisualization.Charting.ChartImageFormat)
                    ImageFormatDictionary.Add(".png", DataVisualization.Charting.ChartImageFormat.Png)
                    Dim extension As String = System.IO.Path.GetExtension(.FileName).ToString.ToLower
                    If ImageFormatDictionary.ContainsKey(extension) Then
                        ' The bitmap matches the tab page's current size; unlike the single-chart
                        ' save, nothing is resized first.
                        Using bm As New Bitmap(GraphViewTabPage.Width, GraphViewTabPage.Height)
                        ' DrawToBitmap renders the page and its child controls, including the
                        ' charts, into bm.
                        GraphViewTabPage.DrawToBitmap(bm, New Rectangle(0, 0, GraphViewTabPage.Width, GraphViewTabPage.Height))
                        bm.Save(.FileName)
                        End Using
                    Else
                        ' The same lower-cased extension check as the single-chart save decides
                        ' between saving and throwing.
                        Throw New Exception(String.Format("Only image format '{0}' supported",
                                           String.Join(", ", ImageFormatDictionary.Keys)))

                    End If
                End If

            End With
        Catch ex As Exception
            Dim ThreadErrorReportingThread As New Thread(Sub() ShowThreadExceptionDialog(ex))
            ThreadErrorReportingThread.Start()
        End Try
    End Sub

#End Region

End Class
