' Main form code that opens, watches and shuts down Aardvark adapters, handles shutdown and
' keyboard shortcuts, and runs the licence-expiry check. WMI arrival and removal events come in on
' worker threads, so both handlers share one lock and update the status label through Invoke. The
' status label's text doubles as connection state: its last character is read as the port and its
' 13th to 15th characters as the unconnected state. The encoded expiry value lives in a stored
' setting and is read back through Inc/DeInc, which also tie it to the computer name.
Imports System.Threading
Imports System.Management
Imports System.IO.Ports
Imports System.Math
Imports System.Text.StringBuilder
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Main Variables and Routines "

#Region " Variables & Routines "
    ''' <summary>
    ''' Confirms exit, then releases hardware in order: the WMI watchers stop first so no arrival or
    ''' removal handler reopens a device during shutdown, then target power goes off and every found
    ''' port index is closed.
    ''' </summary>
    Private Sub MainForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Select Case MessageBox.Show("Do you want to exit?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            Case Windows.Forms.DialogResult.Yes

                deviceArrival.Stop()
                deviceRemoval.Stop()
                Call aa_target_power(AA_handle, AA_TARGET_POWER_NONE)
                For Aa_Instance = 0 To (num - 1)
                    Call aa_close(Aa_Instance)
                Next
                Try
                    ' Appends the accumulated text to the data file; True means append, so earlier
                    ' content is kept.
                    If DataFile IsNot Nothing Then My.Computer.FileSystem.WriteAllText(DataFile, txtFileContents, True)
                Catch ex As Exception
                    MessageBox.Show("The data file could not be saved:" & vbCr & ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Dim thrdExceptionKillingTimer As New Thread(AddressOf Me.ExceptionKillingTimer)
                    thrdExceptionKillingTimer.Start()
                End Try
                If ChannelnUse = "USB" And TSP_Instrument_in_Use = True Then
                    VISAUSB.VISAClose(VISAResourceString)
                End If
                End
            Case Windows.Forms.DialogResult.No
                e.Cancel = True
        End Select
    End Sub

#Region " UpdateLabelText "


    ''' <summary>
    ''' WMI events run off the UI thread, so label changes are marshalled through Invoke, which
    ''' blocks until the UI thread has applied them.
    ''' </summary>
    Private Sub UpdateLabelText(ByVal lbl As Label, ByVal text As String)
        Dim del As New UpdateLabelTextDelegate(AddressOf UpdateLabelTextByDelegate)
        lbl.Invoke(del, New Object() {lbl, text})
    End Sub

    Private Sub UpdateLabelTextByDelegate(ByVal lbl As Label, ByVal text As String)
        lbl.Text = text
    End Sub


    Private Sub UpdateLabelForeColor(ByVal lbl1 As Label, ByVal ForeColor As Color)
        Dim del As New UpdateLabelColorDelegate(AddressOf UpdateLabelForecolorByDelegate)
        lbl1.Invoke(del, New Object() {lbl1, ForeColor})
    End Sub

    Private Sub UpdateLabelForecolorByDelegate(ByVal lbl1 As Label, ByVal F_Color As Color)
        lbl1.ForeColor = F_Color
    End Sub

#End Region

#Region " Aardvrk_Detect "

    ''' <summary>
    ''' Serialises the arrival and removal handlers, which both rewrite num, SerNum,
    ''' LastNumberOfPorts and Aardvark_Port.
    ''' </summary>
    Private ReadOnly AardvarkDetectLock As New Object()

    Private Sub deviceArrival_EventArrived(ByVal sender As Object, ByVal e As System.Management.EventArrivedEventArgs) Handles deviceArrival.EventArrived
        SyncLock AardvarkDetectLock
            Call AArdvark_Detect_Connect()
        End SyncLock
    End Sub

    Private Sub deviceRemoval_EventArrived(ByVal sender As Object, ByVal e As System.Management.EventArrivedEventArgs) Handles deviceRemoval.EventArrived
        SyncLock AardvarkDetectLock
            Call AArdvark_Detect_Disconnect()
        End SyncLock
    End Sub

    ''' <summary>
    ''' Rescans after a removal: it does nothing if the device count is unchanged or if the label
    ''' does not end in a port digit (not connected). If the remembered serial is still present it
    ''' follows it to its new port; otherwise the session is dropped.
    ''' </summary>
    Private Sub AArdvark_Detect_Disconnect()
        For i = 0 To num - 1
            SerNum(i) = 0
        Next
        ' Finds up to 4 adapters; num is the count and SerNum the serial of each port.
        num = Aardvark.aa_find_devices_ext(4, devices, 4, SerNum)
        If num = LastNumberOfPorts Then Exit Sub
        LastNumberOfPorts = num
        If InStr("0,1,2,3", Strings.Right(ConnectionStatusLabel.Text, 1)) = 0 Then Exit Sub
        For i = 0 To num - 1
            If SerNum(i) = CInt(Aa_SN) Then
                ' The remembered adapter is still on the same port, so the open session stays as
                ' it is.
                If Aardvark_Port = i Then Exit Sub
                Call DisconnectPort()
                aa_sleep_ms(50)
                Aardvark_Port = i
                ' Passing the port skips the rescan in AArdvark_Detect_Connect and goes straight
                ' to opening it.
                Call AArdvark_Detect_Connect(Aardvark_Port)
                Exit Sub
            End If
        Next
        Call DisconnectPort()
        usbinuse = False
        Call UpdateLabelText(ConnectionStatusLabel, "Aardvark is disconnected!")
        Call UpdateLabelForeColor(ConnectionStatusLabel, Color.Red)
    End Sub

    ''' <summary>
    ''' 65535 means no port was given: the sub scans and picks one. Any other value is opened
    ''' directly.
    ''' </summary>
    Sub AArdvark_Detect_Connect(Optional ByVal Port As Integer = 65535)
        ' Staggers instances that run at the same time so they do not grab the same adapter:
        ' instance 2 waits 100 ms, instance 3 150 ms, instance 4 200 ms.
        If RunInstance > 1 And RunInstance < 5 Then aa_sleep_ms(RunInstance * 50)
        ' Characters 13-15 of the label name the unconnected state: "Not found Aardvark device."
        ' gives "rdv", "Aardvark is disconnected!" gives "dis" and "There is no free Aardvark
        ' device!" gives "fre". In these states instance 3 waits a further 600 ms.
        If InStr(",not,dis,fre,rdv", Mid(ConnectionStatusLabel.Text, 13, 3)) And RunInstance > 1 And RunInstance < 5 Then aa_sleep_ms(RunInstance * 200)
        If Port <> 65535 Then
            Aardvark_Port = Port
        Else
            For i = 0 To 3 : SerNum(i) = 0 : Next
            num = Aardvark.aa_find_devices_ext(4, devices, 4, SerNum)
            ' A failed scan only reports "not found" if no port has ever been chosen; after that
            ' the sub falls through to the checks below.
            If num <= 0 And Aardvark_Port = 65535 Then
                usbinuse = False
                UpdateLabelText(ConnectionStatusLabel, "Not found Aardvark device.")
                UpdateLabelForeColor(ConnectionStatusLabel, Color.Black)
                Exit Sub
            ElseIf num > 4 Then
                MsgBox(My.Application.Info.Title & " supports" & vbCr & _
                       "up to 4 Aardvark devices.", MsgBoxStyle.Exclamation, "Warning !")
                System.Windows.Forms.Application.DoEvents()
                Exit Sub
            End If
            ' Only reacts when the count grows. An arrival for a device already counted does
            ' nothing, and LastNumberOfPorts stays in step with the removal handler.
            If num <= LastNumberOfPorts Then Exit Sub
            LastNumberOfPorts = num
            Dim k = 0, AA_SN_STR As String
            ' Already connected (label ends in a port digit): it only reconnects if the remembered
            ' serial has moved to another port.
            If InStr("0,1,2,3", Strings.Right(ConnectionStatusLabel.Text, 1)) Then
                For i = 0 To num - 1
                    If SerNum(i) = CInt(Aa_SN) Then
                        If Aardvark_Port = i Then Exit Sub
                        Call DisconnectPort()
                        aa_sleep_ms(50)
                        Aardvark_Port = i
                        GoTo OPENPORT
                    End If
                Next
            End If
            If InStr("not,dis,fre,rdv", Mid(ConnectionStatusLabel.Text, 13, 3)) Then
                ' Not connected: it first looks for the remembered serial, then falls back to the
                ' first adapter whose flag digit is 0.
                For i = 0 To num - 1
                    If SerNum(i) = CInt(Aa_SN) Then
                        Call DisconnectPort()
                        aa_sleep_ms(50)
                        Aardvark_Port = i
                        GoTo OPENPORT
                    End If
                Next

                For i = 0 To num - 1
                    If i Mod 2 = 0 Then
                        ' Each devices element holds two ports: an even i reads the top hex digit
                        ' of the low 16 bits, an odd i the top digit of the whole 32 bits. For
                        ' example, with &H80010000, i=0 gives "0" (picked) and i=1 gives "8"
                        ' (skipped).
                        AA_SN_STR = Strings.Left(Strings.Right("000" & Hex(devices(k)), 4), 1)
                    Else
                        AA_SN_STR = Strings.Left(Strings.Right("0000000" & Hex(devices(k)), 8), 1)
                    End If
                    If AA_SN_STR = "0" Then
                        ' Taking the free adapter's serial makes it the remembered one for later
                        ' arrival and removal events.
                        Aa_SN = SerNum(i)
                        Call DisconnectPort()
                        aa_sleep_ms(50)
                        Aardvark_Port = i
                        GoTo OPENPORT
                    End If
                    ' Moves on to the next element only after both of its halves have been read.
                    If i Mod 2 = 1 Then k = k + 1
                Next
            End If
            UpdateLabelText(ConnectionStatusLabel, "There is no free Aardvark device!")
            UpdateLabelForeColor(ConnectionStatusLabel, Color.Red)
            Exit Sub
        End If
