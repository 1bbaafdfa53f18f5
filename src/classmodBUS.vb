Imports System.IO.Ports

''' <summary>
''' Modbus RTU master on a serial port: frames are slave address, function code, data and the
''' CRC-16/Modbus, low byte first. Registers read land in modBUSRegisters at their own number.
''' </summary>
Public Class classmodBUS

    Enum modBUSBaud
        baud_9600 = 9600
    End Enum

    Enum modBUSDataBits
        bits_8 = 8
    End Enum

    Enum modBUSParity
        NONE = 0
    End Enum

    Enum modbusStopBits
        bits_1 = 1
    End Enum

    Private Port As SerialPort
    Private Traffic As TextBox

    ''' <summary>
    ''' "OK" after a good exchange, else what went wrong.
    ''' </summary>
    Public STATUS As String = "not connected"
    Public modBUSRegisters(65535) As Integer
    ''' <summary>
    ''' True while a request waits for its reply.
    ''' </summary>
    Public Busy As Boolean = False

    ''' <summary>
    ''' Opens the port, closing any port opened before. RtsEnable drives RTS for an RS485
    ''' adaptor; frames sent and received are echoed in hex to TrafficBox when one is given.
    ''' </summary>
    Public Function Connect(ByVal PortName As String, ByVal Baud As modBUSBaud, ByVal DataBits As modBUSDataBits,
                            ByVal ParityType As modBUSParity, ByVal Stop_Bits As modbusStopBits,
                            ByVal RtsEnable As Boolean, ByVal TrafficBox As TextBox) As Boolean
        Close()
        Traffic = TrafficBox
        Try
            Port = New SerialPort(PortName, Baud, CType(ParityType, Parity), DataBits, CType(Stop_Bits, StopBits))
            Port.RtsEnable = RtsEnable
            Port.Open()
            STATUS = "OK"
            Return True
        Catch ex As Exception
            Port = Nothing
            STATUS = "Could not open " & PortName & ": " & ex.Message
            Return False
        End Try
    End Function

    Public Sub Close()
        If Port IsNot Nothing AndAlso Port.IsOpen Then Port.Close()
        Port = Nothing
        STATUS = "not connected"
    End Sub

    Public Shared Function CRC16(ByVal Frame() As Byte, ByVal Length As Integer) As Integer
        Dim Crc As Integer = &HFFFF
        For i As Integer = 0 To Length - 1
            Crc = Crc Xor Frame(i)
            For b As Integer = 1 To 8
                If (Crc And 1) = 1 Then Crc = (Crc >> 1) Xor &HA001 Else Crc >>= 1
            Next
        Next
        Return Crc
    End Function

    ''' <summary>
    ''' Slave, function, the words given (high byte first) and the CRC.
    ''' </summary>
    Public Shared Function BuildFrame(ByVal Slave As Integer, ByVal FunctionCode As Integer, ByVal ParamArray Words() As Integer) As Byte()
        Dim Frame(Words.Length * 2 + 3) As Byte
        Frame(0) = CByte(Slave And &HFF)
        Frame(1) = CByte(FunctionCode)
        For i As Integer = 0 To Words.Length - 1
            Frame(2 + i * 2) = CByte((Words(i) >> 8) And &HFF)
            Frame(3 + i * 2) = CByte(Words(i) And &HFF)
        Next
        AddCRC(Frame)
        Return Frame
    End Function

    Private Shared Sub AddCRC(ByVal Frame() As Byte)
        Dim Crc As Integer = CRC16(Frame, Frame.Length - 2)
        Frame(Frame.Length - 2) = CByte(Crc And &HFF)
        Frame(Frame.Length - 1) = CByte(Crc >> 8)
    End Sub

    ''' <summary>
    ''' Checks a reply against its request: slave address, function code, length and CRC. A Modbus
    ''' exception reply is a failure. Sets STATUS either way.
    ''' </summary>
    Public Function CheckReply(ByVal Request() As Byte, ByVal Reply() As Byte, ByVal Length As Integer, ByVal Expected As Integer) As Boolean
        If Length = 0 Then
            STATUS = "No reply from slave " & Request(0)
        ElseIf Length < 5 OrElse CRC16(Reply, Length - 2) <> (Reply(Length - 2) Or (CInt(Reply(Length - 1)) << 8)) Then
            STATUS = "Reply with a bad CRC or cut short"
        ElseIf Reply(0) <> Request(0) Then
            STATUS = "Reply from slave " & Reply(0) & " instead of " & Request(0)
        ElseIf Reply(1) = (Request(1) Or &H80) Then
            STATUS = "Modbus exception " & Reply(2)
        ElseIf Reply(1) <> Request(1) OrElse Length <> Expected Then
            STATUS = "Unexpected reply"
        Else
            STATUS = "OK"
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Sends Request and collects a reply of Expected bytes (five for an exception) within
    ''' TimeoutMs.
    ''' </summary>
    Private Function Exchange(ByVal Request() As Byte, ByVal Expected As Integer, ByVal TimeoutMs As Integer, ByRef Reply() As Byte) As Boolean
        If Port Is Nothing Then
            STATUS = "not connected"
            Return False
        End If
        ReDim Reply(Expected - 1)
        Dim Length As Integer = 0
        Busy = True
        Try
            Port.DiscardInBuffer()
            Port.Write(Request, 0, Request.Length)
            Show("> ", Request, Request.Length)
            Dim Deadline As Date = Now.AddMilliseconds(TimeoutMs)
            Do While Length < Expected And Now < Deadline
                If Length >= 5 AndAlso (Reply(1) And &H80) <> 0 Then Exit Do
                Port.ReadTimeout = Math.Max(1, CInt((Deadline - Now).TotalMilliseconds))
                Try
                    Length += Port.Read(Reply, Length, Expected - Length)
                Catch ex As TimeoutException
                End Try
            Loop
            Show("< ", Reply, Length)
        Catch ex As Exception
            STATUS = ex.Message
            Return False
        Finally
            Busy = False
        End Try
        Return CheckReply(Request, Reply, Length, Expected)
    End Function

    Private Sub Show(ByVal Direction As String, ByVal Frame() As Byte, ByVal Length As Integer)
        If Traffic IsNot Nothing Then Traffic.AppendText(Direction & BitConverter.ToString(Frame, 0, Length) & vbCrLf)
    End Sub

    ''' <summary>
    ''' Function 3: Count registers from Start into modBUSRegisters(Start) onwards.
    ''' </summary>
    Public Function ReadHOLDINGREGISTERS(ByVal Slave As Integer, ByVal Start As Integer, ByVal Count As Integer,
                                         ByVal TimeoutMs As Integer, ByVal TrafficBox As TextBox) As Boolean
        If TrafficBox IsNot Nothing Then Traffic = TrafficBox
        Dim Reply() As Byte = Nothing
        If Not Exchange(BuildFrame(Slave, 3, Start, Count), 5 + Count * 2, TimeoutMs, Reply) Then Return False
        For i As Integer = 0 To Count - 1
            modBUSRegisters(Start + i) = CInt(Reply(3 + i * 2)) << 8 Or Reply(4 + i * 2)
        Next
        Return True
    End Function

    ''' <summary>
    ''' Function 6; the reply echoes the request.
    ''' </summary>
    Public Function WriteRegister(ByVal Slave As Integer, ByVal Register As Integer, ByVal Value As Integer) As Boolean
        Dim Reply() As Byte = Nothing
        Dim Request() As Byte = BuildFrame(Slave, 6, Register, Value)
        Return Exchange(Request, 8, 1000, Reply) AndAlso Reply.SequenceEqual(Request)
    End Function

    ''' <summary>
    ''' Function 16: Values(0) to Values(Count - 1) into Start onwards.
    ''' </summary>
    Public Function WriteRegisters(ByVal Slave As Integer, ByVal Start As Integer, ByVal Count As Integer, ByVal Values() As Integer) As Boolean
        Dim Request(8 + Count * 2) As Byte
        Array.Copy(BuildFrame(Slave, 16, Start, Count), Request, 6)
        Request(6) = CByte(Count * 2)
        For i As Integer = 0 To Count - 1
            Request(7 + i * 2) = CByte((Values(i) >> 8) And &HFF)
            Request(8 + i * 2) = CByte(Values(i) And &HFF)
        Next
        AddCRC(Request)
        Dim Reply() As Byte = Nothing
        Return Exchange(Request, 8, 1000, Reply) AndAlso Reply.Take(6).SequenceEqual(Request.Take(6))
    End Function

End Class
