Public Class AcquisitionTests

    ''' <summary>
    ''' The numbers pass unchanged to ConnectAndContinue. The wait afterwards means every caller
    ''' asserts on an acquisition that is already running.
    ''' </summary>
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
            ' Water activity is the relative humidity divided by 100, so 45.3 % gives 0.453.
            Assert.Equal("0.453", [Get](Function() Forms.frmMAIN.lblWATERACT.Text.Trim()))
            ' 2548.1 is the single-precision float that ConversionTests decodes from the register
            ' pair &H451F and &H419A.
            Assert.Equal("2548.1", [Get](Function() Forms.frmMAIN.lblWVP.Text.Trim()))
            Assert.Equal("Temperature (°C)", [Get](Function() Forms.frmMAIN.lblTEMPLABEL.Text))
            ' The value column: Mono draws nothing in a label whose font is taller than the label.
            Dim Table = [Get](Function() Forms.frmMAIN.TableValues)
            ' Placing lblWVPICE at column 1, row 10 means the height check below also covers that
            ' label.
            Assert.Equal(New TableLayoutPanelCellPosition(1, 10), [Get](Function() Table.GetPositionFromControl(Forms.frmMAIN.lblWVPICE)))
            Assert.All([Get](Function() Table.Controls.Cast(Of Label)().Where(Function(l) Table.GetColumn(l) = 1).Select(Function(l) l.Height - l.Font.Height).ToArray()), Sub(Room) Assert.True(Room >= 0))
            ' Output 1 is RH over 0..100 on 0-1 V: 45.3 % gives 0.453 V.
            Assert.Equal("0.453", [Get](Function() Forms.frmMAIN.lblOP1Volts.Text))
            ' The error link is expected because of the status bit set at the start. Clicking it
            ' must open frmERRORS with the text for that bit.
            Assert.True([Get](Function() Forms.frmMAIN.lblERRLINK.Visible))
            Run(Sub() ClickOn(Forms.frmMAIN, "lblERRLINK"))
            Assert.Contains("Power supply voltage too low", [Get](Function() Forms.frmERRORS.txtERRORS.Text))
            Assert.True([Get](Function() Forms.frmERRORS.Visible))
            ' The further wait gives the chart time to receive readings. Each entry of Values is
            ' one data index with a value per channel: channel 0 is expected to hold RH and
            ' channel 1 temperature.
            Wait(2500)
            Assert.Contains(ChartState(Of List(Of Double()))("Values"), Function(v) v(0) = 45.3 And v(1) = -5.2)
        Finally
            ' Polling stops here even when an assertion above has failed.
            Run(Sub() Forms.frmMAIN.tmrmodBUSSERIAL.Stop())
        End Try
    End Sub

    ''' <summary>
    ''' What the chart stand-in was given, which it keeps private as the real control does.
    ''' </summary>
    Private Function ChartState(Of T)(ByVal Name As String) As T
        Return [Get](Function() CType(GetType(AxiStripChartXControl.AxiStripChartX).GetField(Name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Forms.frmMAIN.Chart), T))
    End Function

    <Fact>
    Public Sub ChartToolbarAndChartOptionsSetTheChart()
        StartAcquisition()
        Dim Chart = [Get](Function() Forms.frmMAIN.Chart)
        Try
            Run(Sub() Forms.frmMAIN.btnZOOM.PerformClick())
            Assert.Equal(iStripChartXControl.TxiStripChartMode.icMouseModeBox, [Get](Function() Chart.ToolBarMode))
            ' Hiding every channel and then ticking temperature must leave only channel 1 visible.
            ' That is the same channel where ShowsTheProbeReadingsStatusAndChart finds
            ' temperature.
            Run(Sub()
                    Forms.frmMAIN.btnOPTIONS.PerformClick()
                    ClickOn(Forms.frmCHARTOPTIONS, "btnHIDEALL")
                    Forms.frmCHARTOPTIONS.chkTEMPERATURE.Checked = True
                End Sub)
            Assert.Equal({False, True, False}, ChartState(Of Boolean())("Visible").Take(3))
            Run(Sub() ClickOn(Forms.frmCHARTOPTIONS, "btnSHOWALL"))
            ' Show all must turn on all ten channels, not just the first three checked above.
            Assert.All(ChartState(Of Boolean())("Visible"), Sub(v) Assert.True(v))
            ' Index 1 of comboSCALETO is expected to turn autoscale off and take the Y limits from
            ' the two text boxes.
            Run(Sub()
                    Forms.frmCHARTOPTIONS.comboSCALETO.SelectedIndex = 1
                    Forms.frmCHARTOPTIONS.txtYMIN.Text = "-10"
                    Forms.frmCHARTOPTIONS.txtYMAX.Text = "50"
                End Sub)
            Assert.False([Get](Function() Chart.AutoScaleEnabled))
            Assert.Equal({-10.0, 50.0}, [Get](Function() {Chart.YAxisMin, Chart.YAxisMax}))
            ' Polling and charting stop first, so that no new point lands between the reset and the check.
            Run(Sub()
                    Forms.frmMAIN.tmrmodBUSSERIAL.Stop()
                    Forms.frmMAIN.tmrSECOND.Stop()
                    ClickOn(Forms.frmCHARTOPTIONS, "btnRESETCHART")
                End Sub)
            ' After the reset, every kept value must be NaN. This holds whether the lists were
            ' emptied or fresh indices have been added since, because each new index starts as all
            ' NaN.
            Assert.All(ChartState(Of List(Of Double()))("Values"), Sub(v) Assert.All(v, Sub(y) Assert.True(Double.IsNaN(y))))
            ' The reset also returns the toolbar from box mode to plot mode.
            Assert.Equal(iStripChartXControl.TxiStripChartMode.icMouseModePlot, [Get](Function() Chart.ToolBarMode))
        Finally
            ' Whatever failed above, this puts the scale choice back to index 0 and hides the
            ' options form.
            Run(Sub()
                    Forms.frmMAIN.tmrmodBUSSERIAL.Stop()
                    Forms.frmCHARTOPTIONS.comboSCALETO.SelectedIndex = 0
                    Forms.frmCHARTOPTIONS.Hide()
                End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub FahrenheitProbeShowsDegreesF()
        ' The numbers 33 and 2 are all that set this probe apart from the one in the other tests.
        ' Polling stops at once because only the labels are checked.
        StartAcquisition(33, 2)
        Run(Sub() Forms.frmMAIN.tmrmodBUSSERIAL.Stop())
        Assert.Equal("Temperature (°F)", [Get](Function() Forms.frmMAIN.lblTEMPLABEL.Text))
        Assert.Equal("Enthalpy (BTU/lb)", [Get](Function() Forms.frmMAIN.lblENTHALPY_.Text))
    End Sub

    <Fact>
    Public Sub SilentProbeIsReportedAfterFiveMissedPolls()
        StartAcquisition()
        ' Every message box is answered Retry from here on. The Finally block puts back Yes.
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
        ' 4242 is the same probe serial number that ConnectTests expects.
        Assert.Contains("Probe serial number: 4242", [Get](Function() Forms.frmABOUT.txtPROBEINFO.Text))
        Assert.Equal("1.0.0", [Get](Function() Forms.frmABOUT.lblSOFTWAREVERSION.Text))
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
                    ' Choosing a file name, then cancelling, keeps the generated one.
                    ChosenFile = Nothing
                    ClickOn(Forms.frmLOGGING, "Button2")
                    ClickOn(Forms.frmLOGGING, "btnSTART")
                End Sub)
            ' The name from MyLogging must match the one the form shows, which means the generated
            ' name survived the cancelled file choice.
            LogFile = MyLogging.LogFileName
            Assert.Equal(LogFile, [Get](Function() Forms.frmLOGGING.txtLOGFILENAME.Text))
            Wait(6500)
            ' Backslashes become forward slashes so that the path also opens where / is the
            ' separator.
            Dim Lines = IO.File.ReadAllLines(LogFile.Replace("\", "/"))
            Assert.Equal("HS3 LOG FILE", Lines(0))
            Assert.Contains(Lines, Function(l) l.StartsWith("Date" & vbTab & "Time"))
            ' The last line must be a data row of 13 tab-separated fields: date and time first,
            ' then 45.3 and 21.4, and OK in the last field.
            Dim Row = Lines.Last().Split(CChar(vbTab))
            Assert.Equal(13, Row.Length)
            Assert.Equal({"45.3", "21.4"}, Row.Skip(2).Take(2))
            Assert.Equal("OK", Row(12))
            ' After the seconds timer stood still (as while the communications error box shows),
            ' no rows are written afterwards for the seconds it missed.
            Dim StallStart As TimeSpan = Date.Now.TimeOfDay
            Run(Sub()
                    Forms.frmMAIN.tmrmodBUSSERIAL.Stop()
                    Forms.frmMAIN.tmrSECOND.Stop()
                End Sub)
            Threading.Thread.Sleep(8000)
            Dim StallEnd As TimeSpan = Date.Now.TimeOfDay
            Run(Sub() Forms.frmMAIN.tmrmodBUSSERIAL.Start())
            Wait(3000)
            ' Keeping only the lines that end in OK drops the header lines. Field 1 of each row is
            ' its time stamp.
            Dim Stamps = IO.File.ReadAllLines(LogFile.Replace("\", "/")).Where(Function(l) l.EndsWith("OK")).Select(Function(l) TimeSpan.Parse(l.Split(CChar(vbTab))(1)))
            ' Example: a stall from 10:00:00.4 to 10:00:08.4 forbids the stamps 10:00:02 through
            ' 10:00:08. The stamp 10:00:01 may still belong to the row of the second in which the
            ' stall began.
            Assert.DoesNotContain(Stamps, Function(t) t > StallStart.Add(TimeSpan.FromSeconds(1)) And t < StallEnd)
            ' Messages is emptied first so that any message box raised by opening the log shows
            ' up.
            Messages.Clear()
            Run(Sub() ClickOn(Forms.frmLOGGING, "btnVIEWLOG"))
            Assert.Empty(Messages)
        Finally
            Run(Sub()
                    Forms.frmMAIN.tmrmodBUSSERIAL.Stop()
                    Forms.frmLOGGING.StopLogging()
                End Sub)
            ' In Visual Basic, Nothing compares equal to an empty string, so the delete is skipped
            ' both when no name was read and when the name is empty.
            If LogFile <> "" Then IO.File.Delete(LogFile.Replace("\", "/"))
        End Try
    End Sub

    ''' <summary>
    ''' A delayed start and stop take effect with the minutes set on the pickers; rows are written
    ''' only between them.
    ''' </summary>
    <Fact>
    Public Sub DelayedLoggingStartsAndStopsInTheMinutesSet()
        ' Leaves some seconds between the click and the start minute.
        Do While Date.Now.Second >= 50
            ' Before the click, the seconds hand must be under 50. See the worked gap below.
            Threading.Thread.Sleep(500)
        Loop
        StartAcquisition()
        Dim LogFile As String = Nothing
        Dim StartAt As Date = Date.Now.AddSeconds(65)
        Try
            Run(Sub()
                    Forms.frmMAIN.btnLOGGING.Enabled = True
                    Forms.frmMAIN.btnLOGGING.PerformClick()
                    ClickOn(Forms.frmLOGGING, "btnAUTOGENERATE")
                    Forms.frmLOGGING.radioSTARTDELAY.Checked = True
                    Forms.frmLOGGING.radioSTOPDELAY.Checked = True
                    Forms.frmLOGGING.dtPICK_START.Value = StartAt
                    Forms.frmLOGGING.dtPICK_STOP.Value = StartAt.AddMinutes(1)
                    ClickOn(Forms.frmLOGGING, "btnSTART")
                End Sub)
            LogFile = MyLogging.LogFileName.Replace("\", "/")
            ' Right after the click, the start is armed but logging has not begun.
            Assert.True(MyLogging.LoggingStartTriggered)
            Assert.False(MyLogging.LoggingStarted)
            ' This truncates StartAt to its minute. From 12:00:20, StartAt is 12:01:25 and the
            ' start minute is 12:01:00, which is 60 - 20 = 40 s away. The loop at the top keeps
            ' this gap above 10 s.
            Dim StartMinute As Date = StartAt.Date.AddHours(StartAt.Hour).AddMinutes(StartAt.Minute)
            ' Three seconds past the start minute, logging must be on.
            Threading.Thread.Sleep(StartMinute.AddSeconds(3) - Date.Now)
            Assert.True(MyLogging.LoggingStarted)
            Assert.Equal("LOGGING", [Get](Function() Forms.frmMAIN.txtLOGGING_INFO.Text))
            ' The stop picker is one minute after the start, so three seconds past the following
            ' minute logging must be off.
            Threading.Thread.Sleep(StartMinute.AddSeconds(63) - Date.Now)
            Assert.False(MyLogging.LoggingStarted)
            Assert.Equal("NOT LOGGING", [Get](Function() Forms.frmMAIN.txtLOGGING_INFO.Text))
            ' The rows are the lines after the header that begins with Date and a tab. The range
            ' 11 to 13 allows one row of slack either side of 12 for the minute of logging.
            Dim Rows = IO.File.ReadAllLines(LogFile).SkipWhile(Function(l) Not l.StartsWith("Date" & vbTab)).Skip(1)
            Assert.InRange(Rows.Count(), 11, 13)
        Finally
            Run(Sub()
                    Forms.frmMAIN.tmrmodBUSSERIAL.Stop()
                    Forms.frmLOGGING.StopLogging()
                End Sub)
            ' LogFile stays Nothing when the test fails before the name is read.
            If LogFile IsNot Nothing Then IO.File.Delete(LogFile)
        End Try
    End Sub

End Class
