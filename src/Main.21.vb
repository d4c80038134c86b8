' Runs automatic charge and discharge cycling of a battery test. Form-wide flags
' (RelaxingBeforeCharge, RelaxingBeforeDischarge, Charge, Discharge, PulsingIsStarted,
' OneTimeTurnIsStarted) remember the phase between calls, and each call checks the current phase
' and moves on when its conditions are met. A relax countdown ends by switching the output on for
' charge or discharge. During discharge, optional pulsing is started and stopped by its own
' conditions, and then the charge or discharge stop conditions are tested against the latest gauge
' readings. Each action drives the relay board when RelayBoardOnOff is checked and otherwise the
' TSP instrument, never both. Conditions are enabled by "1" characters at fixed positions in
' PulsingConditionCheckBoxes, ConditionCheckBoxes and ConditionCheckBoxes_01, and a finished
' charge or discharge counts a cycle and starts the next relax period.
Imports System.IO.Ports
Imports System.Runtime.InteropServices
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "Autocycle"
    ''' <summary>
    ''' Each call takes one of two paths. While a relax flag is set, it counts down the relax
    ''' minutes and, at zero, switches on charging or discharging. Otherwise it handles pulsing
    ''' during discharge and then tests the stop condition of the running charge or discharge.
    ''' Conditions joined by OR jump to a label on the first match, while conditions joined by AND
    ''' are counted and compared with the number of checked boxes. The labels CASE1, CASE4, CASE5
    ''' and CASE8 only resume the OR checks after an ASOC test.
    ''' </summary>
    Public Sub AutocycleConditionCheck()
        Dim CHConditionFulfilled As Integer = 0 ' To count how many conditions fulfilled for Charge or Discharge stop if multiple conditions check for AND function.
        ' Besides pulse start conditions, this counter also counts pulse stop conditions; a call
        ' walks only one of those two paths, so the two counts never mix.
        Dim DSCHConditionFulfilled As Integer = 0 ' To count how many conditions fulfilled for Pulsing if multiple conditions check for AND function.
        Dim UnitMins As String
        Dim RestRelaxTime As Long

        'When Condition check boxes are checked, it defines the number of Conditions to be met, If everything is met TotalStopChargeCheckBoxesChecked or TotalStopDischargeCheckBoxesChecked will be equal to CHConditionFulfilled
        'When Condition is met WRITE to Relay Board "111" (LBR is Full Discharge, RBR is Full Charge)

        If RelaxingBeforeCharge = True Then
            ' DateDiff with "n" counts whole minute boundaries between RelaxTime and Now. With
            ' RelTimeBeforeCharge = 10 and four boundaries passed, the label shows 6 minutes; the
            ' value reaches zero or below once the set time has passed.
            RestRelaxTime = RelTimeBeforeCharge - DateDiff("n", RelaxTime, Now)
            ' Only values above 1 take the plural, so 2 reads "2 minutes" and 1 reads "1 minute";
            ' values of zero or below are cleared from the label in the same call.
            If RestRelaxTime > 1 Then
                UnitMins = "s"
            Else
                UnitMins = ""
            End If
            RelaxTimeLeftLabel.Text = RestRelaxTime & " minute" & UnitMins & " before Charging"
            ' At zero or below the relax period is over: charging is switched on through whichever
            ' output is in use and Charge is set, so the next call skips the countdown and tests
            ' the charge stop conditions instead.
            If RestRelaxTime <= 0 Then
                If RelayBoardOnOff.Checked = True Then
                    ' RelayRegister is an eight-character string whose last character is relay 1,
                    ' the seventh relay 2 and the sixth relay 3, and a "0" switches a relay on
                    ' (the stop code writes "111" to turn all three off). Only the eighth
                    ' character is replaced, so "11111111" becomes "11111110". The string then
                    ' goes through BinaryToDecimal and is written to the board at Address.
                    RelayRegister = Microsoft.VisualBasic.Left(RelayRegister, 7) & "0" 'Charge
                    Relay_Board_Control.WriteRelayRegister(Address, Relay_Board_Control.BinaryToDecimal(RelayRegister))
                    Relay_Board_Control.PictureBox1.Image = My.Resources.Green_Led_1
                ElseIf CBool(TSP_Instrument_in_Use) Then
                    ' TSP_Init(0) runs first, then the instrument is set for charge and its output
                    ' enabled, with 50 ms pauses around the setup, before its status LED turns
                    ' green.
                    TSP_Init(0)
                    Aardvark.aa_sleep_ms(50)
                    TSP_Set_Instrument_For_Charge()
                    TSP_Enable_Output()
                    Aardvark.aa_sleep_ms(50)
                    TSP_Stat_PictureBox.Image = My.Resources.Green_Led_1
                    TSP_Stat_PictureBox.Tag = "Green"
                    ' Readings are refreshed only when the measuring panel is active and the
                    ' instrument is reached over the open serial port or over USB; the
                    ' non-short-circuit And evaluates SMU_Port.IsOpen on every pass.
                    If (SMU_Port.IsOpen And TSP_Instrument_in_Use And TSP_Meas_Panel) Or (ChannelnUse = "USB" And TSP_Instrument_in_Use And TSP_Meas_Panel) Then
                        TSP_Voltage_Read()
                        TSP_Current_Read()
                    End If
                End If
                RelaxingBeforeCharge = False
                RelaxTimeLeftLabel.Text = ""
                Charge = True
            End If
        ElseIf RelaxingBeforeDischarge = True Then
            ' Same countdown as before charging, using RelTimeBeforeDischarge; RelaxTime was set
            ' when the charge ended.
            RestRelaxTime = RelTimeBeforeDischarge - DateDiff("n", RelaxTime, Now)
            If RestRelaxTime > 1 Then
                UnitMins = "s"
            Else
                UnitMins = ""
            End If
            RelaxTimeLeftLabel.Text = RestRelaxTime & " minute" & UnitMins & " before Discharging"
            If RestRelaxTime <= 0 Then
                ' Pulsing or a one-time turn starts right after relaxation only when no pulse
                ' start condition is checked. With any start box checked, the plain discharge
                ' below runs and pulsing waits for its conditions in later calls.
                If (EnablePulsingCheckBox = True Or OneTimeTurn = True) AndAlso TotalPulsingStartCheckBoxesChecked = 0 Then
                    If EnablePulsingCheckBox = True Then ' start OneTimeTurnPl
                        If RelayBoardOnOff.Checked = True Then
                            ' RELAY1 (B1) IS RBR-C
                            ' Relay2 (B2) IS LBR (Full discharge)
                            ' RELAY1 IS GIGAVAC (THIRD POS) ON IF NEEDED B3

                            If Mid(PulsingConditionCheckBoxes, 6, 1) = "1" Then 'Relay 2 (Disable for Pulsing)
                                ' Position 6 of PulsingConditionCheckBoxes asks for relay 2 to be
                                ' switched on at pulse start: the seventh register character
                                ' becomes "0" and the relay's LED turns red, e.g. "11111111"
                                ' becomes "11111101".
                                RelayRegister = Microsoft.VisualBasic.Left(RelayRegister, 6) & "0" & Microsoft.VisualBasic.Right(RelayRegister, 1)
                                Relay_Board_Control.PictureBox2.Image = My.Resources.Red_Led_1
                                DischargingPictureBox.Image = My.Resources.Red_Led
                            End If
                            If Mid(PulsingConditionCheckBoxes, 7, 1) = "1" Then 'Relay 3 (enable for Pulsing)
                                ' Position 7 does the same for relay 3, the sixth register
                                ' character, so with both set "11111111" becomes "11111001" before
                                ' the single write below.
                                RelayRegister = Microsoft.VisualBasic.Left(RelayRegister, 5) & "0" & Microsoft.VisualBasic.Right(RelayRegister, 2)
                                Relay_Board_Control.PictureBox3.Image = My.Resources.Red_Led_1
                            End If
                            Relay_Board_Control.WriteRelayRegister(Address, Relay_Board_Control.BinaryToDecimal(RelayRegister))
                        ElseIf CBool(TSP_Instrument_in_Use) Then
                            ' Select Case True takes the first true flag: Start_Discharge_0_1
                            ' selects the level-1 current, and either Start_Discharge_0_2 or
                            ' Start_Discharge_1_2 selects the level-2 current. With none set, the
                            ' current is left as it was and only the output is enabled.
                            Select Case True
                                Case Start_Discharge_0_1
                                    'Set DC for Pulsing
                                    TSP_Set_Level1_Discharge_Current()
                                Case Start_Discharge_0_2 Or Start_Discharge_1_2
                                    'Set DC for Pulsing
                                    TSP_Set_Level2_Discharge_Current()
                            End Select
                            TSP_Enable_Output()
                            DischargingPictureBox.Image = My.Resources.Red_Led
                        End If
                        PulsingPictureBox.Image = My.Resources.Red_Led
                        ' The ON-time timer is started and the OFF-time timer stopped, so pulsing
                        ' begins in its ON phase; PulsingIsStarted makes later calls test the
                        ' pulse stop conditions instead of the start ones.
                        TimerPulsingONTime.Enabled = True
                        TimerPulsingOFFTime.Enabled = False
                        PulsingIsStarted = True
                        Charge = False
                        Discharge = True
                    Else ' one turn for pulse choice only
                        If RelayBoardOnOff.Checked = True Then ' turn on 3 (GIGAVAC) and 2 (LBR-C)
                            ' A one-time turn sets the relay 3 and relay 2 characters to "0"
                            ' together, e.g. "11111111" becomes "11111001", whatever positions 6
                            ' and 7 of PulsingConditionCheckBoxes hold.
                            RelayRegister = Microsoft.VisualBasic.Left(RelayRegister, 5) & "00" & Microsoft.VisualBasic.Right(RelayRegister, 1)
                            Relay_Board_Control.PictureBox3.Image = My.Resources.Red_Led_1
                            Relay_Board_Control.PictureBox2.Image = My.Resources.Red_Led_1
                            DischargingPictureBox.Image = My.Resources.Red_Led
                            Relay_Board_Control.WriteRelayRegister(Address, Relay_Board_Control.BinaryToDecimal(RelayRegister))
                        ElseIf CBool(TSP_Instrument_in_Use) Then
                            Select Case True
                                Case Start_Discharge_0_1
                                    'Set DC for Pulsing
                                    TSP_Set_Level1_Discharge_Current()
                                Case Start_Discharge_0_2 Or Start_Discharge_1_2
                                    'Set DC for Pulsing
                                    TSP_Set_Level2_Discharge_Current()
                            End Select
                            TSP_Enable_Output()
                        End If
                        PulsingPictureBox.Image = My.Resources.Red_Led
                        ' OneTimeTurnIsStarted sends later calls to the pulse stop checks; no
                        ' pulse timers are started for a one-time turn.
                        OneTimeTurnIsStarted = True
                        Charge = False
                        Discharge = True
                    End If
                Else
                    ' Plain discharge: both pulse flags are cleared so the pulse start conditions
                    ' are tested from the next call on. Only relay 2 (the seventh character) is
                    ' switched on, or the instrument is set to the level-1 discharge current.
                    PulsingIsStarted = False
                    OneTimeTurnIsStarted = False
                    If RelayBoardOnOff.Checked = True Then
                        ' Relay2 (B2) IS LBR (Full discharge)
                        RelayRegister = Microsoft.VisualBasic.Left(RelayRegister, 6) & "0" & Microsoft.VisualBasic.Right(RelayRegister, 1)
                        Relay_Board_Control.WriteRelayRegister(Address, Relay_Board_Control.BinaryToDecimal(RelayRegister))
                        Relay_Board_Control.PictureBox2.Image = My.Resources.Red_Led_1
                    ElseIf CBool(TSP_Instrument_in_Use) Then
                        TSP_Init(0)
                        Aardvark.aa_sleep_ms(50)
                        TSP_Set_Level1_Discharge_Current()
                        TSP_Enable_Output()
                        Aardvark.aa_sleep_ms(50)
                        TSP_Stat_PictureBox.Image = My.Resources.Green_Led_1
                        TSP_Stat_PictureBox.Tag = "Green"

                        If (SMU_Port.IsOpen And TSP_Instrument_in_Use And TSP_Meas_Panel) Or (ChannelnUse = "USB" And TSP_Instrument_in_Use And TSP_Meas_Panel) Then
                            TSP_Voltage_Read()
                            TSP_Current_Read()
                        End If
                    End If
                End If
                ' Discharge is set on every branch once the countdown ends, so the next call skips
                ' the relax part and reaches the discharge stop check.
                RelaxingBeforeDischarge = False
                RelaxTimeLeftLabel.Text = ""
                Discharge = True
            End If
        Else

            ' When not relaxing, pulse handling runs only while discharging with pulsing or a
            ' one-time turn enabled; in every other case control goes straight to the stop checks
            ' at DONOTHING.
            If EnablePulsingCheckBox = True Or OneTimeTurn = True Then
                If Discharge = True Then ' If Discharging After Relaxation
                    ' With neither pulse flag set the start conditions are tested; with either
                    ' set, the stop conditions in the Else part are tested.
                    If PulsingIsStarted = False And OneTimeTurnIsStarted = False Then  'check if only Start condition check boxes are checked
                        ' Positions 4 and 5 select how start conditions combine: "10" starts on
                        ' the first met condition (OR), and "01" starts only when all checked ones
                        ' are met (AND). Any other pair tests nothing here.
                        Select Case Mid(PulsingConditionCheckBoxes, 4, 2)
                            Case "10"
                                Select Case True 'Checking which fuel gauge is used
                                    ' Indexes 0 and 2 take their enables from
                                    ' PulsingConditionCheckBoxes, and index 1 takes them from
                                    ' positions 15 to 17 of ConditionCheckBoxes_01 with its own
                                    ' thresholds; any other index tests nothing.
                                    Case FuelGauge_ComboBox.SelectedIndex = 0 Or FuelGauge_ComboBox.SelectedIndex = 2 '(Battery Life or CONSTANT or LTC4150 test)
                                        If Microsoft.VisualBasic.Left(PulsingConditionCheckBoxes, 1) = "1" Then
                                            ' With ASOC selected, an ASOC below
                                            ' RSOC_ASOCStartPulsing starts pulsing and a higher
                                            ' value moves on to the voltage and capacity tests at
                                            ' CASE1. Otherwise RSOC is compared with the same
                                            ' threshold. Example: with threshold 30, ASOC 25
                                            ' starts pulsing and ASOC 40 continues.
                                            If AsocForPulsingStart = True Then
                                                If ASOC >= RSOC_ASOCStartPulsing Then
                                                    GoTo CASE1
                                                Else
                                                    GoTo STARTPULSING
                                                End If
                                            Else
                                                If RSOC < RSOC_ASOCStartPulsing Then GoTo STARTPULSING
                                            End If
                                        End If
