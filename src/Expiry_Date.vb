''' <summary>
''' Shows a code derived from the computer name and checks the typed key against a second value
''' derived from the same name. Both hex-encode at most ten characters and shift each byte by its
''' index. The code subtracts twice the index and the key adds three times it. A matching key stores
''' an expiry a year ahead and sets Main.ExpDateOK.
''' </summary>
Public Class Expiry_Date
    Private Sub ExpiryDateForm_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub ExpiryDate_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim strHexCodeEncr As String = ""
        Dim strHex1 As String = ""
        Dim strhex As String = ""
        Dim mytempz As Integer

        strHexCodeEncr = Environ("computername")
        ' Long names are cut here and in SubmitButton_Click, so the code and the key come from the
        ' same text.
        If Len(strHexCodeEncr) > 10 Then strHexCodeEncr = Strings.Left(strHexCodeEncr, 10)

        strHexCodeEncr = Main.HexString(strHexCodeEncr)

        ' Reads two hex digits at a time, so a byte of 41 at index 1 becomes 3F here and 44 in the
        ' key.
        For i As Integer = 0 To CInt(Len(strHexCodeEncr) / 2 - 1)
            mytempz = CInt("&H" & Mid(strHexCodeEncr, i * 2 + 1, 2)) - i * 2

            ' Hex adds no leading zero, so values below 16 give one digit.
            strHex1 = Hex(mytempz)
            strhex = strhex & strHex1
        Next

        CodeLabel.Text = "Code: " & strhex

        MyEmailLabel.Text = About_Box.Decrypt(Main.My_email)
    End Sub

    Private Sub SubmitButton_Click(sender As Object, e As EventArgs) Handles SubmitButton.Click
        Dim strHexCode As String = ""
        Dim strHex1 As String = ""
        Dim strkey As String = ""
        Dim mytemp As Integer

        strHexCode = Environ("computername")
        If Len(strHexCode) > 10 Then strHexCode = Strings.Left(strHexCode, 10)
        strHexCode = Main.HexString(strHexCode)

        For i As Integer = 0 To CInt(Len(strHexCode) / 2 - 1)
            mytemp = CInt("&H" & Mid(strHexCode, i * 2 + 1, 2)) + (i * 2) + i
            strHex1 = Hex(mytemp)
            strkey = strkey & strHex1
        Next

        If KEYTextBox.Text = strkey Then
            Main.vntRegItem = DateAdd("d", 365, Date.Now) 'Adds 365 days to today's date.
            SaveSetting("SBR", "Usage", "Expiry", Main.Inc(CStr(Main.vntRegItem))) ' Increment and store Expiry value.
            Main.ExpDateOK = True
        Else
            Main.ExpDateOK = False
        End If
        ' Closes on both outcomes, leaving Main.ExpDateOK for the caller to read.
        Me.Close()
    End Sub

    Private Sub EmailLabel_Click(sender As Object, e As EventArgs) Handles MyEmailLabel.Click
        Process.Start("mailto:" & MyEmailLabel.Text)
    End Sub

    Private Sub ExitButton_Click(sender As Object, e As EventArgs) Handles ExitButton.Click
        Me.Close()
    End Sub

End Class
