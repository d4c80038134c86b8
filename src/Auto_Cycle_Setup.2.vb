' Checks the auto-cycle setup form's entries and, when they all pass, copies them into shared
' state on Main and saves them to the INI file's Autocycle section. Validation runs first, one
' check at a time, and the first failing field shows a warning, sets WrongValues and ends the call
' before anything on Main or in the file changes. After that, checkbox and radio states are packed
' into the '0'/'1' character strings ConditionCheckBoxes, ConditionCheckBoxes_01 and
' PulsingConditionCheckBoxes, and the numeric limit for each checked box is stored beside them.
' The fuel gauge selected on Main decides the voltage range and which string receives the
' gauge-specific flags. Pulse timers, the cycle total and the status label are updated last, from
' the same text fields.
Partial Public Class Auto_Cycle_Setup
    Inherits Form

    ''' <summary>
    ''' Reads this form's controls together with Main.FuelGauge_ComboBox and Main.NumCycles, and
    ''' writes many Main fields plus INI entries through Main.WriteINI. The sub returns nothing, so
    ''' a caller learns whether the entries were rejected only by reading WrongValues afterwards.
    ''' </summary>
    Sub CheckValuesSaveFormChanges()

        ' Cleared first so that a True left by an earlier failed call does not survive a call in
        ' which every check passes. Each failing check below sets it to True again before it
        ' exits.
        WrongValues = False

        ' Sets the voltage limits in mV that every voltage check and the guarded voltage INI
        ' writes use. Index 0 to 2, and also -1 when no gauge is selected, allow 2000 to 18000.
        ' Index 3 or above allows 2000 to 5000. For example, 12000 mV passes with index 1 but
        ' fails with index 4.
        If Main.FuelGauge_ComboBox.SelectedIndex <= 2 Then
            Min_V_Val = 2000
            Max_V_Val = 18000
        ElseIf Main.FuelGauge_ComboBox.SelectedIndex >= 3 Then
            Min_V_Val = 2000
            Max_V_Val = 5000
        End If

        ' Each of these checks applies only while its box is ticked. Val reads the leading number
        ' of the text and gives 0 for an empty string, so the separate test for "" is what rejects
        ' an empty field that would otherwise pass as 0. VB's And and Or evaluate every operand
        ' rather than stopping early.
        If CheckBox1_RSOC_ASOC.Checked = True And (Val(RSOC_ASOC_DSCH_TextBox.Text) < 0 Or Val(RSOC_ASOC_DSCH_TextBox.Text) > 100 Or RSOC_ASOC_DSCH_TextBox.Text = "") Then
            ' Chr(13) breaks the message into lines. Every warning in this method shares the same
            ' title and exclamation icon.
            MsgBox("Out of range RSOC value in" & Chr(13) & "'Conditions to Start Charging (Stop Discharging)' tab!" & Chr(13) & "The value range is from 0% to 100%!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            ' Exit Sub stops at the first failure. Only one warning shows per call, and later
            ' fields are not examined until this one is corrected and the method runs again.
            Exit Sub
        End If

        ' Voltage checks use the gauge-dependent Min_V_Val and Max_V_Val, and the message prints
        ' those same bounds. With index 4 selected, "6000" fails because 6000 is above 5000, and
        ' the warning reads 2000mV to 5000 mV.
        If CheckBox2_Voltage.Checked = True And (Val(Voltage_DSCH_TextBox.Text) < Min_V_Val Or Val(Voltage_DSCH_TextBox.Text) > Max_V_Val Or Voltage_DSCH_TextBox.Text = "") Then
            MsgBox("Out of range Voltage value in" & Chr(13) & "'Conditions to Start Charging (Stop Discharging)' tab!" & Chr(13) & "The value range is from " & Min_V_Val & "mV to " & Max_V_Val & " mV!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        ' The capacity limit on the charging-start tab is 0 to 7200 mAh. The stop panels further
        ' down allow up to 10000 mAh.
        If CheckBox7_Rem_Cap.Checked = True And (Val(RemCap_DSCH_TextBox.Text) < 0 Or Val(RemCap_DSCH_TextBox.Text) > 7200 Or RemCap_DSCH_TextBox.Text = "") Then
            MsgBox("Out of range Remaning Capacity value in" & Chr(13) & "'Conditions to Start Charging (Stop Discharging)' tab!" & Chr(13) & "The value range is from 0 mAh to 7200 mAh!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        ' Relaxation time is checked whether or not any box is ticked. It has no test for an empty
        ' field, so empty text passes as 0. The accepted range is 0 to 14400, and the value is
        ' later rounded to a whole number by CLng before it is stored on Main.
        If Val(Relax_Time_Before_CH_TextBox.Text) < 0 Or Val(Relax_Time_Before_CH_TextBox.Text) > 14400 Then
            MsgBox("Out of range Relaxation time in" & Chr(13) & "'Conditions to Start Charging (Stop Discharging)' tab!" & Chr(13) & "The value range is from 0 to 14400 minutes!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        ' The discharging-start tab repeats the three checks above with its own boxes and fields
        ' and the same ranges: 0 to 100% for RSOC, the gauge voltage range, and 0 to 7200 mAh for
        ' capacity.
        If CheckBox14_RSOC_ASOC.Checked = True And (Val(RSOC_ASOC_CH_TextBox.Text) < 0 Or Val(RSOC_ASOC_CH_TextBox.Text) > 100 Or RSOC_ASOC_CH_TextBox.Text = "") Then
            MsgBox("Out of range RSOC value in" & Chr(13) & "'Conditions to Start Discharging (Stop Charging)' tab!" & Chr(13) & "The value range is from 0% to 100%!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        If CheckBox15_Voltage.Checked = True And (Val(Voltage_CH_TextBox.Text) < Min_V_Val Or Val(Voltage_CH_TextBox.Text) > Max_V_Val Or Voltage_CH_TextBox.Text = "") Then
            MsgBox("Out of range Voltage value in" & Chr(13) & "'Conditions to Start Discharging (Stop Charging)' tab!" & Chr(13) & "The value range is from " & Min_V_Val & "mV to " & Max_V_Val & " mV!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        If CheckBox20_Rem_Cap.Checked = True And (Val(RemCap_CH_TextBox.Text) < 0 Or Val(RemCap_CH_TextBox.Text) > 7200 Or RemCap_CH_TextBox.Text = "") Then
            MsgBox("Out of range Remaning Capacity value in" & Chr(13) & "'Conditions to Start Discharging (Stop Charging)' tab!" & Chr(13) & "The value range is from 0 mAh to 7200 mAh!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        ' This is the discharge-side counterpart of the relaxation check above. It always applies,
        ' uses the same 0 to 14400 range, and likewise lets empty text through as 0.
        If Val(Relax_Time_Before_DSCH_TextBox.Text) < 0 Or Val(Relax_Time_Before_DSCH_TextBox.Text) > 14400 Then
            MsgBox("Out of range Relaxation time in" & Chr(13) & "'Conditions to Start Discharging (Stop Charging)' tab!" & Chr(13) & "The value range is from 0 to 14400 minutes!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        ' The pulsing start and stop tabs mirror the charge tabs, except for remaining capacity,
        ' whose lower bound is 200 mAh instead of 0.
        If RSOC_ASOCPulsingStartCheckBox.Checked = True And (Val(RSOC_ASOCStartPulsingTextBox.Text) < 0 Or Val(RSOC_ASOCStartPulsingTextBox.Text) > 100 Or RSOC_ASOCStartPulsingTextBox.Text = "") Then
            MsgBox("Out of range RSOC value in" & Chr(13) & "'Conditions to Start Pulsing' tab!" & Chr(13) & "The value range is from 0% to 100%!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        If VoltagePulsingStartCheckBox.Checked = True And (Val(VoltageStartPulsingTextBox.Text) < Min_V_Val Or Val(VoltageStartPulsingTextBox.Text) > Max_V_Val Or VoltageStartPulsingTextBox.Text = "") Then
            MsgBox("Out of range Voltage value in" & Chr(13) & "'Conditions to Start Pulsing' tab!" & Chr(13) & "The value range is from " & Min_V_Val & "mV to " & Max_V_Val & " mV!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        ' Here the minimum is 200 rather than 0. A value of "150" is rejected even though the
        ' other capacity fields would accept it.
        If RemCapPulsingStartCheckBox.Checked = True And (Val(RemCapStartPulsingTextBox.Text) < 200 Or Val(RemCapStartPulsingTextBox.Text) > 7200 Or RemCapStartPulsingTextBox.Text = "") Then
            MsgBox("Out of range Rem. Cap. value in" & Chr(13) & "'Conditions to Start Pulsing' tab!" & Chr(13) & "The value range is from 200 mAh to 7200 mAh!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        If RSOC_ASOCPulsingStopCheckBox.Checked = True And (Val(RSOC_ASOCStopPulsingTextBox.Text) < 0 Or Val(RSOC_ASOCStopPulsingTextBox.Text) > 100 Or RSOC_ASOCStopPulsingTextBox.Text = "") Then
            MsgBox("Out of range RSOC value in" & Chr(13) & "'Conditions to Stop Pulsing' tab!" & Chr(13) & "The value range is from 0% to 100%!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        If VoltagePulsingStopCheckBox.Checked = True And (Val(VoltageStopPulsingTextBox.Text) < Min_V_Val Or Val(VoltageStopPulsingTextBox.Text) > Max_V_Val Or VoltageStopPulsingTextBox.Text = "") Then
            MsgBox("Out of range Voltage value in" & Chr(13) & "'Conditions to Stop Pulsing' tab!" & Chr(13) & "The value range is from " & Min_V_Val & "mV to " & Max_V_Val & " mV!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        ' Stop-pulsing capacity uses the same 200 to 7200 mAh window as start-pulsing capacity.
        If RemCapPulsingStopCheckBox.Checked = True And (Val(RemCapStopPulsingTextBox.Text) < 200 Or Val(RemCapStopPulsingTextBox.Text) > 7200 Or RemCapStopPulsingTextBox.Text = "") Then
            MsgBox("Out of range Rem. Cap. value in" & Chr(13) & "'Conditions to Stop Pulsing' tab!" & Chr(13) & "The value range is from 200 mAh to 7200 mAh!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        ' Pulse ON and OFF times are always checked. An empty box reads as 0 and fails the minimum
        ' of 1. Accepted seconds later become timer intervals in milliseconds, so 1 to 1800 s
        ' gives 1000 to 1800000 ms.
        If Val(PulsONTimeTextBox.Text) < 1 Or Val(PulsONTimeTextBox.Text) > 1800 Then
            MsgBox("Out of range ON time in" & Chr(13) & "'Pulses intervals set' tab!" & Chr(13) & "The value range is from 1 to 1800 seconds!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        If Val(PulsOFFTimeTextBox.Text) < 1 Or Val(PulsOFFTimeTextBox.Text) > 1800 Then
            MsgBox("Out of range OFF time in" & Chr(13) & "'Pulses intervals set' tab!" & Chr(13) & "The value range is from 1 to 1800 seconds!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        ' The pause between series may be 0. An empty field therefore passes here as 0 and later
        ' gives a TimeBetweenSeries of 0.
        If Val(SeriesOffTimeTextBox.Text) < 0 Or Val(SeriesOffTimeTextBox.Text) > 1800 Then
            MsgBox("Out of range time between series in" & Chr(13) & "'Pulses intervals set' tab!" & Chr(13) & "The value range is from 0 to 1800 seconds!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        ' Pulses per series must be 1 to 30. Val keeps fractions, so text such as "2.5" also
        ' passes this check.
        If Val(NumPulsesInSeriesTextBox.Text) < 1 Or Val(NumPulsesInSeriesTextBox.Text) > 30 Then
            MsgBox("Out of range number of pulses per series in" & Chr(13) & "'Conditions to Start Pulsing' tab!" & Chr(13) & "The value range is from 1 to 30!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        ' The cycle count is always required to be 1 to 1000. It becomes Main.TotalNumCycles at
        ' the end of this method.
        If Val(CycleCounterTextBox.Text) < 1 Or Val(CycleCounterTextBox.Text) > 1000 Then
            MsgBox("Out of range number of Charge/Discharg cycles!" & Chr(13) & "The value range is from 1 to 1000!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        ' The checks from here through the pulsing-stop group cover the controls whose flags go
        ' into ConditionCheckBoxes_01 for the gauge at index 1. They still run for every gauge
        ' whenever their box is ticked. SOC must be 0 to 100%, capacity and RM 0 to 10000 mAh, and
        ' voltage must fall in the gauge range.
        If Stop_DSCH_SOC_CheckBox.Checked = True And (Val(Stop_DSCH_SOC_TextBox.Text) < 0 Or Val(Stop_DSCH_SOC_TextBox.Text) > 100 Or Stop_DSCH_SOC_TextBox.Text = "") Then
            MsgBox("Out of range SOC value in" & Chr(13) & "'Conditions to Stop Discharging' panel!" & Chr(13) & "The value range is from 0% to 100%!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        If Stop_DSCH_RemCap_CheckBox.Checked = True And (Val(Stop_DSCH_RemCap_TextBox.Text) < 0 Or Val(Stop_DSCH_RemCap_TextBox.Text) > 10000 Or Stop_DSCH_RemCap_TextBox.Text = "") Then
            MsgBox("Out of range RemCap value in" & Chr(13) & "'Conditions to Stop Discharging' panel!" & Chr(13) & "The value range is from 0mAh to 10000mAh!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        If Stop_DSCH_RM_CheckBox.Checked = True And (Val(Stop_DSCH_RM_TextBox.Text) < 0 Or Val(Stop_DSCH_RM_TextBox.Text) > 10000 Or Stop_DSCH_RM_TextBox.Text = "") Then
            MsgBox("Out of range Filtered RM value in" & Chr(13) & "'Conditions to Stop Discharging' panel!" & Chr(13) & "The value range is from 0mAh to 10000mAh!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        If Stop_DSCH_Voltage_CheckBox.Checked = True And (Val(Stop_DSCH_Voltage_TextBox.Text) < Min_V_Val Or Val(Stop_DSCH_Voltage_TextBox.Text) > Max_V_Val Or Stop_DSCH_Voltage_TextBox.Text = "") Then
            MsgBox("Out of range Voltage value in" & Chr(13) & "'Conditions to Stop Discharging' panel!" & Chr(13) & "The value range is from " & Min_V_Val & "mV to " & Max_V_Val & " mV!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        ' The charge-stop panel uses exactly the same limits as the discharge-stop panel above,
        ' checked box by box.
        If Stop_CH_SOC_CheckBox.Checked = True And (Val(Stop_CH_SOC_TextBox.Text) < 0 Or Val(Stop_CH_SOC_TextBox.Text) > 100 Or Stop_CH_SOC_TextBox.Text = "") Then
            MsgBox("Out of range SOC value in" & Chr(13) & "'Conditions to Stop Charging' panel!" & Chr(13) & "The value range is from 0% to 100%!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        If Stop_CH_RemCap_CheckBox.Checked = True And (Val(Stop_CH_RemCap_TextBox.Text) < 0 Or Val(Stop_CH_RemCap_TextBox.Text) > 10000 Or Stop_CH_RemCap_TextBox.Text = "") Then
            MsgBox("Out of range RemCap value in" & Chr(13) & "'Conditions to Stop Charging' panel!" & Chr(13) & "The value range is from 0mAh to 10000mAh!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        If Stop_CH_RM_CheckBox.Checked = True And (Val(Stop_CH_RM_TextBox.Text) < 0 Or Val(Stop_CH_RM_TextBox.Text) > 10000 Or Stop_CH_RM_TextBox.Text = "") Then
            MsgBox("Out of range Filtered RM value in" & Chr(13) & "'Conditions to Stop Charging' panel!" & Chr(13) & "The value range is from 0mAh to 10000mAh!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        If Stop_CH_Voltage_CheckBox.Checked = True And (Val(Stop_CH_Voltage_TextBox.Text) < Min_V_Val Or Val(Stop_CH_Voltage_TextBox.Text) > Max_V_Val Or Stop_CH_Voltage_TextBox.Text = "") Then
            MsgBox("Out of range Voltage value in" & Chr(13) & "'Conditions to Stop Charging' panel!" & Chr(13) & "The value range is from " & Min_V_Val & "mV to " & Max_V_Val & " mV!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        ' The pulsing-start and pulsing-stop fields for the index-1 gauge reuse the panel ranges:
        ' 0 to 100% SOC, the gauge voltage range, and 0 to 10000 mAh capacity, with no 200 mAh
        ' floor.
        If SOC_PulsingStartCheckBox.Checked = True And (Val(SOC_PulsingStartTextBox.Text) < 0 Or Val(SOC_PulsingStartTextBox.Text) > 100 Or SOC_PulsingStartTextBox.Text = "") Then
            MsgBox("Out of range SOC value in" & Chr(13) & "'Conditions to Start Pulsing' tab!" & Chr(13) & "The value range is from 0% to 100%!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        If Voltage_PulsingStartCheckBox.Checked = True And (Val(Voltage_PulsingStartTextBox.Text) < Min_V_Val Or Val(Voltage_PulsingStartTextBox.Text) > Max_V_Val Or Voltage_PulsingStartTextBox.Text = "") Then
            MsgBox("Out of range Voltage value in" & Chr(13) & "'Conditions to Start Pulsing' tab!" & Chr(13) & "The value range is from " & Min_V_Val & "mV to " & Max_V_Val & " mV!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        If RemCap_PulsingStartCheckBox.Checked = True And (Val(RemCap_PulsingStartTextBox.Text) < 0 Or Val(RemCap_PulsingStartTextBox.Text) > 10000 Or RemCap_PulsingStartTextBox.Text = "") Then
            MsgBox("Out of range RemCap value in" & Chr(13) & "'Conditions to Start Pulsing' tab!" & Chr(13) & "The value range is from 0mAh to 10000mAh!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        If SOC_PulsingStopCheckBox.Checked = True And (Val(SOC_PulsingStopTextBox.Text) < 0 Or Val(SOC_PulsingStopTextBox.Text) > 100 Or SOC_PulsingStopTextBox.Text = "") Then
            MsgBox("Out of range SOC value in" & Chr(13) & "'Conditions to Stop Pulsing' tab!" & Chr(13) & "The value range is from 0% to 100%!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        If Voltage_PulsingStopCheckBox.Checked = True And (Val(Voltage_PulsingStopTextBox.Text) < Min_V_Val Or Val(Voltage_PulsingStopTextBox.Text) > Max_V_Val Or Voltage_PulsingStopTextBox.Text = "") Then
            MsgBox("Out of range Voltage value in" & Chr(13) & "'Conditions to Stop Pulsing' tab!" & Chr(13) & "The value range is from " & Min_V_Val & "mV to " & Max_V_Val & " mV!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        If RemCap_PulsingStopCheckBox.Checked = True And (Val(RemCap_PulsingStopTextBox.Text) < 0 Or Val(RemCap_PulsingStopTextBox.Text) > 10000 Or RemCap_PulsingStopTextBox.Text = "") Then
            MsgBox("Out of range RemCap value in" & Chr(13) & "'Conditions to Stop Pulsing' tab!" & Chr(13) & "The value range is from 0mAh to 10000mAh!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If


        ' This last gate applies while Main.AutoCycleCheckTimer runs: the new total may not fall
        ' below the cycles already counted in Main.NumCycles. With NumCycles = 5, entering 3 is
        ' refused and 5 or more is accepted. When the timer is stopped, any value from 1 to 1000
        ' passes.
        If Main.AutoCycleCheckTimer.Enabled = True And Val(CycleCounterTextBox.Text) < Main.NumCycles Then

            MsgBox("The cycle counter currently is " & Main.NumCycles & Chr(13) & Chr(13) & "You can't enter a smaller number for cycles than the current one while AutoCycle is running!", MsgBoxStyle.Exclamation, "Warning !")
            WrongValues = True
            Exit Sub
        End If

        ' CycleNote collects the pulsing mode name for the INI. It stays empty when none of the
        ' three pulsing options is checked.
        Dim CycleNote As String = ""
        Dim CycleStopCondTmp As String

        ' These counters restart from zero on every save. The pulsing start and stop counts are
        ' raised below once for each checked RSOC/ASOC or voltage pulsing box, so each ends at 0,
        ' 1 or 2. The two stop counts are not raised anywhere in this method.
        Main.TotalStopDischargeCheckBoxesChecked = 0
        Main.TotalStopChargeCheckBoxesChecked = 0
        Main.TotalPulsingStartCheckBoxesChecked = 0
        Main.TotalPulsingStopCheckBoxesChecked = 0


        ' Flag strings are edited one character at a time. For 1-based position n of a
        ' 20-character string, Left(s, n-1) + c + Right(s, 20-n) swaps in c. For example, with
        ' twenty "0"s, setting position 2 gives "01" followed by eighteen "0"s. The string must
        ' already be exactly 20 characters long, or every later position shifts. A threshold is
        ' stored only when its box is checked; otherwise Main keeps the old number.
        If CheckBox1_RSOC_ASOC.Checked = True Then '1st bit
            Main.ConditionCheckBoxes = "1" + Strings.Right(Main.ConditionCheckBoxes, 19)
            Main.RSOC_ASOC_Discharge = Val(RSOC_ASOC_DSCH_TextBox.Text)

        Else
            Main.ConditionCheckBoxes = "0" + Strings.Right(Main.ConditionCheckBoxes, 19)
        End If

        If CheckBox2_Voltage.Checked = True Then '2nd bit is Voltage Discharge
            Main.ConditionCheckBoxes = Strings.Left(Main.ConditionCheckBoxes, 1) + "1" + Strings.Right(Main.ConditionCheckBoxes, 18)
            Main.VoltageDischarge = Val(Voltage_DSCH_TextBox.Text)

        Else
            Main.ConditionCheckBoxes = Strings.Left(Main.ConditionCheckBoxes, 1) + "0" + Strings.Right(Main.ConditionCheckBoxes, 18)

        End If

        ' Position 9 is the charge-tab counterpart of position 1 (RSOC/ASOC), and position 10 is
        ' the counterpart of position 2 (voltage). Eleven characters follow position 9 and ten
        ' follow position 10.
        If CheckBox14_RSOC_ASOC.Checked = True Then '9th bit is RSOC/ASOC.Checked 
            Main.ConditionCheckBoxes = Strings.Left(Main.ConditionCheckBoxes, 8) + "1" + Strings.Right(Main.ConditionCheckBoxes, 11)
            Main.RSOC_ASOC_Charge = Val(RSOC_ASOC_CH_TextBox.Text)

        Else
            Main.ConditionCheckBoxes = Strings.Left(Main.ConditionCheckBoxes, 8) + "0" + Strings.Right(Main.ConditionCheckBoxes, 11)
        End If

        If CheckBox15_Voltage.Checked = True Then '10th bit is Voltage.Checked 
            Main.ConditionCheckBoxes = Strings.Left(Main.ConditionCheckBoxes, 9) + "1" + Strings.Right(Main.ConditionCheckBoxes, 10)
            Main.VoltageCharge = Val(Voltage_CH_TextBox.Text)

        Else
            Main.ConditionCheckBoxes = Strings.Left(Main.ConditionCheckBoxes, 9) + "0" + Strings.Right(Main.ConditionCheckBoxes, 10)
        End If

        ' Polarity is inverted for this radio button. Position 8 is "0" when
        ' AnyDischargeRadioButton is checked and "1" otherwise, so "1" there marks the other
        ' option of the pair rather than a ticked box.
        If AnyDischargeRadioButton.Checked = True Then '8th bit is AnyDischarge
            Main.ConditionCheckBoxes = Strings.Left(Main.ConditionCheckBoxes, 7) + "0" + Strings.Right(Main.ConditionCheckBoxes, 12)

        Else
            Main.ConditionCheckBoxes = Strings.Left(Main.ConditionCheckBoxes, 7) + "1" + Strings.Right(Main.ConditionCheckBoxes, 12)
        End If

        ' The same inverted rule sets position 16 from AnyChargeRadioButton. Positions 17 to 20
        ' are never set in this method and are carried over unchanged by Right(..., 4).
        If AnyChargeRadioButton.Checked = True Then '16th bit is AnyCharge
            Main.ConditionCheckBoxes = Strings.Left(Main.ConditionCheckBoxes, 15) + "0" + Strings.Right(Main.ConditionCheckBoxes, 4)

        Else

            Main.ConditionCheckBoxes = Strings.Left(Main.ConditionCheckBoxes, 15) + "1" + Strings.Right(Main.ConditionCheckBoxes, 4)
        End If

        ' Select Case True takes the first case whose condition holds. Every index but 1 uses
        ' ConditionCheckBoxes, and so does -1 when nothing is selected. Index 1 (Bq27742-G1) uses
        ' ConditionCheckBoxes_01. Positions 3 to 7 and 11 to 15 of ConditionCheckBoxes, and all of
        ' ConditionCheckBoxes_01, keep their earlier values when their branch is not taken.
        Select Case True
            Case Main.FuelGauge_ComboBox.SelectedIndex <> 1
                ' Positions 3 to 6 hold flag-only boxes with no text threshold. Position 7
                ' additionally stores the discharge capacity limit.
                If CheckBox3_FD.Checked = True Then '3rd bit is FD
                    Main.ConditionCheckBoxes = Strings.Left(Main.ConditionCheckBoxes, 2) + "1" + Strings.Right(Main.ConditionCheckBoxes, 17)
                Else
                    Main.ConditionCheckBoxes = Strings.Left(Main.ConditionCheckBoxes, 2) + "0" + Strings.Right(Main.ConditionCheckBoxes, 17)
                End If

                If CheckBox4_TDA.Checked = True Then '4th bit is TDA
                    Main.ConditionCheckBoxes = Strings.Left(Main.ConditionCheckBoxes, 3) + "1" + Strings.Right(Main.ConditionCheckBoxes, 16)
                Else

                    Main.ConditionCheckBoxes = Strings.Left(Main.ConditionCheckBoxes, 3) + "0" + Strings.Right(Main.ConditionCheckBoxes, 16)
                End If

                If CheckBox5_RCA.Checked = True Then '5th bit is RCA
                    Main.ConditionCheckBoxes = Strings.Left(Main.ConditionCheckBoxes, 4) + "1" + Strings.Right(Main.ConditionCheckBoxes, 15)
                Else
                    Main.ConditionCheckBoxes = Strings.Left(Main.ConditionCheckBoxes, 4) + "0" + Strings.Right(Main.ConditionCheckBoxes, 15)
                End If

                If CheckBox6_RTA.Checked = True Then '6th bit is RTA
                    Main.ConditionCheckBoxes = Strings.Left(Main.ConditionCheckBoxes, 5) + "1" + Strings.Right(Main.ConditionCheckBoxes, 14)
                Else

                    Main.ConditionCheckBoxes = Strings.Left(Main.ConditionCheckBoxes, 5) + "0" + Strings.Right(Main.ConditionCheckBoxes, 14)
                End If

                If CheckBox7_Rem_Cap.Checked = True Then '7th bit is RemCap
                    Main.ConditionCheckBoxes = Strings.Left(Main.ConditionCheckBoxes, 6) + "1" + Strings.Right(Main.ConditionCheckBoxes, 13)
                    ' The capacity limit is stored only for gauges other than index 1. With index
                    ' 1 selected, Main.RemCapDischarge keeps its old value even when the check
                    ' above passed.
                    Main.RemCapDischarge = Val(RemCap_DSCH_TextBox.Text)

                Else

                    Main.ConditionCheckBoxes = Strings.Left(Main.ConditionCheckBoxes, 6) + "0" + Strings.Right(Main.ConditionCheckBoxes, 13)
                End If

                ' Positions 11 to 14 are the charge-side flag boxes. Position 15 additionally
                ' stores the charge capacity limit in Main.RemCapCharge.
                If CheckBox16_FC.Checked = True Then '11th bit is FC
                    Main.ConditionCheckBoxes = Strings.Left(Main.ConditionCheckBoxes, 10) + "1" + Strings.Right(Main.ConditionCheckBoxes, 9)
                Else

                    Main.ConditionCheckBoxes = Strings.Left(Main.ConditionCheckBoxes, 10) + "0" + Strings.Right(Main.ConditionCheckBoxes, 9)
                End If

                If CheckBox17_OCA.Checked = True Then '12th bit is OCA
                    Main.ConditionCheckBoxes = Strings.Left(Main.ConditionCheckBoxes, 11) + "1" + Strings.Right(Main.ConditionCheckBoxes, 8)
                Else

                    Main.ConditionCheckBoxes = Strings.Left(Main.ConditionCheckBoxes, 11) + "0" + Strings.Right(Main.ConditionCheckBoxes, 8)
                End If

                If CheckBox18_TCA.Checked = True Then '13th bit is TCA
                    Main.ConditionCheckBoxes = Strings.Left(Main.ConditionCheckBoxes, 12) + "1" + Strings.Right(Main.ConditionCheckBoxes, 7)
                Else

                    Main.ConditionCheckBoxes = Strings.Left(Main.ConditionCheckBoxes, 12) + "0" + Strings.Right(Main.ConditionCheckBoxes, 7)
                End If

                If CheckBox19_OTA.Checked = True Then '14th bit is OTA
                    Main.ConditionCheckBoxes = Strings.Left(Main.ConditionCheckBoxes, 13) + "1" + Strings.Right(Main.ConditionCheckBoxes, 6)
                Else

                    Main.ConditionCheckBoxes = Strings.Left(Main.ConditionCheckBoxes, 13) + "0" + Strings.Right(Main.ConditionCheckBoxes, 6)
                End If

                If CheckBox20_Rem_Cap.Checked = True Then '15th bit is Rem_Cap
                    Main.ConditionCheckBoxes = Strings.Left(Main.ConditionCheckBoxes, 14) + "1" + Strings.Right(Main.ConditionCheckBoxes, 5)
                    Main.RemCapCharge = Val(RemCap_CH_TextBox.Text)

                Else

                    Main.ConditionCheckBoxes = Strings.Left(Main.ConditionCheckBoxes, 14) + "0" + Strings.Right(Main.ConditionCheckBoxes, 5)
                End If

                ' This branch also sets positions 3 and 11 of the 16-character
                ' PulsingConditionCheckBoxes, using Left(s, n-1) + c + Right(s, 16-n). For gauge
                ' index 1, these two positions keep their previous characters and the RemCap
                ' pulsing limits stay as they were.
                If RemCapPulsingStartCheckBox.Checked = True Then '3rd bit is conditions to start pulsing are RemCap
                    Main.PulsingConditionCheckBoxes = Strings.Left(Main.PulsingConditionCheckBoxes, 2) + "1" + Strings.Right(Main.PulsingConditionCheckBoxes, 13)
                    Main.RemCapStartPulsing = Val(RemCapStartPulsingTextBox.Text)

                Else
                    Main.PulsingConditionCheckBoxes = Strings.Left(Main.PulsingConditionCheckBoxes, 2) + "0" + Strings.Right(Main.PulsingConditionCheckBoxes, 13)

                End If

                If RemCapPulsingStopCheckBox.Checked = True Then '11th bit is conditions to stop pulsing are RemCap
                    Main.PulsingConditionCheckBoxes = Strings.Left(Main.PulsingConditionCheckBoxes, 10) + "1" + Strings.Right(Main.PulsingConditionCheckBoxes, 5)
                    Main.RemCapStopPulsing = Val(RemCapStopPulsingTextBox.Text)

                Else
                    Main.PulsingConditionCheckBoxes = Strings.Left(Main.PulsingConditionCheckBoxes, 10) + "0" + Strings.Right(Main.PulsingConditionCheckBoxes, 5)
                End If

            ' This branch mirrors the other branch's one-character edits but works on
            ' ConditionCheckBoxes_01. Discharge-stop limits occupy positions 1 to 4, gauge flag
            ' boxes positions 5 and 10 to 14, charge-stop limits positions 6 to 9, and pulsing
            ' start and stop limits positions 15 to 20.
            Case Main.FuelGauge_ComboBox.SelectedIndex = 1
                If Stop_DSCH_SOC_CheckBox.Checked = True Then '1st bit
                    ' ConditionCheckBoxes_01 uses the same 20-character scheme and is filled only
                    ' for the gauge at index 1.
                    Main.ConditionCheckBoxes_01 = "1" + Strings.Right(Main.ConditionCheckBoxes_01, 19)
                    ' Each checked box with a text field in this branch also copies its number
                    ' into the matching Stop_ or pulsing field on Main. An unchecked box leaves
                    ' that field untouched.
                    Main.Stop_DSCH_SOC = Val(Stop_DSCH_SOC_TextBox.Text)
                Else
                    Main.ConditionCheckBoxes_01 = "0" + Strings.Right(Main.ConditionCheckBoxes_01, 19)
                End If

                If Stop_DSCH_RemCap_CheckBox.Checked = True Then '2nd bit is RemCap
                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 1) + "1" + Strings.Right(Main.ConditionCheckBoxes_01, 18)
                    Main.Stop_DSCH_RemCap = Val(Stop_DSCH_RemCap_TextBox.Text)
                Else
                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 1) + "0" + Strings.Right(Main.ConditionCheckBoxes_01, 18)
                End If

                If Stop_DSCH_RM_CheckBox.Checked = True Then '3rd bit is RM
                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 2) + "1" + Strings.Right(Main.ConditionCheckBoxes_01, 17)
                    Main.Stop_DSCH_RM = Val(Stop_DSCH_RM_TextBox.Text)
                Else
                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 2) + "0" + Strings.Right(Main.ConditionCheckBoxes_01, 17)
                End If

                If Stop_DSCH_Voltage_CheckBox.Checked = True Then '4th bit is Voltage
                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 3) + "1" + Strings.Right(Main.ConditionCheckBoxes_01, 16)
                    Main.Stop_DSCH_Voltage = Val(Stop_DSCH_Voltage_TextBox.Text)
                Else
                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 3) + "0" + Strings.Right(Main.ConditionCheckBoxes_01, 16)
                End If

                ' BATLOW, BATHI and the other Flags_ boxes carry no number. Only their character
                ' in the string is recorded.
                If Flags_BATLOW_CheckBox.Checked = True Then '5th bit is BATLOW
                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 4) + "1" + Strings.Right(Main.ConditionCheckBoxes_01, 15)
                Else
                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 4) + "0" + Strings.Right(Main.ConditionCheckBoxes_01, 15)
                End If

                If Stop_CH_SOC_CheckBox.Checked = True Then '6th bit
                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 5) + "1" + Strings.Right(Main.ConditionCheckBoxes_01, 14)
                    Main.Stop_CH_SOC = Val(Stop_CH_SOC_TextBox.Text)
                Else
                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 5) + "0" + Strings.Right(Main.ConditionCheckBoxes_01, 14)
                End If


                If Stop_CH_RemCap_CheckBox.Checked = True Then '7th bit is RemCap
                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 6) + "1" + Strings.Right(Main.ConditionCheckBoxes_01, 13)
                    Main.Stop_CH_RemCap = Val(Stop_CH_RemCap_TextBox.Text)
                Else
                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 6) + "0" + Strings.Right(Main.ConditionCheckBoxes_01, 13)
                End If

                If Stop_CH_RM_CheckBox.Checked = True Then '8th bit is RM
                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 7) + "1" + Strings.Right(Main.ConditionCheckBoxes_01, 12)
                    Main.Stop_CH_RM = Val(Stop_CH_RM_TextBox.Text)
                Else
                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 7) + "0" + Strings.Right(Main.ConditionCheckBoxes_01, 12)
                End If

                If Stop_CH_Voltage_CheckBox.Checked = True Then '9th bit is Voltage
                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 8) + "1" + Strings.Right(Main.ConditionCheckBoxes_01, 11)
                    Main.Stop_CH_Voltage = Val(Stop_CH_Voltage_TextBox.Text)
                Else
                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 8) + "0" + Strings.Right(Main.ConditionCheckBoxes_01, 11)
                End If

                If Flags_BATHI_CheckBox.Checked = True Then '10th bit is Flags_BATHI
                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 9) + "1" + Strings.Right(Main.ConditionCheckBoxes_01, 10)
                Else
                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 9) + "0" + Strings.Right(Main.ConditionCheckBoxes_01, 10)
                End If

                If Flags_SOC1_CheckBox.Checked = True Then '11th bit is Flags_SOC1
                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 10) + "1" + Strings.Right(Main.ConditionCheckBoxes_01, 9)
                Else
                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 10) + "0" + Strings.Right(Main.ConditionCheckBoxes_01, 9)
                End If

                If Flags_CHG_INH_CheckBox.Checked = True Then '12th bit is Flags_CHG_INH
                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 11) + "1" + Strings.Right(Main.ConditionCheckBoxes_01, 8)
                Else

                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 11) + "0" + Strings.Right(Main.ConditionCheckBoxes_01, 8)
                End If
                If Flags_SOCF_CheckBox.Checked = True Then '13th bit is Flags_SOCF
                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 12) + "1" + Strings.Right(Main.ConditionCheckBoxes_01, 7)
                Else

                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 12) + "0" + Strings.Right(Main.ConditionCheckBoxes_01, 7)
                End If

                If Flags_FC_CheckBox.Checked = True Then '14th bit is Flags_FC
                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 13) + "1" + Strings.Right(Main.ConditionCheckBoxes_01, 6)
                Else

                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 13) + "0" + Strings.Right(Main.ConditionCheckBoxes_01, 6)
                End If
                If SOC_PulsingStartCheckBox.Checked = True Then '15th bit is SOC_PulsingStart
                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 14) + "1" + Strings.Right(Main.ConditionCheckBoxes_01, 5)
                    Main.SOC_PulsingStart = Val(SOC_PulsingStartTextBox.Text)

                Else

                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 14) + "0" + Strings.Right(Main.ConditionCheckBoxes_01, 5)
                End If

                If RemCap_PulsingStartCheckBox.Checked = True Then '16th bit is RemCap_PulsingStart
                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 15) + "1" + Strings.Right(Main.ConditionCheckBoxes_01, 4)
                    Main.RemCap_PulsingStart = Val(RemCap_PulsingStartTextBox.Text)

                Else

                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 15) + "0" + Strings.Right(Main.ConditionCheckBoxes_01, 4)
                End If

                If Voltage_PulsingStartCheckBox.Checked = True Then '17th bit is Voltage_PulsingStart
                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 16) + "1" + Strings.Right(Main.ConditionCheckBoxes_01, 3)
                    Main.Voltage_PulsingStart = Val(Voltage_PulsingStartTextBox.Text)

                Else

                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 16) + "0" + Strings.Right(Main.ConditionCheckBoxes_01, 3)
                End If

                If SOC_PulsingStopCheckBox.Checked = True Then '18th bit is SOC_PulsingStop
                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 17) + "1" + Strings.Right(Main.ConditionCheckBoxes_01, 2)
                    Main.SOC_PulsingStop = Val(SOC_PulsingStopTextBox.Text)

                Else

                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 17) + "0" + Strings.Right(Main.ConditionCheckBoxes_01, 2)
                End If

                If RemCap_PulsingStopCheckBox.Checked = True Then '19th bit is RemCap_PulsingStop
                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 18) + "1" + Strings.Right(Main.ConditionCheckBoxes_01, 1)
                    Main.RemCap_PulsingStop = Val(RemCap_PulsingStopTextBox.Text)

                Else

                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 18) + "0" + Strings.Right(Main.ConditionCheckBoxes_01, 1)
                End If

                ' Position 20 is the last one, so only Left(s, 19) is kept and no Right part is
                ' needed.
                If Voltage_PulsingStopCheckBox.Checked = True Then '20th bit is Voltage_PulsingStop
                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 19) + "1"
                    Main.Voltage_PulsingStop = Val(Voltage_PulsingStopTextBox.Text)

                Else

                    Main.ConditionCheckBoxes_01 = Strings.Left(Main.ConditionCheckBoxes_01, 19) + "0"
                End If

        End Select

        ' Relaxation times are copied for every gauge. CLng rounds Val's result to the nearest
        ' whole number, with halves going to the even neighbour: "30.6" gives 31 and "30.5" gives
        ' 30.
        Main.RelTimeBeforeCharge = CLng(Val(Relax_Time_Before_CH_TextBox.Text)) 'Relaxation time charge

        Main.RelTimeBeforeDischarge = CLng(Val(Relax_Time_Before_DSCH_TextBox.Text)) 'Relaxation time discharge

        ' The three pulsing option boxes are mirrored onto Main as plain Booleans. The same boxes
        ' also decide the PulsingState text saved further down.
        If OFFAditionalPulse.Checked = True Then
            Main.OFFAditionalPulse = True
        Else
            Main.OFFAditionalPulse = False
        End If

        If OneTimeTurn.Checked = True Then
            Main.OneTimeTurn = True
        Else
            Main.OneTimeTurn = False
        End If

        If EnablePulsing.Checked = True Then
            Main.EnablePulsingCheckBox = True
        Else
            Main.EnablePulsingCheckBox = False
        End If

        ' PulsingConditionCheckBoxes is 16 characters long, so position n is set with Left(s, n-1)
        ' + c + Right(s, 16-n), and position 1 keeps the last 15. Only the RSOC/ASOC and voltage
        ' pulsing boxes raise the start and stop counters.
        If RSOC_ASOCPulsingStartCheckBox.Checked = True Then '1st bit
            Main.PulsingConditionCheckBoxes = "1" + Strings.Right(Main.PulsingConditionCheckBoxes, 15)
            Main.RSOC_ASOCStartPulsing = Val(RSOC_ASOCStartPulsingTextBox.Text)
            Main.TotalPulsingStartCheckBoxesChecked = Main.TotalPulsingStartCheckBoxesChecked + 1

        Else
            Main.PulsingConditionCheckBoxes = "0" + Strings.Right(Main.PulsingConditionCheckBoxes, 15)
        End If

        If VoltagePulsingStartCheckBox.Checked = True Then '2nd bit is VoltageStartPulsing
            Main.PulsingConditionCheckBoxes = Strings.Left(Main.PulsingConditionCheckBoxes, 1) + "1" + Strings.Right(Main.PulsingConditionCheckBoxes, 14)
            Main.VoltageStartPulsing = Val(VoltageStartPulsingTextBox.Text)
            Main.TotalPulsingStartCheckBoxesChecked = Main.TotalPulsingStartCheckBoxesChecked + 1

        Else


            Main.PulsingConditionCheckBoxes = Strings.Left(Main.PulsingConditionCheckBoxes, 1) + "0" + Strings.Right(Main.PulsingConditionCheckBoxes, 14)

        End If

        ' The ANY and ALL radio buttons each get their own position, 4 and 5 for start and 12 and
        ' 13 for stop. They use normal polarity, unlike positions 8 and 16 of ConditionCheckBoxes.
        If StartPulsingANYRadioButton.Checked = True Then '4th bit is StartPulsingANY
            Main.PulsingConditionCheckBoxes = Strings.Left(Main.PulsingConditionCheckBoxes, 3) + "1" + Strings.Right(Main.PulsingConditionCheckBoxes, 12)

        Else

            Main.PulsingConditionCheckBoxes = Strings.Left(Main.PulsingConditionCheckBoxes, 3) + "0" + Strings.Right(Main.PulsingConditionCheckBoxes, 12)
        End If

        If StartPulsingALLRadioButton.Checked = True Then '5th bit is StartPulsingALL
            Main.PulsingConditionCheckBoxes = Strings.Left(Main.PulsingConditionCheckBoxes, 4) + "1" + Strings.Right(Main.PulsingConditionCheckBoxes, 11)

        Else

            Main.PulsingConditionCheckBoxes = Strings.Left(Main.PulsingConditionCheckBoxes, 4) + "0" + Strings.Right(Main.PulsingConditionCheckBoxes, 11)
        End If

        ' Relay boxes set positions 6 and 7 for start and 14 and 15 for stop. Positions 8 and 16
        ' are never written here and keep their earlier characters.
        If StartPulsingRelay2CheckBox.Checked = True Then '6th bit is StartPulsingRelay2
            Main.PulsingConditionCheckBoxes = Strings.Left(Main.PulsingConditionCheckBoxes, 5) + "1" + Strings.Right(Main.PulsingConditionCheckBoxes, 10)

        Else

            Main.PulsingConditionCheckBoxes = Strings.Left(Main.PulsingConditionCheckBoxes, 5) + "0" + Strings.Right(Main.PulsingConditionCheckBoxes, 10)
        End If


        If StartPulsingRelay3CheckBox.Checked = True Then '7th bit is StartPulsingRelay3
            Main.PulsingConditionCheckBoxes = Strings.Left(Main.PulsingConditionCheckBoxes, 6) + "1" + Strings.Right(Main.PulsingConditionCheckBoxes, 9)

        Else

            Main.PulsingConditionCheckBoxes = Strings.Left(Main.PulsingConditionCheckBoxes, 6) + "0" + Strings.Right(Main.PulsingConditionCheckBoxes, 9)
        End If

        ' Stop-pulsing positions 9 and 10 mirror start positions 1 and 2, but they add to
        ' TotalPulsingStopCheckBoxesChecked instead of the start counter.
        If RSOC_ASOCPulsingStopCheckBox.Checked = True Then '9th bit
            Main.PulsingConditionCheckBoxes = Strings.Left(Main.PulsingConditionCheckBoxes, 8) + "1" + Strings.Right(Main.PulsingConditionCheckBoxes, 7)
            Main.RSOC_ASOCStopPulsing = Val(RSOC_ASOCStopPulsingTextBox.Text)
            Main.TotalPulsingStopCheckBoxesChecked = Main.TotalPulsingStopCheckBoxesChecked + 1

        Else
            Main.PulsingConditionCheckBoxes = Strings.Left(Main.PulsingConditionCheckBoxes, 8) + "0" + Strings.Right(Main.PulsingConditionCheckBoxes, 7)
        End If


        If VoltagePulsingStopCheckBox.Checked = True Then '10th bit is VoltageStopPulsing
            Main.PulsingConditionCheckBoxes = Strings.Left(Main.PulsingConditionCheckBoxes, 9) + "1" + Strings.Right(Main.PulsingConditionCheckBoxes, 6)
            Main.VoltageStopPulsing = Val(VoltageStopPulsingTextBox.Text)
            Main.TotalPulsingStopCheckBoxesChecked = Main.TotalPulsingStopCheckBoxesChecked + 1

        Else


            Main.PulsingConditionCheckBoxes = Strings.Left(Main.PulsingConditionCheckBoxes, 9) + "0" + Strings.Right(Main.PulsingConditionCheckBoxes, 6)

        End If


        If StopPulsingANYRadioButton.Checked = True Then '12th bit is StopPulsingANY
            Main.PulsingConditionCheckBoxes = Strings.Left(Main.PulsingConditionCheckBoxes, 11) + "1" + Strings.Right(Main.PulsingConditionCheckBoxes, 4)

        Else

            Main.PulsingConditionCheckBoxes = Strings.Left(Main.PulsingConditionCheckBoxes, 11) + "0" + Strings.Right(Main.PulsingConditionCheckBoxes, 4)
        End If

        If StopPulsingALLRadioButton.Checked = True Then '13th bit is StopPulsingALL
            Main.PulsingConditionCheckBoxes = Strings.Left(Main.PulsingConditionCheckBoxes, 12) + "1" + Strings.Right(Main.PulsingConditionCheckBoxes, 3)

        Else

            Main.PulsingConditionCheckBoxes = Strings.Left(Main.PulsingConditionCheckBoxes, 12) + "0" + Strings.Right(Main.PulsingConditionCheckBoxes, 3)
        End If

        If StopPulsingRelay2CheckBox.Checked = True Then '14th bit is StopPulsingRelay2
            Main.PulsingConditionCheckBoxes = Strings.Left(Main.PulsingConditionCheckBoxes, 13) + "1" + Strings.Right(Main.PulsingConditionCheckBoxes, 2)

        Else

            Main.PulsingConditionCheckBoxes = Strings.Left(Main.PulsingConditionCheckBoxes, 13) + "0" + Strings.Right(Main.PulsingConditionCheckBoxes, 2)
        End If

        If StopPulsingRelay3CheckBox.Checked = True Then '15th bit is StopPulsingRelay3 
            Main.PulsingConditionCheckBoxes = Strings.Left(Main.PulsingConditionCheckBoxes, 14) + "1" + Strings.Right(Main.PulsingConditionCheckBoxes, 1)

        Else

            Main.PulsingConditionCheckBoxes = Strings.Left(Main.PulsingConditionCheckBoxes, 14) + "0" + Strings.Right(Main.PulsingConditionCheckBoxes, 1)
        End If

        ' Runs after every flag string and counter on Main has been rebuilt and before the timers
        ' are set and values saved. The INI therefore receives the state that exists after this
        ' call returns.
        EnsureAutoCycleConditionIsChecked()

        ' Seconds become milliseconds for the timers: "2" gives 2000 ms and "1.5" gives 1500 ms.
        ' The validation above keeps these intervals between 1000 and 1800000 ms.
        Main.TimerPulsingONTime.Interval = Val(PulsONTimeTextBox.Text) * 1000
        Main.TimerPulsingOFFTime.Interval = Val(PulsOFFTimeTextBox.Text) * 1000
        ' Pulses per series and the pause between series are stored on Main, the pause in
        ' milliseconds. A pause of "0" gives 0.
        Main.PulsesInSeries = Val(NumPulsesInSeriesTextBox.Text)
        Main.TimeBetweenSeries = Val(SeriesOffTimeTextBox.Text) * 1000

        ' The stop condition word drives both the INI entry StopCycleAfter and the status label,
        ' where an "s" is appended, as in "Charges".
        If ChargesRadioButton.Checked = True Then
            CycleStopCondTmp = "Charge" 'Cycle will stop after n charges (Charge/Discharge Cycles)
        Else
            CycleStopCondTmp = "Discharge" 'Cycle will stop after n discharges (Charge/Discharge Cycles)
        End If

        'Write to INI
        Main.WriteINI("Autocycle", "ConditionCheckBoxes", Main.ConditionCheckBoxes)
        ' Main.WriteINI takes a section, a key and a value. The counters are passed as numbers and
        ' the flag string as its full 20 characters.
        Main.WriteINI("Autocycle", "TotalStopChargeCheckBoxesChecked", Main.TotalStopChargeCheckBoxesChecked)
        Main.WriteINI("Autocycle", "TotalStopDischargeCheckBoxesChecked", Main.TotalStopDischargeCheckBoxesChecked)

        ' Each limit is saved only if its text is in range now. A field whose box is unchecked and
        ' that holds an out-of-range value is therefore not saved, and the file keeps its earlier
        ' entry. The relaxation times were already range-checked, so their guard always holds at
        ' this point.
        If Val(Relax_Time_Before_DSCH_TextBox.Text) >= 0 And Val(Relax_Time_Before_DSCH_TextBox.Text) <= 14400 Then Main.WriteINI("Autocycle", "RelaxTimeBeforeDischarge", Relax_Time_Before_DSCH_TextBox.Text)
        ' The ASOC-use flags come from Main, not from this form, and are saved as "1" or "0".
        If Main.AsocForDischarge = True Then Main.WriteINI("Autocycle", "AsocForDischargeIsUsed", "1") Else Main.WriteINI("Autocycle", "AsocForDischargeIsUsed", "0")

        If Val(RSOC_ASOC_DSCH_TextBox.Text) >= 0 And Val(RSOC_ASOC_DSCH_TextBox.Text) <= 100 Then Main.WriteINI("Autocycle", "DischargeStopRSOC", RSOC_ASOC_DSCH_TextBox.Text)
        ' The voltage guards use the same gauge-dependent range as the checks. A value of 12000 mV
        ' is therefore saved only while a gauge with the 18000 mV limit is selected.
        If Val(Voltage_DSCH_TextBox.Text) >= Min_V_Val And Val(Voltage_DSCH_TextBox.Text) <= Max_V_Val Then Main.WriteINI("Autocycle", "DischargeStopVoltage", Voltage_DSCH_TextBox.Text)
        If Val(RemCap_DSCH_TextBox.Text) >= 0 And Val(RemCap_DSCH_TextBox.Text) <= 7200 Then Main.WriteINI("Autocycle", "DischargeStopRemCap", RemCap_DSCH_TextBox.Text)

        If Val(Relax_Time_Before_CH_TextBox.Text) >= 0 And Val(Relax_Time_Before_CH_TextBox.Text) <= 14400 Then Main.WriteINI("Autocycle", "RelaxTimeBeforeCharge", Relax_Time_Before_CH_TextBox.Text)
        If Main.AsocForCharge = True Then Main.WriteINI("Autocycle", "AsocForChargeIsUsed", "1") Else Main.WriteINI("Autocycle", "AsocForChargeIsUsed", "0")

        If Val(RSOC_ASOC_CH_TextBox.Text) >= 0 And Val(RSOC_ASOC_CH_TextBox.Text) <= 100 Then Main.WriteINI("Autocycle", "ChargeStopRSOC", RSOC_ASOC_CH_TextBox.Text)
        If Val(Voltage_CH_TextBox.Text) >= Min_V_Val And Val(Voltage_CH_TextBox.Text) <= Max_V_Val Then Main.WriteINI("Autocycle", "ChargeStopVoltage", Voltage_CH_TextBox.Text)
        If Val(RemCap_CH_TextBox.Text) >= 0 And Val(RemCap_CH_TextBox.Text) <= 7200 Then Main.WriteINI("Autocycle", "ChargeStopRemCap", RemCap_CH_TextBox.Text)

        ' ConditionCheckBoxes_01 is written for every gauge. When another gauge is in use, it
        ' holds its last index-1 state.
        Main.WriteINI("Autocycle", "ConditionCheckBoxes_01", Main.ConditionCheckBoxes_01)
        Main.WriteINI("Autocycle", "PulsingConditionCheckBoxes", Main.PulsingConditionCheckBoxes)
        Main.WriteINI("Autocycle", "TotalPulsingStartCheckBoxesChecked", Main.TotalPulsingStartCheckBoxesChecked)
        Main.WriteINI("Autocycle", "TotalPulsingStopCheckBoxesChecked", Main.TotalPulsingStopCheckBoxesChecked)

        ' Later lines override earlier ones. With OneTimeTurn and EnablePulsing both checked, the
        ' note is "ONPulses"; with none of the three checked, an empty PulsingState is written.
        If OFFAditionalPulse.Checked = True Then CycleNote = "OffPulses"
        If OneTimeTurn.Checked = True Then CycleNote = "OnePuls"
        If EnablePulsing.Checked = True Then CycleNote = "ONPulses"
        Main.WriteINI("Autocycle", "PulsingState", CycleNote)

        ' The pulsing limits, and the stop-panel and pulsing-panel fields further below, are saved
        ' as raw text with no range guard, whether or not their boxes are checked.
        Main.WriteINI("Autocycle", "StartPulsingRSOC", RSOC_ASOCStartPulsingTextBox.Text)
        Main.WriteINI("Autocycle", "StartPulsingVoltage", VoltageStartPulsingTextBox.Text)
        Main.WriteINI("Autocycle", "StartPulsingRemCap", RemCapStartPulsingTextBox.Text)
        Main.WriteINI("Autocycle", "StopPulsingRSOC", RSOC_ASOCStopPulsingTextBox.Text)
        Main.WriteINI("Autocycle", "StopPulsingVoltage", VoltageStopPulsingTextBox.Text)
        Main.WriteINI("Autocycle", "StopPulsingRemCap", RemCapStopPulsingTextBox.Text)

        ' Like the charge and discharge ASOC flags, these come from Main's state and are saved as
        ' "1" or "0".
        If Main.AsocForPulsingStart = True Then
            Main.WriteINI("Autocycle", "ASOCForStartPulsingIsUsed", "1")
        Else
            Main.WriteINI("Autocycle", "ASOCForStartPulsingIsUsed", "0")
        End If

        If Main.AsocForPulsingStop = True Then
            Main.WriteINI("Autocycle", "ASOCForStopPulsingIsUsed", "1")
        Else
            Main.WriteINI("Autocycle", "ASOCForStopPulsingIsUsed", "0")
        End If

        ' Timer settings are saved in seconds exactly as typed, while Main's timers received the
        ' millisecond values above.
        Main.WriteINI("Autocycle", "TimerPulsingONTime", PulsONTimeTextBox.Text)
        Main.WriteINI("Autocycle", "TimerPulsingOFFTime", PulsOFFTimeTextBox.Text)
        Main.WriteINI("Autocycle", "TimeBetweenSeries", SeriesOffTimeTextBox.Text)
        Main.WriteINI("Autocycle", "PulsesInSeries", NumPulsesInSeriesTextBox.Text)

        ' The cycle total is saved as typed, and the stop condition as the word chosen from
        ' ChargesRadioButton.
        Main.WriteINI("Autocycle", "NumberCycles", CycleCounterTextBox.Text)
        Main.WriteINI("Autocycle", "StopCycleAfter", CycleStopCondTmp)

        ' The stop and pulsing fields of the index-1 gauge are saved for every gauge selection,
        ' each under a key that matches its Main field name.
        Main.WriteINI("Autocycle", "Stop_DSCH_SOC", Stop_DSCH_SOC_TextBox.Text)
        Main.WriteINI("Autocycle", "Stop_DSCH_RemCap", Stop_DSCH_RemCap_TextBox.Text)
        Main.WriteINI("Autocycle", "Stop_DSCH_RM", Stop_DSCH_RM_TextBox.Text)
        Main.WriteINI("Autocycle", "Stop_DSCH_Voltage", Stop_DSCH_Voltage_TextBox.Text)

        Main.WriteINI("Autocycle", "Stop_CH_SOC", Stop_CH_SOC_TextBox.Text)
        Main.WriteINI("Autocycle", "Stop_CH_RemCap", Stop_CH_RemCap_TextBox.Text)
        Main.WriteINI("Autocycle", "Stop_CH_RM", Stop_CH_RM_TextBox.Text)
        Main.WriteINI("Autocycle", "Stop_CH_Voltage", Stop_CH_Voltage_TextBox.Text)

        Main.WriteINI("Autocycle", "SOC_PulsingStart", SOC_PulsingStartTextBox.Text)
        Main.WriteINI("Autocycle", "RemCap_PulsingStart", RemCap_PulsingStartTextBox.Text)
        Main.WriteINI("Autocycle", "Voltage_PulsingStart", Voltage_PulsingStartTextBox.Text)
        Main.WriteINI("Autocycle", "SOC_PulsingStop", SOC_PulsingStopTextBox.Text)
        Main.WriteINI("Autocycle", "RemCap_PulsingStop", RemCap_PulsingStopTextBox.Text)
        Main.WriteINI("Autocycle", "Voltage_PulsingStop", Voltage_PulsingStopTextBox.Text)


        ' Main's cycle total changes only after all saving is done. The running count
        ' Main.NumCycles is not touched by this method.
        Main.TotalNumCycles = Val(CycleCounterTextBox.Text)

        Main.CycleStopCond = CycleStopCondTmp

        ' For example, NumCycles 3, a total of 10 and the stop condition "Charge" give "Cycle
        ' Counter: 3 of 10 Charges".
        Main.AutoCycleStatusLabel.Text = "Cycle Counter: " & Main.NumCycles & " of " & Main.TotalNumCycles & " " & Main.CycleStopCond & "s"

    End Sub

End Class
