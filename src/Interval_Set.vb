Public Class Interval_Set


    Private Sub IntervalSet_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click

        If Main.GetKeyState(Main.VK_CONTROL) >= 0 Then        ' Holding Ctrl skips the range check
            ' Accepts 1000 to 1800000 ms, that is 1 s to 30 min; Val returns 0 for text with no
            ' leading number, so an empty box is rejected here.
            If Val(ScanIntervalBox.Text) < 1000 Or Val(ScanIntervalBox.Text) > 1800000 Then
                MsgBox("Out of range scanning interval." + Chr(13) + _
                       "The new value is not accepted!", MsgBoxStyle.Exclamation, "Warning !")
                Exit Sub
            End If

            If Val(LogIntervalBox.Text) < 1000 Or Val(LogIntervalBox.Text) > 1800000 Then
                MsgBox("Out of range logging interval." + Chr(13) + _
                       "The new value is not accepted!", MsgBoxStyle.Exclamation, "Warning !")
                Exit Sub
            End If

        End If

        ' Keeps scanning no slower than logging: with log 2000 and scan 5000, scan becomes 2000
        ' and is shown back in its box.
        If Val(LogIntervalBox.Text) < Val(ScanIntervalBox.Text) Then
            ScanIntervalBox.Text = LogIntervalBox.Text
            Main.ScaningIntervalTimer.Interval = CInt(Val(LogIntervalBox.Text))
        End If

        Main.ScaningIntervalTimer.Interval = CInt(Val(ScanIntervalBox.Text))
        Main.LoggingIntervalTimer.Interval = CInt(Val(LogIntervalBox.Text))

        ' While scanning is on, the status text is rebuilt from scratch; otherwise any earlier
        ' logging suffix is cut off so the next step doesn't append it twice.
        If Main.KeepScanning.Checked = True Then
            Main.LiIonDataBox.Text = "Standard Battery Data - Scanning every " + CStr(Main.ScaningIntervalTimer.Interval) + " ms."
        ElseIf Main.LiIonDataBox.Text.IndexOf(" / Logging every ") >= 0 Then
            Main.LiIonDataBox.Text = Main.LiIonDataBox.Text.Substring(0, Main.LiIonDataBox.Text.IndexOf(" / Logging every "))
        End If
        If Main.LoggingIntervalTimer.Enabled = True Then
            Main.LiIonDataBox.Text = Main.LiIonDataBox.Text + " / Logging every " + CStr(Main.LoggingIntervalTimer.Interval) + " ms."
        End If

        ' Saves the box text after any clamping, so the stored values match the intervals just
        ' applied to the timers.
        Main.WriteINI("Intervals", "ScaningInterval", ScanIntervalBox.Text)
        Main.WriteINI("Intervals", "LogInterval", LogIntervalBox.Text)

        Close()

    End Sub

    ''' <summary>
    ''' Closes without changing the timers or the stored settings.
    ''' </summary>
    Private Sub CancelButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CancelButtonIntervalsForm.Click
        Close()
    End Sub

    Private Sub ScanIntervalBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScanIntervalBox.TextChanged
        ' Filters the text on each edit; the millisecond range is checked only when OK is pressed.
        Main.DecimalFilter(ScanIntervalBox, 7, 0, 9999999)
    End Sub

    Private Sub LogIntervalBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogIntervalBox.TextChanged
        Main.DecimalFilter(LogIntervalBox, 7, 0, 9999999)
    End Sub
End Class
