Imports Xunit

Public Class SmokeTests
    <Fact>
    Public Sub NumserieLoads()
        Assert.NotNull(GetType(numserie.Numseriex86))
    End Sub
End Class
