' The start restores the settings from Settings.ini, starts the licence trial and connects.
Imports System.IO

Public Class StartUpTests
    <Fact>
    Public Sub StartRestoresTheSettingsAndConnects()
        UI(Sub()
               ' Each key is checked below against what it sets: ScaningInterval=3000 and
               ' LogInterval=6000 become the two timer intervals, the two TargetAddress keys fill
               ' the two address boxes, StartStop=Stoped sets StopDrawingFlag, and a CheckBoxes
               ' key set to 1 ticks the checkbox of the same name.
               Dim Program = Start(Ini("[Intervals]", "ScaningInterval=3000", "LogInterval=6000",
                                       "[TargetAddress]", "MainAddress=0C", "AddressForProTAB=0D",
                                       "[LastUsedFuelgauge]", "SelectedIndex=1", "[Drawing]", "StartStop=Stoped",
                                       "[CheckBoxes]", "CheckBox159=1", "CheckBox60=1"), "0C 09 > A0 0F")
               Assert.Equal(3000, Program.ScaningIntervalTimer.Interval)
               Assert.Equal(6000, Program.LoggingIntervalTimer.Interval)
               Assert.Equal("0C", Program.TargetAddressTextBox.Text)
               Assert.Equal("0D", Program.TargetAddressTextBox1.Text)
               Assert.Equal(1, Program.FuelGauge_ComboBox.SelectedIndex)
               Assert.True(Program.StopDrawingFlag)
               Assert.True(Program.CheckBox159.Checked)
               Assert.True(Program.CheckBox60.Checked)
               Assert.True(Program.ExpDateOK)
               Assert.Equal("Aardvark (SN:1234-567890) is connected to port 0", Program.ConnectionStatusLabel.Text)
           End Sub)
    End Sub

    <Fact>
    Public Sub StartWithoutAdapterSaysSo()
        UI(Sub()
               ' Start gets no bus argument here, so the status label reports that no adapter was
               ' found and usbinuse stays False.
               Dim Program = Start(Ini("[Intervals]", "ScaningInterval=2000"))
               Assert.Equal("Not found Aardvark device.", Program.ConnectionStatusLabel.Text)
               Assert.False(Program.usbinuse)
           End Sub)
    End Sub

    <Fact>
    Public Sub SettingsWrittenReadBack()
        ' The seeded file has a comment line and two sections, so the writes below change an
        ' existing key, add a key to an existing section and add a new section, while Other.Key
        ' must stay as it was.
        File.WriteAllText(Path.Combine(Folder, "Settings.ini"), Ini("; first line", "[RelayBoard]", "Present=NO", "[Other]", "Key=1"))
        Main.WriteINI("RelayBoard", "Address", "27")
        Main.WriteINI("RelayBoard", "Present", "YES")
        Main.WriteINI("New", "Key", "a b")
        Assert.Equal("27", Main.GetINIString("RelayBoard", "Address"))
        ' Section and key names match regardless of case.
        Assert.Equal("YES", Main.GetINIString("relayboard", "PRESENT"))
        Assert.Equal("1", Main.GetINIString("Other", "Key"))
        Assert.Equal("a b", Main.GetINIString("New", "Key"))
        ' A key that was never written reads back as an empty string.
        Assert.Equal("", Main.GetINIString("New", "Missing"))
    End Sub
End Class
