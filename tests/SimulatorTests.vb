''' <summary>
''' Opens the simulator window from the options window. It checks that fixed RH and temperature
''' values are written to the probe and read back into the labels. It also checks that values
''' outside the limits, or not a number, are refused. Results are checked both on the labels and on
''' the registers read through the program's Modbus master.
''' </summary>
Public Class SimulatorTests

    Private Sub OpenSimulator(ByVal ParamArray Changes() As Integer)
        ConnectAndContinue(Changes)
        Run(Sub() ClickOn(Forms.frmOPTIONS, "btnSIMULATOR"))
    End Sub

    Private Sub Apply(ByVal Box As TextBox, ByVal Value As String, ByVal Button As String)
        ' Messages is cleared for each click, so each Contains below matches only the messages of
        ' that one Apply.
        Messages.Clear()
        Run(Sub()
                Box.Text = Value
                ClickOn(Forms.frmSIMULATOR, Button)
            End Sub)
    End Sub

    <Fact>
    Public Sub WritesFixedValuesAndReadsThemBack()
        OpenSimulator()
        Assert.Equal("50", [Get](Function() Forms.frmSIMULATOR.lblRH.Text))
        Assert.Equal("Temp. (°C)", [Get](Function() Forms.frmSIMULATOR.lblTEMP_.Text))
        Apply([Get](Function() Forms.frmSIMULATOR.txtFIXEDRH), "42.5", "btnAPPLYRH")
        Assert.Contains(Messages, Function(m) m.Contains("New RH written and read back successfully"))
        Assert.Equal("42.5", [Get](Function() Forms.frmSIMULATOR.lblRH.Text))
        Apply([Get](Function() Forms.frmSIMULATOR.txtFIXEDTEMP), "-12.5", "btnAPPLYTEMP")
        Assert.Equal("-12.5", [Get](Function() Forms.frmSIMULATOR.lblTEMP.Text))
        ' The registers hold tenths: 42.5 gives 425, and -12.5 gives -125, which reads unsigned as
        ' 65411.
        Assert.Equal({425, 65411, 65535}, {36, 37, 63}.Select(Function(r) ProbeRegister(r)))
    End Sub

    <Fact>
    Public Sub RefusesValuesOutsideTheLimitsInTheProbesUnit()
        ' A probe in °F: the simulator's -40..100 °C is -40..212 °F.
        OpenSimulator(33, 2)
        Dim Temp As TextBox = [Get](Function() Forms.frmSIMULATOR.txtFIXEDTEMP)
        Apply(Temp, "200", "btnAPPLYTEMP")
        ' 200 °F is inside -40..212 and is stored as 2000 tenths; the refusals that follow leave
        ' it unchanged.
        Assert.Equal(2000, ProbeRegister(37))
        Apply(Temp, "250", "btnAPPLYTEMP")
        Assert.Contains(Messages, Function(m) m.Contains("higher than high limit of 212°F"))
        Apply([Get](Function() Forms.frmSIMULATOR.txtFIXEDRH), "101", "btnAPPLYRH")
        Assert.Contains(Messages, Function(m) m.Contains("RH value higher than high limit of 100"))
        Apply(Temp, "", "btnAPPLYTEMP")
        Assert.Contains(Messages, Function(m) m.Contains("not a number"))
        Assert.True([Get](Function() Forms.frmSIMULATOR.btnAPPLYTEMP.Enabled))
        ' Diagnostic mode is locked again after each refusal.
        Assert.Equal({500, 2000, 65535}, {36, 37, 63}.Select(Function(r) ProbeRegister(r)))
    End Sub

End Class
