' STAND-IN for the VISA COM library (namespace Ivi.Visa.Interop) and for the TSP source-meter behind
' it. Only the types and members that Battery Reader's VISAUSB module calls. One instrument is on
' the bus, at the resource string Instrument.Resource; any other string fails to open, as VISA does.
' It answers *IDN? with maker, model, serial and firmware, answers a line holding "print(" with one
' number (the level last set for what it measures while its output is on, else 0), and stays
' silent otherwise (a read then times out).
Imports System.Globalization
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions

Namespace Ivi.Visa.Interop

    Public Enum AccessMode
        NO_LOCK = 0
    End Enum

    Public Interface IVisaSession
        Sub Close()
    End Interface

    Public Interface IMessage
        Inherits IVisaSession
        Property Timeout As Integer
        Sub WriteString(ByVal data As String)
        Function ReadString(ByVal count As Integer) As String
    End Interface

    Public Class ResourceManager
        Public Function Open(ByVal ResourceName As String, Optional ByVal mode As AccessMode = AccessMode.NO_LOCK, Optional ByVal openTimeout As Integer = 2000, Optional ByVal OptionString As String = "") As IVisaSession
            If Not String.Equals(ResourceName, Instrument.Resource, StringComparison.OrdinalIgnoreCase) Then
                Throw New COMException("VI_ERROR_RSRC_NFOUND: Insufficient location information or the requested device or resource is not present in the system.")
            End If
            Return New Instrument
        End Function
    End Class

    Public Class FormattedIO488
        Public Property IO As IMessage

        Public Sub WriteString(ByVal data As String, Optional ByVal flushAndEND As Boolean = True)
            IO.WriteString(data)
        End Sub

        Public Function ReadString() As String
            Return IO.ReadString(4096)
        End Function
    End Class

    ' A session to the one source-meter; the instrument's state outlives the session.
    Public Class Instrument
        Implements IMessage

        Public Const Resource As String = "USB0::0x05E6::0x2461::04321234::INSTR"
        Private Const Identity As String = "KEITHLEY INSTRUMENTS,MODEL 2461,04321234,1.7.0"

        Private Shared Reply As String
        Private Shared Output As Boolean
        Private Shared Measures As String = "VOLTAGE"
        Private Shared Sources As String = "VOLTAGE"
        Private Shared ReadOnly Levels As New Dictionary(Of String, Double)
        Private Closed As Boolean

        Public Property Timeout As Integer = 2000 Implements IMessage.Timeout

        Public Sub WriteString(ByVal data As String) Implements IMessage.WriteString
            If Closed Then Throw New COMException("VI_ERROR_INV_OBJECT: The given session or object reference is invalid.")
            For Each Line In data.Split(New Char() {ControlChars.Lf, ControlChars.Cr, ";"c}, StringSplitOptions.RemoveEmptyEntries)
                Take(Line.Trim())
            Next
        End Sub

        Private Sub Take(ByVal Line As String)
            Dim Assign = Regex.Match(Line, "^([\w.]+)\s*=\s*(\S+)$")
            If Line.ToUpperInvariant() = "*IDN?" Then
                Reply = Identity
            ElseIf Line.Contains("print(") Then
                Dim Level As Double = 0
                If Output Then Levels.TryGetValue(Measures, Level)
                Reply = Level.ToString("E6", CultureInfo.InvariantCulture)
            ElseIf Line.StartsWith("reset(") Then
                Output = False
                Levels.Clear()
            ElseIf Assign.Success Then
                Dim Name = Assign.Groups(1).Value, Value = Assign.Groups(2).Value
                Dim Number As Double
                Dim IsNumber = Double.TryParse(Value, NumberStyles.Float, CultureInfo.InvariantCulture, Number)
                If Name.EndsWith("measure.func") Then
                    Measures = If(Value.Contains("VOLT"), "VOLTAGE", "CURRENT")
                ElseIf Name.EndsWith("source.func") Then
                    Sources = If(Value.Contains("VOLT"), "VOLTAGE", "CURRENT")
                ElseIf Name.EndsWith("source.output") Then
                    Output = Value.EndsWith("ON") OrElse Value = "1"
                ElseIf IsNumber AndAlso Name.EndsWith("source.level") Then
                    Levels(Sources) = Number
                ElseIf IsNumber AndAlso Name.EndsWith("vlimit.level") Then
                    Levels("VOLTAGE") = Number
                ElseIf IsNumber AndAlso Name.EndsWith("ilimit.level") Then
                    Levels("CURRENT") = Number
                End If
            End If
        End Sub

        Public Function ReadString(ByVal count As Integer) As String Implements IMessage.ReadString
            If Reply Is Nothing Then Throw New COMException("VI_ERROR_TMO: Timeout expired before operation completed.")
            ReadString = Reply & ControlChars.Lf
            Reply = Nothing
        End Function

        Public Sub Close() Implements IVisaSession.Close
            Closed = True
        End Sub
    End Class

End Namespace
