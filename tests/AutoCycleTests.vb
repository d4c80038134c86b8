' The auto cycle over the relay board and the relay board itself, through the menus,
' the setup forms and the cycle's own timers. The relay latch (address 27, active low: bit 0 charge,
' bit 1 load, bit 2 pulse load) is read back from the bus.
Imports System.IO

''' <summary>
''' Each test runs its body through UI, so the program's forms, timers and modal boxes live on the
''' bench's one UI thread. Start gives each test a fresh Settings.ini, bus file and set of forms, so
''' no test sees another's state.
''' </summary>
Public Class AutoCycleTests
    ' The gauge at Index with the relay board, and the auto cycle settings: discharge ends when RSOC
    ' drops below 5, charge when it rises above 10, two cycles counted by discharges, no pulses.
    ' Each of Keys (Key=value) replaces or adds one [Autocycle] setting.
    Private Shared Function Cycle(ByVal Index As Integer, ByVal ParamArray Keys As String()) As String
        ' The lines come in Settings.ini order. [Autocycle] is the last section, so a key that
        ' Keys appends below still falls inside that section.
        Dim Lines As New List(Of String) From {"[LastUsedFuelgauge]", "SelectedIndex=" & Index, "[RelayBoard]", "Present=YES", "Address=27",
            "[Autocycle]", "NumberCycles=2", "StopCycleAfter=Discharge", "ConditionCheckBoxes=10000000100000000000",
            "TotalStopChargeCheckBoxesChecked=1", "TotalStopDischargeCheckBoxesChecked=1", "DischargeStopRSOC=5", "ChargeStopRSOC=10",
            "PulsingState=OffPulses", "PulsingConditionCheckBoxes=0001001000010010"}
        For Each Key In Keys
            ' The match is on the text before the first "=", exactly and case-sensitively.
            ' "ChargeStopRSOC=90" replaces "ChargeStopRSOC=10", while "RelaxTimeBeforeCharge=2"
            ' finds nothing (At = -1) and is appended.
            Dim At = Lines.FindIndex(Function(Line) Line.Split("="c)(0) = Key.Split("="c)(0))
            If At >= 0 Then Lines(At) = Key Else Lines.Add(Key)
        Next
        Return Ini(Lines.ToArray())
    End Function

    Private Shared Function Latch() As String
        ' Address=27 in the settings is hex text, so the board is read at &H27. The latch comes
        ' back as two hex digits and is active low: FF has every relay off, FE has charge on, FD
        ' has load on, and F9 has load and pulse load on.
        Return Relay_Board_Control.ReadRelayRegister(&H27)
    End Function

    ' Lets the program run until Done holds, noting each new latch value in Latches.
    Private Shared Function Watch(ByVal Latches As List(Of String), ByVal Done As Func(Of Boolean)) As Boolean
        Return PumpUntil(Function()
                             ' A value is noted only when it differs from the last one noted, so
                             ' Latches holds the run of distinct consecutive values, not one per
                             ' poll. On an empty list the first reading is always added.
                             If Latches.LastOrDefault() <> Latch() Then Latches.Add(Latch())
                             Return Done()
                         End Function)
    End Function

    ' The cycle started the user's way: AutoCycle > Options (filled from the settings), Change
    ' done in the window, OK, then Start answered with Answer.
    Private Shared Function Started(ByVal Answer As DialogResult, ByVal Change As Action(Of Auto_Cycle_Setup), ByVal ParamArray Keys As String()) As Main
        ' Gauge index 0 is the bq40z50, matching its example bus.
        Started = Start(Cycle(0, Keys), ExampleBus("bq40z50"))
        Started.AutoCycleOptionsToolStripMenuItem.PerformClick()
        ' The Options click filled this default form instance from Settings.ini. Change edits it
        ' before OK, so the edits go through the same range check and save that a user's would.
        Dim Options = Battery_Reader.My.MyProject.Forms.Auto_Cycle_Setup
        Change?.Invoke(Options)
        Click(Options.OK)
        ' OK closes the window only when the values pass its checks. An out-of-range value keeps
        ' it open, as the first test shows.
        Assert.False(Options.Visible)
        ' The reply is queued before the click because the bench answers the modal box that Start
        ' raises. In these tests Yes leads into charging first (FE) and No into discharging first
        ' (FD).
        Replies.Enqueue(Answer)
        Started.StartAutoCycleToolStripMenuItem.PerformClick()
        Assert.True(Started.AutoCycleCheckTimer.Enabled)
    End Function

    <Fact>
    Public Sub OptionsAreRangeCheckedSavedAndBackAfterARestart()
        UI(Sub()
               Dim P = Start(Ini("[LastUsedFuelgauge]", "SelectedIndex=0", "[RelayBoard]", "Present=YES", "Address=27"), ExampleBus("bq40z50"))
               P.StartAutoCycleToolStripMenuItem.PerformClick()
               ' With no [Autocycle] settings, Start refuses with a box and the check timer stays
               ' off.
               Assert.Contains(Seen, Function(Box) Box.Contains("to stop Discharging!"))
               Assert.False(P.AutoCycleCheckTimer.Enabled)

               P.AutoCycleOptionsToolStripMenuItem.PerformClick()
               Dim F = Battery_Reader.My.MyProject.Forms.Auto_Cycle_Setup
               F.CheckBox1_RSOC_ASOC.Checked = True
               ' 150 is out of range for RSOC. OK then shows a box, keeps the form open and saves
               ' none of the values.
               F.RSOC_ASOC_DSCH_TextBox.Text = "150"
               F.CheckBox14_RSOC_ASOC.Checked = True
               F.RSOC_ASOC_CH_TextBox.Text = "90"
               Click(F.OK)
               Assert.Contains(Seen, Function(Box) Box.Contains("Out of range RSOC value"))
               Assert.True(F.Visible)
               Assert.Equal("", Main.GetINIString("Autocycle", "DischargeStopRSOC"))

               F.RSOC_ASOC_DSCH_TextBox.Text = "20"
               F.CycleCounterTextBox.Text = "3"
               F.ChargesRadioButton.Checked = True
               F.AllChargeRadioButton.Checked = True
               Click(F.OK)
               Assert.False(F.Visible)
               ' Choosing the Charges radio saves StopCycleAfter=Charge, and the status label then
               ' counts charges: 0 of 3.
               Assert.Equal({"10000000100000010000", "20", "90", "3", "Charge"},
                            {"ConditionCheckBoxes", "DischargeStopRSOC", "ChargeStopRSOC", "NumberCycles", "StopCycleAfter"}.Select(Function(Key) Main.GetINIString("Autocycle", Key)))
               Assert.Equal("Cycle Counter: 0 of 3 Charges", P.AutoCycleStatusLabel.Text)

               ' The file the program just wrote is read before Start deletes and rewrites
               ' Settings.ini. So the restart loads exactly what was saved.
               Start(File.ReadAllText(Path.Combine(Folder, "Settings.ini")), ExampleBus("bq40z50")).AutoCycleOptionsToolStripMenuItem.PerformClick()
               F = Battery_Reader.My.MyProject.Forms.Auto_Cycle_Setup
               Assert.Equal({"True", "20", "3", "True"}, {CStr(F.CheckBox1_RSOC_ASOC.Checked), F.RSOC_ASOC_DSCH_TextBox.Text, F.CycleCounterTextBox.Text, CStr(F.AllChargeRadioButton.Checked)})

               ' The bq27742-G1 keeps its conditions in their own flag string.
               Start(Cycle(1), ExampleBus("bq27742-g1")).AutoCycleOptionsToolStripMenuItem.PerformClick()
               F = Battery_Reader.My.MyProject.Forms.Auto_Cycle_Setup
               F.Stop_DSCH_Voltage_CheckBox.Checked = True
               F.Stop_DSCH_Voltage_TextBox.Text = "3000"
               F.Stop_CH_Voltage_CheckBox.Checked = True
               F.Stop_CH_Voltage_TextBox.Text = "4100"
               Click(F.OK)
               ' For this gauge the voltage stops are recorded in ConditionCheckBoxes_01, and the
               ' charge voltage is saved as Stop_CH_Voltage.
               Assert.Equal({"00010000100000000000", "4100"}, {Main.GetINIString("Autocycle", "ConditionCheckBoxes_01"), Main.GetINIString("Autocycle", "Stop_CH_Voltage")})
           End Sub)
    End Sub

    <Fact>
    Public Sub CycleChargesDischargesCountsAndEndsThroughTheRelays()
        UI(Sub()
               Dim Latches As New List(Of String)
               ' The example bus reads RSOC 15. That is above the charge stop of 10 and below the
               ' raised discharge stop of 20, so every phase ends on its first check.
               Dim P = Started(DialogResult.Yes, Sub(Options) Options.RSOC_ASOC_DSCH_TextBox.Text = "20")
               Assert.True(Watch(Latches, Function() Not P.AutoCycleCheckTimer.Enabled))
               ' The trace is FF before the start, then FE charge, FF, FD discharge (count 1), FF,
               ' FE, FF, FD (count 2) and a final FF. With NumberCycles=2 and
               ' StopCycleAfter=Discharge, the second discharge ends the cycle.
               Assert.Equal({"FF", "FE", "FF", "FD", "FF", "FE", "FF", "FD", "FF"}, Latches)
               Assert.Equal("Successfully completed 2 of 2 Discharges", P.AutoCycleStatusLabel.Text)
               ' When the cycle ends, Keep Scanning is enabled again.
               Assert.True(P.KeepScanning.Enabled)
           End Sub)
    End Sub

    <Fact>
    Public Sub RestCountsDownBeforeTheChargeAndStopReleasesTheRelays()
        UI(Sub()
               Dim P = Started(DialogResult.Yes, Nothing, "RelaxTimeBeforeCharge=2")
               Assert.True(PumpUntil(Function() P.RelaxTimeLeftLabel.Text = "2 minutes before Charging"))
               Assert.Equal("FF", Latch())
               ' RelaxTime is when the rest began. With a 2-minute rest, moving it to Now-1 min
               ' leaves one minute, and Now-2 min ends the rest, without any real waiting.
               P.RelaxTime = Now.AddMinutes(-1)
               Assert.True(PumpUntil(Function() P.RelaxTimeLeftLabel.Text = "1 minute before Charging"))
               P.RelaxTime = Now.AddMinutes(-2)
               Assert.True(PumpUntil(Function() P.Charge))
               Assert.Equal({"FE", ""}, {Latch(), P.RelaxTimeLeftLabel.Text})
               P.StopAutoCycleToolStripMenuItem.PerformClick()
               ' A manual stop turns every relay off and names the discharges finished so far: 0
               ' here.
               Assert.Equal({"FF", "AutoCycle is manually stopped. Successfully completed 0 of 2 Discharges"}, {Latch(), P.AutoCycleStatusLabel.Text})
           End Sub)
    End Sub

    <Fact>
    Public Sub ALoadSwitchedOnByHandDuringTheCycleIsDischargedToItsStop()
        UI(Sub()
               ' In the rest before the charge, relay 2 and later relay 3 are switched on in the relay
               ' window; each discharge ends at its stop, RSOC 15 below 20.
               Dim P = Started(DialogResult.Yes, Sub(Options) Options.RSOC_ASOC_DSCH_TextBox.Text = "20", "RelaxTimeBeforeCharge=2")
               Dim R = Battery_Reader.My.MyProject.Forms.Relay_Board_Control
               ' During the rest (latch FF), the load is switched on by hand. The program runs it
               ' as a discharge, stops it at RSOC 15 < 20 and counts it.
               Click(R.Relay2)
               Assert.True(PumpUntil(Function() P.AutoCycleStatusLabel.Text = "Cycle Counter: 1 of 2 Discharges"))
               Assert.Equal("FF", Latch())
               Click(R.Relay3)
               ' The pulse load switched on by hand is treated the same way. The second counted
               ' discharge completes 2 of 2 and stops the check timer.
               Assert.True(PumpUntil(Function() Not P.AutoCycleCheckTimer.Enabled))
               Assert.Equal({"FF", "Successfully completed 2 of 2 Discharges"}, {Latch(), P.AutoCycleStatusLabel.Text})
           End Sub)
    End Sub

    <Fact>
    Public Sub PulsesComeInSeriesWithTheGapBetweenThem()
        UI(Sub()
               Dim Latches As New List(Of String)
               ' Pulse the extra load (relay 3) once RSOC drops below 50, two pulses a series, 1 s on,
               ' 1 s off and 2 s between series.
               Dim P = Started(DialogResult.No, Nothing, "PulsingState=ONPulses", "PulsingConditionCheckBoxes=1001001010010010", "StartPulsingRSOC=50",
                               "StopPulsingRSOC=5", "TotalPulsingStartCheckBoxesChecked=1", "TotalPulsingStopCheckBoxesChecked=1",
                               "TimerPulsingONTime=1", "TimerPulsingOFFTime=1", "PulsesInSeries=2", "TimeBetweenSeries=2", "ChargeStopRSOC=90")
               ' After two pulses the off timer is set to the 2 s gap between series, and
               ' PulseCounter stands at 2. When the next series starts, the interval goes back to
               ' the 1 s off time and the counter to 0.
               Assert.True(Watch(Latches, Function() P.TimerPulsingOFFTime.Interval = 2000))
               Assert.Equal(2, P.PulseCounter)
               Assert.True(Watch(Latches, Function() P.TimerPulsingOFFTime.Interval = 1000))
               Assert.Equal(0, P.PulseCounter)
               ' The supply (relay 1) switched on in the relay window ends the pulses, so the extra
               ' load stays off while the battery charges.
               Click(Battery_Reader.My.MyProject.Forms.Relay_Board_Control.Relay1)
               ' The latch must stay FE, charge only, for 3 s. That is longer than a full pulse
               ' cycle, so any further pulse would show.
               Assert.False(PumpUntil(Function() Latch() <> "FE", 3000))
               P.StopAutoCycleToolStripMenuItem.PerformClick()
               ' The trace is FF, then FD for the discharge, then F9 and FD for each pulse of the
               ' first series, and a last F9 that opens the second series.
               Assert.Equal({"FF", "FD", "F9", "FD", "F9", "FD", "F9"}, Latches)
           End Sub)
    End Sub

    <Fact>
    Public Sub ReadErrorsStopTheCycleForSafety()
        UI(Sub()
               Dim P = Started(DialogResult.Yes, Nothing, "RelaxTimeBeforeCharge=5")
               ' I2CError is called directly as if a read had failed, which starts ErrorTimer.
               P.I2CError()
               Assert.True(P.ErrorTimer.Enabled)
               ' A 100 ms interval lets the timeout path run at once rather than after minutes.
               P.ErrorTimer.Interval = 100
               Assert.True(PumpUntil(Function() Seen.Any(Function(Box) Box.Contains("were not read within 5 minutes"))))
               Assert.False(P.AutoCycleCheckTimer.Enabled)
               Assert.StartsWith("Error reading. AutoCycle is stopped.", P.AutoCycleStatusLabel.Text)
           End Sub)
    End Sub

    ' The stop and pulse-start rules, checked one step at a time on each gauge's readings.
    <Fact>
    Public Sub StopConditionsFollowTheAnyOrAllRuleOnEachGauge()
        UI(Sub()
               Dim P = Start(Cycle(0), ExampleBus("bq40z50"))
               P.SetScanAllToolStripMenuItem.PerformClick()
               ' Scan All and Refresh fill the readings from the bus before any check uses them.
               P.RefreshButton.PerformClick()
               ' Charge stops on RSOC above 10 (15) or voltage above 8000 mV (7600): any, then all.
               P.ConditionCheckBoxes = "10000000110000010000" : P.VoltageCharge = 8000 : P.TotalStopChargeCheckBoxesChecked = 2
               P.Charge = True
               P.AutocycleConditionCheck()
               Assert.True(P.Charge)
               ' Dropping the voltage tick leaves only RSOC 15 > 10. That ends the charge even
               ' though the count is still 2, and the rest before discharge begins.
               P.ConditionCheckBoxes = "10000000110000000000"
               P.AutocycleConditionCheck()
               Assert.Equal({False, True}, {P.Charge, P.RelaxingBeforeDischarge})
               ' Discharge stops on the RCA flag (set in 02C0) and RemCap below 500 mAh (660).
               P.ConditionCheckBoxes = "00001011000000000000" : P.RemCapDischarge = 500 : P.TotalStopDischargeCheckBoxesChecked = 2
               P.RelaxingBeforeDischarge = False : P.Discharge = True
               P.AutocycleConditionCheck()
               Assert.True(P.Discharge)
               ' Without the RemCap tick, the RCA flag alone ends the discharge and counts it.
               P.ConditionCheckBoxes = "00001010000000000000"
               P.AutocycleConditionCheck()
               Assert.Equal({False, True}, {P.Discharge, P.RelaxingBeforeCharge})
               Assert.Equal("Cycle Counter: 1 of 2 Discharges", P.AutoCycleStatusLabel.Text)

               ' The bq27z561-R1 reads its flags from its own status bits: FD set in 0010.
               P = Start(Cycle(2), ExampleBus("bq27z561-r1").Replace("0B 0A > C0 00", "0B 0A > 10 00"))
               P.SetScanAllToolStripMenuItem.PerformClick()
               P.RefreshButton.PerformClick()
               ' Cycle's default count of 1 lets this single flag stop the discharge.
               P.ConditionCheckBoxes = "00100000000000000000" : P.Discharge = True
               P.AutocycleConditionCheck()
               Assert.False(P.Discharge)

               ' The bq27742-G1 starts a one-time pulse on voltage below 3900 mV (3800) and stops
               ' the discharge on it too.
               P = Start(Cycle(1), ExampleBus("bq27742-g1"))
               P.SetScanAllToolStripMenuItem.PerformClick()
               P.RefreshButton.PerformClick()
               P.ConditionCheckBoxes = "00000000000000000000" : P.OneTimeTurn = True : P.PulsingConditionCheckBoxes = "0001000000010000"
               P.ConditionCheckBoxes_01 = "00000000000000001000" : P.Voltage_PulsingStart = 3900 : P.RemCap_PulsingStart = 0
               ' RelayRegister "11111111" starts with every relay off. 3800 mV is below 3900, so
               ' the one-time pulse turns on the pulse load alone (FB) while the discharge goes
               ' on.
               P.RelayRegister = "11111111" : P.Discharge = True
               P.AutocycleConditionCheck()
               Assert.Equal({True, True}, {P.OneTimeTurnIsStarted, P.Discharge})
               Assert.Equal("FB", Latch())
               ' Adding the discharge voltage stop at 3900 ends the discharge on the same 3800 mV
               ' reading.
               P.ConditionCheckBoxes_01 = "00010000000000001000" : P.Stop_DSCH_Voltage = 3900
               P.AutocycleConditionCheck()
               Assert.False(P.Discharge)
           End Sub)
    End Sub

    <Fact>
    Public Sub FirstStartFindsTheRelayBoardOnceTicked()
        UI(Sub()
               ' Nothing means no Settings.ini, as at a first start, so the relay board box begins
               ' unticked.
               Dim P = Start(Nothing, ExampleBus("bq40z50"))
               Assert.False(P.RelayBoardOnOff.Checked)
               P.RelayBoardOnOff.Checked = True
               ' Refresh, with the board ticked, finds it on the bus without a "not present" box.
               P.RefreshButton.PerformClick()
               Assert.DoesNotContain(Seen, Function(Box) Box.Contains("Relay board not present"))
               Assert.True(P.RelayBoardOnOff.Checked)
           End Sub)
    End Sub

    <Fact>
    Public Sub RelayBoardSwitchesItsRelaysAndKeepsItsAddress()
        UI(Sub()
               Dim P = Start(Ini("[LastUsedFuelgauge]", "SelectedIndex=0", "[RelayBoard]", "Present=NO", "Address=27"), ExampleBus("bq40z50"))
               Assert.False(P.ControlRelayBoardToolStripMenuItem.Enabled)
               ' The Present menu writes YES and enables the AutoCycle menu.
               P.PresentToolStripMenuItem.PerformClick()
               Assert.Equal("YES", Main.GetINIString("RelayBoard", "Present"))
               Assert.True(P.AutoCycleToolStripMenuItem.Enabled)

               P.ControlRelayBoardToolStripMenuItem.PerformClick()
               Dim R = Battery_Reader.My.MyProject.Forms.Relay_Board_Control
               Assert.Equal("27", R.AddressTextLabel.Text)
               ' An LED counts as lit when the middle pixel of its image is not fully transparent.
               ' The width check skips an empty image.
               Dim Lit = Function(Led As PictureBox) Led.Image.Width > 0 AndAlso CType(Led.Image, Bitmap).GetPixel(Led.Image.Width \ 2, Led.Image.Height \ 2).A > 0
               Click(R.Relay1)
               Assert.Equal({"FE", "True", "False"}, {Latch(), CStr(Lit(R.PictureBox1)), CStr(Lit(R.PictureBox2))})
               Click(R.Relay2)
               ' Switching on relay 2 switches relay 1 off (FD), so charge and load are never on
               ' together.
               Assert.Equal({"FD", "False", "True"}, {Latch(), CStr(Lit(R.PictureBox1)), CStr(Lit(R.PictureBox2))})
               Click(R.Relay3)
               ' F9 keeps relay 2 on along with relay 3.
               Assert.Equal({"F9", "True"}, {Latch(), CStr(Lit(R.PictureBox3))})

               ' The A0 box flips the address's low bit: 27 becomes 26.
               Click(R.A0PictureBox)
               Assert.Equal("26", R.AddressTextLabel.Text)
               Click(R.OK_Button)
               ' The address is saved as hex text, and P.Address holds &H26 (38).
               Assert.Equal({"26", CStr(&H26)}, {Main.GetINIString("RelayBoard", "Address"), CStr(P.Address)})

               ' The Absent menu writes NO and disables the relay window's menu again.
               P.AbsentToolStripMenuItem.PerformClick()
               Assert.Equal("NO", Main.GetINIString("RelayBoard", "Present"))
               Assert.False(P.ControlRelayBoardToolStripMenuItem.Enabled)
           End Sub)
    End Sub
End Class
