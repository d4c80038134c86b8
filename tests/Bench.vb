' The test bench. Every test body runs on one UI thread, where the program's default form instances
' live, as they do in the program. A modal box that shows up meanwhile is noted in Seen and answered
' with the next reply in Replies (Cancel when none is left), so no test waits on a person.
Imports System.IO
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Bench
    Public ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory
    Public ReadOnly Seen As New List(Of String)
    Public ReadOnly Replies As New Queue(Of DialogResult)
    ' Exceptions that the program's event handlers let out on the UI thread.
    Private ReadOnly Thrown As New List(Of Exception)
    Private Invoker As Control

    Private Sub StartUIThread()
        Dim Ready As New ManualResetEvent(False)
        Dim UI As New Thread(Sub()
                                 Invoker = New Control()
                                 Invoker.CreateControl()
                                 AddHandler Application.ThreadException, Sub(sender, e) Thrown.Add(e.Exception)
                                 Ready.Set()
                                 Application.Run()
                             End Sub)
        UI.IsBackground = True
        UI.SetApartmentState(ApartmentState.STA)
        UI.Start()
        Ready.WaitOne()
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
            If Box.Modal Then
                Dim Message = TryCast(Box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(Box), String)
                Seen.Add(Box.Text & ": " & If(Message, Box.Name))
                Box.DialogResult = If(Replies.Count > 0, Replies.Dequeue(), DialogResult.Cancel)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Starts the program's main form afresh, as the program does, with this Settings.ini beside it
    ''' and this bus file (Nothing: no adapter). Earlier forms are disposed and the adapter freed.
    ''' </summary>
    Public Function Start(ByVal Settings As String, Optional ByVal Bus As String = Nothing) As Main
        Dim BusFile = Path.Combine(Folder, "test_bus.txt")
        File.Delete(BusFile)
        If Bus IsNot Nothing Then File.WriteAllText(BusFile, Bus)
        Environment.SetEnvironmentVariable("AARDVARK_BUS", BusFile)
        File.WriteAllText(Path.Combine(Folder, "Settings.ini"), Settings)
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
        Seen.Clear()
        Battery_Reader.My.MyProject.Forms.Main.Show()
        Return Battery_Reader.My.MyProject.Forms.Main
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

    Public Function Ini(ByVal ParamArray Lines As String()) As String
        Return String.Join(vbCrLf, Lines) & vbCrLf
    End Function
End Module