' CASE1 is also where control arrives when position 1 is "0". Each quantity starts pulsing when it
' falls below its start threshold, e.g. VoltageStartPulsing 3600 and Voltage 3550 jump to
' STARTPULSING.
CASE1:                                  If Mid(PulsingConditionCheckBoxes, 2, 1) = "1" Then If Voltage < VoltageStartPulsing Then GoTo STARTPULSING

                                        If Mid(PulsingConditionCheckBoxes, 3, 1) = "1" Then If RemCap < RemCapStartPulsing Then GoTo STARTPULSING
                                    Case FuelGauge_ComboBox.SelectedIndex = 1 'Customized fuel gauge
                                        If Mid(ConditionCheckBoxes_01, 15, 1) = "1" Then If RSOC < SOC_PulsingStart Then GoTo STARTPULSING
                                        If Mid(ConditionCheckBoxes_01, 17, 1) = "1" Then If Voltage < Voltage_PulsingStart Then GoTo STARTPULSING
                                        If Mid(ConditionCheckBoxes_01, 16, 1) = "1" Then If RemCap < RemCap_PulsingStart Then GoTo STARTPULSING
                                End Select
                            Case "01"
                                Select Case True 'Checking which fuel gauge is used
                                    Case FuelGauge_ComboBox.SelectedIndex = 0 Or FuelGauge_ComboBox.SelectedIndex = 2 '(Battery Life or CONSTANT or LTC4150 test)
                                        If Microsoft.VisualBasic.Left(PulsingConditionCheckBoxes, 1) = "1" Then
                                            If AsocForPulsingStart = True Then
                                                ' In AND mode every met condition adds one, and the
                                                ' ASOC or RSOC choice counts as a single condition.
                                                If ASOC < RSOC_ASOCStartPulsing Then DSCHConditionFulfilled = DSCHConditionFulfilled + 1
                                            Else
                                                If RSOC < RSOC_ASOCStartPulsing Then DSCHConditionFulfilled = DSCHConditionFulfilled + 1
                                            End If
                                        End If
                                        If Mid(PulsingConditionCheckBoxes, 2, 1) = "1" Then If Voltage < VoltageStartPulsing Then DSCHConditionFulfilled = DSCHConditionFulfilled + 1
                                        If Mid(PulsingConditionCheckBoxes, 3, 1) = "1" Then If RemCap < RemCapStartPulsing Then DSCHConditionFulfilled = DSCHConditionFulfilled + 1
                                    Case FuelGauge_ComboBox.SelectedIndex = 1 'Customized fuel gauge
                                        ' The customized gauge uses the same below-threshold rule
                                        ' with SOC_PulsingStart, Voltage_PulsingStart and
                                        ' RemCap_PulsingStart.
                                        If Mid(ConditionCheckBoxes_01, 15, 1) = "1" Then If RSOC < SOC_PulsingStart Then DSCHConditionFulfilled = DSCHConditionFulfilled + 1
                                        If Mid(ConditionCheckBoxes_01, 17, 1) = "1" Then If Voltage < Voltage_PulsingStart Then DSCHConditionFulfilled = DSCHConditionFulfilled + 1
                                        If Mid(ConditionCheckBoxes_01, 16, 1) = "1" Then If RemCap < RemCap_PulsingStart Then DSCHConditionFulfilled = DSCHConditionFulfilled + 1
                                End Select
                                ' Pulsing starts only when the count equals
                                ' TotalPulsingStartCheckBoxesChecked and is above zero. For
                                ' example, two boxes checked with only the voltage met gives 1 of
                                ' 2, so nothing starts this call.
                                If DSCHConditionFulfilled = TotalPulsingStartCheckBoxesChecked And DSCHConditionFulfilled > 0 Then GoTo STARTPULSING
                        End Select
                        ' Reached when no start jump was taken. PulsingIsStarted is False on this
                        ' path, so the test reduces to whether any start box is checked: with one
                        ' or more it skips to DONOTHING, and with none it falls into STARTPULSING
                        ' and pulsing starts at once.
                        If Not (TotalPulsingStartCheckBoxesChecked = 0 And PulsingIsStarted = False) Then GoTo DONOTHING
