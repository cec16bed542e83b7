''' <summary>
''' The start and the program's own setup against the stand-ins.
''' </summary>
Public Class StartTests
    Inherits ProgramTest

    <Fact>
    Public Sub ConnectionPointsAtThisMachineAndReachesTheSampleCompany()
        Assert.Contains("127.0.0.1", TestEnv.ConnectionString)
        Assert.Equal("サンプル産業株式会社", RALBETO.CAsp.GetM01(1, 2))
    End Sub
End Class
