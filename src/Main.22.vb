' Drives a pulsing load with two timers that hand control back and forth, and handles several
' small panels on the same form. The ON tick closes relay bits or sets a discharge current on the
' TSP instrument, enables its output, then starts the OFF timer and stops itself; the OFF tick
' does the reverse and may also read voltage and current. PulseCounter and the OFF timer's
' Interval are shared by both ticks, so a longer pause can be placed after each series of
' PulsesInSeries pulses. The rest of the file toggles the one-word/two-word SMB fields, turns
' clicked bit labels into decimal and hex values, and parses a seven-field comma string into one
' of six custom command slots. Ctrl+click handlers copy stored tooltip text to the clipboard.
Imports System.IO.Ports
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Runtime.InteropServices
Imports System.Management
Imports System.Security.Permissions
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    '------------------------- Timers --------------------------------------
    Private Sub TimerPulsingONTime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerPulsingONTime.Tick
        'Pulsing load parameters
        If RelayBoardOnOff.Checked = True Then
            ' Mid is 1-based, so character 14 of PulsingConditionCheckBoxes controls whether this
            ' relay bit is closed in the ON phase.
            If Mid(PulsingConditionCheckBoxes, 14, 1) = "1" Then
                ' Replaces the seventh character of RelayRegister and keeps the rest, which
                ' assumes an eight-character bit string: "00000000" becomes "00000010".
                RelayRegister = Strings.Left(RelayRegister, 6) & "1" & Strings.Right(RelayRegister, 1)
                Relay_Board_Control.PictureBox2.Image = My.Resources.Empty_Led_1
                DischargingPictureBox.Image = My.Resources.Yellow_Led
            End If
            ' Character 15 of the condition string controls the next relay bit.
            If Mid(PulsingConditionCheckBoxes, 15, 1) = "1" Then
                ' Replaces the sixth character: "00000000" becomes "00000100".
                RelayRegister = Strings.Left(RelayRegister, 5) & "1" & Strings.Right(RelayRegister, 2)
                Relay_Board_Control.PictureBox3.Image = My.Resources.Empty_Led_1
            End If
            ' Both edits are made to the string first, so the board gets a single write with the
            ' combined register value.
            Relay_Board_Control.WriteRelayRegister(Address, Relay_Board_Control.BinaryToDecimal(RelayRegister))
        ElseIf TSP_Instrument_in_Use = True Then
            ' Select Case True runs only the first branch whose flag is True; if no flag is set,
            ' no level is changed but the output is still enabled below.
            Select Case True

                ' For the 0_1 and 0_2 discharge modes the ON phase only updates the indicators;
                ' the current for those modes is set in the OFF tick.
                Case Start_Discharge_0_1
                    DischargingPictureBox.Image = My.Resources.Yellow_Led
                    TSP_Stat_PictureBox.Image = My.Resources.Yellow_Led_1
                    TSP_Stat_PictureBox.Tag = "Yellow"

                Case Start_Discharge_0_2
                    DischargingPictureBox.Image = My.Resources.Yellow_Led
                    TSP_Stat_PictureBox.Image = My.Resources.Yellow_Led_1
                    TSP_Stat_PictureBox.Tag = "Yellow"

                ' In the 1_2 mode the ON phase sets level 1 and the OFF phase sets level 2, so the
                ' load alternates between the two levels.
                Case Start_Discharge_1_2
                    TSP_Set_Level1_Discharge_Current()
            End Select
            TSP_Enable_Output()
        End If
        PulsingPictureBox.Image = My.Resources.Yellow_Led
        ' Counts the pulse unless the counter is already above PulsesInSeries. With PulsesInSeries
        ' = 3 the counter goes 1, 2, 3 over three ON ticks.
        If PulseCounter < PulsesInSeries + 1 Then
            PulseCounter += 1
        End If
        ' On the last pulse of a series the coming OFF period becomes the pause between series
        ' instead of the normal off time.
        If PulseCounter = PulsesInSeries Then
            If TimeBetweenSeries = 0 Then
                ' TimeBetweenSeries of 0 means no separate pause, so the normal off time in
                ' seconds is converted to milliseconds: "2.5" gives 2500.
                TimerPulsingOFFTime.Interval = CInt(Val(Auto_Cycle_Setup.PulsOFFTimeTextBox.Text) * 1000)
            Else
                TimerPulsingOFFTime.Interval = TimeBetweenSeries
            End If
        End If
        ' The OFF timer is started before this one is stopped, so exactly one of the two timers
        ' stays enabled and the pulse train keeps running.
        TimerPulsingOFFTime.Enabled = True
        TimerPulsingONTime.Enabled = False
    End Sub

    Private Sub TimerPulsingOFFTime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerPulsingOFFTime.Tick

        If RelayBoardOnOff.Checked = True Then
            ' The OFF phase reads characters 6 and 7 of the condition string to decide which relay
            ' bits to open.
            If Mid(PulsingConditionCheckBoxes, 6, 1) = "1" Then
                ' Writes "0" into the same seventh-character position that the ON tick sets to
                ' "1".
                RelayRegister = Strings.Left(RelayRegister, 6) & "0" & Strings.Right(RelayRegister, 1)
                Relay_Board_Control.PictureBox2.Image = My.Resources.Red_Led_1
            End If
            If Mid(PulsingConditionCheckBoxes, 7, 1) = "1" Then
                RelayRegister = Strings.Left(RelayRegister, 5) & "0" & Strings.Right(RelayRegister, 2)
                Relay_Board_Control.PictureBox3.Image = My.Resources.Red_Led_1
            End If
            ' As in the ON tick, the register is sent once after both bits have been updated.
            Relay_Board_Control.WriteRelayRegister(Address, Relay_Board_Control.BinaryToDecimal(RelayRegister))
        ElseIf TSP_Instrument_in_Use = True Then
            ' OFF-phase levels: 0_1 goes to level 1, while 0_2 and 1_2 both go to level 2.
            Select Case True

                Case Start_Discharge_0_1
                    TSP_Set_Level1_Discharge_Current()

                Case Start_Discharge_0_2
                    TSP_Set_Level2_Discharge_Current()

                Case Start_Discharge_1_2
                    TSP_Set_Level2_Discharge_Current()
            End Select
            TSP_Enable_Output()
            ' And binds tighter than Or, so this reads (port open And TSP And panel) Or (USB
            ' channel And TSP And panel). Readings are taken only when the measurement panel flag
            ' is set.
            If SMU_Port.IsOpen = True And TSP_Instrument_in_Use = True And TSP_Meas_Panel = True Or
                ChannelnUse = "USB" And TSP_Instrument_in_Use = True And TSP_Meas_Panel = True Then
                TSP_Voltage_Read()
                TSP_Current_Read()
            End If
        End If
        DischargingPictureBox.Image = My.Resources.Red_Led
        PulsingPictureBox.Image = My.Resources.Red_Led
        ' At the end of a series the interval is set back to the normal off time for later OFF
        ' periods, because the pause is already running. The counter returns to 0 so the next ON
        ' tick starts a new series.
        If PulseCounter = PulsesInSeries Then
            TimerPulsingOFFTime.Interval = CInt(Val(Auto_Cycle_Setup.PulsOFFTimeTextBox.Text) * 1000)
            PulseCounter = 0
        End If
        ' Hands control back to the ON timer. Its interval is never changed in this file.
        TimerPulsingONTime.Enabled = True
        TimerPulsingOFFTime.Enabled = False
    End Sub

    '--------------------------------------------------------------------SBS Addresses Panel------------------------------------------------
    Private Sub TwoWordRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwoWordRadioButton.CheckedChanged
        ' Only enables the second word field. Switching back and forth is handled in the one-word
        ' handler, which also runs when its button is unchecked.
        If TwoWordRadioButton.Checked = True Then
            WriteWord2SMB.Enabled = True
        End If
    End Sub

    Private Sub OneWordRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OneWordRadioButton.CheckedChanged
        ' Shows only the single-word field when one word is chosen. The Else branch runs when this
        ' button loses its check and restores the two word fields.
        If OneWordRadioButton.Checked = True Then
            LabelPro9.Visible = False
            WriteWord2SMB.Visible = False
            LabelPro8.Visible = False
            WriteWord1SMB.Visible = False
            LabelPro14.Visible = True
            WriteOneWordSMB.Visible = True
        Else
            LabelPro9.Visible = True
            WriteWord2SMB.Visible = True
            LabelPro8.Visible = True
            WriteWord1SMB.Visible = True
            LabelPro14.Visible = False
            WriteOneWordSMB.Visible = False
        End If
    End Sub

    '-----------------------------------------Calculators-------------------------------------------------------
    Private Sub LabelProCalc0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelProCalc0.Click
        ' Each bit label acts as a toggle. After a click, the 16-bit value is rebuilt from every
        ' label, not just the one that changed.
        Dim cnt As Integer
        Dim TempStr As String
        If LabelProCalc0.Text = "0" Then
            LabelProCalc0.Text = "1"
        Else
            LabelProCalc0.Text = "0"
        End If
        TempStr = ""
        ' Labels are read from LabelProCalc15 down to LabelProCalc0, so label 15 is the most
        ' significant bit. With only labels 0 and 4 set the string is "0000000000010001".
        For cnt = 15 To 0 Step -1
            TempStr = TempStr & ProCalcGroupBox.Controls("LabelProCalc" & cnt).Text
        Next
        ' Continuing the example, the decimal field shows 17, and the hex line gives "11" by
        ' converting that decimal text.
        CalcDecValue.Text = BinToDec(TempStr)
        CalcHexValue.Text = Hex(Val(BinToDec(TempStr)))
        ' Focus goes to whichever field the radio button selects, with the caret placed after the
        ' last character.
        If CalcHexRadioButton.Checked = True Then
            CalcHexValue.Focus()
            CalcHexValue.SelectionStart = CalcHexValue.Text.Length
        Else
            CalcDecValue.Focus()
            CalcDecValue.SelectionStart = CalcDecValue.Text.Length
        End If
    End Sub

    ''' <summary>
    ''' Same toggle-and-rebuild as bit 0. Setting only label 1 gives "0000000000000010", which is 2
    ''' in decimal and "2" in hex.
    ''' </summary>
    Private Sub LabelProCalc1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelProCalc1.Click
        Dim cnt As Integer
        Dim TempStr As String
        If LabelProCalc1.Text = "0" Then
            LabelProCalc1.Text = "1"
        Else
            LabelProCalc1.Text = "0"
        End If
        TempStr = ""
        For cnt = 15 To 0 Step -1
            TempStr = TempStr & ProCalcGroupBox.Controls("LabelProCalc" & cnt).Text
        Next
        CalcDecValue.Text = BinToDec(TempStr)
        CalcHexValue.Text = Hex(Val(BinToDec(TempStr)))
        If CalcHexRadioButton.Checked = True Then
            CalcHexValue.Focus()
            CalcHexValue.SelectionStart = CalcHexValue.Text.Length
        Else
            CalcDecValue.Focus()
            CalcDecValue.SelectionStart = CalcDecValue.Text.Length
        End If
    End Sub

    'On set button click ------------------------------------------------------------------------------------------------------------------------
    Private Sub Set_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Set_Button.Click

        ' GetKeyState returns a negative value while Control is held down. Ctrl+click first copies
        ' the stored command strings of all six slots and then goes on to process the text box as
        ' usual.
        If GetKeyState(VK_CONTROL) < 0 Then

            Dim CommandsTooltip As String = ""
            For ij As Integer = 1 To 6
                ' Each slot's name tooltip holds the command string saved when the slot was set,
                ' so this builds one vbCr-separated list of them.
                CommandsTooltip = CommandsTooltip & "Extra Field " & ij & ": " & ToolTip.GetToolTip(Custom_GroupBox.Controls("Label_Custom_Name_" & ij)) & vbCr

            Next ij
            Clipboard.SetText(CommandsTooltip)
        End If

        'Declare a local array to store the input information and the target index *******************************************
        Dim vals(6) As String

        'Check if the string was correctly set *********************************************************
        If Custom_Set_TextBox.Text = "" Then
            ' An empty text box returns without a message.
            Bq40z50_Panel.Focus()
            Return
        End If

        'Extract the information from the input string ********************************************
        vals = Split(Custom_Set_TextBox.Text, ",")

        ' More than seven comma-separated fields, or fewer without a clear request, are rejected
        ' before any slot is touched.
        If vals.Length > 7 Or
            (vals.Length < 7 And Custom_Set_TextBox.Text <> "*" And Not (vals.Length >= 2 AndAlso vals(1) = "*")) Then
            Set_Result_PictureBox.Image = My.Resources.Wrong_sign
            MsgBox("Check the fields in comma separated command string!", MsgBoxStyle.Exclamation, "Warning !")
            ' The red sign is shown while the modal message box is open and cleared after it
            ' closes. DoEvents lets the cleared image repaint.
            Application.DoEvents()
            Set_Result_PictureBox.Image = Nothing
            Bq40z50_Panel.Focus()
            Return
        End If

        'If * then clear ***************************************************************************
        If Custom_Set_TextBox.Text = "*" Then
            ' A lone "*" resets all six slots: default names and units, empty values and tooltips,
            ' and every control unchecked and disabled. The command arrays are not touched; only
            ' the controls change.
            For i = 1 To 6
                Custom_GroupBox.Controls("Label_Custom_Name_" & i).Text = "Custom " & i
                Custom_GroupBox.Controls("Label_Custom_Name_" & i).Enabled = False
                ToolTip.SetToolTip(Custom_GroupBox.Controls("Label_Custom_Name_" & i), "")
                Custom_GroupBox.Controls("Label_Custom_Val_" & i).Text = ""
                Custom_GroupBox.Controls("Label_Custom_Val_" & i).Enabled = False
                ToolTip.SetToolTip(Custom_GroupBox.Controls("Label_Custom_Val_" & i), "")
                Custom_GroupBox.Controls("Label_Custom_Unit_" & i).Text = "Unit " & i
                Custom_GroupBox.Controls("Label_Custom_Unit_" & i).Enabled = False
                DirectCast(Custom_GroupBox.Controls("CheckBox_Custom_Log_" & i), CheckBox).Checked = False
                DirectCast(Custom_GroupBox.Controls("CheckBox_Custom_Log_" & i), CheckBox).Enabled = False
                DirectCast(Custom_GroupBox.Controls("CheckBox_Scan_Custom_" & i), CheckBox).Checked = False
                DirectCast(Custom_GroupBox.Controls("CheckBox_Scan_Custom_" & i), CheckBox).Enabled = False
            Next
            Set_Result_PictureBox.Image = My.Resources.green_check_mark
            MsgBox("All Command fields was cleared.", MsgBoxStyle.Information, "")
            Set_Result_PictureBox.Image = Nothing
            Custom_Set_TextBox.Text = ""
            Bq40z50_Panel.Focus()
            Return
        End If

        'Check for errors **************************************************************************
        If IsNumeric(vals(0)) = True Then
            If CInt(vals(0)) < 1 Or CInt(vals(0)) > 6 Then
                Set_Result_PictureBox.Image = My.Resources.Wrong_sign
                MsgBox("First field from string can be number from 1 to 6 or '*'!", MsgBoxStyle.Exclamation, "Warning !")
                Application.DoEvents()
                Set_Result_PictureBox.Image = Nothing
                Bq40z50_Panel.Focus()
                Return
            End If
        Else
            Set_Result_PictureBox.Image = My.Resources.Wrong_sign
            MsgBox("First field from string can be number from 1 to 6 or '*'!", MsgBoxStyle.Exclamation, "Warning !")
            Application.DoEvents()
            Set_Result_PictureBox.Image = Nothing
            Bq40z50_Panel.Focus()
            Return
        End If

        ' Because of the length check above, vals(1) exists here. "n,*" with two to six fields
        ' clears only slot n and reaches this branch.
        If vals(1) = "*" Then
            Custom_GroupBox.Controls("Label_Custom_Name_" & CInt(vals(0))).Text = "Custom " & CInt(vals(0))
            Custom_GroupBox.Controls("Label_Custom_Name_" & CInt(vals(0))).Enabled = False
            ToolTip.SetToolTip(Custom_GroupBox.Controls("Label_Custom_Name_" & CInt(vals(0))), "")
            Custom_GroupBox.Controls("Label_Custom_Val_" & CInt(vals(0))).Text = ""
            Custom_GroupBox.Controls("Label_Custom_Val_" & CInt(vals(0))).Enabled = False
            ToolTip.SetToolTip(Custom_GroupBox.Controls("Label_Custom_Val_" & CInt(vals(0))), "")
            Custom_GroupBox.Controls("Label_Custom_Unit_" & CInt(vals(0))).Text = "Unit " & CInt(vals(0))
            Custom_GroupBox.Controls("Label_Custom_Unit_" & CInt(vals(0))).Enabled = False
            DirectCast(Custom_GroupBox.Controls("CheckBox_Custom_Log_" & CInt(vals(0))), CheckBox).Checked = False
            DirectCast(Custom_GroupBox.Controls("CheckBox_Custom_Log_" & CInt(vals(0))), CheckBox).Enabled = False
            DirectCast(Custom_GroupBox.Controls("CheckBox_Scan_Custom_" & CInt(vals(0))), CheckBox).Checked = False
            DirectCast(Custom_GroupBox.Controls("CheckBox_Scan_Custom_" & CInt(vals(0))), CheckBox).Enabled = False
            Set_Result_PictureBox.Image = My.Resources.green_check_mark
            MsgBox("Command field " & CInt(vals(0)) & " was cleared.", MsgBoxStyle.Information, "")
            Application.DoEvents()
            Set_Result_PictureBox.Image = Nothing
            Custom_Set_TextBox.Text = ""
            Bq40z50_Panel.Focus()
            Return
        End If

        ' From here on, exactly seven fields exist, since every shorter form was either rejected
        ' or handled above.
        vals(1) = vals(1).ToUpper
        vals(2) = vals(2).ToUpper
        vals(4) = vals(4).ToUpper
        For i = 0 To 4
            ' Trims fields 0 to 4 and collapses inner runs of spaces, so " m " becomes "M". Name
            ' and unit (fields 5 and 6) are kept as typed.
            vals(i) = String.Join(" ", vals(i).Split(New Char() {" "}, StringSplitOptions.RemoveEmptyEntries))
        Next

        ' The command type must be M or S.
        If Not (vals(1) = "M" Or vals(1) = "S" Or vals(1) = "*") Then
            Set_Result_PictureBox.Image = My.Resources.Wrong_sign
            MsgBox("Check second field from command string!", MsgBoxStyle.Exclamation, "Warning !")
            Application.DoEvents()
            Set_Result_PictureBox.Image = Nothing
            Bq40z50_Panel.Focus()
            Return
        End If
        If vals(2) = "" Then
            Set_Result_PictureBox.Image = My.Resources.Wrong_sign
            MsgBox("The third field cannot be empty!" & vbCr &
                   "The field contains the command that will be used in hexadecimal!", MsgBoxStyle.Exclamation, "Warning !")
            Application.DoEvents()
            Set_Result_PictureBox.Image = Nothing
            Bq40z50_Panel.Focus()
            Return
        End If
        ' A single hex digit is left-padded, so "A" becomes "0A" before the length and
        ' CHeckInputValue checks.
        If vals(2).Length < 2 Then
            vals(2) = "0" & vals(2)
        End If
        ' After padding, more than two characters, or a False result from CHeckInputValue, rejects
        ' the command byte.
        If vals(2).Length > 2 Or CHeckInputValue(vals(2), "Hex", 2) = False Then
            Set_Result_PictureBox.Image = My.Resources.Wrong_sign
            MsgBox("The command in third field can be from 00 to FF Hex!", MsgBoxStyle.Exclamation, "Warning !")
            Application.DoEvents()
            Set_Result_PictureBox.Image = Nothing
            Bq40z50_Panel.Focus()
            Return
        End If
        ' The data field must round to a number from 1 to 32, with the same CInt rounding as the
        ' slot number.
        If IsNumeric(vals(3)) = True Then
            If CInt(vals(3)) < 1 Or CInt(vals(3)) > 32 Then
                Set_Result_PictureBox.Image = My.Resources.Wrong_sign
                MsgBox("Forth field from string can be number from 1 to 32!", MsgBoxStyle.Exclamation, "Warning !")
                Application.DoEvents()
                Set_Result_PictureBox.Image = Nothing
                Bq40z50_Panel.Focus()
                Return
            End If
        Else
            Set_Result_PictureBox.Image = My.Resources.Wrong_sign
            MsgBox("Forth field from string can be number from 1 to 32!", MsgBoxStyle.Exclamation, "Warning !")
            Set_Result_PictureBox.Image = Nothing
            Bq40z50_Panel.Focus()
            Return
        End If
        If Not (vals(4) = "U" Or vals(4) = "I" Or vals(4) = "H") Then
            Set_Result_PictureBox.Image = My.Resources.Wrong_sign
            MsgBox("Check fifth field from command string!", MsgBoxStyle.Exclamation, "Warning !")
            Application.DoEvents()
            Set_Result_PictureBox.Image = Nothing
            Bq40z50_Panel.Focus()
            Return
        End If
        ' A name longer than 24 characters rejects the whole command, and nothing is stored for
        ' the slot.
        If vals(5).Length > 24 Then
            vals(5) = Strings.Left(vals(5), 24)
            Set_Result_PictureBox.Image = My.Resources.Wrong_sign
            MsgBox("Max text lenght for field six is 24 characters.", MsgBoxStyle.Exclamation, "Warning !")
            Application.DoEvents()
            Set_Result_PictureBox.Image = Nothing
            Bq40z50_Panel.Focus()
            Return
        End If
        ' A unit longer than five characters also rejects the command without changing the slot.
        If vals(6).Length > 5 Then
            vals(6) = Strings.Left(vals(6), 5)
            Set_Result_PictureBox.Image = My.Resources.Wrong_sign
            MsgBox("Max text lenght for field seven is 5 characters.", MsgBoxStyle.Exclamation, "Warning !")
            Application.DoEvents()
            Set_Result_PictureBox.Image = Nothing
            Bq40z50_Panel.Focus()
            Return
        End If

        ' Slot n uses array index n - 1 (0 to 5) in the command arrays, and controls whose names
        ' end in n.
        Custom_GroupBox.Controls("Label_Custom_Name_" & CInt(vals(0))).Text = vals(5)
        CystomCommandType(CInt(vals(0)) - 1) = vals(1)
        ' The hex text is parsed with the "&h" prefix: "0A" is stored as byte 10.
        CustomCommand(CInt(vals(0)) - 1) = CByte("&h" & vals(2))
        CustomData(CInt(vals(0)) - 1) = CInt(vals(3))
        CustomType(CInt(vals(0)) - 1) = vals(4)
        Custom_GroupBox.Controls("Label_Custom_Unit_" & CInt(vals(0))).Text = vals(6)
        Custom_GroupBox.Controls("Label_Custom_Name_" & CInt(vals(0))).Enabled = True
        Custom_GroupBox.Controls("Label_Custom_Val_" & CInt(vals(0))).Enabled = True
        Custom_GroupBox.Controls("Label_Custom_Unit_" & CInt(vals(0))).Enabled = True
        DirectCast(Custom_GroupBox.Controls("CheckBox_Custom_Log_" & CInt(vals(0))), CheckBox).Enabled = True
        DirectCast(Custom_GroupBox.Controls("CheckBox_Scan_Custom_" & CInt(vals(0))), CheckBox).Enabled = True

        ' Stores the normalized command string, for example "2,M,0A,2,U,Voltage,mV", on the name
        ' label. Ctrl+click on Set copies these strings.
        ToolTip.SetToolTip(Custom_GroupBox.Controls("Label_Custom_Name_" & CInt(vals(0))),
                           vals(0) & "," & vals(1) & "," & vals(2) & "," & vals(3) & "," & vals(4) & "," & vals(5) & "," & vals(6))
        Set_Result_PictureBox.Image = My.Resources.green_check_mark
        MsgBox("Command field " & CInt(vals(0)) & " was successfuly set.", MsgBoxStyle.Information, "")
        Application.DoEvents()
        Custom_Set_TextBox.Text = ""
        Set_Result_PictureBox.Image = Nothing
        Bq40z50_Panel.Focus()
    End Sub

    'tooltip copying data ------------------------------------------------------------------------------------------------------------------------
    Private Sub Label_Custom_Val_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Custom_Val_1.Click

        ' Ctrl+click copies the slot name together with the tooltip on its value label. A plain
        ' click does nothing.
        If GetKeyState(VK_CONTROL) < 0 Then

            Clipboard.SetText(Label_Custom_Name_1.Text & ": " & ToolTip.GetToolTip(Label_Custom_Val_1))
        End If
    End Sub
    ''' <summary>
    ''' Same Ctrl+click copy for slot 2. Slots 3 to 6 below follow the same pattern with their own
    ''' labels.
    ''' </summary>
    Private Sub Label_Custom_Val_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Custom_Val_2.Click

        If GetKeyState(VK_CONTROL) < 0 Then

            Clipboard.SetText(Label_Custom_Name_2.Text & ": " & ToolTip.GetToolTip(Label_Custom_Val_2))
        End If
    End Sub
    Private Sub Label_Custom_Val_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Custom_Val_3.Click

        If GetKeyState(VK_CONTROL) < 0 Then

            Clipboard.SetText(Label_Custom_Name_3.Text & ": " & ToolTip.GetToolTip(Label_Custom_Val_3))
        End If
    End Sub
    Private Sub Label_Custom_Val_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Custom_Val_4.Click

        If GetKeyState(VK_CONTROL) < 0 Then

            Clipboard.SetText(Label_Custom_Name_4.Text & ": " & ToolTip.GetToolTip(Label_Custom_Val_4))
        End If
    End Sub
    Private Sub Label_Custom_Val_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Custom_Val_5.Click

        If GetKeyState(VK_CONTROL) < 0 Then

            Clipboard.SetText(Label_Custom_Name_5.Text & ": " & ToolTip.GetToolTip(Label_Custom_Val_5))
        End If
    End Sub
    ''' <summary>
    ''' Slot 6 copy. A slot reset by "*" has an empty value tooltip, so only the name and ": " are
    ''' copied.
    ''' </summary>
    Private Sub Label_Custom_Val_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Custom_Val_6.Click

        If GetKeyState(VK_CONTROL) < 0 Then

            Clipboard.SetText(Label_Custom_Name_6.Text & ": " & ToolTip.GetToolTip(Label_Custom_Val_6))
        End If
    End Sub
    ''' <summary>
    ''' Ctrl+click on the group box copies FuelGaugeInfoString with a fixed prefix.
    ''' </summary>
    Private Sub BattFuelgaugeInfoGroupBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BattFuelgaugeInfoGroupBox.Click
        If GetKeyState(VK_CONTROL) < 0 Then
            Clipboard.SetText("Fuelgauge Info string: " & FuelGaugeInfoString)
        End If
    End Sub
End Class