OPENPORT:
        aa_sleep_ms(200)
        ' A handle of 0 or less means the open failed, for example because another process holds
        ' the port.
        AA_handle = Aardvark.aa_open(Aardvark_Port)
        If AA_handle <= 0 Then
            usbinuse = False
            UpdateLabelText(ConnectionStatusLabel, "There is no free Aardvark device!")
            UpdateLabelForeColor(ConnectionStatusLabel, Color.Red)
            Exit Sub
        End If
        ' Configuration order: target power on, SPI+I2C mode, pull-ups as chosen, then I2C bitrate
        ' and bus timeout (150) before usbinuse is set.
        Call aa_target_power(AA_handle, AA_TARGET_POWER_BOTH)
        Call aa_configure(AA_handle, AA_CONFIG_SPI_I2C)
        If pullUps = True Then
            Call aa_i2c_pullup(AA_handle, AA_I2C_PULLUP_BOTH)
        Else
            Call aa_i2c_pullup(AA_handle, AA_I2C_PULLUP_NONE)
        End If
        Call aa_i2c_bitrate(AA_handle, I2C_Speed)
        Call aa_i2c_bus_timeout(AA_handle, 150)

        ' The label ends with the port digit, which the detect routines read back as "connected".
        UpdateLabelText(ConnectionStatusLabel, "Aardvark " & Format(Aa_SN, "(SN:####-######)") & " is connected to port " & Aardvark_Port)
        UpdateLabelForeColor(ConnectionStatusLabel, Color.Blue)

        usbinuse = True
    End Sub

    ''' <summary>
    ''' Closes the open handle and also passes each port index 0..num-1 to aa_close, then clears
    ''' usbinuse.
    ''' </summary>
    Sub DisconnectPort()
        Call aa_close(AA_handle)
        For i = 0 To num - 1
            Call aa_close(i)
        Next
        usbinuse = False
    End Sub

