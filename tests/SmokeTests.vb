Public Class SmokeTests
    <Fact>
    Public Sub BuildLoads()
        Assert.NotNull(GetType(Vic.VicPlaceholder))
    End Sub
End Class
