Public Class NewGauges_Data_Flash

    ''' <summary>
    ''' False while this tool or a chart export holds the I2C bus. A scan or an auto-cycle check due
    ''' meanwhile is marked in the two flags below and made once the bus is free again.
    ''' </summary>
    Public InterruptAllowed As Boolean = True
    Public I2CReadRequestIsMade As Boolean
    Public AutoCycleCheckRequestIsMade As Boolean
    ' Set when the device check finds another gauge than the one expected.
    Public ErrorFlag As Boolean
    ' The range and the number of digits Numbers_only lets into a box.
    Public Value_Min As Integer
    Public Value_Max As Integer
    Public DataGridValue_Len As Integer
    ' Set by SplitCSV: the file could not be read, and the index of its last row.
    Public IOError As Boolean
    Public GGTotalRows As Integer

    ''' <summary>
    ''' KeyPress filter: lets a key through only if the text stays a number (a minus sign only when
    ''' Value_Min is negative, one decimal point) of at most DataGridValue_Len digits, from
    ''' Value_Min to Value_Max.
    ''' </summary>
    Public Sub Numbers_only(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        If Char.IsControl(e.KeyChar) Then Exit Sub
        Dim Box As TextBox = CType(sender, TextBox)
        Dim NewText As String = Box.Text.Remove(Box.SelectionStart, Box.SelectionLength).Insert(Box.SelectionStart, e.KeyChar)
        Dim Pattern As String = If(Value_Min < 0, "^-?[0-9]*\.?[0-9]*$", "^[0-9]*\.?[0-9]*$")
        e.Handled = Not (System.Text.RegularExpressions.Regex.IsMatch(NewText, Pattern) _
                         And Len(NewText.Replace("-", "").Replace(".", "")) <= DataGridValue_Len _
                         And Val(NewText) >= Value_Min And Val(NewText) <= Value_Max)
    End Sub

    ''' <summary>
    ''' S-record checksum of hex byte pairs: the ones' complement of the low byte of their sum.
    ''' "0102" gives "FC".
    ''' </summary>
    Public Function CalcSrecFileCRC(ByVal HexData As String) As String
        Dim Sum As Integer = 0
        For i = 1 To Len(HexData) - 1 Step 2
            Sum = Sum + CInt("&H" & Mid(HexData, i, 2))
        Next i
        Return Hex((Not Sum) And &HFF)
    End Function

    ''' <summary>
    ''' Reads a delimited text file into a table indexed (column, row), blank lines left out. A
    ''' line is split into at most Columns fields, the last one taking the rest, and one pair of
    ''' enclosing quotes is taken off each field. Sets IOError and GGTotalRows.
    ''' </summary>
    Public Function SplitCSV(ByVal FileName As String, ByVal Columns As Integer, ByVal Delimiter As Char) As String(,)
        Dim Lines As String() = {}
        IOError = False
        Try
            Lines = Array.FindAll(IO.File.ReadAllLines(FileName), Function(Line) Line.Trim <> "")
        Catch ex As Exception
            IOError = True
        End Try
        Dim Table(Columns - 1, Math.Max(Lines.Length - 1, 0)) As String
        For Row As Integer = 0 To Lines.Length - 1
            Dim Fields As String() = Lines(Row).Split(New Char() {Delimiter}, Columns)
            For Column As Integer = 0 To Fields.Length - 1
                Dim Field As String = Fields(Column).Trim
                If Len(Field) >= 2 And Field.StartsWith("""") And Field.EndsWith("""") Then Field = Mid(Field, 2, Len(Field) - 2)
                Table(Column, Row) = Field
            Next
        Next
        GGTotalRows = Lines.Length - 1
        Return Table
    End Function

    ''' <summary>
    ''' Runs Main's checks for the same Level (licence, adapter, target address) before the tool is
    ''' used, and says in the status line when the gauge cannot be reached.
    ''' </summary>
    Public Sub Readiness_Check(ByVal Level As Integer)
        If Main.RegularCheck(Level) Then
            NewGauges_Data_Flash_LockStatusLabel.Text = "The gauge cannot be reached: check the Aardvark and the target address."
            NewGauges_Data_Flash_LockStatusLabel.ForeColor = Color.Red
        End If
    End Sub

End Class
