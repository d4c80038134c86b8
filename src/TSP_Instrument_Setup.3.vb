' Event handlers for a settings dialog that connects to an instrument either over the serial port
' Main.SMU_Port or over a VISA session, depending on Main.ChannelnUse. OK sends an identification
' query to check the link, sets the status LEDs, saves the serial settings and the "InUse" flag
' through Main.WriteINI, and reopens the port for later use. The combo-box handlers copy each
' selection index straight into Main's shared fields, so the values are live before OK saves them.
' Each test button first calls WriteStrings, opens the port if needed, then runs one Main routine.
' The main window's LED state is kept as a string Tag ("Empty", "Yellow" or "Green") beside
' Main.TSP_Instrument_in_Use.
Partial Public Class TSP_Instrument_Setup
    Inherits System.Windows.Forms.Form

#Region " - OK_Button - "
    ''' <summary>
    ''' Closes the dialog unless Ctrl is held, so the connection can be re-checked without reopening
    ''' it.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Clears both reply buffers so an old reply cannot be taken for the answer to this query.
        Main.COM_Buffer = "" : Main.USB_Buffer = ""
        Select Case Main.ChannelnUse
            Case "COM"
                Try
                    ' If the port is closed or the instrument gives no newline-ended reply before
                    ' the port's read timeout, an exception sends control to the Catch block.
                    Main.SMU_Port.WriteLine(Main.COMIdentificationQuery)
                    Main.COM_Buffer = Main.SMU_Port.ReadLine
                Catch ex As Exception
                    ' The error box is raised by a task started from a throwaway thread, and only
                    ' that thread waits, for at most Main.GetTimeout. The click handler goes on at
                    ' once to mark the instrument disconnected.
                    Dim Thread1 As New Threading.Thread(Sub()
                                                            Dim MessageBoxTask As Task = Task.Factory.StartNew(Sub() MessageBox.Show(Me, ex.Message, "OK_Button - Click - TSP Series Instrument", MessageBoxButtons.OK, MessageBoxIcon.Error))
                                                            MessageBoxTask.Wait(Main.GetTimeout)
                                                        End Sub)
                    Thread1.Start()

                    COM_Stat_PictureBox.Image = My.Resources.Empty_Led
                    COM_Test_Label.Text = "Not connected to instrument ..."
                    ' Clearing the box raises its CheckedChanged handler when it was checked,
                    ' which turns a green main LED yellow. So the Green test two lines down only
                    ' matters when the box was already clear.
                    Use_TSP_Instrument_Setup.Checked = False
                    Main.TSP_Instrument_in_Use = False
                    ' In a single-line If, both statements after Then are conditional, so the Tag
                    ' changes only when the LED was green.
                    If "Green".Equals(Main.TSP_Stat_PictureBox.Tag) Then Main.TSP_Stat_PictureBox.Image = My.Resources.Yellow_Led_1 : Main.TSP_Stat_PictureBox.Tag = "Yellow"
                    ' The port is closed so the block below can set PortName, which SerialPort
                    ' rejects while open, and reopen the port with the chosen settings.
                    If Main.SMU_Port.IsOpen Then Main.SMU_Port.Close()
                    ' Jumps past the green LED but still saves the settings, so a failed check
                    ' does not lose the user's choices.
                    GoTo lblContinue
                End Try
                ' Reached only when the query and read both succeeded; the reply in COM_Buffer is
                ' not parsed here.
                COM_Stat_PictureBox.Image = My.Resources.Green_Led
' Six comma-separated selection indexes are saved in combo order. For example port index 2, baud
' index 5 and zeros elsewhere give "2,5,0,0,0,0". PortName holds the port combo's index, set by
' its SelectedIndexChanged handler.
lblContinue:    Main.WriteINI("TSP_Series_Instrument", "COMSetings", Main.PortName & "," & Main.BaudRateIndex & "," & Main.DataBitsIndex & "," & Main.StopBitsIndex & "," & Main.ParityIndex & "," & Main.FlowContIndex)
                WriteStrings()
                ' A failed check has already cleared the box, so a failure always saves "NO".
                If Use_TSP_Instrument_Setup.Checked Then Main.WriteINI("TSP_Series_Instrument", "InUse", "YES") Else Main.WriteINI("TSP_Series_Instrument", "InUse", "NO")
                If COM_Port_ComboBox.SelectedItem.ToString <> "None" AndAlso Not Main.SMU_Port.IsOpen Then
                    Try
                        Main.SMU_Port.PortName = COM_Port_ComboBox.SelectedItem.ToString()
                        ' Main.Set_Com_Port runs while the port is still closed, after PortName is
                        ' set and before Open.
                        Main.Set_Com_Port()
                        Main.SMU_Port.Open()
                    Catch ex As Exception
                        Dim Thread1 As New Threading.Thread(Sub()
                                                                Dim MessageBoxTask As Task = Task.Factory.StartNew(Sub() MessageBox.Show(Me, ex.Message, "OK_Button - Click - TSP Series Instrument", MessageBoxButtons.OK, MessageBoxIcon.Error))
                                                                MessageBoxTask.Wait(Main.GetTimeout)
                                                            End Sub)
                        Thread1.Start()
                        ' A failed reopen clears the status text; the LED keeps whatever the query
                        ' step set.
                        COM_Test_Label.Text = ""
                    End Try
                End If
            Case "USB"
                ' Both text boxes are copied into Main first, so the VISA calls below use what is
                ' typed now and not the loaded values.
                Main.USBIdentificationQuery = USB_Check_Command_TextBox.Text
                Main.VISAResourceString = VISAResourceStringTextBox.Text
                Dim data(3) As String, Buffer As String = ""
                ' A successful write is taken to mean a session is already open. Control then goes
                ' straight to the green LED without reading a reply or updating the label.
                If Not VISAWrite(Main.USBIdentificationQuery) Then
                    ' A failed write leads to an open with the resource string, then the query is
                    ' sent again and a reply is read.
                    If VISAOpen(Main.VISAResourceString) Then
                        VISAWrite(Main.USBIdentificationQuery)
                        VISARead(Buffer)
                        ' An empty reply leaves the label as it was, yet control still falls
                        ' through to the green LED below.
                        If Buffer <> "" Then
                            ' Appending three commas guarantees at least four fields, so data(0)
                            ' to data(3) stay in range. A reply "ABC" becomes "ABC,,," and splits
                            ' into "ABC", "", "", "".
                            data = Split(Buffer & ",,,", ",")
                            ' Shows maker, model (with "MODEL" rewritten as "Model:"), serial
                            ' number and firmware, one per line, taking fields in that order.
                            USB_Test_Label.Text = "Connected to:" & ControlChars.Cr & data(0) & ControlChars.Cr & data(1).Replace("MODEL", "Model:") & ControlChars.Cr & "SN: " & data(2) & ControlChars.Cr & "FW: " & data(3)
                            USB_Stat_PictureBox.Image = My.Resources.Green_Led
                        End If
                    Else
                        ' The open failed, so the same disconnect steps as the serial path apply,
                        ' except that there is no port to close.
                        USB_Stat_PictureBox.Image = My.Resources.Empty_Led
                        USB_Test_Label.Text = "Not connected to instrument ..."
                        Use_TSP_Instrument_Setup.Checked = False
                        Main.TSP_Instrument_in_Use = False
                        If "Green".Equals(Main.TSP_Stat_PictureBox.Tag) Then Main.TSP_Stat_PictureBox.Image = My.Resources.Yellow_Led_1 : Main.TSP_Stat_PictureBox.Tag = "Yellow"
                        ' Skips the green LED; the strings below are still written.
                        GoTo lblContinue1
                    End If
                End If
                USB_Stat_PictureBox.Image = My.Resources.Green_Led
lblContinue1:   WriteStrings()
        End Select
        ' A negative value from Main.GetKeyState is taken to mean Ctrl is down; holding Ctrl while
        ' pressing OK keeps the dialog open.
        If Main.GetKeyState(Keys.ControlKey) >= 0 Then Me.Close()
    End Sub

    ''' <summary>
    ''' Each serial-setting combo writes its index into Main at once. Main keeps these even if the
    ''' dialog is then cancelled.
    ''' </summary>
    Private Sub Baud_Rate_ComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Baud_Rate_ComboBox.SelectedIndexChanged
        Main.BaudRateIndex = Baud_Rate_ComboBox.SelectedIndex
    End Sub

    Private Sub Data_Bits_ComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Data_Bits_ComboBox.SelectedIndexChanged
        Main.DataBitsIndex = Data_Bits_ComboBox.SelectedIndex
    End Sub

    Private Sub Parity_ComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Parity_ComboBox.SelectedIndexChanged
        Main.ParityIndex = Parity_ComboBox.SelectedIndex
    End Sub

    Private Sub Stop_Bits_ComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Stop_Bits_ComboBox.SelectedIndexChanged
        Main.StopBitsIndex = Stop_Bits_ComboBox.SelectedIndex
    End Sub

    Private Sub Flow_Control_ComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Flow_Control_ComboBox.SelectedIndexChanged
        Main.FlowContIndex = Flow_Control_ComboBox.SelectedIndex
    End Sub

    Private Sub COM_Port_ComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles COM_Port_ComboBox.SelectedIndexChanged
        ' Stores the selection index, not the port name text; the name itself is read from
        ' SelectedItem where the port is opened.
        Main.PortName = COM_Port_ComboBox.SelectedIndex
    End Sub

    ''' <summary>
    ''' Blocks keyboard editing of all six serial combos.
    ''' </summary>
    Private Sub ComboBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Baud_Rate_ComboBox.KeyDown, Parity_ComboBox.KeyDown, Flow_Control_ComboBox.KeyDown, Data_Bits_ComboBox.KeyDown, COM_Port_ComboBox.KeyDown, Stop_Bits_ComboBox.KeyDown
        If (e.KeyCode = Keys.Delete) Or (e.KeyCode = Keys.Back) Then
            e.SuppressKeyPress = True
        End If
        ' Suppresses every key press except Ctrl+C, so together with the test above only a copy
        ' reaches the control.
        If (Not e.Control) OrElse (e.KeyCode <> Keys.C) Then
            e.SuppressKeyPress = True
        End If
    End Sub

    ''' <summary>
    ''' Nothing is saved here, but the Main fields that the combo handlers already changed stay
    ''' changed.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Keeps the main window's LED, menus and readout panel in step with the "use instrument" box.
    ''' Ticking it when not already in use turns Yellow to Green and anything else to Yellow.
    ''' Clearing it turns Green to Yellow and anything else to Empty.
    ''' </summary>
    Private Sub Use_TSP_Instrument_Setup_CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Use_TSP_Instrument_Setup.CheckedChanged
        If Use_TSP_Instrument_Setup.Checked Then
            If Main.TSP_Instrument_in_Use = False Then
                ' Is compares object references, so this matches only when the Tag holds the same
                ' string instance as the literal, as the Tags set in this class do.
                If Main.TSP_Stat_PictureBox.Tag Is "Yellow" Then
                    Main.TSP_Stat_PictureBox.Image = My.Resources.Green_Led_1
                    Main.TSP_Stat_PictureBox.Tag = "Green"
                Else
                    Main.TSP_Stat_PictureBox.Image = My.Resources.Yellow_Led_1
                    Main.TSP_Stat_PictureBox.Tag = "Yellow"
                End If
            End If
            ' The instrument and the relay board are treated as exclusive: the board is switched
            ' off and its menu disabled, and the present/absent items are swapped.
            Main.TSP_Instrument_in_Use = True
            Main.RelayBoardOnOff.Checked = False
            Main.AutoCycleToolStripMenuItem.Enabled = True
            Main.ControlRelayBoardToolStripMenuItem.Enabled = False
            Main.PresentToolStripMenuItem.Enabled = True
            Main.AbsentToolStripMenuItem.Enabled = False
            ' The readout panel is shown only when the table tab is selected and
            ' "Display_TSP_Values" is ticked. And evaluates both sides.
            If (Main.DataViewTabControl.SelectedTab.Name = "TableViewTabPage") And (Display_TSP_Values.Checked) Then Main.TSP_Instrument_GroupBox.Visible = True
        Else
            Main.TSP_Instrument_in_Use = False
            ' The readout panel is hidden whenever the instrument is dropped, whatever tab is
            ' shown.
            If Main.TSP_Instrument_GroupBox.Visible = True Then Main.TSP_Instrument_GroupBox.Visible = False
            If Main.TSP_Stat_PictureBox.Tag Is "Green" Then
                Main.TSP_Stat_PictureBox.Image = My.Resources.Yellow_Led_1
                Main.TSP_Stat_PictureBox.Tag = "Yellow"
            Else
                Main.TSP_Stat_PictureBox.Image = My.Resources.Empty_Led_1
                Main.TSP_Stat_PictureBox.Tag = "Empty"
            End If
            ' Auto-cycle stays enabled if the relay board is still on, since either device can
            ' drive it.
            If Not Main.RelayBoardOnOff.Checked Then Main.AutoCycleToolStripMenuItem.Enabled = False
            ' Clears the last voltage and current readings so no stale values stay on screen.
            Main.TSP_Ins_V_Value.Text = ""
            Main.TSP_Ins_I_Value.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' All nine delay boxes pass the same arguments to Main.DecimalFilter on every text change, so
    ''' they share one input rule.
    ''' </summary>
    Private Sub TSP_Init_Delay_TextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TSP_Init_Delay_TextBox.TextChanged
        Main.DecimalFilter(TSP_Init_Delay_TextBox, 4, 0, 2000)
    End Sub

    Private Sub TSP_Charge_Commands_Delay_TextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TSP_Charge_Commands_Delay_TextBox.TextChanged
        Main.DecimalFilter(TSP_Charge_Commands_Delay_TextBox, 4, 0, 2000)
    End Sub

    Private Sub TSP_Charge2_Commands_Delay_TextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TSP_Charge2_Commands_Delay_TextBox.TextChanged
        Main.DecimalFilter(TSP_Charge2_Commands_Delay_TextBox, 4, 0, 2000)
    End Sub

    Private Sub TSP_Discharge_Commands_Delay_TextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TSP_Discharge_Commands_Delay_TextBox.TextChanged
        Main.DecimalFilter(TSP_Discharge_Commands_Delay_TextBox, 4, 0, 2000)
    End Sub

    Private Sub TSP_Discharge2_Commands_Delay_TextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TSP_Discharge2_Commands_Delay_TextBox.TextChanged
        Main.DecimalFilter(TSP_Discharge2_Commands_Delay_TextBox, 4, 0, 2000)
    End Sub

    Private Sub TSP_V_Commands_Delay_TextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TSP_V_Commands_Delay_TextBox.TextChanged
        Main.DecimalFilter(TSP_V_Commands_Delay_TextBox, 4, 0, 2000)
    End Sub

    Private Sub TSP_V_Responce_Delay_TextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TSP_V_Responce_Delay_TextBox.TextChanged
        Main.DecimalFilter(TSP_V_Responce_Delay_TextBox, 4, 0, 2000)
    End Sub

    Private Sub TSP_I_Commands_Delay_TextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TSP_I_Commands_Delay_TextBox.TextChanged
        Main.DecimalFilter(TSP_I_Commands_Delay_TextBox, 4, 0, 2000)
    End Sub

    Private Sub TSP_I_Responce_Delay_TextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TSP_I_Responce_Delay_TextBox.TextChanged
        Main.DecimalFilter(TSP_I_Responce_Delay_TextBox, 4, 0, 2000)
    End Sub

    ''' <summary>
    ''' All seven test buttons follow one pattern: write the strings, make sure the serial port is
    ''' open when the serial channel is in use, then run one Main routine. The USB channel skips the
    ''' port step.
    ''' </summary>
    Private Sub TSP_Init_Test_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSP_Init_Test_Button.Click
        ' Runs before every check, so the strings are written even when the test exits early.
        WriteStrings()
        If Main.ChannelnUse = "COM" Then
            ' "None" means no port is chosen; the test quietly does nothing.
            If COM_Port_ComboBox.SelectedItem.ToString = "None" Then Exit Sub
            If Not Main.SMU_Port.IsOpen Then
                Try
                    ' The port is opened only when the instrument is not flagged in use. If it is
                    ' flagged but the port is closed, nothing is opened and the routine below
                    ' still runs.
                    If Not Main.TSP_Instrument_in_Use Then
                        Main.SMU_Port.PortName = COM_Port_ComboBox.SelectedItem.ToString()
                        Main.Set_Com_Port()
                        Main.SMU_Port.Open()
                    End If
                Catch ex As Exception
                    Dim Thread1 As New Threading.Thread(Sub()
                                                            Dim MessageBoxTask As Task = Task.Factory.StartNew(Sub() MessageBox.Show(Me, ex.Message, "TSP_Init_Test_Button - Click - TSP Series Instrument", MessageBoxButtons.OK, MessageBoxIcon.Error))
                                                            MessageBoxTask.Wait(Main.GetTimeout)
                                                        End Sub)
                    Thread1.Start()
                    ' On an open failure the test stops after the error box is started, so
                    ' Main.TSP_Init is never called on a closed port.
                    COM_Test_Label.Text = "Not connected to instrument ..."
                    Exit Sub
                End Try
            End If
        End If
        ' Holding Ctrl passes 1 to Main.TSP_Init instead of 0, using the same key test as the OK
        ' button.
        If Main.GetKeyState(Keys.ControlKey) < 0 Then Main.TSP_Init(1) Else Main.TSP_Init(0)
    End Sub

    Private Sub TSP_Charge_Test_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSP_Charge_Test_Button.Click
        WriteStrings()
        If Main.ChannelnUse = "COM" Then
            If COM_Port_ComboBox.SelectedItem.ToString = "None" Then Exit Sub
            If Not Main.SMU_Port.IsOpen Then
                Try
                    If Not Main.TSP_Instrument_in_Use Then
                        Main.SMU_Port.PortName = COM_Port_ComboBox.SelectedItem.ToString()
                        Main.Set_Com_Port()
                        Main.SMU_Port.Open()
                    End If
                Catch ex As Exception
                    ' Same port-open guard as the init test; here the status text is set before
                    ' the error thread starts.
                    COM_Test_Label.Text = "Not connected to instrument ..."
                    Dim Thread1 As New Threading.Thread(Sub()
                                                            Dim MessageBoxTask As Task = Task.Factory.StartNew(Sub() MessageBox.Show(Me, ex.Message, "TSP_Charge_Test_Button - Click - TSP Series Instrument", MessageBoxButtons.OK, MessageBoxIcon.Error))
                                                            MessageBoxTask.Wait(Main.GetTimeout)
                                                        End Sub)
                    Thread1.Start()
                    Exit Sub
                End Try
            End If
        End If
        ' Runs the charge set-up routine after the port check.
        Main.TSP_Set_Instrument_For_Charge()
    End Sub

    Private Sub TSP_Charge2_Test_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSP_Charge2_Test_Button.Click
        WriteStrings()
        If Main.ChannelnUse = "COM" Then
            If COM_Port_ComboBox.SelectedItem.ToString = "None" Then Exit Sub
            If Not Main.SMU_Port.IsOpen Then
                Try
                    If Not Main.TSP_Instrument_in_Use Then
                        Main.SMU_Port.PortName = COM_Port_ComboBox.SelectedItem.ToString()
                        Main.Set_Com_Port()
                        Main.SMU_Port.Open()
                    End If
                Catch ex As Exception
                    COM_Test_Label.Text = "Not connected to instrument ..."
                    Dim Thread1 As New Threading.Thread(Sub()
                                                            Dim MessageBoxTask As Task = Task.Factory.StartNew(Sub() MessageBox.Show(Me, ex.Message, "TSP_Charge2_Test_Button - Click - TSP Series Instrument", MessageBoxButtons.OK, MessageBoxIcon.Error))
                                                            MessageBoxTask.Wait(Main.GetTimeout)
                                                        End Sub)
                    Thread1.Start()
                    Exit Sub
                End Try
            End If
        End If
        ' Sends the second charge-current setting.
        Main.TSP_Set_Diff_Charge_Current()
    End Sub


    Private Sub TSP_Discharge_Test_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSP_Discharge_Test_Button.Click
        WriteStrings()
        If Main.ChannelnUse = "COM" Then
            If COM_Port_ComboBox.SelectedItem.ToString = "None" Then Exit Sub
            If Not Main.SMU_Port.IsOpen Then
                Try
                    If Not Main.TSP_Instrument_in_Use Then
                        Main.SMU_Port.PortName = COM_Port_ComboBox.SelectedItem.ToString()
                        Main.Set_Com_Port()
                        Main.SMU_Port.Open()
                    End If
                Catch ex As Exception
                    COM_Test_Label.Text = "Not connected to instrument ..."
                    Dim Thread1 As New Threading.Thread(Sub()
                                                            Dim MessageBoxTask As Task = Task.Factory.StartNew(Sub() MessageBox.Show(Me, ex.Message, "TSP_Discharge_Test_Button - Click - TSP Series Instrument", MessageBoxButtons.OK, MessageBoxIcon.Error))
                                                            MessageBoxTask.Wait(Main.GetTimeout)
                                                        End Sub)
                    Thread1.Start()
                    Exit Sub
                End Try
            End If
        End If
        ' Sends the first-level discharge-current setting.
        Main.TSP_Set_Level1_Discharge_Current()
    End Sub

    Private Sub TSP_Discharge2_Test_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSP_Discharge2_Test_Button.Click
        WriteStrings()
        If Main.ChannelnUse = "COM" Then
            If COM_Port_ComboBox.SelectedItem.ToString = "None" Then Exit Sub
            If Not Main.SMU_Port.IsOpen Then
                Try
                    If Not Main.TSP_Instrument_in_Use Then
                        Main.SMU_Port.PortName = COM_Port_ComboBox.SelectedItem.ToString()
                        Main.Set_Com_Port()
                        Main.SMU_Port.Open()
                    End If
                Catch ex As Exception
                    COM_Test_Label.Text = "Not connected to instrument ..."
                    Dim Thread1 As New Threading.Thread(Sub()
                                                            Dim MessageBoxTask As Task = Task.Factory.StartNew(Sub() MessageBox.Show(Me, ex.Message, "TSP_Discharge2_Test_Button - Click - TSP Series Instrument", MessageBoxButtons.OK, MessageBoxIcon.Error))
                                                            MessageBoxTask.Wait(Main.GetTimeout)
                                                        End Sub)
                    Thread1.Start()
                    Exit Sub
                End Try
            End If
        End If
        ' Sends the second-level discharge-current setting.
        Main.TSP_Set_Level2_Discharge_Current()
    End Sub

    Private Sub TSP_Voltage_Test_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSP_Voltage_Test_Button.Click
        WriteStrings()
        If Main.ChannelnUse = "COM" Then
            If COM_Port_ComboBox.SelectedItem.ToString = "None" Then Exit Sub
            If Not Main.SMU_Port.IsOpen Then
                Try
                    If Not Main.TSP_Instrument_in_Use Then
                        Main.SMU_Port.PortName = COM_Port_ComboBox.SelectedItem.ToString()
                        Main.Set_Com_Port()
                        Main.SMU_Port.Open()
                    End If
                Catch ex As Exception
                    COM_Test_Label.Text = "Not connected to instrument ..."
                    Dim Thread1 As New Threading.Thread(Sub()
                                                            Dim MessageBoxTask As Task = Task.Factory.StartNew(Sub() MessageBox.Show(Me, ex.Message, "TSP_Voltage_Test_Button - Click - TSP Series Instrument", MessageBoxButtons.OK, MessageBoxIcon.Error))
                                                            MessageBoxTask.Wait(Main.GetTimeout)
                                                        End Sub)
                    Thread1.Start()
                    Exit Sub
                End Try
            End If
        End If
        ' The voltage reply from Main.TSP_Voltage_Read is shown as returned, without parsing.
        TSP_V_RtbNoZoom.Text = Main.TSP_Voltage_Read
    End Sub

    Private Sub TSP_Current_Test_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSP_Current_Test_Button.Click
        WriteStrings()
        If Main.ChannelnUse = "COM" Then
            If COM_Port_ComboBox.SelectedItem.ToString = "None" Then Exit Sub
            If Not Main.SMU_Port.IsOpen Then
                Try
                    If Not Main.TSP_Instrument_in_Use Then
                        Main.SMU_Port.PortName = COM_Port_ComboBox.SelectedItem.ToString()
                        Main.Set_Com_Port()
                        Main.SMU_Port.Open()
                    End If
                Catch ex As Exception
                    COM_Test_Label.Text = "Not connected to instrument ..."
                    Dim Thread1 As New Threading.Thread(Sub()
                                                            Dim MessageBoxTask As Task = Task.Factory.StartNew(Sub() MessageBox.Show(Me, ex.Message, "TSP_Current_Test_Button - Click - TSP Series Instrument", MessageBoxButtons.OK, MessageBoxIcon.Error))
                                                            MessageBoxTask.Wait(Main.GetTimeout)
                                                        End Sub)
                    Thread1.Start()
                    Exit Sub
                End Try
            End If
        End If
        ' The current reply from Main.TSP_Current_Read is shown as returned, like the voltage test
        ' above.
        TSP_I_RtbNoZoom.Text = Main.TSP_Current_Read
    End Sub

#End Region

End Class
