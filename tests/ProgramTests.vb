' The licence dialogs, the scan and log intervals, the Tools forms, help
' and About, exit, the keyboard shortcuts, the logo and the clock. The two paths that end the
' program (an expired licence, Exit) run it as a process of its own.
Imports System.IO
Imports System.Reflection

Public Class ProgramTests
    ' Runs the program's own exe from the output folder, gives Keys (xdotool commands) to its
    ' window Title once that shows, and waits for it to end.
    Private Shared Function EndsAfter(ByVal Title As String, ByVal Keys As String, ByVal Seconds As Integer) As Boolean
        Using Child = Process.Start(New ProcessStartInfo("mono", "Battery_Reader.exe") With {.WorkingDirectory = Folder, .UseShellExecute = False})
            Try
                Dim Window = ""
                ' Up to 60 searches one second apart, so the window has about a minute to appear.
                For Tries = 1 To 60
                    Dim Search = Process.Start(New ProcessStartInfo("xdotool", "search --onlyvisible --name """ & Title & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                    ' xdotool prints one window id per line; the first is used, and when nothing
                    ' matches ReadLine gives Nothing, which VB compares equal to an empty string,
                    ' so the loop goes on.
                    Window = Search.StandardOutput.ReadLine()
                    Search.WaitForExit()
                    If Window <> "" Then Exit For
                    Threading.Thread.Sleep(1000)
                Next
                ' windowfocus --sync waits for focus before the two second sleep and the keys, all
                ' in one xdotool call.
                Process.Start("xdotool", "windowfocus --sync " & Window & " sleep 2 " & Keys).WaitForExit()
                Return Child.WaitForExit(Seconds * 1000)
            Finally
                ' A program still running is killed so no window is left for later tests.
                If Not Child.HasExited Then Child.Kill()
            End Try
        End Using
    End Function

    <Fact>
    Public Sub LicenceWarnsOfTheLastDaysAndAnExpiredOneEndsTheProgram()
        ' The stored expiry is read first and put back in Finally, whatever the test does to it.
        Dim Stored = GetSetting("SBR", "Usage", "Expiry", "")
        Try
            ' The extra hour keeps the remaining time above five whole days when the start reads
            ' it, so the warning says 5 day(s).
            SaveSetting("SBR", "Usage", "Expiry", Main.Inc(CStr(Now.AddDays(5).AddHours(1))))
            UI(Sub()
                   Dim P = Program(0, Scan:=False)
                   Assert.Contains(Seen, Function(Box) Box.Contains("after 5 day(s)") And Box.Contains("Code: 42434A3D4027"))
                   Assert.True(P.ExpDateOK)
               End Sub)

            ' An expiry three days past should show the Warning box and end the program once space
            ' dismisses it, within 30 seconds.
            SaveSetting("SBR", "Usage", "Expiry", Main.Inc(CStr(Now.AddDays(-3))))
            Assert.True(EndsAfter("^  Warning!$", "key space", 30))
        Finally
            SaveSetting("SBR", "Usage", "Expiry", Stored)
        End Try
    End Sub

    <Fact>
    Public Sub WithoutAComputerNameAnEmptyKeyDoesNotPass()
        Dim Stored = GetSetting("SBR", "Usage", "Expiry", "")
        ' The computername variable is saved and restored like the expiry, since the key check
        ' runs with it removed.
        Dim Name = Environment.GetEnvironmentVariable("computername")
        Try
            SaveSetting("SBR", "Usage", "Expiry", "")
            Environment.SetEnvironmentVariable("computername", Nothing)
            UI(Sub()
                   Dim P = Program(0, Scan:=False)
                   Dim Box = Battery_Reader.My.MyProject.Forms.Expiry_Date
                   ' With no computer name and no stored expiry, submitting an empty key must
                   ' leave ExpDateOK False.
                   Box.KEYTextBox.Text = ""
                   Click(Box.SubmitButton)
                   Assert.False(P.ExpDateOK)
               End Sub)
        Finally
            Environment.SetEnvironmentVariable("computername", Name)
            SaveSetting("SBR", "Usage", "Expiry", Stored)
        End Try
    End Sub

    <Fact>
    Public Sub ScanAndLogIntervalsAreRangeCheckedUnlessCtrlIsHeld()
        UI(Sub()
               Dim P = Program(0, Scan:=False)
               P.SetScanLoggingToolStripMenuItem.PerformClick()
               Dim F = Battery_Reader.My.MyProject.Forms.Interval_Set
               ' The interval form opens with the timers' current values, 2000 ms scan and 5000 ms
               ' log.
               Assert.Equal({"2000", "5000"}, {F.ScanIntervalBox.Text, F.LogIntervalBox.Text})
               F.ScanIntervalBox.Text = "500"
               ' 500 is outside the allowed scan range: a message is shown and the timer keeps
               ' 2000.
               Click(F.OKButton)
               Assert.Contains(Seen, Function(Box) Box.Contains("Out of range scanning interval"))
               Assert.Equal(2000, P.ScaningIntervalTimer.Interval)
               ' Ctrl on OK skips the range check, so 500 is set and saved under Intervals.
               WithCtrl(Sub() Click(F.OKButton))
               Assert.Equal({500, 5000}, {P.ScaningIntervalTimer.Interval, P.LoggingIntervalTimer.Interval})
               Assert.Equal("500", Main.GetINIString("Intervals", "ScaningInterval"))

               P.SetScanLoggingToolStripMenuItem.PerformClick()
               F = Battery_Reader.My.MyProject.Forms.Interval_Set
               F.ScanIntervalBox.Text = "4000"
               F.LogIntervalBox.Text = "3000"
               Click(F.OKButton)
               ' A scan interval longer than the log interval is brought down to it: 4000 and 3000
               ' give 3000 for both timers.
               Assert.Equal({3000, 3000}, {P.ScaningIntervalTimer.Interval, P.LoggingIntervalTimer.Interval})
           End Sub)
    End Sub

    <Fact>
    Public Sub ToolsOpenTheDataFlashAndAuthenticationFormsForTheGauge()
        UI(Sub()
               Dim P = Program(0, Scan:=False)
               P.NewGaugesDataFlashToolStripMenuItem.PerformClick()
               Dim Flash = Battery_Reader.My.MyProject.Forms.NewGauges_Data_Flash
               Assert.True(Flash.Visible)
               ' For the bq40z50 the data flash form selects entry 1 and shows the device,
               ' firmware, revision and build numbers the first gauge test reads; the SHA form
               ' selects entry 0.
               Assert.Equal({"1", "Device: 4500 / FW Ver.: 2 / Rev.: 7 / Build: 23"}, {CStr(Flash.DF_FuelGauge_ComboBox.SelectedIndex), Flash.FuelgaugeInfoLabel.Text})
               P.SHAToolStripMenuItem.PerformClick()
               Assert.Equal(0, Battery_Reader.My.MyProject.Forms.SHA_Authentication.Authentication_FuelGauge_ComboBox.SelectedIndex)

               P = Program(1, Scan:=False)
               P.NewGaugesDataFlashToolStripMenuItem.PerformClick()
               ' The bq27742 is entry 3 in the data flash list but entry 1 in the SHA list, so the
               ' data flash list does not follow the main combo's order.
               Assert.Equal(3, Battery_Reader.My.MyProject.Forms.NewGauges_Data_Flash.DF_FuelGauge_ComboBox.SelectedIndex)
               P.SHAToolStripMenuItem.PerformClick()
               Assert.True(Battery_Reader.My.MyProject.Forms.SHA_Authentication.Visible)
               Assert.Equal(1, Battery_Reader.My.MyProject.Forms.SHA_Authentication.Authentication_FuelGauge_ComboBox.SelectedIndex)

               P = Program(2, Scan:=False)
               P.SHAToolStripMenuItem.PerformClick()
               ' The bq27z561 gets a message naming SHA-256.
               Assert.Contains(Seen, Function(Box) Box.Contains("SHA-256"))
           End Sub)
    End Sub

    <Fact>
    Public Sub HelpOpensItsFilesAndAbout()
        UI(Sub()
               Dim P = Program(0, Scan:=False)
               ' mHelpParent is private, so reflection reads it; the user guide item must leave it
               ' set.
               Dim HelpParent = GetType(Main).GetField("mHelpParent", BindingFlags.NonPublic Or BindingFlags.Instance)
               P.UserGuadeToolStripMenuItem.PerformClick()
               Assert.NotNull(HelpParent.GetValue(P))
               ' Deleting Used_Hardware.chm from the output folder makes its menu item report the
               ' missing file by name.
               File.Delete(Path.Combine(Folder, "Used_Hardware.chm"))
               P.UsedHardwareToolStripMenuItem.PerformClick()
               Assert.Contains(Seen, Function(Box) Box.Contains("The file 'Used_Hardware.chm' is not found"))
               P.AbautToolStripMenuItem.PerformClick()
               Assert.True(Battery_Reader.My.MyProject.Forms.About_Box.Visible)
           End Sub)
    End Sub

    <Fact>
    Public Sub ExitAsksFirstAndEndsTheProgram()
        UI(Sub()
               Dim P = Program(0, Scan:=False)
               ' The No queued in Replies answers the exit question, so the form stays visible and
               ' the Aardvark connection is untouched.
               Replies.Enqueue(DialogResult.No)
               P.ExitToolStripMenuItem.PerformClick()
               Assert.Contains(Seen, Function(Box) Box.Contains("Do you want to exit?"))
               Assert.True(P.Visible)
               Assert.Equal("Aardvark (SN:1234-567890) is connected to port 0", P.ConnectionStatusLabel.Text)
           End Sub)
        ' Past the licence warning of a later start, File > Exit from the keyboard, then Yes. Mono
        ' takes about 40 s to end a program that ends from a closing form.
        Assert.True(EndsAfter("^  Warning!$", "key space sleep 5 search --onlyvisible --name ""^Battery Reader"" windowfocus --sync sleep 2 " &
                              "key alt+f sleep 0.5 key Down sleep 0.5 key Up sleep 0.5 key Return sleep 2 key Return", 90))
    End Sub

    <Fact>
    Public Sub ShortcutsLogoAndClock()
        UI(Sub()
               Dim P = Program(1)
               ' OnKeyUp is protected, so each shortcut is fed to it through reflection with the
               ' key combination as KeyEventArgs.
               Dim KeyUp = Sub(Keys As Keys) GetType(Main).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(P, {New KeyEventArgs(Keys)})
               KeyUp(Keys.Alt Or Keys.R)
               Assert.Equal("0742", P.DeviceValue.Text)
               KeyUp(Keys.Alt Or Keys.K)
               Assert.True(P.KeepScanning.Checked)
               KeyUp(Keys.Alt Or Keys.K)
               Assert.False(P.KeepScanning.Checked)
               P.UnsealTextBox.Text = "36720414"
               ' Ctrl+U unlocks with the key already typed, like the Unlock button in the gauge
               ' tests.
               KeyUp(Keys.Control Or Keys.U)
               Assert.Equal(vbCr & "UNSEALED", P.LockStatusLabel.Text)
               KeyUp(Keys.Alt Or Keys.P)
               Assert.Contains(Seen, Function(Box) Box.StartsWith("Print"))

               ' A Ctrl click on the logo disables the gauge choice and Refresh; a second one
               ' enables them again.
               WithCtrl(Sub() Click(P.Main_Logo_PictureBox))
               Assert.Equal({False, False}, {P.FuelGauge_ComboBox.Enabled, P.RefreshButton.Enabled})
               WithCtrl(Sub() Click(P.Main_Logo_PictureBox))
               Assert.Equal({True, True}, {P.FuelGauge_ComboBox.Enabled, P.RefreshButton.Enabled})

               P.lblClock.Text = ""
               ' The clock is blanked, and the check passes once a later update writes the current
               ' minute in the long date format.
               Assert.True(PumpUntil(Function() P.lblClock.Text = Format(Now, "dddd, MMMM dd, yyyy - HH:mm")))
           End Sub)
    End Sub
End Class
