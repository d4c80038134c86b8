' The licence rules the start rests on: the stored expiry value is made by Inc and read by DeInc.
Public Class LicenceTests
    <Fact>
    Public Sub DeIncReadsBackTheDateInc()
        Dim Stored As String = Main.Inc("12/31/2026 10:20:30")
        Assert.Matches("^[0-9A-F]+$", Stored)
        Assert.Equal("12/31/2026 10:20:30", Main.DeInc(Stored))
    End Sub

    <Fact>
    Public Sub DeIncOfNoValueIsEmpty()
        Assert.Equal("", Main.DeInc(""))
    End Sub
End Class
