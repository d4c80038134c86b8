' The partial Main form drives the graph tab's Y-axis scale controls, pausing and resuming of
' drawing, and clearing and rebuilding of the voltage, current and temperature chart series, and
' it also assembles and sends I2C register writes. The tab-click handler and the scale Apply
' button both call MinMaxScaleValuesFill to reload the scale text boxes from whichever axis radio
' button is checked. StopDrawingFlag is shared state that is saved to the INI file each time it
' changes. A FuelGauge_ComboBox index of 0 enables the per-cell voltage series and the register
' status panel. WriteData adds an optional CRC8 checksum byte, picks the buffer layout from the
' command and checksum mode, and retries failed writes.
Imports System.IO.Ports
Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.Win32
Imports System.Reflection
Partial Public Class Main
    Inherits System.Windows.Forms.Form


    ' Zoom Levels

    ' Changed by I2C Dongle !
    Public Voltage As Integer ' 10mV
    Private RSOC, ASOC, RemCap, FltRM, BattStatus As Integer
    ' Last voltage (mV), current (mA) and temperature read, and the cell voltages, for the charts.
    Private VChart, IChart, TChart, V1Chart, V2Chart, V3Chart, V4Chart As Double
    Private ImageConst As Boolean


    ''' <summary>
    ''' StopDrawing_Click flips this flag and saves the same state in the INI file under section
    ''' "Drawing", key "StartStop".
    ''' </summary>
    Public StopDrawingFlag As Boolean                   ' Stop Drawing Flag
    ''' <summary>
    ''' TSP_Instrument_GroupBox is shown on the table tab only when both this flag and
    ''' TSP_Meas_Panel are True.
    ''' </summary>
    Public TSP_Instrument_in_Use As Boolean
    Public TSP_Meas_Panel As Boolean                    ' TSP Measurement Panel

    ''' <summary>
    ''' Shows each tab's own buttons and panels and hides the rest, by testing the selected tab's
    ''' Name against four fixed page names one after another.
    ''' </summary>
    Private Sub DataViewTabControl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataViewTabControl.Click


        If DataViewTabControl.SelectedTab.Name = "GraphViewTabPage" Then
            YAxisScaleGroupBox.Visible = True
            StopDrawing.Visible = True
            Clear.Visible = True
            ' Copies the checked axis's current limits into the scale text boxes so they match the
            ' chart on entry.
            Call MinMaxScaleValuesFill()
            ToolStripPrintGraph.Visible = True
            PrintGraphicsButton.Visible = True
        Else
            YAxisScaleGroupBox.Visible = False
            StopDrawing.Visible = False
            Clear.Visible = False
            ToolStripPrintGraph.Visible = False
            PrintGraphicsButton.Visible = False
        End If

        If DataViewTabControl.SelectedTab.Name = "StatusViewTabPage" Then

            ' RegStatusPanel is shown only for gauge index 0, and leaving this tab does not change
            ' its visibility.
            If FuelGauge_ComboBox.SelectedIndex = 0 Then
                RegStatusPanel.Visible = True
            End If

            PrintStatusButton.Visible = True
            ToolStripPrintStatus.Visible = True

        Else
            PrintStatusButton.Visible = False
            ToolStripPrintStatus.Visible = False
        End If

        If DataViewTabControl.SelectedTab.Name = "ProTabPage" Then
            PictureBoxPro.Visible = True
        Else
            PictureBoxPro.Visible = False
        End If

        If DataViewTabControl.SelectedTab.Name = "TableViewTabPage" Then
            RelayBoardOnOff.Visible = True

            ' Print option Active.
            PrintButton.Visible = True
            ToolStripPrintOption.Visible = True

            If TSP_Meas_Panel = True And TSP_Instrument_in_Use = True Then
                TSP_Instrument_GroupBox.Visible = True
            End If

        Else
            RelayBoardOnOff.Visible = False
            PrintButton.Visible = False
            ToolStripPrintOption.Visible = False
            TSP_Instrument_GroupBox.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' All three axis radio handlers copy the chosen chart's current Y minimum and maximum into the
    ''' scale text boxes, which ScaleApplyButton_Click reads back later.
    ''' </summary>
    Private Sub VoltageYAxisScaleButton_Checked(ByVal sender As Object, ByVal e As System.EventArgs) Handles VoltageYAxis.CheckedChanged

        MinScaleTextBox.Text = VoltageChart.ChartAreas.Min.AxisY.Minimum
        MaxScaleTextBox.Text = VoltageChart.ChartAreas.Min.AxisY.Maximum


    End Sub

    Private Sub CurrentYAxisScaleButton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CurrentYAxis.CheckedChanged

        MinScaleTextBox.Text = CurrentChart.ChartAreas.Min.AxisY.Minimum
        MaxScaleTextBox.Text = CurrentChart.ChartAreas.Min.AxisY.Maximum

    End Sub

    Private Sub TemperatureYAxisScaleButton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TempYAxis.CheckedChanged

        MinScaleTextBox.Text = TemperatureChart.ChartAreas.Min.AxisY.Minimum
        MaxScaleTextBox.Text = TemperatureChart.ChartAreas.Min.AxisY.Maximum

    End Sub

    Private Sub StopDrawing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopDrawing.Click

        If StopDrawingFlag = False Then

            ' Confirmation is asked only when stopping; the Else branch below restarts drawing
            ' with no prompt.
            Dim Warn As Integer = MessageBox.Show("Do you want to stop drawing?", "Warning !", _
                                                  MessageBoxButtons.YesNo)
            If Warn = vbNo Then
                Exit Sub
            Else
                StopDrawingFlag = True
                ' vbCr splits the button caption over two lines.
                StopDrawing.Text = "Start" & vbCr & "Drawing"
                ' The stored values are "Stoped" and "Started", and any reader of this key must
                ' match that exact text.
                Call WriteINI("Drawing", "StartStop", "Stoped")
            End If

        Else
            StopDrawingFlag = False
            StopDrawing.Text = "Stop" & vbCr & "Drawing"
            Call WriteINI("Drawing", "StartStop", "Started")

        End If

    End Sub

    ''' <summary>
    ''' Applies the typed limits to the Y axis of the chart whose radio button is checked.
    ''' </summary>
    Private Sub ScaleApplyButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScaleApplyButton.Click

        Dim Condition As Boolean

        ' Val takes the leading number and gives 0 for non-numeric text, so Min "5" with Max "2"
        ' (2 <= 5), or equal values, only reload the boxes from the chart and change nothing.
        If Val(MaxScaleTextBox.Text) <= Val(MinScaleTextBox.Text) Then
            Call MinMaxScaleValuesFill()
            Exit Sub
        End If

        Condition = True

        ' Select Case True runs the first Case whose Checked equals True; when no radio is
        ' checked, no chart is changed.
        Select Case Condition

            Case VoltageYAxis.Checked
                VoltageChart.ChartAreas.Min.AxisY.Minimum = Val(MinScaleTextBox.Text)
                VoltageChart.ChartAreas.Min.AxisY.Maximum = Val(MaxScaleTextBox.Text)

            Case CurrentYAxis.Checked
                CurrentChart.ChartAreas.Min.AxisY.Minimum = Val(MinScaleTextBox.Text)
                CurrentChart.ChartAreas.Min.AxisY.Maximum = Val(MaxScaleTextBox.Text)

            Case TempYAxis.Checked
                TemperatureChart.ChartAreas.Min.AxisY.Minimum = Val(MinScaleTextBox.Text)
                TemperatureChart.ChartAreas.Min.AxisY.Maximum = Val(MaxScaleTextBox.Text)

        End Select

    End Sub

    ''' <summary>
    ''' After confirmation, removes the series from all three charts, resets zoom, and re-adds empty
    ''' series with their colours and label formats.
    ''' </summary>
    Private Sub Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Clear.Click

        Dim Sure As Integer = MessageBox.Show("Do you want to erase the entire graph?", "Warning !", _
                                              MessageBoxButtons.YesNo)
        If Sure = vbNo Then
            Exit Sub
        End If

        ' Cell series are removed by name first, so that for gauge index 0 the RemoveAt(0) calls
        ' below can reach the pack series.
        If FuelGauge_ComboBox.SelectedIndex = 0 Then ' MAX17043

            If VoltageChart.Series.IndexOf("Cell 1 Voltage") <> -1 Then
                VoltageChart.Series.RemoveAt(VoltageChart.Series.IndexOf("Cell 1 Voltage"))
            End If
            If VoltageChart.Series.IndexOf("Cell 2 Voltage") <> -1 Then
                VoltageChart.Series.RemoveAt(VoltageChart.Series.IndexOf("Cell 2 Voltage"))
            End If
            If VoltageChart.Series.IndexOf("Cell 3 Voltage") <> -1 Then
                VoltageChart.Series.RemoveAt(VoltageChart.Series.IndexOf("Cell 3 Voltage"))
            End If
            If VoltageChart.Series.IndexOf("Cell 4 Voltage") <> -1 Then
                VoltageChart.Series.RemoveAt(VoltageChart.Series.IndexOf("Cell 4 Voltage"))
            End If

        End If
        ' RemoveAt(0) drops whichever series is first in each chart.
        VoltageChart.Series.RemoveAt(0)
        CurrentChart.Series.RemoveAt(0)
        TemperatureChart.Series.RemoveAt(0)


        ' Reset Zoom Level
        VoltageFZoomLevel = 0
        ' Each zoom counter goes back to 0, and ZoomReset below returns the X axes to the full
        ' view to match.
        CurrentFZoomLevel = 0
        TemperatureFZoomLevel = 0


        ' Reset Zoom !
        VoltageChart.ChartAreas(0).AxisX.ScaleView.ZoomReset()
        CurrentChart.ChartAreas(0).AxisX.ScaleView.ZoomReset()
        TemperatureChart.ChartAreas(0).AxisX.ScaleView.ZoomReset()


        ' Reset Graphs !

        If VoltageChart.Series.IndexOf("Pack Voltage") < 0 Then
            VoltageChart.Series.Add("Pack Voltage")
            ' Series(0) is the series just added only when the chart has no series left after the
            ' removals above.
            VoltageChart.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.FastLine
            VoltageChart.Series(0).Color = Color.Blue
            VoltageChart.Series(0).XValueType = ChartValueType.DateTime
            VoltageChart.ChartAreas(0).AxisX.LabelStyle.Format = "HH:mm"
            ' Voltage values are labelled with three decimals, and the X axis shows time as
            ' hours:minutes because the series use DateTime X values.
            VoltageChart.ChartAreas(0).AxisY.LabelStyle.Format = "#,###0.000"
        End If

        If FuelGauge_ComboBox.SelectedIndex = 0 Then ' MAX17043

            ' A cell series is rebuilt only when its checkbox is ticked, so unticked cells stay
            ' off the chart after a clear.
            If CheckBox125.Checked = True Then
                If VoltageChart.Series.IndexOf("Cell 1 Voltage") < 0 Then
                    VoltageChart.Series.Add("Cell 1 Voltage")
                    VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 1 Voltage")).ChartType = DataVisualization.Charting.SeriesChartType.FastLine
                    VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 1 Voltage")).Color = Color.Green
                    VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 1 Voltage")).XValueType = ChartValueType.DateTime
                    VoltageChart.ChartAreas(0).AxisX.LabelStyle.Format = "HH:mm"
                    VoltageChart.ChartAreas(0).AxisY.LabelStyle.Format = "#,###0.000"
                End If
            End If

            If CheckBox126.Checked = True Then
                If VoltageChart.Series.IndexOf("Cell 2 Voltage") < 0 Then
                    VoltageChart.Series.Add("Cell 2 Voltage")
                    VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 2 Voltage")).ChartType = DataVisualization.Charting.SeriesChartType.FastLine
                    VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 2 Voltage")).Color = Color.FromArgb(128, 64, 0)
                    VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 2 Voltage")).XValueType = ChartValueType.DateTime
                    VoltageChart.ChartAreas(0).AxisX.LabelStyle.Format = "HH:mm"
                    VoltageChart.ChartAreas(0).AxisY.LabelStyle.Format = "#,###0.000"
                End If
            End If

            If CheckBox127.Checked = True Then
                If VoltageChart.Series.IndexOf("Cell 3 Voltage") < 0 Then
                    VoltageChart.Series.Add("Cell 3 Voltage")
                    VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 3 Voltage")).ChartType = DataVisualization.Charting.SeriesChartType.FastLine
                    VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 3 Voltage")).Color = Color.FromArgb(255, 128, 0)
                    VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 3 Voltage")).XValueType = ChartValueType.DateTime
                    VoltageChart.ChartAreas(0).AxisX.LabelStyle.Format = "HH:mm"
                    VoltageChart.ChartAreas(0).AxisY.LabelStyle.Format = "#,###0.000"
                End If
            End If

            If CheckBox136.Checked = True Then
                If VoltageChart.Series.IndexOf("Cell 4 Voltage") < 0 Then
                    VoltageChart.Series.Add("Cell 4 Voltage")
                    VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 4 Voltage")).ChartType = DataVisualization.Charting.SeriesChartType.FastLine
                    VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 4 Voltage")).Color = Color.FromArgb(192, 0, 192)
                    VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 4 Voltage")).XValueType = ChartValueType.DateTime
                    VoltageChart.ChartAreas(0).AxisX.LabelStyle.Format = "HH:mm"
                    VoltageChart.ChartAreas(0).AxisY.LabelStyle.Format = "#,###0.000"
                End If
            End If
        End If

        If CurrentChart.Series.IndexOf("Current") < 0 Then
            CurrentChart.Series.Add("Current")
            CurrentChart.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.FastLine
            CurrentChart.Series(0).Color = Color.DarkOrange
            CurrentChart.Series(0).XValueType = ChartValueType.DateTime
            CurrentChart.ChartAreas(0).AxisX.LabelStyle.Format = "HH:mm"
            CurrentChart.ChartAreas(0).AxisY.LabelStyle.Format = "#,###0.000"
        End If

        If TemperatureChart.Series.IndexOf("Temperature") < 0 Then
            TemperatureChart.Series.Add("Temperature")
            TemperatureChart.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.FastLine
            TemperatureChart.Series(0).Color = Color.Red
            TemperatureChart.Series(0).XValueType = ChartValueType.DateTime
            TemperatureChart.ChartAreas(0).AxisX.LabelStyle.Format = "HH:mm"
            ' Temperature uses two decimals, while voltage and current use three.
            TemperatureChart.ChartAreas(0).AxisY.LabelStyle.Format = "#,##0.00"
        End If

    End Sub


    ''' <summary>
    ''' Each checked radio overwrites the text boxes in turn, so if more than one were checked, the
    ''' temperature axis, tested last, would win.
    ''' </summary>
    Public Sub MinMaxScaleValuesFill()

        If VoltageYAxis.Checked = True Then
            MinScaleTextBox.Text = VoltageChart.ChartAreas.Min.AxisY.Minimum
            MaxScaleTextBox.Text = VoltageChart.ChartAreas.Min.AxisY.Maximum
        End If

        If CurrentYAxis.Checked = True Then
            MinScaleTextBox.Text = CurrentChart.ChartAreas.Min.AxisY.Minimum
            MaxScaleTextBox.Text = CurrentChart.ChartAreas.Min.AxisY.Maximum
        End If

        If TempYAxis.Checked = True Then
            MinScaleTextBox.Text = TemperatureChart.ChartAreas.Min.AxisY.Minimum
            MaxScaleTextBox.Text = TemperatureChart.ChartAreas.Min.AxisY.Maximum
        End If

    End Sub


    ''' <summary>
    ''' Builds the I2C write buffer DataOut and returns the last aa_i2c_write result, which is
    ''' positive when a write succeeded.
    ''' </summary>
    Function WriteData(ByVal Command As Byte, ByVal HighByte As Byte, ByVal LowByte As Byte, Optional ByVal TotalLength As Integer = 2, Optional ByVal PEC As String = "") As Long

        Dim Ret As Integer
        Dim Retry As Integer
        Dim DataOut() As Byte

        I2CErrorLabel.Text = ""
        Retry = 0

        ' Checksum mode adds one byte to a command-only write (0 becomes 1) and two bytes
        ' otherwise (the default 2 becomes 4).
        If PEC = "YES" Then
            If TotalLength = 0 Then
                TotalLength = TotalLength + 1
            Else
                TotalLength = TotalLength + 2
            End If
        End If


        ' ReDim takes an upper bound, so the array holds TotalLength + 1 bytes, e.g. 5 bytes for a
        ' length of 4.
        ReDim DataOut(TotalLength)

        DataOut(0) = Command

        ' Command 44h sends command, 2, HighByte, LowByte and a checksum at indices 0 to 4, so
        ' TotalLength must be at least 4, which PEC "YES" with the default length of 2 gives, and
        ' 5 bytes are written.
        If Command = &H44 Then ' 44h =  Current

            ' Move Pointer Register
            DataOut(1) = 2

            DataOut(2) = HighByte
            DataOut(3) = LowByte

            ' Each value becomes two hex digits through Right("0" & Hex(...), 2), and the device
            ' address is shifted left one bit to give the write address byte; the "&h" prefix
            ' makes the implicit conversion to Byte read CRC8's returned text as hexadecimal.
            DataOut(4) = "&h" & CRC8(Microsoft.VisualBasic.Right("0" & Hex(I2C_DEVICE << 1), 2) & Microsoft.VisualBasic.Right("0" & Hex(Command.ToString), 2) & "02" & Microsoft.VisualBasic.Right("0" & Hex(HighByte.ToString), 2) & Microsoft.VisualBasic.Right("0" & Hex(LowByte.ToString), 2))


        ElseIf PEC = "YES" Then
            ' With data, HighByte and LowByte follow the command and the checksum covers them too.
            ' Without data, only the address and command go into this checksum.
            If TotalLength > 1 Then
                DataOut(1) = HighByte
                DataOut(2) = LowByte
                DataOut(3) = "&h" & CRC8(Microsoft.VisualBasic.Right("0" & Hex(I2C_DEVICE << 1), 2) & Microsoft.VisualBasic.Right("0" & Hex(Command.ToString), 2) & Microsoft.VisualBasic.Right("0" & Hex(HighByte.ToString), 2) & Microsoft.VisualBasic.Right("0" & Hex(LowByte.ToString), 2)) ' PEC
                ' The length is set back to 3, so only command, HighByte, LowByte and checksum are
                ' sent (4 bytes), even though the array was sized for 5.
                TotalLength = 3
            Else
                ' This branch is reached when the caller passed a TotalLength of 0, so 2 bytes go
                ' out: the command and its checksum.
                DataOut(1) = "&h" & CRC8(Microsoft.VisualBasic.Right("0" & Hex(I2C_DEVICE << 1), 2) & Microsoft.VisualBasic.Right("0" & Hex(Command.ToString), 2)) ' PEC
            End If

        Else

            ' Without a checksum, a length of 0 sends only the command byte, and the default 2
            ' sends command, HighByte and LowByte.
            If TotalLength > 0 Then
                DataOut(1) = HighByte
                DataOut(2) = LowByte
            End If

        End If

        ' Writes TotalLength + 1 bytes because DataOut(0) holds the command.
        Do
            Ret = aa_i2c_write(AA_handle, I2C_DEVICE, AA_I2C_NO_FLAGS, TotalLength + 1, DataOut)

            If Ret > 0 Then
                Exit Do
            End If

            ' Retry is tested after each failed attempt, so there are at most four attempts with a
            ' 20 ms pause between them: Retry goes 0, 1, 2, 3 and the loop exits after the fourth
            ' failure.
            If Retry >= 3 Then
                Exit Do
            End If

            aa_sleep_ms(20)
            Retry = Retry + 1

        Loop

        ' On repeated failure this returns the last non-positive Ret, so callers must test the
        ' value themselves.
        WriteData = Ret

    End Function


End Class
