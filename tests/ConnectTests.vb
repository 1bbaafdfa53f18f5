Public Class ConnectTests

    <Fact>
    Public Sub RightAddressConnectsAndFillsProbeDetails()
        ' The joined messages become the failure text, so a failed connection shows why it failed.
        Assert.True(Connect(1), String.Join("|", Messages))
        Assert.Equal("connected", [Get](Function() Forms.frmCONNECT.lblSTATE.Text))
        Assert.Equal("4242", MyHS3.MyParameters.ProbeSerialNumber)
        Assert.Equal("1.23", MyHS3.MyParameters.ProbeFirmware)
        Assert.Equal("15-Mar-24", MyHS3.MyParameters.ProbeFirstCal)
        Assert.True(MyHS3.MyParameters.IsFitted And MyHS3.MyParameters.IsFixedOutput)
        Messages.Clear()
        Run(Sub() Forms.frmCONNECT.btnPROBEINFO.PerformClick())
        Assert.Contains(Messages, Function(m) m.Contains("Sensor serial number: 56789"))
    End Sub

    <Fact>
    Public Sub WrongAddressReportsThatTheProbeDidNotRespond()
        ' Address 7 gets no reply: the port still opens and modBUS.STATUS reports the missing
        ' reply.
        Assert.False(Connect(7))
        Assert.Contains(Messages, Function(m) m.Contains("opened but HS3 did not respond"))
        Assert.StartsWith("No reply", modBUS.STATUS)
    End Sub

    <Fact>
    Public Sub ProbeWithoutSensorConnectsWithANote()
        Assert.True(Connect(1, 123, 0))
        Assert.Contains(Messages, Function(m) m.Contains("sensor was not detected"))
    End Sub

End Class
