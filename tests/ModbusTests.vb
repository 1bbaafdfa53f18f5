Public Class ModbusTests

    <Fact>
    Public Sub FrameEndsWithTheCrcLowByteFirst()
        Assert.Equal(New Byte() {1, 3, 0, 0, 0, 1, &H84, &HA}, classmodBUS.BuildFrame(1, 3, 0, 1))
    End Sub

    <Fact>
    Public Sub ReplyIsCheckedForSlaveCrcAndException()
        Dim Master As New classmodBUS
        Dim Request() As Byte = {1, 3, 0, 0, 0, 1, &H84, &HA}
        Assert.True(Master.CheckReply(Request, {1, 3, 2, 0, &H2A, &H39, &H9B}, 7, 7))
        ' Each false case changes one thing from the good reply: first the slave address, then one
        ' data byte while the CRC stays the same, then a function code with its high bit set and
        ' exception code 2.
        Assert.False(Master.CheckReply(Request, {2, 3, 2, 0, &H2A, &H7D, &H9B}, 7, 7))
        Assert.Equal("Reply from slave 2 instead of 1", Master.STATUS)
        Assert.False(Master.CheckReply(Request, {1, 3, 2, 0, &H2B, &H39, &H9B}, 7, 7))
        Assert.StartsWith("Reply with a bad CRC", Master.STATUS)
        Assert.False(Master.CheckReply(Request, {1, &H83, 2, &HC0, &HF1, 0, 0}, 5, 7))
        Assert.Equal("Modbus exception 2", Master.STATUS)
    End Sub

    <Fact>
    Public Sub ProbeAnswersARegisterItDoesNotHoldWithAnException()
        Assert.True(Connect(1))
        Assert.False([Get](Function() modBUS.ReadHOLDINGREGISTERS(1, 120, 10, 600, Nothing)))
        Assert.Equal("Modbus exception 2", modBUS.STATUS)
    End Sub

End Class