#End Region

#Region "Keyboard Shortcuts Handling"
    Protected Overrides Sub OnKeyUp(ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Calls the base first so KeyUp event handlers still run before the shortcuts.
        MyBase.OnKeyUp(e)
        If e.Alt = True And e.KeyCode = Keys.R Then
            RefreshButton.PerformClick()
        ElseIf e.Alt = True And e.KeyCode = Keys.C And FuelGauge_ComboBox.SelectedIndex = 0 Then
            Command_Send_Button.PerformClick()
        ElseIf e.Alt = True And e.KeyCode = Keys.K Then
            If KeepScanning.Checked = True Then
                KeepScanning.Checked = False
            Else
                KeepScanning.Checked = True
            End If
        ElseIf e.Alt = True And e.KeyCode = Keys.P Then
            ' Alt+P prints whichever data view tab is showing; other tabs do nothing.
            Select Case DataViewTabControl.SelectedTab.Name
                Case "TableViewTabPage"
                    PrintButton.PerformClick()
                Case "GraphViewTabPage"
                    PrintGraphicsButton.PerformClick()
                Case "StatusViewTabPage"
                    PrintStatusButton.PerformClick()
            End Select
        ElseIf e.Control = True And e.KeyCode = Keys.U Then
            UnlockButton.PerformClick()
        End If
    End Sub

#End Region

#Region " Inc / Dec Functions "

    ''' <summary>
    ''' Encodes a string by appending up to 10 characters of the computer name, turning it into hex
    ''' pairs and adding the pair index to each byte. For example, "A" on "PC" gives 41 50 43 → 41
    ''' 51 45 = "415145".
    ''' </summary>
    Public Shared Function Inc(ByVal STR As String) As String
        Dim HEXSTR As String, i As Integer, KEYSTR As String, ComputerName As String
        Inc = ""
        ComputerName = Environ("computername")
        If Len(ComputerName) > 10 Then
            ComputerName = Strings.Left(ComputerName, 10)
        End If
        KEYSTR = HexString(STR & ComputerName)
        For i = 0 To (Len(KEYSTR) / 2) - 1
            HEXSTR = Hex(CInt("&H" & Mid(KEYSTR, (i * 2) + 1, 2)) + i)
            Inc = Inc & HEXSTR
        Next i
    End Function

    ''' <summary>
    ''' Each character as two hex digits of its code: "AB" gives "4142".
    ''' </summary>
    Public Shared Function HexString(ByVal Text As String) As String
        HexString = ""
        For i = 1 To Len(Text)
            ' Right keeps two digits, so a code below 16 gets its leading zero: a tab (9) gives
            ' "09".
            HexString = HexString & Strings.Right("0" & Hex(Asc(Mid(Text, i, 1))), 2)
        Next i
    End Function

    ''' <summary>
    ''' The reverse of HexString: "4142" gives "AB". 00 bytes are left out.
    ''' </summary>
    Private Function hex2ascii(ByVal HexText As String) As String
        hex2ascii = ""
        For i = 1 To Len(HexText) - 1 Step 2
            If Mid(HexText, i, 2) <> "00" Then hex2ascii = hex2ascii & Chr(CInt("&H" & Mid(HexText, i, 2)))
        Next i
    End Function

    ''' <summary>
    ''' Reverses Inc. Input shorter than 40 characters returns "". Any non-hex character, or a
    ''' decoded tail that differs from this computer's name, ends the program through End.
    ''' </summary>
    Public Shared Function DeInc(ByVal STR As String) As String
        Dim DataValue1 As String, i As Integer, DataValue2 As String, DataValue3 As String, ComputerName As String, ComputerNameCompare As String
        If STR = "" Or Len(STR) < 40 Then
            DeInc = ""
            Exit Function
        End If
        For i = 1 To Len(STR)
            If Asc(Mid(STR, i, 1)) < 48 Or (Asc(Mid(STR, i, 1)) > 57 And Asc(UCase(Mid(STR, i, 1))) < 65) Or Asc(UCase(Mid(STR, i, 1))) > 70 Then
                End
            End If
        Next i
        DataValue3 = ""
        ComputerName = Environ("computername")
        If Len(ComputerName) > 10 Then
            ComputerName = Strings.Left(ComputerName, 10)
        End If
        DataValue1 = STR
        For i = 0 To (Len(DataValue1) / 2) - 1
            ' Subtracts the pair index that Inc added: "415145" gives 41 50 43.
            DataValue3 = DataValue3 & Hex(CInt("&H" & Mid(DataValue1, (i * 2) + 1, 2)) - i)
        Next i
        DataValue1 = ""
        For i = 1 To Len(DataValue3) Step 2
            DataValue1 = DataValue1 & Chr(Val("&h" & Mid(DataValue3, i, 2)))
        Next i
        If Len(ComputerName) > 10 Then
            ComputerNameCompare = Strings.Right(DataValue1, 10)
        Else
            ComputerNameCompare = Strings.Right(DataValue1, Len(ComputerName))
        End If

        If ComputerNameCompare <> ComputerName Then
            End
        End If
        i = 1
        ' Keeps everything before the first character above ':' (code 58). Digits, '/', ':' and
        ' spaces pass, so the date text is cut off at the first letter, such as an AM/PM marker or
        ' the computer name.
        Do Until Asc(Mid(DataValue1, i, 1)) > 58
            i = i + 1
        Loop
        DeInc = Strings.Left(DataValue1, i - 1)
        ' Trims trailing spaces left before the cut point.
        Do Until Strings.Right(DeInc, 1) <> " "
            DeInc = Strings.Left(DeInc, Len(DeInc) - 1)
        Loop
    End Function

    ''' <summary>
    ''' For the selected fuel-gauge type (index 0, 1 or 2), ticks the main-form scan boxes for every
    ''' quantity that an Auto_Cycle stop or pulsing condition uses, so that value gets read. It only
    ''' ever ticks boxes and never clears them.
    ''' </summary>
    Sub EnsureScaningOfAutoCycleItems()
        Select Case True
            Case FuelGauge_ComboBox.SelectedIndex = 0
                If Auto_Cycle_Setup.CheckBox1_RSOC_ASOC.Checked = True Or Auto_Cycle_Setup.CheckBox14_RSOC_ASOC.Checked = True Or Auto_Cycle_Setup.RSOC_ASOCPulsingStartCheckBox.Checked = True Or Auto_Cycle_Setup.RSOC_ASOCPulsingStopCheckBox.Checked = True Then
                    ' With mixed ASOC flags both lines fire, so CheckBox114 and CheckBox115 can
                    ' both end up ticked.
                    If AsocForDischarge = False Or AsocForCharge = False Or AsocForPulsingStart = False Or AsocForPulsingStop = False Then CheckBox114.Checked = True
                    If AsocForDischarge = True Or AsocForCharge = True Or AsocForPulsingStart = True Or AsocForPulsingStop = True Then CheckBox115.Checked = True
                End If
                If Auto_Cycle_Setup.CheckBox2_Voltage.Checked = True Or Auto_Cycle_Setup.CheckBox15_Voltage.Checked = True Or Auto_Cycle_Setup.VoltagePulsingStartCheckBox.Checked = True Or Auto_Cycle_Setup.VoltagePulsingStopCheckBox.Checked = True Then
                    CheckBox110.Checked = True
                End If
                If Auto_Cycle_Setup.CheckBox7_Rem_Cap.Checked = True Or Auto_Cycle_Setup.CheckBox20_Rem_Cap.Checked = True Or Auto_Cycle_Setup.RemCapPulsingStartCheckBox.Checked = True Or Auto_Cycle_Setup.RemCapPulsingStopCheckBox.Checked = True Then
                    CheckBox116.Checked = True
                End If
                If Auto_Cycle_Setup.CheckBox3_FD.Checked = True _
                    Or Auto_Cycle_Setup.CheckBox4_TDA.Checked = True _
                    Or Auto_Cycle_Setup.CheckBox5_RCA.Checked = True _
                    Or Auto_Cycle_Setup.CheckBox6_RTA.Checked = True _
                    Or Auto_Cycle_Setup.CheckBox16_FC.Checked = True _
                    Or Auto_Cycle_Setup.CheckBox17_OCA.Checked = True _
                    Or Auto_Cycle_Setup.CheckBox18_TCA.Checked = True _
                    Or Auto_Cycle_Setup.CheckBox19_OTA.Checked = True _
                    Then
                    CheckBox123.Checked = True
                End If
            Case FuelGauge_ComboBox.SelectedIndex = 1
                If Auto_Cycle_Setup.Stop_DSCH_Voltage_CheckBox.Checked = True Or Auto_Cycle_Setup.Stop_CH_Voltage_CheckBox.Checked = True Or Auto_Cycle_Setup.Voltage_PulsingStartCheckBox.Checked = True Or Auto_Cycle_Setup.Voltage_PulsingStopCheckBox.Checked = True Then
                    CheckBox159.Checked = True
                End If
                If Auto_Cycle_Setup.Stop_DSCH_RemCap_CheckBox.Checked = True Or Auto_Cycle_Setup.Stop_CH_RemCap_CheckBox.Checked = True Or Auto_Cycle_Setup.RemCap_PulsingStartCheckBox.Checked = True Or Auto_Cycle_Setup.RemCap_PulsingStopCheckBox.Checked = True Then
                    CheckBox162.Checked = True
                End If
                If Auto_Cycle_Setup.Stop_DSCH_RM_CheckBox.Checked = True Or Auto_Cycle_Setup.Stop_CH_RM_CheckBox.Checked = True Then
                    CheckBox170.Checked = True
                End If
                If Auto_Cycle_Setup.Stop_DSCH_SOC_CheckBox.Checked = True Or Auto_Cycle_Setup.Stop_CH_SOC_CheckBox.Checked = True Or Auto_Cycle_Setup.SOC_PulsingStartCheckBox.Checked = True Or Auto_Cycle_Setup.SOC_PulsingStopCheckBox.Checked = True Then
                    CheckBox175.Checked = True
                End If
                If Auto_Cycle_Setup.Flags_BATLOW_CheckBox.Checked = True Or Auto_Cycle_Setup.Flags_BATHI_CheckBox.Checked = True Or Auto_Cycle_Setup.Flags_SOC1_CheckBox.Checked = True Or Auto_Cycle_Setup.Flags_CHG_INH_CheckBox.Checked = True Or Auto_Cycle_Setup.Flags_SOCF_CheckBox.Checked = True Or Auto_Cycle_Setup.Flags_FC_CheckBox.Checked = True Then
                    CheckBox189.Checked = True
                End If
            Case FuelGauge_ComboBox.SelectedIndex = 2
                If Auto_Cycle_Setup.CheckBox1_RSOC_ASOC.Checked = True Or Auto_Cycle_Setup.CheckBox14_RSOC_ASOC.Checked = True Or Auto_Cycle_Setup.RSOC_ASOCPulsingStartCheckBox.Checked = True Or Auto_Cycle_Setup.RSOC_ASOCPulsingStopCheckBox.Checked = True Then
                    CheckBox308.Checked = True
                End If
                If Auto_Cycle_Setup.CheckBox2_Voltage.Checked = True Or Auto_Cycle_Setup.CheckBox15_Voltage.Checked = True Or Auto_Cycle_Setup.VoltagePulsingStartCheckBox.Checked = True Or Auto_Cycle_Setup.VoltagePulsingStopCheckBox.Checked = True Then
                    CheckBox304.Checked = True
                End If
                If Auto_Cycle_Setup.CheckBox7_Rem_Cap.Checked = True Or Auto_Cycle_Setup.CheckBox20_Rem_Cap.Checked = True Or Auto_Cycle_Setup.RemCapPulsingStartCheckBox.Checked = True Or Auto_Cycle_Setup.RemCapPulsingStopCheckBox.Checked = True Then
                    CheckBox309.Checked = True
                End If
        End Select
    End Sub


#End Region

    ''' <summary>
    ''' Reads and decodes the stored expiry date. With none stored it creates one: 30 days from now
    ''' if the decrypted StExDate has already passed, otherwise 365. It then saves the value and
    ''' passes. More than 30 days left passes; 1-30 days left warns and passes; otherwise the
    ''' expired dialog shows.
    ''' </summary>
    Sub ExpiryCheck()
        Dim STRDate As String, dateExp As Boolean
        STRDate = DeInc(GetSetting(m_LORVIVEX_ADDIN_APPNAME, m_LORVIVEX_ADDIN_APPSECTION, m_LORVIVEX_ADDIN_APPKEY, ""))
        dateExp = IsDate(STRDate)
        If STRDate <> "" Then
            If dateExp = True Then
                vntRegItem = STRDate
            Else
                ' A stored value that decodes to a non-date is treated as expired.
                GoTo SHOWEXPIRED
            End If
        Else
            vntRegItem = Nothing
        End If
        If vntRegItem = Nothing Then
            If Now > Date.ParseExact(About_Box.Decrypt(StExDate), "MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) Then
                vntRegItem = DateAdd("d", 30, Now)
            Else
                vntRegItem = DateAdd("d", 365, Now)
            End If
            ExpDateOK = True
            ' Saves through Inc, so the value is tied to this computer's name and DeInc rejects it
            ' on another one.
            SaveSetting(m_LORVIVEX_ADDIN_APPNAME, m_LORVIVEX_ADDIN_APPSECTION, m_LORVIVEX_ADDIN_APPKEY, Inc(vntRegItem))
            Exit Sub
        End If
        If DateDiff("d", Now, vntRegItem) > 30 Then
            ExpDateOK = True
        End If
        If DateDiff("d", Now, vntRegItem) <= 30 And DateDiff("d", Now, vntRegItem) > 0 Then
            Expiry_Date.ExpLabel1.Text = "Warning!" + vbCr + vbCr + "‘" + My.Application.Info.Title + "’ will expire" + vbCr + "after " & CStr(DateDiff("d", Now, vntRegItem)) & " day(s) !" + vbCr + vbCr + "Contact in E-mail below to get KEY !"
            Expiry_Date.SubmitButton.Visible = True
            Expiry_Date.KEYTextBox.Visible = True
            Expiry_Date.CodeLabel.Visible = True
            Beep(247, 200)
            Expiry_Date.ShowDialog()
            ExpDateOK = True
        End If
        ' Any day left skips the expired dialog, since ExpDateOK is already True.
        If DateDiff("d", Now, vntRegItem) > 0 Then GoTo CHECKEXPDATE
SHOWEXPIRED:
        Expiry_Date.ExpLabel1.Text = "Warning!" + vbCr + vbCr + "‘" + My.Application.Info.Title + "’ software expired!" + vbCr + "Contact in E-mail below to get KEY !" + vbCr + vbCr + "If you have KEY already," + vbCr + "enter it and press 'Submit' button."
        Expiry_Date.SubmitButton.Visible = True
        Expiry_Date.KEYTextBox.Visible = True
        Expiry_Date.CodeLabel.Visible = True
        Beep(247, 200)
        Expiry_Date.Icon = Icon
        Expiry_Date.ShowDialog()
CHECKEXPDATE:
        ' Unless ExpDateOK has become True, the program ends here.
        If ExpDateOK = False Then End
    End Sub

#End Region

#End Region

#Region " Time settings "

    Private Sub Clock_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Clock.Tick
        ' keep the main form clock updated
        lblClock.Text = Format$(Now, "dddd, MMMM dd, yyyy - HH:mm")
    End Sub

    Private Sub SetScanLoggingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetScanLoggingToolStripMenuItem.Click
        ' CanSelect is True only when the form is already visible and enabled, so an open window
        ' is restored instead of being reloaded.
        If Interval_Set.CanSelect = True Then
            Interval_Set.WindowState = FormWindowState.Normal
            Interval_Set.BringToFront()
        Else
            Interval_Set.Icon = Icon
            ' The instance number is appended to the title each time the form is opened fresh.
            Interval_Set.Text = Interval_Set.Text & "    (" & CStr(RunInstance) & " Instance)"
            ' A missing or non-numeric INI value reads as 0 through Val and falls back to the
            ' defaults: 2000 ms for scanning and 5000 ms for logging.
            If Val(GetINIString("Intervals", "ScaningInterval")) = 0 Then
                ScaningIntervalTimer.Interval = 2000
            Else
                ScaningIntervalTimer.Interval = CInt(Val(GetINIString("Intervals", "ScaningInterval")))
            End If
            If Val(GetINIString("Intervals", "LogInterval")) = 0 Then
                LoggingIntervalTimer.Interval = 5000
            Else
                LoggingIntervalTimer.Interval = CInt(Val(GetINIString("Intervals", "LogInterval")))
            End If
            Interval_Set.ScanIntervalBox.Text = ScaningIntervalTimer.Interval
            Interval_Set.LogIntervalBox.Text = LoggingIntervalTimer.Interval
            Interval_Set.Show()
        End If
    End Sub

    Private Sub ConnectToAardvarkToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ConnectToAardvarkToolStripMenuItem.Click
        If Aardvark_Connections.CanSelect = True Then
            Aardvark_Connections.WindowState = FormWindowState.Normal
            Aardvark_Connections.BringToFront()
        Else
            Aardvark_Connections.Icon = Icon
            Aardvark_Connections.Text = Aardvark_Connections.Text & "    (" & CStr(RunInstance) & " Instance)"
            ' Runs the dialog's own adapter detection before showing it.
            Aardvark_Connections.aadetect_run()
            Aardvark_Connections.Show()
        End If
    End Sub

#End Region

End Class
