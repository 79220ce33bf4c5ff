Public Class DataLayerTests
    <Fact>
    Public Sub ProgramSettingPointsAtThisMachine()
        Harness.Ui(Sub() Assert.Contains("127.0.0.1", ObleRo.My.MySettings.Default.SYTEVOConnectionString))
    End Sub
End Class
