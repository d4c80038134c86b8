' Keep Scanning with its charts and battery picture, the chart tools, logging to a CSV
' file and printing, through the program's own handlers.
Imports System.IO
Imports System.Reflection

''' <summary>
''' The charts and the log fill from the program's timers, so the tests pump the message loop until
''' the expected points or lines appear.
''' </summary>
Public Class ChartTests
    Private Shared Function Scanning(Optional ByVal Bus As String = Nothing, Optional ByVal ScanAll As Boolean = True) As Main
        ' 250 ms scan and log intervals make new points arrive within a few pumps.
        Scanning = Start(Ini("[Intervals]", "ScaningInterval=250", "LogInterval=250", "[LastUsedFuelgauge]", "SelectedIndex=0"), If(Bus, ExampleBus("bq40z50")))
        ' ScanAll:=False leaves the register choice to the test. The logging test uses it to tick
        ' just two columns.
        If ScanAll Then Scanning.SetScanAllToolStripMenuItem.PerformClick()
    End Function

    Private Shared Sub Raise(ByVal Target As Control, ByVal Handler As String, ByVal e As EventArgs)
        ' The protected On... method named by Handler is invoked by reflection, so the control's
        ' own handlers run as for real mouse input.
        GetType(Control).GetMethod(Handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, {e})
    End Sub

    <Fact>
    Public Sub ScanningPlotsTheReadingsAndFillsTheBattery()
        UI(Sub()
               Dim P = Scanning()
               P.KeepScanning.Checked = True
               Dim Points = P.VoltageChart.Series(0).Points
               Assert.True(PumpUntil(Function() Points.Count >= 3))
               P.KeepScanning.Checked = False
               ' The chart plots volts and amps: the pack's 7600 mV appears as 7.6 and -1200 mA as
               ' -1.2.
               Assert.Equal(7.6, Points(Points.Count - 1).YValues(0))
               Assert.Equal(3.805, P.VoltageChart.Series(P.VoltageChart.Series.IndexOf("Cell 2 Voltage")).Points.Last().YValues(0))
               Assert.Equal(-1.2, P.CurrentChart.Series(0).Points.Last().YValues(0))
               Assert.Equal(25.05, P.TemperatureChart.Series(0).Points.Last().YValues(0), 2)
               Assert.Equal({"15%", "15"}, {P.FuelGuageLabel.Text, CStr(P.FillPictureBox.Height)})
               Assert.True(P.RCA_Flash_Arrow.Enabled)
               ' Swapping that reply on the bus moves RSOC from 15 to 60. The label and the fill
               ' height, in pixels, follow it, and the flashing RCA arrow stops.
               P = Scanning(ExampleBus("bq40z50").Replace("0B 0D > 0F 00", "0B 0D > 3C 00"))
               P.RefreshButton.PerformClick()
               Assert.Equal({"60%", "60"}, {P.FuelGuageLabel.Text, CStr(P.FillPictureBox.Height)})
               Assert.False(P.RCA_Flash_Arrow.Enabled)
           End Sub)
    End Sub

    <Fact>
    Public Sub ChartToolsStopEraseScaleAndZoom()
        UI(Sub()
               Dim P = Scanning()
               P.KeepScanning.Checked = True
               Assert.True(PumpUntil(Function() P.VoltageChart.Series(0).Points.Count >= 2))
               ' Yes answers the confirmation box. Drawing stops, and StartStop=Stoped is saved
               ' with the spelling the program uses.
               Replies.Enqueue(DialogResult.Yes)
               Click(P.StopDrawing)
               Assert.Equal("Stoped", Main.GetINIString("Drawing", "StartStop"))
               Dim Count = P.VoltageChart.Series(0).Points.Count
               ' 700 ms spans about two scan intervals, long enough for a point to appear if
               ' drawing were still running.
               Pump(700)
               Assert.Equal(Count, P.VoltageChart.Series(0).Points.Count)
               Click(P.StopDrawing)
               Assert.True(PumpUntil(Function() P.VoltageChart.Series(0).Points.Count > Count))
               P.KeepScanning.Checked = False

               Dim Axis = P.VoltageChart.ChartAreas(0).AxisX
               Dim Full = Axis.Maximum - Axis.Minimum
               ' A backward wheel step at full view leaves the span unchanged. A forward step
               ' narrows it to a quarter, and a backward step restores it.
               Raise(P.VoltageChart, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 400, 100, -120))
               Assert.Equal(Full, Axis.ScaleView.ViewMaximum - Axis.ScaleView.ViewMinimum, 9)
               Raise(P.VoltageChart, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 400, 100, 120))
               Assert.Equal(Full / 4, Axis.ScaleView.ViewMaximum - Axis.ScaleView.ViewMinimum, 9)
               Raise(P.VoltageChart, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 400, 100, -120))
               Assert.Equal(Full, Axis.ScaleView.ViewMaximum - Axis.ScaleView.ViewMinimum, 9)

               ' Ticking CurrentYAxis shows the current chart's limits, -3 and 2. Apply sets the
               ' new limits on that chart's Y axis.
               P.CurrentYAxis.Checked = True
               Assert.Equal({"-3", "2"}, {P.MinScaleTextBox.Text, P.MaxScaleTextBox.Text})
               P.MinScaleTextBox.Text = "-2"
               P.MaxScaleTextBox.Text = "1"
               Click(P.ScaleApplyButton)
               Assert.Equal({-2.0, 1.0}, {P.CurrentChart.ChartAreas(0).AxisY.Minimum, P.CurrentChart.ChartAreas(0).AxisY.Maximum})

               ' Yes confirms the clearing, and both charts are emptied.
               Replies.Enqueue(DialogResult.Yes)
               Click(P.Clear)
               Assert.Equal({0, 0}, {P.VoltageChart.Series(0).Points.Count, P.CurrentChart.Series(0).Points.Count})
           End Sub)
    End Sub

    <Fact>
    Public Sub ChartMenuExportsSavesAndCopies()
        ' Deleting first means the checks after UI can only see this run's files. Those checks run
        ' once the UI body has finished.
        Dim Csv = Path.Combine(Folder, "voltage.csv"), Png = Path.Combine(Folder, "voltage.png")
        File.Delete(Csv) : File.Delete(Png)
        UI(Sub()
               Dim P = Scanning()
               P.KeepScanning.Checked = True
               Assert.True(PumpUntil(Function() P.VoltageChart.Series(0).Points.Count >= 2))
               P.KeepScanning.Checked = False
               ' A right-button release opens the chart's context menu. Each queued path answers
               ' the save dialog of the next item clicked.
               Raise(P.VoltageChart, "OnMouseUp", New MouseEventArgs(MouseButtons.Right, 1, 300, 100, 0))
               Dim Menu = P.VoltageChart.ContextMenu.MenuItems
               Assert.Equal("Export Volt. Data to CSV file", Menu(0).Text)
               Files.Enqueue(Csv)
               Menu(0).PerformClick()
               Files.Enqueue(Png)
               Menu(2).PerformClick()
               Menu(1).PerformClick()
               ' Its message loop, as after a click, sends the program's claim to the clipboard to
               ' the X server; then another program pastes the copy: the chart at screen size,
               ' which Mono hands on serialized.
               Application.DoEvents()
               Dim Paste = Process.Start(New ProcessStartInfo("xclip", "-selection clipboard -t BITMAP -o") With {.UseShellExecute = False, .RedirectStandardOutput = True})
               Dim Pasted As New MemoryStream
               ' The copy is read asynchronously while the loop is pumped. The UI thread owns the
               ' clipboard claim and must answer the X server's request, which a blocking read
               ' would prevent.
               Dim Reading = Paste.StandardOutput.BaseStream.CopyToAsync(Pasted)
               Assert.True(PumpUntil(Function() Reading.IsCompleted))
               Pasted.Position = 0
               ' The pasted image's width is compared with the screen's.
               Assert.Equal(Screen.PrimaryScreen.Bounds.Width, CType(New Runtime.Serialization.Formatters.Binary.BinaryFormatter().Deserialize(Pasted), Bitmap).Width)
           End Sub)
        Dim Lines = File.ReadAllLines(Csv)
        ' The fourth line is the CSV's header. The fifth holds the first row: pack voltage, the
        ' two cells and two zeros.
        Assert.StartsWith("Date/Time,Pack Voltage,Cell 1 Voltage,Cell 2 Voltage", Lines(3))
        Assert.EndsWith(",7.6,3.795,3.805,0,0", Lines(4))
        Using Image As New Bitmap(Png)
            ' The check passes if any pixel in the image's middle column is pure blue.
            Assert.Contains(Enumerable.Range(0, Image.Height).Select(Function(y) Image.GetPixel(Image.Width \ 2, y)), Function(c) c.ToArgb() = Color.Blue.ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub LoggingWritesTheCheckedColumnsEachInterval()
        Dim Log = Path.Combine(Folder, "log.csv")
        File.Delete(Log)
        UI(Sub()
               Dim P = Scanning(ScanAll:=False)
               ' With no column ticked, the program shows a box and creates no log file.
               P.StartLoggingToolStripMenuItem.PerformClick()
               Assert.Contains(Seen, Function(Box) Box.Contains("at least one data field"))
               Assert.False(File.Exists(Log))
               P.CheckBox10.Checked = True
               P.CheckBox11.Checked = True
               Files.Enqueue(Log)
               P.StartLoggingToolStripMenuItem.PerformClick()
               Assert.Equal("Stop Logging", P.StartLoggingToolStripMenuItem.Text)
               ' The wait is for 14 lines so that, after the lines before the header, several
               ' sample rows have been written.
               Assert.True(PumpUntil(Function() File.ReadAllLines(Log).Length >= 14))
               Replies.Enqueue(DialogResult.Yes)
               P.StartLoggingToolStripMenuItem.PerformClick()
               P.KeepScanning.Checked = False
               Assert.Equal("Start Logging", P.StartLoggingToolStripMenuItem.Text)
           End Sub)
        Dim Lines = File.ReadAllLines(Log)
        ' The header is found by its prefix, since the number of lines before it is not fixed.
        Dim Header = Array.FindIndex(Lines, Function(l) l.StartsWith("Sample,Stamp,~Elapsed(s),"))
        Assert.Equal("Sample,Stamp,~Elapsed(s),Voltage,Current", Lines(Header))
        Assert.True(Lines.Length - Header - 1 >= 2)
        ' The first sample's elapsed time is 0 or 1 s, and the values are logged raw: 7600 mV and
        ' -1200 mA.
        Assert.Matches("^1,[0-9/]+ [0-9:]+,[01],7600,-1200$", Lines(Header + 1))
    End Sub
End Class

Public Class PrintTests
    ' The printer is CUPS's PDF printer (.ci/run sets it up); its files land in PDF_DIR, which it
    ' makes when its first job ends.
    Private Shared Function Printed(ByVal Title As String, ByVal Since As Date) As Boolean
        ' PDF_DIR exists only after the first job ends, so a missing folder means nothing has been
        ' printed yet and PumpUntil tries again.
        If Not Directory.Exists(Environment.GetEnvironmentVariable("PDF_DIR")) Then Return False
        For Each Pdf In Directory.GetFiles(Environment.GetEnvironmentVariable("PDF_DIR"), "*.pdf")
            ' Files older than Since are skipped. Since lies one second before the click.
            If File.GetLastWriteTime(Pdf) < Since Then Continue For
            ' With "-", pdftotext writes the text to standard output, where the title is searched.
            Dim Text = Process.Start(New ProcessStartInfo("pdftotext", """" & Pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
            If Text.StandardOutput.ReadToEnd().Contains(Title) Then Return True
        Next
        Return False
    End Function

    <Fact>
    Public Sub ReportStatusAndGraphsGoToThePrinter()
        UI(Sub()
               Dim P = Start(Ini("[LastUsedFuelgauge]", "SelectedIndex=0"), ExampleBus("bq40z50"))
               P.RefreshButton.PerformClick()
               For Each Job In {New With {.Button = P.PrintButton, .Title = "BATTERY REPORT"},
                                New With {.Button = P.PrintStatusButton, .Title = "BATTERY STATUS"},
                                New With {.Button = P.PrintGraphicsButton, .Title = "BATTERY CYCLING GRAPHICS"}}
                   Dim Since = Now.AddSeconds(-1)
                   ' OK answers the print dialog that each button opens.
                   Replies.Enqueue(DialogResult.OK)
                   Click(Job.Button)
                   ' The 30 s limit covers the time a job takes to pass through CUPS. The job's
                   ' title serves as the failure message.
                   Assert.True(PumpUntil(Function() Printed(Job.Title, Since), 30000), Job.Title)
               Next
           End Sub)
    End Sub
End Class
