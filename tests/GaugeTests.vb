' The gauge jobs through the program's own handlers, over the Aardvark
' stand-in and the example bus files of stubs/bus.
Public Class GaugeTests
    <Fact>
    Public Sub RefreshShowsTheBq40z50Registers()
        ' Program takes the gauge's combo index: 0, 1 and 2 pick the bq40z50, bq27742 and
        ' bq27z561, as the menu test checks for index 1.
        UI(Sub()
               Dim P = Program(0)
               P.RefreshButton.PerformClick()
               Assert.Equal("", P.I2CErrorLabel.Text)
               Assert.Equal({"4500", "2", "7", "23"}, {P.DeviceValue.Text, P.VerValue.Text, P.RevValue.Text, P.BuildValue.Text})
               Assert.Equal({"7600", "-1200", "25.05", "15", "660", "02C0"}, {P.VoltageValue.Text, P.CurrentValue.Text, P.TemperatureValue.Text, P.RSOCValue.Text, P.RemainingCapacityValue.Text, P.BatteryStatusValue.Text})
               Assert.Equal({"Texas Instruments", "bq40z50", "LION", "15-Jun-2025", "4400"}, {P.ManufacturerNameValue.Text, P.DeviceNameValue.Text, P.DeviceChemistryValue.Text, P.ManufacturerDateValue.Text, P.DesignCapacityValue.Text})
               Assert.Equal({"00000002", "00000800", "000400"}, {P.Bq40z50_OperationStatus_Value.Text, P.Bq40z50_SafetyAlert_Value.Text, P.Bq40z50_Charging_Gauging_Status_Value.Text})
               Assert.Equal({"4210", "-3200", "45"}, {P.Label_LT1_Val_1.Text, P.Label_LT1_Val_11.Text, P.Label_LT1_Val_14.Text})
               Assert.Equal("25.05", P.Label_DAStat2_Val_1.Text)
           End Sub)
    End Sub

    <Fact>
    Public Sub RefreshShowsTheBq27742Registers()
        UI(Sub()
               Dim P = Program(1)
               P.RefreshButton.PerformClick()
               Assert.Equal("", P.I2CErrorLabel.Text)
               Assert.Equal({"0742", "2.15"}, {P.DeviceValue.Text, P.VerValue.Text})
               Assert.Equal({"3800", "1392", "-800", "48", "1392", "6000", "0001"}, {P.Voltage1Value.Text, P.RemainingCapacity1Value.Text, P.AverageCurrent1Value.Text, P.StateOfChargeValue.Text, P.FilteredRMValue.Text, P.ControlValue.Text, P.FlagsValue.Text})
               ' The lock text starts with a carriage return so a one-word state sits on the
               ' label's second line, level with the two-line FULL ACCESS text.
               Assert.Equal(vbCr & "SEALED", P.LockStatusLabel.Text)
           End Sub)
    End Sub

    <Fact>
    Public Sub RefreshShowsTheBq27z561Registers()
        UI(Sub()
               Dim P = Program(2)
               P.RefreshButton.PerformClick()
               Assert.Equal("", P.I2CErrorLabel.Text)
               Assert.Equal({"1561", "1.08"}, {P.DeviceValue.Text, P.VerValue.Text})
               Assert.Equal({"3850", "-500", "46", "1380"}, {P.Bq27z561_Volt_Value.Text, P.Bq27z561_Curr_Value.Text, P.Bq27z561_RSOC_Value.Text, P.Bq27z561_RemCap_Value.Text})
               Assert.Equal({"Texas Instruments", "bq27z561", "20-Mar-2025", "5678"}, {P.ManufacturerNameValue.Text, P.DeviceNameValue.Text, P.ManufacturerDateValue.Text, P.SerialNumberValue.Text})
               ' Bq27z561_OpStat is compared directly, not through Text: it holds the operation
               ' status as an eight-digit hex string.
               Assert.Equal("00000307", P.Bq27z561_OpStat)
               Assert.Equal(vbCr & "SEALED", P.LockStatusLabel.Text)
           End Sub)
    End Sub

    <Fact>
    Public Sub ConnectionsFormDisconnectsAndConnects()
        UI(Sub()
               Dim P = Program(0, Scan:=False)
               P.ConnectToAardvarkToolStripMenuItem.PerformClick()
               Dim Form = Battery_Reader.My.MyProject.Forms.Aardvark_Connections
               ' Each list entry names port, serial number and state; disconnecting and connecting
               ' flip that last word and the main status label together.
               Assert.Equal("Port 0  (SN:1234-567890)  connected", Form.AardvarkListBox.Items(0))
               Form.DisconnectButton.PerformClick()
               Assert.Equal("Aardvark is disconnected!", P.ConnectionStatusLabel.Text)
               Assert.Equal("Port 0  (SN:1234-567890)  free", Form.AardvarkListBox.Items(0))
               Form.ConnectButton.PerformClick()
               Assert.Equal("Aardvark (SN:1234-567890) is connected to port 0", P.ConnectionStatusLabel.Text)
               Assert.True(P.usbinuse)
           End Sub)
    End Sub

    <Fact>
    Public Sub AardvarkSetupSavesBitrateAndPullUps()
        UI(Sub()
               Dim P = Program(0, Scan:=False)
               P.AardvarkSpeedToolStripMenuItem.PerformClick()
               Dim Setup = Battery_Reader.My.MyProject.Forms.Aardvark_Setup
               ' OK parses the speed text into the integer I2C_Speed and saves both choices to the
               ' INI file, pull-ups off as NO.
               Setup.I2C_SpeedBox.Text = "400"
               Setup.PullUpOFFRadioButton.Checked = True
               Setup.OKButton.PerformClick()
               Assert.Equal(400, P.I2C_Speed)
               Assert.False(P.pullUps)
               Assert.Equal({"400", "NO"}, {Main.GetINIString("Aardvark_Setup", "I2C_Speed"), Main.GetINIString("Aardvark_Setup", "PullUp")})
           End Sub)
    End Sub

    <Fact>
    Public Sub GaugeTypeMenuSwitchesPanelsAndIsSaved()
        UI(Sub()
               Dim P = Program(0, Scan:=False)
               ' A gauge menu item sets FuelGauge_ComboBox to its index, shows that gauge's panel,
               ' hides the others and saves the index under LastUsedFuelgauge.
               P.Bq27742G1ToolStripMenuItem.PerformClick()
               Assert.Equal(1, P.FuelGauge_ComboBox.SelectedIndex)
               Assert.True(P.Bq27742G1_Panel.Visible)
               Assert.False(P.Bq40z50_Panel.Visible)
               Assert.Equal("1", Main.GetINIString("LastUsedFuelgauge", "SelectedIndex"))
               P.Bq27z561R1ToolStripMenuItem.PerformClick()
               Assert.True(P.Bq27z561R1_Panel.Visible)
               Assert.False(P.Bq27742G1_Panel.Visible)
               ' The auto cycle's alarm stops ticked on the bq40z50 stay ticked across a visit to
               ' another gauge.
               P.Bq40z50ToolStripMenuItem.PerformClick()
               Battery_Reader.My.MyProject.Forms.Auto_Cycle_Setup.CheckBox6_RTA.Checked = True
               P.Bq27742G1ToolStripMenuItem.PerformClick()
               P.Bq40z50ToolStripMenuItem.PerformClick()
               Assert.True(Battery_Reader.My.MyProject.Forms.Auto_Cycle_Setup.CheckBox6_RTA.Checked)
           End Sub)
    End Sub

    <Fact>
    Public Sub ScanAndLogChoicesFollowEachOtherAndAreSaved()
        UI(Sub()
               Dim P = Program(0, Scan:=False)
               ' CheckBox10 and CheckBox110 follow each other both ways, and each change is
               ' written under CheckBoxes in the INI file.
               P.CheckBox10.Checked = True
               Assert.True(P.CheckBox110.Checked)
               Assert.Equal({"1", "1"}, {Main.GetINIString("CheckBoxes", "CheckBox10"), Main.GetINIString("CheckBoxes", "CheckBox110")})
               P.CheckBox110.Checked = False
               Assert.False(P.CheckBox10.Checked)
               Assert.Equal("0", Main.GetINIString("CheckBoxes", "CheckBox110"))
               ' A click on the ScanColumn1 header toggles the whole column, here sampled by 101,
               ' 127 and 155: the first click checks, the second clears.
               Click(P.ScanColumn1)
               Assert.True(P.CheckBox101.Checked And P.CheckBox127.Checked And P.CheckBox155.Checked)
               Click(P.ScanColumn1)
               Assert.False(P.CheckBox101.Checked Or P.CheckBox127.Checked)
               P.SetLogAllToolStripMenuItem.PerformClick()
               Assert.True(P.CheckBox1.Checked And P.CheckBox101.Checked)
           End Sub)
    End Sub

    <Fact>
    Public Sub UnlockKeysUnsealAndGiveFullAccess()
        UI(Sub()
               Dim P = Program(1)
               P.RefreshButton.PerformClick()
               P.UnsealTextBox.Text = "36720414"
               ' One Unlock button serves both keys: with the unseal key it reaches UNSEALED, and
               ' with the full access key also filled the next press reaches FULL ACCESS.
               P.UnlockButton.PerformClick()
               Assert.Equal(vbCr & "UNSEALED", P.LockStatusLabel.Text)
               P.FullAccessTextBox.Text = "FFFFFFFF"
               P.UnlockButton.PerformClick()
               Assert.Equal("FULL" & vbCr & "ACCESS", P.LockStatusLabel.Text)
               P = Program(2)
               P.RefreshButton.PerformClick()
               P.UnsealTextBox.Text = "36720414"
               P.UnlockButton.PerformClick()
               Assert.Equal(vbCr & "UNSEALED", P.LockStatusLabel.Text)
               ' Unsealing the bq27z561 turns its operation status from 00000307 to 00000207,
               ' clearing bit 8 (0x100).
               Assert.Equal("00000207", P.Bq27z561_OpStat)
           End Sub)
    End Sub

    <Fact>
    Public Sub ManufacturerCommandIsSentOnlyWithCtrl()
        UI(Sub()
               Dim P = Program(0)
               P.Commands_ComboBox.SelectedIndex = 5
               Assert.Equal("Cmd: 0x22", P.Commands_Values.Text)
               ' A plain click sends nothing: the next Refresh still reads 00000002.
               P.Command_Send_Button.PerformClick()
               P.RefreshButton.PerformClick()
               Assert.Equal("00000002", P.Bq40z50_OperationStatus_Value.Text)
               ' With Ctrl held the command goes out, and OperationStatus becomes 00000006, bit 2
               ' (0x4) now set beside bit 1.
               WithCtrl(Sub() P.Command_Send_Button.PerformClick())
               P.RefreshButton.PerformClick()
               Assert.Equal("00000006", P.Bq40z50_OperationStatus_Value.Text)
           End Sub)
    End Sub

    <Fact>
    Public Sub ProTabSendsReadsAndWrites()
        UI(Sub()
               ' The added line answers the 0D word read made after sending 42; 0B is the address
               ' Refresh finds in the last test.
               Dim P = Program(0, ExampleBus("bq40z50") & "0B 42 | 0D > 50 00" & vbLf, Scan:=False)
               P.SMBSendCommand.Text = "42"
               Click(P.SMBSendCommandButton)
               P.ReadWordSMBSendCommand.Text = "D"
               Click(P.ReadWordSMBSendCommandButton)
               ' The reply bytes 50 00 come low byte first, as SMBus words do, so the one-digit
               ' command D reads as 0050.
               Assert.Equal("0050", P.ResultReadWordSMB.Text)
               P.OneWordRadioButton.Checked = True
               P.WriteWordSMBSendCommand.Text = "01"
               P.WriteOneWordSMB.Text = "1234"
               Click(P.WriteWordButton)
               P.ReadWordSMBSendCommand.Text = "01"
               Click(P.ReadWordSMBSendCommandButton)
               Assert.Equal("1234", P.ResultReadWordSMB.Text)
               P.ReadBlockSMBSendCommand.Text = "21"
               Click(P.ReadBlockButton)
               ' A block read shows its leading count apart, 07 for seven data bytes, then the
               ' bytes in hex and the same bytes as ASCII.
               Assert.Equal({"07", "62 71 34 30 7A 35 30", "bq40z50"}, {P.ReadBlockExtraBytesFront.Text, P.ResultReadBlockRichTextBox.Text, P.ReadSMBBlockASCIITextBox.Text})
               P.WriteBlockSMBSendCommand.Text = "30"
               P.WriteSMBBlockDataRichTextBox.Text = "1 2 a"
               ' Typing the data already fills the framing fields before any send, the front count
               ' being 03 for three bytes.
               Assert.Equal({"03", "73"}, {P.WriteBlockExtraBytesFront.Text, P.WriteBlockExtraBytesEnd.Text})
               Click(P.WriteSMBBlockButton)
               P.ReadBlockSMBSendCommand.Text = "30"
               Click(P.ReadBlockButton)
               ' Short hex entries are padded to two digits, so 1 2 a reads back as 01 02 0A.
               Assert.Equal("01 02 0A", P.ResultReadBlockRichTextBox.Text)
           End Sub)
    End Sub

    <Fact>
    Public Sub ExtraRegistersAreReadAsSet()
        UI(Sub()
               Dim P = Program(0, Scan:=False)
               ' Each slot string is comma separated and starts with its slot number; Set takes
               ' slot 1 named Voltage, then slot 2 named OpStatus.
               For Each Slot In {"1,S,09,2,U,Voltage,mV", "2,M,54,4,H,OpStatus,Hex"}
                   P.Custom_Set_TextBox.Text = Slot
                   Click(P.Set_Button)
               Next
               Assert.Equal("Voltage", P.Label_Custom_Name_1.Text)
               ' A slot number alone is refused like any other incomplete string.
               P.Custom_Set_TextBox.Text = "3"
               Click(P.Set_Button)
               Assert.Contains(Seen, Function(Box) Box.Contains("Check the fields in comma separated command string!"))
               P.CheckBox_Scan_Custom_1.Checked = True
               P.CheckBox_Scan_Custom_2.Checked = True
               P.RefreshButton.PerformClick()
               ' Slot 1, on register 09, gives 7600 like VoltageValue; slot 2, on 54 with length
               ' 4, gives the eight-digit 00000002 that OperationStatus shows.
               Assert.Equal({"7600", "00000002"}, {P.Label_Custom_Val_1.Text, P.Label_Custom_Val_2.Text})
           End Sub)
    End Sub

    <Fact>
    Public Sub CalculatorsConvertAndCheck()
        UI(Sub()
               Dim P = Program(0, Scan:=False)
               P.CalcHexRadioButton.Checked = True
               P.CalcHexValue.Text = "1A"
               ' In hex mode the decimal box and bit labels follow at once: 1A is 16 + 10 = 26,
               ' binary 11010, so bits 0 to 4 read 0, 1, 0, 1, 1.
               Assert.Equal("26", P.CalcDecValue.Text)
               Assert.Equal({"0", "1", "0", "1", "1"}, {P.LabelProCalc0.Text, P.LabelProCalc1.Text, P.LabelProCalc2.Text, P.LabelProCalc3.Text, P.LabelProCalc4.Text})
               ' Clicking a bit label flips that bit and both boxes follow: bit 0 turns 1A into
               ' 1B, decimal 27.
               Click(P.LabelProCalc0)
               Assert.Equal({"1B", "27"}, {P.CalcHexValue.Text, P.CalcDecValue.Text})
               ' Each row holds the CRC_ComboBox index, the input bytes and the expected result;
               ' the third kind gives four hex digits, the others two.
               For Each Check As String() In {({"0", "16 44 02 22 0", "E8"}), ({"1", "01 02", "FC"}), ({"2", "FF FF 02", "0200"})}
                   P.CRC_ComboBox.SelectedIndex = CInt(Check(0))
                   P.CRCRichTextBox.Text = Check(1)
                   Click(P.Calc_CRC_Button)
                   Assert.Equal(Check(2), P.CRC_LabelPro.Text)
               Next
           End Sub)
    End Sub

    <Fact>
    Public Sub StatusBitsRelabelShowAndCollapse()
        UI(Sub()
               Dim P = Program(0)
               P.RefreshButton.PerformClick()
               ' BatteryStatus 02C0 is 0000 0010 1100 0000 in binary: bit 9 is set and shows
               ' Coral, bit 8 is clear and shows LightGreen.
               Assert.Equal(Color.Coral, P.BatStat9.BackColor)
               Assert.Equal(Color.LightGreen, P.BatStat8.BackColor)
               ' A plain click leaves the heading as Battery Mode; a Ctrl click switches the group
               ' to Manufacturing Status and relabels its bits, BatMod4 becoming FET_EN.
               Click(P.BatteryModeLabel)
               Assert.Equal("Battery Mode", P.BatteryModeLabel.Text)
               WithCtrl(Sub() Click(P.BatteryModeLabel))
               Assert.Equal({"Manufacturing Status", "FET_EN"}, {P.BatteryModeLabel.Text, P.BatMod4.Text})
               GetType(Control).GetMethod("OnMouseHover", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(P.BatteryStatusValue, {EventArgs.Empty})
               ' The protected OnMouseHover, raised through reflection, leaves all 16 bits of 02C0
               ' in the private TooltipBinaryString.
               Assert.Equal("0000001011000000", GetType(Main).GetField("TooltipBinaryString", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(P))
               ' The min/max button collapses the lifetime data group to 20 pixels and a second
               ' click restores 232.
               Click(P.Min_Max_Button_LDB1)
               Assert.Equal(20, P.LifetimeDataBlock1_GroupBox.Height)
               Click(P.Min_Max_Button_LDB1)
               Assert.Equal(232, P.LifetimeDataBlock1_GroupBox.Height)
           End Sub)
    End Sub

    <Fact>
    Public Sub RefreshFindsTheAddressAndReportsFaults()
        UI(Sub()
               Dim P = Program(0)
               ' With the target address emptied, Refresh finds the gauge and writes back 0B.
               P.TargetAddressTextBox.Text = ""
               P.RefreshButton.PerformClick()
               Assert.Equal("0B", P.TargetAddressTextBox.Text)
               ' The second argument to Program is the bus text; with 27 = FF in place of the
               ' example bus no acknowledgement comes, and the label reports Not Bq40z50.
               P = Program(0, "27 = FF")
               P.RefreshButton.PerformClick()
               Assert.Contains(Seen, Function(Box) Box.Contains("No acknowledgement from device!"))
               Assert.Equal("Not Bq40z50!", P.I2CErrorLabel.Text)
               ' Changing 42 07 to 41 07 in the example bq27742 bus is enough to fail its device
               ' check.
               P = Program(1, ExampleBus("bq27742-g1").Replace("42 07", "41 07"))
               P.RefreshButton.PerformClick()
               Assert.Equal("Not Bq27742!", P.I2CErrorLabel.Text)
               ' Dropping each line containing 44 02 54 00 leaves a read unanswered, reported as a
               ' plain I2C Error rather than a wrong gauge.
               P = Program(0, String.Join(vbLf, ExampleBus("bq40z50").Split(CChar(vbLf)).Where(Function(Line) Not Line.Contains(" 44 02 54 00"))))
               P.RefreshButton.PerformClick()
               Assert.Equal("I2C Error!", P.I2CErrorLabel.Text)
           End Sub)
    End Sub
End Class
