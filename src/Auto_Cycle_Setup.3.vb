Partial Public Class Auto_Cycle_Setup
    Inherits System.Windows.Forms.Form

    'Use by Main form IF the condition for Autocycle is checked
    Public Sub EnsureAutoCycleConditionIsChecked()

        ' Cleared first so that any Exit Sub below leaves it False. It becomes True only at the
        ' end, after every required group has passed.
        Main.AutoCycleConditionIsChecked = False

        ' The counters are reset on each call because the loops add to them with +=. Without this,
        ' a second call would add to the totals of the previous one.
        Main.TotalStopChargeCheckBoxesChecked = 0
        Main.TotalStopDischargeCheckBoxesChecked = 0
        Main.TotalPulsingStartCheckBoxesChecked = 0
        Main.TotalPulsingStopCheckBoxesChecked = 0

        ' Select Case True runs the first Case whose expression is True. A SelectedIndex of -1
        ' (nothing selected) is checked like 0 and 2.
        Select Case True

#Region "Case 0 and 2"
            Case Main.FuelGauge_ComboBox.SelectedIndex <> 1

                ' ConditionCheckBoxes holds one character per checkbox and only "1" counts as
                ' checked. Characters 1 to 7 are the discharge stop conditions; position 8 is not
                ' read by either loop.
                For CheckCondition As Integer = 1 To 7
                    ' Mid returns an empty string when the position is past the end, so a string
                    ' that is too short counts as unchecked instead of raising an error.
                    Select Case Mid(Strings.Left(Main.ConditionCheckBoxes, 7), CheckCondition, 1)
                        Case Is = "1"
                            Main.TotalStopDischargeCheckBoxesChecked += 1
                    End Select
                Next
                ' Each check exits on the first empty group, so only one warning is shown per call
                ' and the counters of the later groups stay 0. This method only ever sets
                ' WrongValues to True; it never clears it.
                If Main.TotalStopDischargeCheckBoxesChecked = 0 Then
                    MsgBox(vbCr + "You need to select at least 1 condition" + vbCr + "to stop Discharging!", MsgBoxStyle.Exclamation,
                           Title:="Warning !")
                    WrongValues = True
                    Exit Sub
                End If

                For CheckCondition As Integer = 1 To 7
                    ' Characters 9 to 15 are the charge stop conditions. For example
                    ' "0100000x0000011" gives 1 discharge condition and 2 charge conditions.
                    Select Case Mid(Mid(Main.ConditionCheckBoxes, 9, 7), CheckCondition, 1)
                        Case Is = "1"
                            Main.TotalStopChargeCheckBoxesChecked += 1
                    End Select
                Next
                If Main.TotalStopChargeCheckBoxesChecked = 0 Then
                    MsgBox(vbCr + "You need to select at least 1 condition" + vbCr + "to stop Charging!", MsgBoxStyle.Exclamation,
                           Title:="Warning !")
                    WrongValues = True
                    Exit Sub
                End If

                ' PulsingConditionCheckBoxes uses the same layout: characters 1 to 3 for pulse
                ' start and 9 to 11 for pulse stop.
                For CheckCondition As Integer = 1 To 3
                    Select Case Mid(Strings.Left(Main.PulsingConditionCheckBoxes, 3), CheckCondition, 1)
                        Case Is = "1"
                            Main.TotalPulsingStartCheckBoxesChecked += 1
                    End Select
                Next
                ' The pulse groups are still counted when OFFAditionalPulse is True; only the
                ' warning and the exit are skipped.
                If Main.TotalPulsingStartCheckBoxesChecked = 0 And Not Main.OFFAditionalPulse Then
                    MsgBox(vbCr + "You need to select at least 1 condition" + vbCr + "for pulse start!", MsgBoxStyle.Exclamation,
                           Title:="Warning !")
                    WrongValues = True
                    Exit Sub
                End If

                For CheckCondition As Integer = 1 To 3
                    Select Case Mid(Mid(Main.PulsingConditionCheckBoxes, 9, 3), CheckCondition, 1)
                        Case Is = "1"
                            Main.TotalPulsingStopCheckBoxesChecked += 1
                    End Select
                Next
                If Main.TotalPulsingStopCheckBoxesChecked = 0 And Not Main.OFFAditionalPulse Then
                    MsgBox(vbCr + "You need to select at least 1 condition" + vbCr + "for pulse stop!", MsgBoxStyle.Exclamation,
                           Title:="Warning !")
                    WrongValues = True
                    Exit Sub
                End If