' Shared start sequence for both combine modes. With pulsing enabled it applies the relay choices
' from positions 6 and 7 and starts the ON timer; otherwise it performs a one-time turn that
' switches on only relay 3.
STARTPULSING:           If EnablePulsingCheckBox = True Then ' Disable and enable relay for pulsing
                            If RelayBoardOnOff.Checked = True Then
                                ' RELAY1 (B1) IS RBR-C
                                ' Relay2 (B2) IS LBR (Full discharge)  Relay 2 (Disable for Pulsing)
                                If Mid(PulsingConditionCheckBoxes, 6, 1) = "1" Then
                                    RelayRegister = Microsoft.VisualBasic.Left(RelayRegister, 6) & "0" & Microsoft.VisualBasic.Right(RelayRegister, 1)
                                    Relay_Board_Control.PictureBox2.Image = My.Resources.Red_Led_1
                                    DischargingPictureBox.Image = My.Resources.Red_Led
                                End If
                                ' RELAY3 IS GIGAVAC
                                If Mid(PulsingConditionCheckBoxes, 7, 1) = "1" Then 'Turn ON GIGAVAC
                                    RelayRegister = Microsoft.VisualBasic.Left(RelayRegister, 5) & "0" & Microsoft.VisualBasic.Right(RelayRegister, 2)
                                    Relay_Board_Control.PictureBox3.Image = My.Resources.Red_Led_1
                                End If
                                Relay_Board_Control.WriteRelayRegister(Address, Relay_Board_Control.BinaryToDecimal(RelayRegister))
                            ElseIf CBool(TSP_Instrument_in_Use) Then
                                ' On the instrument, this start always uses the level-2 discharge
                                ' current, whereas the start right after relaxation picks the
                                ' level from the Start_Discharge flags.
                                TSP_Set_Level2_Discharge_Current()

                            End If
                            PulsingIsStarted = True
                            PulsingPictureBox.Image = My.Resources.Red_Led
                            TimerPulsingONTime.Enabled = True
                            TimerPulsingOFFTime.Enabled = False
                        Else
                            If RelayBoardOnOff.Checked = True Then
                                ' code for one time turn with dynamic checking, turn ON GIGAVAC
                                RelayRegister = Microsoft.VisualBasic.Left(RelayRegister, 5) & "0" & Microsoft.VisualBasic.Right(RelayRegister, 2)
                                Relay_Board_Control.PictureBox3.Image = My.Resources.Red_Led_1

                                Relay_Board_Control.WriteRelayRegister(Address, Relay_Board_Control.BinaryToDecimal(RelayRegister))

                            ElseIf CBool(TSP_Instrument_in_Use) Then
                                TSP_Set_Level2_Discharge_Current()
                            End If
                            PulsingPictureBox.Image = My.Resources.Red_Led
                            OneTimeTurnIsStarted = True
                        End If
                    Else ' stop condition checking started
                        ' Stop conditions use positions 9 to 11 as enables and 12 to 13 as the
                        ' combine mode, with the same "10" OR and "01" AND meanings as the start
                        ' conditions. The customized gauge uses positions 18 to 20 of
                        ' ConditionCheckBoxes_01.
                        Select Case Mid(PulsingConditionCheckBoxes, 12, 2)
                            Case "10"
                                Select Case True 'Checking which fuel gauge is used
                                    Case FuelGauge_ComboBox.SelectedIndex = 0 Or FuelGauge_ComboBox.SelectedIndex = 2 '(Battery Life or CONSTANT or LTC4150 test)
                                        If Mid(PulsingConditionCheckBoxes, 9, 1) = "1" Then
                                            ' As with the start test, a value below the stop
                                            ' threshold ends pulsing: ASOC under
                                            ' RSOC_ASOCStopPulsing jumps to CASE3, and otherwise
                                            ' the remaining voltage and capacity checks run from
                                            ' CASE4.
                                            If AsocForPulsingStop = True Then
                                                If ASOC >= RSOC_ASOCStopPulsing Then
                                                    GoTo CASE4
                                                Else
                                                    GoTo CASE3
                                                End If
                                            Else
                                                If RSOC < RSOC_ASOCStopPulsing Then GoTo CASE3
                                            End If
                                        End If
