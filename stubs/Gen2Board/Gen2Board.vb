' Gen2Board: stands in for the GEN2 heat-pump controller board on the PC's USB serial port.
' A console program that keeps a board's state (parameters, objects, system timers, clock, Modbus registers,
' defrost log and datalog) and answers each command in the wire format written at the top of
' src/Gen2_Packet_System_Functions.vb, on its standard input and output. socat joins it to a pseudo-terminal:
'   socat pty,link=COM5,raw,echo=0 EXEC:"mono /abs/Gen2Board.exe COM5"
' Its starting values come from board.txt beside the exe. While it runs it keeps COM5.usbid (its USB device ID)
' in the working directory; it deletes the file when its input closes.
Imports System.IO
Imports System.Text

''' <summary>
''' Main collects standard-input bytes into lines, splitting on CR or LF and skipping empty ones,
''' and passes each line to Answer, which works on the shared state that LoadBoard filled from
''' board.txt; there parameters and timers start as copies of defaults and timerStart, so the D and
''' P commands restore them. Before each command, Answer counts the timers down once for each whole
''' second passed since nextTick, so they move only when a line arrives. Replies are built in the
''' shared reply list by the Put helpers and framed by a two-byte big-endian count that includes
''' itself, so a lone ACK goes out as 0, 3, 6. RD and RL instead write their log lines raw, each
''' ending in CRLF, with no count. A line that throws, such as one with too few fields or an index
''' out of range, is answered with ACK; WM with function 3 or 4 only fills readBuffer, which a later
''' RM returns, and registers never set read as 0.
''' </summary>
Module Gen2Board
    Structure BoardObject
        Dim name As String
        Dim objType, unit, IntValue, delay As UInt16
        Dim SingleValue, LowLimit, high_limit, setpoint As Single
        Dim Elapsed_Active_Time As UInt32
        Dim BoolValue, newvalue, Limit_Enable, status As Byte
    End Structure

    Const NUMBER_OF_OBJECTS = 110
    Dim objects(NUMBER_OF_OBJECTS - 1) As BoardObject
    Dim parameters(211), defaults(211) As UInt16
    Dim timers(48), timerStart(48) As UInt32
    Dim nextTick As DateTime = Now.AddSeconds(1)
    Dim clockOffset As TimeSpan
    Dim registers As New Dictionary(Of String, UInt16)
    Dim readBuffer As New List(Of UInt16)
    Dim defrostLog As New List(Of String)
    Dim dataLog As New List(Of String)
    Dim reply As New List(Of Byte)
    Dim output As Stream

    Sub Main(ByVal args As String())
        Dim idFile As String = args(0) & ".usbid"
        Dim line As New StringBuilder
        Dim input As Stream = Console.OpenStandardInput()
        Dim b As Integer

        LoadBoard(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "board.txt"))
        output = Console.OpenStandardOutput()
        File.WriteAllText(idFile, "USB\VID_04D8&PID_000A\GEN2-STANDIN")
        b = input.ReadByte()
        Do While b >= 0
            If b = 13 Or b = 10 Then
                If line.Length > 0 Then Answer(line.ToString())
                line.Clear()
            Else
                line.Append(ChrW(b))
            End If
            b = input.ReadByte()
        Loop
        File.Delete(idFile)
    End Sub

    Sub LoadBoard(ByVal fileName As String)
        For Each text As String In File.ReadAllLines(fileName)
            Dim f() As String = text.Split(New Char() {" "c, Chr(9)}, StringSplitOptions.RemoveEmptyEntries)
            If f.Length = 0 Then Continue For
            Select Case f(0)
                Case "p"
                    defaults(Val(f(1))) = CInt(Val(f(2))) And &HFFFF
                Case "o"
                    Dim n As Integer = Val(f(1))
                    objects(n).name = f(2)
                    objects(n).objType = Val(f(3))
                    objects(n).unit = Val(f(4))
                    SetValue(n, Val(f(5)))
                    objects(n).setpoint = Val(f(6))
                    objects(n).status = Val(f(7))
                Case "t"
                    timerStart(Val(f(1))) = Val(f(2))
                Case "m"
                    registers(f(1) & " " & f(2)) = Val(f(3))
                Case "d"
                    defrostLog.Add("D:" & String.Join(vbTab, f, 1, f.Length - 1))
                Case "l"
                    dataLog.Add("L:" & String.Join(vbTab, f, 1, f.Length - 1))
            End Select
        Next
        defaults.CopyTo(parameters, 0)
        timerStart.CopyTo(timers, 0)
    End Sub

    ' present value: BoolValue for binary types, IntValue for integer, else SingleValue
    Sub SetValue(ByVal n As Integer, ByVal value As Double)
        Select Case objects(n).objType
            Case 3, 4, 5
                objects(n).BoolValue = IIf(value <> 0, 1, 0)
            Case 45
                objects(n).IntValue = CInt(value) And &HFFFF
            Case Else
                objects(n).SingleValue = value
        End Select
    End Sub

    Function BoardClock() As DateTime
        Return Now + clockOffset
    End Function

    Sub Answer(ByVal line As String)
        Dim f() As String = line.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
        Dim i, n As Integer

        ' system timers count down once a second
        Do While Now >= nextTick
            For i = 0 To 48
                If timers(i) > 0 Then timers(i) -= 1
            Next
            nextTick = nextTick.AddSeconds(1)
        Loop

        reply.Clear()
        Try
            If f.Length > 1 Then n = Val(f(1))
            Select Case f(0)
                Case "RQ"
                    PutUnsigned(NUMBER_OF_OBJECTS)
                Case "RP"
                    For i = 0 To 211
                        PutUnsigned(parameters(i))
                    Next
                Case "WP"
                    parameters(n) = CInt(Val(f(2))) And &HFFFF
                    PutUnsigned(parameters(n))
                Case "RF"
                    PutText(BoardClock().ToString("MM/dd/yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture))
                Case "WF"
                    clockOffset = New DateTime(Val(f(6)), Val(f(5)), Val(f(4)), Val(f(1)), Val(f(2)), Val(f(3))) - Now
                Case "RT"
                    For i = 0 To 48
                        PutUnsigned(timers(i))
                    Next
                Case "RTX"
                    PutUnsigned(n)
                    PutUnsigned(timers(n))
                Case "WT"
                    timers(n) = Val(f(2))
                    PutObject(84)
                Case "RA"
                    For i = n To Math.Min(Val(f(2)), NUMBER_OF_OBJECTS - 1)
                        PutObject(i)
                    Next
                    reply.Add(13)
                    reply.Add(10)
                Case "RN", "WN"
                    ' the name is the rest of the line after the index
                    If f(0) = "WN" Then objects(n).name = line.Substring(line.IndexOf(f(1), 2) + f(1).Length).Trim()
                    PutUnsigned(n)
                    PutUnsigned(objects(n).name.Length)
                    PutText(objects(n).name)
                Case "RU", "WU"
                    If f(0) = "WU" Then objects(n).unit = Val(f(2))
                    PutUnsigned(n)
                    PutUnsigned(objects(n).unit)
                Case "OS"
                    If Val(f(2)) <> 0 Then
                        objects(n).status = objects(n).status Or 8
                    Else
                        objects(n).status = objects(n).status And Not 8
                    End If
                    PutObject(n)
                Case "OP"
                    SetValue(n, Val(f(2)))
                    PutObject(n)
                Case "OT"
                    objects(n).SingleValue = Val(f(2))
                    PutObject(n)
                Case "OL"
                    objects(n).LowLimit = Val(f(2))
                    PutObject(n)
                Case "OH"
                    objects(n).high_limit = Val(f(2))
                    PutObject(n)
                Case "OE"
                    objects(n).Limit_Enable = Val(f(2))
                    PutObject(n)
                Case "WM"
                    ' WM fn slave reg qty-or-value
                    If n = 3 Or n = 4 Then
                        readBuffer.Clear()
                        For i = 0 To Val(f(4)) - 1
                            readBuffer.Add(ReadRegister(f(2), Val(f(3)) + i))
                        Next
                    ElseIf n = 6 Then
                        registers(f(2) & " " & Val(f(3))) = CInt(Val(f(4))) And &HFFFF
                    End If
                Case "RM"
                    For Each value As UInt16 In readBuffer
                        PutUnsigned(value)
                    Next
                Case "RD"
                    SendLines(defrostLog)
                    Exit Sub
                Case "RL"
                    SendLines(dataLog)
                    Exit Sub
                Case "RDE"
                    defrostLog.Clear()
                Case "RLE", "K"
                    dataLog.Clear()
                Case "Z"
                    For i = 0 To NUMBER_OF_OBJECTS - 1
                        objects(i).status = objects(i).status And Not 8
                    Next
                Case "D"
                    defaults.CopyTo(parameters, 0)
                Case "P"
                    timerStart.CopyTo(timers, 0)
                Case "F"
                    objects(88).IntValue = 5            ' DEFROST_MODE = DEFROST_ON
            End Select
        Catch ex As Exception
            ' a line the board cannot read gets the acknowledgement below
            reply.Clear()
        End Try
        ' a reply with nothing else to carry is the one byte ACK
        If reply.Count = 0 Then reply.Add(6)
        n = reply.Count + 2
        reply.InsertRange(0, New Byte() {n >> 8, n And 255})
        output.Write(reply.ToArray(), 0, reply.Count)
        output.Flush()
    End Sub

    Function ReadRegister(ByVal slave As String, ByVal register As Integer) As UInt16
        If registers.ContainsKey(slave & " " & register) Then Return registers(slave & " " & register)
        Return 0
    End Function

    Sub SendLines(ByVal lines As List(Of String))
        Dim bytes() As Byte
        For Each text As String In lines
            bytes = Encoding.ASCII.GetBytes(text & vbCrLf)
            output.Write(bytes, 0, bytes.Length)
        Next
        output.Flush()
    End Sub

    ' tagged unsigned: tag n = 1..4, then n bytes, most significant first
    Sub PutUnsigned(ByVal value As UInt32)
        Dim n As Integer = 4
        If value < &H1000000UI Then n = 3
        If value < 65536 Then n = 2
        If value < 256 Then n = 1
        reply.Add(n)
        For i As Integer = n - 1 To 0 Step -1
            reply.Add(CByte((value >> (8 * i)) And 255))
        Next
    End Sub

    Sub PutWord(ByVal value As UInt16)
        reply.Add(CByte(value >> 8))
        reply.Add(CByte(value And 255))
    End Sub

    Sub PutBytes(ByVal bytes() As Byte)
        Array.Reverse(bytes)                    ' BitConverter is little-endian here; the wire is big-endian
        reply.AddRange(bytes)
    End Sub

    Sub PutText(ByVal text As String)
        reply.AddRange(Encoding.ASCII.GetBytes(text))
    End Sub

    Sub PutObject(ByVal n As Integer)
        Dim t As DateTime = BoardClock()
        With objects(n)
            PutWord(n)
            PutWord(.objType)
            If .objType = 45 Then
                PutWord(.IntValue)
            Else
                PutBytes(BitConverter.GetBytes(.SingleValue))
            End If
            PutBytes(BitConverter.GetBytes(.LowLimit))
            PutBytes(BitConverter.GetBytes(.high_limit))
            PutBytes(BitConverter.GetBytes(.setpoint))
            PutBytes(BitConverter.GetBytes(.Elapsed_Active_Time))
            PutWord(t.Year)
            reply.AddRange(New Byte() {t.Month, t.Day, t.DayOfWeek, t.Hour, t.Minute, t.Second, t.Millisecond \ 10})
            reply.AddRange(New Byte() {.BoolValue, .newvalue, .Limit_Enable, .status})
            PutWord(.delay)
        End With
    End Sub
End Module