#End Region

#Region "Case 1 Bq27742-G1"
            ' Index 1 uses ConditionCheckBoxes_01 instead, with its groups packed back to back: 1
            ' to 5 discharge stop, 6 to 14 charge stop, 15 to 17 pulse start, 18 to 20 pulse stop.
            Case Main.FuelGauge_ComboBox.SelectedIndex = 1

                For CheckCondition As Integer = 1 To 5
                    Select Case Mid(Strings.Left(Main.ConditionCheckBoxes_01, 5), CheckCondition, 1)
                        Case Is = "1"
                            Main.TotalStopDischargeCheckBoxesChecked += 1
                    End Select
                Next
                If Main.TotalStopDischargeCheckBoxesChecked = 0 Then
                    MsgBox(vbCr + "You need to select at least 1 condition" + vbCr + "to stop Discharging!", MsgBoxStyle.Exclamation,
                           Title:="Warning !")
                    WrongValues = True
                    Exit Sub
                End If

                For CheckCondition As Integer = 1 To 9
                    ' Mid(..., 6, 9) covers characters 6 to 14, which gives nine charge conditions
                    ' against five for discharge.
                    Select Case Mid(Mid(Main.ConditionCheckBoxes_01, 6, 9), CheckCondition, 1)
                        Case Is = "1"
                            Main.TotalStopChargeCheckBoxesChecked += 1
                    End Select
                Next
                If Main.TotalStopChargeCheckBoxesChecked = 0 Then
                    MsgBox(vbCr + "You need to select at least 1 condition" + vbCr + "to stop Charging!", MsgBoxStyle.Exclamation,
                           Title:="Warning !")
                    WrongValues = True
                    Exit Sub
                End If

                For CheckCondition As Integer = 1 To 3
                    Select Case Mid(Mid(Main.ConditionCheckBoxes_01, 15, 3), CheckCondition, 1)
                        Case Is = "1"
                            Main.TotalPulsingStartCheckBoxesChecked += 1
                    End Select
                Next
                If Main.TotalPulsingStartCheckBoxesChecked = 0 And Not Main.OFFAditionalPulse Then
                    MsgBox(vbCr + "You need to select at least 1 condition" + vbCr + "for pulse start!", MsgBoxStyle.Exclamation,
                           Title:="Warning !")
                    WrongValues = True
                    Exit Sub
                End If

                For CheckCondition As Integer = 1 To 3
                    Select Case Mid(Mid(Main.ConditionCheckBoxes_01, 18, 3), CheckCondition, 1)
                        Case Is = "1"
                            Main.TotalPulsingStopCheckBoxesChecked += 1
                    End Select
                Next
                If Main.TotalPulsingStopCheckBoxesChecked = 0 And Not Main.OFFAditionalPulse Then
                    MsgBox(vbCr + "You need to select at least 1 condition" + vbCr + "for pulse stop!", MsgBoxStyle.Exclamation,
                           Title:="Warning !")
                    WrongValues = True
                    Exit Sub
                End If