CASE4:                                  If Mid(PulsingConditionCheckBoxes, 10, 1) = "1" Then If Voltage < VoltageStopPulsing Then GoTo CASE3
                                        If Mid(PulsingConditionCheckBoxes, 11, 1) = "1" Then If RemCap < RemCapStopPulsing Then GoTo CASE3

                                    Case FuelGauge_ComboBox.SelectedIndex = 1 'Customized fuel gauge
                                        If Mid(ConditionCheckBoxes_01, 18, 1) = "1" Then If RSOC < SOC_PulsingStop Then GoTo CASE3
                                        If Mid(ConditionCheckBoxes_01, 20, 1) = "1" Then If Voltage < Voltage_PulsingStop Then GoTo CASE3
                                        If Mid(ConditionCheckBoxes_01, 19, 1) = "1" Then If RemCap < RemCap_PulsingStop Then GoTo CASE3

                                End Select
                            Case "01"
                                Select Case True 'Checking which fuel gauge is used
                                    Case FuelGauge_ComboBox.SelectedIndex = 0 Or FuelGauge_ComboBox.SelectedIndex = 2  '(Battery Life test)
                                        If Mid(PulsingConditionCheckBoxes, 9, 1) = "1" Then
                                            If AsocForPulsingStop = True Then
                                                ' In AND mode each met stop condition adds one, and
                                                ' the ASOC or RSOC choice again counts once.
                                                If ASOC < RSOC_ASOCStopPulsing Then DSCHConditionFulfilled = DSCHConditionFulfilled + 1
                                            Else
                                                If RSOC < RSOC_ASOCStopPulsing Then DSCHConditionFulfilled = DSCHConditionFulfilled + 1
                                            End If
                                        End If

                                        If Mid(PulsingConditionCheckBoxes, 10, 1) = "1" Then If Voltage < VoltageStopPulsing Then DSCHConditionFulfilled = DSCHConditionFulfilled + 1
                                        If Mid(PulsingConditionCheckBoxes, 11, 1) = "1" Then If RemCap < RemCapStopPulsing Then DSCHConditionFulfilled = DSCHConditionFulfilled + 1

                                    Case FuelGauge_ComboBox.SelectedIndex = 1 'Customized fuel gauge
                                        If Mid(ConditionCheckBoxes_01, 18, 1) = "1" Then If RSOC < SOC_PulsingStop Then DSCHConditionFulfilled = DSCHConditionFulfilled + 1
                                        If Mid(ConditionCheckBoxes_01, 20, 1) = "1" Then If Voltage < Voltage_PulsingStop Then DSCHConditionFulfilled = DSCHConditionFulfilled + 1
                                        If Mid(ConditionCheckBoxes_01, 19, 1) = "1" Then If RemCap < RemCap_PulsingStop Then DSCHConditionFulfilled = DSCHConditionFulfilled + 1

                                End Select

                                ' The stop actions run only when the count equals
                                ' TotalPulsingStopCheckBoxesChecked and is above zero, e.g. 2 of 2
                                ' met.
                                If DSCHConditionFulfilled = TotalPulsingStopCheckBoxesChecked And DSCHConditionFulfilled > 0 Then GoTo CASE3

                        End Select
                        ' When the combine mode matched nothing or no condition was met, pulsing
                        ' keeps running and only the charge and discharge stop checks follow.
                        GoTo DONOTHING
