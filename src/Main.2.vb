' Prepares the main window when it first loads. It writes bundled support files beside the program
' if they are absent, then reads the settings INI file section by section into shared fields and
' onto controls of this form and of the Auto_Cycle_Setup form. File extraction runs before any
' setting is read, so on a first run a settings file is in place before the first GetINIString
' call. Most numeric keys pass through Val, so an empty or non-numeric entry reads as 0, which
' many blocks treat as a request for a built-in default. After the settings, it formats the charts
' and finishes with paint styles.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Imports System.Reflection
Imports System.Windows
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.ComponentModel
Imports System.Management
Imports Microsoft.Win32
Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "MainForm_Load"
    ''' <summary>
    ''' Runs once, when the form raises Load. Its steps depend on order: files first, then settings,
    ''' then the controls that show them, with chart and paint setup last. An exception thrown
    ''' partway stops all later setup. Two examples are a COMSetings entry with fewer than six
    ''' fields and a checkbox name that its panel does not hold.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Making the arrow a child of the battery picture lets it draw on top of that image. The
        ' location on the next line is then measured from the battery box's top-left corner, not
        ' from the form's.
        ArrowPictureBox.Parent = BatteryPictureBox
        ArrowPictureBox.Location = New Point(20, 25)

        'Add dll If Not Exist in Folder and add-ins
        Dim FileNameDLL As String = My.Resources.DLLName & ".dll"
        ' The file name is relative, so it is looked up in the process's current directory. An
        ' existing file is never replaced, even if its content differs from the embedded resource.
        If Not System.IO.File.Exists(FileNameDLL) Then
            ' The StreamWriter is used only for its underlying FileStream. False asks for any file
            ' at this path to be overwritten rather than appended to, though the Exists check
            ' above means none is there.
            Dim objWriter As New System.IO.StreamWriter(FileNameDLL, False)
            Dim swBw As New BinaryWriter(objWriter.BaseStream)
            ' BinaryWriter.Write with a byte array writes the bytes as they are, with no length
            ' prefix, so the file on disk is a byte-for-byte copy of the resource.
            swBw.Write(My.Resources.aardvark)
            ' Closing the BinaryWriter also closes the FileStream it wraps, which releases the
            ' file before anything later in the program opens it.
            swBw.Close()
        End If

        'Add Keithley help file If Not Exist in Folder and add-ins
        Dim FileNameKHelp As String = My.Resources.Keithley & ".chm"
        ' The same write-if-missing pattern repeats here and in the three blocks below; each block
        ' differs only in the resource that gives the name and the resource that gives the
        ' content.
        If Not System.IO.File.Exists(FileNameKHelp) Then
            Dim objWriter3 As New System.IO.StreamWriter(FileNameKHelp, False)
            Dim swBw3 As New BinaryWriter(objWriter3.BaseStream)
            swBw3.Write(My.Resources.Keithley_Setup)
            swBw3.Close()
        End If

        'Add Hardware Used help file If Not Exist in Folder and add-ins
        Dim FileNameHWHelp As String = My.Resources.UsedHW & ".chm"
        If Not System.IO.File.Exists(FileNameHWHelp) Then
            Dim objWriter4 As New System.IO.StreamWriter(FileNameHWHelp, False)
            Dim swBw4 As New BinaryWriter(objWriter4.BaseStream)
            swBw4.Write(My.Resources.Used_Hardware)
            swBw4.Close()
        End If

        'Add settings file If Not Exist in Folder and add-ins
        Dim FileNameIniSet As String = My.Resources.IniSeting & ".ini"
        ' The settings file is written from its embedded copy only when no settings file exists. A
        ' settings file a user has already edited is left untouched, and every GetINIString call
        ' below runs after this point.
        If Not System.IO.File.Exists(FileNameIniSet) Then
            Dim objWriter5 As New System.IO.StreamWriter(FileNameIniSet, False)
            Dim swBw5 As New BinaryWriter(objWriter5.BaseStream)
            swBw5.Write(My.Resources.Settings)
            swBw5.Close()
        End If

        'Add dll file for visa library If Not Exist in Folder and add-ins
        Dim FileNameDLLVisa As String = My.Resources.VisaDLLName & ".dll"
        ' As with the other files, a version already on disk wins over the embedded bytes, so
        ' replacing the resource has no effect until the old file is deleted.
        If Not System.IO.File.Exists(FileNameDLLVisa) Then
            Dim objWriter6 As New System.IO.StreamWriter(FileNameDLLVisa, False)
            Dim swBw6 As New BinaryWriter(objWriter6.BaseStream)
            swBw6.Write(My.Resources.Ivi_Visa_Interop)
            swBw6.Close()
        End If


        'Check how many instances of this aplication are running 
        RunInstance = Process.GetProcessesByName(System.IO.Path.GetFileNameWithoutExtension(System.Reflection.Assembly.GetEntryAssembly.Location)).Count

        Me.Icon = My.Resources.battery_1
        ' RunInstance counts processes whose name matches the entry assembly's file name, and that
        ' count includes this process. A single running copy therefore shows '(1 Instance)' in the
        ' title bar.
        Me.Text = My.Application.Info.Title & " - " & About_Box.Decrypt(My_name) & "    (" & RunInstance & " Instance)"
        ' Items.Item(0) requires the combo box to hold at least one item when the form loads; an
        ' empty list would make this line throw.
        Commands_ComboBox.SelectedItem = Commands_ComboBox.Items.Item(0)
        'check app for expiration date
        ' Windows always sets this variable; where it is missing, the machine's name stands in.
        If Environ("computername") = "" Then Environment.SetEnvironmentVariable("computername", Environment.MachineName)
        ' ExpiryCheck is called only after the computername variable has been filled in on the
        ' line above.
        Call ExpiryCheck()

        ' In Win32_DeviceChangeEvent, WMI uses event type 2 for a device arrival and type 3 for a
        ' removal. Two queries therefore give two watchers whose events can be told apart.
        deviceArrivalQuery = New WqlEventQuery("SELECT * FROM Win32_DeviceChangeEvent WHERE EventType = 2")
        deviceRemovalQuery = New WqlEventQuery("SELECT * FROM Win32_DeviceChangeEvent WHERE EventType = 3")
        ' The watchers are kept in fields rather than locals, so they stay referenced for the life
        ' of the form. Each one listens only after Start is called.
        deviceArrival = New ManagementEventWatcher(deviceArrivalQuery)
        deviceRemoval = New ManagementEventWatcher(deviceRemovalQuery)
        ' Once started, a ManagementEventWatcher raises EventArrived on a thread other than the UI
        ' thread. Any control work done in such a handler needs to be marshalled back to the form.
        deviceArrival.Start()
        deviceRemoval.Start()

        'Set Time Intervals
        If Val(GetINIString("Intervals", "ScaningInterval")) = 0 Then
            ' Val turns a missing or non-numeric entry into 0, which selects the 2000 ms default.
            ' Any other value is used directly as milliseconds, so '1500' scans every 1.5 s. A
            ' negative value would be rejected by Timer.Interval.
            ScaningIntervalTimer.Interval = 2000
        Else
            ScaningIntervalTimer.Interval = Val(GetINIString("Intervals", "ScaningInterval"))
        End If
        If Val(GetINIString("Intervals", "LogInterval")) = 0 Then
            ' Logging follows the same rule: a value of 0 or an unreadable entry gives 5000 ms,
            ' and any other value is milliseconds as written.
            LoggingIntervalTimer.Interval = 5000
        Else
            LoggingIntervalTimer.Interval = Val(GetINIString("Intervals", "LogInterval"))
        End If

        'Set Default Value of Boolean variable for check TSP Instrument State
        TSP_Instrument_in_Use = False

        'Setup Relay Board Panel (Always)
        If GetINIString("RelayBoard", "Present") = "YES" Then
            ' Present must be exactly 'YES', and the comparison is case-sensitive. In that case
            ' the autocycle menu is enabled and only the Absent item stays enabled, so the
            ' Present/Absent pair always offers the state not currently in effect.
            RelayBoardOnOff.Checked = True
            AutoCycleToolStripMenuItem.Enabled = True
            PresentToolStripMenuItem.Enabled = False
            AbsentToolStripMenuItem.Enabled = True
        Else
            RelayBoardOnOff.Checked = False
            ' TSP_Instrument_in_Use is set to False a few lines above, so at load time this test
            ' passes and AutoCycle is disabled whenever no relay board is configured.
            If TSP_Instrument_in_Use = False Then
                AutoCycleToolStripMenuItem.Enabled = False
            End If
            ' ControlRelayBoard is disabled here, but the YES branch does not touch it, so in that
            ' case it keeps its designer state.
            ControlRelayBoardToolStripMenuItem.Enabled = False
            PresentToolStripMenuItem.Enabled = True
            AbsentToolStripMenuItem.Enabled = False
        End If

        'Setup Drawing Start Stop Button
        If GetINIString("Drawing", "StartStop") = "Stoped" Then
            ' Only the exact text 'Stoped' starts the program with drawing halted. Any other
            ' value, including an empty one, leaves drawing running. The button caption names the
            ' opposite action of the current state.
            StopDrawingFlag = True
            StopDrawing.Text = "Start" & vbCr & "Drawing"
        Else
            StopDrawingFlag = False
            StopDrawing.Text = "Stop" & vbCr & "Drawing"
        End If

        'Setup Relay Board
        RelayBoardAddressConstant = Val("&h" & GetINIString("RelayBoard", "Address"))

        'Setup Autocycle Items
        CycleStopCond = GetINIString("Autocycle", "StopCycleAfter")
        TotalStopChargeCheckBoxesChecked = Val(GetINIString("Autocycle", "TotalStopChargeCheckBoxesChecked"))
        TotalStopDischargeCheckBoxesChecked = Val(GetINIString("Autocycle", "TotalStopDischargeCheckBoxesChecked"))
        RelTimeBeforeCharge = Val(GetINIString("Autocycle", "RelaxTimeBeforeCharge"))
        ' Only 1 and 0 change AsocForCharge. An empty entry reads as 0 and clears the flag, while
        ' any other number, such as 2, leaves the flag as it was before the load.
        If CInt(Val(GetINIString("Autocycle", "AsocForChargeIsUsed"))) = 1 Then
            AsocForCharge = True
        ElseIf CInt(Val(GetINIString("Autocycle", "AsocForChargeIsUsed"))) = 0 Then
            AsocForCharge = False
        End If
        RSOC_ASOC_Charge = Val(GetINIString("Autocycle", "ChargeStopRSOC"))
        ASOCCharge = Val(GetINIString("Autocycle", "ChargeStopASOC"))
        VoltageCharge = Val(GetINIString("Autocycle", "ChargeStopVoltage"))
        RemCapCharge = Val(GetINIString("Autocycle", "ChargeStopRemCap"))
        RelTimeBeforeDischarge = Val(GetINIString("Autocycle", "RelaxTimeBeforeDischarge"))
        ' The discharge flag uses the same 1/0 rule as the charge flag above.
        If CInt(Val(GetINIString("Autocycle", "AsocForDischargeIsUsed"))) = 1 Then
            AsocForDischarge = True
        ElseIf CInt(Val(GetINIString("Autocycle", "AsocForDischargeIsUsed"))) = 0 Then
            AsocForDischarge = False
        End If
        RSOC_ASOC_Discharge = Val(GetINIString("Autocycle", "DischargeStopRSOC"))
        ASOCDischarge = Val(GetINIString("Autocycle", "DischargeStopASOC"))
        VoltageDischarge = Val(GetINIString("Autocycle", "DischargeStopVoltage"))
        RemCapDischarge = Val(GetINIString("Autocycle", "DischargeStopRemCap"))
        ConditionCheckBoxes = GetINIString("Autocycle", "ConditionCheckBoxes")

        'Setup Extra Scanning for Autocycle Items
        If GetINIString("Autocycle", "ExtraScanAutocycleItems") = "1" Then
            ExtraScanAutocycleItems = True
        Else
            ExtraScanAutocycleItems = False
        End If
        Stop_DSCH_SOC = Val(GetINIString("Autocycle", "Stop_DSCH_SOC"))
        Stop_DSCH_RemCap = Val(GetINIString("Autocycle", "Stop_DSCH_RemCap"))
        Stop_DSCH_RM = Val(GetINIString("Autocycle", "Stop_DSCH_RM"))
        Stop_DSCH_Voltage = Val(GetINIString("Autocycle", "Stop_DSCH_Voltage"))
        Stop_CH_SOC = Val(GetINIString("Autocycle", "Stop_CH_SOC"))
        Stop_CH_RemCap = Val(GetINIString("Autocycle", "Stop_CH_RemCap"))
        Stop_CH_RM = Val(GetINIString("Autocycle", "Stop_CH_RM"))
        Stop_CH_Voltage = Val(GetINIString("Autocycle", "Stop_CH_Voltage"))
        SOC_PulsingStart = Val(GetINIString("Autocycle", "SOC_PulsingStart"))
        RemCap_PulsingStart = Val(GetINIString("Autocycle", "RemCap_PulsingStart"))
        Voltage_PulsingStart = Val(GetINIString("Autocycle", "Voltage_PulsingStart"))
        SOC_PulsingStop = Val(GetINIString("Autocycle", "SOC_PulsingStop"))
        RemCap_PulsingStop = Val(GetINIString("Autocycle", "RemCap_PulsingStop"))
        Voltage_PulsingStop = Val(GetINIString("Autocycle", "Voltage_PulsingStop"))
        ConditionCheckBoxes_01 = GetINIString("Autocycle", "ConditionCheckBoxes_01")

        'setup I2C speed
        I2C_Speed = Val(GetINIString("Aardvark_Setup", "I2C_Speed"))
        ' A speed outside 1 to 800 falls back to 200. An empty entry reads as 0 and so also gets
        ' 200, while '400' is kept as it is.
        If I2C_Speed < 1 Or I2C_Speed > 800 Then
            I2C_Speed = 200
        End If

        'check the condition for the Autocycle radiobottons
        If ConditionCheckBoxes = "" Then
            ' ConditionCheckBoxes is a string of flag characters read by position. Positions 1-7
            ' go with the discharge any/all choice at position 8, and positions 9-15 go with the
            ' charge any/all choice at position 16. Positions 17-20 are not read here. An empty
            ' entry becomes twenty zeros, which ticks nothing and selects Any for both groups.
            ConditionCheckBoxes = "00000000000000000000"
        End If
        If Strings.Left(ConditionCheckBoxes, 1) = "1" Then
            ' In this block boxes are only ever set to True. A '0' leaves a box unchanged, so its
            ' state comes from the designer or from earlier code. Auto_Cycle_Setup is used through
            ' its form name, which in VB refers to the default instance, so its controls can be
            ' filled before it is shown.
            Auto_Cycle_Setup.CheckBox1_RSOC_ASOC.Checked = True
        End If
        If Mid(ConditionCheckBoxes, 2, 1) = "1" Then
            Auto_Cycle_Setup.CheckBox2_Voltage.Checked = True
        End If
        If Mid(ConditionCheckBoxes, 3, 1) = "1" Then
            Auto_Cycle_Setup.CheckBox3_FD.Checked = True
        End If
        If Mid(ConditionCheckBoxes, 4, 1) = "1" Then
            Auto_Cycle_Setup.CheckBox4_TDA.Checked = True
        End If
        If Mid(ConditionCheckBoxes, 5, 1) = "1" Then
            Auto_Cycle_Setup.CheckBox5_RCA.Checked = True
        End If
        If Mid(ConditionCheckBoxes, 6, 1) = "1" Then
            Auto_Cycle_Setup.CheckBox6_RTA.Checked = True
            ' RTA_CheckStat is raised together with its box but is only ever set to True here; a
            ' '0' leaves the field at whatever value it already had.
            RTA_CheckStat = True
        End If
        If Mid(ConditionCheckBoxes, 7, 1) = "1" Then
            Auto_Cycle_Setup.CheckBox7_Rem_Cap.Checked = True
        End If
        ' Position 8 chooses between the two discharge radio buttons. '0' selects Any and anything
        ' else selects All. Mid returns an empty string when the text is shorter than 8
        ' characters, so '1010' also selects All.
        If Mid(ConditionCheckBoxes, 8, 1) = "0" Then
            Auto_Cycle_Setup.AnyDischargeRadioButton.Checked = True
        Else
            Auto_Cycle_Setup.AllDischargeRadioButton.Checked = True
        End If
        If Mid(ConditionCheckBoxes, 9, 1) = "1" Then
            Auto_Cycle_Setup.CheckBox14_RSOC_ASOC.Checked = True
        End If
        If Mid(ConditionCheckBoxes, 10, 1) = "1" Then
            Auto_Cycle_Setup.CheckBox15_Voltage.Checked = True
        End If
        If Mid(ConditionCheckBoxes, 11, 1) = "1" Then
            Auto_Cycle_Setup.CheckBox16_FC.Checked = True
        End If
        If Mid(ConditionCheckBoxes, 12, 1) = "1" Then
            Auto_Cycle_Setup.CheckBox17_OCA.Checked = True
            ' OCA_CheckStat, like OTA_CheckStat below, follows its box in the same raise-only way
            ' as RTA_CheckStat.
            OCA_CheckStat = True
        End If
        If Mid(ConditionCheckBoxes, 13, 1) = "1" Then
            Auto_Cycle_Setup.CheckBox18_TCA.Checked = True
        End If
        If Mid(ConditionCheckBoxes, 14, 1) = "1" Then
            Auto_Cycle_Setup.CheckBox19_OTA.Checked = True
            OTA_CheckStat = True
        End If
        If Mid(ConditionCheckBoxes, 15, 1) = "1" Then
            Auto_Cycle_Setup.CheckBox20_Rem_Cap.Checked = True
        End If
        ' Position 16 works like position 8, but for the charge pair: only '0' selects Any.
        If Mid(ConditionCheckBoxes, 16, 1) = "0" Then
            Auto_Cycle_Setup.AnyChargeRadioButton.Checked = True
        Else
            Auto_Cycle_Setup.AllChargeRadioButton.Checked = True
        End If
        ' These boxes show the values already parsed by Val, not the raw INI text. A setting
        ' stored as '80.0' appears as '80', and a non-numeric one appears as '0'.
        Auto_Cycle_Setup.RSOC_ASOC_DSCH_TextBox.Text = CStr(RSOC_ASOC_Discharge)
        Auto_Cycle_Setup.Voltage_DSCH_TextBox.Text = CStr(VoltageDischarge)
        Auto_Cycle_Setup.RemCap_DSCH_TextBox.Text = CStr(RemCapDischarge)
        Auto_Cycle_Setup.RSOC_ASOC_CH_TextBox.Text = CStr(RSOC_ASOC_Charge)
        Auto_Cycle_Setup.Voltage_CH_TextBox.Text = CStr(VoltageCharge)
        Auto_Cycle_Setup.RemCap_CH_TextBox.Text = CStr(RemCapCharge)
        Auto_Cycle_Setup.Relax_Time_Before_CH_TextBox.Text = CStr(RelTimeBeforeCharge)
        Auto_Cycle_Setup.Relax_Time_Before_DSCH_TextBox.Text = CStr(RelTimeBeforeDischarge)

        'check the condition for the extra scanned Autocycle items
        If ConditionCheckBoxes_01 = "" Then
            ' ConditionCheckBoxes_01 uses the same positional scheme over 20 characters. Positions
            ' 1-5 are the discharge-side boxes including BATLOW, and positions 6-14 are the
            ' charge-side and flag boxes. Positions 15-20 are the pulsing start and stop boxes. An
            ' empty entry again becomes twenty zeros.
            ConditionCheckBoxes_01 = "00000000000000000000"
        End If
        If Strings.Left(ConditionCheckBoxes_01, 1) = "1" Then
            Auto_Cycle_Setup.Stop_DSCH_SOC_CheckBox.Checked = True
        End If
        If Mid(ConditionCheckBoxes_01, 2, 1) = "1" Then
            Auto_Cycle_Setup.Stop_DSCH_RemCap_CheckBox.Checked = True
        End If
        If Mid(ConditionCheckBoxes_01, 3, 1) = "1" Then
            Auto_Cycle_Setup.Stop_DSCH_RM_CheckBox.Checked = True
        End If
        If Mid(ConditionCheckBoxes_01, 4, 1) = "1" Then
            Auto_Cycle_Setup.Stop_DSCH_Voltage_CheckBox.Checked = True
        End If
        If Mid(ConditionCheckBoxes_01, 5, 1) = "1" Then
            Auto_Cycle_Setup.Flags_BATLOW_CheckBox.Checked = True
        End If
        If Mid(ConditionCheckBoxes_01, 6, 1) = "1" Then
            Auto_Cycle_Setup.Stop_CH_SOC_CheckBox.Checked = True
        End If
        If Mid(ConditionCheckBoxes_01, 7, 1) = "1" Then
            Auto_Cycle_Setup.Stop_CH_RemCap_CheckBox.Checked = True
        End If
        If Mid(ConditionCheckBoxes_01, 8, 1) = "1" Then
            Auto_Cycle_Setup.Stop_CH_RM_CheckBox.Checked = True
        End If
        If Mid(ConditionCheckBoxes_01, 9, 1) = "1" Then
            Auto_Cycle_Setup.Stop_CH_Voltage_CheckBox.Checked = True
        End If
        If Mid(ConditionCheckBoxes_01, 10, 1) = "1" Then
            Auto_Cycle_Setup.Flags_BATHI_CheckBox.Checked = True
        End If
        If Mid(ConditionCheckBoxes_01, 11, 1) = "1" Then
            Auto_Cycle_Setup.Flags_SOC1_CheckBox.Checked = True
        End If
        If Mid(ConditionCheckBoxes_01, 12, 1) = "1" Then
            Auto_Cycle_Setup.Flags_CHG_INH_CheckBox.Checked = True
        End If
        If Mid(ConditionCheckBoxes_01, 13, 1) = "1" Then
            Auto_Cycle_Setup.Flags_SOCF_CheckBox.Checked = True
        End If
        If Mid(ConditionCheckBoxes_01, 14, 1) = "1" Then
            Auto_Cycle_Setup.Flags_FC_CheckBox.Checked = True
        End If
        If Mid(ConditionCheckBoxes_01, 15, 1) = "1" Then
            Auto_Cycle_Setup.SOC_PulsingStartCheckBox.Checked = True
        End If
        If Mid(ConditionCheckBoxes_01, 16, 1) = "1" Then
            Auto_Cycle_Setup.RemCap_PulsingStartCheckBox.Checked = True
        End If
        If Mid(ConditionCheckBoxes_01, 17, 1) = "1" Then
            Auto_Cycle_Setup.Voltage_PulsingStartCheckBox.Checked = True
        End If
        If Mid(ConditionCheckBoxes_01, 18, 1) = "1" Then
            Auto_Cycle_Setup.SOC_PulsingStopCheckBox.Checked = True
        End If
        If Mid(ConditionCheckBoxes_01, 19, 1) = "1" Then
            Auto_Cycle_Setup.RemCap_PulsingStopCheckBox.Checked = True
        End If
        ' The last flag is read with Right, which takes whatever character ends the string. With
        ' the usual 20 characters that is position 20, but a 25-character string would supply its
        ' 25th.
        If Strings.Right(ConditionCheckBoxes_01, 1) = "1" Then
            Auto_Cycle_Setup.Voltage_PulsingStopCheckBox.Checked = True
        End If
        ' As above, the numbers shown are the Val results, so formatting in the INI file, such as
        ' leading zeros, does not carry over into the text boxes.
        Auto_Cycle_Setup.Stop_DSCH_SOC_TextBox.Text = CStr(Stop_DSCH_SOC)
        Auto_Cycle_Setup.Stop_DSCH_RemCap_TextBox.Text = CStr(Stop_DSCH_RemCap)
        Auto_Cycle_Setup.Stop_DSCH_RM_TextBox.Text = CStr(Stop_DSCH_RM)
        Auto_Cycle_Setup.Stop_DSCH_Voltage_TextBox.Text = CStr(Stop_DSCH_Voltage)
        Auto_Cycle_Setup.Stop_CH_SOC_TextBox.Text = CStr(Stop_CH_SOC)
        Auto_Cycle_Setup.Stop_CH_RemCap_TextBox.Text = CStr(Stop_CH_RemCap)
        Auto_Cycle_Setup.Stop_CH_RM_TextBox.Text = CStr(Stop_CH_RM)
        Auto_Cycle_Setup.Stop_CH_Voltage_TextBox.Text = CStr(Stop_CH_Voltage)
        Auto_Cycle_Setup.SOC_PulsingStartTextBox.Text = CStr(SOC_PulsingStart)
        Auto_Cycle_Setup.RemCap_PulsingStartTextBox.Text = CStr(RemCap_PulsingStart)
        Auto_Cycle_Setup.Voltage_PulsingStartTextBox.Text = CStr(Voltage_PulsingStart)
        Auto_Cycle_Setup.SOC_PulsingStopTextBox.Text = CStr(SOC_PulsingStop)
        Auto_Cycle_Setup.RemCap_PulsingStopTextBox.Text = CStr(RemCap_PulsingStop)
        Auto_Cycle_Setup.Voltage_PulsingStopTextBox.Text = CStr(Voltage_PulsingStop)

        'Read and check Pulsing Checkboxes condition
        PulsingConditionCheckBoxes = GetINIString("Autocycle", "PulsingConditionCheckBoxes")
        ' The two totals are only stored here; nothing in this method checks them against the
        ' boxes ticked from PulsingConditionCheckBoxes.
        TotalPulsingStartCheckBoxesChecked = Val(GetINIString("Autocycle", "TotalPulsingStartCheckBoxesChecked"))
        TotalPulsingStopCheckBoxesChecked = Val(GetINIString("Autocycle", "TotalPulsingStopCheckBoxesChecked"))

        'Read and setup Pulsing States 
        Dim TempPulsStates As String = GetINIString("Autocycle", "PulsingState")
        ' PulsingState is expected to hold one word, and an exact match sets one of three flags.
        ' Other text sets none. A flag already True before the load stays True, because nothing
        ' here sets these flags to False.
        If TempPulsStates = "OffPulses" Then 'Aditionally OFF Pulses
            OFFAditionalPulse = True
        End If
        If TempPulsStates = "OnePuls" Then 'One Time Turn
            OneTimeTurn = True
        End If
        If TempPulsStates = "ONPulses" Then 'Pulsing Enabled
            EnablePulsingCheckBox = True
        End If

        'Read and setup Rel and ASOC values for Start Pulsing
        RSOC_ASOCStartPulsing = Val(GetINIString("Autocycle", "StartPulsingRSOC"))
        ' The start and stop thresholds are stored as parsed numbers and copied into the setup
        ' form's text boxes further down, after the checkbox string is applied.
        ASOCStartPulsing = Val(GetINIString("Autocycle", "StartPulsingASOC"))
        VoltageStartPulsing = Val(GetINIString("Autocycle", "StartPulsingVoltage"))
        RemCapStartPulsing = Val(GetINIString("Autocycle", "StartPulsingRemCap"))

        'Read and setup Rel and ASOC values for Stop Pulsing
        RSOC_ASOCStopPulsing = Val(GetINIString("Autocycle", "StopPulsingRSOC"))
        ASOCStopPulsing = Val(GetINIString("Autocycle", "StopPulsingASOC"))
        VoltageStopPulsing = Val(GetINIString("Autocycle", "StopPulsingVoltage"))
        RemCapStopPulsing = Val(GetINIString("Autocycle", "StopPulsingRemCap"))

        'set asoc startpulsing
        If CInt(Val(GetINIString("Autocycle", "ASOCForStartPulsingIsUsed"))) = 1 Then
            ' The start-pulsing and stop-pulsing ASOC flags follow the same rule as the charge and
            ' discharge ones: 1 sets, 0 or empty clears, and any other value leaves the flag as it
            ' was.
            AsocForPulsingStart = True
        ElseIf CInt(Val(GetINIString("Autocycle", "ASOCForStartPulsingIsUsed"))) = 0 Then
            AsocForPulsingStart = False
        End If

        'set asoc stoppulsing
        If CInt(Val(GetINIString("Autocycle", "ASOCForStopPulsingIsUsed"))) = 1 Then
            AsocForPulsingStop = True
        ElseIf CInt(Val(GetINIString("Autocycle", "ASOCForStopPulsingIsUsed"))) = 0 Then
            AsocForPulsingStop = False
        End If

        'set timers for pulsing
        'Set Pulsing ON Time And Off time.
        If Val(GetINIString("Autocycle", "TimerPulsingONTime")) = 0 Then
            ' Pulse on and off times are stored in seconds and converted to milliseconds, so '3'
            ' becomes 3000 ms and '2.5' becomes 2500 ms. A value of 0 or an unreadable entry gives
            ' 10 s on and 5 s off.
            TimerPulsingONTime.Interval = 10000
        Else
            TimerPulsingONTime.Interval = Val(GetINIString("Autocycle", "TimerPulsingONTime")) * 1000
        End If
        If Val(GetINIString("Autocycle", "TimerPulsingOFFTime")) = 0 Then
            TimerPulsingOFFTime.Interval = 5000
        Else
            TimerPulsingOFFTime.Interval = Val(GetINIString("Autocycle", "TimerPulsingOFFTime")) * 1000
        End If

        'Set Prober Pulses And OFF Time Between Series of Pulse.
        If Val(GetINIString("Autocycle", "PulsesInSeries")) = 0 Then
            ' A value of 0 or an unreadable entry gives 3 pulses per series; any other number is
            ' used as the count.
            PulsesInSeries = 3
        Else
            PulsesInSeries = Val(GetINIString("Autocycle", "PulsesInSeries"))
        End If

        If Val(GetINIString("Autocycle", "TimeBetweenSeries")) = 0 Then
            ' TimeBetweenSeries is also given in seconds and converted to milliseconds. Unlike the
            ' pulse times, its fallback for 0 is 0 itself, so the If here changes nothing for that
            ' case.
            TimeBetweenSeries = 0
        Else
            TimeBetweenSeries = Val(GetINIString("Autocycle", "TimeBetweenSeries")) * 1000
        End If

        'Set controlls for pulsing
        'Read and check Pulsing Start Checkboxes condition
        If PulsingConditionCheckBoxes = "" Then
            ' PulsingConditionCheckBoxes has 16 positions. Positions 1-7 form the start group and
            ' 9-15 the stop group, laid out alike; positions 8 and 16 are not read. The default
            ' '0001001000010010' has '1' at positions 4, 7, 12 and 15. That selects Any for both
            ' start and stop and ticks both Relay3 boxes.
            PulsingConditionCheckBoxes = "0001001000010010"
        End If

        'Set checkboxes conditions start pulsing
        If Strings.Left(PulsingConditionCheckBoxes, 1) = "1" Then
            Auto_Cycle_Setup.RSOC_ASOCPulsingStartCheckBox.Checked = True
        End If
        If Mid(PulsingConditionCheckBoxes, 2, 1) = "1" Then
            Auto_Cycle_Setup.VoltagePulsingStartCheckBox.Checked = True
        End If
        If Mid(PulsingConditionCheckBoxes, 3, 1) = "1" Then
            Auto_Cycle_Setup.RemCapPulsingStartCheckBox.Checked = True
        End If

        ' Any and All occupy separate positions here, so both can be '1'. If the two radio buttons
        ' share a container, setting All afterwards unchecks Any, and All wins.
        If Mid(PulsingConditionCheckBoxes, 4, 1) = "1" Then
            Auto_Cycle_Setup.StartPulsingANYRadioButton.Checked = True
        End If
        If Mid(PulsingConditionCheckBoxes, 5, 1) = "1" Then
            Auto_Cycle_Setup.StartPulsingALLRadioButton.Checked = True
        End If
        If Mid(PulsingConditionCheckBoxes, 6, 1) = "1" Then
            Auto_Cycle_Setup.StartPulsingRelay2CheckBox.Checked = True
        End If
        If Mid(PulsingConditionCheckBoxes, 7, 1) = "1" Then
            Auto_Cycle_Setup.StartPulsingRelay3CheckBox.Checked = True
        End If

        'Set checkboxes conditions stop pulsing
        If Mid(PulsingConditionCheckBoxes, 9, 1) = "1" Then
            ' The stop group mirrors the start group eight positions later: 9-11 hold the
            ' threshold boxes, 12-13 the Any/All pair and 14-15 the relay boxes.
            Auto_Cycle_Setup.RSOC_ASOCPulsingStopCheckBox.Checked = True
        End If
        If Mid(PulsingConditionCheckBoxes, 10, 1) = "1" Then
            Auto_Cycle_Setup.VoltagePulsingStopCheckBox.Checked = True
        End If
        If Mid(PulsingConditionCheckBoxes, 11, 1) = "1" Then
            Auto_Cycle_Setup.RemCapPulsingStopCheckBox.Checked = True
        End If

        If Mid(PulsingConditionCheckBoxes, 12, 1) = "1" Then
            Auto_Cycle_Setup.StopPulsingANYRadioButton.Checked = True
        End If
        If Mid(PulsingConditionCheckBoxes, 13, 1) = "1" Then
            Auto_Cycle_Setup.StopPulsingALLRadioButton.Checked = True
        End If
        If Mid(PulsingConditionCheckBoxes, 14, 1) = "1" Then
            Auto_Cycle_Setup.StopPulsingRelay2CheckBox.Checked = True
        End If
        If Mid(PulsingConditionCheckBoxes, 15, 1) = "1" Then
            Auto_Cycle_Setup.StopPulsingRelay3CheckBox.Checked = True
        End If

        'Set rel And ASOC Values for Pulsing Start And stop condition
        Auto_Cycle_Setup.RSOC_ASOCStartPulsingTextBox.Text = CStr(RSOC_ASOCStartPulsing)
        Auto_Cycle_Setup.VoltageStartPulsingTextBox.Text = CStr(VoltageStartPulsing)
        Auto_Cycle_Setup.RemCapStartPulsingTextBox.Text = CStr(RemCapStartPulsing)
        Auto_Cycle_Setup.RSOC_ASOCStopPulsingTextBox.Text = CStr(RSOC_ASOCStopPulsing)
        Auto_Cycle_Setup.VoltageStopPulsingTextBox.Text = CStr(VoltageStopPulsing)
        Auto_Cycle_Setup.RemCapStopPulsingTextBox.Text = CStr(RemCapStopPulsing)

        'set Label with Pulsing Times
        Auto_Cycle_Setup.PulsONTimeTextBox.Text = CStr(TimerPulsingONTime.Interval / 1000)
        Auto_Cycle_Setup.PulsOFFTimeTextBox.Text = CStr(TimerPulsingOFFTime.Interval / 1000)
        Auto_Cycle_Setup.NumPulsesInSeriesTextBox.Text = CStr(PulsesInSeries)
        ' TimeBetweenSeries is kept in milliseconds, so it is divided the same way; a stored 0
        ' shows as '0'.
        Auto_Cycle_Setup.SeriesOffTimeTextBox.Text = CStr(TimeBetweenSeries / 1000)

        'Set Channels For Discharge During Tsp Charging And Discharging
        If GetINIString("Autocycle", "StartPulsingTSP_0_1") = "" Or GetINIString("Autocycle", "StartPulsingTSP_0_2") = "" Or GetINIString("Autocycle", "StartPulsingTSP_1_2") = "" Or _
        (GetINIString("Autocycle", "StartPulsingTSP_0_1") = GetINIString("Autocycle", "StartPulsingTSP_0_2") And GetINIString("Autocycle", "StartPulsingTSP_0_2") = GetINIString("Autocycle", "StartPulsingTSP_1_2")) Then
            ' The three StartPulsingTSP keys choose one channel pair. If any key is empty, or all
            ' three are equal, pair 1_2 is used. Otherwise the first key equal to '1', tested in
            ' the order 0_1, 0_2, 1_2, wins; values '0','1','0' select 0_2. If no key equals '1',
            ' as with '0','2','0', no branch runs and the three flags keep their previous values.
            Start_Discharge_0_1 = False
            Start_Discharge_0_2 = False
            Start_Discharge_1_2 = True
        ElseIf GetINIString("Autocycle", "StartPulsingTSP_0_1") = "1" Then
            Start_Discharge_0_1 = True
            Start_Discharge_0_2 = False
            Start_Discharge_1_2 = False
        ElseIf GetINIString("Autocycle", "StartPulsingTSP_0_2") = "1" Then
            Start_Discharge_0_2 = True
            Start_Discharge_0_1 = False
            Start_Discharge_1_2 = False
        ElseIf GetINIString("Autocycle", "StartPulsingTSP_1_2") = "1" Then
            Start_Discharge_1_2 = True
            Start_Discharge_0_1 = False
            Start_Discharge_0_2 = False
        End If
        If GetINIString("Autocycle", "StopPulsingTSP_0") = "" Or GetINIString("Autocycle", "StopPulsingTSP_1") = "" Or GetINIString("Autocycle", "StopPulsingTSP_2") = "" Or _
        (GetINIString("Autocycle", "StopPulsingTSP_0") = GetINIString("Autocycle", "StopPulsingTSP_1") And GetINIString("Autocycle", "StopPulsingTSP_1") = GetINIString("Autocycle", "StopPulsingTSP_2")) Then
            ' Stop selection follows the same rule with channel 1 as the fallback, used when any
            ' StopPulsingTSP key is empty or all three match. Otherwise the first key equal to
            ' '1', in the order 0, 1, 2, decides. When no key equals '1' the flags are left
            ' unchanged.
            Stop_Discharge_0 = False
            Stop_Discharge_1 = True
            Stop_Discharge_2 = False
        ElseIf GetINIString("Autocycle", "StopPulsingTSP_0") = "1" Then
            Stop_Discharge_0 = True
            Stop_Discharge_1 = False
            Stop_Discharge_2 = False
        ElseIf GetINIString("Autocycle", "StopPulsingTSP_1") = "1" Then
            Stop_Discharge_1 = True
            Stop_Discharge_0 = False
            Stop_Discharge_2 = False
        ElseIf GetINIString("Autocycle", "StopPulsingTSP_2") = "1" Then
            Stop_Discharge_2 = True
            Stop_Discharge_0 = False
            Stop_Discharge_1 = False
        End If

        'Set Global Variables From Autocycle Pulsing Control
        If OFFAditionalPulse = True Then
            ' These boxes are set only from flags that are True. A pulsing state that was not
            ' found leaves the setup form's boxes at their designer values.
            Auto_Cycle_Setup.OFFAditionalPulse.Checked = True
        End If
        If OneTimeTurn = True Then
            Auto_Cycle_Setup.OneTimeTurn.Checked = True
        End If
        If EnablePulsingCheckBox = True Then
            Auto_Cycle_Setup.EnablePulsing.Checked = True
        End If

        'Setup TSP_Series_Instrument  From Settings file To Global variables
        ' Import Initialization And ID commands
        If GetINIString("TSP_Series_Instrument", "COM_Identification_Query") = "" Then
            ' When no identification query is configured, '*IDN?', the standard instrument
            ' identification query, is used. Serial and USB each have their own key with the same
            ' fallback, and configured text is trimmed.
            COMIdentificationQuery = "*IDN?"
        Else
            COMIdentificationQuery = GetINIString("TSP_Series_Instrument", "COM_Identification_Query").Trim
        End If
        If GetINIString("TSP_Series_Instrument", "USB_Identification_Query") = "" Then
            USBIdentificationQuery = "*IDN?"
        Else
            USBIdentificationQuery = GetINIString("TSP_Series_Instrument", "USB_Identification_Query").Trim
        End If
        If GetINIString("TSP_Series_Instrument", "VISA_Resource_String") = "" Then
            ' An empty VISA_Resource_String falls back to this fixed string, which is used exactly
            ' as written.
            VISAResourceString = "USB0::0x05e6::0x2461::[serial number]::INSTR"
        Else
            VISAResourceString = GetINIString("TSP_Series_Instrument", "VISA_Resource_String").Trim
        End If

        ' Import Charge2, Discharge2, Voltage, Current Queries
        For i = 1 To 5
            ' INI keys are numbered from 1 and array elements from 0. Key TSP_Charge2_Field_1
            ' fills element 0 and _Field_5 fills element 4, so each of these four arrays needs at
            ' least five elements.
            S_TSP_Charge2(i - 1) = GetINIString("TSP_Series_Instrument", "TSP_Charge2_Field_" & i).Trim
            S_TSP_Discharge2(i - 1) = GetINIString("TSP_Series_Instrument", "TSP_Discharge2_Field_" & i).Trim
            S_TSP_V(i - 1) = GetINIString("TSP_Series_Instrument", "TSP_V_Field_" & i).Trim
            S_TSP_I(i - 1) = GetINIString("TSP_Series_Instrument", "TSP_I_Field_" & i).Trim
        Next

        ' Import Initialization Queries

        For i = 1 To 8
            ' Eight init keys fill elements 0-7; the trim removes spaces around each command
            ' before it is stored.
            S_TSP_Init(i - 1) = GetINIString("TSP_Series_Instrument", "TSP_Init_Field_" & i).Trim
        Next

        ' Import Enable/Disable  Queries 
        For i = 1 To 2
            ' Two enable keys and two disable keys fill elements 0 and 1 of their arrays.
            S_TSP_Enable_Output(i - 1) = GetINIString("TSP_Series_Instrument", "TSP_Enable_Field_" & i).Trim
            S_TSP_Disable_Output(i - 1) = GetINIString("TSP_Series_Instrument", "TSP_Disable_Field_" & i).Trim
        Next

        'Import Charge And Discharge Queries
        For i = 1 To 10
            ' Ten charge keys and ten discharge keys fill elements 0-9.
            S_TSP_Charge(i - 1) = GetINIString("TSP_Series_Instrument", "TSP_Charge_Field_" & i).Trim
            S_TSP_Discharge(i - 1) = GetINIString("TSP_Series_Instrument", "TSP_Discharge_Field_" & i).Trim
        Next

        'Import Time Delays For Initialization then Enable or Disable  Instrument And TP_V, TSP_I, Charge And Discharge Queries
        ' Time Delay after Initialization and Enable/Disable instrument
        If CInt(Val(GetINIString("TSP_Series_Instrument", "TSP_Init_Delay"))) < 0 Or CInt(Val(GetINIString("TSP_Series_Instrument", "TSP_Init_Delay"))) > 2000 Then S_TSP_Init_Delay = "0" Else S_TSP_Init_Delay = GetINIString("TSP_Series_Instrument", "TSP_Init_Delay").Trim
        ' Each delay is checked as CInt(Val(text)) against the range 0 to 2000, and a value
        ' outside it is forced to '0'. The field receives the trimmed INI text, not the parsed
        ' number. So ' 1500 ' stores '1500', '2500' stores '0' and '-5' stores '0'. Text that Val
        ' reads as 0 passes the check and is stored as written.
        If CInt(Val(GetINIString("TSP_Series_Instrument", "TSP_En_Dis_Delay"))) < 0 Or CInt(Val(GetINIString("TSP_Series_Instrument", "TSP_En_Dis_Delay"))) > 2000 Then S_TSP_En_Dis_Delay = "0" Else S_TSP_En_Dis_Delay = GetINIString("TSP_Series_Instrument", "TSP_En_Dis_Delay").Trim

        ' Time Delay after Charge And Discharge Queries
        If CInt(Val(GetINIString("TSP_Series_Instrument", "TSP_Charge_Commands_Delay"))) < 0 Or CInt(Val(GetINIString("TSP_Series_Instrument", "TSP_Charge_Commands_Delay"))) > 2000 Then S_TSP_Charge_Commands_Delay = "0" Else S_TSP_Charge_Commands_Delay = GetINIString("TSP_Series_Instrument", "TSP_Charge_Commands_Delay").Trim
        ' The charge, charge2, discharge and discharge2 command delays use the same range check
        ' and are each stored as text.
        If CInt(Val(GetINIString("TSP_Series_Instrument", "TSP_Charge2_Commands_Delay"))) < 0 Or CInt(Val(GetINIString("TSP_Series_Instrument", "TSP_Charge2_Commands_Delay"))) > 2000 Then S_TSP_Charge2_Commands_Delay = "0" Else S_TSP_Charge2_Commands_Delay = GetINIString("TSP_Series_Instrument", "TSP_Charge2_Commands_Delay").Trim
        If CInt(Val(GetINIString("TSP_Series_Instrument", "TSP_Discharge_Commands_Delay"))) < 0 Or CInt(Val(GetINIString("TSP_Series_Instrument", "TSP_Discharge_Commands_Delay"))) > 2000 Then S_TSP_Discharge_Commands_Delay = "0" Else S_TSP_Discharge_Commands_Delay = GetINIString("TSP_Series_Instrument", "TSP_Discharge_Commands_Delay").Trim
        If CInt(Val(GetINIString("TSP_Series_Instrument", "TSP_Discharge2_Commands_Delay"))) < 0 Or CInt(Val(GetINIString("TSP_Series_Instrument", "TSP_Discharge2_Commands_Delay"))) > 2000 Then S_TSP_Discharge2_Commands_Delay = "0" Else S_TSP_Discharge2_Commands_Delay = GetINIString("TSP_Series_Instrument", "TSP_Discharge2_Commands_Delay").Trim

        ' Time Delay after TSP_V, TSP_I Queries And Time Delay after TSP_V, TSP_I Reading responce
        If CInt(Val(GetINIString("TSP_Series_Instrument", "TSP_V_Commands_Delay"))) < 0 Or CInt(Val(GetINIString("TSP_Series_Instrument", "TSP_V_Commands_Delay"))) > 2000 Then S_TSP_V_Commands_Delay = "0" Else S_TSP_V_Commands_Delay = GetINIString("TSP_Series_Instrument", "TSP_V_Commands_Delay").Trim
        If CInt(Val(GetINIString("TSP_Series_Instrument", "TSP_V_Responce_Delay"))) < 0 Or CInt(Val(GetINIString("TSP_Series_Instrument", "TSP_V_Responce_Delay"))) > 2000 Then S_TSP_V_Responce_Delay = "0" Else S_TSP_V_Responce_Delay = GetINIString("TSP_Series_Instrument", "TSP_V_Responce_Delay").Trim
        If CInt(Val(GetINIString("TSP_Series_Instrument", "TSP_I_Commands_Delay"))) < 0 Or CInt(Val(GetINIString("TSP_Series_Instrument", "TSP_I_Commands_Delay"))) > 2000 Then S_TSP_I_Commands_Delay = "0" Else S_TSP_I_Commands_Delay = GetINIString("TSP_Series_Instrument", "TSP_I_Commands_Delay").Trim
        If CInt(Val(GetINIString("TSP_Series_Instrument", "TSP_I_Responce_Delay"))) < 0 Or CInt(Val(GetINIString("TSP_Series_Instrument", "TSP_I_Responce_Delay"))) > 2000 Then S_TSP_I_Responce_Delay = "0" Else S_TSP_I_Responce_Delay = GetINIString("TSP_Series_Instrument", "TSP_I_Responce_Delay").Trim

        'Setup TSP_Charge_Discharge_Panel And Charge from HYT 222
        'setup tsp_instrument rs232 
        If GetINIString("TSP_Series_Instrument", "TSP_Instrument_Communication_Channel") = "USB" Then
            ' Only the exact text 'USB' selects USB. Any other value, including an empty one,
            ' falls back to COM.
            ChannelnUse = "USB"
        Else
            ChannelnUse = "COM"
        End If

        'setup TSP Charge Discharge Meas Panel Checkbox and rs232 Charge from HYT 222
        If GetINIString("TSP_Series_Instrument", "TSP_Measurement_Panel") = "YES" Then
            ' The measurement panel flag needs the exact text 'YES'; lower case or extra spaces
            ' leave it False.
            TSP_Meas_Panel = True
        Else
            TSP_Meas_Panel = False
        End If

        'setup CheckBoxes TSP_Charge_Discharge_Panel for Data Logging
        If Val(GetINIString("CheckBoxes", "TSP_Ins_CheckBox_1")) = 1 Then
            ' Val(...) = 1 accepts '1' or '1.0'. Any other value, such as '2' or empty, unticks
            ' the box, so unlike the Auto_Cycle_Setup boxes each TSP logging box is set explicitly
            ' one way or the other.
            TSP_Ins_CheckBox_1.Checked = True
        Else
            TSP_Ins_CheckBox_1.Checked = False
        End If

        If Val(GetINIString("CheckBoxes", "TSP_Ins_CheckBox_2")) = 1 Then
            TSP_Ins_CheckBox_2.Checked = True
        Else
            TSP_Ins_CheckBox_2.Checked = False
        End If
        If Val(GetINIString("CheckBoxes", "TSP_Ins_CheckBox_11")) = 1 Then
            TSP_Ins_CheckBox_11.Checked = True
        Else
            TSP_Ins_CheckBox_11.Checked = False
        End If
        If Val(GetINIString("CheckBoxes", "TSP_Ins_CheckBox_22")) = 1 Then
            TSP_Ins_CheckBox_22.Checked = True
        Else
            TSP_Ins_CheckBox_22.Checked = False
        End If

        'Cheking for existing values for COM port Setup
        Dim COMSetupArray() As String
        ' COMSetings must hold at least six comma-separated integers, since fewer fields make the
        ' index reads below throw. The default '1,13,3,1,0,0' gives PortName 1, BaudRateIndex 13,
        ' DataBitsIndex 3, StopBitsIndex 1, ParityIndex 0 and FlowContIndex 0.
        If GetINIString("TSP_Series_Instrument", "COMSetings") = "" Then
            COMSetupArray = Split("1,13,3,1,0,0", ",")
        Else
            COMSetupArray = Split(GetINIString("TSP_Series_Instrument", "COMSetings"), ",")
        End If

        'Setup COM port 
        PortName = CInt(COMSetupArray(0))
        BaudRateIndex = CInt(COMSetupArray(1))
        DataBitsIndex = CInt(COMSetupArray(2))
        StopBitsIndex = CInt(COMSetupArray(3))
        ParityIndex = CInt(COMSetupArray(4))
        FlowContIndex = CInt(COMSetupArray(5))

        'Initialising the component Checkboxes Value for Lifetime Data Block 1 , 2, 3, 4, 5, Dastatus 1  , Dastatus 2 for Logging in .csv file
        Dim CheckBox_ As Integer
        ' The 27 boxes are listed in key order, so array index n maps to INI key CheckBox(n+1),
        ' for example index 0 to CheckBox1. Each box is set both ways.
        Dim CheckBoxCollection() As CheckBox = {CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5, CheckBox6, CheckBox7, CheckBox8, CheckBox9, CheckBox10, CheckBox11, _
                                              CheckBox12, CheckBox13, CheckBox14, CheckBox15, CheckBox16, CheckBox17, CheckBox18, CheckBox19, CheckBox20, CheckBox21, CheckBox22, CheckBox23, _
                                              CheckBox24, CheckBox25, CheckBox26, CheckBox27}
        ' UBound of a 27-element array is 26, so the loop covers keys CheckBox1 through
        ' CheckBox27.
        For CheckBox_ = 0 To UBound(CheckBoxCollection)
            If Val(GetINIString("CheckBoxes", "CheckBox" & (CheckBox_ + 1))) = 1 Then
                CheckBoxCollection(CheckBox_).Checked = True
            Else
                CheckBoxCollection(CheckBox_).Checked = False
            End If
        Next
        ' CheckBox36 is not in the array above and is read on its own key.
        If Val(GetINIString("CheckBoxes", "CheckBox36")) = 1 Then
            CheckBox36.Checked = True
        Else
            CheckBox36.Checked = False
        End If

        Dim CBcount As Integer
        ' Boxes found by name must be direct children of Bq40z50_Panel. Controls(name) returns
        ' Nothing for a name the collection does not hold, and setting Checked on Nothing throws.
        For CBcount = 50 To 55
            If Val(GetINIString("CheckBoxes", "CheckBox" & (CBcount))) = 1 Then
                CType(Bq40z50_Panel.Controls("CheckBox" & CBcount), System.Windows.Forms.CheckBox).Checked = True
            Else
                CType(Bq40z50_Panel.Controls("CheckBox" & CBcount), System.Windows.Forms.CheckBox).Checked = False
            End If
        Next
        ' Each loop's upper bound must match the boxes in its group box: LT1 has 19, LT2 and LT3
        ' have 8 each, LT4 and LT5 have 16 each, DAStatus1 has 16 and DAStatus2 has 8. Key
        ' suffixes and control name suffixes are the same number.
        For CBcount = 1 To 19
            If Val(GetINIString("CheckBoxes", "CheckBox_LT1_Log_" & (CBcount))) = 1 Then
                CType(LifetimeDataBlock1_GroupBox.Controls("CheckBox_LT1_Log_" & CBcount), System.Windows.Forms.CheckBox).Checked = True
            Else
                CType(LifetimeDataBlock1_GroupBox.Controls("CheckBox_LT1_Log_" & CBcount), System.Windows.Forms.CheckBox).Checked = False
            End If
        Next
        For CBcount = 1 To 8
            If Val(GetINIString("CheckBoxes", "CheckBox_LT2_Log_" & (CBcount))) = 1 Then
                CType(LifetimeDataBlock2_GroupBox.Controls("CheckBox_LT2_Log_" & CBcount), System.Windows.Forms.CheckBox).Checked = True
            Else
                CType(LifetimeDataBlock2_GroupBox.Controls("CheckBox_LT2_Log_" & CBcount), System.Windows.Forms.CheckBox).Checked = False
            End If
        Next
        For CBcount = 1 To 8
            If Val(GetINIString("CheckBoxes", "CheckBox_LT3_Log_" & (CBcount))) = 1 Then
                CType(LifetimeDataBlock3_GroupBox.Controls("CheckBox_LT3_Log_" & CBcount), System.Windows.Forms.CheckBox).Checked = True
            Else
                CType(LifetimeDataBlock3_GroupBox.Controls("CheckBox_LT3_Log_" & CBcount), System.Windows.Forms.CheckBox).Checked = False
            End If
        Next
        For CBcount = 1 To 16
            If Val(GetINIString("CheckBoxes", "CheckBox_LT4_Log_" & (CBcount))) = 1 Then
                CType(LifetimeDataBlock4_GroupBox.Controls("CheckBox_LT4_Log_" & CBcount), System.Windows.Forms.CheckBox).Checked = True
            Else
                CType(LifetimeDataBlock4_GroupBox.Controls("CheckBox_LT4_Log_" & CBcount), System.Windows.Forms.CheckBox).Checked = False
            End If
        Next
        For CBcount = 1 To 16
            If Val(GetINIString("CheckBoxes", "CheckBox_LT5_Log_" & (CBcount))) = 1 Then
                CType(LifetimeDataBlock5_GroupBox.Controls("CheckBox_LT5_Log_" & CBcount), System.Windows.Forms.CheckBox).Checked = True
            Else
                CType(LifetimeDataBlock5_GroupBox.Controls("CheckBox_LT5_Log_" & CBcount), System.Windows.Forms.CheckBox).Checked = False
            End If
        Next
        For CBcount = 1 To 16
            If Val(GetINIString("CheckBoxes", "CheckBox_DAStat1_Log_" & (CBcount))) = 1 Then
                CType(DAStatus1_GroupBox.Controls("CheckBox_DAStat1_Log_" & CBcount), System.Windows.Forms.CheckBox).Checked = True
            Else
                CType(DAStatus1_GroupBox.Controls("CheckBox_DAStat1_Log_" & CBcount), System.Windows.Forms.CheckBox).Checked = False
            End If
        Next
        For CBcount = 1 To 8
            If Val(GetINIString("CheckBoxes", "CheckBox_DAStat2_Log_" & (CBcount))) = 1 Then
                CType(DAStatus2_GroupBox.Controls("CheckBox_DAStat2_Log_" & CBcount), System.Windows.Forms.CheckBox).Checked = True
            Else
                CType(DAStatus2_GroupBox.Controls("CheckBox_DAStat2_Log_" & CBcount), System.Windows.Forms.CheckBox).Checked = False
            End If
        Next

        ' The seven scan boxes use the same 1-means-ticked rule, each on a key named after its
        ' control.
        If Val(GetINIString("CheckBoxes", "CheckBox_Scan_LT1")) = 1 Then
            CheckBox_Scan_LT1.Checked = True
        Else
            CheckBox_Scan_LT1.Checked = False
        End If
        If Val(GetINIString("CheckBoxes", "CheckBox_Scan_LT2")) = 1 Then
            CheckBox_Scan_LT2.Checked = True
        Else
            CheckBox_Scan_LT2.Checked = False
        End If
        If Val(GetINIString("CheckBoxes", "CheckBox_Scan_LT3")) = 1 Then
            CheckBox_Scan_LT3.Checked = True
        Else
            CheckBox_Scan_LT3.Checked = False
        End If
        If Val(GetINIString("CheckBoxes", "CheckBox_Scan_LT4")) = 1 Then
            CheckBox_Scan_LT4.Checked = True
        Else
            CheckBox_Scan_LT4.Checked = False
        End If
        If Val(GetINIString("CheckBoxes", "CheckBox_Scan_LT5")) = 1 Then
            CheckBox_Scan_LT5.Checked = True
        Else
            CheckBox_Scan_LT5.Checked = False
        End If
        If Val(GetINIString("CheckBoxes", "CheckBox_Scan_DAStat1")) = 1 Then
            CheckBox_Scan_DAStat1.Checked = True
        Else
            CheckBox_Scan_DAStat1.Checked = False
        End If
        If Val(GetINIString("CheckBoxes", "CheckBox_Scan_DAStat2")) = 1 Then
            CheckBox_Scan_DAStat2.Checked = True
        Else
            CheckBox_Scan_DAStat2.Checked = False
        End If

        ' Keys 56-89 are looked up in Bq27742G1_Panel (34 boxes) and keys 200-270 in
        ' Bq27z561R1_Panel (71 boxes). A missing name throws, as it does for the Bq40z50_Panel
        ' loop.
        For CBcount = 56 To 89
            If Val(GetINIString("CheckBoxes", "CheckBox" & (CBcount))) = 1 Then
                CType(Bq27742G1_Panel.Controls("CheckBox" & CBcount), System.Windows.Forms.CheckBox).Checked = True
            Else
                CType(Bq27742G1_Panel.Controls("CheckBox" & CBcount), System.Windows.Forms.CheckBox).Checked = False
            End If
        Next

        For CBcount = 200 To 270
            If Val(GetINIString("CheckBoxes", "CheckBox" & (CBcount))) = 1 Then
                CType(Bq27z561R1_Panel.Controls("CheckBox" & CBcount), System.Windows.Forms.CheckBox).Checked = True
            Else
                CType(Bq27z561R1_Panel.Controls("CheckBox" & CBcount), System.Windows.Forms.CheckBox).Checked = False
            End If
        Next
        ' This second set is offset by 100: index 0 maps to key CheckBox101. The layout mirrors
        ' the first block, with CheckBox36 matching CheckBox136, 50-55 matching 150-155, 56-89
        ' matching 156-189 and 200-270 matching 300-370.
        Dim CheckBoxCollection_P2() As CheckBox = {CheckBox101, CheckBox102, CheckBox103, CheckBox104, CheckBox105, CheckBox106, CheckBox107, CheckBox108, CheckBox109, CheckBox110, CheckBox111, _
                                              CheckBox112, CheckBox113, CheckBox114, CheckBox115, CheckBox116, CheckBox117, CheckBox118, CheckBox119, CheckBox120, CheckBox121, CheckBox122, CheckBox123, _
                                              CheckBox124, CheckBox125, CheckBox126, CheckBox127}
        For CheckBox_ = 0 To UBound(CheckBoxCollection_P2)
            If Val(GetINIString("CheckBoxes", "CheckBox" & (CheckBox_ + 101))) = 1 Then
                CheckBoxCollection_P2(CheckBox_).Checked = True
            Else
                CheckBoxCollection_P2(CheckBox_).Checked = False
            End If
        Next
        If Val(GetINIString("CheckBoxes", "CheckBox136")) = 1 Then
            CheckBox136.Checked = True
        Else
            CheckBox136.Checked = False
        End If

        For CBcount = 150 To 155
            If Val(GetINIString("CheckBoxes", "CheckBox" & (CBcount))) = 1 Then
                CType(Bq40z50_Panel.Controls("CheckBox" & CBcount), System.Windows.Forms.CheckBox).Checked = True
            Else
                CType(Bq40z50_Panel.Controls("CheckBox" & CBcount), System.Windows.Forms.CheckBox).Checked = False
            End If
        Next

        For CBcount = 156 To 189
            If Val(GetINIString("CheckBoxes", "CheckBox" & (CBcount))) = 1 Then
                CType(Bq27742G1_Panel.Controls("CheckBox" & CBcount), System.Windows.Forms.CheckBox).Checked = True
            Else
                CType(Bq27742G1_Panel.Controls("CheckBox" & CBcount), System.Windows.Forms.CheckBox).Checked = False
            End If
        Next
        For CBcount = 300 To 370
            If Val(GetINIString("CheckBoxes", "CheckBox" & (CBcount))) = 1 Then
                CType(Bq27z561R1_Panel.Controls("CheckBox" & CBcount), System.Windows.Forms.CheckBox).Checked = True
            Else
                CType(Bq27z561R1_Panel.Controls("CheckBox" & CBcount), System.Windows.Forms.CheckBox).Checked = False
            End If
        Next

        'Initialise the values for Autocycle Number Of Cycles 
        TotalNumCycles = Val(GetINIString("Autocycle", "NumberCycles"))

        'Disable context menu for Fuelgauge_ComboBox 
        FuelGauge_ComboBox.ContextMenu = New System.Windows.Forms.ContextMenu

        'Disable context menu for Commands_ComboBox 
        Commands_ComboBox.ContextMenu = New System.Windows.Forms.ContextMenu

        'Cheking for existing value 
        'setup baseaddress TargetAddress            
        If CHeckInputValue(GetINIString("TargetAddress", "MainAddress"), "Hex", 2) = True Then
            ' The address is taken from the INI only when CHeckInputValue accepts it with the
            ' arguments 'Hex' and 2; otherwise '0B' is shown.
            TargetAddressTextBox.Text = GetINIString("TargetAddress", "MainAddress")
        Else
            TargetAddressTextBox.Text = "0B"
        End If
        ' I2C_DEVICE receives the text box content with an '&h' prefix, so '0B' becomes '&h0B'. It
        ' follows whatever the box holds, whether that is the validated setting or the default.
        Aardvark.I2C_DEVICE = "&h" & TargetAddressTextBox.Text

        'Setup Address For ProTab
        If CHeckInputValue(GetINIString("TargetAddress", "AddressForProTAB"), "Hex", 2) = True Then
            ' The address for the ProTab field is checked with the same arguments and uses the
            ' same '0B' fallback, but it is not copied into I2C_DEVICE.
            TargetAddressTextBox1.Text = GetINIString("TargetAddress", "AddressForProTAB")
        Else
            TargetAddressTextBox1.Text = "0B"
        End If

        ' The saved index is used only if it passes CHeckInputValue with 'Dec' and 1 and does not
        ' exceed the last item index. With 3 items, '2' is restored and '5' falls back to 0.
        If CHeckInputValue(GetINIString("LastUsedFuelgauge", "SelectedIndex"), "Dec", 1) = True Then
            ' Last Used Fuelgauge
            If Val(GetINIString("LastUsedFuelgauge", "SelectedIndex")) <= FuelGauge_ComboBox.Items.Count - 1 Then
                ' The INI string is assigned to the Integer SelectedIndex and converted
                ' implicitly, so '2' selects the third item.
                FuelGauge_ComboBox.SelectedIndex = GetINIString("LastUsedFuelgauge", "SelectedIndex")
            Else
                FuelGauge_ComboBox.SelectedIndex = 0
            End If
        Else
            FuelGauge_ComboBox.SelectedIndex = 0
        End If

        'Setup Pull-up Resistor
        If GetINIString("Aardvark_Setup", "PullUp") = "YES" Then
            ' The pull-up flag needs the exact text 'YES'; anything else, including an empty
            ' entry, clears it.
            pullUps = True
        Else
            pullUps = False
        End If

        'autodetect Aardvark
        AArdvark_Detect_Connect(65535)

        'set chart voltage for cell 1, 2, 3, 4
        VoltageChart.Series(0).XValueType = DataVisualization.Charting.ChartValueType.DateTime
        ' 'HH:mm' shows the 24-hour time in hours and minutes on an axis whose X values are
        ' DateTime, so 14:05 appears as 14:05, not 2:05.
        VoltageChart.ChartAreas(0).AxisX.LabelStyle.Format = "HH:mm"
        ' '#,###0.000' gives three decimals with group separators, so 3.7 shows as 3.700 and
        ' 1234.5 as 1,234.500.
        VoltageChart.ChartAreas(0).AxisY.LabelStyle.Format = "#,###0.000"
        ' The per-cell series are prepared only when fuel gauge index 0 is selected, and only for
        ' the named series that exist, because IndexOf returns -1 for a missing name. The axis
        ' formats set again inside each block are the same as those set just above.
        If FuelGauge_ComboBox.SelectedIndex = 0 Then
            If VoltageChart.Series.IndexOf("Cell 1 Voltage") <> -1 Then
                VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 1 Voltage")).XValueType = DataVisualization.Charting.ChartValueType.DateTime
                VoltageChart.ChartAreas(0).AxisX.LabelStyle.Format = "HH:mm"
                VoltageChart.ChartAreas(0).AxisY.LabelStyle.Format = "#,###0.000"
            End If
            If VoltageChart.Series.IndexOf("Cell 2 Voltage") <> -1 Then
                VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 2 Voltage")).XValueType = DataVisualization.Charting.ChartValueType.DateTime
                VoltageChart.ChartAreas(0).AxisX.LabelStyle.Format = "HH:mm"
                VoltageChart.ChartAreas(0).AxisY.LabelStyle.Format = "#,###0.000"
            End If
            If VoltageChart.Series.IndexOf("Cell 3 Voltage") <> -1 Then
                VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 3 Voltage")).XValueType = DataVisualization.Charting.ChartValueType.DateTime
                VoltageChart.ChartAreas(0).AxisX.LabelStyle.Format = "HH:mm"
                VoltageChart.ChartAreas(0).AxisY.LabelStyle.Format = "#,###0.000"
            End If
            If VoltageChart.Series.IndexOf("Cell 4 Voltage") <> -1 Then
                VoltageChart.Series(VoltageChart.Series.IndexOf("Cell 4 Voltage")).XValueType = DataVisualization.Charting.ChartValueType.DateTime
                VoltageChart.ChartAreas(0).AxisX.LabelStyle.Format = "HH:mm"
                VoltageChart.ChartAreas(0).AxisY.LabelStyle.Format = "#,###0.000"
            End If
        End If
        'set chart current
        CurrentChart.Series(0).XValueType = DataVisualization.Charting.ChartValueType.DateTime
        ' The current chart uses the same time axis and the same three-decimal value format as the
        ' voltage chart.
        CurrentChart.ChartAreas(0).AxisX.LabelStyle.Format = "HH:mm"
        CurrentChart.ChartAreas(0).AxisY.LabelStyle.Format = "#,###0.000"
        'set chart temperature
        TemperatureChart.Series(0).XValueType = DataVisualization.Charting.ChartValueType.DateTime
        TemperatureChart.ChartAreas(0).AxisX.LabelStyle.Format = "HH:mm"
        ' Temperature uses two decimals, so 25.456 shows as 25.46.
        TemperatureChart.ChartAreas(0).AxisY.LabelStyle.Format = "#,##0.00"

        'Set the image on the Min/Max Up Buttons Loging Data Blocks 1,2,3,4,5 Dastatus 1,2 Custom
        Min_Max_Button_LDB1.Image = My.Resources.Arow_Up
        ' All eight minimize/maximize buttons start with the up-arrow image.
        Min_Max_Button_LDB2.Image = My.Resources.Arow_Up
        Min_Max_Button_LDB3.Image = My.Resources.Arow_Up
        Min_Max_Button_LDB4.Image = My.Resources.Arow_Up
        Min_Max_Button_LDB5.Image = My.Resources.Arow_Up
        Min_Max_Button_DAS1.Image = My.Resources.Arow_Up
        Min_Max_Button_DAS2.Image = My.Resources.Arow_Up
        Min_Max_Button_Custom.Image = My.Resources.Arow_Up

        'Disable Scaning for Autocycle Setups Checkboxes 
        EnsureScaningOfAutoCycleItems()

        'Set default selection for CRC_ComboBox
        CRC_ComboBox.SelectedIndex = 0

        'Center Clock
        lblClock.Location = New System.Drawing.Point(650, 678)

        'Zeroing progres bar
        ProgBar(0)

        ' AllPaintingInWmPaint, DoubleBuffer and UserPaint together draw the form through an
        ' off-screen buffer, which reduces flicker when the charts and clock repaint. UpdateStyles
        ' applies the new style bits to the window that already exists.
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.DoubleBuffer Or ControlStyles.UserPaint, True)
        Me.UpdateStyles()
    End Sub

#End Region


End Class
