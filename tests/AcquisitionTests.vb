Public Class AcquisitionTests

    Private Sub StartAcquisition(ByVal ParamArray Changes() As Integer)
        ConnectAndContinue(Changes)
        Run(Sub() Forms.frmOPTIONS.btnACQUISITION.PerformClick())
        Wait(2600)
    End Sub

    <Fact>
    Public Sub ShowsTheProbeReadingsStatusAndChart()
        ' -5.2 °C, status bit 9: supply too low for the output range.
        StartAcquisition(1, 65484, 32, 512)
        Try
            Assert.Equal("-5.2", [Get](Function() Forms.frmMAIN.lblTEMP.Text.Trim()))
            Assert.Equal("45.3", [Get](Function() Forms.frmMAIN.lblRH.Text.Trim()))
            Assert.Equal("0.453", [Get](Function() Forms.frmMAIN.lblWATERACT.Text.Trim()))
            Assert.Equal("2548.1", [Get](Function() Forms.frmMAIN.lblWVP.Text.Trim()))
            Assert.Equal("Temperature (°C)", [Get](Function() Forms.frmMAIN.lblTEMPLABEL.Text))
            ' Output 1 is RH over 0..100 on 0-1 V: 45.3 % gives 0.453 V.
            Assert.Equal("0.453", [Get](Function() Forms.frmMAIN.lblOP1Volts.Text))
            Assert.True([Get](Function() Forms.frmMAIN.lblERRLINK.Visible))
            Run(Sub() ClickOn(Forms.frmMAIN, "lblERRLINK"))
            Assert.Contains("Power supply voltage too low", [Get](Function() Forms.frmERRORS.txtERRORS.Text))
            Assert.True([Get](Function() Forms.frmERRORS.Visible))
            Wait(2500)
            Dim Values = CType(GetType(AxiStripChartXControl.AxiStripChartX).GetField("Values", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue([Get](Function() Forms.frmMAIN.Chart)), List(Of Double()))
            Assert.Contains(Values, Function(v) v(0) = 45.3 And v(1) = -5.2)
        Finally
            Run(Sub() Forms.frmMAIN.tmrmodBUSSERIAL.Stop())
        End Try
    End Sub

    <Fact>
    Public Sub FahrenheitProbeShowsDegreesF()
        StartAcquisition(33, 2)
        Run(Sub() Forms.frmMAIN.tmrmodBUSSERIAL.Stop())
        Assert.Equal("Temperature (°F)", [Get](Function() Forms.frmMAIN.lblTEMPLABEL.Text))
        Assert.Equal("Enthalpy (BTU/lb)", [Get](Function() Forms.frmMAIN.lblENTHALPY_.Text))
    End Sub

    <Fact>
    Public Sub SilentProbeIsReportedAfterFiveMissedPolls()
        StartAcquisition()
        Answer = Function(m) DialogResult.Retry
        Try
            ' The probe stand-in now answers at another address.
            SetProbeRegisters(0, 9)
            Wait(12000)
            Assert.Contains(Messages, Function(m) m.Contains("The sensor is not communicating"))
        Finally
            Run(Sub() Forms.frmMAIN.tmrmodBUSSERIAL.Stop())
            Answer = Function(m) DialogResult.Yes
        End Try
    End Sub

    <Fact>
    Public Sub AboutShowsTheProbeDetails()
        StartAcquisition()
        Run(Sub()
                Forms.frmMAIN.tmrmodBUSSERIAL.Stop()
                Forms.frmMAIN.btnABOUT.PerformClick()
            End Sub)
        Assert.Contains("Probe serial number: 4242", [Get](Function() Forms.frmABOUT.txtPROBEINFO.Text))
    End Sub

    <Fact>
    Public Sub LoggingWritesTheHeaderAndARowEachInterval()
        StartAcquisition()
        Dim LogFile As String = Nothing
        Try
            Run(Sub()
                    Forms.frmMAIN.btnLOGGING.Enabled = True
                    Forms.frmMAIN.btnLOGGING.PerformClick()
                    ClickOn(Forms.frmLOGGING, "btnAUTOGENERATE")
                    ClickOn(Forms.frmLOGGING, "btnSTART")
                End Sub)
            LogFile = MyLogging.LogFileName
            Wait(6500)
            Dim Lines = IO.File.ReadAllLines(LogFile.Replace("\", "/"))
            Assert.Equal("HS3 LOG FILE", Lines(0))
            Assert.Contains(Lines, Function(l) l.StartsWith("Date" & vbTab & "Time"))
            Dim Row = Lines.Last().Split(CChar(vbTab))
            Assert.Equal(13, Row.Length)
            Assert.Equal({"45.3", "21.4"}, Row.Skip(2).Take(2))
            Assert.Equal("OK", Row(12))
            Messages.Clear()
            Run(Sub() ClickOn(Forms.frmLOGGING, "btnVIEWLOG"))
            Assert.Empty(Messages)
        Finally
            Run(Sub()
                    Forms.frmMAIN.tmrmodBUSSERIAL.Stop()
                    Forms.frmLOGGING.StopLogging()
                End Sub)
            If LogFile IsNot Nothing Then IO.File.Delete(LogFile.Replace("\", "/"))
        End Try
    End Sub

End Class