' Stop actions for a running pulse sequence. PulsingIsStarted and OneTimeTurnIsStarted are not
' cleared here, so later calls keep coming back to the stop checks until the discharge ends.
CASE3:                  If EnablePulsingCheckBox = True Then
                            ' When StopPulsingRelay2CheckBox is checked, position 15 decides
                            ' everything. If it is "1", the register's last three characters
                            ' become "101": relay 3 off, relay 2 on and relay 1 off, e.g.
                            ' "11111001" becomes "11111101". If it is "0", neither the relays nor
                            ' the instrument change.
                            If Auto_Cycle_Setup.StopPulsingRelay2CheckBox.Checked = True And Discharge = True Then
                                If Mid(PulsingConditionCheckBoxes, 15, 1) = "1" Then
                                    If RelayBoardOnOff.Checked = True Then
                                        ' RELAY1 (B1) IS RBR-C
                                        ' Relay2 (B2) IS LBR (Full discharge)
                                        ' RELAY3 IS GIGAVAC

                                        RelayRegister = Microsoft.VisualBasic.Left(RelayRegister, 5) & "101" 'GIGAVAC OFF, LBR (Full discharge) ON
                                        Relay_Board_Control.PictureBox3.Image = My.Resources.Empty_Led_1
                                        Relay_Board_Control.PictureBox2.Image = My.Resources.Red_Led_1
                                    ElseIf CBool(TSP_Instrument_in_Use) Then

                                        'Restore DC for pulsing
                                        'Options Needs to be set for StopPulsing and RestartPulsing currents
                                        'DC values for Pulsing should be set in Advanced Options
                                        Select Case True
                                            ' Stop_Discharge_0 switches the instrument output off,
                                            ' while Stop_Discharge_1 and Stop_Discharge_2 keep it
                                            ' on at the level-1 or level-2 current; the relay LEDs
                                            ' only serve as indicators here.
                                            Case Stop_Discharge_0
                                                '*Turn Battery OFF at last Discharging
                                                DischargingPictureBox.Image = My.Resources.Empty_Led_1
                                                Relay_Board_Control.PictureBox2.Image = My.Resources.Empty_Led_1
                                                Relay_Board_Control.PictureBox3.Image = My.Resources.Empty_Led_1
                                                TSP_Stat_PictureBox.Image = My.Resources.Yellow_Led_1
                                                TSP_Stat_PictureBox.Tag = "Yellow"
                                                TSP_Disable_Output()
                                            Case Stop_Discharge_1
                                                TSP_Set_Level1_Discharge_Current()
                                                Relay_Board_Control.PictureBox3.Image = My.Resources.Empty_Led_1
                                                TSP_Enable_Output()
                                            Case Stop_Discharge_2
                                                TSP_Set_Level2_Discharge_Current()
                                                Relay_Board_Control.PictureBox3.Image = My.Resources.Red_Led_1
                                                TSP_Enable_Output()
                                        End Select
                                    End If

                                End If
                            Else
                                ' Without StopPulsingRelay2CheckBox, positions 14 and 15 each
                                ' switch one relay off independently by writing "1": relay 2 into
                                ' the seventh character and relay 3 into the sixth.
                                If RelayBoardOnOff.Checked = True Then
                                    ' RELAY1 (B1) IS RBR-C
                                    ' Relay2 (B2) IS LBR (Full discharge)
                                    ' RELAY3 IS GIGAVAC


                                    If Mid(PulsingConditionCheckBoxes, 14, 1) = "1" Then 'Turn OFF LBR (Full discharge)
                                        RelayRegister = Microsoft.VisualBasic.Left(RelayRegister, 6) & "1" & Microsoft.VisualBasic.Right(RelayRegister, 1)
                                        Relay_Board_Control.PictureBox2.Image = My.Resources.Empty_Led_1
                                    End If
                                    ' RELAY3 IS GIGAVAC
                                    If Mid(PulsingConditionCheckBoxes, 15, 1) = "1" Then 'Turn OFF GIGAVAC
                                        RelayRegister = Microsoft.VisualBasic.Left(RelayRegister, 5) & "1" & Microsoft.VisualBasic.Right(RelayRegister, 2)
                                        Relay_Board_Control.PictureBox3.Image = My.Resources.Empty_Led_1
                                    End If
                                ElseIf CBool(TSP_Instrument_in_Use) Then

                                    '*Restore DC for pulsing*
                                    'Options Needs to be set for StopPulsing and RestartPulsing currents
                                    'DC values for Pulsing should be set in Advanced Options
                                    Select Case True
                                        Case Stop_Discharge_0
                                            '*Turn Battery OFF at last Discharging
                                            DischargingPictureBox.Image = My.Resources.Empty_Led_1
                                            Relay_Board_Control.PictureBox2.Image = My.Resources.Empty_Led_1
                                            Relay_Board_Control.PictureBox3.Image = My.Resources.Empty_Led_1
                                            TSP_Stat_PictureBox.Image = My.Resources.Yellow_Led_1
                                            TSP_Stat_PictureBox.Tag = "Yellow"
                                            TSP_Disable_Output()
                                        Case Stop_Discharge_1
                                            TSP_Set_Level1_Discharge_Current()
                                            Relay_Board_Control.PictureBox3.Image = My.Resources.Empty_Led_1
                                            TSP_Enable_Output()
                                        Case Stop_Discharge_2
                                            TSP_Set_Level2_Discharge_Current()
                                            Relay_Board_Control.PictureBox3.Image = My.Resources.Red_Led_1
                                            TSP_Enable_Output()
                                    End Select
                                End If

                            End If
                            PulsingPictureBox.Image = My.Resources.Empty_Led
                            ' Both pulse timers are stopped here, while the discharge continues
                            ' until its own stop condition.
                            TimerPulsingOFFTime.Enabled = False
                            TimerPulsingONTime.Enabled = False
                        Else ' if one time turn was setted
                            ' A one-time turn only switches relay 3 off; relay 2 and the
                            ' instrument are left as they are.
                            If RelayBoardOnOff.Checked = True Then
                                ' RELAY1 (B1) IS RBR-C
                                ' Relay2 (B2) IS LBR
                                ' RELAY3 IS GIGAVAC
                                RelayRegister = Microsoft.VisualBasic.Left(RelayRegister, 5) & "1" & Microsoft.VisualBasic.Right(RelayRegister, 2) ' GIGAVAC JUST TURN OFF IN ONE TIME TURN

                                Relay_Board_Control.PictureBox3.Image = My.Resources.Empty_Led_1
                            End If
                            PulsingPictureBox.Image = My.Resources.Empty_Led
                        End If
                        ' The board is written once after all register edits of this stop path, so
                        ' the edits from either branch reach it together.
                        If RelayBoardOnOff.Checked = True Then
                            Relay_Board_Control.WriteRelayRegister(Address, Relay_Board_Control.BinaryToDecimal(RelayRegister))
                        End If
                    End If
                End If
            End If
DONOTHING:
            ' Stop checks for the running phase. Charge is tested first, and neither case applies
            ' while both flags are False.
            Select Case True
                Case Charge = True
                    ' Position 16 selects how charge stop conditions combine: "0" stops on the
                    ' first met condition, "1" stops only when all checked ones are met, and any
                    ' other character returns without stopping.
                    Select Case Mid(ConditionCheckBoxes, 16, 1)
                        Case "0"
                            Select Case True
                                Case FuelGauge_ComboBox.SelectedIndex = 0 Or FuelGauge_ComboBox.SelectedIndex = 2 '(Battery Life or CONSTANT or LTC4150 test)
                                    If Mid(ConditionCheckBoxes, 9, 1) = "1" Then 'If SOC,As Oc or Cap is checked
                                        ' Charge ends when the level rises above RSOC_ASOC_Charge.
                                        ' An ASOC at or below it continues with the other tests at
                                        ' CASE5, and a higher one goes to CASE7. Example: with
                                        ' threshold 95, ASOC 96 stops charging.
                                        If AsocForCharge = True Then 'If AsOc is checked with other (No matter what else was checked)
                                            If ASOC <= RSOC_ASOC_Charge Then
                                                GoTo CASE5
                                            Else
                                                GoTo CASE7
                                            End If
                                        Else 'if SOC or Cap
                                            If RSOC > RSOC_ASOC_Charge Then GoTo CASE7
                                        End If
                                    End If
