Public Class Aardvark_Connections

    ''' <summary>
    ''' Lists the adapters found: port, serial number, and whether the port is free, in use by this
    ''' program, or taken. The port word of devices() has its top bit set while the port is taken,
    ''' two port words to an element as Main reads them.
    ''' </summary>
    Public Sub aadetect_run()
        AardvarkListBox.Items.Clear()
        For i = 0 To 3 : Main.SerNum(i) = 0 : Next
        Main.num = Aardvark.aa_find_devices_ext(4, Main.devices, 4, Main.SerNum)
        For i = 0 To Math.Min(Main.num, 4) - 1
            Dim PortWord As Integer = (Main.devices(i \ 2) >> (16 * (i Mod 2))) And &HFFFF
            Dim State As String = "free"
            If Main.usbinuse And Main.Aardvark_Port = i Then
                State = "connected"
            ElseIf PortWord And &H8000 Then
                State = "in use"
            End If
            AardvarkListBox.Items.Add("Port " & i & "  " & Format(Main.SerNum(i), "(SN:####-######)") & "  " & State)
        Next
        If AardvarkListBox.Items.Count = 0 Then AardvarkListBox.Items.Add("Not found Aardvark device.")
        AardvarkListBox.SelectedIndex = 0
    End Sub

    Private Sub ConnectButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConnectButton.Click
        Dim Port As Integer = AardvarkListBox.SelectedIndex
        If Port < 0 Or Port >= Main.num Then Exit Sub
        If Main.usbinuse Then Main.DisconnectPort()
        Main.Aa_SN = Main.SerNum(Port)
        Main.AArdvark_Detect_Connect(Port)
        aadetect_run()
    End Sub

    Private Sub DisconnectButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisconnectButton.Click
        Main.DisconnectPort()
        Main.ConnectionStatusLabel.Text = "Aardvark is disconnected!"
        Main.ConnectionStatusLabel.ForeColor = Color.Red
        aadetect_run()
    End Sub

End Class
