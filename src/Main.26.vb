' Handles the main form's chart and input events: mouse-wheel zoom on the temperature chart,
' optionally mirrored to the voltage and current charts while Ctrl is held, tooltips for chart
' data points, hex filtering and saving of two target addresses, a two-way hex/decimal calculator,
' and starting a print job. The zoom counters are form-level fields shared by the charts, counting
' zoom-in steps so that zooming out can reset the view once a counter reaches zero. The two
' calculator boxes write into each other, so a change in one fires the other's TextChanged
' handler.
Imports System.Threading
Imports System.Windows.Forms.DataVisualization.Charting
Partial Public Class Main
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Zooms by a factor of 4 around the cursor, keeping the value under the pointer in place: a
    ''' view of 0..100 with the cursor at 40 becomes 30..55, and 40 is still 40% across. Bounds are
    ''' clamped to 0 and the axis Maximum, and any exception is silently ignored.
    ''' </summary>
    Private Sub TemperatureChart_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TemperatureChart.MouseWheel
        Try
            Dim xAxis As Axis = TemperatureChart.ChartAreas(0).AxisX
            Dim Start As Double = xAxis.ScaleView.ViewMinimum
            Dim ed As Double = xAxis.ScaleView.ViewMaximum
            Dim PostOnAxis As Double = xAxis.PixelPositionToValue(e.Location.X)
            If e.Delta < 0 AndAlso TemperatureFZoomLevel > 0 Then
                'Разлния ScaleView при в режим zoom-out (намалява) 
                If Interlocked.Decrement(TemperatureFZoomLevel) <= 0 Then
                    ' A negative GetKeyState result means the key is held down, so Ctrl applies
                    ' the action to all three charts.
                    If GetKeyState(VK_CONTROL) < 0 Then
                        ' Zeroing all three counters keeps them in step with the views that are
                        ' being reset together.
                        TemperatureFZoomLevel = 0
                        VoltageFZoomLevel = 0
                        CurrentFZoomLevel = 0
                        xAxis.ScaleView.ZoomReset()
                        VoltageChart.ChartAreas(0).AxisX.ScaleView.ZoomReset()
                        CurrentChart.ChartAreas(0).AxisX.ScaleView.ZoomReset()
                    Else
                        xAxis.ScaleView.ZoomReset()
                    End If

                    Return
                Else
                    ' This reverses a zoom-in step: a view of 30..55 with the cursor at 40 becomes
                    ' 0..100.
                    Dim newStart As Double = Math.Max(PostOnAxis - (PostOnAxis - Start) * 4, 0)
                    Dim newEnd As Double = Math.Min(newStart + (ed - Start) * 4, xAxis.Maximum)
                    If GetKeyState(VK_CONTROL) < 0 Then
                        xAxis.ScaleView.Zoom(newStart, newEnd)
                        VoltageChart.ChartAreas(0).AxisX.ScaleView.Zoom(newStart, newEnd)
                        CurrentChart.ChartAreas(0).AxisX.ScaleView.Zoom(newStart, newEnd)
                        ' Only the voltage and current counters are reduced here, because the
                        ' temperature counter was already decremented by Interlocked.Decrement
                        ' above.
                        VoltageFZoomLevel -= 1
                        CurrentFZoomLevel -= 1
                    Else
                        xAxis.ScaleView.Zoom(newStart, newEnd)
                    End If

                    Return
                End If
            ElseIf e.Delta > 0 Then
                ' newEnd is derived from the clamped newStart, so the view width stays a quarter
                ' of the old width unless the axis Maximum cuts it short.
                Dim newStart As Double = Math.Max(PostOnAxis - (PostOnAxis - Start) / 4, 0)
                Dim newEnd As Double = Math.Min(newStart + (ed - Start) / 4, xAxis.Maximum)

                If GetKeyState(VK_CONTROL) < 0 Then
                    xAxis.ScaleView.Zoom(newStart, newEnd)
                    VoltageChart.ChartAreas(0).AxisX.ScaleView.Zoom(newStart, newEnd)
                    CurrentChart.ChartAreas(0).AxisX.ScaleView.Zoom(newStart, newEnd)
                    TemperatureFZoomLevel += 1
                    VoltageFZoomLevel += 1
                    CurrentFZoomLevel += 1
                Else
                    xAxis.ScaleView.Zoom(newStart, newEnd)
                    TemperatureFZoomLevel += 1
                End If
                Return
            End If
        Catch
        End Try
    End Sub

    Private Sub VoltageChart_GetToolTipText(ByVal sender As Object, ByVal e As System.Windows.Forms.DataVisualization.Charting.ToolTipEventArgs) Handles VoltageChart.GetToolTipText

        ' Text is set only when the hit element is a data point, so other chart elements get no
        ' tooltip.
        Select Case e.HitTestResult.ChartElementType
            Case ChartElementType.DataPoint
                Dim point As DataPoint = e.HitTestResult.Series.Points(e.HitTestResult.PointIndex)
                ' The X value is stored as an OLE Automation date and is turned back into a
                ' DateTime for display.
                e.Text = e.HitTestResult.Series.Name + Chr(13) + point.YValues(0).ToString + " V" + Chr(13) + Format(DateTime.FromOADate(point.XValue), "MMMM dd - HH:mm:ss")
        End Select

    End Sub

    Private Sub CurrentChart_GetToolTipText(ByVal sender As Object, ByVal e As System.Windows.Forms.DataVisualization.Charting.ToolTipEventArgs) Handles CurrentChart.GetToolTipText

        Select Case e.HitTestResult.ChartElementType
            Case ChartElementType.DataPoint
                Dim point As DataPoint = e.HitTestResult.Series.Points(e.HitTestResult.PointIndex)
                e.Text = point.YValues(0).ToString + " A" + Chr(13) + Format(DateTime.FromOADate(point.XValue), "MMMM dd - HH:mm:ss")
        End Select

    End Sub

    Private Sub TemperatureChart_GetToolTipText(ByVal sender As Object, ByVal e As System.Windows.Forms.DataVisualization.Charting.ToolTipEventArgs) Handles TemperatureChart.GetToolTipText

        Select Case e.HitTestResult.ChartElementType
            Case ChartElementType.DataPoint
                Dim point As DataPoint = e.HitTestResult.Series.Points(e.HitTestResult.PointIndex)
                ' Shows Celsius and Fahrenheit together, using F = C × 1.8 + 32, so 25 °C is shown
                ' as 77 °F.
                e.Text = Format(point.YValues(0), "#,##0.00") + " °C (" + Format(point.YValues(0) * 1.8 + 32, "#,##0.00") + " °F)" + Chr(13) + Format(DateTime.FromOADate(point.XValue), "MMMM dd - HH:mm:ss")
        End Select

    End Sub

    Private Sub TargetAddressTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TargetAddressTextBox.TextChanged
        ' HexFilter runs first, so the value written to the INI file is the text as the filter
        ' leaves it, saved on every change.
        HexFilter(TargetAddressTextBox, 2)
        WriteINI("TargetAddress", "MainAddress", TargetAddressTextBox.Text)
    End Sub

    Private Sub TargetAddressTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TargetAddressTextBox1.TextChanged
        HexFilter(TargetAddressTextBox1, 2)
        WriteINI("TargetAddress", "AddressForProTAB", TargetAddressTextBox1.Text)
    End Sub

    Private Sub CalcHexValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcHexValue.TextChanged
        HexFilter(CalcHexValue, 4)
        If CalcHexValue.Text <> "" Then
            CalculatorFill()
            ' The "&H" prefix makes CLng read the text as hexadecimal, so "FF" gives 255, and
            ' setting this box then fires CalcDecValue_TextChanged.
            CalcDecValue.Text = CLng("&H" + CalcHexValue.Text)
        Else
            CalculatorFill()
            CalcDecValue.Text = ""
        End If
    End Sub

    Private Sub CalcDecValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcDecValue.TextChanged
        DecimalFilter(CalcDecValue, 5, 0, 65535)
        ' A zero value clears the box, so "0" becomes empty, and the empty branch then clears the
        ' hex box as well.
        If Val(CalcDecValue.Text) = 0 Then CalcDecValue.Text = ""
        If CalcDecValue.Text <> "" Then
            CalculatorFill()
            ' Hex turns the number back into hexadecimal text, so 255 becomes "FF".
            CalcHexValue.Text = Hex(Val(CalcDecValue.Text))
        Else
            CalculatorFill()
            CalcHexValue.Text = ""
        End If
    End Sub

    Private Sub PrintButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintButton.Click
        Dim PrintDialog As New PrintDialog
        ' The page counter is reset before each job, ahead of the PrintPage handler that the job
        ' will raise.
        PrintPagesCounter = 0
        If PrintDialog.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            Dim MyPrintDocument As New System.Drawing.Printing.PrintDocument
            MyPrintDocument.PrinterSettings = PrintDialog.PrinterSettings
            MyPrintDocument.OriginAtMargins = True
            AddHandler MyPrintDocument.PrintPage, AddressOf PrintDocument_PrintPage
            If PrintPagesCounter = 1 Then AddHandler MyPrintDocument.PrintPage, AddressOf PrintDocument_PrintPage
            MyPrintDocument.Print()
            ' PrintDocument.Print runs the whole print loop before it returns, so the document can
            ' be disposed right afterwards.
            MyPrintDocument.Dispose()
        End If
    End Sub

End Class