CASE5:                              If Mid(ConditionCheckBoxes, 10, 1) = "1" Then If Voltage > VoltageCharge Then GoTo CASE7

                                    Select Case True    'Battery Status check if checked
                                        Case FuelGauge_ComboBox.SelectedIndex = 0
                                            ' In OR mode a status flag counts only when its label
                                            ' is Coral and the last character of
                                            ' BatteryStatusValue.Text is not "7"; the AND mode
                                            ' below checks the colour alone. Index 2 reads only
                                            ' positions 11 and 13, through the BSt_ labels.
                                            If Mid(ConditionCheckBoxes, 11, 1) = "1" Then If BatStat5.BackColor = Color.Coral And Microsoft.VisualBasic.Right(BatteryStatusValue.Text, 1) <> "7" Then GoTo CASE7
                                            If Mid(ConditionCheckBoxes, 12, 1) = "1" Then If BatStat15.BackColor = Color.Coral And Microsoft.VisualBasic.Right(BatteryStatusValue.Text, 1) <> "7" Then GoTo CASE7
                                            If Mid(ConditionCheckBoxes, 13, 1) = "1" Then If BatStat14.BackColor = Color.Coral And Microsoft.VisualBasic.Right(BatteryStatusValue.Text, 1) <> "7" Then GoTo CASE7
                                            If Mid(ConditionCheckBoxes, 14, 1) = "1" Then If BatStat12.BackColor = Color.Coral And Microsoft.VisualBasic.Right(BatteryStatusValue.Text, 1) <> "7" Then GoTo CASE7
                                        Case FuelGauge_ComboBox.SelectedIndex = 2 'LTC4150 coulometer Battery Status
                                            If Mid(ConditionCheckBoxes, 11, 1) = "1" Then If BSt_5.BackColor = Color.Coral And Microsoft.VisualBasic.Right(BatteryStatusValue.Text, 1) <> "7" Then GoTo CASE7
                                            If Mid(ConditionCheckBoxes, 13, 1) = "1" Then If BSt_14.BackColor = Color.Coral And Microsoft.VisualBasic.Right(BatteryStatusValue.Text, 1) <> "7" Then GoTo CASE7
                                    End Select
                                    If Mid(ConditionCheckBoxes, 15, 1) = "1" Then If RemCap > RemCapCharge Then GoTo CASE7
                                ' The customized gauge takes its nine charge stop enables from
                                ' positions 6 to 14 of ConditionCheckBoxes_01, each compared with
                                ' its Stop_CH_ threshold or a flag colour.
                                Case FuelGauge_ComboBox.SelectedIndex = 1 'Customized fuel gauge
                                    If Mid(ConditionCheckBoxes_01, 6, 1) = "1" Then If RSOC > Stop_CH_SOC Then GoTo CASE7
                                    If Mid(ConditionCheckBoxes_01, 7, 1) = "1" Then If RemCap > Stop_CH_RemCap Then GoTo CASE7
                                    If Mid(ConditionCheckBoxes_01, 8, 1) = "1" Then If FltRM > Stop_CH_RM Then GoTo CASE7
                                    If Mid(ConditionCheckBoxes_01, 9, 1) = "1" Then If Voltage > Stop_CH_Voltage Then GoTo CASE7
                                    If Mid(ConditionCheckBoxes_01, 10, 1) = "1" Then If Flags13.BackColor = Color.Coral Then GoTo CASE7
                                    If Mid(ConditionCheckBoxes_01, 11, 1) = "1" Then If Flags2.BackColor = Color.Coral Then GoTo CASE7
                                    If Mid(ConditionCheckBoxes_01, 12, 1) = "1" Then If Flags11.BackColor = Color.Coral Then GoTo CASE7
                                    If Mid(ConditionCheckBoxes_01, 13, 1) = "1" Then If Flags1.BackColor = Color.Coral Then GoTo CASE7
                                    If Mid(ConditionCheckBoxes_01, 14, 1) = "1" Then If Flags9.BackColor = Color.Coral Then GoTo CASE7
                            End Select
                            ' No OR condition was met, so charging continues and the call ends.
                            Exit Sub
                        ' An AND mode of "1" falls through to the count below.
                        Case "1"
                        Case Else
                            Exit Sub

                    End Select
                    Select Case True
                        Case FuelGauge_ComboBox.SelectedIndex = 0 Or FuelGauge_ComboBox.SelectedIndex = 2 '(Battery Life or CONSTANT or LTC4150 test)
                            If Mid(ConditionCheckBoxes, 9, 1) = "1" Then
                                If AsocForCharge = True Then
                                    If ASOC > RSOC_ASOC_Charge Then CHConditionFulfilled = CHConditionFulfilled + 1
                                Else
                                    If RSOC > RSOC_ASOC_Charge Then CHConditionFulfilled = CHConditionFulfilled + 1
                                End If
                            End If
                            If Mid(ConditionCheckBoxes, 10, 1) = "1" Then If Voltage > VoltageCharge Then CHConditionFulfilled = CHConditionFulfilled + 1
                            Select Case True
                                Case FuelGauge_ComboBox.SelectedIndex = 0 'Battery Status Check Boxes for Batery Life
                                    If Mid(ConditionCheckBoxes, 11, 1) = "1" Then If BatStat5.BackColor = Color.Coral Then CHConditionFulfilled = CHConditionFulfilled + 1
                                    If Mid(ConditionCheckBoxes, 12, 1) = "1" Then If BatStat15.BackColor = Color.Coral Then CHConditionFulfilled = CHConditionFulfilled + 1
                                    If Mid(ConditionCheckBoxes, 13, 1) = "1" Then If BatStat14.BackColor = Color.Coral Then CHConditionFulfilled = CHConditionFulfilled + 1
                                    If Mid(ConditionCheckBoxes, 14, 1) = "1" Then If BatStat12.BackColor = Color.Coral Then CHConditionFulfilled = CHConditionFulfilled + 1
                                Case FuelGauge_ComboBox.SelectedIndex = 2  'Battery Status Check Boxes for LTC4150 custom FW
                                    If Mid(ConditionCheckBoxes, 11, 1) = "1" Then If BSt_5.BackColor = Color.Coral Then CHConditionFulfilled = CHConditionFulfilled + 1
                                    If Mid(ConditionCheckBoxes, 13, 1) = "1" Then If BSt_14.BackColor = Color.Coral Then CHConditionFulfilled = CHConditionFulfilled + 1
                            End Select
                            If Mid(ConditionCheckBoxes, 15, 1) = "1" Then If RemCap > RemCapCharge Then CHConditionFulfilled = CHConditionFulfilled + 1
                        Case FuelGauge_ComboBox.SelectedIndex = 1 'Customized fuel gauge
                            If Mid(ConditionCheckBoxes_01, 6, 1) = "1" Then If RSOC > Stop_CH_SOC Then CHConditionFulfilled = CHConditionFulfilled + 1
                            If Mid(ConditionCheckBoxes_01, 7, 1) = "1" Then If RemCap > Stop_CH_RemCap Then CHConditionFulfilled = CHConditionFulfilled + 1
                            If Mid(ConditionCheckBoxes_01, 8, 1) = "1" Then If FltRM > Stop_CH_RM Then CHConditionFulfilled = CHConditionFulfilled + 1
                            If Mid(ConditionCheckBoxes_01, 9, 1) = "1" Then If Voltage > Stop_CH_Voltage Then CHConditionFulfilled = CHConditionFulfilled + 1
                            If Mid(ConditionCheckBoxes_01, 10, 1) = "1" Then If Flags13.BackColor = Color.Coral Then CHConditionFulfilled = CHConditionFulfilled + 1
                            If Mid(ConditionCheckBoxes_01, 11, 1) = "1" Then If Flags2.BackColor = Color.Coral Then CHConditionFulfilled = CHConditionFulfilled + 1
                            If Mid(ConditionCheckBoxes_01, 12, 1) = "1" Then If Flags11.BackColor = Color.Coral Then CHConditionFulfilled = CHConditionFulfilled + 1
                            If Mid(ConditionCheckBoxes_01, 13, 1) = "1" Then If Flags1.BackColor = Color.Coral Then CHConditionFulfilled = CHConditionFulfilled + 1
                            If Mid(ConditionCheckBoxes_01, 14, 1) = "1" Then If Flags9.BackColor = Color.Coral Then CHConditionFulfilled = CHConditionFulfilled + 1
                    End Select

                    ' Charging stops only when every checked box was met. There is no above-zero
                    ' test here, so with TotalStopChargeCheckBoxesChecked at 0 the count of 0
                    ' matches and the charge ends in the same call.
                    If CHConditionFulfilled <> TotalStopChargeCheckBoxesChecked Then Exit Sub
