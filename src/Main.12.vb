' Refreshes the form's measurement readouts. When its panel is active it first samples voltage and
' current from a source-measure instrument. It then branches on the gauge type picked in
' FuelGauge_ComboBox and calls RegRead for each ticked item, turning the returned hex string into
' decimal, scaled or temperature text on a label. Some reads also refresh shared fields such as
' Voltage, RSOC and RemCap and switch ErrorTimer off. A Nothing result jumps to label 1 for the
' error report, and every path that throws no exception ends at label 2, which fills the progress
' bar and posts the elapsed time.
Imports System.Drawing.Drawing2D
Imports System.Threading

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' With OnlyCycleItemsRead at its default of 0, every ticked item is read. Any other value
    ''' skips each item whose test includes OnlyCycleItemsRead = 0. For index 0 that leaves
    ''' CheckBox110, 114, 115, 116 and 123. For index 1 it leaves CheckBox159, 162, 170, 175 and 189
    ''' plus the two unconditional reads at the end. For index 2 it leaves CheckBox304, 308 and 309
    ''' plus the unconditional status read.
    ''' </summary>
    Sub I2CRead(Optional ByVal OnlyCycleItemsRead As Integer = 0)
        Try
            ' Count and VC are shared cursors: Count drives every field loop, and VC holds a
            ' 1-based Mid start position that each block parser resets before use. VB serves both
            ' as a decoded number and as a requested byte count, and each use assigns it first, so
            ' no value carries over between items. StArr always holds the hex text of the latest
            ' RegRead.
            Dim Count As Integer = 0, StArr As String = "", HexBuff(4) As Byte, DataBuff(35) As Byte, VB As Integer, VC As Integer, TB As Double, GetTimeTick As Long
            Dim SMU_V, SMU_I As Double

            ' The instrument is polled only when the instrument flag and the measurement panel
            ' flag are both set and a link exists. That link is either an open SMU_Port or
            ' ChannelnUse set to "USB", so the USB path does not need the serial port to be open.
            If ((SMU_Port.IsOpen = True) And (TSP_Instrument_in_Use = True) And (TSP_Meas_Panel = True)) Or ((ChannelnUse = "USB") And (TSP_Instrument_in_Use = True) And (TSP_Meas_Panel = True)) Then
                If TSP_Ins_CheckBox_11.Checked = True Then
                    ' Failure of the instrument read is detected from the text of
                    ' TSP_Ins_Err_Label right after the call, not from the returned value. This is
                    ' why the label check has to follow the read directly.
                    SMU_V = TSP_Voltage_Read()
                    If (TSP_Ins_Err_Label.Text = "COM Error") Or (TSP_Ins_Err_Label.Text = "USB Error") Then
                        TSP_Ins_V_Value.Text = ""
                        TSP_Ins_I_Value.Text = ""
                        ' On a communication error both readouts are blanked and the jump to label
                        ' 3 skips the current read as well. One failed exchange therefore does not
                        ' cause a second attempt in the same pass. Gauge polling still goes ahead
                        ' from label 3.
                        GoTo 3
                    Else
                        ' The exact value 9.91E+37 is treated as the instrument's overflow
                        ' reading. It is shown unscaled with an "OverFlow" tooltip, because
                        ' multiplying it by 1000 would give a meaningless number.
                        If SMU_V = 9.91E+37 Then
                            TSP_Ins_V_Value.Text = CStr(SMU_V)
                            ToolTip.SetToolTip(TSP_Ins_V_Value, "OverFlow")
                        Else
                            ' The reading is multiplied by 1000 and formatted with "#.00", while
                            ' the tooltip keeps the raw reading. For example, 3.7 becomes
                            ' "3700.00". Because the pattern starts with "#", a value below 1
                            ' after scaling shows no leading zero: 0.0005 becomes ".50".
                            TSP_Ins_V_Value.Text = Format((SMU_V * 1000), "#.00")
                            ToolTip.SetToolTip(TSP_Ins_V_Value, SMU_V)
                        End If
                    End If
                End If
                If TSP_Ins_CheckBox_22.Checked = True Then
                    ' The current readout follows the same rules as the voltage readout. On a
                    ' communication error, however, only the current field is blanked, since the
                    ' voltage field already holds this pass's value.
                    SMU_I = TSP_Current_Read()
                    If (TSP_Ins_Err_Label.Text = "COM Error") Or (TSP_Ins_Err_Label.Text = "USB Error") Then
                        TSP_Ins_I_Value.Text = ""
                    Else
                        If SMU_I = 9.91E+37 Then
                            TSP_Ins_I_Value.Text = CStr(SMU_I)
                            ToolTip.SetToolTip(TSP_Ins_I_Value, "OverFlow")
                        Else
                            TSP_Ins_I_Value.Text = Format((SMU_I * 1000), "#.00")
                            ToolTip.SetToolTip(TSP_Ins_I_Value, SMU_I)
                        End If
                    End If
                End If
            End If
3:          I2CErrorLabel.Text = ""
            ' I2CErrorLabel was cleared just above, so the "I2C Error!" test after the device-type
            ' probe can only see errors raised in this pass. Progress is set to 0 here, and label
            ' 2 raises it to 100 on both the success path and the error path.
            ProgBar(0)
            Taskprogressbarvalue = 0
            CountCheckedBars()
            ' This start stamp pairs with the second GetTickCount call after label 2. Their
            ' difference is the duration of all gauge reads in this pass, and it excludes the
            ' instrument polling above.
            GetTimeTick = GetTickCount()
            ' Only indices 0, 1 and 2 have branches. Any other selection reads nothing and goes
            ' straight to label 2, which still completes the progress bar and the timing tooltip.
            Select Case FuelGauge_ComboBox.SelectedIndex
                Case 0      'BQ40z50
                    ' The device-type probe is skipped when DeviceValue already reads "4500". For
                    ' any other text, including empty, Check_Bq_Device_Type runs first. ErrorFlag
                    ' is cleared beforehand so that a flag left over from an earlier call cannot
                    ' fail this pass.
                    If Not (DeviceValue.Text = "4500") Then
                        NewGauges_Data_Flash.ErrorFlag = False
                        Check_Bq_Device_Type()
                        ' Three signs abort the pass to the error report: the flag raised by the
                        ' probe, an empty device value, or the I2C error label set during the
                        ' probe. The flag is cleared again before the jump so that the next pass
                        ' starts clean.
                        If ((NewGauges_Data_Flash.ErrorFlag = True) Or (DeviceValue.Text = "") Or (I2CErrorLabel.Text = "I2C Error!")) Then
                            NewGauges_Data_Flash.ErrorFlag = False
                            GoTo 1
                        End If
                    End If
                    ' Each ticked item in this branch follows the same pattern. RegRead gets the
                    ' command code and a byte count, a Nothing result aborts through label 1, and
                    ' the hex text is then decoded. This first item is shown as raw hex without
                    ' conversion.
                    If (CheckBox101.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(0, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        ManufacturerAccessValue.Text = StArr
                    End If
                    If (CheckBox102.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(1, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        ' When the unit label is not "mAh", the decoded value is multiplied by 10.
                        ' For example, "01F4" gives 500 with mAh, or 5000 otherwise. The same
                        ' rule, keyed on a different unit label, applies to remaining and full
                        ' charge capacity below.
                        If Label14.Text = "mAh" Then
                            RemainingCapAlarmValue.Text = CStr(CInt(Val("&h" & StArr)))
                        Else
                            RemainingCapAlarmValue.Text = CStr(CInt(Val("&h" & StArr)) * 10)
                        End If
                    End If
                    If (CheckBox103.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(2, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        RemainingTimeAlarmValue.Text = CStr(CInt(Val("&h" & StArr)))
                    End If
                    ' One checkbox feeds a single readout from two sources. The text of
                    ' BatteryModeLabel picks either command 3 or a two-byte block read. Both
                    ' branches write the same value box and build the caption from it, so
                    ' switching the label changes what is polled without any other change.
                    If (CheckBox104.Checked = True) And (OnlyCycleItemsRead = 0) And (BatteryModeLabel.Text = "Battery Mode") Then
                        StArr = (RegRead(3, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        BatMod_ManStaus_Value.Text = StArr
                        BatMod_ManStaus_Label.Text = "Battery Mode - Scanning" & " (" & BatMod_ManStaus_Value.Text & " HEX)"
                    End If
                    If (CheckBox104.Checked = True) And (OnlyCycleItemsRead = 0) And (BatteryModeLabel.Text = "Manufacturing Status") Then
                        StArr = (RegRead(&H44, 2, &H44, &H57, 0))
                        If StArr Is Nothing Then GoTo 1
                        BatMod_ManStaus_Value.Text = StArr
                        BatMod_ManStaus_Label.Text = "Manufacturing Status - Scanning" & " (" & BatMod_ManStaus_Value.Text & " HEX)"
                    End If
                    If (CheckBox105.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(4, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        AtRateValue.Text = CStr(CInt(Val("&h" & StArr)))
                    End If
                    If (CheckBox106.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(5, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        ' Val reads a four-digit &h string as a signed 16-bit number, so "FFFF"
                        ' would come back as -1. This test keeps 65535 instead. Any other value of
                        ' 8000 or above still decodes as negative through Val.
                        If StArr = "FFFF" Then
                            VB = 65535
                        Else
                            VB = CInt(Val("&H" & StArr))
                        End If
                        AtRateTimetoFullValue.Text = CStr(VB)
                    End If
                    If (CheckBox107.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(6, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        If StArr = "FFFF" Then
                            VB = 65535
                        Else
                            VB = CInt(Val("&H" & StArr))
                        End If
                        AtRateTimetoEmptyValue.Text = CStr(VB)
                    End If
                    If (CheckBox108.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(7, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        AtRateOKValue.Text = CStr(CInt(Val("&h" & StArr)))
                    End If
                    If (CheckBox109.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(8, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        ' The raw word counts tenths of a kelvin. For example, "0BA6" is 2982,
                        ' which gives 298.2 - 273.15 = 25.05 °C. The tooltip shows 25.05 × 1.8 +
                        ' 32 = 77.09 °F. TChart keeps the Celsius value for use elsewhere.
                        TB = Val("&h" & StArr)
                        TB = TB * 0.1 - 273.15
                        TChart = TB
                        TemperatureValue.Text = Format(TB, "#,##0.00")
                        ToolTip.SetToolTip(TemperatureValue, Format((TChart * 1.8 + 32), "#,##0.00") & " " & "°F")
                    End If
                    ' Voltage is read even when OnlyCycleItemsRead is nonzero. A reading of "FFFF"
                    ' leaves VChart, Voltage and the readout at their previous values rather than
                    ' writing the signed -1 that Val would give.
                    If (CheckBox110.Checked = True) Then
                        StArr = (RegRead(9, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        If StArr <> "FFFF" Then
                            VChart = Val("&h" & StArr)
                            Voltage = CInt(VChart)
                            VoltageValue.Text = CStr(Voltage)
                        End If
                        ' Switching ErrorTimer off after a successful read is repeated after each
                        ' read that runs without the OnlyCycleItemsRead guard. Any one of them
                        ' succeeding is therefore enough to stop the timer for this pass.
                        ErrorTimer.Enabled = False
                    End If
                    If CheckBox111.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(10, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        If StArr <> "FFFF" Then
                            IChart = Val("&h" & StArr)
                            Current = CInt(IChart)
                            CurrentValue.Text = CStr(Current)
                        End If
                    End If
                    If (CheckBox112.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(11, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        AverageCurrentValue.Text = CStr(CInt(Val("&h" & StArr)))
                    End If
                    If (CheckBox113.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(12, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        MaxErrorValue.Text = CStr(CInt(Val("&h" & StArr)))
                    End If
                    If CheckBox114.Checked = True Then
                        StArr = (RegRead(13, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        ' RSOC and ASOC are shared fields as well as readouts. They are read on
                        ' every pass, including when OnlyCycleItemsRead is nonzero.
                        RSOC = CInt(Val("&h" & StArr))
                        RSOCValue.Text = CStr(RSOC)
                        ErrorTimer.Enabled = False
                    End If
                    If CheckBox115.Checked = True Then
                        StArr = (RegRead(14, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        ASOC = CInt(Val("&h" & StArr))
                        ASOCValue.Text = CStr(ASOC)
                        ErrorTimer.Enabled = False
                    End If
                    If CheckBox116.Checked = True Then
                        StArr = (RegRead(15, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        If Label35.Text = "mAh" Then
                            RemCap = CInt(Val("&h" & StArr))
                        Else
                            ' Here the factor of 10 is applied to the Double from Val before CInt
                            ' rounds. For example, "0064" gives 100 under mAh and 1000 otherwise,
                            ' and the result is stored in the shared RemCap field.
                            RemCap = CInt(Val("&h" & StArr) * 10)
                        End If
                        RemainingCapacityValue.Text = CStr(RemCap)
                        ErrorTimer.Enabled = False
                    End If
                    If (CheckBox117.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(16, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        If Label59.Text = "mAh" Then
                            FullChargeCapacityValue.Text = CStr(CInt(Val("&h" & StArr)))
                        Else
                            FullChargeCapacityValue.Text = CStr(CInt(Val("&h" & StArr)) * 10)
                        End If
                    End If
                    If (CheckBox118.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(17, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        If StArr = "FFFF" Then
                            VB = 65535
                        Else
                            VB = CInt(Val("&H" & StArr))
                        End If
                        RunTimetoEmptyValue.Text = CStr(VB)
                    End If
                    If CheckBox119.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(18, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        If StArr = "FFFF" Then
                            VB = 65535
                        Else
                            VB = CInt(Val("&H" & StArr))
                        End If
                        AverageTimetoEmptyValue.Text = CStr(VB)
                    End If
                    If CheckBox120.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(19, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        If StArr = "FFFF" Then
                            VB = 65535
                        Else
                            VB = CInt(Val("&H" & StArr))
                        End If
                        AverageTimetoFullValue.Text = CStr(VB)
                    End If
                    If CheckBox121.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(20, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        ChargingCurrentValue.Text = CStr(CInt(Val("&h" & StArr)))
                    End If
                    If CheckBox122.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(21, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        ChargingVoltageValue.Text = CStr(CInt(Val("&h" & StArr)))
                    End If
                    If CheckBox123.Checked = True Then
                        StArr = (RegRead(&H16, 2, &HFF, &HFF, &HFF))
                        If StArr Is Nothing Then GoTo 1
                        ' BattStatus takes the decoded number, while the readout and the caption
                        ' keep the four hex digits. Val gives a negative number when the top bit
                        ' of the status word is set.
                        BattStatus = Val("&h" & StArr)
                        BatteryStatusValue.Text = StArr
                        BatStatLabel.Text = "Battery Status - Scanning" & " (" & BatteryStatusValue.Text & " HEX)"
                        ErrorTimer.Enabled = False
                    End If
                    If (CheckBox124.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H17, 2, &HFF, &HFF, &HFF))
                        If StArr Is Nothing Then GoTo 1
                        CycleCountValue.Text = CStr(CInt(Val("&h" & StArr)))
                    End If
                    If CheckBox125.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H3F, 2, &HFF, &HFF, &HFF))
                        If StArr Is Nothing Then GoTo 1
                        ' The four cell-voltage items use commands 3F, 3E, 3D and 3C, one per
                        ' readout. Each ignores "FFFF", so the display keeps its last good value,
                        ' and the chart fields V1Chart to V4Chart are updated only on valid words.
                        If StArr <> "FFFF" Then
                            V1Chart = Val("&h" & StArr)
                            CellVoltage1Value.Text = CStr(CInt(V1Chart))
                        End If
                    End If
                    If CheckBox126.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H3E, 2, &HFF, &HFF, &HFF))
                        If StArr Is Nothing Then GoTo 1
                        If StArr <> "FFFF" Then
                            V2Chart = Val("&h" & StArr)
                            CellVoltage2Value.Text = CStr(CInt(V2Chart))
                        End If
                    End If
                    If CheckBox127.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H3D, 2, &HFF, &HFF, &HFF))
                        If StArr Is Nothing Then GoTo 1
                        If StArr <> "FFFF" Then
                            V3Chart = Val("&h" & StArr)
                            CellVoltage3Value.Text = CStr(CInt(V3Chart))
                        End If
                    End If
                    If (CheckBox136.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H3C, 2, &HFF, &HFF, &HFF))
                        If StArr Is Nothing Then GoTo 1
                        If StArr <> "FFFF" Then
                            V4Chart = Val("&h" & StArr)
                            Cell4Voltage_Value.Text = CStr(CInt(V4Chart))
                        End If
                    End If
                    If (CheckBox150.Checked = True) And (OnlyCycleItemsRead = 0) And (FuelGauge_ComboBox.SelectedIndex = 0) Then
                        If Bq40z50_ChargingStatusLabel.Text = "Charging Status" Then
                            ' The caption on Bq40z50_ChargingStatusLabel selects which of two
                            ' three-byte block reads is made. Both results go to the same value
                            ' box, and the scanning caption is rebuilt to match the selection.
                            StArr = (RegRead(&H44, 3, &H44, &H55, 0))
                        Else
                            StArr = (RegRead(&H44, 3, &H44, &H56, 0))
                        End If
                        If StArr Is Nothing Then GoTo 1
                        Bq40z50_Charging_Gauging_Status_Value.Text = StArr
                        If Bq40z50_ChargingStatusLabel.Text = "Charging Status" Then
                            Label66.Text = "Charging Status - Scanning" & " (" & Bq40z50_Charging_Gauging_Status_Value.Text & " HEX)"
                        Else
                            Label66.Text = "Gauging Status - Scanning" & " (" & Bq40z50_Charging_Gauging_Status_Value.Text & " HEX)"
                        End If
                    End If
                    If (CheckBox151.Checked = True) And (OnlyCycleItemsRead = 0) And (FuelGauge_ComboBox.SelectedIndex = 0) Then
                        ' The operation, permanent-failure, PF alert, safety status and safety
                        ' alert items are each a four-byte block read with its own subcommand.
                        ' Each value is shown as hex in a box and echoed in its group caption.
                        StArr = (RegRead(&H44, 4, &H44, &H54, 0))
                        If StArr Is Nothing Then GoTo 1
                        Bq40z50_OperationStatus_Value.Text = StArr
                        Label151.Text = "Operation Status - Scanning" & " (" & Bq40z50_OperationStatus_Value.Text & " HEX)"
                    End If
                    If (CheckBox152.Checked = True) And (OnlyCycleItemsRead = 0) And (FuelGauge_ComboBox.SelectedIndex = 0) Then
                        StArr = (RegRead(&H44, 4, &H44, &H53, 0))
                        If StArr Is Nothing Then GoTo 1
                        Bq40z50_PermFailureStatus_Value.Text = StArr
                        Label202.Text = "PF Status - Scanning" & " (" & Bq40z50_PermFailureStatus_Value.Text & " HEX)"
                    End If
                    If (CheckBox153.Checked = True) And (OnlyCycleItemsRead = 0) And (FuelGauge_ComboBox.SelectedIndex = 0) Then
                        StArr = (RegRead(&H44, 4, &H44, &H52, 0))
                        If StArr Is Nothing Then GoTo 1
                        Bq40z50_PFAlert_Value.Text = StArr
                        Label263.Text = "PF Alert - Scanning" & " (" & Bq40z50_PFAlert_Value.Text & " HEX)"
                    End If
                    If (CheckBox154.Checked = True) And (OnlyCycleItemsRead = 0) And (FuelGauge_ComboBox.SelectedIndex = 0) Then
                        StArr = (RegRead(&H44, 4, &H44, &H51, 0))
                        If StArr Is Nothing Then GoTo 1
                        Bq40z50_SafetyStatus_Value.Text = StArr
                        Label319.Text = "Safety Status - Scanning" & " (" & Bq40z50_SafetyStatus_Value.Text & " HEX)"
                    End If
                    If (CheckBox155.Checked = True) And (OnlyCycleItemsRead = 0) And (FuelGauge_ComboBox.SelectedIndex = 0) Then
                        StArr = (RegRead(&H44, 4, &H44, &H50, 0))
                        If StArr Is Nothing Then GoTo 1
                        Bq40z50_SafetyAlert_Value.Text = StArr
                        Label354.Text = "Safety Alert - Scanning" & " (" & Bq40z50_SafetyAlert_Value.Text & " HEX)"
                    End If

                    'Lifetime 1 Block
                    If (CheckBox_Scan_LT1.Checked = True) And (OnlyCycleItemsRead = 0) And (FuelGauge_ComboBox.SelectedIndex = 0) Then
                        ' This is a 32-byte block, so with two hex digits per byte StArr is 64
                        ' characters, parsed from the right. Fields 1 to 13 are four-digit words
                        ' at positions 61, 57 and so on down to 13. VC then steps by 2, so fields
                        ' 14 to 19 are single bytes at positions 11, 9, 7, 5, 3 and 1. That covers
                        ' all 64 characters exactly.
                        StArr = (RegRead(&H44, &H20, &H44, &H60, 0))
                        If StArr Is Nothing Then GoTo 1
                        VC = &H3D
                        For Count = 1 To 19
                            If Count < 14 Then
                                LifetimeDataBlock1_GroupBox.Controls("Label_LT1_Val_" & Count).Text = CStr(Val("&h" & Mid(StArr, VC, 4)))
                            Else
                                LifetimeDataBlock1_GroupBox.Controls("Label_LT1_Val_" & Count).Text = CStr(Val("&h" & Mid(StArr, VC, 2)))
                            End If
                            If Count < 13 Then VC -= 4 Else VC -= 2
                        Next
                    End If
                    'Lifetime 2 Block
                    If (CheckBox_Scan_LT2.Checked = True) And (OnlyCycleItemsRead = 0) And (FuelGauge_ComboBox.SelectedIndex = 0) Then
                        ' The block length depends on the first character of VerValue.Text. A "3"
                        ' requests 20 bytes, and every other value requests 8 bytes. Blocks 3 and
                        ' 4 below use the same version test to choose their layouts.
                        If Microsoft.VisualBasic.Left(VerValue.Text, 1) = "3" Then
                            VB = 20
                        Else
                            VB = 8
                        End If
                        StArr = (RegRead(&H44, VB, &H44, &H61, 0))
                        ' This test compares with "" instead of testing for Nothing. VB's =
                        ' operator treats a Nothing string as empty, so both a failed read and an
                        ' empty result go to the error report.
                        If Convert.ToString(StArr) = "" Then GoTo 1
                        If Microsoft.VisualBasic.Left(VerValue.Text, 1) = "3" Then
                            ' With 20 bytes (40 characters), VC starts at 41 and is decremented
                            ' before each Mid. Fields 1 to 4 are bytes at 39, 37, 35 and 33.
                            ' Fields 5 to 8 are eight-digit values at 25, 17, 9 and 1, so the 40
                            ' characters are used exactly.
                            VC = &H29
                            For Count = 1 To 8
                                If Count < 5 Then
                                    VC -= 2
                                    LifetimeDataBlock2_GroupBox.Controls("Label_LT2_Val_" & Count).Text = CStr(Val("&h" & Mid(StArr, VC, 2)))
                                Else
                                    VC -= 8
                                    LifetimeDataBlock2_GroupBox.Controls("Label_LT2_Val_" & Count).Text = CStr(Val("&h" & Mid(StArr, VC, 8)))
                                End If
                            Next
                        Else
                            ' With 8 bytes (16 characters), every field is one byte, read at
                            ' positions 15, 13 down to 1. Fields 5 to 8 are multiplied by 2 before
                            ' display. For example, byte "1E" shows 30 for fields 1 to 4 and 60
                            ' for fields 5 to 8.
                            VC = &HF
                            For Count = 1 To 8
                                If Count < 5 Then
                                    LifetimeDataBlock2_GroupBox.Controls("Label_LT2_Val_" & Count).Text = CStr(Val("&h" & Mid(StArr, VC, 2)))
                                Else
                                    LifetimeDataBlock2_GroupBox.Controls("Label_LT2_Val_" & Count).Text = CStr(Val("&h" & Mid(StArr, VC, 2)) * 2)
                                End If
                                VC -= 2
                            Next
                        End If
                    End If
                    'Lifetime 3 Block
                    If (CheckBox_Scan_LT3.Checked = True) And (OnlyCycleItemsRead = 0) And (FuelGauge_ComboBox.SelectedIndex = 0) Then
                        ' A version starting with "3" reads 4 bytes, shown as one eight-digit
                        ' value. Any other version reads 16 bytes (32 characters) and parses them
                        ' as eight words from position 29 down.
                        If Microsoft.VisualBasic.Left(VerValue.Text, 1) = "3" Then
                            VB = 4
                            VC = 5
                        Else
                            VB = 16
                            VC = 29
                        End If
                        StArr = (RegRead(&H44, VB, &H44, &H62, 0))
                        If StArr Is Nothing Then GoTo 1
                        If Microsoft.VisualBasic.Left(VerValue.Text, 1) = "3" Then
                            Label_LT3_Val_1.Text = CStr(Val("&h" & Mid(StArr, 1, 8)))
                        Else
                            For Count = 1 To 8
                                ' Each word is doubled before display, and VC steps 29, 25 down to
                                ' 1. For example, "0032" shows as 100.
                                LifetimeDataBlock3_GroupBox.Controls("Label_LT3_Val_" & Count).Text = CStr(Val("&h" & Mid(StArr, VC, 4)) * 2)
                                VC -= 4
                            Next
                        End If
                    End If
                    'Lifetime 4 Block
                    If (CheckBox_Scan_LT4.Checked = True) And (OnlyCycleItemsRead = 0) And (FuelGauge_ComboBox.SelectedIndex = 0) Then
                        VB = &H20
                        StArr = (RegRead(&H44, VB, &H44, &H63, 0))
                        If StArr Is Nothing Then GoTo 1
                        ' Lifetime blocks 4 and 5 and DAStatus1 share one layout: 32 bytes,
                        ' sixteen unscaled words. The first word is the last four characters, at
                        ' position 61, and the sixteenth is at position 1.
                        VC = &H3D
                        For Count = 1 To 16
                            LifetimeDataBlock4_GroupBox.Controls("Label_LT4_Val_" & Count).Text = CStr(Val("&h" & Mid(StArr, VC, 4)))
                            VC -= 4
                        Next
                    End If
                    'Lifetime 5 Block
                    If (CheckBox_Scan_LT5.Checked = True) And (OnlyCycleItemsRead = 0) And (FuelGauge_ComboBox.SelectedIndex = 0) Then
                        VB = &H20
                        StArr = (RegRead(&H44, VB, &H44, &H64, 0))
                        If StArr Is Nothing Then GoTo 1
                        VC = &H3D
                        For Count = 1 To 16
                            LifetimeDataBlock5_GroupBox.Controls("Label_LT5_Val_" & Count).Text = CStr(Val("&h" & Mid(StArr, VC, 4)))
                            VC -= 4
                        Next
                    End If
                    'DAStatus1 Block
                    If (CheckBox_Scan_DAStat1.Checked = True) And (OnlyCycleItemsRead = 0) And (FuelGauge_ComboBox.SelectedIndex = 0) Then
                        VB = &H20
                        StArr = (RegRead(&H44, VB, &H44, &H71, 0))
                        If StArr Is Nothing Then GoTo 1
                        VC = &H3D
                        For Count = 1 To 16
                            DAStatus1_GroupBox.Controls("Label_DAStat1_Val_" & Count).Text = CStr(Val("&h" & Mid(StArr, VC, 4)))
                            VC -= 4
                        Next
                    End If
                    'DAStatus2 Block
                    If (CheckBox_Scan_DAStat2.Checked = True) And (OnlyCycleItemsRead = 0) And (FuelGauge_ComboBox.SelectedIndex = 0) Then
                        ' If the version text starts with "1", 14 bytes are read and seven words
                        ' are parsed from position 25 down to 1. Otherwise 24 bytes are read and
                        ' eight words are parsed from 45 down to 17, leaving the first 16
                        ' characters unread. VB is reused afterwards as the field count for the
                        ' loop.
                        If Microsoft.VisualBasic.Left(VerValue.Text, 1) = "1" Then
                            VB = &HE
                            VC = &H19
                        Else
                            VB = &H18
                            VC = &H2D
                        End If
                        StArr = (RegRead(&H44, VB, &H44, &H72, 0))
                        If StArr Is Nothing Then GoTo 1
                        If Microsoft.VisualBasic.Left(VerValue.Text, 1) = "1" Then
                            VB = 7
                        Else
                            VB = 8
                        End If
                        For Count = 1 To VB
                            ' Each word is a temperature in tenths of a kelvin, shown in °C. The
                            ' Fahrenheit tooltip is worked out again from the label text just
                            ' written, so it starts from the rounded two-decimal value. For
                            ' example, 2982 gives "25.05" and "77.09 °F".
                            DAStatus2_GroupBox.Controls("Label_DAStat2_Val_" & Count).Text = Format((Val("&h" & Mid(StArr, VC, 4)) * 0.1 - 273.15), "#,##0.00")
                            ToolTip.SetToolTip(DAStatus2_GroupBox.Controls("Label_DAStat2_Val_" & Count), Format(((Val(DAStatus2_GroupBox.Controls("Label_DAStat2_Val_" & Count).Text) * 9 / 5) + 32), "#,##0.00") & " " & "°F")
                            VC -= 4
                        Next
                    End If
                    'Custom Command Block
                    For Count = 0 To 5
                        ' The six custom slots use array index Count from 0 to 5, while their
                        ' checkbox and label names are numbered 1 to 6, hence the Count + 1 in
                        ' each control lookup. Each slot takes its command, byte count and type
                        ' from the CustomCommand, CustomData and CystomCommandType arrays at that
                        ' index.
                        If CType(Me.Custom_GroupBox.Controls("CheckBox_Scan_Custom_" & Count + 1), CheckBox).Checked = True And FuelGauge_ComboBox.SelectedIndex = 0 And (OnlyCycleItemsRead = 0) Then
                            RepeatCointer1 = 0
                            ' Type "M" sends CustomCommand(Count) as the subcommand of a block
                            ' read through command 44, with CustomData(Count) as the byte count.
                            ' Other types read CustomCommand(Count) directly as a command code.
                            If CystomCommandType(Count) = "M" Then
                                VB = CustomData(Count)
                                StArr = (RegRead(&H44, VB, &H44, CustomCommand(Count), 0))
                                If StArr Is Nothing Then GoTo 1
                                ' The result is cut to twice the requested byte count in hex
                                ' characters, and both the label and its tooltip show that hex
                                ' text unconverted. For example, a 3-byte request keeps the first
                                ' 6 characters.
                                Me.Custom_GroupBox.Controls("Label_Custom_Val_" & Count + 1).Text = Microsoft.VisualBasic.Left(StArr, VB * 2)
                                ToolTip.SetToolTip(Me.Custom_GroupBox.Controls("Label_Custom_Val_" & Count + 1), Microsoft.VisualBasic.Left(StArr, VB * 2))
                            Else
                                StArr = (RegRead(CustomCommand(Count), CustomData(Count), 255, 255, 255))
                                If StArr Is Nothing Then GoTo 1
                                Dim Strg1 As String
                                Strg1 = StArr
                                ' CustomType chooses the display form. "H" shows raw hex, "I"
                                ' shows the result of Val, and "U" shows the result of CInt on the
                                ' &h string. Any other letter leaves the label text unchanged, but
                                ' the tooltip is still set to the hex text.
                                If CustomType(Count) = "H" Then
                                    Me.Custom_GroupBox.Controls("Label_Custom_Val_" & Count + 1).Text = Strg1
                                End If
                                If CustomType(Count) = "I" Then
                                    Me.Custom_GroupBox.Controls("Label_Custom_Val_" & Count + 1).Text = Val("&h" & Strg1)
                                End If
                                If CustomType(Count) = "U" Then
                                    Me.Custom_GroupBox.Controls("Label_Custom_Val_" & Count + 1).Text = CInt("&h" & Strg1)
                                End If
                                ToolTip.SetToolTip(Me.Custom_GroupBox.Controls("Label_Custom_Val_" & Count + 1), Strg1 & " " & "Hex")
                            End If
                        End If
                    Next
                    ' Control jumps to label 2, which bypasses the error report at label 1.
                    GoTo 2

                Case 1      'BQ34z100

                    If CheckBox156.Checked = True And (OnlyCycleItemsRead = 0) Then
                        ' Two reads of command 0 with different trailing arguments fill the first
                        ' two items: a hex control value echoed in a tooltip, and a decimal value.
                        StArr = (RegRead(0, 2, 0, 0, 0))
                        If StArr Is Nothing Then GoTo 1
                        ControlValue.Text = StArr
                        ToolTip.SetToolTip(ControlStatus, "Control (0x" & StArr & ")")
                    End If
                    If CheckBox157.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(0, 2, 4, 2, 0))
                        If StArr Is Nothing Then GoTo 1
                        UnfilteredSOCValue.Text = CStr(CInt(Val("&h" & StArr)))
                    End If
                    If CheckBox158.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(6, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        TB = Val("&h" & StArr)
                        TB = TB * 0.1 - 273.15
                        TChart = TB
                        Temperature1Value.Text = Format(TB, "#,##0.00")
                        ToolTip.SetToolTip(Temperature1Value, Format((TChart * 1.8 + 32), "#,##0.00") & " " & "°F")
                    End If
                    ' In this branch the voltage, remaining capacity, filtered remaining capacity,
                    ' state of charge and flags items have no OnlyCycleItemsRead guard. They
                    ' refresh Voltage, RemCap, FltRM and RSOC on every pass and switch ErrorTimer
                    ' off.
                    If CheckBox159.Checked = True Then
                        StArr = (RegRead(8, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        If StArr <> "FFFF" Then
                            VChart = Val("&h" & StArr)
                            Voltage = CInt(VChart)
                            Voltage1Value.Text = CStr(Voltage)
                        End If
                        ErrorTimer.Enabled = False
                    End If
                    If CheckBox160.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(12, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        NomAvailableCapacityValue.Text = CStr(CInt(Val("&h" & StArr)))
                    End If
                    If CheckBox161.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(14, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        FullAvailableCapacityValue.Text = CStr(CInt(Val("&h" & StArr)))
                    End If
                    If CheckBox162.Checked = True Then
                        StArr = (RegRead(16, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        RemCap = CInt(Val("&h" & StArr))
                        RemainingCapacity1Value.Text = CStr(RemCap)
                        ErrorTimer.Enabled = False
                    End If
                    If CheckBox163.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(18, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        FullChargeCapacity1Value.Text = CStr(CInt(Val("&h" & StArr)))
                    End If
                    If CheckBox164.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(20, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        ' The average-current item also skips "FFFF". IChart and the readout then
                        ' keep their last values, while any other word is shown signed, as decoded
                        ' by Val.
                        If StArr <> "FFFF" Then
                            IChart = Val("&h" & StArr)
                            AverageCurrent1Value.Text = CStr(CInt(IChart))
                        End If
                    End If
                    If CheckBox165.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(22, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        HexBuff(0) = &H16
                        If StArr = "FFFF" Then
                            VB = 65535
                        Else
                            VB = CInt(Val("&H" & StArr))
                        End If
                        TimeToEmptyValue.Text = CStr(VB)
                    End If
                    If CheckBox166.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H18, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        FilteredFCCValue.Text = CStr(CInt(Val("&h" & StArr)))
                    End If
                    If CheckBox167.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H1C, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        UnfilteredFCCValue.Text = CStr(CInt(Val("&h" & StArr)))
                    End If
                    If CheckBox168.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H1E, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        ImaxValue.Text = CStr(CInt(Val("&h" & StArr)))
                    End If
                    If CheckBox169.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H20, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        UnfilteredRMValue.Text = CStr(CInt(Val("&h" & StArr)))
                    End If
                    If CheckBox170.Checked = True Then
                        StArr = (RegRead(&H22, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        FltRM = CInt(Val("&h" & StArr))
                        FilteredRMValue.Text = CStr(FltRM)
                        ErrorTimer.Enabled = False
                    End If
                    If CheckBox171.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H24, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        BTPSOC1SetValue.Text = CStr(CInt(Val("&h" & StArr)))
                    End If
                    If CheckBox172.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H26, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        BTPSOC1ClearValue.Text = CStr(CInt(Val("&h" & StArr)))
                    End If
                    If CheckBox173.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H28, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        ' The tenths-of-a-kelvin conversion is split here. TB is scaled by 0.1
                        ' first and the 273.15 offset is subtracted in each Format call. For
                        ' example, "0BB8" is 3000, which gives 26.85 °C and 80.33 °F.
                        TB = Val("&h" & StArr)
                        TB *= 0.1
                        InternalTemperatureValue.Text = Format(TB - 273.15, "#,##0.00")
                        ToolTip.SetToolTip(InternalTemperatureValue, Format(((TB - 273.15) * 1.8 + 32), "#,##0.00") & " " & "°F")
                    End If
                    If CheckBox174.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H2A, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        CycleCount1Value.Text = CStr(CInt(Val("&h" & StArr)))
                    End If
                    If CheckBox175.Checked = True Then
                        StArr = (RegRead(&H2C, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        RSOC = CInt(Val("&h" & StArr))
                        StateOfChargeValue.Text = CStr(RSOC)
                        ErrorTimer.Enabled = False
                    End If
                    If CheckBox176.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H2E, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        StateOfHealthValue.Text = CStr(CInt(Val("&h" & StArr)))
                    End If
                    If CheckBox177.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H30, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        ChargingVoltage1Value.Text = CStr(CInt(Val("&h" & StArr)))
                    End If
                    If CheckBox178.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H32, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        ChargingCurrent1Value.Text = CStr(CInt(Val("&h" & StArr)))
                    End If
                    If CheckBox179.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H34, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        PassedChargeValue.Text = CStr(CInt(Val("&h" & StArr)))
                    End If
                    If CheckBox180.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H36, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        DOD0Value.Text = CStr(CInt(Val("&h" & StArr)))
                    End If
                    If CheckBox181.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H38, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        SelfDischargeCurrentValue.Text = CStr(CInt(Val("&h" & StArr)))
                    End If
                    If CheckBox182.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H62, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        DODatEOCValue.Text = CStr(CInt(Val("&h" & StArr)))
                    End If
                    If CheckBox183.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H64, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        QstartValue.Text = CStr(CInt(Val("&h" & StArr)))
                    End If
                    If CheckBox184.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H66, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        FastQmaxValue.Text = CStr(CInt(Val("&h" & StArr)))
                    End If
                    If CheckBox185.Checked = True And (OnlyCycleItemsRead = 0) Then
                        ' One-byte reads return two hex characters, which are shown as they are.
                        ' Command 78 below is handled the same way.
                        StArr = (RegRead(&H6D, 1, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        ProtectorStatusValue.Text = StArr
                    End If
                    If CheckBox186.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H6E, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        InternalStatusValue.Text = StArr
                    End If
                    If CheckBox187.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H74, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        FETTestValue.Text = StArr
                    End If
                    If CheckBox188.Checked = True And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H78, 1, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        ProtectorStateValue.Text = StArr
                    End If
                    If CheckBox189.Checked = True Then
                        StArr = (RegRead(10, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        ' FlagsValue keeps the raw hex, and the tooltip echoes it in the form
                        ' "Flags (0x…)".
                        FlagsValue.Text = StArr
                        ToolTip.SetToolTip(FlagsStatus, "Flags (0x" & StArr & ")")
                        ErrorTimer.Enabled = False
                    End If
                    ' The safety and pack configuration words are read on every pass, whatever the
                    ' checkboxes or OnlyCycleItemsRead say. They are kept in the Safety and
                    ' PackConf fields with hex tooltips, and either read failing sends the pass to
                    ' the error report.
                    StArr = (RegRead(&H1A, 2, 255, 255, 255))
                    If StArr Is Nothing Then GoTo 1
                    Safety = StArr
                    ToolTip.SetToolTip(SafetyStatus, "Safety (0x" & StArr & ")")
                    ErrorTimer.Enabled = False
                    StArr = (RegRead(&H3A, 2, 255, 255, 255))
                    If StArr Is Nothing Then GoTo 1
                    PackConf = StArr
                    ToolTip.SetToolTip(PackConfStatus, "Pack Configuration (0x" & StArr & ")")
                    GoTo 2

                Case 2 'Bq27z561

                    If (CheckBox300.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H3E, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        Bq27z561_Man_Acc_Value.Text = StArr
                    End If
                    If (CheckBox301.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H2, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        ' Val turns words at 8000 or above into negative numbers. Signed
                        ' quantities such as rate, current and power are therefore displayed with
                        ' their sign, and time values treat "FFFF" as 65535.
                        Bq27z561_At_Rate_Value.Text = CStr(Val("&h" & StArr))
                    End If
                    If (CheckBox302.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H4, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        If StArr = "FFFF" Then
                            Bq27z561_At_Rate_TtE_Value.Text = "65535"
                        Else
                            Bq27z561_At_Rate_TtE_Value.Text = CStr(Val("&h" & StArr))
                        End If
                    End If
                    If (CheckBox303.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H6, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        ' The temperature conversion is written inline here. For example, "0BA6"
                        ' gives 25.05 °C with a 77.09 °F tooltip.
                        TChart = (Val("&h" & StArr) * 0.1 - 273.15)
                        Bq27z561_Temp_Value.Text = Format(TChart, "#,##0.00")
                        ToolTip.SetToolTip(Bq27z561_Temp_Value, (Format((TChart * 1.8 + 32), "#,##0.00") & " " & "°F"))
                    End If
                    If CheckBox304.Checked = True Then
                        StArr = (RegRead(&H8, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        ' VChart and the readout are updated even for "FFFF", which Val turns into
                        ' -1, and Voltage takes the CInt of that value.
                        VChart = (Val("&h" & StArr))
                        Bq27z561_Volt_Value.Text = CStr(VChart)
                        Voltage = CInt(VChart)
                        ErrorTimer.Enabled = False
                    End If
                    If (CheckBox305.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&HC, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        IChart = (Val("&h" & StArr))
                        Bq27z561_Curr_Value.Text = CStr(IChart)
                        Current = CInt(IChart)
                    End If
                    If (CheckBox306.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H14, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        Bq27z561_Av_Curr_Value.Text = CStr(Val("&h" & StArr))
                    End If
                    If (CheckBox307.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H22, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        Bq27z561_Av_Pow_Value.Text = CStr(Val("&h" & StArr))
                    End If
                    If (CheckBox308.Checked = True) Then
                        StArr = (RegRead(&H2C, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        Bq27z561_RSOC_Value.Text = CStr(Val("&h" & StArr))
                        ' The readout shows Val's decoding, but the shared RSOC field comes from
                        ' CInt on the same &h string. Remaining capacity below uses the same
                        ' pairing.
                        RSOC = CInt("&h" & StArr)
                        ErrorTimer.Enabled = False
                    End If
                    If (CheckBox309.Checked = True) Then
                        StArr = (RegRead(&H10, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        Bq27z561_RemCap_Value.Text = CStr(Val("&h" & StArr))
                        RemCap = CInt("&h" & StArr)
                        ErrorTimer.Enabled = False
                    End If
                    If (CheckBox310.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H12, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        Bq27z561_FCC_Value.Text = CStr(Val("&h" & StArr))
                    End If
                    If (CheckBox311.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H16, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        If StArr = "FFFF" Then
                            Bq27z561_Av_TtE_Value.Text = "65535"
                        Else
                            Bq27z561_Av_TtE_Value.Text = CStr(Val("&h" & StArr))
                        End If
                    End If
                    If (CheckBox312.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H18, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        If StArr = "FFFF" Then
                            Bq27z561_Av_TtF_Value.Text = "65535"
                        Else
                            Bq27z561_Av_TtF_Value.Text = CStr(Val("&h" & StArr))
                        End If
                    End If
                    If (CheckBox313.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H1E, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        Bq27z561_Max_LC_Value.Text = CStr(Val("&h" & StArr))
                    End If
                    If (CheckBox314.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H20, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        Bq27z561_Max_LTtE_Value.Text = CStr(Val("&h" & StArr))
                    End If
                    If (CheckBox315.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H62, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        Bq27z561_Volt_Hi_Set_Value.Text = CStr(Val("&h" & StArr))
                    End If
                    If (CheckBox316.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H64, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        Bq27z561_Volt_Hi_Cl_Value.Text = CStr(Val("&h" & StArr))
                    End If
                    If (CheckBox317.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H66, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        Bq27z561_Volt_Lo_Set_Value.Text = CStr(Val("&h" & StArr))
                    End If
                    If (CheckBox318.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H68, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        Bq27z561_Volt_Lo_Cl_Value.Text = CStr(Val("&h" & StArr))
                    End If

                    If (CheckBox319.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H6A, 1, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        ' These one-byte temperature thresholds are decoded as whole degrees
                        ' Celsius, without the kelvin offset. For example, "2D" shows "45.00" with
                        ' a 113.00 °F tooltip.
                        Bq27z561_Temp_Hi_Set_Value.Text = Format(Val("&h" & StArr), "#,##0.00")
                        ToolTip.SetToolTip(Bq27z561_Temp_Hi_Set_Value, Format(((Val("&h" & StArr) * 1.8) + 32), "#,##0.00") & " " & "°F")
                    End If
                    If (CheckBox320.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H6B, 1, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        Bq27z561_Temp_Hi_Cl_Value.Text = Format(Val("&h" & StArr), "#,##0.00")
                        ToolTip.SetToolTip(Bq27z561_Temp_Hi_Cl_Value, Format(((Val("&h" & StArr) * 1.8) + 32), "#,##0.00") & " " & "°F")
                    End If
                    If (CheckBox321.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H6C, 1, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        Bq27z561_Temp_Lo_Set_Value.Text = Format(Val("&h" & StArr), "#,##0.00")
                        ToolTip.SetToolTip(Bq27z561_Temp_Lo_Set_Value, Format(((Val("&h" & StArr) * 1.8) + 32), "#,##0.00") & " " & "°F")
                    End If
                    If (CheckBox322.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H6D, 1, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        Bq27z561_Temp_Lo_Cl_Value.Text = Format(Val("&h" & StArr), "#,##0.00")
                        ToolTip.SetToolTip(Bq27z561_Temp_Lo_Cl_Value, Format(((Val("&h" & StArr) * 1.8) + 32), "#,##0.00") & " " & "°F")
                    End If
                    If (CheckBox323.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H6F, 1, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        Bq27z561_SOC_d_Set_Value.Text = CStr(Val("&h" & StArr))
                    End If
                    If (CheckBox324.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H24, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        Bq27z561_BTP_Dsg_Set_Value.Text = CStr(Val("&h" & StArr))
                    End If
                    If (CheckBox325.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H26, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        Bq27z561_BTP_Chg_Set_Value.Text = CStr(Val("&h" & StArr))
                    End If
                    If (CheckBox326.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H6E, 1, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        Bq27z561_Chg_Cur_Value.Text = CStr(Val("&h" & StArr))
                    End If
                    If (CheckBox327.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H32, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        Bq27z561_Chg_Volt_Value.Text = CStr(Val("&h" & StArr))
                    End If
                    If (CheckBox328.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&HE, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        Bq27z561_Max_Cur_Value.Text = CStr(Val("&h" & StArr))
                    End If
                    If (CheckBox329.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H2A, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        Bq27z561_Cycle_Cnt_Value.Text = CStr(Val("&h" & StArr))
                    End If
                    If (CheckBox330.Checked = True) And (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H2E, 2, 255, 255, 255))
                        If StArr Is Nothing Then GoTo 1
                        Bq27z561_SoH_Value.Text = CStr(Val("&h" & StArr))
                    End If
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''array instantaneous
                    'Below Lines For ex. Command 71h Has 32 Data Bytes, First Block Data Bytes Are 63h, 62h, 61h ... 44h
                    ' Command 72h 20 Data Bytes First Block Data Bytes Are 53h, 52h, 51h ... 44h   

                    If ((CheckBox331.Checked = True) Or (CheckBox332.Checked = True) Or (CheckBox333.Checked = True) Or (CheckBox334.Checked = True)) And (OnlyCycleItemsRead = 0) Then '' Cell1 Volt, Cell1 Cu, cell 1 Power, Batt Power Instantaneous
                        ' One 32-byte block read serves up to four checkboxes, so the Nothing
                        ' check sits inside each ticked branch. The outer test guarantees that at
                        ' least one branch runs, so a failed read always reaches label 1. Fields
                        ' are counted from the right end: Right 4 is the first word, and Mid at
                        ' 37, 21 and 5 are the 8th, 12th and 16th words.
                        StArr = (RegRead(&H0, &H20, &H40, &H71, 0))
                        If CheckBox331.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_Cell1_Volt_Value.Text = CStr(Val("&h" & Microsoft.VisualBasic.Right(StArr, 4)))
                        End If
                        If CheckBox332.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_Cell1_Cur_Value.Text = CStr(Val("&h" & Mid(StArr, 37, 4)))
                        End If
                        If CheckBox333.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_Cell1_Pow_Value.Text = CStr(Val("&h" & Mid(StArr, 21, 4)))
                        End If
                        If CheckBox334.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_Pow_Value.Text = CStr(Val("&h" & Mid(StArr, 5, 4)))
                        End If
                    End If
                    If ((CheckBox335.Checked = True) Or (CheckBox336.Checked = True) Or (CheckBox337.Checked = True) Or (CheckBox338.Checked = True) Or (CheckBox339.Checked = True)) And (OnlyCycleItemsRead = 0) Then '' Int Temp, T1 Temp, Cell Temp, cell 1 Raw Voltage, Wake Comp Current Values
                        ' This is a 20-byte block, or 40 characters. Right 4 is the first word
                        ' (characters 37 to 40), position 33 the second, 17 the sixth and 9 the
                        ' eighth, and Left 4 is the tenth word. The three temperature fields are
                        ' in tenths of a kelvin and are converted like the single temperature
                        ' register.
                        StArr = (RegRead(&H0, &H14, &H40, &H72, 0))
                        If CheckBox335.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_Int_Temp_Value.Text = Format((Val("&h" & Microsoft.VisualBasic.Right(StArr, 4)) * 0.1 - 273.15), "#,##0.00")
                            ToolTip.SetToolTip(Bq27z561_Int_Temp_Value, Format(((((Val("&h" & Microsoft.VisualBasic.Right(StArr, 4))) * 0.1) - 273.15) * 1.8 + 32), "#,##0.00") & " " & "°F")
                        End If
                        If CheckBox336.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_TS1_Temp_Value.Text = Format(((Val("&h" & Mid(StArr, 33, 4)) * 0.1) - 273.15), "#,##0.00")
                            ToolTip.SetToolTip(Bq27z561_TS1_Temp_Value, Format((((Val("&h" & Mid(StArr, 33, 4))) * 0.1 - 273.15) * 1.8 + 32), "#,##0.00") & " " & "°F")
                        End If
                        If CheckBox337.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_Cell_Temp_Value.Text = Format(((Val("&h" & Mid(StArr, 17, 4)) * 0.1) - 273.15), "#,##0.00")
                            ToolTip.SetToolTip(Bq27z561_Cell_Temp_Value, Format((((Val("&h" & Mid(StArr, 17, 4))) * 0.1 - 273.15) * 1.8 + 32), "#,##0.00") & " " & "°F")
                        End If
                        If CheckBox338.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_Cell1_RawV_Value.Text = CStr(Val("&h" & Mid(StArr, 9, 4)))
                        End If
                        If CheckBox339.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_Wake_CompCurr_Value.Text = CStr(Val("&h" & Microsoft.VisualBasic.Left(StArr, 4)))
                        End If
                    End If
                    If ((CheckBox340.Checked = True) Or (CheckBox341.Checked = True) Or (CheckBox342.Checked = True) Or (CheckBox343.Checked = True)) And (OnlyCycleItemsRead = 0) Then '' Flt RM, FLT RE, FLT FCQ, FLT FCE INSTA
                        ' An 8-byte block gives four words. Right 4 is the first, positions 9 and
                        ' 5 are the second and third, and Left 4 is the fourth.
                        StArr = (RegRead(&H0, &H8, &H40, &H78, 0))
                        If CheckBox340.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_Flt_RemQ_Value.Text = CStr(Val("&h" & Microsoft.VisualBasic.Right(StArr, 4)))
                        End If
                        If CheckBox341.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_Flt_RemE_Value.Text = CStr(Val("&h" & Mid(StArr, 9, 4)))
                        End If
                        If CheckBox342.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_Flt_FCQ_Value.Text = CStr((Val("&h" & Mid(StArr, 5, 4))))
                        End If
                        If CheckBox343.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_Flt_FCE_Value.Text = CStr(Val("&h" & Microsoft.VisualBasic.Left(StArr, 4)))
                        End If
                    End If

                    If ((CheckBox344.Checked = True) Or (CheckBox345.Checked = True) Or (CheckBox346.Checked = True) Or (CheckBox347.Checked = True) Or (CheckBox348.Checked = True) Or (CheckBox349.Checked = True) Or (CheckBox350.Checked = True) Or (CheckBox351.Checked = True) Or (CheckBox352.Checked = True) Or (CheckBox353.Checked = True)) And (OnlyCycleItemsRead = 0) Then '' true rq, true re, InitQ, Inite, true fcq, true fce, T_sim, Tamb, R_a circuit, comp res
                        ' This 20-byte block is split into ten words, from Right 4 for the first
                        ' down to Left 4 for the tenth. The words at positions 13 and 9 are
                        ' temperatures in tenths of a kelvin, and the rest are shown as plain
                        ' decimals.
                        StArr = (RegRead(&H0, &H14, &H40, &H73, 0))
                        If CheckBox344.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_True_RQ_Value.Text = CStr(Val("&h" & Microsoft.VisualBasic.Right(StArr, 4)))
                        End If
                        If CheckBox345.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_True_RE_Value.Text = CStr(Val("&h" & Mid(StArr, 33, 4)))
                        End If
                        If CheckBox346.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_InitQ_Value.Text = CStr(Val("&h" & Mid(StArr, 29, 4)))
                        End If
                        If CheckBox347.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_InitE_Value.Text = CStr(Val("&h" & Mid(StArr, 25, 4)))
                        End If
                        If CheckBox348.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_True_FCQ_Value.Text = (CStr(Val("&h" & Mid(StArr, 21, 4))))
                        End If
                        If CheckBox349.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_True_FCE_Value.Text = (CStr(Val("&h" & Mid(StArr, 17, 4))))
                        End If
                        If CheckBox350.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_T_sim_Value.Text = Format((Val("&h" & Mid(StArr, 13, 4)) * 0.1 - 273.15), "#,##0.00")
                            ToolTip.SetToolTip(Bq27z561_T_sim_Value, Format(((((Val("&h" & Mid(StArr, 13, 4))) * 0.1) - 273.15) * 1.8 + 32), "#,##0.00") & " " & "°F")
                        End If
                        If CheckBox351.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_T_amb_Value.Text = Format(((Val("&h" & Mid(StArr, 9, 4)) * 0.1) - 273.15), "#,##0.00")
                            ToolTip.SetToolTip(Bq27z561_T_amb_Value, Format((((Val("&h" & Mid(StArr, 9, 4))) * 0.1 - 273.15) * 1.8 + 32), "#,##0.00") & " " & "°F")
                        End If
                        If CheckBox352.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_Cell1_RaScal_Value.Text = CStr(Val("&h" & Mid(StArr, 5, 4)))
                        End If
                        If CheckBox353.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_Cell1_CompRes_Value.Text = CStr(Val("&h" & Microsoft.VisualBasic.Left(StArr, 4)))
                        End If
                    End If

                    If ((CheckBox354.Checked = True) Or (CheckBox355.Checked = True) Or (CheckBox356.Checked = True) Or (CheckBox357.Checked = True) Or (CheckBox358.Checked = True) Or (CheckBox359.Checked = True) Or (CheckBox360.Checked = True) Or (CheckBox361.Checked = True)) And (OnlyCycleItemsRead = 0) Then '' pack and cell1 Gr, state time and state time for dod0, pq, pe and dod0 time, dodeoc value
                        StArr = (RegRead(&H0, &H14, &H40, &H74, 0))
                        If CheckBox354.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            ' The first two words of this block are shown as raw hex, not
                            ' converted to decimal.
                            Bq27z561_PackGr_Value.Text = (Microsoft.VisualBasic.Right(StArr, 4))
                        End If
                        If CheckBox355.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_Cell1Gr_Value.Text = (Mid(StArr, 33, 4))
                        End If
                        If CheckBox356.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            ' One field is eight hex digits wide (characters 21 to 28) and is
                            ' decoded as a single 32-bit value. The words on either side sit at
                            ' positions 33 and 17.
                            Bq27z561_State_Time_Value.Text = CStr(Val("&h" & Mid(StArr, 21, 8)))
                        End If
                        If CheckBox357.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_Cell1DOD0_Value.Text = CStr(Val("&h" & Mid(StArr, 17, 4)))
                        End If
                        If CheckBox358.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_DOD0_PQ_Value.Text = CStr(Val("&h" & Mid(StArr, 13, 4)))
                        End If
                        If CheckBox359.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_DOD0_PE_Value.Text = CStr(Val("&h" & Mid(StArr, 9, 4)))
                        End If
                        If CheckBox360.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_DOD0_Time_Value.Text = CStr(Val("&h" & Mid(StArr, 5, 4)))
                        End If
                        If CheckBox361.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_Cell1_DODEOC_Value.Text = CStr(Val("&h" & Microsoft.VisualBasic.Left(StArr, 4)))
                        End If
                    End If

                    If ((CheckBox362.Checked = True) Or (CheckBox363.Checked = True) Or (CheckBox364.Checked = True) Or (CheckBox365.Checked = True) Or (CheckBox366.Checked = True) Or (CheckBox367.Checked = True) Or (CheckBox368.Checked = True)) And (OnlyCycleItemsRead = 0) Then ''  cell q max, cell max dod0, qmax pq, qmax time, temp k, temp a, cell 1 RaW DOD
                        ' A 14-byte block gives 28 characters and seven words. Right 4 (characters
                        ' 25 to 28) is the first, then positions 21, 17, 13, 9 and 5, and Left 4
                        ' is the seventh.
                        StArr = (RegRead(&H0, &HE, &H40, &H75, 0))
                        If CheckBox362.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_Cell1_QMax_Value.Text = CStr(Val("&h" & Microsoft.VisualBasic.Right(StArr, 4)))
                        End If
                        If CheckBox363.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_Cell1_QMaxDOD0_Value.Text = (Val("&h" & Mid(StArr, 21, 4)))
                        End If
                        If CheckBox364.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_QMaxPQ_Value.Text = (Val("&h" & Mid(StArr, 17, 4)))
                        End If
                        If CheckBox365.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_QMax_Time_Value.Text = (Val("&h" & Mid(StArr, 13, 4)))
                        End If
                        If CheckBox366.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            ' This field is divided by 100 after decoding. For example, "00C8" is
                            ' 200, which shows as 2. The number is assigned straight to Text and
                            ' converted implicitly to a string.
                            Bq27z561_Temp_k_Value.Text = (Val("&h" & Mid(StArr, 9, 4)) / 100)
                        End If
                        If CheckBox367.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_Temp_a_Value.Text = (Val("&h" & Mid(StArr, 5, 4)))
                        End If
                        If CheckBox368.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_Cell1_RawDOD_Value.Text = (Val("&h" & Microsoft.VisualBasic.Left(StArr, 4)))
                        End If
                    End If

                    If ((CheckBox369.Checked = True) Or (CheckBox370.Checked = True)) And (OnlyCycleItemsRead = 0) Then '' CED--d column
                        ' A 4-byte block holds exactly two words: the right four characters and
                        ' the left four.
                        StArr = (RegRead(&H0, &H4, &H40, &H77, 0))
                        If CheckBox369.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_SoH_FC_25CQ_Value.Text = CStr(Val("&h" & Microsoft.VisualBasic.Right(StArr, 4)))
                        End If
                        If CheckBox370.Checked = True Then
                            If StArr Is Nothing Then GoTo 1
                            Bq27z561_SoH_FC_25CE_Value.Text = CStr(Val("&h" & Microsoft.VisualBasic.Left(StArr, 4)))
                        End If
                    End If

                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    StArr = (RegRead(10, 2, 255, 255, 255))
                    ' The battery status word is read on every pass, but unlike the other reads a
                    ' failure here is not treated as an error. The field and its tooltip keep
                    ' their previous value, and the pass carries on.
                    If StArr IsNot Nothing Then
                        Bq27z561_BatStat = StArr
                        ToolTip.SetToolTip(BSt_Label, "Battery Status (0x" & Bq27z561_BatStat & ")")
                        ErrorTimer.Enabled = False
                    End If
                    If (OnlyCycleItemsRead = 0) Then
                        ' The 4-byte operation status is stored whole. Its right four hex
                        ' characters feed the "Operation Status A" tooltip and its left four feed
                        ' the "Operation Status B" tooltip.
                        StArr = (RegRead(&H0, 4, &H40, &H54, 0))
                        If StArr IsNot Nothing Then
                            Bq27z561_OpStat = StArr
                            ToolTip.SetToolTip(OStALabel, "Operation Status A (0x" & Microsoft.VisualBasic.Right(Bq27z561_OpStat, 4) & ")")
                            ToolTip.SetToolTip(OStBLabel, "Operation Status B (0x" & Microsoft.VisualBasic.Left(Bq27z561_OpStat, 4) & ")")
                        End If
                    End If
                    If (OnlyCycleItemsRead = 0) Then
                        StArr = (RegRead(&H0, 3, &H40, &H55, 0))
                        ' A failed charging status read goes to label 2 rather than label 1, so it
                        ' ends the pass without raising the I2C error report.
                        If StArr Is Nothing Then GoTo 2
                        Bq27z561_ChgStat = StArr
                        ToolTip.SetToolTip(CStLabel, "Charging Status (0x" & Microsoft.VisualBasic.Left(Bq27z561_ChgStat, 4) & ")")
                        ' Exit Select leads to the GoTo 2 after End Select, so a successful status
                        ' read also ends the pass at label 2.
                        Exit Select
                    End If
                    GoTo 2
            End Select
            ' Every branch that completes normally arrives here, so label 1 runs only after an
            ' explicit GoTo 1. Label 2 runs after label 1 as well.
            GoTo 2
1:          If ShowErrFlag Then I2CError()
2:          ProgBar(100)

            Dim ms As Long
            ms = GetTickCount
            StatusStrip.ShowItemToolTips = True
            ' The tooltip reports the time since the start stamp together with the bus speed. For
            ' example, stamps of 1000 and 1250 at I2C_Speed 100 give "250 mS/100 kHz Bitrate".
            ToolStripStatusLabel1.ToolTipText = CStr(ms - GetTimeTick) & " " & "mS" & "/" & CStr(I2C_Speed) & " " & "kHz" & " " & "Bitrate"

        Catch ex As Exception
            ' The exception is shown from a separate thread, so I2CRead returns at once without
            ' waiting for the display. Label 2 is never reached on this path, so the progress bar
            ' stays where it was when the exception occurred.
            Dim thrErrorShow As Threading.Thread = New System.Threading.Thread(Sub() ErrorExceptionDisplay(ex))
            thrErrorShow.Start()
        End Try
    End Sub
End Class
