''' <summary>
''' Program-wide state and the helpers that every form calls.
''' </summary>
Public Module modHS3

    Public MyHS3 As New classHS3
    Public MyXML As New classHS3XML
    Public modBUS As New classmodBUS
    Public modBUSslave As Integer = 1
    Public SIMULATE As Boolean = False
    Public FirstLoad As Boolean = True
    Public ParamFormLoaded As Boolean = False
    Public CalFormLoaded As Boolean = False
    Public MyCommsStatus As New CommsStatus
    Public MyLogging As LoggingState

    ''' <summary>
    ''' Scale of a register value: DIV_10 turns 235 into 23.5.
    ''' </summary>
    Public Enum DivBy
        DIV_10 = 10
        DIV_1000 = 1000
    End Enum

    Public Structure LoggingState
        Public LogFileName As String
        Public LoggingStarted As Boolean
        Public LoggingStartTriggered As Boolean
        Public DelayedStart As Boolean
        Public DelayStartTime As Date
        Public DelayedStop As Boolean
        Public DelayStopTime As Date
        Public LoggingCounter As Integer
        Public LoggingInterval As Integer
        Public LogDate As String
        Public LogTime As String
    End Structure

    Public Class CommsStatus
        Public WritePending As Boolean
        Private WriteGranted As Boolean
        ''' <summary>
        ''' Becomes True once a write is pending and no bus exchange is under way; the writer
        ''' clears it when done.
        ''' </summary>
        Public Property CanIWrite As Boolean
            Get
                If WritePending And Not modBUS.Busy Then WriteGranted = True
                Return WriteGranted
            End Get
            Set(ByVal value As Boolean)
                WriteGranted = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Called from frmCONNECT's Load once the XML file has been read.
    ''' </summary>
    Public Sub Main()
        FirstLoad = True
        ParamFormLoaded = False
        CalFormLoaded = False
        MyLogging = New LoggingState With {.LogFileName = ""}
        ' frmCALIBRATION indexes the tables 1 to 5.
        With MyHS3
            ReDim .MyRHCalTable.RefRH(5)
            ReDim .MyRHCalTable.CorrRH(5)
            ReDim .MyTEMPCalTable.RefTEMP(5)
            ReDim .MyTEMPCalTable.CorrTEMP(5)
        End With
    End Sub

    ''' <summary>
    ''' A Colour of Nothing keeps the control's colour.
    ''' </summary>
    Public Sub SetText(ByVal Text As String, ByVal Ctrl As Control, ByVal Colour As Color)
        Ctrl.Text = Text
        If Not Colour.IsEmpty Then Ctrl.ForeColor = Colour
    End Sub

    Public Sub SetCursor(ByVal Frm As Form, ByVal Cur As Cursor)
        Frm.Cursor = Cur
    End Sub

    ''' <summary>
    ''' Rounds to Decimals places and pads on the left to Width characters. Text that is not a
    ''' number is returned as it is.
    ''' </summary>
    Public Function FormatValue(ByVal Value As String, ByVal Decimals As Integer, ByVal Width As Integer) As String
        If Not IsNumeric(Value) Then Return Value
        Return FormatNumber(CDbl(Value), Decimals, TriState.True, TriState.False, TriState.False).PadLeft(Width)
    End Function

    Public Sub CentreForm(ByVal Frm As Form)
        Dim Area As Rectangle = Screen.PrimaryScreen.WorkingArea
        Frm.StartPosition = FormStartPosition.Manual
        Frm.Location = New Point(Area.Left + (Area.Width - Frm.Width) \ 2, Area.Top + (Area.Height - Frm.Height) \ 2)
    End Sub

    ''' <summary>
    ''' Waits while the windows go on handling their messages.
    ''' </summary>
    Public Sub DelaymS(ByVal Milliseconds As Integer)
        Dim Until As Date = Now.AddMilliseconds(Milliseconds)
        Do While Now < Until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Public Sub Delay(ByVal Seconds As Integer)
        DelaymS(Seconds * 1000)
    End Sub

    Public Sub ExitApp()
        modBUS.Close()
        Application.Exit()
    End Sub

    ''' <summary>
    ''' A register holds a 16-bit two's complement value: 65286 with DIV_10 gives -25.
    ''' </summary>
    Public Function GetSignedValue(ByVal Register As Integer, ByVal Scale As DivBy) As String
        Dim Value As Integer = Register And &HFFFF
        If Value >= &H8000 Then Value -= &H10000
        Return CStr(Value / Scale)
    End Function

    Public Function GetUnSignedValue(ByVal Register As Integer, ByVal Scale As DivBy) As String
        Return CStr((Register And &HFFFF) / Scale)
    End Function

    ''' <summary>
    ''' The reverse of GetSignedValue: -2.5 with 10 gives 65511.
    ''' </summary>
    Public Function ConvertValue(ByVal Value As Single, ByVal Multiplier As Integer) As Integer
        Return CInt(Math.Round(Value * Multiplier)) And &HFFFF
    End Function

    Public Function ConvertValueUnsigned(ByVal Value As Single, ByVal Multiplier As Integer) As Integer
        Return CInt(Math.Round(Value * Multiplier))
    End Function

    ''' <summary>
    ''' An IEEE-754 single held in two registers, high word first.
    ''' </summary>
    Public Function ConvertRegsToSingle(ByVal HighWord As Integer, ByVal LowWord As Integer) As String
        Dim Bits As Integer = ((HighWord And &HFFFF) << 16) Or (LowWord And &HFFFF)
        Return CStr(BitConverter.ToSingle(BitConverter.GetBytes(Bits), 0))
    End Function

    Public Function DegCtoF(ByVal DegC As Single) As Single
        Return DegC * 9 / 5 + 32
    End Function

    ''' <summary>
    ''' Decodes an output range register (67 to 70) the way frmPARAMETERS encodes it for that
    ''' output's parameter.
    ''' </summary>
    Public Function GetHiLoValues(ByVal Output As classHS3.OutPut, ByVal Register As Integer) As String
        Select Case Output
            Case classHS3.OutPut.RH, classHS3.OutPut.ABSHUM
                Return GetUnSignedValue(Register, DivBy.DIV_10)
            Case classHS3.OutPut.WATERACT
                Return GetUnSignedValue(Register, DivBy.DIV_1000)
            Case classHS3.OutPut.WVP_WATER, classHS3.OutPut.WVP_ICE
                Return CStr(Register And &HFFFF)
            Case Else
                Return GetSignedValue(Register, DivBy.DIV_10)
        End Select
    End Function

    ''' <summary>
    ''' Probe and sensor details, registers 110 to 123 (layout in the README). With Nothing they are
    ''' read from the probe, else taken from the block given, which is indexed by register number.
    ''' </summary>
    Public Function GetRegs110to123(ByVal Registers() As Integer) As Boolean
        If Registers Is Nothing Then
            If Not modBUS.ReadHOLDINGREGISTERS(modBUSslave, 110, 14, 600, Nothing) Then Return False
            Registers = modBUS.modBUSRegisters
        End If
        With MyHS3
            .MyParameters.SerialNumber = CStr(Registers(110))
            .MyParameters.ProbeFirmware = frmMAIN.GetFirmwareVersion(Registers(111))
            .MyParameters.ProbeSerialNumber = CStr(Registers(112))
            .MyParameters.ProbeType = CStr(Registers(113))
            .MyParameters.ProbeFirstCal = frmMAIN.GetLastCalDate(Registers(114), Registers(115))
            .MyParameters.ProbeLastCal = frmMAIN.GetLastCalDate(Registers(116), Registers(117))
            .MyParameters.FirmwareCRC16 = Hex(Registers(118)).PadLeft(4, "0"c)
            .MyParameters.FlashCRC16 = Hex(Registers(119)).PadLeft(4, "0"c)
            .MyParameters.SensorFirmware = frmMAIN.GetFirmwareVersion(Registers(120))
            .MyParameters.SensorSerial = CStr(Registers(121) * 65536L + Registers(122))
            .MyParameters.IsFitted = (Registers(123) And 1) = 1
            .MyParameters.IsFixedOutput = (Registers(123) And 2) = 2
        End With
        Return True
    End Function

    ''' <summary>
    ''' The fixed RH and temperature of a simulator sensor, registers 36 and 37, and the
    ''' temperature unit they are in, register 33.
    ''' </summary>
    Public Function ReadFixedOutputs() As Boolean
        If Not modBUS.ReadHOLDINGREGISTERS(modBUSslave, 33, 5, 600, Nothing) Then Return False
        MyHS3.MyParameters.TemperatureUnit = If(modBUS.modBUSRegisters(33) = classHS3.TUnit.DEGF, classHS3.TUnit.DEGF, classHS3.TUnit.DEGC)
        MyHS3.MyParameters.strTempUnit = If(modBUS.modBUSRegisters(33) = classHS3.TUnit.DEGF, "°F", "°C")
        MyHS3.MyParameters.FixedRH = GetUnSignedValue(modBUS.modBUSRegisters(36), DivBy.DIV_10)
        MyHS3.MyParameters.FixedTEMP = GetSignedValue(modBUS.modBUSRegisters(37), DivBy.DIV_10)
        Return True
    End Function

    ''' <summary>
    ''' Puts the probe and sensor details into Details. ReadFromProbe reads them afresh first;
    ''' unless JustTheText is set, they are also shown to the user.
    ''' </summary>
    Public Sub ShowSensorAndProbeDetails(ByRef Details As String, ByVal JustTheText As Boolean, ByVal ReadFromProbe As Boolean)
        If ReadFromProbe AndAlso Not GetRegs110to123(Nothing) Then
            MsgBox("Could not read the probe and sensor details." & vbCr & modBUS.STATUS, MsgBoxStyle.Critical, "Probe info")
            Exit Sub
        End If
        With MyHS3.MyParameters
            Details = "Probe serial number: " & .ProbeSerialNumber & vbCrLf &
                      "Probe type: " & .ProbeType & vbCrLf &
                      "Probe firmware: " & .ProbeFirmware & vbCrLf &
                      "Firmware CRC16: " & .FirmwareCRC16 & vbCrLf &
                      "Flash CRC16: " & .FlashCRC16 & vbCrLf &
                      "First calibration: " & .ProbeFirstCal & vbCrLf &
                      "Last calibration: " & .ProbeLastCal & vbCrLf &
                      "Serial number: " & .SerialNumber & vbCrLf &
                      "Sensor fitted: " & If(.IsFitted, "yes", "no") & vbCrLf &
                      "Sensor type: " & If(.IsFixedOutput, "simulator (fixed outputs)", "measuring") & vbCrLf &
                      "Sensor serial number: " & .SensorSerial & vbCrLf &
                      "Sensor firmware: " & .SensorFirmware
        End With
        If Not JustTheText Then MsgBox(Details, MsgBoxStyle.Information, "Probe and sensor details")
    End Sub

    ''' <summary>
    ''' Appends one row, in the columns of the header that frmLOGGING.InitLogFile writes, to
    ''' MyLogging.LogFileName. ExtraText is added to the status column.
    ''' </summary>
    Public Sub AppendToLogFile(ByVal ExtraText As String)
        Dim Status As New List(Of String)
        With MyHS3.MyParameters.Status
            If .InputVoltsTooLow Then Status.Add("i/p V low")
            If .LogicVoltsTooLow Then Status.Add("log. V low")
            If .SensorTile = classHS3.SENSING_ERROR.OPEN_CIRCUIT Then Status.Add("sens. o/c")
            If .SensorTile = classHS3.SENSING_ERROR.OVER_RANGE Then Status.Add("sens. over/r")
            If .SensorTile = classHS3.SENSING_ERROR.SHORT_CIRCUIT Then Status.Add("sens. s/c")
            If .SensorTile = classHS3.SENSING_ERROR.UNDER_RANGE Then Status.Add("sens. under/r")
            If .Output1 = classHS3.OUTPUTSTATE.OVER_RANGE Then Status.Add("Tx. op1 over/r")
            If .Output1 = classHS3.OUTPUTSTATE.UNDER_RANGE Then Status.Add("Tx. op1 under/r")
            If .Output2 = classHS3.OUTPUTSTATE.OVER_RANGE Then Status.Add("Tx. op2 over/r")
            If .Output2 = classHS3.OUTPUTSTATE.UNDER_RANGE Then Status.Add("Tx. op2 under/r")
            If .PcapCommsError Then Status.Add("Pcap comms. err.")
            If .SystemMode = classHS3.Mode.DIAGNOSTICS Then Status.Add("Diag. mode")
            If .TemperatureElement = classHS3.SENSING_ERROR.OPEN_CIRCUIT Then Status.Add("T. elem. o/c")
            If .TemperatureElement = classHS3.SENSING_ERROR.OVER_RANGE Then Status.Add("T. elem. over/r")
            If .TemperatureElement = classHS3.SENSING_ERROR.SHORT_CIRCUIT Then Status.Add("T. elem. s/c")
            If .TemperatureElement = classHS3.SENSING_ERROR.UNDER_RANGE Then Status.Add("T. elem. under/r")
        End With
        If Status.Count = 0 Then Status.Add("OK")
        If ExtraText <> "" Then Status.Add(ExtraText)
        With MyHS3.MyParameters
            Dim Row As String = String.Join(vbTab, {MyLogging.LogDate, MyLogging.LogTime, .RH, .Temperature, .DewPoint,
                .FrostPoint, .WaterActivity, .AbsoluteHumidity, .WetBulb, .Enthalpy,
                .FLOAT_WaterVapourPressureOverWater, .FLOAT_WaterVapourPressureOverIce, String.Join(", ", Status)})
            My.Computer.FileSystem.WriteAllText(MyLogging.LogFileName, Row & vbCrLf, True, System.Text.Encoding.GetEncoding(1252))
        End With
    End Sub

End Module