CASE7:
                    ' All three relays are switched off with "111" in the last three characters,
                    ' or the instrument output is disabled and its LED turned yellow.
                    If RelayBoardOnOff.Checked = True Then
                        ' RELAY3 (B3) IS GIGAVAC
                        ' Relay1 (B1) IS RBR-C
                        ' Relay2 (B2) IS LBR
                        RelayRegister = Microsoft.VisualBasic.Left(RelayRegister, 5) & "111" ' turn relays 1 to 3 off
                        Relay_Board_Control.PictureBox1.Image = My.Resources.Empty_Led_1
                        Relay_Board_Control.WriteRelayRegister(Address, Relay_Board_Control.BinaryToDecimal(RelayRegister))
                    ElseIf CBool(TSP_Instrument_in_Use) Then
                        TSP_Disable_Output()
                        TSP_Stat_PictureBox.Image = My.Resources.Yellow_Led_1
                        TSP_Stat_PictureBox.Tag = "Yellow"
                    End If
                    ' Cycles are counted only on the phase named by CycleStopCond. Example:
                    ' TotalNumCycles 3 and NumCycles 2 become 3, so the run is reported complete
                    ' and stopped through the menu item's click.
                    If CycleStopCond = "Charge" Then NumCycles = NumCycles + 1

                    If CycleStopCond = "Charge" And NumCycles >= TotalNumCycles Then
                        AutoCycleStatusLabel.Text = "Successfully completed " & NumCycles & " of " & TotalNumCycles & " " & CycleStopCond & "s"
                        StopAutoCycleToolStripMenuItem.PerformClick() 'To stop Autocycle by click action
                        ' TSP_Init(1) is sent only when the serial port is open.
                        If SMU_Port.IsOpen And TSP_Instrument_in_Use Then TSP_Init(1)
                        Exit Sub
                    End If
                    AutoCycleStatusLabel.Text = "Cycle Counter: " & NumCycles & " of " & TotalNumCycles & " " & CycleStopCond & "s"
                    ' RelaxTime starts the countdown checked at the top of later calls, and
                    ' clearing Charge moves control there.
                    RelaxTime = Now ' Set Relax Start  for Discharging
                    RelaxingBeforeDischarge = True
                    Current = 0
                    ChargingPictureBox.Image = My.Resources.Empty_Led
                    Charge = False
                Case Discharge = True
                    ' Discharge uses position 8 as its combine mode and positions 1 to 7 as
                    ' enables, with the same "0" OR and "1" AND meanings.
                    Select Case Mid(ConditionCheckBoxes, 8, 1)
                        Case "0"
                            Select Case True
                                Case FuelGauge_ComboBox.SelectedIndex = 0 Or FuelGauge_ComboBox.SelectedIndex = 2 '(Battery Life or CONSTANT or LTC4150 test)
                                    If Microsoft.VisualBasic.Left(ConditionCheckBoxes, 1) = "1" Then
                                        ' Discharge ends when the level falls below
                                        ' RSOC_ASOC_Discharge. An ASOC below it goes to CASE9, and
                                        ' one at or above it continues at CASE8. Example: with
                                        ' threshold 10, ASOC 8 ends the discharge.
                                        If AsocForDischarge = True Then 'If AsOc is checked with other (No matter what else was checked)
                                            If ASOC >= RSOC_ASOC_Discharge Then
                                                GoTo CASE8
                                            Else
                                                GoTo CASE9
                                            End If
                                        Else
                                            If RSOC < RSOC_ASOC_Discharge Then GoTo CASE9
                                        End If
                                    End If
