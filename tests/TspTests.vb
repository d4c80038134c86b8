' The TSP source-meter over USB (VISA), through Options > TSP Instrument Setup, the form's
' buttons and the main window's TSP panel.
Imports System.IO

Public Class TspTests
    ''' <summary>
    ''' Builds the ini text in a fixed order: the fuel gauge index, the TSP_Series_Instrument keys,
    ''' a zero delay for each of the nine delay names (for example "TSP_Init_Delay=0"), the caller's
    ''' More lines, and last the Intervals section. More lines without a header therefore land in
    ''' TSP_Series_Instrument, and a header in More starts a section of its own.
    ''' </summary>
    Private Shared Function Settings(ByVal ParamArray More As String()) As String
        Return Ini({"[LastUsedFuelgauge]", "SelectedIndex=0", "[TSP_Series_Instrument]",
                    "TSP_Instrument_Communication_Channel=USB", "VISA_Resource_String=USB0::0x05E6::0x2461::04321234::INSTR",
                    "TSP_Init_Field_1=reset()", "TSP_Enable_Field_1=smu.source.output = smu.ON", "TSP_Disable_Field_1=smu.source.output = smu.OFF",
                    "TSP_Charge_Field_1=smu.source.func = smu.FUNC_DC_CURRENT", "TSP_Charge_Field_2=smu.source.vlimit.level = 4.2", "TSP_Charge_Field_3=smu.source.level = 1",
                    "TSP_Discharge2_Field_1=smu.source.level = -2", "TSP_V_Field_1=smu.measure.func = smu.FUNC_DC_VOLTAGE", "TSP_V_Field_2=print(smu.measure.read())",
                    "TSP_I_Field_1=smu.measure.func = smu.FUNC_DC_CURRENT", "TSP_I_Field_2=print(smu.measure.read())", "TSP_V_Responce_Delay=150"}.Concat(
                    {"Init", "En_Dis", "Charge_Commands", "Charge2_Commands", "Discharge_Commands", "Discharge2_Commands", "V_Commands", "I_Commands", "I_Responce"}.Select(Function(Delay) "TSP_" & Delay & "_Delay=0")).Concat(More).Concat({"[Intervals]", "ScaningInterval=250", "LogInterval=250"}).ToArray())
    End Function

    ' The program started with these settings and the bq40z50 bus, and its setup form opened from
    ' the Options menu with the instrument in use.
    Private Shared Function Setup(ByVal ParamArray More As String()) As TSP_Instrument_Setup
        Start(Settings(More), ExampleBus("bq40z50")).TSP_Inst_Setup_ToolStripMenuItem.PerformClick()
        ' The form is taken from the project's default form instances, the same way the tests
        ' reach Main.
        Setup = Battery_Reader.My.MyProject.Forms.TSP_Instrument_Setup
        Setup.Use_TSP_Instrument_Setup.Checked = True
    End Function

    <Fact>
    Public Sub SetupFormShowsTheSavedSettingsAndIdentifiesTheInstrument()
        UI(Sub()
               Dim F = Setup()
               Assert.True(F.Visible)
               ' Data bits 8 and baud 115200 have no keys in Settings, so these two show the
               ' form's own values, while the other three come from the saved script and delay
               ' keys.
               Assert.Equal({"smu.source.level = 1", "smu.source.output = smu.OFF", "150", "8", "115200"},
                            {F.Start_Charge_GroupBox.Controls("TSP_Charge_TextBox_3").Text, F.TSP_Disable_Output_TextBox_1.Text,
                             F.TSP_V_Responce_Delay_TextBox.Text, F.Data_Bits_ComboBox.Text, F.Baud_Rate_ComboBox.Text})
               Assert.True(F.USBPortRadioButton.Checked)
               ' The label already holds this text right after the form opens, so clearing it
               ' below shows that the test button fills it in again.
               Dim Identity = "Connected to:" & vbCr & "KEITHLEY INSTRUMENTS" & vbCr & "Model: 2461" & vbCr & "SN: 04321234" & vbCr & "FW: 1.7.0"
               Assert.Equal(Identity, F.USB_Test_Label.Text)
               F.USB_Test_Label.Text = ""
               Click(F.USBTestButton)
               Assert.Equal(Identity, F.USB_Test_Label.Text)

               ' OK writes the edited third charge line and the panel checkbox back to
               ' Settings.ini, which is read back as "YES" for TSP_Measurement_Panel, and hides
               ' the form.
               F.Start_Charge_GroupBox.Controls("TSP_Charge_TextBox_3").Text = "smu.source.level = 0.8"
               F.Display_TSP_Values.Checked = True
               Click(F.OK_Button)
               Assert.False(F.Visible)
               Assert.Equal({"smu.source.level = 0.8", "YES"}, {Main.GetINIString("TSP_Series_Instrument", "TSP_Charge_Field_3"), Main.GetINIString("TSP_Series_Instrument", "TSP_Measurement_Panel")})
           End Sub)
    End Sub

    <Fact>
    Public Sub TestButtonsSendTheScriptsAndShowTheReadings()
        UI(Sub()
               Dim F = Setup()
               Dim P = Battery_Reader.My.MyProject.Forms.Main
               ' Init and enabling the output come before the other buttons; once the output is
               ' on, Main's flag reads True and its status picture is tagged Green.
               Click(F.TSP_Init_Test_Button)
               Click(F.Test_En_Dis_Output_Button)
               Assert.Equal({"True", "Green"}, {CStr(P.TSP_Instrument_is_ON), CStr(P.TSP_Stat_PictureBox.Tag)})
               Click(F.TSP_Charge_Test_Button)
               Click(F.TSP_Voltage_Test_Button)
               Click(F.TSP_Current_Test_Button)
               ' The readings follow the charge script: vlimit 4.2 gives the voltage and level 1
               ' gives the current.
               Assert.Equal({"4.2", "1"}, {F.TSP_V_RtbNoZoom.Text, F.TSP_I_RtbNoZoom.Text})
               ' The Discharge2 script sets level -2, so the next current read gives -2.
               Click(F.TSP_Discharge2_Test_Button)
               Click(F.TSP_Current_Test_Button)
               Assert.Equal("-2", F.TSP_I_RtbNoZoom.Text)

               ' Init sends its @ lines (without the @) only with Ctrl held, and never a comment.
               F.TSP_Init_GroupBox.Controls("TSP_Init_TextBox_2").Text = "@smu.source.level = 0.25"
               ' Reading 0.25 and not 5 shows that the @ line was sent and the apostrophe line was
               ' not.
               F.TSP_Init_GroupBox.Controls("TSP_Init_TextBox_3").Text = "'smu.source.level = 5"
               WithCtrl(Sub() Click(F.TSP_Init_Test_Button))
               Click(F.TSP_Current_Test_Button)
               Assert.Equal("0.25", F.TSP_I_RtbNoZoom.Text)
               ' With Ctrl held the same button turns the output off: the flag goes False, the tag
               ' goes Yellow and the current then reads 0.
               WithCtrl(Sub() Click(F.Test_En_Dis_Output_Button))
               Assert.Equal({"False", "Yellow"}, {CStr(P.TSP_Instrument_is_ON), CStr(P.TSP_Stat_PictureBox.Tag)})
               Click(F.TSP_Current_Test_Button)
               Assert.Equal("0", F.TSP_I_RtbNoZoom.Text)
           End Sub)
    End Sub

    <Fact>
    Public Sub MainPanelShowsAndLogsTheReadingsAndMarksOverflow()
        Dim Log = Path.Combine(Folder, "tsp.csv")
        ' The log is deleted first so that the wait for 14 lines counts only what this run writes.
        File.Delete(Log)
        UI(Sub()
               ' TSP_Measurement_Panel=YES has no header before it, so it joins
               ' TSP_Series_Instrument, while the CheckBoxes section ticks three TSP_Ins boxes.
               Dim F = Setup("TSP_Measurement_Panel=YES", "[CheckBoxes]", "TSP_Ins_CheckBox_1=1", "TSP_Ins_CheckBox_11=1", "TSP_Ins_CheckBox_22=1")
               Dim P = Battery_Reader.My.MyProject.Forms.Main
               Click(F.TSP_Init_Test_Button)
               Click(F.Test_En_Dis_Output_Button)
               Click(F.TSP_Charge_Test_Button)
               Click(F.OK_Button)
               Assert.True(P.TSP_Instrument_GroupBox.Visible)
               P.RefreshButton.PerformClick()
               ' The panel shows the readings multiplied by 1000 with two decimals: 4.2 becomes
               ' "4200.00" and 1 becomes "1000.00".
               Assert.Equal({"4200.00", "1000.00"}, {P.TSP_Ins_V_Value.Text, P.TSP_Ins_I_Value.Text})

               P.CheckBox10.Checked = True
               Files.Enqueue(Log)
               P.StartLoggingToolStripMenuItem.PerformClick()
               Assert.True(PumpUntil(Function() File.ReadAllLines(Log).Length >= 14))
               ' The same menu item is clicked again to stop logging, with a Yes queued ahead of
               ' it.
               Replies.Enqueue(DialogResult.Yes)
               P.StartLoggingToolStripMenuItem.PerformClick()
               P.KeepScanning.Checked = False

               ' Index 2 is the third charge line, since the arrays hold field 1 at index 0. After
               ' the charge is set again, this current is shown as the raw number, not multiplied,
               ' and the tooltip reads OverFlow.
               P.S_TSP_Charge(2) = "smu.source.level = 9.91e37"
               P.TSP_Set_Instrument_For_Charge()
               P.RefreshButton.PerformClick()
               Assert.Equal({"9.91E+37", "OverFlow"}, {P.TSP_Ins_I_Value.Text, P.ToolTip.GetToolTip(P.TSP_Ins_I_Value)})
           End Sub)
        Dim Lines = File.ReadAllLines(Log)
        ' Lines come before the header, so it is found by its "Sample," prefix and the first data
        ' row is the line right after it.
        Dim Header = Array.FindIndex(Lines, Function(l) l.StartsWith("Sample,"))
        Assert.Equal("Sample,Stamp,~Elapsed(s),Voltage,TSP_Voltage", Lines(Header))
        ' The data row ends with the voltage from the bus and then the TSP voltage, multiplied by
        ' 1000 as on the panel.
        Assert.EndsWith(",7600,4200.00", Lines(Header + 1))
    End Sub

    <Fact>
    Public Sub AutoCycleChargesThroughTheInstrument()
        UI(Sub()
               ' One cycle that stops after Charge; the wait ends once Main's Charge flag is set,
               ' and the readings of 4.2 and 1 then show that the charge script went to the
               ' instrument.
               Setup("[Autocycle]", "NumberCycles=1", "StopCycleAfter=Charge", "ConditionCheckBoxes=10000000100000000000", "DischargeStopRSOC=5",
                     "ChargeStopRSOC=50", "PulsingState=OffPulses", "PulsingConditionCheckBoxes=0001001000010010")
               Dim P = Battery_Reader.My.MyProject.Forms.Main
               Replies.Enqueue(DialogResult.Yes)
               P.StartAutoCycleToolStripMenuItem.PerformClick()
               Assert.True(PumpUntil(Function() P.Charge))
               Assert.Equal({"4.2", "1"}, {CStr(P.TSP_Voltage_Read()), CStr(P.TSP_Current_Read())})
               ' Stopping the cycle turns the output off, so the current reads 0 and the status
               ' tag goes Yellow.
               P.StopAutoCycleToolStripMenuItem.PerformClick()
               Assert.Equal({"0", "Yellow"}, {CStr(P.TSP_Current_Read()), CStr(P.TSP_Stat_PictureBox.Tag)})
           End Sub)
    End Sub

    <Fact>
    Public Sub ExportThenImportRestoresTheScripts()
        Dim Cfg = Path.Combine(Folder, "bench.tsp.cfg")
        ' The file is deleted first so that the Contains check can only match this export.
        File.Delete(Cfg)
        UI(Sub()
               Dim F = Setup()
               Dim P = Battery_Reader.My.MyProject.Forms.Main
               F.TSP_Enable_Output_TextBox_1.Text = "smu.source.output = 1"
               Files.Enqueue(Cfg)
               Click(F.Export_Button)
               ' The export writes each key and its script line as a pair of quoted fields.
               Assert.Contains("""TSP_Enable_Field_1"",""smu.source.output = 1""", File.ReadAllText(Cfg))

               ' Both boxes are cleared so that only the import can refill them. The import also
               ' loads Main's script arrays, where index 0 holds field 1.
               F.TSP_Enable_Output_TextBox_1.Text = ""
               F.Start_Charge_GroupBox.Controls("TSP_Charge_TextBox_3").Text = ""
               Files.Enqueue(Cfg)
               Click(F.Import_Button)
               Assert.Equal({"smu.source.output = 1", "smu.source.level = 1"}, {F.TSP_Enable_Output_TextBox_1.Text, F.Start_Charge_GroupBox.Controls("TSP_Charge_TextBox_3").Text})
               Assert.Equal({"reset()", "smu.source.output = 1", "smu.source.output = smu.OFF"}, {P.S_TSP_Init(0), P.S_TSP_Enable_Output(0), P.S_TSP_Disable_Output(0)})
           End Sub)
    End Sub

    <Fact>
    Public Sub AReplyOfFewerThanFourFieldsStillIdentifiesTheInstrument()
        UI(Sub()
               ' The query is replaced by a measure read whose reply is one value, and the label
               ' still starts with "Connected to:" followed by that value.
               Dim F = Setup("USB_Identification_Query=print(smu.measure.read())")
               Assert.StartsWith("Connected to:" & vbCr & "0", F.USB_Test_Label.Text)
               F.USB_Test_Label.Text = ""
               Click(F.USBTestButton)
               Assert.StartsWith("Connected to:" & vbCr & "0", F.USB_Test_Label.Text)
           End Sub)
    End Sub

    <Fact>
    Public Sub FailuresLeaveTheLinkDownAndClearOnlyTheirOwnReading()
        UI(Sub()
               Dim F = Setup()
               ' An unknown serial fails the test, and the VISA error name appears in one of the
               ' texts collected in Seen.
               F.VISAResourceStringTextBox.Text = "USB0::0x05E6::0x2461::99999999::INSTR"
               Click(F.USBTestButton)
               Assert.Equal("Not connected to instrument ...", F.USB_Test_Label.Text)
               Assert.Contains(Seen, Function(Box) Box.Contains("VI_ERROR_RSRC_NFOUND"))

               ' The instrument does not answer this query.
               F.VISAResourceStringTextBox.Text = "USB0::0x05E6::0x2461::04321234::INSTR"
               ' This query gets no reply, so the failure is a timeout and not a missing resource.
               F.USB_Check_Command_TextBox.Text = "*OPC"
               Click(F.USBTestButton)
               Assert.Equal("Not connected to instrument ...", F.USB_Test_Label.Text)
               Assert.Contains(Seen, Function(Box) Box.Contains("VI_ERROR_TMO"))

               ' A current read that fails clears the current box and leaves the voltage box.
               Dim P = Battery_Reader.My.MyProject.Forms.Main
               F.TSP_V_RtbNoZoom.Text = "4.2"
               F.TSP_I_RtbNoZoom.Text = "1"
               ' A delay that is not a number makes the read fail. Only the current box is
               ' cleared, the error label says "USB Error", and the test waits until the error
               ' message shows up in Seen.
               P.S_TSP_I_Commands_Delay = "none"
               P.TSP_Current_Read()
               Assert.Equal({"4.2", "", "USB Error"}, {F.TSP_V_RtbNoZoom.Text, F.TSP_I_RtbNoZoom.Text, P.TSP_Ins_Err_Label.Text})
               Assert.True(PumpUntil(Function() Seen.Any(Function(Box) Box.Contains("TSP Current Read Error!"))))
           End Sub)
    End Sub
End Class
