' The test bench. Every test body runs on one UI thread, where the program's default form instances
' live, as they do in the program. A modal box that shows up meanwhile is noted in Seen and answered
' with the next reply in Replies (Cancel when none is left); a file dialog is given the next path
' in Files. So no test waits on a person.
Imports System.IO
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Bench
    Public ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory
    Public ReadOnly Seen As New List(Of String)
    Public ReadOnly Replies As New Queue(Of DialogResult)
    Public ReadOnly Files As New Queue(Of String)
    ' Exceptions that the program's event handlers let out on the UI thread.
    Private ReadOnly Thrown As New List(Of Exception)
    Private Invoker As Control

    Private Sub StartUIThread()
        Dim Ready As New ManualResetEvent(False)
        Dim Failure As Exception = Nothing
        Dim UI As New Thread(Sub()
                                 Try
                                     Invoker = New Control()
                                     Invoker.CreateControl()
                                     AddHandler Application.ThreadException, Sub(sender, e) Thrown.Add(e.Exception)
                                 Catch ex As Exception
                                     Failure = ex
                                     Invoker = Nothing
                                 Finally
                                     Ready.Set()
                                 End Try
                                 If Failure Is Nothing Then Application.Run()
                             End Sub)
        UI.IsBackground = True
        UI.SetApartmentState(ApartmentState.STA)
        UI.Start()
        Ready.WaitOne()
        If Failure IsNot Nothing Then Throw New Exception("The UI thread could not start", Failure)
    End Sub

    ''' <summary>
    ''' Runs Body on the UI thread and waits for it, answering modal boxes as they come.
    ''' </summary>
    Public Sub UI(ByVal Body As Action)
        If Invoker Is Nothing Then StartUIThread()
        Dim Failure As Exception = Nothing
        Thrown.Clear()
        Dim Finished = Invoker.BeginInvoke(New MethodInvoker(Sub()
                                                                 Try
                                                                     Body()
                                                                 Catch ex As Exception
                                                                     Failure = ex
                                                                 End Try
                                                             End Sub))
        Dim Waited = 0
        While Not Finished.AsyncWaitHandle.WaitOne(200)
            Invoker.BeginInvoke(New MethodInvoker(AddressOf AnswerBoxes))
            Waited += 200
            If Waited > 120000 Then Throw New TimeoutException("The UI thread did not finish")
        End While
        If Failure Is Nothing And Thrown.Count > 0 Then Failure = Thrown(0)
        If Failure IsNot Nothing Then Throw New Exception(Failure.Message, Failure)
    End Sub

    Private Sub AnswerBoxes()
        For Each Box As Form In Application.OpenForms.Cast(Of Form)().ToList()
            Dim Accept = Box.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "Save" Or b.Text = "Open")
            If Box.Modal And Accept IsNot Nothing And Files.Count > 0 Then
                Seen.Add(Box.Text)
                Box.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle <> ComboBoxStyle.DropDownList).Text = Files.Dequeue()
                Accept.PerformClick()
            ElseIf Box.Modal Then
                Dim Message = TryCast(Box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(Box), String)
                Seen.Add(Box.Text & ": " & If(Message, Box.Name & " " & String.Join(" ", Box.Controls.Cast(Of Control)().Select(Function(c) c.Text))))
                Box.DialogResult = If(Replies.Count > 0, Replies.Dequeue(), DialogResult.Cancel)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Starts the program's main form afresh, as the program does, with this Settings.ini beside it
    ''' (Nothing: none, a first start) and this bus file (Nothing: no adapter). Earlier forms are
    ''' disposed first (their handlers may still write Settings.ini) and the adapter and the VISA
    ''' session freed, as at a new start.
    ''' </summary>
    Public Function Start(ByVal Settings As String, Optional ByVal Bus As String = Nothing) As Main
        Dim Forms As Object = Battery_Reader.My.MyProject.Forms
        For Each FormProperty In Forms.GetType().GetProperties().Where(Function(p) GetType(Form).IsAssignableFrom(p.PropertyType))
            Dim Field = Forms.GetType().GetField("m_" & FormProperty.Name, BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance)
            Dim Old = TryCast(Field?.GetValue(Forms), Main)
            If Old IsNot Nothing Then
                For Each Watcher In {"deviceArrival", "deviceRemoval"}
                    CType(GetType(Main).GetField("_" & Watcher, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Old), System.Management.ManagementEventWatcher)?.Stop()
                Next
            End If
            FormProperty.SetValue(Forms, Nothing)
        Next
        Aardvark.aa_close(0)
        Aardvark.I2C_DEVICE = 0
        Battery_Reader.VISAUSB.VISAClose("")
        Dim BusFile = Path.Combine(Folder, "test_bus.txt")
        File.Delete(BusFile)
        If Bus IsNot Nothing Then File.WriteAllText(BusFile, Bus)
        Environment.SetEnvironmentVariable("AARDVARK_BUS", BusFile)
        File.Delete(Path.Combine(Folder, "Settings.ini"))
        If Settings IsNot Nothing Then File.WriteAllText(Path.Combine(Folder, "Settings.ini"), Settings)
        Seen.Clear() : Replies.Clear() : Files.Clear()
        Battery_Reader.My.MyProject.Forms.Main.Show()
        Return Battery_Reader.My.MyProject.Forms.Main
    End Function

    ''' <summary>
    ''' Lets the program's timers run for a while, as its message loop does.
    ''' </summary>
    Public Sub Pump(ByVal Milliseconds As Integer)
        PumpUntil(Function() False, Milliseconds)
    End Sub

    ''' <summary>
    ''' Lets the timers run until Done holds, for at most Milliseconds; True if it came to hold.
    ''' </summary>
    Public Function PumpUntil(ByVal Done As Func(Of Boolean), Optional ByVal Milliseconds As Integer = 20000) As Boolean
        Dim Until = Now.AddMilliseconds(Milliseconds)
        While Now < Until
            If Done() Then Return True
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Return Done()
    End Function

    ''' <summary>
    ''' A click on any control, as the user's: its Click handlers run.
    ''' </summary>
    Public Sub Click(ByVal Target As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs Body with the Ctrl key held down on the X display, as for a Ctrl+click.
    ''' </summary>
    Public Sub WithCtrl(ByVal Body As Action)
        Process.Start("xdotool", "keydown ctrl").WaitForExit()
        Try
            Body()
        Finally
            Process.Start("xdotool", "keyup ctrl").WaitForExit()
        End Try
    End Sub

    ''' <summary>
    ''' One of the example bus files of stubs/bus.
    ''' </summary>
    Public Function ExampleBus(ByVal Name As String) As String
        Return File.ReadAllText(Path.Combine(Folder, "bus", Name & ".txt"))
    End Function

    ''' <summary>
    ''' The program started with gauge type Gauge and its example bus (or Bus), every register set
    ''' to scan unless Scan is False.
    ''' </summary>
    Public Function Program(ByVal Gauge As Integer, Optional ByVal Bus As String = Nothing, Optional ByVal Scan As Boolean = True) As Main
        Program = Start(Ini("[LastUsedFuelgauge]", "SelectedIndex=" & Gauge), If(Bus, ExampleBus({"bq40z50", "bq27742-g1", "bq27z561-r1"}(Gauge))))
        If Scan Then Program.SetScanAllToolStripMenuItem.PerformClick()
    End Function

    Public Function Ini(ByVal ParamArray Lines As String()) As String
        Return String.Join(vbCrLf, Lines) & vbCrLf
    End Function
End Module
