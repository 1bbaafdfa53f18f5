' STAND-IN for the HS3 probe (a device, not to be had here): a Modbus RTU slave that answers on
' its standard input and output, which socat joins to a pseudo-terminal (see with-probe.sh).
' Functions 3 (read) and 6 and 16 (write); a frame with a bad CRC is dropped, another slave's
' frame gets no reply, a register outside 0-124 or an unknown function gets an exception reply.
' Registers come from a text file of "register=value" lines, read again whenever it changes;
' writes are kept, and register 0 is the slave address it answers to.
Imports System.IO

Module Probe

    Const Held As Integer = 125
    Private Registers(Held - 1) As Integer
    Private RegisterFile As String
    Private FileTime As Date

    Sub Main(ByVal Args() As String)
        RegisterFile = Args(0)
        Dim Input As Stream = Console.OpenStandardInput()
        Dim Output As Stream = Console.OpenStandardOutput()
        Dim Buffer As New List(Of Byte)
        Dim Chunk(511) As Byte
        Do
            Dim Count As Integer = Input.Read(Chunk, 0, Chunk.Length)
            If Count <= 0 Then Exit Do
            Buffer.AddRange(Chunk.Take(Count))
            Do
                Dim Length As Integer = FrameLength(Buffer)
                If Length = 0 OrElse Buffer.Count < Length Then Exit Do
                Dim Frame() As Byte = Buffer.Take(Length).ToArray()
                If CRC(Frame, Length - 2) <> (Frame(Length - 2) Or CInt(Frame(Length - 1)) << 8) Then
                    Buffer.RemoveAt(0)
                    Continue Do
                End If
                Buffer.RemoveRange(0, Length)
                LoadRegisters()
                If Frame(0) <> Registers(0) Then Continue Do
                Dim Reply() As Byte = Answer(Frame)
                Output.Write(Reply, 0, Reply.Length)
                Output.Flush()
            Loop
        Loop
    End Sub

    ''' <summary>
    ''' The length of the request at the head of the buffer, or 0 while too little has come.
    ''' </summary>
    Function FrameLength(ByVal Buffer As List(Of Byte)) As Integer
        If Buffer.Count < 2 Then Return 0
        If Buffer(1) <> 16 Then Return 8
        If Buffer.Count < 7 Then Return 0
        Return 9 + Buffer(6)
    End Function

    Function CRC(ByVal Frame() As Byte, ByVal Length As Integer) As Integer
        Dim Value As Integer = &HFFFF
        For i As Integer = 0 To Length - 1
            Value = Value Xor Frame(i)
            For b As Integer = 1 To 8
                Value = If((Value And 1) = 1, (Value >> 1) Xor &HA001, Value >> 1)
            Next
        Next
        Return Value
    End Function

    Function Word(ByVal Frame() As Byte, ByVal At As Integer) As Integer
        Return CInt(Frame(At)) << 8 Or Frame(At + 1)
    End Function

    Function Answer(ByVal Frame() As Byte) As Byte()
        Dim Reply As New List(Of Byte) From {Frame(0), Frame(1)}
        Dim Start As Integer = Word(Frame, 2)
        Dim Count As Integer = If(Frame(1) = 6, 1, Word(Frame, 4))
        If Frame(1) <> 3 And Frame(1) <> 6 And Frame(1) <> 16 Then
            Reply = New List(Of Byte) From {Frame(0), CByte(Frame(1) Or &H80), 1}
        ElseIf Start + Count > Held Then
            Reply = New List(Of Byte) From {Frame(0), CByte(Frame(1) Or &H80), 2}
        ElseIf Frame(1) = 3 Then
            Reply.Add(CByte(Count * 2))
            For r As Integer = Start To Start + Count - 1
                Reply.Add(CByte(Registers(r) >> 8)) : Reply.Add(CByte(Registers(r) And &HFF))
            Next
        ElseIf Frame(1) = 6 Then
            Registers(Start) = Word(Frame, 4)
            Reply.AddRange(Frame.Skip(2).Take(4))
        Else
            For i As Integer = 0 To Count - 1
                Registers(Start + i) = Word(Frame, 7 + i * 2)
            Next
            Reply.AddRange(Frame.Skip(2).Take(4))
        End If
        Dim Value As Integer = CRC(Reply.ToArray(), Reply.Count)
        Reply.Add(CByte(Value And &HFF)) : Reply.Add(CByte(Value >> 8))
        Return Reply.ToArray()
    End Function

    Sub LoadRegisters()
        Dim Time As Date = File.GetLastWriteTimeUtc(RegisterFile)
        If Time = FileTime Then Exit Sub
        FileTime = Time
        For Each Line As String In File.ReadAllLines(RegisterFile)
            Dim Parts() As String = Line.Split("="c)
            If Parts.Length = 2 AndAlso IsNumeric(Parts(0)) Then Registers(CInt(Parts(0))) = CInt(Parts(1)) And &HFFFF
        Next
    End Sub

End Module
