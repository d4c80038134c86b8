' CHeckInputValue decides which addresses, commands and settings are taken.
Public Class InputTests
    ''' <summary>
    ''' Length is compared with the whole text, spaces included, and 0 skips that check but not the
    ''' empty case; hex pairs take one space between them, so a double or leading space fails.
    ''' </summary>
    <Theory>
    <InlineData("0B", "Hex", 2, True)>
    <InlineData("0b", "Hex", 2, True)>
    <InlineData("0G", "Hex", 2, False)>
    <InlineData("B", "Hex", 2, False)>
    <InlineData("", "Hex", 0, False)>
    <InlineData("127", "Hex", 0, True)>
    <InlineData("AA BB 0C", "Hex", 8, True)>
    <InlineData("AA  BB", "Hex", 6, False)>
    <InlineData(" B", "Hex", 2, False)>
    <InlineData("2", "Dec", 1, True)>
    <InlineData("A", "Dec", 1, False)>
    Public Sub CheckInputValueRules(ByVal Value As String, ByVal Kind As String, ByVal Length As Integer, ByVal Expected As Boolean)
        Assert.Equal(Expected, Main.CHeckInputValue(Value, Kind, Length))
    End Sub
End Class
