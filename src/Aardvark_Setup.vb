''' <summary>
''' Dialog for choosing the I2C bitrate and the pull-up setting of the adapter behind
''' Main.AA_handle. On OK, it checks the speed, applies both settings, records them in Main and the
''' INI section "Aardvark_Setup", then closes. Cancel closes without applying anything.
''' </summary>
Public Class Aardvark_Setup
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Dim bitrate As Long
        ' Val returns 0 for empty or non-numeric text, so such input falls back to 200 kHz.
        ' Holding Ctrl skips this range check.
        If Main.GetKeyState(Main.VK_CONTROL) >= 0 AndAlso (Val(I2C_SpeedBox.Text) < 1 Or Val(I2C_SpeedBox.Text) > 800) Then
            MsgBox("Out of range Bitrate (1-800 kHz)." & Chr(13) & "Using default 200 kHz instead!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Warning !")
            I2C_SpeedBox.Text = "200"
            Main.I2C_Speed = 200
        Else
            ' The driver returns the bitrate it actually set, which can differ from the one
            ' requested; this call is made before the connection check below.
            bitrate = Aardvark.aa_i2c_bitrate(Main.AA_handle, CInt(Val(I2C_SpeedBox.Text)))
            ' A blue status label counts as connected; otherwise the returned rate is ignored and
            ' 200 is stored.
            If Main.ConnectionStatusLabel.ForeColor <> Color.Blue Then
                MsgBox("Aardvark is not connected." & Chr(10) & "Could not check the bitrate." & Chr(10) & "Using default 200 kHz instead!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Warning !")
                I2C_SpeedBox.Text = "200"
                Main.I2C_Speed = 200
            Else
                ' For example, asking for 150 when the driver returns 100 shows a warning, and 100
                ' is stored.
                If bitrate <> CInt(Val(I2C_SpeedBox.Text)) Then
                    MsgBox(I2C_SpeedBox.Text & " kHz is not an available Bitrate." & Chr(10) & "Using " & Val(bitrate) & " kHz instead!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Warning !")
                End If
                I2C_SpeedBox.Text = Val(bitrate)
                Main.I2C_Speed = Val(bitrate)
            End If
        End If

        ' Pull-ups are applied whichever bitrate branch ran above.
        If PullUpONRadioButton.Checked = True Then
            Aardvark.aa_i2c_pullup(Main.AA_handle, Aardvark.AA_I2C_PULLUP_BOTH)
            Main.pullUps = True
        Else
            Aardvark.aa_i2c_pullup(Main.AA_handle, Aardvark.AA_I2C_PULLUP_NONE)
            Main.pullUps = False
        End If

        If Main.pullUps = True Then
            Main.WriteINI("Aardvark_Setup", "PullUp", "YES")
        Else
            Main.WriteINI("Aardvark_Setup", "PullUp", "NO")
        End If
        ' The box text has been corrected by now, so the saved speed matches Main.I2C_Speed.
        Main.WriteINI("Aardvark_Setup", "I2C_Speed", I2C_SpeedBox.Text)
        Me.Close()
    End Sub

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButtonIntervalsForm.Click
        Me.Close()
    End Sub

    Private Sub I2C_SpeedBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles I2C_SpeedBox.TextChanged
        Main.DecimalFilter(I2C_SpeedBox, 3, 1, 800)
    End Sub

End Class
