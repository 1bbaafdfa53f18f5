''' <summary>
''' Checks what the connection console does on start: its port and slave-address lists, the limits
''' it reads from the settings file, its fallback when that file is broken, and simulation mode.
''' Each test closes the console first, so that showing it again runs its Load against the settings
''' file just written. Tests that change the file restore the shipped one afterwards.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub ConnectionConsoleListsPortsAndAddressesAndReadsTheSettings()
        Run(Sub() Forms.frmCONNECT.Close())
        WriteSettings()
        Run(Sub() Forms.frmCONNECT.Show())
        Assert.Contains(Environment.GetEnvironmentVariable("HS3_PORT"), [Get](Function() Forms.frmCONNECT.comboCOMMNUM.Items.Cast(Of String).ToList()))
        ' Slave addresses are offered as integers from 1 to 255.
        Assert.Equal(Enumerable.Range(1, 255).ToList(), [Get](Function() Forms.frmCONNECT.comboSLAVEADDR.Items.Cast(Of Integer).ToList()))
        Assert.Equal({"-40", "125"}, MyHS3.MyLimits.TemperatureLimits)
        Assert.False(SIMULATE)
    End Sub

    <Fact>
    Public Sub BrokenSettingsFileWarnsAndFallsBackToDefaults()
        Run(Sub() Forms.frmCONNECT.Close())
        WriteSettings("<Parameters><RHLimit>5,95")
        Messages.Clear()
        Try
            Run(Sub() Forms.frmCONNECT.Show())
        Finally
            WriteSettings()
            Run(Sub() Forms.frmCONNECT.Close())
        End Try
        ' The file is cut off in the middle of an element, so its RH limit is not used; the limits
        ' asserted next are the defaults.
        Assert.Contains(Messages, Function(m) m.Contains("Reverting to default values"))
        Assert.Equal({"0", "100"}, MyHS3.MyLimits.RHLimits)
        Assert.Equal({"-40", "100"}, MyHS3.MyLimits.TemperatureSimLimits)
    End Sub

    <Fact>
    Public Sub SimulationSkipsTheProbeAndShowsSimulatedValues()
        Run(Sub() Forms.frmCONNECT.Close())
        WriteSettings(IO.File.ReadAllText(IO.Path.Combine(StubsFolder, "..", "src", "HS3data.xml")).Replace(">False</Simulate>", ">True</Simulate>"))
        Try
            Assert.True(Connect(7))
            Run(Sub()
                    Forms.frmCONNECT.btnCONTINUE.PerformClick()
                    Forms.frmOPTIONS.btnACQUISITION.PerformClick()
                End Sub)
            ' Gives the acquisition timer time to tick and show simulated values; the Finally
            ' stops the timer so that it does not keep running into later tests.
            Wait(2500)
            Assert.Equal("23.5", [Get](Function() Forms.frmMAIN.lblTEMP.Text.Trim()))
            Assert.InRange(CDbl([Get](Function() Forms.frmMAIN.lblRH.Text)), 50, 51)
        Finally
            Run(Sub() Forms.frmMAIN.tmrmodBUSSERIAL.Stop())
            WriteSettings()
            Run(Sub() Forms.frmCONNECT.Close())
        End Try
    End Sub

End Class
