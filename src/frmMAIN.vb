Imports System.Math

Public Class frmMAIN

    Private ChartingCounter As Integer = 0
    Dim Tspan As New TimeSpan
    Dim PreviousTime As New DateTime
    Dim NextTime As New DateTime

    'This variable to slow down the speed at which the modBUS serial event gets triggered
    Public modBUSSERIALCounter As Integer = 0
    Dim SERIALmodBUSErrors As Byte = 0

    Private Enum OUTPUTCHANNEL
        OUTPUT1 = 1
        OUTPUT2 = 2
        BOTH = 3
    End Enum

    Private Enum LED
        COMMS = 1
        ALARM1 = 2
        ALARM2 = 3
        ERRORS = 4
    End Enum

    ''' <summary>
    ''' Only the COMMS LED has images. The other LED values change nothing.
    ''' </summary>
    Private Sub LEDState(WhichLed As LED, OnOff As Boolean)
        If WhichLed = LED.COMMS Then
            If Not OnOff Then
                LED_COMMS.Image = My.Resources.OFF_2
            Else
                LED_COMMS.Image = My.Resources.BLUE_ON2
            End If
        End If
        If WhichLed = LED.ALARM1 Then
            If Not OnOff Then
            Else
            End If

        End If
        If WhichLed = LED.ALARM2 Then
            If Not OnOff Then
            Else
            End If
        End If
        If WhichLed = LED.ERRORS Then
            If Not OnOff Then
            Else
            End If
        End If

    End Sub

    Private Flasher As Boolean = False

    Private ChartCursor As Cursor = Cursors.Default
    Private PreviousSecond As Integer = 0
    Public ShortMonths() = {"Jan", "Feb", "Mar", "Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec"}

    Private modBUSResult As Boolean = False

    Public NumberOfReadings As Long = 0
    Public ForcedUpdate As Boolean = True
    Public BusyGettingData As Boolean

    ''' <summary>
    ''' Rows start at 1 to skip the header row. Columns 1, 3 and 4 are the value, volts and percent
    ''' cells.
    ''' </summary>
    Private Sub BlankMainScreenValues()
        Dim DEFAULT_TEXT As String = "-.-"
        Dim DecimalSeparator As String = My.Application.Culture.NumberFormat.NumberDecimalSeparator

        Dim Col As Control
        Dim Col1 As Control
        Dim Col2 As Control
        For Row = 1 To TableValues.RowCount

            Col = TableValues.GetControlFromPosition(1, Row)
            Col1 = TableValues.GetControlFromPosition(3, Row)
            Col2 = TableValues.GetControlFromPosition(4, Row)

            ' Uses the culture's decimal separator so the placeholder matches the formatted
            ' numbers that replace it.
            If Not (Col Is Nothing) Then Col.Text = "--" & DecimalSeparator & "--" ' Set the value of the "VALUE" cell.
            If Not (Col1 Is Nothing) Then Col1.Text = "--" & DecimalSeparator & "--" ' Set the value of the "O/P V" cell.
            If Not (Col2 Is Nothing) Then Col2.Text = "--" & DecimalSeparator & "--" ' Set the value of the "O/P V%" cell.

        Next

        lblOP1.Visible = False
        lblOP1Volts.Visible = False
        lblOP1VPcnt.Visible = False
        lblOP2.Visible = False
        lblOP2Volts.Visible = False
        lblOP2VPcnt.Visible = False

        lblERRORS.Text = "WAITING..."
        lblERRORS.ForeColor = Color.Gray
        lblERRLINK.Visible = False

    End Sub


    Public Sub InitMainScreen()

        NumberOfReadings = 0
        BlankMainScreenValues()

        tmrLEDS.Enabled = True

        InitChart()

        tmrmodBUSSERIAL.Start()

    End Sub

    ''' <summary>
    ''' The X axis is in days, so 1/24/6 is 10 minutes: 1/24 is one hour, divided by 6.
    ''' </summary>
    Public Sub InitChart()
        ' Existing chart data is cleared only when FirstLoad is set. A later re-init keeps the
        ' plotted history.
        If FirstLoad Then
            Chart.ClearData()
        End If
        Chart.ResetElapsedStartTime()
        Chart.XAxisMax = 1 / 24 / 6 '10 minutes
        Chart.XAxisMin = 0
        Chart.EnableDataDrawMinMax = True
        Chart.AddIndexTimeNow()
        Chart.RepaintAll()
        ChartCursor = Cursors.Default
        Chart.ToolBarMode = iStripChartXControl.TxiStripChartMode.icMouseModePlot
        MakeWhiteForeColor(btnPLOT)
    End Sub

    ''' <summary>
    ''' Any close not started by Application.Exit is cancelled and routed through ExitApp. The
    ''' ApplicationExitCall check lets the real exit through instead of cancelling it again.
    ''' </summary>
    Private Sub frmMAIN_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason <> CloseReason.ApplicationExitCall Then
            e.Cancel = True
            ExitApp()
        End If
    End Sub
    ''' <summary>
    ''' Scales each output's value into its configured low..high span. For example, RH 50 with a
    ''' span of 10..90 gives (50-10)/80 = 0.5, which is 50 %, or 0.5 V on the 0–1 V range.
    ''' </summary>
    Private Sub ShowVoltsAndPcnt()
        Dim Op1Volts As Single
        Dim Op1VoltsPcnt As Single
        Dim Op2Volts As Single
        Dim Op2VoltsPcnt As Single
        Dim OP1Value As Single
        Dim OP2Value As Single
        Dim VoltsRange As Single
        Dim VoltsMin As Single
        With MyHS3
            ' An output type with no case leaves VoltsRange at 0, so both volt readings show 0.
            Select Case .MyParameters.OutputType
                Case classHS3.OutputType.RANGE0_TO_10V
                    VoltsMin = 0
                    VoltsRange = 10
                Case classHS3.OutputType.RANGE0_TO_1V
                    VoltsMin = 0
                    VoltsRange = 1
                Case classHS3.OutputType.RANGE0_TO_2p5V
                    VoltsMin = 0
                    VoltsRange = 2.5
                Case classHS3.OutputType.RANGE0_TO_5V
                    VoltsMin = 0
                    VoltsRange = 5
            End Select
            Select Case .MyParameters.Output1

                Case classHS3.OutPut.RH
                    OP1Value = CType(.MyParameters.RH, Single)
                Case classHS3.OutPut.TEMP
                    OP1Value = CType(.MyParameters.Temperature, Single)
                Case classHS3.OutPut.DP
                    OP1Value = CType(.MyParameters.DewPoint, Single)
                Case classHS3.OutPut.FP
                    OP1Value = CType(.MyParameters.FrostPoint, Single)
                Case classHS3.OutPut.WATERACT
                    OP1Value = CType(.MyParameters.WaterActivity, Single)
                Case classHS3.OutPut.ABSHUM
                    OP1Value = CType(.MyParameters.AbsoluteHumidity, Single)
                Case classHS3.OutPut.WETBULB
                    OP1Value = CType(.MyParameters.WetBulb, Single)
                Case classHS3.OutPut.ENTHALPY
                    OP1Value = CType(.MyParameters.Enthalpy, Single)
                Case classHS3.OutPut.WVP_WATER
                    OP1Value = CType(.MyParameters.FLOAT_WaterVapourPressureOverWater, Single)
                Case classHS3.OutPut.WVP_ICE
                    OP1Value = CType(.MyParameters.FLOAT_WaterVapourPressureOverIce, Single)
            End Select
            OP1Value = OP1Value - CType(.MyParameters.Output1LowRange, Single)
            OP1Value = OP1Value / (CType(.MyParameters.Output1HighRange, Single) - CType(.MyParameters.Output1LowRange, Single))
            Op1VoltsPcnt = OP1Value * 100 'percent
            OP1Value = OP1Value * VoltsRange 'volts

            Select Case .MyParameters.Output2

                Case classHS3.OutPut.RH
                    OP2Value = CType(.MyParameters.RH, Single)
                Case classHS3.OutPut.TEMP
                    OP2Value = CType(.MyParameters.Temperature, Single)
                Case classHS3.OutPut.DP
                    OP2Value = CType(.MyParameters.DewPoint, Single)
                Case classHS3.OutPut.FP
                    OP2Value = CType(.MyParameters.FrostPoint, Single)
                Case classHS3.OutPut.WATERACT
                    OP2Value = CType(.MyParameters.WaterActivity, Single)
                Case classHS3.OutPut.ABSHUM
                    OP2Value = CType(.MyParameters.AbsoluteHumidity, Single)
                Case classHS3.OutPut.WETBULB
                    OP2Value = CType(.MyParameters.WetBulb, Single)
                Case classHS3.OutPut.ENTHALPY
                    OP2Value = CType(.MyParameters.Enthalpy, Single)
                Case classHS3.OutPut.WVP_WATER
                    OP2Value = CType(.MyParameters.FLOAT_WaterVapourPressureOverWater, Single)
                Case classHS3.OutPut.WVP_ICE
                    OP2Value = CType(.MyParameters.FLOAT_WaterVapourPressureOverIce, Single)
            End Select
            OP2Value = OP2Value - CType(.MyParameters.Output2LowRange, Single)
            OP2Value = OP2Value / (CType(.MyParameters.Output2HighRange, Single) - CType(.MyParameters.Output2LowRange, Single))
            Op2VoltsPcnt = OP2Value * 100 'percent
            OP2Value = OP2Value * VoltsRange 'volts
            ' The percentages are clamped to 0..100 and the volts to VoltsMin..VoltsRange, as the
            ' output cannot drive beyond its range.
            If Op1VoltsPcnt < 0 Then Op1VoltsPcnt = 0
            If Op1VoltsPcnt > 100 Then Op1VoltsPcnt = 100
            If Op2VoltsPcnt < 0 Then Op2VoltsPcnt = 0
            If Op2VoltsPcnt > 100 Then Op2VoltsPcnt = 100
            If OP1Value > VoltsRange Then OP1Value = VoltsRange
            If OP1Value < VoltsMin Then OP1Value = VoltsMin
            If OP2Value > VoltsRange Then OP2Value = VoltsRange
            If OP2Value < VoltsMin Then OP2Value = VoltsMin

            ' When both outputs drive the same quantity, the two readings share the output 1
            ' labels as "op1 / op2".
            If OP1RowPos = OP2RowPos Then
                lblOP1Volts.Text = FormatNumber(OP1Value, 3, TriState.True, TriState.False, TriState.False) & " / " & FormatNumber(OP2Value, 3, TriState.True, TriState.False, TriState.False)
                lblOP1VPcnt.Text = FormatNumber(Op1VoltsPcnt, 2, TriState.True, TriState.False, TriState.False) & " / " & FormatNumber(Op2VoltsPcnt, 2, TriState.True, TriState.False, TriState.False)
            Else
                lblOP1Volts.Text = FormatNumber(OP1Value, 3, TriState.True, TriState.False, TriState.False)
                lblOP1VPcnt.Text = FormatNumber(Op1VoltsPcnt, 2, TriState.True, TriState.False, TriState.False)
                lblOP2Volts.Text = FormatNumber(OP2Value, 3, TriState.True, TriState.False, TriState.False)
                lblOP2VPcnt.Text = FormatNumber(Op2VoltsPcnt, 2, TriState.True, TriState.False, TriState.False)
            End If
        End With
    End Sub

    ''' <summary>
    ''' These row positions persist between calls. An output value with no case keeps the row from
    ''' the previous call.
    ''' </summary>
    Private OP1RowPos, OP2RowPos As Integer
    ''' <summary>
    ''' Maps each output to its table row. Rows 1–10 follow the designer order from RH to ice vapour
    ''' pressure, and row 0 is the header.
    ''' </summary>
    Private Sub OutputLabels(Output1 As classHS3.OutPut, Output2 As classHS3.OutPut)

        Select Case Output1
            Case classHS3.OutPut.RH
                OP1RowPos = 1
            Case classHS3.OutPut.TEMP
                OP1RowPos = 2
            Case classHS3.OutPut.DP
                OP1RowPos = 3
            Case classHS3.OutPut.FP
                OP1RowPos = 4
            Case classHS3.OutPut.WATERACT
                OP1RowPos = 5
            Case classHS3.OutPut.ABSHUM
                OP1RowPos = 6
            Case classHS3.OutPut.WETBULB
                OP1RowPos = 7
            Case classHS3.OutPut.ENTHALPY
                OP1RowPos = 8
            Case classHS3.OutPut.WVP_WATER
                OP1RowPos = 9
            Case classHS3.OutPut.WVP_ICE
                OP1RowPos = 10
        End Select

        Select Case Output2
            Case classHS3.OutPut.RH
                OP2RowPos = 1
            Case classHS3.OutPut.TEMP
                OP2RowPos = 2
            Case classHS3.OutPut.DP
                OP2RowPos = 3
            Case classHS3.OutPut.FP
                OP2RowPos = 4
            Case classHS3.OutPut.WATERACT
                OP2RowPos = 5
            Case classHS3.OutPut.ABSHUM
                OP2RowPos = 6
            Case classHS3.OutPut.WETBULB
                OP2RowPos = 7
            Case classHS3.OutPut.ENTHALPY
                OP2RowPos = 8
            Case classHS3.OutPut.WVP_WATER
                OP2RowPos = 9
            Case classHS3.OutPut.WVP_ICE
                OP2RowPos = 10
        End Select

        ' This exit is taken only while a row is still 0, that is, before any valid output has
        ' been seen.
        If OP1RowPos = 0 Or OP2RowPos = 0 Then
            Exit Sub
        End If

        If OP1RowPos = OP2RowPos Then
            lblOP2Volts.Visible = False
            lblOP2VPcnt.Visible = False
            lblOP2.Visible = False
        End If
        TableValues.SetRow(lblOP1, OP1RowPos)
        TableValues.SetRow(lblOP1Volts, OP1RowPos)
        TableValues.SetRow(lblOP1VPcnt, OP1RowPos)
        If OP1RowPos <> OP2RowPos Then
            TableValues.SetRow(lblOP2, OP2RowPos)
            TableValues.SetRow(lblOP2Volts, OP2RowPos)
            TableValues.SetRow(lblOP2VPcnt, OP2RowPos)
        End If

        Dim col As Integer
        Dim row As Integer
        Dim Ctrl As Control

        For col = 0 To TableValues.ColumnCount
            For row = 1 To TableValues.RowCount
                If row <> OP1RowPos And row <> OP2RowPos Then
                    Ctrl = TableValues.GetControlFromPosition(col, row)
                    If Not (Ctrl) Is Nothing Then
                        If Ctrl.ForeColor <> Color.Gray Then Ctrl.ForeColor = Color.Gray
                    End If
                End If
            Next
        Next

        ' Output 2 is painted after output 1. When both share a row, that row ends up green.
        For col = 0 To TableValues.ColumnCount
            Ctrl = TableValues.GetControlFromPosition(col, OP1RowPos)
            If Not (Ctrl) Is Nothing Then
                If Ctrl.ForeColor <> Color.Blue Then Ctrl.ForeColor = Color.Blue
            End If
            Ctrl = TableValues.GetControlFromPosition(col, OP2RowPos)
            If Not (Ctrl) Is Nothing Then
                If Ctrl.ForeColor <> Color.Green Then Ctrl.ForeColor = Color.Green
            End If
        Next
        lblOP1.Visible = True
        lblOP1Volts.Visible = True
        lblOP1VPcnt.Visible = True
        If OP1RowPos <> OP2RowPos Then
            lblOP2.Visible = True
            lblOP2Volts.Visible = True
            lblOP2VPcnt.Visible = True
            ' The label text tells the user whether the row carries one output or both.
            SetText("< Output 1", lblOP1, Nothing)
        Else
            SetText("< Op1 && 2", lblOP1, Nothing)
        End If
    End Sub
    Private Sub frmMAIN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = "HS3 Probe Application Software - Galvedor Instruments Ltd."

        If SIMULATE Then
        Else
        End If

        InitMainScreen()

    End Sub


    ''' <summary>
    ''' Builds a name such as HS3_dd-MM-yy HH.mm.ss.log. Dots separate the time because colons are
    ''' not allowed in Windows file names.
    ''' </summary>
    Public Function GetLogFile(Optional LogPath As String = Nothing) As String
        Dim LOGFILE_TIME As String
        Dim TD As New Date
        TD = Today

        ' A caller's LogPath is joined directly to the name, so it must end with a path separator,
        ' like the default.
        If LogPath Is Nothing Then LogPath = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\"
        LOGFILE_TIME = Format(Date.Now.Hour, "00") & "." & Format(Date.Now.Minute, "00") & "." & Format(Date.Now.Second, "00")
        GetLogFile = Format(Now.Date, "dd-MM-yy") & " " & LOGFILE_TIME & ".log"
        GetLogFile = LogPath & "HS3_" & GetLogFile

    End Function

    Private Sub tmrLEDS_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrLEDS.Tick
        Flasher = Not Flasher

    End Sub

    ''' <summary>
    ''' Counts processed readings and makes sure the seconds timer is running after each good poll.
    ''' </summary>
    Private Sub DoWholeProcess()
        NumberOfReadings += 1
        If Not tmrSECOND.Enabled Then NextTime = Nothing : tmrSECOND.Enabled = True
    End Sub
    Public Sub ProcessAnalogOutputs(Registers() As Integer, Optional ByVal JustType As Boolean = False)

    End Sub

    Private Sub UpdateMonitorWindow()
        Dim Value As String = ""
        Dim Spaces As String

        Spaces = vbCrLf & vbCrLf
    End Sub

    Private Sub UpdateParamsWindow()
        If ParamFormLoaded Then
        End If
    End Sub

    Private Sub UpdateCalWindow()
        If CalFormLoaded Then
        End If
    End Sub
    ''' <summary>
    ''' Channels 0–9 follow the same order as the table rows. Any conversion or chart failure drops
    ''' this whole sample.
    ''' </summary>
    Private Sub UpdateChart()
        Try
            With Chart
                .BeginUpdate()

                .SetChannelData(0, -1, CType(MyHS3.MyParameters.RH, Double))
                .SetChannelData(1, -1, CType(MyHS3.MyParameters.Temperature, Double))
                .SetChannelData(2, -1, CType(MyHS3.MyParameters.DewPoint, Double))
                .SetChannelData(3, -1, CType(MyHS3.MyParameters.FrostPoint, Double))
                .SetChannelData(4, -1, CType(MyHS3.MyParameters.WaterActivity, Double))
                .SetChannelData(5, -1, CType(MyHS3.MyParameters.AbsoluteHumidity, Double))
                .SetChannelData(6, -1, CType(MyHS3.MyParameters.WetBulb, Double))
                .SetChannelData(7, -1, CType(MyHS3.MyParameters.Enthalpy, Double))
                .SetChannelData(8, -1, CType(MyHS3.MyParameters.FLOAT_WaterVapourPressureOverWater, Double))
                .SetChannelData(9, -1, CType(MyHS3.MyParameters.FLOAT_WaterVapourPressureOverIce, Double))

                .AddIndexTimeNow()

                .EndUpdate()
            End With
        Catch ex As Exception
            Exit Sub
        End Try


    End Sub

    ''' <summary>
    ''' Splits a 16-bit register. For example, &amp;H1234 gives high &amp;H12 (18) and low &amp;H34
    ''' (52). Any other selector gives 0, and the match is case-sensitive.
    ''' </summary>
    Private Function RegC(ByVal Val As Integer, ByVal WhichByte As String) As Object
        If WhichByte = "high" Then
            RegC = (Val And &HFF00) \ 256
        ElseIf WhichByte = "low" Then
            RegC = Val And &HFF
        Else
            RegC = 0
        End If

    End Function


    ''' <summary>
    ''' Register values are offset by 20000 so negatives fit. For example, 22350 gives 23.5 and
    ''' 19500 gives -5.0.
    ''' </summary>
    Private Function RegG(ByVal RegVal As Integer) As Single

        'Purpose - to convert the G Fn.

        RegG = (RegVal - 20000) / 100

    End Function


    ''' <summary>
    ''' Same offset with one decimal place. For example, 20235 gives 23.5 and 19500 gives -50.0.
    ''' </summary>
    Private Function RegF(ByVal RegVal As Integer) As Single

        'Purpose - to convert the F Fn.
        '
        Dim tmp As Single

        tmp = RegVal
        tmp -= 20000
        tmp /= 10
        RegF = tmp

    End Function

    ''' <summary>
    ''' Inserts the decimal point two digits from the right. For example, 5 gives "0.05", 42 gives
    ''' "0.42", 123 gives "1.23" and 1234 gives "12.34". Values of 10000 or more return "".
    ''' </summary>
    Public Function GetFirmwareVersion(RegVal As UShort) As String
        GetFirmwareVersion = ""
        If RegVal < 10 Then GetFirmwareVersion = "0.0" & RegVal : Exit Function
        If RegVal > 9 And RegVal < 100 Then GetFirmwareVersion = "0." & RegVal : Exit Function
        If RegVal > 99 And RegVal < 1000 Then GetFirmwareVersion = RegVal.ToString.Insert(1, ".") : Exit Function
        If RegVal > 999 And RegVal < 10000 Then GetFirmwareVersion = RegVal.ToString.Insert(2, ".") : Exit Function
    End Function

    Public Function GetLastCalDate(RegDate_Month As Integer, RegDate_Year As Integer) As String
        On Error GoTo ErrHandler
        Dim Year As Integer
        If (RegDate_Year And 256) <> 0 Then 'negative year
        Else 'positive year
        End If
        ' The day is in the high byte and the month in the low byte. A month of 0 or above 12
        ' fails the ShortMonths lookup and drops to "None".
        Dim Day As Integer = CType(((RegDate_Month / 256)) And &HFF, Integer)
        Dim Month As Integer = RegDate_Month And &HFF
        Year = RegDate_Year And &HFF
        GetLastCalDate = CStr(Day) & "-" & ShortMonths(Month - 1) & "-" & CStr(Year)
        Exit Function
