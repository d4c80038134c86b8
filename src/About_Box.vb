Public NotInheritable Class About_Box

    Private Sub AboutBox_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the last 12 characters of the decoded name are shown.
        CopyRightLabel.Text = Strings.Right(Decrypt(Main.My_name), 12) + ", Copyright © 2020"
        EmailLabel.Text = Decrypt(Main.My_email)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub EmailLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmailLabel.Click
        Process.Start("mailto:" & EmailLabel.Text)
    End Sub

    Public Shared Function Decrypt(ByVal Input As String) As String
        Dim S As String = ""

        For I As Integer = 0 To (Len(Input) / 2) - 1
            ' Each two-hex-digit pair of the input is raised by 10 and rewritten in hex.
            S += Hex(CInt("&H" & Mid(Input, I * 2 + 1, 2)) + 10)
        Next I

        Input = ""
        For I As Integer = 1 To Len(S)
            Input += Chr(Val("&h" & Mid(S, I, 2)))
            ' This manual increment and Next together step by 2, so each pass reads one hex pair.
            I += 1
        Next I

        Return Input
    End Function

    Public Shared Function CheckLockStatus() As String
        Dim Temp3 As String
        Dim Temp As String = ""
        Dim Temp4 As Long

        CheckLockStatus = ""
        Main.WriteData(0, 84, 0, 2, "")
        Temp3 = Main.ReadData(0, 2, 0, 84, 0)
        ' Walks the pairs from the end to reverse byte order, so "3412" becomes "1234".
        For Xx As Integer = Len(Temp3) - 1 To 1 Step -2
            Temp = Temp + Mid(Temp3, Xx, 2)
        Next
        Temp3 = Temp
        ' An empty read returns "".
        If Temp3 = "" Then Exit Function
        Temp4 = CType("&H" & Temp3, Long)
        Temp3 = Trim(Str(Temp4 Mod 2))
        Temp4 = Temp4 \ 2
        ' Builds binary digits from least significant up, so 5 gives "101".
        While Temp4 <> 0
            Temp3 = Trim(Str(Temp4 Mod 2)) + Temp3
            Temp4 = Temp4 \ 2
        End While
        ' Left-pads with zeros, so "101" becomes "0000000000000101".
        While Len(Temp3) <> 16
            Temp3 = "0" + Temp3
        End While
        Return Temp3

    End Function

End Class
