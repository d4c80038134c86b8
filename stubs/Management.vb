' STAND-IN for the WMI device events of System.Management (Mono's copy throws NotImplementedException
' on Start). Only what Battery Reader calls: a watcher for Win32_DeviceChangeEvent raises EventArrived
' on a worker thread for EventType 2 when a device node appears in /dev, and for EventType 3 when one
' leaves it.
Imports System.IO
Imports System.Threading

Namespace System.Management

    Public Class WqlEventQuery
        Public ReadOnly QueryString As String

        Public Sub New(ByVal queryOrEventClassName As String)
            QueryString = queryOrEventClassName
        End Sub
    End Class

    Public Class EventArrivedEventArgs
        Inherits EventArgs
    End Class

    Public Class ManagementEventWatcher
        Public Event EventArrived(ByVal sender As Object, ByVal e As EventArrivedEventArgs)

        Private ReadOnly Arrival As Boolean
        Private Poll As Timer
        Private Nodes As New HashSet(Of String)

        Public Sub New(ByVal query As WqlEventQuery)
            Arrival = query.QueryString.Replace(" ", "").Contains("EventType=2")
        End Sub

        Public Sub Start()
            Nodes = New HashSet(Of String)(Directory.GetFileSystemEntries("/dev"))
            Poll = New Timer(AddressOf Look, Nothing, 500, Timeout.Infinite)
        End Sub

        Public Sub [Stop]()
            SyncLock Me
                If Poll IsNot Nothing Then Poll.Dispose()
                Poll = Nothing
            End SyncLock
        End Sub

        Private Sub Look(ByVal state As Object)
            Dim Now As New HashSet(Of String)(Directory.GetFileSystemEntries("/dev"))
            Dim Changed = If(Arrival, Now.Except(Nodes), Nodes.Except(Now)).Any()
            Nodes = Now
            If Changed Then RaiseEvent EventArrived(Me, New EventArrivedEventArgs)
            SyncLock Me
                If Poll IsNot Nothing Then Poll.Change(500, Timeout.Infinite)
            End SyncLock
        End Sub
    End Class

End Namespace
