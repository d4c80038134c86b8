' STAND-IN for the Total Phase Aardvark I2C adapter library and for the I2C devices on its bus.
' It is not the maker's code: it holds only the members Battery Reader calls, written from those
' calls. One adapter is present while the bus file exists: the path in the environment variable
' AARDVARK_BUS, else aardvark_bus.txt beside the program. The file is read when the port opens.
'
' Bus file, one rule per line ("#" starts a comment, bytes in hex, "*" is any one byte):
'   <address> <write> | <write> ... > <reply>   a read returns <reply> after these writes
'   <address> <write> = <reply>                 a register whose value a later write replaces
'   <address> = <value>                         a one-byte latch: each write replaces the value
' A rule fits a read when its last write is the last write sent to that address and its other
' writes were sent before it, in order; of the rules that fit, the one whose writes are the most
' recent wins, then the longer one. A write of a command byte and data to a register that no ">"
' rule holds stores the data, so that the next read of that command returns it. Addresses in the
' file acknowledge, others do not. Replies are cut or filled with 00 to the length read.
Imports System.Collections.Generic
Imports System.IO
Imports System.Threading

Public Module Aardvark
    Public I2C_DEVICE As Integer
    Public Const I2C_NO_FLAGS As Integer = 0
    Public Const I2C_NO_STOP As Integer = 4
    Public Const AA_I2C_NO_FLAGS As Integer = 0
    Public Const AA_I2C_NO_STOP As Integer = 4
    Public Const AA_I2C_STATUS_OK As Integer = 0
    Public Const AA_CONFIG_SPI_I2C As Integer = 3
    Public Const AA_TARGET_POWER_NONE As Integer = 0
    Public Const AA_TARGET_POWER_BOTH As Integer = 3
    Public Const AA_I2C_PULLUP_NONE As Integer = 0
    Public Const AA_I2C_PULLUP_BOTH As Integer = 3

    Private Const AA_UNABLE_TO_OPEN As Integer = -7
    Private Const AA_INVALID_HANDLE As Integer = -9
    Private Const AA_I2C_STATUS_SLA_NACK As Integer = 3
    Private Const AdapterId As Integer = 1234567890

    Private Class Rule
        Public Writes As New List(Of String())
        Public Reply As Byte()
        Public Fixed As Boolean
    End Class

    Private Class Device
        Public Rules As New List(Of Rule)
        Public Latch As Byte()
        Public History As New List(Of Byte())
    End Class

    Private ReadOnly Bus As New Dictionary(Of Integer, Device)
    Private IsOpen As Boolean
    Private Bitrate As Integer = 100

    Private Function BusFile() As String
        Dim Name As String = Environment.GetEnvironmentVariable("AARDVARK_BUS")
        If String.IsNullOrEmpty(Name) Then Name = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "aardvark_bus.txt")
        Return Name
    End Function

    Private Function Bytes(ByVal Text As String) As Byte()
        Dim Parts = Text.Split(New Char() {" "c, vbTab}, StringSplitOptions.RemoveEmptyEntries)
        Return Array.ConvertAll(Parts, Function(p) Convert.ToByte(p, 16))
    End Function

    Private Sub LoadBus()
        Bus.Clear()
        For Each Line In File.ReadAllLines(BusFile())
            If Line.Contains("#") Then Line = Line.Substring(0, Line.IndexOf("#"))
            Dim Mark = Line.IndexOfAny(New Char() {">"c, "="c})
            If Mark < 0 Then Continue For
            Dim Writes = Line.Substring(0, Mark).Trim().Split(New Char() {" "c, vbTab}, 2, StringSplitOptions.RemoveEmptyEntries)
            Dim Address = Convert.ToInt32(Writes(0), 16)
            If Not Bus.ContainsKey(Address) Then Bus(Address) = New Device
            Dim R As New Rule With {.Reply = Bytes(Line.Substring(Mark + 1)), .Fixed = Line(Mark) = ">"c}
            If Writes.Length = 1 Then
                Bus(Address).Latch = R.Reply
            Else
                For Each W In Writes(1).Split("|"c)
                    R.Writes.Add(W.Split(New Char() {" "c, vbTab}, StringSplitOptions.RemoveEmptyEntries))
                Next
                Bus(Address).Rules.Add(R)
            End If
        Next
    End Sub

    Private Function Fits(ByVal Pattern As String(), ByVal Data As Byte()) As Boolean
        If Pattern.Length <> Data.Length Then Return False
        For i = 0 To Data.Length - 1
            If Pattern(i) <> "*" AndAlso Convert.ToByte(Pattern(i), 16) <> Data(i) Then Return False
        Next
        Return True
    End Function

    ' Where the rule's writes stand in the history, the last first; Nothing if they do not.
    Private Function Places(ByVal R As Rule, ByVal History As List(Of Byte())) As List(Of Integer)
        Dim Found As New List(Of Integer)
        Dim At = History.Count
        For k = R.Writes.Count - 1 To 0 Step -1
            At -= 1
            If k < R.Writes.Count - 1 Then
                While At >= 0 AndAlso Not Fits(R.Writes(k), History(At))
                    At -= 1
                End While
            End If
            If At < 0 OrElse Not Fits(R.Writes(k), History(At)) Then Return Nothing
            Found.Add(At)
        Next
        Return Found
    End Function

    Private Function Better(ByVal A As List(Of Integer), ByVal B As List(Of Integer)) As Boolean
        If B Is Nothing Then Return True
        For i = 0 To Math.Min(A.Count, B.Count) - 1
            If A(i) <> B(i) Then Return A(i) > B(i)
        Next
        Return A.Count > B.Count
    End Function

    Private Function Answer(ByVal D As Device, ByVal Count As Integer) As Byte()
        Dim Reply = D.Latch
        Dim Best As List(Of Integer) = Nothing
        For Each R In D.Rules
            Dim P = Places(R, D.History)
            If P IsNot Nothing AndAlso Better(P, Best) Then Best = P : Reply = R.Reply
        Next
        Dim Data(Count - 1) As Byte
        If Reply IsNot Nothing Then Array.Copy(Reply, Data, Math.Min(Count, Reply.Length))
        Return Data
    End Function

    Private Sub Store(ByVal D As Device, ByVal Data As Byte())
        D.History.Add(Data)
        If D.History.Count > 256 Then D.History.RemoveAt(0)
        If D.Latch IsNot Nothing AndAlso D.Rules.Count = 0 Then
            D.Latch = Data
        ElseIf Data.Length > 1 Then
            Dim Command As Byte() = {Data(0)}
            Dim Register = D.Rules.Find(Function(r) r.Writes.Count = 1 AndAlso Fits(r.Writes(0), Command))
            If Register IsNot Nothing AndAlso Register.Fixed Then Return
            If Register Is Nothing Then
                Register = New Rule
                Register.Writes.Add(New String() {Hex(Data(0))})
                D.Rules.Add(Register)
            End If
            Register.Reply = New Byte(Data.Length - 2) {}
            Array.Copy(Data, 1, Register.Reply, 0, Data.Length - 1)
        End If
    End Sub

    ' The number of bytes written, or 0 when no device acknowledges.
    Private Function Transfer(ByVal Handle As Integer, ByVal SlaveAddr As Integer, ByVal NumBytes As Integer, ByVal Data As Byte(), ByVal Reading As Boolean) As Integer
        SyncLock Bus
            If Not IsOpen OrElse Handle <= 0 Then Return AA_INVALID_HANDLE
            Dim D As Device = Nothing
            If Not Bus.TryGetValue(SlaveAddr And &H7F, D) Then Return 0
            If NumBytes = 0 Then Return 0
            If Reading Then
                Array.Copy(Answer(D, NumBytes), Data, NumBytes)
            Else
                Dim Sent(NumBytes - 1) As Byte
                Array.Copy(Data, Sent, NumBytes)
                Store(D, Sent)
            End If
            Return NumBytes
        End SyncLock
    End Function

    Public Function aa_find_devices_ext(ByVal num_devices As Integer, ByVal devices As Integer(), ByVal num_ids As Integer, ByVal unique_ids As Integer()) As Integer
        If Not File.Exists(BusFile()) Then Return 0
        If num_devices > 0 Then devices(0) = If(IsOpen, &H8000, 0)
        If num_ids > 0 Then unique_ids(0) = AdapterId
        Return 1
    End Function

    Public Function aa_open(ByVal port_number As Integer) As Integer
        SyncLock Bus
            If IsOpen OrElse port_number <> 0 OrElse Not File.Exists(BusFile()) Then Return AA_UNABLE_TO_OPEN
            LoadBus()
            IsOpen = True
            Return 1
        End SyncLock
    End Function

    Public Function aa_close(ByVal aardvark As Integer) As Integer
        SyncLock Bus
            Dim Closed = If(IsOpen, 1, 0)
            IsOpen = False
            Return Closed
        End SyncLock
    End Function

    Public Function aa_target_power(ByVal aardvark As Integer, ByVal power_mask As Integer) As Integer
        Return If(IsOpen, power_mask, AA_INVALID_HANDLE)
    End Function

    Public Function aa_configure(ByVal aardvark As Integer, ByVal config As Integer) As Integer
        Return If(IsOpen, config, AA_INVALID_HANDLE)
    End Function

    Public Function aa_i2c_pullup(ByVal aardvark As Integer, ByVal pullup_mask As Integer) As Integer
        Return If(IsOpen, pullup_mask, AA_INVALID_HANDLE)
    End Function

    Public Function aa_i2c_bitrate(ByVal aardvark As Integer, ByVal bitrate_khz As Integer) As Integer
        If Not IsOpen Then Return AA_INVALID_HANDLE
        If bitrate_khz > 0 Then Bitrate = Math.Min(bitrate_khz, 800)
        Return Bitrate
    End Function

    Public Function aa_i2c_bus_timeout(ByVal aardvark As Integer, ByVal timeout_ms As Integer) As Integer
        Return If(IsOpen, timeout_ms, AA_INVALID_HANDLE)
    End Function

    Public Function aa_i2c_write(ByVal aardvark As Integer, ByVal slave_addr As Integer, ByVal flags As Integer, ByVal num_bytes As Integer, ByVal data_out As Byte()) As Integer
        Return Transfer(aardvark, slave_addr, num_bytes, data_out, False)
    End Function

    Public Function aa_i2c_read(ByVal aardvark As Integer, ByVal slave_addr As Integer, ByVal flags As Integer, ByVal num_bytes As Integer, ByVal data_in As Byte()) As Integer
        Return Transfer(aardvark, slave_addr, num_bytes, data_in, True)
    End Function

    ' The _ext forms return a status (0 = OK) and the byte count through their last argument.
    Public Function aa_i2c_write_ext(ByVal aardvark As Integer, ByVal slave_addr As Integer, ByVal flags As Integer, ByVal num_bytes As Integer, ByVal data_out As Byte(), ByRef num_written As Integer) As Integer
        Return Status(Transfer(aardvark, slave_addr, num_bytes, data_out, False), slave_addr, num_written)
    End Function

    Public Function aa_i2c_read_ext(ByVal aardvark As Integer, ByVal slave_addr As Integer, ByVal flags As Integer, ByVal num_bytes As Integer, ByVal data_in As Byte(), ByRef num_read As Integer) As Integer
        Return Status(Transfer(aardvark, slave_addr, num_bytes, data_in, True), slave_addr, num_read)
    End Function

    Private Function Status(ByVal Count As Integer, ByVal SlaveAddr As Integer, ByRef Done As Integer) As Integer
        Done = Math.Max(Count, 0)
        If Count < 0 Then Return Count
        SyncLock Bus
            Return If(Bus.ContainsKey(SlaveAddr And &H7F), AA_I2C_STATUS_OK, AA_I2C_STATUS_SLA_NACK)
        End SyncLock
    End Function

    Public Function aa_sleep_ms(ByVal milliseconds As Integer) As Integer
        Thread.Sleep(Math.Max(milliseconds, 0))
        Return milliseconds
    End Function
End Module