CASE8:                              If Mid(ConditionCheckBoxes, 2, 1) = "1" Then If Voltage < VoltageDischarge Then GoTo CASE9
                                    Select Case True    'Battery Status Check Boxes for Batery Life
                                        Case FuelGauge_ComboBox.SelectedIndex = 0
                                            If Mid(ConditionCheckBoxes, 3, 1) = "1" Then If BatStat4.BackColor = Color.Coral And Microsoft.VisualBasic.Right(BatteryStatusValue.Text, 1) <> "7" Then GoTo CASE9
                                            If Mid(ConditionCheckBoxes, 4, 1) = "1" Then If BatStat11.BackColor = Color.Coral And Microsoft.VisualBasic.Right(BatteryStatusValue.Text, 1) <> "7" Then GoTo CASE9
                                            If Mid(ConditionCheckBoxes, 5, 1) = "1" Then If BatStat9.BackColor = Color.Coral And Microsoft.VisualBasic.Right(BatteryStatusValue.Text, 1) <> "7" Then GoTo CASE9
                                            If Mid(ConditionCheckBoxes, 6, 1) = "1" Then If BatStat8.BackColor = Color.Coral And Microsoft.VisualBasic.Right(BatteryStatusValue.Text, 1) <> "7" Then GoTo CASE9
                                            'Battery Status Check Boxes for LTC4150
                                        Case FuelGauge_ComboBox.SelectedIndex = 2
                                            If Mid(ConditionCheckBoxes, 3, 1) = "1" Then If BSt_4.BackColor = Color.Coral And Microsoft.VisualBasic.Right(BatteryStatusValue.Text, 1) <> "7" Then GoTo CASE9
                                            If Mid(ConditionCheckBoxes, 4, 1) = "1" Then If BSt_11.BackColor = Color.Coral And Microsoft.VisualBasic.Right(BatteryStatusValue.Text, 1) <> "7" Then GoTo CASE9
                                            If Mid(ConditionCheckBoxes, 5, 1) = "1" Then If BSt_9.BackColor = Color.Coral And Microsoft.VisualBasic.Right(BatteryStatusValue.Text, 1) <> "7" Then GoTo CASE9
                                    End Select
                                    If Mid(ConditionCheckBoxes, 7, 1) = "1" Then If RemCap < RemCapDischarge Then GoTo CASE9
                                ' Customized gauge discharge enables are positions 1 to 5 of
                                ' ConditionCheckBoxes_01, each compared with a Stop_DSCH_
                                ' threshold or the Flags12 colour.
                                Case FuelGauge_ComboBox.SelectedIndex = 1 'Customized fuel gauge
                                    If Mid(ConditionCheckBoxes_01, 1, 1) = "1" Then If RSOC < Stop_DSCH_SOC Then GoTo CASE9
                                    If Mid(ConditionCheckBoxes_01, 2, 1) = "1" Then If RemCap < Stop_DSCH_RemCap Then GoTo CASE9
                                    If Mid(ConditionCheckBoxes_01, 3, 1) = "1" Then If FltRM < Stop_DSCH_RM Then GoTo CASE9
                                    If Mid(ConditionCheckBoxes_01, 4, 1) = "1" Then If Voltage < Stop_DSCH_Voltage Then GoTo CASE9
                                    If Mid(ConditionCheckBoxes_01, 5, 1) = "1" Then If Flags12.BackColor = Color.Coral Then GoTo CASE9
                            End Select
                            Exit Sub
                        Case "1"
                        Case Else
                            Exit Sub
                    End Select
                    ' The AND count reuses CHConditionFulfilled, which is still zero because the
                    ' charge case did not run in this call.
                    Select Case True
                        Case FuelGauge_ComboBox.SelectedIndex = 0 Or FuelGauge_ComboBox.SelectedIndex = 2 '(Battery Life or CONSTANT or LTC4150 test)
                            If Microsoft.VisualBasic.Left(ConditionCheckBoxes, 1) = "1" Then
                                If AsocForDischarge = True Then 'If AsOc is checked with other (No matter what else was checked)
                                    If ASOC < RSOC_ASOC_Discharge Then CHConditionFulfilled = CHConditionFulfilled + 1
                                Else
                                    If RSOC < RSOC_ASOC_Discharge Then CHConditionFulfilled = CHConditionFulfilled + 1
                                End If
                            End If
                            If Mid(ConditionCheckBoxes, 2, 1) = "1" Then If Voltage < VoltageDischarge Then CHConditionFulfilled = CHConditionFulfilled + 1
                            Select Case True
                                Case FuelGauge_ComboBox.SelectedIndex = 0 'Battery Status Check boxes for Battery Life
                                    If Mid(ConditionCheckBoxes, 3, 1) = "1" Then If BatStat4.BackColor = Color.Coral Then CHConditionFulfilled = CHConditionFulfilled + 1
                                    If Mid(ConditionCheckBoxes, 4, 1) = "1" Then If BatStat11.BackColor = Color.Coral Then CHConditionFulfilled = CHConditionFulfilled + 1
                                    If Mid(ConditionCheckBoxes, 5, 1) = "1" Then If BatStat9.BackColor = Color.Coral Then CHConditionFulfilled = CHConditionFulfilled + 1
                                    If Mid(ConditionCheckBoxes, 6, 1) = "1" Then If BatStat8.BackColor = Color.Coral Then CHConditionFulfilled = CHConditionFulfilled + 1
                                Case FuelGauge_ComboBox.SelectedIndex = 2 'Battery Status Check boxes for LTC4150
                                    If Mid(ConditionCheckBoxes, 3, 1) = "1" Then If BSt_4.BackColor = Color.Coral Then CHConditionFulfilled = CHConditionFulfilled + 1
                                    If Mid(ConditionCheckBoxes, 4, 1) = "1" Then If BSt_11.BackColor = Color.Coral Then CHConditionFulfilled = CHConditionFulfilled + 1
                                    If Mid(ConditionCheckBoxes, 5, 1) = "1" Then If BSt_9.BackColor = Color.Coral Then CHConditionFulfilled = CHConditionFulfilled + 1
                            End Select
                            If Mid(ConditionCheckBoxes, 7, 1) = "1" Then If RemCap < RemCapDischarge Then CHConditionFulfilled = CHConditionFulfilled + 1
                        Case FuelGauge_ComboBox.SelectedIndex = 1 'Customized fuel gauge
                            If Mid(ConditionCheckBoxes_01, 1, 1) = "1" Then If RSOC < Stop_DSCH_SOC Then CHConditionFulfilled = CHConditionFulfilled + 1
                            If Mid(ConditionCheckBoxes_01, 2, 1) = "1" Then If RemCap < Stop_DSCH_RemCap Then CHConditionFulfilled = CHConditionFulfilled + 1
                            If Mid(ConditionCheckBoxes_01, 3, 1) = "1" Then If FltRM < Stop_DSCH_RM Then CHConditionFulfilled = CHConditionFulfilled + 1
                            If Mid(ConditionCheckBoxes_01, 4, 1) = "1" Then If Voltage < Stop_DSCH_Voltage Then CHConditionFulfilled = CHConditionFulfilled + 1
                            If Mid(ConditionCheckBoxes_01, 5, 1) = "1" Then If Flags12.BackColor = Color.Coral Then CHConditionFulfilled = CHConditionFulfilled + 1
                    End Select
                    ' As for charging, a zero TotalStopDischargeCheckBoxesChecked matches a zero
                    ' count and ends the discharge at once.
                    If CHConditionFulfilled <> TotalStopDischargeCheckBoxesChecked Then Exit Sub
CASE9:
                    ' OneTimeTurnIsStarted is cleared only when pulsing is disabled;
                    ' PulsingIsStarted is cleared at the end of this block.
                    If EnablePulsingCheckBox = False Then
                        OneTimeTurnIsStarted = False
                    End If
                    ' Relays 1 to 3 are all switched off with "111", but only the LEDs of relays 2
                    ' and 3 are updated here.
                    If RelayBoardOnOff.Checked = True Then
                        ' Relay1 (B1) IS RBR-C
                        ' Relay2 (B2) IS LBR

                        RelayRegister = Microsoft.VisualBasic.Left(RelayRegister, 5) & "111"
                        Relay_Board_Control.PictureBox2.Image = My.Resources.Empty_Led_1
                        Relay_Board_Control.PictureBox3.Image = My.Resources.Empty_Led_1
                        Relay_Board_Control.WriteRelayRegister(Address, Relay_Board_Control.BinaryToDecimal(RelayRegister))
                    ElseIf CBool(TSP_Instrument_in_Use) Then
                        TSP_Disable_Output()
                        TSP_Stat_PictureBox.Image = My.Resources.Yellow_Led_1
                        TSP_Stat_PictureBox.Tag = "Yellow"
                    End If
                    ' Counting mirrors the charge end, with "Discharge" as the counted phase.
                    If CycleStopCond = "Discharge" Then NumCycles = NumCycles + 1

                    If CycleStopCond = "Discharge" And NumCycles >= TotalNumCycles Then
                        AutoCycleStatusLabel.Text = "Successfully completed " & NumCycles & " of " & TotalNumCycles & " " & CycleStopCond & "s"
                        StopAutoCycleToolStripMenuItem.PerformClick() 'To stop Autocycle by click action
                        If SMU_Port.IsOpen And TSP_Instrument_in_Use Then TSP_Init(1)
                        Exit Sub
                    End If
                    AutoCycleStatusLabel.Text = "Cycle Counter: " & NumCycles & " of " & TotalNumCycles & " " & CycleStopCond & "s"
                    RelaxTime = Now ' Set Relax Start
                    ' Setting RelaxingBeforeCharge makes the next call count down
                    ' RelTimeBeforeCharge and then start charging, which closes the cycle.
                    RelaxingBeforeCharge = True
                    Current = 0
                    Discharge = False
                    DischargingPictureBox.Image = My.Resources.Empty_Led
                    PulsingPictureBox.Image = My.Resources.Empty_Led
                    TimerPulsingOFFTime.Enabled = False
                    TimerPulsingONTime.Enabled = False
                    ' Pulse state is reset for the next discharge. The OFF-time interval is
                    ' rebuilt from the seconds in PulsOFFTimeTextBox, e.g. "2.5" gives 2500 ms,
                    ' since Val reads the leading number.
                    PulseCounter = 0
                    TimerPulsingOFFTime.Interval = Val(Auto_Cycle_Setup.PulsOFFTimeTextBox.Text) * 1000
                    PulsingIsStarted = False


            End Select
        End If
    End Sub

#End Region

End Class
