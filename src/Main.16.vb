' Fills the auto-cycle setup form from INI entries and shared fields, then shows it. If the form
' can already be selected it is only restored and brought to the front. If RegularCheck(0) returns
' true, the handler stops after setting the form's icon, title and logo. Otherwise it reads
' numbers and flag strings from the "Autocycle" section. Each position of a flag string decides
' whether one checkbox or radio button is turned on. The selected fuel-gauge index then picks the
' voltage range, the visible panel set and whether absolute state of charge stays available.
Option Explicit On
Imports System.Math
Imports System.IO.Ports
Imports Microsoft.Win32

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads settings into the setup form but never writes them back. Besides filling the form, it
    ''' changes shared fields: the pulsing flags, the *_CheckStat flags, the ASOC flags and three
    ''' intervals or counts. Those changes stay after the form closes.
    ''' </summary>
    Private Sub AutoCycleOptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoCycleOptionsToolStripMenuItem.Click

        ' CanSelect is true only while the form is visible and enabled, meaning it is already
        ' open. Restoring it here, instead of loading it again, keeps whatever the user has typed
        ' or checked but not yet saved.
        If Auto_Cycle_Setup.CanSelect Then

            Auto_Cycle_Setup.WindowState = FormWindowState.Normal
            Auto_Cycle_Setup.BringToFront()
            Exit Sub

        End If

        ' The icon and logo are set before the RegularCheck exit. So they are applied even on a
        ' pass that never fills or shows the form.
        Auto_Cycle_Setup.Icon = Me.Icon
        ' Appends only when the title does not already end with the suffix, including on a pass
        ' that then leaves at the RegularCheck test below.
        Dim InstanceSuffix As String = "    (" & RunInstance & " Instance)"
        If Not Auto_Cycle_Setup.Text.EndsWith(InstanceSuffix) Then Auto_Cycle_Setup.Text = Auto_Cycle_Setup.Text & InstanceSuffix

        Auto_Cycle_Setup.Auto_Cycle_Logo_PictureBox.Image = Main_Logo_PictureBox.Image

        ' Runs only while RelayBoardOnOff is checked. It comes ahead of the RegularCheck exit, so
        ' it also runs when the form is not shown.
        If RelayBoardOnOff.Checked Then CheckFillRelayBoardRegisters()

        ' When this returns true, nothing below runs. The form is neither filled nor shown by this
        ' handler.
        If RegularCheck(0) Then 'test if Regular or Generic is to be tested
            Exit Sub
        End If

        ' Val keeps only a leading number, so "3800mV" becomes 3800. A missing key or text that
        ' does not start with a digit becomes 0, and that 0 then appears in the matching text box.
        TotalStopChargeCheckBoxesChecked = Val(GetINIString("Autocycle", "TotalStopChargeCheckBoxesChecked"))
        TotalStopDischargeCheckBoxesChecked = Val(GetINIString("Autocycle", "TotalStopDischargeCheckBoxesChecked"))
        RelTimeBeforeCharge = Val(GetINIString("Autocycle", "RelaxTimeBeforeCharge"))
        RSOC_ASOC_Charge = Val(GetINIString("Autocycle", "ChargeStopRSOC"))
        ASOCCharge = Val(GetINIString("Autocycle", "ChargeStopASOC"))
        VoltageCharge = Val(GetINIString("Autocycle", "ChargeStopVoltage"))
        RemCapCharge = Val(GetINIString("Autocycle", "ChargeStopRemCap"))
        RelTimeBeforeDischarge = Val(GetINIString("Autocycle", "RelaxTimeBeforeDischarge"))
        RSOC_ASOC_Discharge = Val(GetINIString("Autocycle", "DischargeStopRSOC"))
        ASOCDischarge = Val(GetINIString("Autocycle", "DischargeStopASOC"))
        VoltageDischarge = Val(GetINIString("Autocycle", "DischargeStopVoltage"))
        RemCapDischarge = Val(GetINIString("Autocycle", "DischargeStopRemCap"))

        ' Any value other than exactly "Charge", including an empty one, selects discharges. Both
        ' buttons are set so that exactly one is on.
        If CycleStopCond = "Charge" Then
            Auto_Cycle_Setup.ChargesRadioButton.Checked = True
            Auto_Cycle_Setup.DischargesRadioButton.Checked = False
        Else
            Auto_Cycle_Setup.DischargesRadioButton.Checked = True
            Auto_Cycle_Setup.ChargesRadioButton.Checked = False
        End If

        Auto_Cycle_Setup.CycleCounterTextBox.Text = TotalNumCycles


        ' These labels follow the ASOC flags for now. For fuel-gauge index 2 they are overwritten
        ' further down with the relative wording.
        If AsocForCharge = True Then
            Auto_Cycle_Setup.CheckBox14_RSOC_ASOC.Text = "Absolute State Of Charge rises above"
        Else
            Auto_Cycle_Setup.CheckBox14_RSOC_ASOC.Text = "Relative State Of Charge rises above"
        End If

        If AsocForDischarge = True Then
            Auto_Cycle_Setup.CheckBox1_RSOC_ASOC.Text = "Absolute State Of Charge drops below"
        Else
            Auto_Cycle_Setup.CheckBox1_RSOC_ASOC.Text = "Relative State Of Charge drops below"
        End If

        If AsocForPulsingStart = True Then
            Auto_Cycle_Setup.RSOC_ASOCPulsingStartCheckBox.Text = "Absolute State Of Charge drops below"
        Else
            Auto_Cycle_Setup.RSOC_ASOCPulsingStartCheckBox.Text = "Relative State Of Charge drops below"
        End If

        If AsocForPulsingStop = True Then
            Auto_Cycle_Setup.RSOC_ASOCPulsingStopCheckBox.Text = "Absolute State Of Charge drops below"
        Else
            Auto_Cycle_Setup.RSOC_ASOCPulsingStopCheckBox.Text = "Relative State Of Charge drops below"
        End If


        ' Decodes the flag string one character per position. Positions 1–7 are discharge stop
        ' conditions, 8 is Any/All for discharge, 9–15 are charge stop conditions and 16 is
        ' Any/All for charge. Positions 17–21 are not read. A "1" checks a box. Any other
        ' character leaves the box as it already is, since nothing here unchecks it. An empty
        ' string is replaced by 21 zeros.
        If ConditionCheckBoxes = "" Then ConditionCheckBoxes = "000000000000000000000"
        If Strings.Left(ConditionCheckBoxes, 1) = "1" Then Auto_Cycle_Setup.CheckBox1_RSOC_ASOC.Checked = True
        If Mid(ConditionCheckBoxes, 2, 1) = "1" Then Auto_Cycle_Setup.CheckBox2_Voltage.Checked = True
        If Mid(ConditionCheckBoxes, 3, 1) = "1" Then Auto_Cycle_Setup.CheckBox3_FD.Checked = True
        If Mid(ConditionCheckBoxes, 4, 1) = "1" Then Auto_Cycle_Setup.CheckBox4_TDA.Checked = True
        If Mid(ConditionCheckBoxes, 5, 1) = "1" Then Auto_Cycle_Setup.CheckBox5_RCA.Checked = True
        ' RTA_CheckStat is raised together with the box, and the same holds for OCA_CheckStat and
        ' OTA_CheckStat below. A "0" does not reset them.
        If Mid(ConditionCheckBoxes, 6, 1) = "1" Then Auto_Cycle_Setup.CheckBox6_RTA.Checked = True : RTA_CheckStat = True
        If Mid(ConditionCheckBoxes, 7, 1) = "1" Then Auto_Cycle_Setup.CheckBox7_Rem_Cap.Checked = True
        ' Only an exact "0" selects Any. A "1", any other character, or a string shorter than 8
        ' characters selects All, because Mid then returns an empty string. For example, "1100000"
        ' (7 characters) ends up on All.
        If Mid(ConditionCheckBoxes, 8, 1) = "0" Then Auto_Cycle_Setup.AnyDischargeRadioButton.Checked = True Else Auto_Cycle_Setup.AllDischargeRadioButton.Checked = True 'Any=0, All=1
        If Mid(ConditionCheckBoxes, 9, 1) = "1" Then Auto_Cycle_Setup.CheckBox14_RSOC_ASOC.Checked = True 'RSOC
        If Mid(ConditionCheckBoxes, 10, 1) = "1" Then Auto_Cycle_Setup.CheckBox15_Voltage.Checked = True
        If Mid(ConditionCheckBoxes, 11, 1) = "1" Then Auto_Cycle_Setup.CheckBox16_FC.Checked = True
        If Mid(ConditionCheckBoxes, 12, 1) = "1" Then Auto_Cycle_Setup.CheckBox17_OCA.Checked = True : OCA_CheckStat = True
        If Mid(ConditionCheckBoxes, 13, 1) = "1" Then Auto_Cycle_Setup.CheckBox18_TCA.Checked = True
        If Mid(ConditionCheckBoxes, 14, 1) = "1" Then Auto_Cycle_Setup.CheckBox19_OTA.Checked = True : OTA_CheckStat = True
        If Mid(ConditionCheckBoxes, 15, 1) = "1" Then Auto_Cycle_Setup.CheckBox20_Rem_Cap.Checked = True
        If Mid(ConditionCheckBoxes, 16, 1) = "0" Then Auto_Cycle_Setup.AnyChargeRadioButton.Checked = True Else Auto_Cycle_Setup.AllChargeRadioButton.Checked = True 'Any=0, All=1


        ' The numbers read above are turned back into text. A value like 3.5 shows as "3.5", and a
        ' missing entry shows as "0".
        Auto_Cycle_Setup.RSOC_ASOC_DSCH_TextBox.Text = RSOC_ASOC_Discharge
        Auto_Cycle_Setup.Voltage_DSCH_TextBox.Text = VoltageDischarge
        Auto_Cycle_Setup.RemCap_DSCH_TextBox.Text = RemCapDischarge
        Auto_Cycle_Setup.RSOC_ASOC_CH_TextBox.Text = RSOC_ASOC_Charge
        Auto_Cycle_Setup.Voltage_CH_TextBox.Text = VoltageCharge
        Auto_Cycle_Setup.RemCap_CH_TextBox.Text = RemCapCharge
        Auto_Cycle_Setup.Relax_Time_Before_CH_TextBox.Text = RelTimeBeforeCharge
        Auto_Cycle_Setup.Relax_Time_Before_DSCH_TextBox.Text = RelTimeBeforeDischarge

        ' Decodes the second flag string the same way: a "1" checks a box and nothing is
        ' unchecked. Positions 1–5 are discharge stops and BATLOW, 6–10 are charge stops and
        ' BATHI, 11–14 are status flags, 15–17 are pulsing start and 18–20 are pulsing stop. An
        ' empty string is replaced by 20 zeros.
        If ConditionCheckBoxes_01 = "" Then ConditionCheckBoxes_01 = "00000000000000000000"
        If Strings.Left(ConditionCheckBoxes_01, 1) = "1" Then Auto_Cycle_Setup.Stop_DSCH_SOC_CheckBox.Checked = True
        If Mid(ConditionCheckBoxes_01, 2, 1) = "1" Then Auto_Cycle_Setup.Stop_DSCH_RemCap_CheckBox.Checked = True
        If Mid(ConditionCheckBoxes_01, 3, 1) = "1" Then Auto_Cycle_Setup.Stop_DSCH_RM_CheckBox.Checked = True
        If Mid(ConditionCheckBoxes_01, 4, 1) = "1" Then Auto_Cycle_Setup.Stop_DSCH_Voltage_CheckBox.Checked = True
        If Mid(ConditionCheckBoxes_01, 5, 1) = "1" Then Auto_Cycle_Setup.Flags_BATLOW_CheckBox.Checked = True
        If Mid(ConditionCheckBoxes_01, 6, 1) = "1" Then Auto_Cycle_Setup.Stop_CH_SOC_CheckBox.Checked = True
        If Mid(ConditionCheckBoxes_01, 7, 1) = "1" Then Auto_Cycle_Setup.Stop_CH_RemCap_CheckBox.Checked = True
        If Mid(ConditionCheckBoxes_01, 8, 1) = "1" Then Auto_Cycle_Setup.Stop_CH_RM_CheckBox.Checked = True
        If Mid(ConditionCheckBoxes_01, 9, 1) = "1" Then Auto_Cycle_Setup.Stop_CH_Voltage_CheckBox.Checked = True
        If Mid(ConditionCheckBoxes_01, 10, 1) = "1" Then Auto_Cycle_Setup.Flags_BATHI_CheckBox.Checked = True
        If Mid(ConditionCheckBoxes_01, 11, 1) = "1" Then Auto_Cycle_Setup.Flags_SOC1_CheckBox.Checked = True
        If Mid(ConditionCheckBoxes_01, 12, 1) = "1" Then Auto_Cycle_Setup.Flags_CHG_INH_CheckBox.Checked = True
        If Mid(ConditionCheckBoxes_01, 13, 1) = "1" Then Auto_Cycle_Setup.Flags_SOCF_CheckBox.Checked = True
        If Mid(ConditionCheckBoxes_01, 14, 1) = "1" Then Auto_Cycle_Setup.Flags_FC_CheckBox.Checked = True
        If Mid(ConditionCheckBoxes_01, 15, 1) = "1" Then Auto_Cycle_Setup.SOC_PulsingStartCheckBox.Checked = True
        If Mid(ConditionCheckBoxes_01, 16, 1) = "1" Then Auto_Cycle_Setup.RemCap_PulsingStartCheckBox.Checked = True
        If Mid(ConditionCheckBoxes_01, 17, 1) = "1" Then Auto_Cycle_Setup.Voltage_PulsingStartCheckBox.Checked = True
        If Mid(ConditionCheckBoxes_01, 18, 1) = "1" Then Auto_Cycle_Setup.SOC_PulsingStopCheckBox.Checked = True
        If Mid(ConditionCheckBoxes_01, 19, 1) = "1" Then Auto_Cycle_Setup.RemCap_PulsingStopCheckBox.Checked = True
        ' Strings.Right reads the final character. That is position 20 for the 20-character
        ' default. If the stored string is longer or shorter, the box follows its last character
        ' rather than position 20.
        If Strings.Right(ConditionCheckBoxes_01, 1) = "1" Then Auto_Cycle_Setup.Voltage_PulsingStopCheckBox.Checked = True

        ' These fields are not loaded from the INI in this handler. The boxes show whatever values
        ' the fields already hold.
        Auto_Cycle_Setup.Stop_DSCH_SOC_TextBox.Text = Stop_DSCH_SOC
        Auto_Cycle_Setup.Stop_DSCH_RemCap_TextBox.Text = Stop_DSCH_RemCap
        Auto_Cycle_Setup.Stop_DSCH_RM_TextBox.Text = Stop_DSCH_RM
        Auto_Cycle_Setup.Stop_DSCH_Voltage_TextBox.Text = Stop_DSCH_Voltage
        Auto_Cycle_Setup.Stop_CH_SOC_TextBox.Text = Stop_CH_SOC
        Auto_Cycle_Setup.Stop_CH_RemCap_TextBox.Text = Stop_CH_RemCap
        Auto_Cycle_Setup.Stop_CH_RM_TextBox.Text = Stop_CH_RM
        Auto_Cycle_Setup.Stop_CH_Voltage_TextBox.Text = Stop_CH_Voltage
        Auto_Cycle_Setup.SOC_PulsingStartTextBox.Text = SOC_PulsingStart
        Auto_Cycle_Setup.RemCap_PulsingStartTextBox.Text = RemCap_PulsingStart
        Auto_Cycle_Setup.Voltage_PulsingStartTextBox.Text = Voltage_PulsingStart
        Auto_Cycle_Setup.SOC_PulsingStopTextBox.Text = SOC_PulsingStop
        Auto_Cycle_Setup.RemCap_PulsingStopTextBox.Text = RemCap_PulsingStop
        Auto_Cycle_Setup.Voltage_PulsingStopTextBox.Text = Voltage_PulsingStop

        ' Only a True value acts. False leaves the checkbox as it was.
        If ExtraScanAutocycleItems = True Then
            Auto_Cycle_Setup.ExtraScanAutocycleItemsCheckBox.Checked = True
        End If

        'Autocycle Pulsing
        PulsingConditionCheckBoxes = GetINIString("Autocycle", "PulsingConditionCheckBoxes")
        TotalPulsingStartCheckBoxesChecked = Val(GetINIString("Autocycle", "TotalPulsingStartCheckBoxesChecked"))
        TotalPulsingStopCheckBoxesChecked = Val(GetINIString("Autocycle", "TotalPulsingStopCheckBoxesChecked"))
        ' Only these three exact texts raise a flag, one each. Any other text raises none. None of
        ' the three flags is cleared here, so a flag raised earlier stays raised.
        Dim CurrentPulsingState As String = GetINIString("Autocycle", "PulsingState")
        If CurrentPulsingState = "OffPulses" Then OFFAditionalPulse = True
        If CurrentPulsingState = "OnePuls" Then OneTimeTurn = True
        If CurrentPulsingState = "ONPulses" Then EnablePulsingCheckBox = True

        RSOC_ASOCStartPulsing = Val(GetINIString("Autocycle", "StartPulsingRSOC"))
        ASOCStartPulsing = Val(GetINIString("Autocycle", "StartPulsingASOC"))
        VoltageStartPulsing = Val(GetINIString("Autocycle", "StartPulsingVoltage"))
        RemCapStartPulsing = Val(GetINIString("Autocycle", "StartPulsingRemCap"))
        RSOC_ASOCStopPulsing = Val(GetINIString("Autocycle", "StopPulsingRSOC"))
        ASOCStopPulsing = Val(GetINIString("Autocycle", "StopPulsingASOC"))
        VoltageStopPulsing = Val(GetINIString("Autocycle", "StopPulsingVoltage"))
        RemCapStopPulsing = Val(GetINIString("Autocycle", "StopPulsingRemCap"))

        ' The INI holds seconds and the timer needs milliseconds. A stored "4" becomes 4000, and
        ' "2.5" becomes 2500. A zero, missing or non-numeric entry gives the 10000 ms default.
        If Val(GetINIString("Autocycle", "TimerPulsingONTime")) = 0 Then
            TimerPulsingONTime.Interval = 10000
        Else
            TimerPulsingONTime.Interval = Val(GetINIString("Autocycle", "TimerPulsingONTime")) * 1000
        End If

        ' Same conversion as the ON time, except the fallback is 5000 ms (5 seconds).
        If Val(GetINIString("Autocycle", "TimerPulsingOFFTime")) = 0 Then
            TimerPulsingOFFTime.Interval = 5000
        Else
            TimerPulsingOFFTime.Interval = Val(GetINIString("Autocycle", "TimerPulsingOFFTime")) * 1000
        End If

        ' A zero, missing or non-numeric count falls back to 3 pulses per series.
        If Val(GetINIString("Autocycle", "PulsesInSeries")) = 0 Then
            PulsesInSeries = 3
        Else
            PulsesInSeries = Val(GetINIString("Autocycle", "PulsesInSeries"))
        End If

        ' Both branches give 0 for a zero entry, so no pause between series is the default. The
        ' value is kept in milliseconds: "4" becomes 4000 and shows again as 4 further down.
        If Val(GetINIString("Autocycle", "TimeBetweenSeries")) = 0 Then
            TimeBetweenSeries = 0
        Else
            TimeBetweenSeries = Val(GetINIString("Autocycle", "TimeBetweenSeries")) * 1000
        End If

        ' Positions 1–7 hold the pulsing start settings and 9–15 the stop settings. Positions 8
        ' and 16 are not read. The default pattern has ones at 4, 7, 12 and 15. It therefore
        ' selects ANY plus Relay 3 for both start and stop whenever nothing is stored.
        If PulsingConditionCheckBoxes = "" Then PulsingConditionCheckBoxes = "0001001000010010"
        If Strings.Left(PulsingConditionCheckBoxes, 1) = "1" Then Auto_Cycle_Setup.RSOC_ASOCPulsingStartCheckBox.Checked = True 'RSOC 
        If Mid(PulsingConditionCheckBoxes, 2, 1) = "1" Then Auto_Cycle_Setup.VoltagePulsingStartCheckBox.Checked = True
        If Mid(PulsingConditionCheckBoxes, 3, 1) = "1" Then Auto_Cycle_Setup.RemCapPulsingStartCheckBox.Checked = True
        If Mid(PulsingConditionCheckBoxes, 4, 1) = "1" Then Auto_Cycle_Setup.StartPulsingANYRadioButton.Checked = True 'ANY
        If Mid(PulsingConditionCheckBoxes, 5, 1) = "1" Then Auto_Cycle_Setup.StartPulsingALLRadioButton.Checked = True 'ALL
        If Mid(PulsingConditionCheckBoxes, 6, 1) = "1" Then Auto_Cycle_Setup.StartPulsingRelay2CheckBox.Checked = True
        If Mid(PulsingConditionCheckBoxes, 7, 1) = "1" Then Auto_Cycle_Setup.StartPulsingRelay3CheckBox.Checked = True
        If Mid(PulsingConditionCheckBoxes, 9, 1) = "1" Then Auto_Cycle_Setup.RSOC_ASOCPulsingStopCheckBox.Checked = True
        If Mid(PulsingConditionCheckBoxes, 10, 1) = "1" Then Auto_Cycle_Setup.VoltagePulsingStopCheckBox.Checked = True
        If Mid(PulsingConditionCheckBoxes, 11, 1) = "1" Then Auto_Cycle_Setup.RemCapPulsingStopCheckBox.Checked = True 'Rem Cap
        If Mid(PulsingConditionCheckBoxes, 12, 1) = "1" Then Auto_Cycle_Setup.StopPulsingANYRadioButton.Checked = True
        If Mid(PulsingConditionCheckBoxes, 13, 1) = "1" Then Auto_Cycle_Setup.StopPulsingALLRadioButton.Checked = True
        If Mid(PulsingConditionCheckBoxes, 14, 1) = "1" Then Auto_Cycle_Setup.StopPulsingRelay2CheckBox.Checked = True
        If Mid(PulsingConditionCheckBoxes, 15, 1) = "1" Then Auto_Cycle_Setup.StopPulsingRelay3CheckBox.Checked = True

        Auto_Cycle_Setup.RSOC_ASOCStartPulsingTextBox.Text = RSOC_ASOCStartPulsing
        Auto_Cycle_Setup.VoltageStartPulsingTextBox.Text = VoltageStartPulsing
        Auto_Cycle_Setup.RemCapStartPulsingTextBox.Text = RemCapStartPulsing
        Auto_Cycle_Setup.RSOC_ASOCStopPulsingTextBox.Text = RSOC_ASOCStopPulsing
        Auto_Cycle_Setup.VoltageStopPulsingTextBox.Text = VoltageStopPulsing
        Auto_Cycle_Setup.RemCapStopPulsingTextBox.Text = RemCapStopPulsing

        ' Intervals go back to seconds for display. A 10000 ms interval shows as "10", and 2500 ms
        ' shows as "2.5".
        Auto_Cycle_Setup.PulsONTimeTextBox.Text = TimerPulsingONTime.Interval / 1000
        Auto_Cycle_Setup.PulsOFFTimeTextBox.Text = TimerPulsingOFFTime.Interval / 1000
        Auto_Cycle_Setup.NumPulsesInSeriesTextBox.Text = PulsesInSeries
        Auto_Cycle_Setup.SeriesOffTimeTextBox.Text = TimeBetweenSeries / 1000

        ' Each pulsing flag only checks its control. A False flag leaves the control unchanged.
        If OFFAditionalPulse = True Then Auto_Cycle_Setup.OFFAditionalPulse.Checked = True
        If OneTimeTurn = True Then Auto_Cycle_Setup.OneTimeTurn.Checked = True
        If EnablePulsingCheckBox = True Then Auto_Cycle_Setup.EnablePulsing.Checked = True

        ' This is the default voltage range in mV. Fuel-gauge indexes 1 and 2 replace it below. It
        ' must be set before the voltage tooltips are built, because they print these two values.
        Auto_Cycle_Setup.Min_V_Val = 8000
        Auto_Cycle_Setup.Max_V_Val = 17000

        ' Chr(Keys.Return) is a carriage return (code 13) that splits the tooltip into lines. All
        ' four ASOC toggle hints are set here, and index 2 blanks them again below.
        Auto_Cycle_Setup.AutoCycleSetupToolTip.SetToolTip(Auto_Cycle_Setup.CheckBox1_RSOC_ASOC, "Switch between RSOC and ASOC" & Chr(Keys.Return) & "when 'Keep Scanning' is Not Active" & Chr(Keys.Return) & "(Ctrl. + mouse click here)")

        Auto_Cycle_Setup.AutoCycleSetupToolTip.SetToolTip(Auto_Cycle_Setup.CheckBox14_RSOC_ASOC, "Switch between RSOC and ASOC" & Chr(Keys.Return) & "when 'Keep Scanning' is Not Active" & Chr(Keys.Return) & "(Ctrl. + mouse click here)")

        Auto_Cycle_Setup.AutoCycleSetupToolTip.SetToolTip(Auto_Cycle_Setup.RSOC_ASOCPulsingStartCheckBox, "Switch between RSOC and ASOC" & Chr(Keys.Return) & "when 'Keep Scanning' is Not Active" & Chr(Keys.Return) & "(Ctrl. + mouse click here)")

        Auto_Cycle_Setup.AutoCycleSetupToolTip.SetToolTip(Auto_Cycle_Setup.RSOC_ASOCPulsingStopCheckBox, "Switch between RSOC and ASOC" & Chr(Keys.Return) & "when 'Keep Scanning' is Not Active" & Chr(Keys.Return) & "(Ctrl. + mouse click here)")

        ' Index 1 shows the Bq27742G1 panels and hides the Bq40z50_etc ones. Any other index shows
        ' the Bq40z50_etc panels, including 0, 2 and -1 when nothing is selected.
        If FuelGauge_ComboBox.SelectedIndex = 1 Then
            Auto_Cycle_Setup.Min_V_Val = 2000
            Auto_Cycle_Setup.Max_V_Val = 5000
            Auto_Cycle_Setup.Bq40z50_etc_Stop_DSCH_Panel.Visible = False
            Auto_Cycle_Setup.Bq40z50_etc_Stop_CH_Panel.Visible = False
            Auto_Cycle_Setup.Bq40z50_etc_PulsingStartPanel.Visible = False
            Auto_Cycle_Setup.Bq40z50_etc_PulsingStopPanel.Visible = False
            Auto_Cycle_Setup.Bq27742G1_Stop_DSCH_Panel.Visible = True
            Auto_Cycle_Setup.Bq27742G1_Stop_CH_Panel.Visible = True
            Auto_Cycle_Setup.Bq27742G1_PulsingStartPanel.Visible = True
            Auto_Cycle_Setup.Bq27742G1_PulsingStopPanel.Visible = True
        Else
            ' Index 2 also forces relative state of charge. It overwrites the four labels set
            ' earlier from the ASOC flags and sets those shared flags to False, which lasts beyond
            ' this form. It also empties the Ctrl+click tooltips so the toggle hint disappears.
            If FuelGauge_ComboBox.SelectedIndex = 2 Then
                Auto_Cycle_Setup.Min_V_Val = 2000
                Auto_Cycle_Setup.Max_V_Val = 5000
                Auto_Cycle_Setup.CheckBox1_RSOC_ASOC.Text = "Relative State Of Charge drops below"
                AsocForDischarge = False

                Auto_Cycle_Setup.AutoCycleSetupToolTip.SetToolTip(Auto_Cycle_Setup.CheckBox1_RSOC_ASOC, "")

                Auto_Cycle_Setup.CheckBox14_RSOC_ASOC.Text = "Relative State Of Charge rises above"
                AsocForCharge = False

                Auto_Cycle_Setup.AutoCycleSetupToolTip.SetToolTip(Auto_Cycle_Setup.CheckBox14_RSOC_ASOC, "")

                Auto_Cycle_Setup.RSOC_ASOCPulsingStartCheckBox.Text = "Relative State Of Charge drops below"
                AsocForPulsingStart = False

                Auto_Cycle_Setup.AutoCycleSetupToolTip.SetToolTip(Auto_Cycle_Setup.RSOC_ASOCPulsingStartCheckBox, "")

                Auto_Cycle_Setup.RSOC_ASOCPulsingStopCheckBox.Text = "Relative State Of Charge drops below"
                AsocForPulsingStop = False

                Auto_Cycle_Setup.AutoCycleSetupToolTip.SetToolTip(Auto_Cycle_Setup.RSOC_ASOCPulsingStopCheckBox, "")
            End If
            Auto_Cycle_Setup.Bq27742G1_Stop_DSCH_Panel.Visible = False
            Auto_Cycle_Setup.Bq27742G1_Stop_CH_Panel.Visible = False
            Auto_Cycle_Setup.Bq27742G1_PulsingStartPanel.Visible = False
            Auto_Cycle_Setup.Bq27742G1_PulsingStopPanel.Visible = False
            Auto_Cycle_Setup.Bq40z50_etc_Stop_DSCH_Panel.Visible = True
            Auto_Cycle_Setup.Bq40z50_etc_Stop_CH_Panel.Visible = True
            Auto_Cycle_Setup.Bq40z50_etc_PulsingStartPanel.Visible = True
            Auto_Cycle_Setup.Bq40z50_etc_PulsingStopPanel.Visible = True
        End If

        ' These controls are made visible for every fuel-gauge index, whatever an earlier pass may
        ' have hidden.
        Auto_Cycle_Setup.CheckBox3_FD.Visible = True 'FD
        Auto_Cycle_Setup.CheckBox4_TDA.Visible = True
        Auto_Cycle_Setup.CheckBox5_RCA.Visible = True
        Auto_Cycle_Setup.CheckBox6_RTA.Visible = True
        Auto_Cycle_Setup.CheckBox7_Rem_Cap.Visible = True : Auto_Cycle_Setup.RemCap_DSCH_TextBox.Visible = True : Auto_Cycle_Setup.Label25.Visible = True
        Auto_Cycle_Setup.RemCapPulsingStartCheckBox.Visible = True : Auto_Cycle_Setup.RemCapStartPulsingTextBox.Visible = True : Auto_Cycle_Setup.StartStopLabel3.Visible = True
        Auto_Cycle_Setup.CheckBox16_FC.Visible = True 'FC
        Auto_Cycle_Setup.CheckBox17_OCA.Visible = True 'OCA
        Auto_Cycle_Setup.CheckBox18_TCA.Visible = True 'TCA
        Auto_Cycle_Setup.CheckBox19_OTA.Visible = True  'OTA
        Auto_Cycle_Setup.CheckBox20_Rem_Cap.Visible = True : Auto_Cycle_Setup.RemCap_CH_TextBox.Visible = True : Auto_Cycle_Setup.Label26.Visible = True
        Auto_Cycle_Setup.RemCapPulsingStopCheckBox.Visible = True : Auto_Cycle_Setup.RemCapStopPulsingTextBox.Visible = True : Auto_Cycle_Setup.StartStopLabel8.Visible = True

        ' The tooltips are built after the range is chosen, so they show the final bounds. For
        ' index 1 or 2 they read "Value from 2000mV to 5000 mV.", otherwise 8000 to 17000.
        Auto_Cycle_Setup.AutoCycleSetupToolTip.SetToolTip(Auto_Cycle_Setup.Voltage_DSCH_TextBox, "Value from " & Auto_Cycle_Setup.Min_V_Val & "mV to " & Auto_Cycle_Setup.Max_V_Val & " mV.")
        Auto_Cycle_Setup.AutoCycleSetupToolTip.SetToolTip(Auto_Cycle_Setup.Voltage_CH_TextBox, "Value from " & Auto_Cycle_Setup.Min_V_Val & "mV to " & Auto_Cycle_Setup.Max_V_Val & " mV.")
        Auto_Cycle_Setup.AutoCycleSetupToolTip.SetToolTip(Auto_Cycle_Setup.VoltageStartPulsingTextBox, "Value from " & Auto_Cycle_Setup.Min_V_Val & "mV to " & Auto_Cycle_Setup.Max_V_Val & " mV.")
        Auto_Cycle_Setup.AutoCycleSetupToolTip.SetToolTip(Auto_Cycle_Setup.VoltageStopPulsingTextBox, "Value from " & Auto_Cycle_Setup.Min_V_Val & "mV to " & Auto_Cycle_Setup.Max_V_Val & " mV.")
        Auto_Cycle_Setup.AutoCycleSetupToolTip.SetToolTip(Auto_Cycle_Setup.Voltage_PulsingStartTextBox, "Value from " & Auto_Cycle_Setup.Min_V_Val & "mV to " & Auto_Cycle_Setup.Max_V_Val & " mV.")
        Auto_Cycle_Setup.AutoCycleSetupToolTip.SetToolTip(Auto_Cycle_Setup.Voltage_PulsingStopTextBox, "Value from " & Auto_Cycle_Setup.Min_V_Val & "mV to " & Auto_Cycle_Setup.Max_V_Val & " mV.")
        ' Only flags that are True check a radio button. False flags leave the buttons as they
        ' are.
        If Start_Discharge_0_1 = True Then Auto_Cycle_Setup.Start_Discharge_0_1_RadioButton.Checked = True
        If Start_Discharge_0_2 = True Then Auto_Cycle_Setup.Start_Discharge_0_2_RadioButton.Checked = True
        If Start_Discharge_1_2 = True Then Auto_Cycle_Setup.Start_Discharge_1_2_RadioButton.Checked = True
        If Stop_Discharge_0 = True Then Auto_Cycle_Setup.Stop_Discharge_0_RadioButton.Checked = True
        If Stop_Discharge_1 = True Then Auto_Cycle_Setup.Stop_Discharge_1_RadioButton.Checked = True
        If Stop_Discharge_2 = True Then Auto_Cycle_Setup.Stop_Discharge_2_RadioButton.Checked = True

        ' When the main form's Label116 reads "cWh", all four capacity unit labels show mWh. Any
        ' other text gives mAh.
        If Label116.Text = "cWh" Then
            Auto_Cycle_Setup.Label25.Text = "mWh" : Auto_Cycle_Setup.Label26.Text = "mWh" : Auto_Cycle_Setup.StartStopLabel3.Text = "mWh" : Auto_Cycle_Setup.StartStopLabel8.Text = "mWh"
        Else
            Auto_Cycle_Setup.Label25.Text = "mAh" : Auto_Cycle_Setup.Label26.Text = "mAh" : Auto_Cycle_Setup.StartStopLabel3.Text = "mAh" : Auto_Cycle_Setup.StartStopLabel8.Text = "mAh"
        End If

        ' The form is shown last, once every control has been filled. Show is modeless, so the
        ' handler returns right away.
        Auto_Cycle_Setup.Show()

    End Sub

End Class