ErrHandler:
        GetLastCalDate = "None"
    End Function

    ''' <summary>
    ''' Hours are in the high byte and minutes in the low byte of RegVal. Seconds are in the high
    ''' byte of SecReg.
    ''' </summary>
    Private Function GetInstrumentTime(RegVal As Integer, SecReg As Integer) As String

        Dim Hours As Integer = CType(((RegVal / 256)) And &HFF, Integer)
        Dim Minutes As Integer = RegVal And &HFF
        Dim Seconds As Integer = CType(((SecReg / 256)) And &HFF, Integer)

        GetInstrumentTime = Format(Hours, "00") & ":" & Format(Minutes, "00") & ":" & Format(Seconds, "00")

    End Function

    Private Function GetInstrumentDate(DayRegVal As Integer, MonthYrReg As Integer) As String

        Dim Day As Integer = DayRegVal And &HFF
        Dim Month As Integer = CType(((MonthYrReg / 256)) And &HFF, Integer)
        Dim Year As Integer = MonthYrReg And &HFF
        Dim tmpDate As Date
        Try
            ' The string is built day first and parsed as such, whatever the culture. A value that
            ' does not parse returns "error".
            tmpDate = Date.ParseExact(Day & "/" & Month & "/" & Year, "d/M/y", Globalization.CultureInfo.InvariantCulture)
            Return Format(tmpDate, "Long date")
        Catch ex As Exception
            Return "error"
        End Try
    End Function

    Private Sub ProcessModBUSConfigBlock(ByVal Register() As Integer)
        GetSystemConfiguration(Register(1))
    End Sub

    Private Sub GetRTC(Registers As Integer())
    End Sub

    Private Sub GetWarnings(Registers() As Integer)
        Dim Val As UShort
        Dim Line As String
        Dim Spaces As String
        Val = CType(Registers(230), UShort)
        Spaces = vbCrLf & vbCrLf

        Line = ""

    End Sub

    ''' <summary>
    ''' Status register 32 bit layout: bits 0–1 are output 1 under/over, bits 2–3 are output 2, bits
    ''' 4–5 are temperature element open/short, bits 6–7 are sensor tile open/short, bit 8 is sensor
    ''' comms, bit 9 is input volts, bit 10 is logic volts, and bit 15 is diagnostics mode.
    ''' </summary>
    Private Sub GetStatus(Registers() As Integer)

        Dim Status As Integer = Registers(32)
        '0 = LowByte, 1 = HighByte

        If (Status And &H1) = &H1 Then
            MyHS3.MyParameters.Status.Output1 = classHS3.OUTPUTSTATE.UNDER_RANGE
        ElseIf (Status And &H2) = &H2 Then
            MyHS3.MyParameters.Status.Output1 = classHS3.OUTPUTSTATE.OVER_RANGE
        ElseIf (Status And &H3) = 0 Then
            MyHS3.MyParameters.Status.Output1 = classHS3.OUTPUTSTATE.OK
        End If

        If (Status And &H4) = &H4 Then
            MyHS3.MyParameters.Status.Output2 = classHS3.OUTPUTSTATE.UNDER_RANGE
        ElseIf (Status And &H8) = &H8 Then
            MyHS3.MyParameters.Status.Output2 = classHS3.OUTPUTSTATE.OVER_RANGE
        ElseIf (Status And &HC) = 0 Then
            MyHS3.MyParameters.Status.Output2 = classHS3.OUTPUTSTATE.OK
        End If

        If (Status And &H10) = &H10 Then
            MyHS3.MyParameters.Status.TemperatureElement = classHS3.SENSING_ERROR.OPEN_CIRCUIT
        ElseIf (Status And &H20) = &H20 Then
            MyHS3.MyParameters.Status.TemperatureElement = classHS3.SENSING_ERROR.SHORT_CIRCUIT
        ElseIf (Status And &H30) = 0 Then
            MyHS3.MyParameters.Status.TemperatureElement = classHS3.SENSING_ERROR.OK
        End If

        If (Status And &H40) = &H40 Then
            MyHS3.MyParameters.Status.SensorTile = classHS3.SENSING_ERROR.OPEN_CIRCUIT
        ElseIf (Status And &H80) = &H80 Then
            MyHS3.MyParameters.Status.SensorTile = classHS3.SENSING_ERROR.SHORT_CIRCUIT
        ElseIf (Status And &HC0) = 0 Then
            MyHS3.MyParameters.Status.SensorTile = classHS3.SENSING_ERROR.OK
        End If

        If (Status And &H100) = &H100 Then
            MyHS3.MyParameters.Status.PcapCommsError = True
        Else
            MyHS3.MyParameters.Status.PcapCommsError = False
        End If

        If (Status And &H200) = &H200 Then
            MyHS3.MyParameters.Status.InputVoltsTooLow = True
        Else
            MyHS3.MyParameters.Status.InputVoltsTooLow = False
        End If

        If (Status And &H400) = &H400 Then
            MyHS3.MyParameters.Status.LogicVoltsTooLow = True
        Else
            MyHS3.MyParameters.Status.LogicVoltsTooLow = False
        End If

        If (Status And &H8000) = &H8000 Then
            MyHS3.MyParameters.Status.SystemMode = classHS3.Mode.DIAGNOSTICS
        Else
            MyHS3.MyParameters.Status.SystemMode = classHS3.Mode.NORMAL
        End If

    End Sub

    ''' <summary>
    ''' Register map of the main block. The signed and unsigned helpers apply the scale named by
    ''' DivBy, for example DIV_10 turns 235 into 23.5.
    ''' </summary>
    Private Sub ProcessModBUSMainBlock(ByVal Registers() As Integer)

        With MyHS3
            .MyParameters.Temperature = GetSignedValue(Registers(1), DivBy.DIV_10)
            .MyParameters.RH = GetUnSignedValue(Registers(2), DivBy.DIV_10)
            .MyParameters.DewPoint = GetSignedValue(Registers(3), DivBy.DIV_10)
            .MyParameters.FrostPoint = GetSignedValue(Registers(4), DivBy.DIV_10)
            .MyParameters.WaterActivity = GetSignedValue(Registers(5), DivBy.DIV_1000)
            .MyParameters.AbsoluteHumidity = GetUnSignedValue(Registers(6), DivBy.DIV_10)
            .MyParameters.WetBulb = GetSignedValue(Registers(7), DivBy.DIV_10)
            .MyParameters.Enthalpy = GetSignedValue(Registers(8), DivBy.DIV_10)
            .MyParameters.INT_WaterVapourPressureOverWater = CStr(Registers(9))
            .MyParameters.INT_WaterVapourPressureOverIce = CStr(Registers(10))
            .MyParameters.FLOAT_WaterVapourPressureOverWater = ConvertRegsToSingle(Registers(11), Registers(12))
            .MyParameters.FLOAT_WaterVapourPressureOverIce = ConvertRegsToSingle(Registers(13), Registers(14))
            ' The output selections must be stored before the ranges, because GetHiLoValues
            ' decodes each range according to its output.
            .MyParameters.OutputType = CType(Registers(64), classHS3.OutputType)
            .MyParameters.Output1 = CType(Registers(65), classHS3.OutPut)
            .MyParameters.Output2 = CType(Registers(66), classHS3.OutPut)
            .MyParameters.Output1LowRange = GetHiLoValues(.MyParameters.Output1, Registers(67))
            .MyParameters.Output1HighRange = GetHiLoValues(.MyParameters.Output1, Registers(68))
            .MyParameters.Output2LowRange = GetHiLoValues(.MyParameters.Output2, Registers(69))
            .MyParameters.Output2HighRange = GetHiLoValues(.MyParameters.Output2, Registers(70))

            ' Register 33 holds the temperature unit: 1 is °C and 2 is °F. Any other value marks
            ' the unit unknown.
            If Registers(33) = classHS3.TUnit.DEGC Then
                .MyParameters.TemperatureUnit = classHS3.TUnit.DEGC
            ElseIf Registers(33) = classHS3.TUnit.DEGF Then
                .MyParameters.TemperatureUnit = classHS3.TUnit.DEGF
            Else
                .MyParameters.TemperatureUnit = classHS3.TUnit.UNKNOWN
            End If

            GetStatus(Registers)

        End With

        ' The comms LED lights on each processed reply. tmrRX_LED (200 ms) turns it off, so a
        ' steady poll shows as a blink.
        LEDState(LED.COMMS, True)
        tmrRX_LED.Start()

    End Sub

    Private Sub UpdateWindows()
        Dim AllErrors As String
        With MyHS3
            If .MyParameters.IsFitted Then

                SetText(FormatValue(.MyParameters.RH, 1, 5), lblRH, Nothing)
                SetText(FormatValue(.MyParameters.Temperature, 1, 5), lblTEMP, Nothing)
                SetText(FormatValue(.MyParameters.DewPoint, 1, 5), lblDP, Nothing)
                SetText(FormatValue(.MyParameters.FrostPoint, 1, 5), lblFP, Nothing)
                SetText(FormatValue(.MyParameters.WaterActivity, 3, 5), lblWATERACT, Nothing)
                SetText(FormatValue(.MyParameters.AbsoluteHumidity, 1, 5), lblABSHUM, Nothing)
                SetText(FormatValue(.MyParameters.WetBulb, 1, 5), lblWETBULB, Nothing)
                SetText(FormatValue(.MyParameters.Enthalpy, 1, 5), lblENTH, Nothing)
                SetText(FormatValue(.MyParameters.FLOAT_WaterVapourPressureOverWater, 1, 5), lblWVP, Nothing)
                SetText(FormatValue(.MyParameters.FLOAT_WaterVapourPressureOverIce, 1, 5), lblWVPICE, Nothing)
                OutputLabels(.MyParameters.Output1, .MyParameters.Output2)
                ShowVoltsAndPcnt()

                ' The enthalpy caption changes only for a known unit. An unknown unit leaves the
                ' previous caption in place.
                If .MyParameters.TemperatureUnit = classHS3.TUnit.DEGC Then
                    .MyParameters.strTempUnit = "°C"
                    SetText("Enthalpy (kJ/kg)", lblENTHALPY_, Color.Gray)
                ElseIf .MyParameters.TemperatureUnit = classHS3.TUnit.DEGF Then
                    .MyParameters.strTempUnit = "°F"
                    SetText("Enthalpy (BTU/lb)", lblENTHALPY_, Color.Gray)
                Else
                    .MyParameters.strTempUnit = "?"
                End If
                SetText("Temperature (" & .MyParameters.strTempUnit & ")", lblTEMPLABEL, Nothing)
                SetText("Dew point (" & .MyParameters.strTempUnit & ")", lblDPLABEL, Nothing)
                SetText("Frost point (" & .MyParameters.strTempUnit & ")", lblFPLABEL, Nothing)
                SetText("Wet bulb (" & .MyParameters.strTempUnit & ")", lblWETBULB_, Nothing)
            Else
                SetText("N/A", lblRH, Color.Gray)
                SetText("N/A", lblTEMP, Color.Gray)
                SetText("N/A", lblDP, Color.Gray)
                SetText("N/A", lblFP, Color.Gray)
                SetText("N/A", lblWATERACT, Color.Gray)
                SetText("N/A", lblABSHUM, Color.Gray)
                SetText("N/A", lblWETBULB, Color.Gray)
                SetText("N/A", lblENTH, Color.Gray)
                SetText("N/A", lblWVP, Color.Gray)
                SetText("N/A", lblWVPICE, Color.Gray)
            End If
        End With


        AllErrors = ""
        With MyHS3
            ' With no sensor fitted, the status flags are not listed. Only that one message is
            ' shown.
            If Not .MyParameters.IsFitted Then AllErrors = "No sensor fitted or sensor not detected by probe!" : GoTo SkipTheRest
            If .MyParameters.Status.InputVoltsTooLow Then AllErrors &= "Power supply voltage too low for the chosen output range" & vbCrLf
            If .MyParameters.Status.LogicVoltsTooLow Then AllErrors &= "Logic volts too low" & vbCrLf
            If .MyParameters.Status.PcapCommsError Then AllErrors &= "Sensor communications error" & vbCrLf
            If .MyParameters.Status.SensorTile = classHS3.SENSING_ERROR.OPEN_CIRCUIT Then AllErrors &= "Sensor tile open circuit" & vbCrLf
            If .MyParameters.Status.SensorTile = classHS3.SENSING_ERROR.OVER_RANGE Then AllErrors &= "Sensor tile over range" & vbCrLf
            If .MyParameters.Status.SensorTile = classHS3.SENSING_ERROR.SHORT_CIRCUIT Then AllErrors &= "Sensor tile short circuit" & vbCrLf
            If .MyParameters.Status.SensorTile = classHS3.SENSING_ERROR.UNDER_RANGE Then AllErrors &= "Sensor tile under range" & vbCrLf
            If .MyParameters.Status.SystemMode = classHS3.Mode.DIAGNOSTICS Then AllErrors &= "System in diagnostics mode" & vbCrLf
            If .MyParameters.Status.TemperatureElement = classHS3.SENSING_ERROR.OPEN_CIRCUIT Then AllErrors &= "Temperature element open circuit" & vbCrLf
            If .MyParameters.Status.TemperatureElement = classHS3.SENSING_ERROR.OVER_RANGE Then AllErrors &= "Temperature element over range" & vbCrLf
            If .MyParameters.Status.TemperatureElement = classHS3.SENSING_ERROR.SHORT_CIRCUIT Then AllErrors &= "Temperature element short circuit" & vbCrLf
            If .MyParameters.Status.TemperatureElement = classHS3.SENSING_ERROR.UNDER_RANGE Then AllErrors &= "Temperature element under range" & vbCrLf
        End With
SkipTheRest:
        If AllErrors <> "" Then
            SetText("ERRORS!", lblERRORS, Color.DarkOrange)
            lblERRLINK.Visible = True
        Else
            AllErrors = "OK - no errors detected"
            SetText("DATA VALID", lblERRORS, Color.DarkGreen)
            lblERRLINK.Visible = False
        End If
        ' The errors window always gets a message, the OK text included, so it never shows stale
        ' faults.
        frmERRORS.UpdateWithErrors(AllErrors)
    End Sub

    Private Function FormatReal(Value As Single, NumDps As Integer) As String


        FormatReal = FormatNumber(Value, NumDps, TriState.True, TriState.False, TriState.False)

    End Function

    Private Sub PictureBox1_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseClick
        Dim Xpos = e.X
        Dim Ypos = e.Y

        ' Hot area on the header image. The MouseMove handler uses the same rectangle, so the two
        ' must change together.
        If Xpos > 747 And Xpos < 890 And Ypos > 27 And Ypos < 60 Then
            System.Diagnostics.Process.Start("http://www.galvedor.com")
        End If

    End Sub

    Private Sub PictureBox1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        Dim Xpos = e.X
        Dim Ypos = e.Y

        If Xpos > 747 And Xpos < 890 And Ypos > 27 And Ypos < 60 Then
            If Me.Cursor <> Cursors.Hand Then Me.Cursor = Cursors.Hand
        Else
            If Me.Cursor <> Cursors.Default Then Me.Cursor = Cursors.Default
        End If

    End Sub

    ''' <summary>
    ''' Greys every chart mode button and whitens the chosen one, so exactly one mode appears
    ''' selected.
    ''' </summary>
    Private Sub MakeWhiteForeColor(WhichButton As Button)

        btnPLOT.ForeColor = Color.DarkGray
        btnSCROLLX.ForeColor = Color.DarkGray
        btnSCROLLY.ForeColor = Color.DarkGray
        btnSIZEX.ForeColor = Color.DarkGray
        btnSIZEY.ForeColor = Color.DarkGray
        btnZOOM.ForeColor = Color.DarkGray

        WhichButton.ForeColor = Color.White

        WhichButton.Focus()

    End Sub

    Private Sub btnPLOT_Click(sender As Object, e As EventArgs) Handles btnPLOT.Click
        Chart.ToolBarMode = iStripChartXControl.TxiStripChartMode.icMouseModePlot
        MakeWhiteForeColor(btnPLOT)
        ChartCursor = Cursors.Default
    End Sub
    Private Sub btnSCROLLX_Click(sender As Object, e As EventArgs) Handles btnSCROLLX.Click
        Chart.ToolBarMode = iStripChartXControl.TxiStripChartMode.icMouseModeXScroll
        MakeWhiteForeColor(btnSCROLLX)
        ChartCursor = Cursors.SizeWE
    End Sub

    ''' <summary>
    ''' Polling stops first, with a 1 s pause only if it was running. Logging stops and the seconds
    ''' timer halts before the form hides and the connection console opens.
    ''' </summary>
    Public Sub ConnectMe(ShowAreYouSure As Boolean)
        Dim Reply As MsgBoxResult
        If ShowAreYouSure Then
            Reply = MsgBox("Are you sure you want to launch the connection console?" & ChrW(13) & ChrW(13) & "Click OK to launch the connection console.", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "Connection console")
        Else
            Reply = MsgBoxResult.Ok
        End If
        If Reply = MsgBoxResult.Ok Then
            frmLOGGING.Hide()
            frmCONNECT.Hide()
            frmCHARTOPTIONS.Hide()

            If tmrmodBUSSERIAL.Enabled Then
                tmrmodBUSSERIAL.Stop()
                DelaymS(1000)
            End If
            btnLOGGING.Enabled = False
            frmLOGGING.StopLogging()

            tmrLEDS.Enabled = False
            tmrSECOND.Enabled = False
            Me.Hide()

            frmCONNECT.InitMe()
            frmCONNECT.Show()
        Else
            Exit Sub
        End If

    End Sub
    Private Sub btnCONNECT_Click(sender As System.Object, e As System.EventArgs)
        ConnectMe(True)
    End Sub
    Private Sub btnSCROLLY_Click(sender As Object, e As EventArgs) Handles btnSCROLLY.Click
        Chart.ToolBarMode = iStripChartXControl.TxiStripChartMode.icMouseModeYScroll
        MakeWhiteForeColor(btnSCROLLY)
        ChartCursor = Cursors.SizeNS
    End Sub
    Private Sub btnSIZEX_Click(sender As Object, e As EventArgs) Handles btnSIZEX.Click
        Chart.ToolBarMode = iStripChartXControl.TxiStripChartMode.icMouseModeXSize
        MakeWhiteForeColor(btnSIZEX)
        ChartCursor = Cursors.SizeWE
    End Sub
    Private Sub btnSIZEY_Click(sender As Object, e As EventArgs) Handles btnSIZEY.Click
        Chart.ToolBarMode = iStripChartXControl.TxiStripChartMode.icMouseModeYSize
        MakeWhiteForeColor(btnSIZEY)
        ChartCursor = Cursors.SizeNS
    End Sub
    Private Sub btnZOOM_Click(sender As Object, e As EventArgs) Handles btnZOOM.Click
        Chart.ToolBarMode = iStripChartXControl.TxiStripChartMode.icMouseModeBox
        MakeWhiteForeColor(btnZOOM)
        ChartCursor = Cursors.Cross
    End Sub
    Private Sub btnQUIT_Click(sender As Object, e As System.EventArgs) Handles btnQUIT.Click
        ExitApp()
    End Sub
    Private Sub Chart_MouseCaptureChanged(sender As Object, e As System.EventArgs) Handles Chart.MouseCaptureChanged
    End Sub
    Private Sub Chart_OnModeChange(sender As Object, e As System.EventArgs) Handles Chart.OnModeChange
    End Sub
    ''' <summary>
    ''' Button 2 is the right mouse button. ChartCursor is re-applied on each chart mouse event to
    ''' match the selected mode.
    ''' </summary>
    Private Sub Chart_OnMouseDown(sender As Object, e As AxiStripChartXControl.IiStripChartXEvents_OnMouseDownEvent) Handles Chart.OnMouseDown
        System.Windows.Forms.Cursor.Current = ChartCursor
        If e.button = 2 Then popupMenuCHART.Show(Chart, e.x, e.y)
    End Sub

    Private Sub Chart_OnMouseMove(sender As Object, e As AxiStripChartXControl.IiStripChartXEvents_OnMouseMoveEvent) Handles Chart.OnMouseMove
        System.Windows.Forms.Cursor.Current = ChartCursor
    End Sub

    Private Sub btnOPTIONS_Click(sender As System.Object, e As System.EventArgs) Handles btnOPTIONS.Click
        frmCHARTOPTIONS.Show()
        frmCHARTOPTIONS.BringToFront()
    End Sub
    ''' <summary>
    ''' Counts whole seconds, not ticks. NextTime moves forward exactly 1 s each time the clock
    ''' passes it. A restart after the timer was stopped schedules the next second from now.
    ''' </summary>
    Private Sub tmrSECOND_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSECOND.Tick
        Dim S, M, H As TimeSpan

        ' Ignores a tick that was already queued when the timer was stopped elsewhere.
        If Not tmrSECOND.Enabled Then Exit Sub
        ' Disabled while this runs and re-enabled at the end, so a slow log write cannot overlap
        ' the next tick.
        tmrSECOND.Enabled = False

        ' NextTime starts as DateTime.MinValue, which equals Nothing, and is reset to it on each
        ' restart. The first tick after that schedules the next second.
        If NextTime = Nothing Then NextTime = Now.AddSeconds(1)

        If Now() >= NextTime Then
            NextTime = NextTime.AddSeconds(1)
            ChartingCounter += 1
            ' ChartInterval is in seconds. For example, 5 adds a chart point every fifth second.
            If ChartingCounter >= frmCHARTOPTIONS.ChartInterval Then
                ChartingCounter = 0
                UpdateChart()
            End If

            If MyLogging.DelayedStart And Not MyLogging.LoggingStarted And MyLogging.LoggingStartTriggered Then
                ' Start fires only while the clock is inside the exact date, hour and minute set.
                ' If no tick lands in that minute, logging stays waiting.
                If MyLogging.DelayStartTime.Date = NextTime.Date And MyLogging.DelayStartTime.Hour = NextTime.Hour And MyLogging.DelayStartTime.Minute = NextTime.Minute Then
                    MyLogging.LoggingStarted = True

                    txtLOGGING_INFO.Text = "LOGGING"
                    txtLOGGING_INFO.ForeColor = Color.MediumSeaGreen

                    frmLOGGING.Label6.ForeColor = Color.MediumSeaGreen
                    frmLOGGING.Label6.Text = "LOGGING"

                    frmLOGGING.InitLogFile(MyLogging.LogFileName)

                    frmLOGGING.btnVIEWLOG.Enabled = True

                End If
            End If

            If MyLogging.LoggingStarted Then 'logging is active
                If MyLogging.DelayedStop Then ' stop if time is up

                    ' Stop fires from the stop minute to the end of that hour on the stop date.
                    ' For example, a stop at 14:30 matches any tick from 14:30:00 to 14:59:59.
                    If NextTime.Date = MyLogging.DelayStopTime.Date And NextTime.Hour = MyLogging.DelayStopTime.Hour And NextTime.Minute >= MyLogging.DelayStopTime.Minute Then
                        frmLOGGING.StopLogging() : frmLOGGING.btnVIEWLOG.Enabled = False
                        ' Returns without re-enabling this timer. Counting resumes only when a
                        ' successful poll restarts it.
                        Exit Sub
                    End If

                End If
            End If

            If MyLogging.LoggingStarted Then 'logging is active
                MyLogging.LoggingCounter += 1
                ' LoggingInterval is in seconds, counted the same way as the chart interval.
                If MyLogging.LoggingCounter >= MyLogging.LoggingInterval Then
                    MyLogging.LoggingCounter = 0

                    MyLogging.LogDate = CStr(NextTime.Date)
                    ' The fields are not zero-padded, so 09:05:03 is written as 9:5:3.
                    MyLogging.LogTime = CStr(NextTime.TimeOfDay.Hours) & ":" & CStr(NextTime.TimeOfDay.Minutes) & ":" & CStr(NextTime.TimeOfDay.Seconds)
                    AppendToLogFile("")
                End If
            End If

        End If


        tmrSECOND.Enabled = True

    End Sub

    Private Sub btnLOGGING_Click(sender As System.Object, e As System.EventArgs) Handles btnLOGGING.Click
        frmLOGGING.Show()
        frmLOGGING.PrepareLogWindow(MyLogging.LoggingStartTriggered)
        frmLOGGING.BringToFront()
    End Sub
    Private Sub tmrRX_LED_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrRX_LED.Tick
        tmrRX_LED.Enabled = False
        LEDState(LED.COMMS, False)
    End Sub
    Private Sub btnSETUP_Click(sender As System.Object, e As System.EventArgs)
        frmPARAMETERS.Show()
        frmPARAMETERS.BringToFront()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click


    End Sub

    Private Sub PictureBox1_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox1.MouseEnter

    End Sub

    Private Sub btnHELP_Click(sender As System.Object, e As System.EventArgs) Handles btnHELP.Click
        Help.ShowHelp(Me, HelpProvider1.HelpNamespace, HelpNavigator.TopicId, "130")

    End Sub

    Private Sub btnABOUT_Click(sender As System.Object, e As System.EventArgs) Handles btnABOUT.Click
        frmABOUT.Show()
        frmABOUT.BringToFront()
        Dim Details As String = ""
        ShowSensorAndProbeDetails(Details, True, False)
        frmABOUT.txtPROBEINFO.Text = Details
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        frmCHARTOPTIONS.Show()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Chart.XAxisMax = 1 / 24 / 6 '10 minutes
        Chart.XAxisMin = 0
        Chart.EnableDataDrawMinMax = True
        Chart.AddIndexTimeNow()
        Chart.RepaintAll()
        Chart.Refresh()
        Chart.ToolBarMode = iStripChartXControl.TxiStripChartMode.icMouseModePlot
        ChartCursor = Cursors.Default
        MakeWhiteForeColor(btnPLOT)
    End Sub
    Private Sub lblERRLINK_Click(sender As Object, e As EventArgs) Handles lblERRLINK.Click
        frmERRORS.Show()
        frmERRORS.BringToFront()
    End Sub

    Private Sub lblEXTSENVALUE_Click(sender As Object, e As EventArgs)

    End Sub
    Public Sub GetSystemConfiguration(RegVal As Integer)

    End Sub

    Private Sub lblERRLINK_MouseEnter(sender As Object, e As EventArgs) Handles lblERRLINK.MouseEnter
        ToolTip1.ToolTipTitle = "View warnings"
        ToolTip1.SetToolTip(lblERRLINK, "Click here to view system warnings")
    End Sub

    Private Sub btnLOGGING_MouseEnter(sender As Object, e As EventArgs) Handles btnLOGGING.MouseEnter
        ToolTip1.ToolTipTitle = "Logging"
        ToolTip1.SetToolTip(btnLOGGING, "Click to open the logging setup window")
    End Sub

    Private Sub picNOTSTABLE_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub picNOTSTABLE_MouseEnter(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Fixed readings with RH varying between 50 and 51. RH and absolute humidity are then
    ''' formatted to two decimals.
    ''' </summary>
    Private Sub SimulateValues()
        With MyHS3
            .MyParameters.RH = CStr(CDbl("50.00") + Rnd() * 1)
            .MyParameters.Temperature = "23.50"
            .MyParameters.DewPoint = "-9.57"
            .MyParameters.FrostPoint = "-8.51"
            .MyParameters.WaterActivity = "0.56"
            .MyParameters.AbsoluteHumidity = CStr(CDbl("1000.89") + Rnd() * 10)
            .MyParameters.WetBulb = "123.12"
            .MyParameters.Enthalpy = "12345.56"
            .MyParameters.FLOAT_WaterVapourPressureOverWater = "32768"
            .MyParameters.FLOAT_WaterVapourPressureOverIce = "31045"
            'No OffsetCorrection..
            'No G values

            .MyParameters.Status.InputVoltsTooLow = True
            .MyParameters.Status.LogicVoltsTooLow = False
            .MyParameters.Status.PcapCommsError = False
            .MyParameters.Status.SensorTile = classHS3.SENSING_ERROR.OK
            .MyParameters.Status.SystemMode = classHS3.Mode.NORMAL
            .MyParameters.Status.TemperatureElement = classHS3.SENSING_ERROR.OK
            .MyParameters.Output1 = classHS3.OutPut.RH
            .MyParameters.Output2 = classHS3.OutPut.ABSHUM
            .MyParameters.OutputType = classHS3.OutputType.RANGE0_TO_1V
            .MyParameters.Output1HighRange = "90.0"
            .MyParameters.Output1LowRange = "10.0"
            .MyParameters.Output2HighRange = "1000.0"
            .MyParameters.Output2LowRange = "100.0"

            .MyParameters.RH = Format(CType(.MyParameters.RH, Single), "0.00")
            .MyParameters.AbsoluteHumidity = Format(CType(.MyParameters.AbsoluteHumidity, Single), "0.00")
            .MyParameters.TemperatureUnit = classHS3.TUnit.DEGC
            .MyParameters.IsFitted = True
        End With
    End Sub
    ''' <summary>
    ''' Polling cycle. At the default 100 ms interval, tick 1 starts a read and tick 11 processes
    ''' it, so one cycle is about 1.1 s. The timer is stopped on entry and restarted on exit, so a
    ''' tick cannot re-enter while the error MessageBox below runs its own message loop.
    ''' </summary>
    Private Sub tmrmodBUSSERIAL_Tick(sender As Object, e As EventArgs) Handles tmrmodBUSSERIAL.Tick
        tmrmodBUSSERIAL.Stop()
        modBUSSERIALCounter += 1 'counting 100msec each...

        If modBUSSERIALCounter = 1 Then

            If SIMULATE Then
            Else
                ' Reads 125 holding registers from address 0, the largest block one Modbus
                ' holding-register read may request. The main block needs indices 1 to 70, and
                ' GetRegs110to123 needs its range, so the count must cover both.
                modBUSResult = modBUS.ReadHOLDINGREGISTERS(modBUSslave, 0, 125, 900, Nothing)
            End If

        ElseIf modBUSSERIALCounter >= 11 Then '1 second time

            If SIMULATE Then

                SimulateValues()
                UpdateWindows()
                DoWholeProcess()

            Else

                ' VB's And evaluates both sides. STATUS is still compared when the read call
                ' returned False.
                If modBUSResult And modBUS.STATUS = "OK" Then
                    ' Only consecutive failures count toward the limit. Any good cycle resets the
                    ' count.
                    SERIALmodBUSErrors = 0
                    ProcessModBUSMainBlock(modBUS.modBUSRegisters)
                    GetRegs110to123(modBUS.modBUSRegisters)

                    ' This restarts the seconds timer after a communications error stopped it, or
                    ' after a delayed stop left it disabled. Counting then starts again from now.
                    If Not tmrSECOND.Enabled Then NextTime = Nothing : tmrSECOND.Start()

                    UpdateWindows()

                    DoWholeProcess()

                    If Not btnABOUT.Enabled Then btnABOUT.Enabled = True

                Else
                    SERIALmodBUSErrors += 1
                    '5 no responses
                    If SERIALmodBUSErrors >= 5 Then

                        tmrSECOND.Stop()
                        SERIALmodBUSErrors = 0
                        Select Case MessageBox.Show("ERROR: The sensor is not communicating!" & ChrW(13) & ChrW(13) & "Click CANCEL to shut down the software or RETRY to try again.", "Communications error", MessageBoxButtons.RetryCancel, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                            Case MsgBoxResult.Cancel
                                ' The chart control is disposed before Application.Exit, which
                                ' then closes the form via the ApplicationExitCall path.
                                Chart.Dispose()
                                Application.Exit()
                            Case MsgBoxResult.Ignore, MsgBoxResult.Retry
                        End Select
                    End If
                End If
            End If
            ' Resets to 0 whether or not the read succeeded, so the next tick starts a new read.
            modBUSSERIALCounter = 0
        End If

        tmrmodBUSSERIAL.Start()
    End Sub


    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        lblRH.Text = FormatValue(CStr(Rnd() * 10000), 1, 6)
        lblTEMP.Text = FormatValue(CStr(Rnd() * 10000), 1, 6)
        lblDP.Text = FormatValue(CStr(Rnd() * 10000), 2, 5)
        lblFP.Text = FormatValue(CStr(Rnd() * 10000), 2, 5)
        lblWATERACT.Text = FormatValue(CStr(Rnd() * 10000), 2, 5)
        lblABSHUM.Text = FormatValue(CStr(Rnd() * 10000), 2, 5)
        lblWETBULB.Text = FormatValue(CStr(Rnd() * 10000), 2, 5)
        lblENTH.Text = FormatValue(CStr(Rnd() * 10000), 2, 5)
        lblWVP.Text = FormatValue(CStr(Rnd() * 10000), 2, 5)


        OutputLabels(classHS3.OutPut.ENTHALPY, classHS3.OutPut.ABSHUM)
        lblOP1Volts.Text = "0.50"
        lblOP1VPcnt.Text = "50.0"
        lblOP2Volts.Text = "0.232"
        lblOP2VPcnt.Text = "23.23"

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub btnOPTIONSWINDOW_Click(sender As Object, e As EventArgs) Handles btnOPTIONSWINDOW.Click
        Dim Reply As MsgBoxResult
        If MyLogging.LoggingStarted Then
            Reply = MsgBox("Data logging is active. Returning to the Options window will stop data logging." & ChrW(13) & ChrW(13) & "Are you sure you want to launch the options window?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Options window")
        Else
            Reply = MsgBox("Are you sure you want to launch the options window?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Options window")
        End If


        ' Both timers and logging stop, and the child windows close, before this form hides for
        ' the options window.
        If Reply = MsgBoxResult.Yes Then
            tmrSECOND.Stop()
            tmrmodBUSSERIAL.Stop()
            frmLOGGING.StopLogging()
            frmCHARTOPTIONS.Close()
            frmABOUT.Close()
            frmLOGGING.Close()
            DelaymS(1000)
            Me.Hide()
            CentreForm(frmOPTIONS)
            frmOPTIONS.Show()
        End If
    End Sub

    Private Sub btnOPTIONSWINDOW_MouseEnter(sender As Object, e As EventArgs) Handles btnOPTIONSWINDOW.MouseEnter
        ToolTip1.ToolTipTitle = "Options"
        ToolTip1.SetToolTip(btnOPTIONSWINDOW, "Click to open the software options window")
    End Sub

    Private Sub TableValues_CellPaint(sender As Object, e As TableLayoutCellPaintEventArgs) Handles TableValues.CellPaint

    End Sub

    Private Sub TableValues_Paint(sender As Object, e As PaintEventArgs) Handles TableValues.Paint

    End Sub
End Class
