' Makes the Scan and Log column headers work as all/none toggles, and builds a comma-separated log
' in memory with one row per tick of LoggingIntervalTimer. A header click works by firing the
' matching Set All or Set None menu item, and two Boolean fields remember which way the next click
' goes. All four header handlers do nothing while AutoCycleCheckTimer is enabled. Each tick adds a
' row to the shared txtFileContents string and then clears DataisSaved; the row's columns depend
' on the gauge chosen in FuelGauge_ComboBox and on which log checkboxes are ticked. Sample must be
' zero before the first tick of a run, because that is the only point where StartTime is reset.
Imports VB = Microsoft.VisualBasic
Imports Ivi.Visa.Interop
Imports Microsoft.Office.Interop
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The all/none state that the Scan and Log column headers toggle.
    ''' </summary>
    Private ScanCheckBoxes, LogCheckBoxes As Boolean
    ' Time of the first row of a log run.
    Private StartTime As Date

    ''' <summary>
    ''' Header click for the Scan column. ScanColumn2_Click repeats this body exactly, so any change
    ''' here must be made in both. PerformClick raises the menu item's Click event, so the
    ''' checkboxes are actually ticked or cleared by that item's handler, not here.
    ''' </summary>
    Private Sub ScanColumn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScanColumn1.Click

        ' Header clicks are ignored while AutoCycleCheckTimer runs, so the selection cannot change
        ' in the middle of an automatic cycle. The toggle flags also stay as they were.
        If Not AutoCycleCheckTimer.Enabled Then
            ' ScanCheckBoxes records the result of the last header click, not the real state of
            ' the boxes. If the boxes were ticked by hand, the first header click still goes to
            ' "all".
            If Not ScanCheckBoxes Then
                SetScanAllToolStripMenuItem.PerformClick()
                ScanCheckBoxes = True
            Else
                SetScanNoneToolStripMenuItem.PerformClick()
                ' Clearing the scan selection also resets LogCheckBoxes. This keeps the log flag
                ' True only while the scan flag is True, so the next Log header click goes to
                ' "all" again.
                ScanCheckBoxes = False
                LogCheckBoxes = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same as ScanColumn1_Click, for the second Scan header. Both headers share one ScanCheckBoxes
    ''' flag, so a click on either one flips the state for both.
    ''' </summary>
    Private Sub ScanColumn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScanColumn2.Click

        If Not AutoCycleCheckTimer.Enabled Then
            If Not ScanCheckBoxes Then
                SetScanAllToolStripMenuItem.PerformClick()
                ScanCheckBoxes = True
            Else
                SetScanNoneToolStripMenuItem.PerformClick()
                ScanCheckBoxes = False
                LogCheckBoxes = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Log header handler. LogColumn2_Click has the same body and shares the LogCheckBoxes flag, so
    ''' the two Log headers toggle together.
    ''' </summary>
    Private Sub LogColumn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogColumn1.Click

        If Not AutoCycleCheckTimer.Enabled Then
            If Not LogCheckBoxes Then
                SetLogAllToolStripMenuItem.PerformClick()
                ' Setting all logging on also sets ScanCheckBoxes, so the next Scan header click
                ' clears the boxes instead of selecting them. The flags therefore keep the rule
                ' that Log-all implies Scan-all.
                LogCheckBoxes = True
                ScanCheckBoxes = True
            Else
                ' Clearing the log selection leaves ScanCheckBoxes alone, so scanning stays
                ' selected and only the log flag flips.
                SetLogNoneToolStripMenuItem.PerformClick()
                LogCheckBoxes = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same as LogColumn1_Click, for the second Log header.
    ''' </summary>
    Private Sub LogColumn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogColumn2.Click

        If Not AutoCycleCheckTimer.Enabled Then
            If Not LogCheckBoxes Then
                SetLogAllToolStripMenuItem.PerformClick()
                LogCheckBoxes = True
                ScanCheckBoxes = True
            Else
                SetLogNoneToolStripMenuItem.PerformClick()
                LogCheckBoxes = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Adds one row to txtFileContents on each tick. Nothing is written to disk here; setting
    ''' DataisSaved to False at the end marks the buffer as holding unsaved rows.
    ''' </summary>
    Private Sub LoggingIntervalTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoggingIntervalTimer.Tick

        ' Sample is zero only before the first row of a run, so StartTime is taken once per run.
        ' Sample must be set back to zero before a new run, or elapsed times keep counting from
        ' the old start.
        If Sample = 0 Then
            StartTime = Now
        End If
        ' The increment comes after the zero check, so the first row has Sample 1 and ElapsedTime
        ' 0.
        Sample += 1
        ' DateDiff with "s" returns whole seconds as a Long. A start at 10:00:00 and a current
        ' time of 10:01:05 give 65. Sample counts ticks, not seconds, so the two columns drift
        ' apart if ticks arrive late.
        Dim ElapsedTime As Long = DateDiff("s", StartTime, Now)
        ' The gauge index picks the set of columns. Any index other than 0, 1 or 2, such as -1
        ' when nothing is selected, adds no row, but DataisSaved is still cleared below.
        Select Case FuelGauge_ComboBox.SelectedIndex
            Case 0 '****************** bq40z50 ******************

                ' Every row starts with the sample number, a 24-hour timestamp and the elapsed
                ' seconds, each followed by a comma. The trim at the end of each case relies on
                ' that trailing comma.
                txtFileContents = txtFileContents & Sample & "," & Format(Now, "MM/dd/yyyy HH:mm:ss") & "," & ElapsedTime & ","

                ' Each ticked checkbox adds the current text of its value label as one column, in
                ' the order of these lines. Reordering the lines shifts the columns of every later
                ' row. Values shown as hex get a "0x" prefix, and an empty label still produces an
                ' empty column.
                If CheckBox1.Checked Then txtFileContents = txtFileContents & "0x" & ManufacturerAccessValue.Text & ","
                If CheckBox2.Checked Then txtFileContents = txtFileContents & RemainingCapAlarmValue.Text & ","
                If CheckBox3.Checked Then txtFileContents = txtFileContents & RemainingTimeAlarmValue.Text & ","
                If CheckBox4.Checked Then txtFileContents = txtFileContents & "0x" & BatMod_ManStaus_Value.Text & ","
                If CheckBox5.Checked Then txtFileContents = txtFileContents & AtRateValue.Text & ","
                If CheckBox6.Checked Then txtFileContents = txtFileContents & AtRateTimetoFullValue.Text & ","
                If CheckBox7.Checked Then txtFileContents = txtFileContents & AtRateTimetoEmptyValue.Text & ","
                If CheckBox8.Checked Then txtFileContents = txtFileContents & AtRateOKValue.Text & ","
                If CheckBox9.Checked Then txtFileContents = txtFileContents & TemperatureValue.Text & ","
                If CheckBox10.Checked Then txtFileContents = txtFileContents & VoltageValue.Text & ","
                If CheckBox11.Checked Then txtFileContents = txtFileContents & CurrentValue.Text & ","
                If CheckBox12.Checked Then txtFileContents = txtFileContents & AverageCurrentValue.Text & ","
                If CheckBox13.Checked Then txtFileContents = txtFileContents & MaxErrorValue.Text & ","
                If CheckBox14.Checked Then txtFileContents = txtFileContents & RSOCValue.Text & ","
                If CheckBox15.Checked Then txtFileContents = txtFileContents & ASOCValue.Text & ","
                If CheckBox16.Checked Then txtFileContents = txtFileContents & RemainingCapacityValue.Text & ","
                If CheckBox17.Checked Then txtFileContents = txtFileContents & FullChargeCapacityValue.Text & ","
                If CheckBox18.Checked Then txtFileContents = txtFileContents & RunTimetoEmptyValue.Text & ","
                If CheckBox19.Checked Then txtFileContents = txtFileContents & AverageTimetoEmptyValue.Text & ","
                If CheckBox20.Checked Then txtFileContents = txtFileContents & AverageTimetoFullValue.Text & ","
                If CheckBox21.Checked Then txtFileContents = txtFileContents & ChargingCurrentValue.Text & ","
                If CheckBox22.Checked Then txtFileContents = txtFileContents & ChargingVoltageValue.Text & ","
                If CheckBox23.Checked Then txtFileContents = txtFileContents & "0x" & BatteryStatusValue.Text & ","
                If CheckBox24.Checked Then txtFileContents = txtFileContents & CycleCountValue.Text & ","
                If CheckBox25.Checked Then txtFileContents = txtFileContents & CellVoltage1Value.Text & ","
                If CheckBox26.Checked Then txtFileContents = txtFileContents & CellVoltage2Value.Text & ","
                If CheckBox27.Checked Then txtFileContents = txtFileContents & CellVoltage3Value.Text & ","
                If FuelGauge_ComboBox.SelectedIndex = 0 Then
                    If CheckBox36.Checked Then txtFileContents = txtFileContents & Cell4Voltage_Value.Text & ","
                    If CheckBox50.Checked Then txtFileContents = txtFileContents & "0x" & bq40z50_Charging_Gauging_Status_Value.Text & ","
                    If CheckBox51.Checked Then txtFileContents = txtFileContents & "0x" & bq40z50_OperationStatus_Value.Text & ","
                    If CheckBox52.Checked Then txtFileContents = txtFileContents & "0x" & bq40z50_PermFailureStatus_Value.Text & ","
                    If CheckBox53.Checked Then txtFileContents = txtFileContents & "0x" & bq40z50_PFAlert_Value.Text & ","
                    If CheckBox54.Checked Then txtFileContents = txtFileContents & "0x" & bq40z50_SafetyStatus_Value.Text & ","
                    If CheckBox55.Checked Then txtFileContents = txtFileContents & "0x" & bq40z50_SafetyAlert_Value.Text & ","
                    ' The lifetime and status blocks find their controls by building names.
                    ' Controls(key) searches only the group box's direct children, so
                    ' CheckBox_LT1_Log_n and Label_LT1_Val_n must both exist there for each n from
                    ' 1 to 19. If one is missing, the lookup returns Nothing and reading Checked
                    ' or Text throws.
                    For index = 1 To 19
                        If CType(LifetimeDataBlock1_GroupBox.Controls("CheckBox_LT1_Log_" & CStr(index)), CheckBox).Checked Then txtFileContents = txtFileContents & LifetimeDataBlock1_GroupBox.Controls("Label_LT1_Val_" & CStr(index)).Text & ","
                    Next
                    ' Block 2 has 8 numbered entries, while blocks 4 and 5 and DA status 1 have 16
                    ' each. Each loop bound must match the number of named control pairs in its
                    ' group box.
                    For index = 1 To 8
                        If CType(LifetimeDataBlock2_GroupBox.Controls("CheckBox_LT2_Log_" & CStr(index)), CheckBox).Checked Then txtFileContents = txtFileContents & LifetimeDataBlock2_GroupBox.Controls("Label_LT2_Val_" & CStr(index)).Text & ","
                    Next
                    Dim k As Integer
                    ' Only the first character of VerValue.Text is tested. Text starting with "3"
                    ' logs just entry 1 of block 3, and any other text logs entries 1 to 8. For
                    ' example, "3.1" gives k = 1 and "2.0" gives k = 8.
                    If Microsoft.VisualBasic.Left(VerValue.Text, 1) = "3" Then
                        k = 1
                    Else
                        k = 8
                    End If
                    For index = 1 To k
                        If CType(LifetimeDataBlock3_GroupBox.Controls("CheckBox_LT3_Log_" & CStr(index)), CheckBox).Checked Then txtFileContents = txtFileContents & LifetimeDataBlock3_GroupBox.Controls("Label_LT3_Val_" & CStr(index)).Text & ","
                    Next
                    For index = 1 To 16
                        If CType(LifetimeDataBlock4_GroupBox.Controls("CheckBox_LT4_Log_" & CStr(index)), CheckBox).Checked Then txtFileContents = txtFileContents & LifetimeDataBlock4_GroupBox.Controls("Label_LT4_Val_" & CStr(index)).Text & ","
                    Next
                    For index = 1 To 16
                        If CType(LifetimeDataBlock5_GroupBox.Controls("CheckBox_LT5_Log_" & CStr(index)), CheckBox).Checked Then txtFileContents = txtFileContents & LifetimeDataBlock5_GroupBox.Controls("Label_LT5_Val_" & CStr(index)).Text & ","
                    Next
                    For index = 1 To 16
                        If CType(DAStatus1_GroupBox.Controls("CheckBox_DAStat1_Log_" & CStr(index)), CheckBox).Checked Then txtFileContents = txtFileContents & DAStatus1_GroupBox.Controls("Label_DAStat1_Val_" & CStr(index)).Text & ","
                    Next
                    ' k is reused here. Text starting with "1" limits DA status 2 to 7 entries and
                    ' any other text gives 8, so rows for such a version have one column fewer in
                    ' this block.
                    If Microsoft.VisualBasic.Left(VerValue.Text, 1) = "1" Then
                        k = 7
                    Else
                        k = 8
                    End If
                    For index = 1 To k
                        If CType(DAStatus2_GroupBox.Controls("CheckBox_DAStat2_Log_" & CStr(index)), CheckBox).Checked Then txtFileContents = txtFileContents & DAStatus2_GroupBox.Controls("Label_DAStat2_Val_" & CStr(index)).Text & ","
                    Next
                    ' CustomType is zero-based while the control names start at 1, so entry n uses
                    ' CustomType(n - 1). Entries typed "H" get the "0x" prefix, and any other type
                    ' is written exactly as shown.
                    For index = 1 To 6
                        If CType(Custom_GroupBox.Controls("CheckBox_Custom_Log_" & CStr(index)), CheckBox).Checked Then
                            If CustomType(index - 1) = "H" Then
                                txtFileContents = txtFileContents & "0x" & Custom_GroupBox.Controls("Label_Custom_Val_" & CStr(index)).Text & ","
                            Else
                                txtFileContents = txtFileContents & Custom_GroupBox.Controls("Label_Custom_Val_" & CStr(index)).Text & ","
                            End If
                        End If
                    Next
                End If
                ' The instrument voltage and current columns are added only when both flags are
                ' set. And evaluates both operands, unlike AndAlso. The same block appears in all
                ' three cases and always comes last before the trim.
                If TSP_Instrument_in_Use And TSP_Meas_Panel Then
                    If TSP_Ins_CheckBox_1.Checked Then txtFileContents = txtFileContents & TSP_Ins_V_Value.Text & ","
                    If TSP_Ins_CheckBox_2.Checked Then txtFileContents = txtFileContents & TSP_Ins_I_Value.Text & ","
                End If
                ' The prefix always ends with a comma, so the last character here is always a
                ' comma. For example, "...,5,3.91," becomes "...,5,3.91" followed by a new line.
                txtFileContents = Microsoft.VisualBasic.Left(txtFileContents, Len(txtFileContents) - 1) & vbNewLine        '    trims trailing "," and begins a new line

            ' bq27z746 rows use checkboxes 56 to 89 and their own value labels. None of the Case 0
            ' lifetime, status or custom blocks are written for this gauge.
            Case 1 '****************** bq27z746 ******************

                txtFileContents = txtFileContents & Sample & "," & Format(Now, "MM/dd/yyyy HH:mm:ss") & "," & ElapsedTime & ","

                ' Same pattern as Case 0: ticked boxes add their labels in line order, and hex
                ' values get the "0x" prefix.
                If CheckBox56.Checked Then txtFileContents = txtFileContents & "0x" & ControlValue.Text & ","
                If CheckBox57.Checked Then txtFileContents = txtFileContents & UnfilteredSOCValue.Text & ","
                If CheckBox58.Checked Then txtFileContents = txtFileContents & Temperature1Value.Text & ","
                If CheckBox59.Checked Then txtFileContents = txtFileContents & Voltage1Value.Text & ","
                If CheckBox60.Checked Then txtFileContents = txtFileContents & NomAvailableCapacityValue.Text & ","
                If CheckBox61.Checked Then txtFileContents = txtFileContents & FullAvailableCapacityValue.Text & ","
                If CheckBox62.Checked Then txtFileContents = txtFileContents & RemainingCapacity1Value.Text & ","
                If CheckBox63.Checked Then txtFileContents = txtFileContents & FullChargeCapacity1Value.Text & ","
                If CheckBox64.Checked Then txtFileContents = txtFileContents & AverageCurrent1Value.Text & ","
                If CheckBox65.Checked Then txtFileContents = txtFileContents & TimeToEmptyValue.Text & ","
                If CheckBox66.Checked Then txtFileContents = txtFileContents & FilteredFCCValue.Text & ","
                If CheckBox67.Checked Then txtFileContents = txtFileContents & UnfilteredFCCValue.Text & ","
                If CheckBox68.Checked Then txtFileContents = txtFileContents & ImaxValue.Text & ","
                If CheckBox69.Checked Then txtFileContents = txtFileContents & UnfilteredRMValue.Text & ","
                If CheckBox70.Checked Then txtFileContents = txtFileContents & FilteredRMValue.Text & ","
                If CheckBox71.Checked Then txtFileContents = txtFileContents & BTPSOC1SetValue.Text & ","
                If CheckBox72.Checked Then txtFileContents = txtFileContents & BTPSOC1ClearValue.Text & ","
                If CheckBox73.Checked Then txtFileContents = txtFileContents & InternalTemperatureValue.Text & ","
                If CheckBox74.Checked Then txtFileContents = txtFileContents & CycleCount1Value.Text & ","
                If CheckBox75.Checked Then txtFileContents = txtFileContents & StateOfChargeValue.Text & ","
                If CheckBox76.Checked Then txtFileContents = txtFileContents & StateOfHealthValue.Text & ","
                If CheckBox77.Checked Then txtFileContents = txtFileContents & ChargingVoltage1Value.Text & ","
                If CheckBox78.Checked Then txtFileContents = txtFileContents & ChargingCurrent1Value.Text & ","
                If CheckBox79.Checked Then txtFileContents = txtFileContents & PassedChargeValue.Text & ","
                If CheckBox80.Checked Then txtFileContents = txtFileContents & DOD0Value.Text & ","
                If CheckBox81.Checked Then txtFileContents = txtFileContents & SelfDischargeCurrentValue.Text & ","
                If CheckBox82.Checked Then txtFileContents = txtFileContents & DODatEOCValue.Text & ","
                If CheckBox83.Checked Then txtFileContents = txtFileContents & QstartValue.Text & ","
                If CheckBox84.Checked Then txtFileContents = txtFileContents & FastQmaxValue.Text & ","
                If CheckBox85.Checked Then txtFileContents = txtFileContents & "0x" & ProtectorStatusValue.Text & ","
                If CheckBox86.Checked Then txtFileContents = txtFileContents & "0x" & InternalStatusValue.Text & ","
                If CheckBox87.Checked Then txtFileContents = txtFileContents & "0x" & FETTestValue.Text & ","
                If CheckBox88.Checked Then txtFileContents = txtFileContents & "0x" & ProtectorStateValue.Text & ","
                If CheckBox89.Checked Then txtFileContents = txtFileContents & "0x" & FlagsValue.Text & ","
                ' Safety and PackConf are added to every row without any checkbox test. For this
                ' gauge these two columns are present even when every box is unticked.
                txtFileContents = txtFileContents & Safety & ","
                txtFileContents = txtFileContents & PackConf & ","
                If TSP_Instrument_in_Use And TSP_Meas_Panel Then
                    If TSP_Ins_CheckBox_1.Checked Then txtFileContents = txtFileContents & TSP_Ins_V_Value.Text & ","
                    If TSP_Ins_CheckBox_2.Checked Then txtFileContents = txtFileContents & TSP_Ins_I_Value.Text & ","
                End If
                ' Same trim as Case 0. It is safe to drop the last character because the two
                ' unconditional columns above always leave a trailing comma.
                txtFileContents = Microsoft.VisualBasic.Left(txtFileContents, Len(txtFileContents) - 1) & vbNewLine        '    trims trailing "," and begins a new line

            ' bq27z561 rows use checkboxes 200 to 270 in line order, and the same label-per-column
            ' pattern as the other cases.
            Case 2 '****************** bq27z561 ******************

                txtFileContents = txtFileContents & Sample & "," & Format(Now, "MM/dd/yyyy HH:mm:ss") & "," & ElapsedTime & ","

                If CheckBox200.Checked Then txtFileContents = txtFileContents & "0x" & Bq27z561_Man_Acc_Value.Text & ","
                If CheckBox201.Checked Then txtFileContents = txtFileContents & Bq27z561_At_Rate_Value.Text & ","
                If CheckBox202.Checked Then txtFileContents = txtFileContents & Bq27z561_At_Rate_TtE_Value.Text & ","
                If CheckBox203.Checked Then txtFileContents = txtFileContents & Bq27z561_Temp_Value.Text & ","
                If CheckBox204.Checked Then txtFileContents = txtFileContents & Bq27z561_Volt_Value.Text & ","
                If CheckBox205.Checked Then txtFileContents = txtFileContents & Bq27z561_Curr_Value.Text & ","
                If CheckBox206.Checked Then txtFileContents = txtFileContents & Bq27z561_Av_Curr_Value.Text & ","
                If CheckBox207.Checked Then txtFileContents = txtFileContents & Bq27z561_Av_Pow_Value.Text & ","
                If CheckBox208.Checked Then txtFileContents = txtFileContents & Bq27z561_RSOC_Value.Text & ","
                If CheckBox209.Checked Then txtFileContents = txtFileContents & Bq27z561_RemCap_Value.Text & ","
                If CheckBox210.Checked Then txtFileContents = txtFileContents & Bq27z561_FCC_Value.Text & ","
                If CheckBox211.Checked Then txtFileContents = txtFileContents & Bq27z561_Av_TtE_Value.Text & ","
                If CheckBox212.Checked Then txtFileContents = txtFileContents & Bq27z561_Av_TtF_Value.Text & ","
                If CheckBox213.Checked Then txtFileContents = txtFileContents & Bq27z561_Max_LC_Value.Text & ","
                If CheckBox214.Checked Then txtFileContents = txtFileContents & Bq27z561_Max_LTtE_Value.Text & ","
                If CheckBox215.Checked Then txtFileContents = txtFileContents & Bq27z561_Volt_Hi_Set_Value.Text & ","
                If CheckBox216.Checked Then txtFileContents = txtFileContents & Bq27z561_Volt_Hi_Cl_Value.Text & ","
                If CheckBox217.Checked Then txtFileContents = txtFileContents & Bq27z561_Volt_Lo_Set_Value.Text & ","
                If CheckBox218.Checked Then txtFileContents = txtFileContents & Bq27z561_Volt_Lo_Cl_Value.Text & ","
                If CheckBox219.Checked Then txtFileContents = txtFileContents & Bq27z561_Temp_Hi_Set_Value.Text & ","
                If CheckBox220.Checked Then txtFileContents = txtFileContents & Bq27z561_Temp_Hi_Cl_Value.Text & ","
                If CheckBox221.Checked Then txtFileContents = txtFileContents & Bq27z561_Temp_Lo_Set_Value.Text & ","
                If CheckBox222.Checked Then txtFileContents = txtFileContents & Bq27z561_Temp_Lo_Cl_Value.Text & ","
                If CheckBox223.Checked Then txtFileContents = txtFileContents & Bq27z561_SOC_d_Set_Value.Text & ","
                If CheckBox224.Checked Then txtFileContents = txtFileContents & Bq27z561_BTP_Dsg_Set_Value.Text & ","
                If CheckBox225.Checked Then txtFileContents = txtFileContents & Bq27z561_BTP_Chg_Set_Value.Text & ","
                If CheckBox226.Checked Then txtFileContents = txtFileContents & Bq27z561_Chg_Cur_Value.Text & ","
                If CheckBox227.Checked Then txtFileContents = txtFileContents & Bq27z561_Chg_Volt_Value.Text & ","
                If CheckBox228.Checked Then txtFileContents = txtFileContents & Bq27z561_Max_Cur_Value.Text & ","
                If CheckBox229.Checked Then txtFileContents = txtFileContents & Bq27z561_Cycle_Cnt_Value.Text & ","
                If CheckBox230.Checked Then txtFileContents = txtFileContents & Bq27z561_SoH_Value.Text & ","
                If CheckBox231.Checked Then txtFileContents = txtFileContents & Bq27z561_Cell1_Volt_Value.Text & ","
                If CheckBox232.Checked Then txtFileContents = txtFileContents & Bq27z561_Cell1_Cur_Value.Text & ","
                If CheckBox233.Checked Then txtFileContents = txtFileContents & Bq27z561_Cell1_Pow_Value.Text & ","
                If CheckBox234.Checked Then txtFileContents = txtFileContents & Bq27z561_Pow_Value.Text & ","
                If CheckBox235.Checked Then txtFileContents = txtFileContents & Bq27z561_Int_Temp_Value.Text & ","
                If CheckBox236.Checked Then txtFileContents = txtFileContents & Bq27z561_TS1_Temp_Value.Text & ","
                If CheckBox237.Checked Then txtFileContents = txtFileContents & Bq27z561_Cell_Temp_Value.Text & ","
                If CheckBox238.Checked Then txtFileContents = txtFileContents & Bq27z561_Cell1_RawV_Value.Text & ","
                If CheckBox239.Checked Then txtFileContents = txtFileContents & Bq27z561_Wake_CompCurr_Value.Text & ","
                If CheckBox240.Checked Then txtFileContents = txtFileContents & Bq27z561_Flt_RemQ_Value.Text & ","
                If CheckBox241.Checked Then txtFileContents = txtFileContents & Bq27z561_Flt_RemE_Value.Text & ","
                If CheckBox242.Checked Then txtFileContents = txtFileContents & Bq27z561_Flt_FCQ_Value.Text & ","
                If CheckBox243.Checked Then txtFileContents = txtFileContents & Bq27z561_Flt_FCE_Value.Text & ","
                If CheckBox244.Checked Then txtFileContents = txtFileContents & Bq27z561_True_RQ_Value.Text & ","
                If CheckBox245.Checked Then txtFileContents = txtFileContents & Bq27z561_True_RE_Value.Text & ","
                If CheckBox246.Checked Then txtFileContents = txtFileContents & Bq27z561_InitQ_Value.Text & ","
                If CheckBox247.Checked Then txtFileContents = txtFileContents & Bq27z561_InitE_Value.Text & ","
                If CheckBox248.Checked Then txtFileContents = txtFileContents & Bq27z561_True_FCQ_Value.Text & ","
                If CheckBox249.Checked Then txtFileContents = txtFileContents & Bq27z561_True_FCE_Value.Text & ","
                If CheckBox250.Checked Then txtFileContents = txtFileContents & Bq27z561_T_sim_Value.Text & ","
                If CheckBox251.Checked Then txtFileContents = txtFileContents & Bq27z561_T_amb_Value.Text & ","
                If CheckBox252.Checked Then txtFileContents = txtFileContents & Bq27z561_Cell1_RaScal_Value.Text & ","
                If CheckBox253.Checked Then txtFileContents = txtFileContents & Bq27z561_Cell1_CompRes_Value.Text & ","
                If CheckBox254.Checked Then txtFileContents = txtFileContents & Bq27z561_PackGr_Value.Text & ","
                If CheckBox255.Checked Then txtFileContents = txtFileContents & Bq27z561_Cell1Gr_Value.Text & ","
                If CheckBox256.Checked Then txtFileContents = txtFileContents & Bq27z561_State_Time_Value.Text & ","
                If CheckBox257.Checked Then txtFileContents = txtFileContents & Bq27z561_Cell1DOD0_Value.Text & ","
                If CheckBox258.Checked Then txtFileContents = txtFileContents & Bq27z561_DOD0_PQ_Value.Text & ","
                If CheckBox259.Checked Then txtFileContents = txtFileContents & Bq27z561_DOD0_PE_Value.Text & ","
                If CheckBox260.Checked Then txtFileContents = txtFileContents & Bq27z561_DOD0_Time_Value.Text & ","
                If CheckBox261.Checked Then txtFileContents = txtFileContents & Bq27z561_Cell1_DODEOC_Value.Text & ","
                If CheckBox262.Checked Then txtFileContents = txtFileContents & Bq27z561_Cell1_QMax_Value.Text & ","
                If CheckBox263.Checked Then txtFileContents = txtFileContents & Bq27z561_Cell1_QMaxDOD0_Value.Text & ","
                If CheckBox264.Checked Then txtFileContents = txtFileContents & Bq27z561_QMaxPQ_Value.Text & ","
                If CheckBox265.Checked Then txtFileContents = txtFileContents & Bq27z561_QMax_Time_Value.Text & ","
                If CheckBox266.Checked Then txtFileContents = txtFileContents & Bq27z561_Temp_k_Value.Text & ","
                If CheckBox267.Checked Then txtFileContents = txtFileContents & Bq27z561_Temp_a_Value.Text & ","
                If CheckBox268.Checked Then txtFileContents = txtFileContents & Bq27z561_Cell1_RawDOD_Value.Text & ","
                If CheckBox269.Checked Then txtFileContents = txtFileContents & Bq27z561_SoH_FC_25CQ_Value.Text & ","
                If CheckBox270.Checked Then txtFileContents = txtFileContents & Bq27z561_SoH_FC_25CE_Value.Text & ","
                ' The four status columns after the checkbox values are always written for this
                ' gauge, with no checkbox test, and each gets the "0x" prefix.
                txtFileContents = txtFileContents & "0x" & Bq27z561_BatStat & ","
                ' Bq27z561_OpStat is split in two: its last four characters are written before its
                ' first four. For "ABCD1234" the row gets "0x1234,0xABCD,".
                txtFileContents = txtFileContents & "0x" & Microsoft.VisualBasic.Right(Bq27z561_OpStat, 4) & ","
                txtFileContents = txtFileContents & "0x" & Microsoft.VisualBasic.Left(Bq27z561_OpStat, 4) & ","
                ' Only the first four characters of Bq27z561_ChgStat are written; any characters
                ' after them are not logged.
                txtFileContents = txtFileContents & "0x" & Microsoft.VisualBasic.Left(Bq27z561_ChgStat, 4) & ","
                If TSP_Instrument_in_Use And TSP_Meas_Panel Then
                    If TSP_Ins_CheckBox_1.Checked Then txtFileContents = txtFileContents & TSP_Ins_V_Value.Text & ","
                    If TSP_Ins_CheckBox_2.Checked Then txtFileContents = txtFileContents & TSP_Ins_I_Value.Text & ","
                End If
                ' The status columns always end with a comma, so this trim removes exactly that
                ' comma and ends the row.
                txtFileContents = Microsoft.VisualBasic.Left(txtFileContents, Len(txtFileContents) - 1) & vbNewLine        '    trims trailing "," and begins a new line

        End Select
        ' This runs after every tick, whichever case ran, so the buffer counts as unsaved even
        ' when no row was added.
        DataisSaved = False

    End Sub

End Class
