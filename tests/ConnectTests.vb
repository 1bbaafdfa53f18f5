Public Class ConnectTests

    <Fact>
    Public Sub RightAddressConnectsAndFillsProbeDetails()
        SetProbeRegisters()
        Assert.True(Connect(1), String.Join("|", Messages))
        Assert.Equal("connected", [Get](Function() Forms.frmCONNECT.lblSTATE.Text))
        Assert.Equal("4242", MyHS3.MyParameters.ProbeSerialNumber)
        Assert.Equal("1.23", MyHS3.MyParameters.ProbeFirmware)
        Assert.True(MyHS3.MyParameters.IsFixedOutput)
    End Sub

End Class
