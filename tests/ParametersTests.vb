Public Class ParametersTests

    Friend Shared Sub OpenParameters(ByVal ParamArray Changes() As Integer)
        ConnectAndContinue(Changes)
        Run(Sub() ClickOn(Forms.frmOPTIONS, "btnPROBECONFIGURE"))
    End Sub

    Private Sub CloseParameters()
        Run(Sub() ClickOn(Forms.frmPARAMETERS, "btnBACK"))
    End Sub

    <Fact>
    Public Sub ReadsAndAppliesTheOutputLimits()
        OpenParameters()
        Try
            Assert.Equal("RH", [Get](Function() Forms.frmPARAMETERS.lblOP1PARAMETER.Text))
            Assert.Equal("-40", [Get](Function() Forms.frmPARAMETERS.lblOP2LOWLIMIT.Text))
            Run(Sub()
                    Forms.frmPARAMETERS.txtOP1SPAN.Text = "90.5"
                    Forms.frmPARAMETERS.txtOP2ZERO.Text = "-12.5"
                    ClickOn(Forms.frmPARAMETERS, "btnAPPLY")
                End Sub)
            Assert.Contains(Messages, Function(m) m.Contains("Parameters written successfully"))
            ' An RH limit is written in tenths, a temperature limit in signed tenths.
            Assert.Equal(905, ProbeRegister(68))
            ' -12.5 is -125 tenths, which an unsigned 16-bit register reads as 65536 - 125 =
            ' 65411; likewise 90.5 gives 905.
            Assert.Equal(65411, ProbeRegister(69))
            Assert.Equal("-12.5", [Get](Function() Forms.frmPARAMETERS.lblOP2LOWLIMIT.Text))
        Finally
            CloseParameters()
        End Try
    End Sub

    <Fact>
    Public Sub OutOfRangeLimitIsRefusedAndNothingWritten()
        OpenParameters()
        Try
            Run(Sub()
                    Forms.frmPARAMETERS.txtOP1SPAN.Text = "150"
                    ClickOn(Forms.frmPARAMETERS, "btnAPPLY")
                End Sub)
            Assert.Contains(Messages, Function(m) m.Contains("Output 1 high limit is out of range. Range = 0 to 100"))
            ' Register 68 still holds 1000, the value it had before the refused Apply, so nothing
            ' was written.
            Assert.Equal(1000, ProbeRegister(68))
        Finally
            CloseParameters()
        End Try
    End Sub

    <Fact>
    Public Sub DefaultsComeFromTheSettingsFile()
        ' Outputs set to absolute humidity and wet bulb.
        OpenParameters(65, 6, 66, 7)
        Try
            Run(Sub() ClickOn(Forms.frmPARAMETERS, "btnDEFAULTS"))
            Assert.Equal("RH", [Get](Function() Forms.frmPARAMETERS.comboOP1PARAM.SelectedItem))
            Assert.Equal("Temperature", [Get](Function() Forms.frmPARAMETERS.comboOP2PARAM.SelectedItem))
            Assert.Equal("-40", [Get](Function() Forms.frmPARAMETERS.txtOP2ZERO.Text))
            ' These are the settings file's values, not the probe's: registers 65 and 66 were
            ' changed before opening, yet the combos return to RH and Temperature.
            Assert.Equal(1, [Get](Function() Forms.frmPARAMETERS.comboOPRANGE.SelectedIndex))
        Finally
            CloseParameters()
        End Try
    End Sub

    <Fact>
    Public Sub LowSupplyForTheOutputRangeIsPointedOut()
        OpenParameters(32, 512)
        CloseParameters()
        ' The check comes after Back, so it finds the warning whether it was raised on opening the
        ' window or on leaving it; Connect cleared Messages beforehand.
        Assert.Contains(Messages, Function(m) m.Contains("output voltage range is too high for the power supply"))
    End Sub

    <Fact>
    Public Sub AdvancedOpensCalibrationOnlyWithTheRightPassword()
        OpenParameters(123, 1)
        Try
            Run(Sub() ClickOn(Forms.frmPARAMETERS, "btnADVANCED"))
            Assert.True([Get](Function() Forms.frmPASSWORD.Visible))
            For Each Wrong As String In {"wrong", ""}
                Run(Sub()
                        Forms.frmPASSWORD.txtPASSWORD.Text = Wrong
                        ClickOn(Forms.frmPASSWORD, "btnOK")
                    End Sub)
                Assert.False([Get](Function() Forms.frmCALIBRATION.Visible))
            Next
            ' Connect cleared Messages, so only the two wrong tries, one of them empty, are
            ' counted.
            Assert.Equal(2, Messages.Where(Function(m) m.Contains("Wrong password")).Count())
            Run(Sub()
                    Forms.frmPASSWORD.txtPASSWORD.Text = "HS3cal"
                    ClickOn(Forms.frmPASSWORD, "btnOK")
                End Sub)
            Assert.True([Get](Function() Forms.frmCALIBRATION.Visible))
            Assert.False([Get](Function() Forms.frmPASSWORD.Visible))
        Finally
            Run(Sub() Forms.frmCALIBRATION.Close())
            CloseParameters()
        End Try
    End Sub

End Class