#End Region

        End Select

        ' Reached only when every required group has at least one "1".
        Main.AutoCycleConditionIsChecked = True

    End Sub
    Private Sub OneTimeTurn_CheckedChanged(sender As Object, e As EventArgs) Handles OneTimeTurn.CheckedChanged
        ' StartStopLabel15 is shown only in one-time mode with the relay board on. RelayBoardOnOff
        ' is read only when OneTimeTurn changes, so a later change to it does not update the label
        ' here.
        If OneTimeTurn.Checked = True Then
            PulsingPictureBox.Visible = False
            Label_9.Visible = False
            Label_10.Visible = False
            Label_11.Visible = False
            Label_12.Visible = False
            PulsingIntervalsGroupBox.Visible = False
            StartPulsingRelay2CheckBox.Visible = False
            StartPulsingRelay3CheckBox.Visible = False
            StopPulsingRelay2CheckBox.Visible = False
            StopPulsingRelay3CheckBox.Visible = False
            StartStopLabel5.Visible = False
            StartStopLabel10.Visible = False
            'Show Text Start/Stop Relay Board on
            If Main.RelayBoardOnOff.Checked = True Then
                StartStopLabel15.Visible = True
            Else
                StartStopLabel15.Visible = False
            End If
        Else
            PulsingPictureBox.Visible = True
            Label_9.Visible = True
            Label_10.Visible = True
            Label_11.Visible = True
            Label_12.Visible = True
            PulsingIntervalsGroupBox.Visible = True
            StartPulsingRelay2CheckBox.Visible = True
            StartPulsingRelay3CheckBox.Visible = True
            StopPulsingRelay2CheckBox.Visible = True
            StopPulsingRelay3CheckBox.Visible = True
            StartStopLabel5.Visible = True
            StartStopLabel10.Visible = True
            ' Outside one-time mode the label is hidden regardless of the relay board.
            StartStopLabel15.Visible = False
        End If
    End Sub

    Private Sub EnablePulsingCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles EnablePulsing.CheckedChanged

    End Sub

    Private Sub TextBox1_RSOC_TextChanged(sender As Object, e As EventArgs) Handles RSOC_ASOC_DSCH_TextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(RSOC_ASOC_DSCH_TextBox, 5, 0, 65535)
    End Sub

    Private Sub Relax_Time_Before_CH_TextBox_TextChanged(sender As Object, e As EventArgs) Handles Relax_Time_Before_CH_TextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(Relax_Time_Before_CH_TextBox, 5, 0, 65535)
    End Sub

    Private Sub RemCap_DSCH_TextBox_TextChanged(sender As Object, e As EventArgs) Handles RemCap_DSCH_TextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(RemCap_DSCH_TextBox, 5, 0, 65535)
    End Sub

    Private Sub TextBox12_RSOC_TextChanged(sender As Object, e As EventArgs) Handles RSOC_ASOC_CH_TextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(RSOC_ASOC_CH_TextBox, 5, 0, 65535)
    End Sub

    Private Sub Relax_Time_Before_DSCH_TextBox_TextChanged(sender As Object, e As EventArgs) Handles Relax_Time_Before_DSCH_TextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(Relax_Time_Before_DSCH_TextBox, 5, 0, 65535)
    End Sub

    Private Sub RemCap_CH_TextBox_TextChanged(sender As Object, e As EventArgs) Handles RemCap_CH_TextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(RemCap_CH_TextBox, 5, 0, 65535)
    End Sub

    Private Sub CycleCounterTextBox_TextChanged(sender As Object, e As EventArgs) Handles CycleCounterTextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(CycleCounterTextBox, 5, 0, 65535)
    End Sub

    Private Sub RSOC_ASOCStartPulsingTextBox_TextChanged(sender As Object, e As EventArgs) Handles RSOC_ASOCStartPulsingTextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(RSOC_ASOCStartPulsingTextBox, 5, 0, 65535)
    End Sub

    Private Sub RemCapStartPulsingTextBox_TextChanged(sender As Object, e As EventArgs) Handles RemCapStartPulsingTextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(RemCapStartPulsingTextBox, 5, 0, 65535)
    End Sub

    Private Sub RSOC_ASOCStopPulsingTextBox_TextChanged(sender As Object, e As EventArgs) Handles RSOC_ASOCStopPulsingTextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(RSOC_ASOCStopPulsingTextBox, 5, 0, 65535)
    End Sub

    Private Sub RemCapStopPulsingTextBox_TextChanged(sender As Object, e As EventArgs) Handles RemCapStopPulsingTextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(RemCapStopPulsingTextBox, 5, 0, 65535)
    End Sub

    Private Sub PulsingONTimeTextBox_TextChanged(sender As Object, e As EventArgs) Handles PulsONTimeTextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(PulsONTimeTextBox, 5, 0, 65535)
    End Sub

    Private Sub PulsingOFFTimeTextBox_TextChanged(sender As Object, e As EventArgs) Handles PulsOFFTimeTextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(PulsOFFTimeTextBox, 5, 0, 65535)
    End Sub

    Private Sub NumPulsesInSeriesTextBox_TextChanged(sender As Object, e As EventArgs) Handles NumPulsesInSeriesTextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(NumPulsesInSeriesTextBox, 5, 0, 65535)
    End Sub

    Private Sub SeriesOffTimeTextBox_TextChanged(sender As Object, e As EventArgs) Handles SeriesOffTimeTextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(SeriesOffTimeTextBox, 5, 0, 65535)
    End Sub

    Private Sub Voltage_DSCH_TextBox_TextChanged(sender As Object, e As EventArgs) Handles Voltage_DSCH_TextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(Voltage_DSCH_TextBox, 5, 0, 65535)
    End Sub

    Private Sub Voltage_CH_TextBox_TextChanged(sender As Object, e As EventArgs) Handles Voltage_CH_TextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(Voltage_CH_TextBox, 5, 0, 65535)
    End Sub

    Private Sub VoltageStartPulsingTextBox_TextChanged(sender As Object, e As EventArgs) Handles VoltageStartPulsingTextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(VoltageStartPulsingTextBox, 5, 0, 65535)
    End Sub

    Private Sub VoltageStopPulsingTextBox_TextChanged(sender As Object, e As EventArgs) Handles VoltageStopPulsingTextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(VoltageStopPulsingTextBox, 5, 0, 65535)
    End Sub

    Private Sub Stop_DSCH_SOC_TextBox_TextChanged(sender As Object, e As EventArgs) Handles Stop_DSCH_SOC_TextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(Stop_DSCH_SOC_TextBox, 5, 0, 65535)
    End Sub

    Private Sub Stop_DSCH_RemCap_TextBox_TextChanged(sender As Object, e As EventArgs) Handles Stop_DSCH_RemCap_TextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(Stop_DSCH_RemCap_TextBox, 5, 0, 65535)
    End Sub

    Private Sub Stop_DSCH_RM_TextBox_TextChanged(sender As Object, e As EventArgs) Handles Stop_DSCH_RM_TextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(Stop_DSCH_RM_TextBox, 5, 0, 65535)
    End Sub

    Private Sub Stop_DSCH_Voltage_TextBox_TextChanged(sender As Object, e As EventArgs) Handles Stop_DSCH_Voltage_TextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(Stop_DSCH_Voltage_TextBox, 5, 0, 65535)
    End Sub

    Private Sub Stop_CH_SOC_TextBox_TextChanged(sender As Object, e As EventArgs) Handles Stop_CH_SOC_TextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(Stop_CH_SOC_TextBox, 5, 0, 65535)
    End Sub

    Private Sub Stop_CH_RemCap_TextBox_TextChanged(sender As Object, e As EventArgs) Handles Stop_CH_RemCap_TextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(Stop_CH_RemCap_TextBox, 5, 0, 65535)
    End Sub

    Private Sub Stop_CH_RM_TextBox_TextChanged(sender As Object, e As EventArgs) Handles Stop_CH_RM_TextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(Stop_CH_RM_TextBox, 5, 0, 65535)
    End Sub

    Private Sub Stop_CH_Voltage_TextBox_TextChanged(sender As Object, e As EventArgs) Handles Stop_CH_Voltage_TextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(Stop_CH_Voltage_TextBox, 5, 0, 65535)
    End Sub

    Private Sub SOC_PulsingStartTextBox_TextChanged(sender As Object, e As EventArgs) Handles SOC_PulsingStartTextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(SOC_PulsingStartTextBox, 5, 0, 65535)
    End Sub

    Private Sub RemCap_PulsingStartTextBox_TextChanged(sender As Object, e As EventArgs) Handles RemCap_PulsingStartTextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(RemCap_PulsingStartTextBox, 5, 0, 65535)
    End Sub

    Private Sub Voltage_PulsingStartTextBox_TextChanged(sender As Object, e As EventArgs) Handles Voltage_PulsingStartTextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(Voltage_PulsingStartTextBox, 5, 0, 65535)
    End Sub

    Private Sub SOC_PulsingStopTextBox_TextChanged(sender As Object, e As EventArgs) Handles SOC_PulsingStopTextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(SOC_PulsingStopTextBox, 5, 0, 65535)
    End Sub

    Private Sub RemCap_PulsingStopTextBox_TextChanged(sender As Object, e As EventArgs) Handles RemCap_PulsingStopTextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(RemCap_PulsingStopTextBox, 5, 0, 65535)
    End Sub

    Private Sub Voltage_PulsingStopTextBox_TextChanged(sender As Object, e As EventArgs) Handles Voltage_PulsingStopTextBox.TextChanged
        'Accept only following key strokes from keyboard and allow 0 to 65535, allow only 5 digits
        Main.DecimalFilter(Voltage_PulsingStopTextBox, 5, 0, 65535)
    End Sub

    Private Sub CheckBox1_RSOC_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1_RSOC_ASOC.CheckedChanged

        ' 17 is the Windows virtual-key code for Ctrl, and GetKeyState returns a negative value
        ' while that key is down. The toggle only happens for fuel gauge 0, 1 or 2 and while
        ' KeepScanning is off, so indexes 3 and 4 keep the relative wording. Because this runs in
        ' CheckedChanged, the same click also flips the checked state of the checkbox.
        If Main.GetKeyState(Main.VK_CONTROL) < 0 AndAlso
            (Not Main.KeepScanning.Checked And
            (Main.FuelGauge_ComboBox.SelectedIndex = 0 Or Main.FuelGauge_ComboBox.SelectedIndex = 1 Or Main.FuelGauge_ComboBox.SelectedIndex = 2)) Then

            ' The checkbox text is the only record of the current mode. Any text other than the
            ' exact relative wording falls to Else and switches the mode to relative.
            If CheckBox1_RSOC_ASOC.Text = "Relative State Of Charge drops below" Then
                CheckBox1_RSOC_ASOC.Text = "Absolute State Of Charge drops below"
                Main.AsocForDischarge = True
            Else
                CheckBox1_RSOC_ASOC.Text = "Relative State Of Charge drops below"
                Main.AsocForDischarge = False
            End If

        End If

    End Sub

    Private Sub CheckBox14_RSOC_ASOC_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox14_RSOC_ASOC.CheckedChanged

        ' Same Ctrl-click toggle as CheckBox1_RSOC_ASOC, using the "rises above" wording and
        ' setting AsocForCharge.
        If Main.GetKeyState(Main.VK_CONTROL) < 0 AndAlso
            (Not Main.KeepScanning.Checked And
            (Main.FuelGauge_ComboBox.SelectedIndex = 0 Or Main.FuelGauge_ComboBox.SelectedIndex = 1 Or Main.FuelGauge_ComboBox.SelectedIndex = 2)) Then

            If CheckBox14_RSOC_ASOC.Text = "Relative State Of Charge rises above" Then
                CheckBox14_RSOC_ASOC.Text = "Absolute State Of Charge rises above"
                Main.AsocForCharge = True
            Else
                CheckBox14_RSOC_ASOC.Text = "Relative State Of Charge rises above"
                Main.AsocForCharge = False
            End If

        End If

    End Sub

    Private Sub RSOC_ASOCPulsingStartCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles RSOC_ASOCPulsingStartCheckBox.CheckedChanged

        ' Same Ctrl-click toggle, setting AsocForPulsingStart.
        If Main.GetKeyState(Main.VK_CONTROL) < 0 AndAlso
            (Not Main.KeepScanning.Checked And
            (Main.FuelGauge_ComboBox.SelectedIndex = 0 Or Main.FuelGauge_ComboBox.SelectedIndex = 1 Or Main.FuelGauge_ComboBox.SelectedIndex = 2)) Then

            If RSOC_ASOCPulsingStartCheckBox.Text = "Relative State Of Charge drops below" Then
                RSOC_ASOCPulsingStartCheckBox.Text = "Absolute State Of Charge drops below"
                Main.AsocForPulsingStart = True
            Else
                RSOC_ASOCPulsingStartCheckBox.Text = "Relative State Of Charge drops below"
                Main.AsocForPulsingStart = False
            End If

        End If
    End Sub

    Private Sub RSOC_ASOCPulsingStopCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles RSOC_ASOCPulsingStopCheckBox.CheckedChanged

        ' Same Ctrl-click toggle, setting AsocForPulsingStop. This checkbox uses the "drops below"
        ' wording, the same as pulse start.
        If Main.GetKeyState(Main.VK_CONTROL) < 0 AndAlso
            (Not Main.KeepScanning.Checked And
            (Main.FuelGauge_ComboBox.SelectedIndex = 0 Or Main.FuelGauge_ComboBox.SelectedIndex = 1 Or Main.FuelGauge_ComboBox.SelectedIndex = 2)) Then

            If RSOC_ASOCPulsingStopCheckBox.Text = "Relative State Of Charge drops below" Then
                RSOC_ASOCPulsingStopCheckBox.Text = "Absolute State Of Charge drops below"
                Main.AsocForPulsingStop = True
            Else
                RSOC_ASOCPulsingStopCheckBox.Text = "Relative State Of Charge drops below"
                Main.AsocForPulsingStop = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' The three start radio buttons are kept mutually exclusive, both in the Main flags and in the
    ''' INI file. Each change is written to the settings file at once; there is no separate save
    ''' step here.
    ''' </summary>
    Private Sub Start_Discharge_0_1_RadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles Start_Discharge_0_1_RadioButton.CheckedChanged
        If Start_Discharge_0_1_RadioButton.Checked Then
            Main.Start_Discharge_0_1 = True
            ' The INI keys are named StartPulsingTSP_* while the fields are named
            ' Start_Discharge_*. The key names are what appears in the file.
            Main.WriteINI("Autocycle", "StartPulsingTSP_0_1", "1")
            Main.Start_Discharge_0_2 = False
            Main.WriteINI("Autocycle", "StartPulsingTSP_0_2", "0")
            Main.Start_Discharge_1_2 = False
            Main.WriteINI("Autocycle", "StartPulsingTSP_1_2", "0")
        Else
            ' When another button in the group is selected, WinForms raises CheckedChanged for
            ' both buttons. This branch clears the button being left, so the flags and the file
            ' end in the same state whichever event runs first.
            Main.Start_Discharge_0_1 = False
            Main.WriteINI("Autocycle", "StartPulsingTSP_0_1", "0")
        End If

    End Sub

    Private Sub Start_Discharge_0_2_RadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles Start_Discharge_0_2_RadioButton.CheckedChanged
        If Start_Discharge_0_2_RadioButton.Checked Then
            Main.Start_Discharge_0_2 = True
            Main.WriteINI("Autocycle", "StartPulsingTSP_0_2", "1")
            Main.Start_Discharge_0_1 = False
            Main.WriteINI("Autocycle", "StartPulsingTSP_0_1", "0")
            Main.Start_Discharge_1_2 = False
            Main.WriteINI("Autocycle", "StartPulsingTSP_1_2", "0")
        Else
            Main.Start_Discharge_0_2 = False
            Main.WriteINI("Autocycle", "StartPulsingTSP_0_2", "0")
        End If
    End Sub

    Private Sub Start_Discharge_1_2_RadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles Start_Discharge_1_2_RadioButton.CheckedChanged
        If Start_Discharge_1_2_RadioButton.Checked Then
            Main.Start_Discharge_1_2 = True
            Main.WriteINI("Autocycle", "StartPulsingTSP_1_2", "1")
            Main.Start_Discharge_0_1 = False
            Main.WriteINI("Autocycle", "StartPulsingTSP_0_1", "0")
            Main.Start_Discharge_0_2 = False
            Main.WriteINI("Autocycle", "StartPulsingTSP_0_2", "0")
        Else
            Main.Start_Discharge_1_2 = False
            Main.WriteINI("Autocycle", "StartPulsingTSP_1_2", "0")
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for the stop group, using the keys StopPulsingTSP_0 to StopPulsingTSP_2.
    ''' </summary>
    Private Sub Stop_Discharge_0_RadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles Stop_Discharge_0_RadioButton.CheckedChanged
        If Stop_Discharge_0_RadioButton.Checked Then
            Main.Stop_Discharge_0 = True
            Main.WriteINI("Autocycle", "StopPulsingTSP_0", "1")
            Main.Stop_Discharge_1 = False
            Main.WriteINI("Autocycle", "StopPulsingTSP_1", "0")
            Main.Stop_Discharge_2 = False
            Main.WriteINI("Autocycle", "StopPulsingTSP_2", "0")
        Else
            Main.Stop_Discharge_0 = False
            Main.WriteINI("Autocycle", "StopPulsingTSP_0", "0")
        End If

    End Sub

    Private Sub Stop_Discharge_1_RadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles Stop_Discharge_1_RadioButton.CheckedChanged
        If Stop_Discharge_1_RadioButton.Checked Then
            Main.Stop_Discharge_1 = True
            Main.WriteINI("Autocycle", "StopPulsingTSP_1", "1")
            Main.Stop_Discharge_0 = False
            Main.WriteINI("Autocycle", "StopPulsingTSP_0", "0")
            Main.Stop_Discharge_2 = False
            Main.WriteINI("Autocycle", "StopPulsingTSP_2", "0")
        Else
            Main.Stop_Discharge_1 = False
            Main.WriteINI("Autocycle", "StopPulsingTSP_1", "0")
        End If
    End Sub

    ''' <summary>
    ''' Stored as "1" or "0", the same as the radio button settings, and written as soon as the box
    ''' changes.
    ''' </summary>
    Private Sub ExtraScanAutocycleItemsCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles ExtraScanAutocycleItemsCheckBox.CheckedChanged
        If ExtraScanAutocycleItemsCheckBox.Checked Then
            Main.ExtraScanAutocycleItems = True
            Main.WriteINI("Autocycle", "ExtraScanAutocycleItems", "1")
        Else
            Main.ExtraScanAutocycleItems = False
            Main.WriteINI("Autocycle", "ExtraScanAutocycleItems", "0")
        End If
    End Sub

    Private Sub Stop_Discharge_2_RadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles Stop_Discharge_2_RadioButton.CheckedChanged
        If Stop_Discharge_2_RadioButton.Checked Then
            Main.Stop_Discharge_2 = True
            Main.WriteINI("Autocycle", "StopPulsingTSP_2", "1")
            Main.Stop_Discharge_0 = False
            Main.WriteINI("Autocycle", "StopPulsingTSP_0", "0")
            Main.Stop_Discharge_1 = False
            Main.WriteINI("Autocycle", "StopPulsingTSP_1", "0")
        Else
            Main.Stop_Discharge_2 = False
            Main.WriteINI("Autocycle", "StopPulsingTSP_2", "0")
        End If
    End Sub

End Class
