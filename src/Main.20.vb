' Starts and stops the automatic charge/discharge cycle on the main form. The start handler checks
' the chosen stop conditions and finds whether the battery is charging or discharging, from the
' relay board register or from the sign of Current. If it is doing neither, it asks which way to
' go after a rest. It then enables AutoCycleCheckTimer and locks the setup controls. The stop
' handler disables that timer first, clears the shared flags (Charge, Discharge, the relaxing
' flags, PulsingIsStarted), returns the relay board or TSP instrument to idle, and unlocks the
' controls.
Imports System.IO.Ports
Imports System.Threading
Imports System.Text.RegularExpressions.Regex
Imports Microsoft.Win32
Imports System.Runtime.InteropServices
Imports System.Globalization.NumberStyles



Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copied into Address when a cycle starts with the relay board on; the stop handler later
    ''' writes the relay register back to that same Address.
    ''' </summary>
    Public RelayBoardAddressConstant As Integer
    ''' <summary>
    ''' One "0"/"1" character per condition. Characters 1-7 are the discharge stop group and 9-15
    ''' the charge stop group. When FuelGauge_ComboBox index 0 is selected, the start handler
    ''' refuses to run if either group is all zeros.
    ''' </summary>
    Public ConditionCheckBoxes As String
    ''' <summary>
    ''' The same "0"/"1" scheme for the Bq27742-G1 conditions: 1-5 discharge stop, 6-14 charge stop,
    ''' 15-17 pulsing start, 18-20 pulsing stop. PulsingConditionCheckBoxes holds the pulsing
    ''' start (1-7) and stop (9-15) choices; characters 4-5 and 12-13 are "10" for ANY, "01" for ALL.
    ''' </summary>
    Public ConditionCheckBoxes_01 As String = ""
    Public PulsingConditionCheckBoxes As String = ""
    ''' <summary>
    ''' How many conditions of each group are chosen; the ALL rule needs that many to be met.
    ''' </summary>
    Public TotalStopChargeCheckBoxesChecked As Integer
    Public TotalStopDischargeCheckBoxesChecked As Integer
    Public TotalPulsingStartCheckBoxesChecked As Integer
    Public TotalPulsingStopCheckBoxesChecked As Integer
    ''' <summary>
    ''' Stop and pulsing limits: RSOC/ASOC in %, voltage in mV, capacities in mAh.
    ''' </summary>
    Public RSOC_ASOC_Charge, VoltageCharge, RemCapCharge As Double
    Public RSOC_ASOC_Discharge, VoltageDischarge, RemCapDischarge As Double
    Public RSOC_ASOCStartPulsing, VoltageStartPulsing, RemCapStartPulsing As Double
    Public RSOC_ASOCStopPulsing, VoltageStopPulsing, RemCapStopPulsing As Double
    ''' <summary>
    ''' Private counterparts of the public limit groups above.
    ''' </summary>
    Private ASOCCharge, ASOCDischarge, ASOCStartPulsing, ASOCStopPulsing As Double
    Public Stop_DSCH_SOC, Stop_DSCH_RemCap, Stop_DSCH_RM, Stop_DSCH_Voltage As Double
    Public Stop_CH_SOC, Stop_CH_RemCap, Stop_CH_RM, Stop_CH_Voltage As Double
    Public SOC_PulsingStart, RemCap_PulsingStart, Voltage_PulsingStart As Double
    Public SOC_PulsingStop, RemCap_PulsingStop, Voltage_PulsingStop As Double
    ''' <summary>
    ''' Rest before charging or discharging, in minutes.
    ''' </summary>
    Public RelTimeBeforeCharge, RelTimeBeforeDischarge As Long
    ''' <summary>
    ''' Pulses in one series, and the pause between series in ms.
    ''' </summary>
    Public PulsesInSeries As Integer = 3
    Public TimeBetweenSeries As Integer
    ''' <summary>
    ''' TSP levels while pulsing (level 0 = output off), and the level kept when pulsing stops.
    ''' </summary>
    Public Start_Discharge_0_1, Start_Discharge_0_2 As Boolean, Start_Discharge_1_2 As Boolean = True
    ''' <summary>
    ''' With these defaults, level 1 is the one kept when pulsing stops.
    ''' </summary>
    Public Stop_Discharge_0 As Boolean, Stop_Discharge_1 As Boolean = True, Stop_Discharge_2 As Boolean
    ''' <summary>
    ''' Set to Now() when the start handler picks a rest before charging or discharging; only then
    ''' is one of the two flags below set True.
    ''' </summary>
    Public RelaxTime As Date
    Public RelaxingBeforeDischarge As Boolean
    Public RelaxingBeforeCharge As Boolean

    ''' <summary>
    ''' Compared with "USB". TSP commands are sent when SMU_Port is open, or when this is "USB", and
    ''' in both cases only if TSP_Instrument_in_Use is set.
    ''' </summary>
    Public ChannelnUse As String

    Private Sub StartAutoCycleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartAutoCycleToolStripMenuItem.Click
        ' Both helper calls run before the test below, and nothing else happens unless
        ' AutoCycleConditionIsChecked is True afterwards.
        Auto_Cycle_Setup.EnsureAutoCycleConditionIsChecked()
        EnsureScaningOfAutoCycleItems()
        If AutoCycleConditionIsChecked = True Then
            NumCycles = 0
            If RelayBoardOnOff.Checked = True Then
                Address = RelayBoardAddressConstant
                Relay_Board_Control.AddressTextLabel.Text = Hex(Address)
                ' The register is read as hex text, turned into a number with Val("&h" + text),
                ' then into a bit string. The code below reads characters 6-8 of that string. For
                ' example, register text "FE" gives 254.
                RelayRegister = Relay_Board_Control.HextoBin(Val("&h" + Relay_Board_Control.ReadRelayRegister(Address)))
                ' An empty or all-zero register ends the start silently, before any message or
                ' timer.
                If RelayRegister = "" Or RelayRegister = "00000000" Then
                    Exit Sub
                End If
            End If
            If RegularCheck(1) = False Then
                If FuelGauge_ComboBox.SelectedIndex = 0 Then
                    ' Character 8 lies between the two groups and is never tested. The Bq27742
                    ' string ConditionCheckBoxes_01 is not checked here.
                    If Strings.Left(ConditionCheckBoxes, 7) = "0000000" Then
                        MsgBox(Chr(13) + "You need to select at least 1 condition" + Chr(13) + "to stop Discharging!", vbExclamation, "Warning !")
                        Application.DoEvents()
                        Exit Sub
                    End If
                    If Mid(ConditionCheckBoxes, 9, 7) = "0000000" Then
                        MsgBox(Chr(13) + "You need to select at least 1 condition" + Chr(13) + "to stop Charging!", vbExclamation, "Warning !")
                        Application.DoEvents()
                        Exit Sub
                    End If
                End If
                If RelayBoardOnOff.Checked = True Then
                    ' A "0" in character 6 or 7 means discharging, and ending in "110" means
                    ' charging. For example, "11111001" sets Discharge, while "11111110" sets only
                    ' Charge, because its characters 6-7 are "11". This handler only sets these
                    ' flags; the stop handler clears them.
                    If Mid(RelayRegister, 6, 1) = "0" Or Mid(RelayRegister, 7, 1) = "0" Then
                        Discharge = True
                    End If
                    If Strings.Right(RelayRegister, 3) = "110" Then
                        Charge = True
                    End If
                Else
                    ' Without the relay board, the sign of Current decides. Zero leaves both flags
                    ' False and leads to the prompt below.
                    If Current > 0 Then Charge = True
                    If Current < 0 Then Discharge = True
                End If

                ' Yes stamps RelaxTime and rests before charging, and No rests before discharging.
                ' Cancel leaves before the timer is enabled, so nothing has started.
                If Charge = False And Discharge = False Then
                    Select Case (MsgBox("The battery is currently in relaxation mode." + Chr(13) + Chr(13) + _
                                                                 "Click YES to begin Charging after relaxation" + Chr(13) + _
                                                                 "Click NO to begin Discharging after relaxation." + Chr(13) + Chr(13) + _
                                                                 "Click Cancel to abort and manually set the state." + Chr(13), _
                                                                 MsgBoxStyle.YesNoCancel, "Select your choose"))
                        Case vbCancel
                            Exit Sub
                        Case vbYes
                            RelaxTime = Now()
                            RelaxingBeforeCharge = True
                        Case vbNo
                            RelaxTime = Now()
                            RelaxingBeforeDischarge = True
                    End Select
                    ' And binds tighter than Or, so this reads (port open And TSP in use) Or (USB
                    ' And TSP in use).
                    If SMU_Port.IsOpen And TSP_Instrument_in_Use Or (ChannelnUse = "USB" And TSP_Instrument_in_Use) Then
                        TSP_Init(0)
                    End If
                End If
                ' The label starts with the word "Cycle". The stop handler tests that word to tell
                ' a running cycle from a finished one. For example, with TotalNumCycles 5 and
                ' CycleStopCond "Cycle", it reads "Cycle Counter: 0 of 5 Cycles".
                AutoCycleCheckTimer.Enabled = True
                AutoCycleStatusLabel.Text = "Cycle Counter: " & NumCycles & " of " & TotalNumCycles & " " & CycleStopCond & "s"
                AutoCycleStatusLabel.Visible = True
                ' These three are forced on and locked for the run. The stop handler re-enables
                ' them only when logging is not active.
                CheckBox110.Checked = True
                CheckBox116.Checked = True
                CheckBox123.Checked = True

                CheckBox110.Enabled = False
                CheckBox116.Enabled = False
                CheckBox123.Enabled = False

                ' The choice of CheckBox115 (absolute) or CheckBox114 (relative) follows the label
                ' text of the four setup checkboxes, not whether they are checked. Mixed texts
                ' lock both.
                If Auto_Cycle_Setup.CheckBox14_RSOC_ASOC.Text = "Absolute State Of Charge rises above" Or _
                   Auto_Cycle_Setup.CheckBox1_RSOC_ASOC.Text = "Absolute State Of Charge drops below" Or _
                   Auto_Cycle_Setup.RSOC_ASOCPulsingStartCheckBox.Text = "Absolute State Of Charge drops below" Or _
                   Auto_Cycle_Setup.RSOC_ASOCPulsingStopCheckBox.Text = "Absolute State Of Charge drops below" Then
                    CheckBox115.Checked = True
                    CheckBox115.Enabled = False
                End If
                If Auto_Cycle_Setup.CheckBox14_RSOC_ASOC.Text = "Relative State Of Charge rises above" Or _
                   Auto_Cycle_Setup.CheckBox1_RSOC_ASOC.Text = "Relative State Of Charge drops below" Or _
                   Auto_Cycle_Setup.RSOC_ASOCPulsingStartCheckBox.Text = "Relative State Of Charge drops below" Or _
                   Auto_Cycle_Setup.RSOC_ASOCPulsingStopCheckBox.Text = "Relative State Of Charge drops below" Then
                    CheckBox114.Checked = True
                    CheckBox114.Enabled = False
                End If

                ' Here the Checked state is used. Any chosen remaining-capacity condition keeps
                ' CheckBox116 locked on.
                If Auto_Cycle_Setup.CheckBox7_Rem_Cap.Checked Or _
                    Auto_Cycle_Setup.CheckBox20_Rem_Cap.Checked Or _
                    Auto_Cycle_Setup.RemCapPulsingStartCheckBox.Checked Or _
                    Auto_Cycle_Setup.RemCapPulsingStopCheckBox.Checked Then
                    CheckBox116.Checked = True
                    CheckBox116.Enabled = False
                End If

                NumCycles = 0

                ' Every control that could change the gauge type, scanning, relay board or
                ' connection is disabled until the stop handler runs. Some lines disable the same
                ' item twice.
                FuelGauge_ComboBox.Enabled = False
                FuelGaugeTypeToolStripMenuItem.Enabled = False
                KeepScanning.Checked = True
                KeepScanning.Enabled = False
                RefreshButton.Enabled = False
                OptionsToolStripMenuItem.Enabled = False
                ToolsToolStripMenuItem.Enabled = False
                RelayBoardOnOff.Enabled = False
                RelayBoardToolStripMenuItem.Enabled = False
                StartAutoCycleToolStripMenuItem.Enabled = False
                ControlRelayBoardToolStripMenuItem.Enabled = False
                StopAutoCycleToolStripMenuItem.Enabled = True
                ConnectToAardvarkToolStripMenuItem.Enabled = False
                RelayBoardToolStripMenuItem.Enabled = False
                FuelGaugeTypeToolStripMenuItem.Enabled = False

                ' The TSP instrument setup form is locked as well, so its outputs can't be driven
                ' by hand during the cycle.
                TSP_Instrument_Setup.Use_TSP_Instrument_Setup.Enabled = False
                TSP_Instrument_Setup.COMPortTabPage.Enabled = False
                TSP_Instrument_Setup.USBPortTabPage.Enabled = False
                TSP_Instrument_Setup.COMPortRadioButton.Enabled = False
                TSP_Instrument_Setup.USBPortRadioButton.Enabled = False
                TSP_Instrument_Setup.TSP_Init_GroupBox.Enabled = False
                TSP_Instrument_Setup.Enable_Disable_Output_GroupBox.Enabled = False
                TSP_Instrument_Setup.Start_Charge_GroupBox.Enabled = False
                TSP_Instrument_Setup.Start_Charge2_GroupBox.Enabled = False
                TSP_Instrument_Setup.Start_DisCharge_GroupBox.Enabled = False
                TSP_Instrument_Setup.Start_DisCharge2_GroupBox.Enabled = False
                TSP_Instrument_Setup.TSP_V_Read_GroupBox.Enabled = False
                TSP_Instrument_Setup.TSP_I_Read_GroupBox.Enabled = False
                TSP_Instrument_Setup.Import_Button.Enabled = False
                RelayBoardOnOff.Enabled = False
                ControlRelayBoardToolStripMenuItem.Enabled = False
                RelayBoardToolStripMenuItem.Enabled = False
                TargetAddressTextBox.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' A click hides the status label only after the cycle timer is off, so the final stop message
    ''' stays until it is dismissed.
    ''' </summary>
    Private Sub AutoCycleStatusLabel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoCycleStatusLabel.Click
        If AutoCycleCheckTimer.Enabled = False Then
            AutoCycleStatusLabel.Visible = False
        End If

    End Sub

    Private Sub StopAutoCycleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopAutoCycleToolStripMenuItem.Click
        ' Disabling the timer first stops any further ticks while the flags and hardware are reset
        ' below.
        AutoCycleCheckTimer.Enabled = False
        RelaxTimeLeftLabel.Text = ""
        ' The first word is "Cycle" only while the running counter text set at start is still
        ' shown. The manual-stop message and TSP_Init(1) are skipped otherwise.
        If AutoCycleStatusLabel.Text.Substring(0, AutoCycleStatusLabel.Text.IndexOf(" ")) = "Cycle" Then
            AutoCycleStatusLabel.Text = "AutoCycle is manually stopped. Successfully completed " + NumCycles.ToString + " of " + TotalNumCycles.ToString + " " + CycleStopCond + "s"
            If SMU_Port.IsOpen And TSP_Instrument_in_Use Or (ChannelnUse = "USB" And TSP_Instrument_in_Use) Then
                TSP_Init(1)
            End If
        End If
        If StopDrawingFlag = False Then
            StopDrawingFlag = True
            StopDrawing.Text = "Start" & vbCr & "Drawing"
            ' The stopped drawing state is stored in the INI file under the existing spelling
            ' "Stoped".
            WriteINI("Drawing", "StartStop", "Stoped")
        End If
        ' The main-form checkboxes are unlocked only when the logging menu reads "Start Logging";
        ' otherwise they stay locked.
        If StartLoggingToolStripMenuItem.Text = "Start Logging" Then
            CheckBox110.Enabled = True
            CheckBox116.Enabled = True
            CheckBox123.Enabled = True

            ' Only the two stop-condition labels are consulted here, not the two pulsing labels
            ' the start handler also checks.
            If Auto_Cycle_Setup.CheckBox14_RSOC_ASOC.Text = "Absolute State Of Charge rises above" Or _
            Auto_Cycle_Setup.CheckBox1_RSOC_ASOC.Text = "Absolute State Of Charge drops below" Then
                CheckBox115.Enabled = True
            End If
            If Auto_Cycle_Setup.CheckBox14_RSOC_ASOC.Text = "Relative State Of Charge rises above" Or _
                Auto_Cycle_Setup.CheckBox1_RSOC_ASOC.Text = "Relative State Of Charge drops below" Then
                CheckBox114.Enabled = True
            End If

            FuelGauge_ComboBox.Enabled = True
            FuelGaugeTypeToolStripMenuItem.Enabled = True
            KeepScanning.Enabled = True
            RefreshButton.Enabled = True
            OptionsToolStripMenuItem.Enabled = True
            ToolsToolStripMenuItem.Enabled = True

            Dim i As Integer
            ' Every listed checkbox is enabled in one loop; UBound gives the last index of the
            ' array.
            Dim CheckBoxObjects As CheckBox() = _
           {CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5, CheckBox6, CheckBox7, CheckBox8, _
             CheckBox9, CheckBox10, CheckBox11, CheckBox12, CheckBox13, CheckBox14, CheckBox15, CheckBox16, _
             CheckBox17, CheckBox18, CheckBox19, CheckBox20, CheckBox21, CheckBox22, CheckBox23, CheckBox24, _
             CheckBox25, CheckBox26, CheckBox27, CheckBox36, _
             CheckBox50, CheckBox51, CheckBox52, CheckBox53, CheckBox54, _
             CheckBox55, _
             CheckBox101, CheckBox102, CheckBox103, CheckBox104, CheckBox105, CheckBox106, CheckBox107, CheckBox108, CheckBox109, _
             CheckBox110, CheckBox111, CheckBox112, CheckBox113, CheckBox114, CheckBox115, CheckBox116, CheckBox117, CheckBox118, _
             CheckBox119, CheckBox120, CheckBox121, CheckBox122, CheckBox123, CheckBox124, CheckBox125, CheckBox126, CheckBox127, CheckBox136, _
             CheckBox150, CheckBox151, CheckBox152, CheckBox153, CheckBox154, CheckBox155}

            For i = 0 To UBound(CheckBoxObjects) Step 1
                CheckBoxObjects(i).Enabled = True
            Next


        End If
        RelayBoardOnOff.Enabled = True
        RelayBoardToolStripMenuItem.Enabled = True
        ' Clearing the direction, relax and pulsing flags and both pulsing timers means the next
        ' start begins with Charge and Discharge both False.
        RelaxingBeforeDischarge = False
        RelaxingBeforeCharge = False
        Charge = False
        Discharge = False
        TimerPulsingONTime.Enabled = False
        TimerPulsingOFFTime.Enabled = False
        PulsingIsStarted = False
        StartAutoCycleToolStripMenuItem.Enabled = True
        ControlRelayBoardToolStripMenuItem.Enabled = True
        StopAutoCycleToolStripMenuItem.Enabled = False
        ConnectToAardvarkToolStripMenuItem.Enabled = True
        RelayBoardToolStripMenuItem.Enabled = True
        FuelGaugeTypeToolStripMenuItem.Enabled = True
        If RelayBoardOnOff.Checked Then

            ' The top five bits are kept and the low three set to "111". For example, "11111001"
            ' becomes "11111111" and is written back as decimal 255. This undoes the "0" bits the
            ' start handler read as charging or discharging.
            RelayRegister = Strings.Left(RelayRegister, 5) + "111"
            Relay_Board_Control.WriteRelayRegister(Address, Relay_Board_Control.BinaryToDecimal(RelayRegister))
            Relay_Board_Control.PictureBox1.Image = My.Resources.Empty_Led_1
            Relay_Board_Control.PictureBox2.Image = My.Resources.Empty_Led_1
            Relay_Board_Control.PictureBox3.Image = My.Resources.Empty_Led_1
        Else
            ' Without the relay board, the TSP output is switched off when it can be reached. The
            ' status LED turns yellow and its Tag is set to match.
            If TSP_Instrument_in_Use = True Then
                If SMU_Port.IsOpen And TSP_Instrument_in_Use Or (ChannelnUse = "USB" And TSP_Instrument_in_Use) Then
                    TSP_Disable_Output()
                End If
                TSP_Stat_PictureBox.Image = My.Resources.Yellow_Led_1
                TSP_Stat_PictureBox.Tag = "Yellow"
            End If
        End If

        ' The charging, discharging and pulsing indicators are cleared whichever path was taken
        ' above.
        ChargingPictureBox.Image = My.Resources.Empty_Led
        DischargingPictureBox.Image = My.Resources.Empty_Led
        PulsingPictureBox.Image = My.Resources.Empty_Led

        ' The TSP setup controls are unlocked in every case, unlike the main-form checkboxes,
        ' which depend on the logging state.
        TSP_Instrument_Setup.Use_TSP_Instrument_Setup.Enabled = True
        TSP_Instrument_Setup.COMPortTabPage.Enabled = True
        TSP_Instrument_Setup.USBPortTabPage.Enabled = True
        TSP_Instrument_Setup.COMPortRadioButton.Enabled = True
        TSP_Instrument_Setup.USBPortRadioButton.Enabled = True
        TSP_Instrument_Setup.TSP_Init_GroupBox.Enabled = True
        TSP_Instrument_Setup.Enable_Disable_Output_GroupBox.Enabled = True
        TSP_Instrument_Setup.Start_Charge_GroupBox.Enabled = True
        TSP_Instrument_Setup.Start_Charge2_GroupBox.Enabled = True
        TSP_Instrument_Setup.Start_DisCharge_GroupBox.Enabled = True
        TSP_Instrument_Setup.Start_DisCharge2_GroupBox.Enabled = True
        TSP_Instrument_Setup.TSP_V_Read_GroupBox.Enabled = True
        TSP_Instrument_Setup.TSP_I_Read_GroupBox.Enabled = True
        TSP_Instrument_Setup.Import_Button.Enabled = True
        RelayBoardOnOff.Enabled = True
        ControlRelayBoardToolStripMenuItem.Enabled = True
        RelayBoardToolStripMenuItem.Enabled = True
        TargetAddressTextBox.Enabled = True

    End Sub
End Class
