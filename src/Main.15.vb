Imports System.Management
Imports System.Math
Imports System.Windows.Forms.DataVisualization.Charting


Partial Public Class Main
    Inherits System.Windows.Forms.Form

    '******************************************************************************
    'Subroutine enables or disables the Checkbox's and options on the Bq40z50,
    'Bq27742 or Bq27z561 screens - used before and after polling data
    'from the device
    '*******************************************************************************
    Private Sub EnableDisableCheckBoxes(ByVal EnableDisable As Boolean)
        ' Below disables checkboxe's according to the selected polling method
        ' for Termination and cycle count events
        Dim AutoCycleLocked As New System.Collections.Generic.List(Of CheckBox)

        If AutoCycleCheckTimer.Enabled = True Then
            ' Autocycling is about to begin or is in progress. Check
            ' and disable checkbox's as needed for cycling operations.
            '
            ' Set Cycle Battery, Logging Interval and Temperature
            ' delay boxes to checked and disabled.
            CheckBox110.Checked = True
            ' While autocycling, the Cycle Battery, Logging Interval and Temperature delay boxes
            ' are forced checked whatever EnableDisable is.
            CheckBox116.Checked = True
            CheckBox123.Checked = True
            CheckBox110.Enabled = False
            CheckBox116.Enabled = False
            CheckBox123.Enabled = False
            AutoCycleLocked.AddRange({CheckBox110, CheckBox116, CheckBox123})
            KeepScanning.Enabled = False
            RelayBoardOnOff.Enabled = False
            RelayBoardToolStripMenuItem.Enabled = False

            ' These branches match the exact label text set on Auto_Cycle_Setup. If that wording
            ' changes, nothing here matches and the SOC boxes stay as they were.
            If Auto_Cycle_Setup.CheckBox14_RSOC_ASOC.Text = "Absolute State Of Charge rises above" _
            Or Auto_Cycle_Setup.CheckBox1_RSOC_ASOC.Text = "Absolute State Of Charge drops below" Then
                ' ASOC boxes were set by user for charging and or discharging
                ' Enable ASOC box, set checked and disable interactive
                ' functionality.
                CheckBox115.Checked = True
                CheckBox115.Enabled = False
                AutoCycleLocked.Add(CheckBox115)
            End If

            If Auto_Cycle_Setup.CheckBox14_RSOC_ASOC.Text = "Relative State Of Charge rises above" _
            Or Auto_Cycle_Setup.CheckBox1_RSOC_ASOC.Text = "Relative State Of Charge drops below" Then
                ' RSOC boxes were set by user for charging and or discharging
                ' Enable RSOC box, set checked and disable interactive
                ' functionality.
                CheckBox114.Checked = True
                CheckBox114.Enabled = False
                AutoCycleLocked.Add(CheckBox114)
            End If

            ' The pulsing tests are separate Ifs from the charge and discharge tests. Both may hit
            ' the same box, and setting it twice does no harm.
            If Auto_Cycle_Setup.RSOC_ASOCPulsingStartCheckBox.Text = "Absolute State Of Charge drops below" Or _
            Auto_Cycle_Setup.RSOC_ASOCPulsingStopCheckBox.Text = "Absolute State Of Charge drops below" Then
                ' ASOC boxes were set by user for Pulsing the battery
                ' Enable ASOC box, set checked and disable interactive
                ' functionality.
                CheckBox115.Checked = True
                CheckBox115.Enabled = False
                AutoCycleLocked.Add(CheckBox115)
            End If

            If Auto_Cycle_Setup.RSOC_ASOCPulsingStartCheckBox.Text = "Relative State Of Charge drops below" Or _
            Auto_Cycle_Setup.RSOC_ASOCPulsingStopCheckBox.Text = "Relative State Of Charge drops below" Then
                ' RSOC boxes were set by user for Pulsing the battery
                ' Enable RSOC box, set checked and disable interactive
                ' functionality.
                CheckBox114.Checked = True
                CheckBox114.Enabled = False
                AutoCycleLocked.Add(CheckBox114)
            End If

        Else
            ' Autocycle is not enabled. Enable or disable checkbox's 
            ' as requested during pre and post autocycling.
            '
            CheckBox110.Enabled = EnableDisable
            CheckBox116.Enabled = EnableDisable
            CheckBox123.Enabled = EnableDisable
            KeepScanning.Enabled = EnableDisable
            RelayBoardOnOff.Enabled = EnableDisable
            RelayBoardToolStripMenuItem.Enabled = EnableDisable
            If Auto_Cycle_Setup.CheckBox14_RSOC_ASOC.Text = "Absolute State Of Charge rises above" _
            Or Auto_Cycle_Setup.CheckBox1_RSOC_ASOC.Text = "Absolute State Of Charge drops below" Then
                ' ASOC boxes were set by user for charging and or discharging
                ' Enable/disable ASOC box as requested by parameter 
                CheckBox115.Enabled = EnableDisable
            End If

            If Auto_Cycle_Setup.CheckBox14_RSOC_ASOC.Text = "Relative State Of Charge rises above" _
            Or Auto_Cycle_Setup.CheckBox1_RSOC_ASOC.Text = "Relative State Of Charge drops below" Then
                ' RSOC boxes were set by user for charging and or discharging
                ' Enable/disable RSOC box as requested by parameter 
                CheckBox114.Enabled = EnableDisable
            End If

            If Auto_Cycle_Setup.RSOC_ASOCPulsingStartCheckBox.Text = "Absolute State Of Charge drops below" Or _
            Auto_Cycle_Setup.RSOC_ASOCPulsingStopCheckBox.Text = "Absolute State Of Charge drops below" Then
                ' ASOC boxes were set by user for Pulsing the battery
                ' Enable/disable ASOC box as requested by parameter 
                CheckBox115.Enabled = EnableDisable
            End If

            If Auto_Cycle_Setup.RSOC_ASOCPulsingStartCheckBox.Text = "Relative State Of Charge drops below" Or _
            Auto_Cycle_Setup.RSOC_ASOCPulsingStopCheckBox.Text = "Relative State Of Charge drops below" Then
                ' RSOC boxes were set by user for Pulsing the battery
                ' Enable/disable RSOC box as requested by parameter 
                CheckBox114.Enabled = EnableDisable
            End If
        End If

        ' Below disables/enables all scan checkbox's and Menu Option Strips.
        Dim MyCheckBoxes() As CheckBox = {CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5, CheckBox6, CheckBox7, CheckBox8, CheckBox9, CheckBox10, _
                                       CheckBox11, CheckBox12, CheckBox13, CheckBox14, CheckBox15, CheckBox16, CheckBox17, CheckBox18, CheckBox19, CheckBox20, CheckBox21, _
                                       CheckBox22, CheckBox23, CheckBox24, CheckBox25, CheckBox26, CheckBox27, CheckBox36, CheckBox50, CheckBox51, CheckBox52, _
                                       CheckBox53, CheckBox54, CheckBox55, CheckBox56, CheckBox57, CheckBox58, CheckBox59, CheckBox60, CheckBox61, CheckBox62, _
                                       CheckBox63, CheckBox64, CheckBox65, CheckBox66, CheckBox67, CheckBox68, CheckBox69, CheckBox70, CheckBox71, CheckBox72, _
                                       CheckBox73, CheckBox74, CheckBox75, CheckBox76, CheckBox77, CheckBox78, CheckBox79, CheckBox80, CheckBox81, CheckBox82, _
                                       CheckBox83, CheckBox84, CheckBox85, CheckBox86, CheckBox87, CheckBox88, CheckBox89, CheckBox101, CheckBox102, CheckBox103, _
                                       CheckBox104, CheckBox105, CheckBox106, CheckBox107, CheckBox108, CheckBox109, CheckBox110, CheckBox111, CheckBox112, CheckBox113, _
                                       CheckBox114, CheckBox115, CheckBox116, CheckBox117, CheckBox118, CheckBox119, CheckBox120, CheckBox121, CheckBox122, CheckBox123, _
                                       CheckBox124, CheckBox125, CheckBox126, CheckBox127, CheckBox136, CheckBox150, CheckBox151, CheckBox152, CheckBox153, CheckBox154, _
                                       CheckBox155, CheckBox156, CheckBox157, CheckBox158, CheckBox159, CheckBox160, CheckBox161, CheckBox162, CheckBox163, CheckBox164, _
                                       CheckBox165, CheckBox166, CheckBox167, CheckBox168, CheckBox169, CheckBox170, CheckBox171, CheckBox172, CheckBox173, CheckBox174, _
                                       CheckBox175, CheckBox176, CheckBox177, CheckBox178, CheckBox179, CheckBox180, CheckBox181, CheckBox182, CheckBox183, CheckBox184, _
                                       CheckBox185, CheckBox186, CheckBox187, CheckBox188, CheckBox189}
        ' The array is rebuilt on every call. UBound gives the last index, so the loop covers
        ' every listed box.
        For i = 0 To UBound(MyCheckBoxes)
            MyCheckBoxes(i).Enabled = EnableDisable And Not AutoCycleLocked.Contains(MyCheckBoxes(i))
        Next
        OptionsToolStripMenuItem.Enabled = EnableDisable
        ToolsToolStripMenuItem.Enabled = EnableDisable
        ConnectToAardvarkToolStripMenuItem.Enabled = EnableDisable
        RelayBoardToolStripMenuItem.Enabled = EnableDisable
        FuelGaugeTypeToolStripMenuItem.Enabled = EnableDisable

        ' Below disables/enables all checkbox's on GroubBox LifetimeDataBlock1
        For i = 1 To 19
            ' If any name in 1 to 19 is not on this group box, the lookup yields Nothing and the
            ' next line throws. The loop bound must match the designer names.
            Dim MyCheckBox As CheckBox = LifetimeDataBlock1_GroupBox.Controls("CheckBox_LT1_Log_" & i)
            MyCheckBox.Enabled = EnableDisable
        Next

        ' Below disables/enables all checkbox's on GroubBox LifetimeDataBlock2
        For i = 1 To 8
            Dim MyCheckBox As CheckBox = LifetimeDataBlock2_GroupBox.Controls("CheckBox_LT2_Log_" & i)
            MyCheckBox.Enabled = EnableDisable
        Next

        ' Below disables/enables all checkbox's on GroubBox LifetimeDataBlock3
        Dim MaxBoxes As Int32
        ' This keys on the first character of VerValue.Text only. A leading "3" limits the group
        ' to box 1. Any other text, including empty text, toggles all 8.
        If Microsoft.VisualBasic.Left(VerValue.Text, 1) = "3" Then
            MaxBoxes = 1 ' Bq27z561-R1
        Else
            MaxBoxes = 8
        End If
        For i = 1 To MaxBoxes
            Dim MyCheckBox As CheckBox = LifetimeDataBlock3_GroupBox.Controls("CheckBox_LT3_Log_" & i)
            MyCheckBox.Enabled = EnableDisable
        Next

        ' Below disables/enables all checkbox's on GroubBox LifetimeDataBlock4
        For i = 1 To 16
            Dim MyCheckBox As CheckBox = LifetimeDataBlock4_GroupBox.Controls("CheckBox_LT4_Log_" & i)
            MyCheckBox.Enabled = EnableDisable
        Next

        ' Below disables/enables all checkbox's on GroubBox LifetimeDataBlock5
        For i = 1 To 16
            Dim MyCheckBox As CheckBox = LifetimeDataBlock5_GroupBox.Controls("CheckBox_LT5_Log_" & i)
            MyCheckBox.Enabled = EnableDisable
        Next

        ' Below disables/enables all checkbox's on GroubBox DAStatus1
        For i = 1 To 16
            Dim MyCheckBox As CheckBox = DAStatus1_GroupBox.Controls("CheckBox_DAStat1_Log_" & i)
            MyCheckBox.Enabled = EnableDisable
        Next

        ' Below disables/enables all checkbox's on GroubBox DAStatus2
        If Microsoft.VisualBasic.Left(VerValue.Text, 1) = "1" Then
            MaxBoxes = 7 ' Bq27z546-R1
        Else
            MaxBoxes = 8
        End If
        For i = 1 To MaxBoxes
            Dim MyCheckBox As CheckBox = DAStatus2_GroupBox.Controls("CheckBox_DAStat2_Log_" & i)
            MyCheckBox.Enabled = EnableDisable
        Next

        ' Below disables/enables all checkbox's on GroubBox Custom
        For i = 1 To 6
            ' Only slots whose label was changed from the default "Custom n" are toggled. Unnamed
            ' slots keep whatever Enabled state they already had.
            If Custom_GroupBox.Controls("Label_Custom_Name_" & i).Text <> "Custom " & i Then
                Dim MyCheckBox As CheckBox = Custom_GroupBox.Controls("CheckBox_Custom_Log_" & i)
                MyCheckBox.Enabled = EnableDisable
                Dim MyCheckBox2 As CheckBox = Custom_GroupBox.Controls("CheckBox_Scan_Custom_" & i)
                MyCheckBox2.Enabled = EnableDisable
            End If
        Next

        ' These follow EnableDisable even when no custom slot has been named.
        Custom_Set_TextBox.Enabled = EnableDisable
        Set_Button.Enabled = EnableDisable

        ' Below disables/enables all checkbox's on System Data - Lifetime Data
        CheckBox_Scan_LT1.Enabled = EnableDisable
        CheckBox_Scan_LT2.Enabled = EnableDisable
        CheckBox_Scan_LT3.Enabled = EnableDisable
        CheckBox_Scan_LT4.Enabled = EnableDisable
        CheckBox_Scan_LT5.Enabled = EnableDisable

        ' Below disables/enables all checkbox's on System Data - Device Information
        CheckBox_Scan_DAStat1.Enabled = EnableDisable
        CheckBox_Scan_DAStat2.Enabled = EnableDisable

        ' Below disables/enables all checkbox's on Static Data
        For i = 200 To 270
            ' All 71 names, CheckBox200 to CheckBox270, must exist directly on Bq27z561R1_Panel. A
            ' missing one makes the lookup return Nothing and throws.
            Dim MyCheckBox As CheckBox = Bq27z561R1_Panel.Controls("CheckBox" & i)
            MyCheckBox.Enabled = EnableDisable
        Next

        ' Below disables/enables all checkbox's on Dynamic Data
        For i = 300 To 370
            ' Same rule for CheckBox300 to CheckBox370. CountCheckedBars reads this same range for
            ' the Bq27z561 step count.
            Dim MyCheckBox As CheckBox = Bq27z561R1_Panel.Controls("CheckBox" & i)
            MyCheckBox.Enabled = EnableDisable
        Next

        ' Below disables/enables Source Meter Options
        TSP_Instrument_Setup.Display_TSP_Values.Enabled = EnableDisable
        TSP_Instrument_Setup.Use_TSP_Instrument_Setup.Enabled = EnableDisable
        TSP_Instrument_Setup.COMPortTabPage.Enabled = EnableDisable
        TSP_Instrument_Setup.USBPortTabPage.Enabled = EnableDisable
        TSP_Instrument_Setup.COMPortRadioButton.Enabled = EnableDisable
        TSP_Instrument_Setup.USBPortRadioButton.Enabled = EnableDisable
        TSP_Instrument_Setup.TSP_Init_GroupBox.Enabled = EnableDisable
        TSP_Instrument_Setup.Enable_Disable_Output_GroupBox.Enabled = EnableDisable
        TSP_Instrument_Setup.Start_Charge_GroupBox.Enabled = EnableDisable
        TSP_Instrument_Setup.Start_Charge2_GroupBox.Enabled = EnableDisable
        TSP_Instrument_Setup.Start_DisCharge_GroupBox.Enabled = EnableDisable
        TSP_Instrument_Setup.Start_DisCharge2_GroupBox.Enabled = EnableDisable
        TSP_Instrument_Setup.TSP_V_Read_GroupBox.Enabled = EnableDisable
        TSP_Instrument_Setup.TSP_I_Read_GroupBox.Enabled = EnableDisable
        TSP_Instrument_Setup.Import_Button.Enabled = EnableDisable
        TSP_Ins_CheckBox_1.Enabled = EnableDisable
        TSP_Ins_CheckBox_2.Enabled = EnableDisable
        TSP_Ins_CheckBox_11.Enabled = EnableDisable
        TSP_Ins_CheckBox_22.Enabled = EnableDisable


        'RelayBoard options
        RelayBoardOnOff.Enabled = EnableDisable And Not AutoCycleCheckTimer.Enabled
        ControlRelayBoardToolStripMenuItem.Enabled = EnableDisable And Not AutoCycleCheckTimer.Enabled
        RelayBoardToolStripMenuItem.Enabled = EnableDisable And Not AutoCycleCheckTimer.Enabled

        TargetAddressTextBox.Enabled = EnableDisable

        ' Precedence matters here. When the logging timer runs, these controls follow
        ' EnableDisable. Otherwise, when only the scanning timer runs, they flip from their
        ' current state and ignore EnableDisable. If neither timer runs, they are left alone.
        If LoggingIntervalTimer.Enabled = True Then
            FuelGauge_ComboBox.Enabled = EnableDisable
            FuelGaugeTypeToolStripMenuItem.Enabled = EnableDisable
            RefreshButton.Enabled = EnableDisable
            UnlockButton.Enabled = EnableDisable
            Command_Send_Button.Enabled = EnableDisable

        ElseIf ScaningIntervalTimer.Enabled = True Then
            ' This is a toggle, not a set. Each call flips the five controls, so calls must come
            ' in pairs, one before scanning and one after. An extra or missing call leaves them
            ' inverted.
            If Not FuelGauge_ComboBox.Enabled Then
                FuelGauge_ComboBox.Enabled = True
                ' This overrides the value FuelGaugeTypeToolStripMenuItem got from EnableDisable
                ' earlier in this routine.
                FuelGaugeTypeToolStripMenuItem.Enabled = True
                RefreshButton.Enabled = True
                UnlockButton.Enabled = True
                Command_Send_Button.Enabled = True
            Else
                FuelGauge_ComboBox.Enabled = False
                FuelGaugeTypeToolStripMenuItem.Enabled = False
                RefreshButton.Enabled = False
                UnlockButton.Enabled = False
                Command_Send_Button.Enabled = False
            End If
        End If
    End Sub

    '* Subroutine is used for a progress bar
    '********************************************************************
    'Subroutine counts how many scan boxes are checked
    '********************************************************************
    Public Sub CountCheckedBars()
        ' This sets TaskProgressBarStep as 100 divided by the number of items to scan for the
        ' selected gauge.
        Dim ChkBoxTotCount As Double
        Dim CheckBoxIncr As Integer

        ChkBoxTotCount = 0

        ' The first true Case wins. With SelectedIndex -1 or above 2, the count stays 0 and
        ' TaskProgressBarStep keeps its previous value.
        Select Case True

            ' The Bq40z50 count can reach 27 boxes (101 to 127), plus 136, plus 6 (150 to 155),
            ' plus 7 scan boxes. That is 41 in all, giving a step of about 2.44.
            Case FuelGauge_ComboBox.SelectedIndex = 0
                ' Bq40z50
                For CheckBoxIncr = 101 To 127
                    Dim MyCheckBox1 As CheckBox = Bq40z50_Panel.Controls("CheckBox" & CheckBoxIncr)
                    If MyCheckBox1.Checked = True Then ChkBoxTotCount = ChkBoxTotCount + 1
                Next

                If FuelGauge_ComboBox.SelectedIndex = 0 Then
                    If CheckBox136.Checked = True Then ChkBoxTotCount = ChkBoxTotCount + 1
                    For CheckBoxIncr = 150 To 155
                        Dim MyCheckBox1 As CheckBox = Bq40z50_Panel.Controls("CheckBox" & CheckBoxIncr)
                        If MyCheckBox1.Checked = True Then ChkBoxTotCount = ChkBoxTotCount + 1
                    Next

                    If CheckBox_Scan_LT1.Checked = True Then ChkBoxTotCount = ChkBoxTotCount + 1
                    If CheckBox_Scan_LT2.Checked = True Then ChkBoxTotCount = ChkBoxTotCount + 1
                    If CheckBox_Scan_LT3.Checked = True Then ChkBoxTotCount = ChkBoxTotCount + 1
                    If CheckBox_Scan_LT4.Checked = True Then ChkBoxTotCount = ChkBoxTotCount + 1
                    If CheckBox_Scan_LT5.Checked = True Then ChkBoxTotCount = ChkBoxTotCount + 1
                    If CheckBox_Scan_DAStat1.Checked = True Then ChkBoxTotCount = ChkBoxTotCount + 1
                    If CheckBox_Scan_DAStat2.Checked = True Then ChkBoxTotCount = ChkBoxTotCount + 1
                End If

                ' Bq27742
            Case FuelGauge_ComboBox.SelectedIndex = 1
                For CheckBoxIncr = 156 To 189
                    Dim MyCheckBox1 As CheckBox = Bq27742G1_Panel.Controls("CheckBox" & CheckBoxIncr)
                    If MyCheckBox1.Checked = True Then ChkBoxTotCount = ChkBoxTotCount + 1
                Next

                ' A fixed 2 is added whatever is checked, so this gauge never yields a zero count.
                ' With 8 boxes checked the total is 10 and the step is 10. The maximum is 34 + 2 =
                ' 36.
                ChkBoxTotCount = ChkBoxTotCount + 2
                ' Bq27z561
            Case FuelGauge_ComboBox.SelectedIndex = 2
                For CheckBoxIncr = 300 To 370
                    Dim MyCheckBox1 As CheckBox = Bq27z561R1_Panel.Controls("CheckBox" & CheckBoxIncr)
                    If MyCheckBox1.Checked = True Then ChkBoxTotCount = ChkBoxTotCount + 1
                Next

                ' A fixed 3 is added whatever is checked. With 5 boxes checked the total is 8 and
                ' the step is 12.5. The maximum is 71 + 3 = 74.
                ChkBoxTotCount = ChkBoxTotCount + 3

        End Select

        ' The guard avoids dividing by zero. When nothing is counted, the previous step value is
        ' left in place.
        If ChkBoxTotCount > 0 Then TaskProgressBarStep = 100 / ChkBoxTotCount
        Exit Sub
    End Sub


End Class
