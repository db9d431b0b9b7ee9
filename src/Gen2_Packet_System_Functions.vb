Module Gen2_Packet_System_Functions
    '**************************************************************************
    ' GEN2 serial wire format (this comment is the one place that defines it;
    ' the board stand-in in stubs/Gen2Board speaks exactly this)
    '
    ' PC -> board: one ASCII command line, fields separated by spaces, ended by
    ' CR (SetPropertyComd & vbCr). The board ignores empty lines and answers
    ' every other line once, in order.
    '
    ' Board -> PC, framed reply: [len_hi][len_lo][payload ...], big-endian,
    ' len = 2 + payload bytes. A reply with nothing else to carry ("ack"
    ' below) is the one byte 06 (ACK): 00 03 06.
    '
    ' Tagged unsigned: one tag byte n = 1..4, then n bytes, most significant
    ' first (1 byte, 2 GetUint16, 3 GetUint24, 4 GetUint32); the smallest n
    ' that holds the value. Negative parameters travel as their 16-bit two's
    ' complement word (WP 26 -7 stores 65529).
    '
    ' Object record (DecodeObject): index u16, objType u16, value (u16 when
    ' objType = OBJECT_INTEGER_VALUE, else f32), LowLimit f32, high_limit f32,
    ' setpoint f32, Elapsed_Active_Time u32, year u16, month, day, wday, hour,
    ' min, sec, hundredths, BoolValue, newvalue, Limit_Enable, status (u8
    ' each), delay u16; f32 = IEEE single. status: 8 out of service,
    ' 4 overridden, 2 fault, 1 alarm, bits 4+ the object's own flags.
    '
    ' command                   board does                      reply payload
    ' RQ                                                        unsigned: number of objects
    ' RP                                                        unsigned per parameter 0..211
    ' WP i v / WP i v S         p(i) = v (S = not saved)        unsigned: p(i)
    ' RF 87                                                     ASCII "MM/DD/YYYY HH:MM:SS"
    ' WF h m s d M yyyy         sets the clock                  ack
    ' RT                                                        unsigned per system timer 0..48 (seconds)
    ' RTX n                                                     unsigned n, unsigned SysTimers(n)
    ' WT n v                    SysTimers(n) = v                object record of OPERATION_MODE
    ' RA a b                                                    object records a..b, then CR LF
    ' RN n / WN n name          WN: devName(n) = name           unsigned n, unsigned length, ASCII name
    ' RU n / WU n u             WU: unit(n) = u                 unsigned n, unsigned unit
    ' OS n 1/0                  sets/clears status 8            object record n
    ' OP n v                    present value (Bool/Int/Single) object record n
    ' OT n v                    SingleValue (EEV position)      object record n
    ' OL/OH/OE n v              LowLimit/high_limit/Limit_Enable object record n
    ' WM fn slave reg qty|value fn 3/4 read qty registers,      ack
    '                           fn 6 write one register
    ' RM                                                        unsigned per register of the last WM 3/4
    ' RD                        not framed: "D:" Log# TAB DD/MM/YYYY TAB HH:MM TAB OutdoorF CR LF per record
    ' RL                        not framed: "L:" Log# TAB DD/MM/YYYY TAB HH:MM:SS TAB Mode TAB OutdoorF
    '                           TAB Suction1 TAB Discharge1 TAB Vapor1F TAB HotTankF TAB ColdTankF CR LF
    ' RDE / RLE / K             erase defrost log / datalog     ack
    ' Z                         clears status 8 of every object ack
    ' D                         factory default parameters      ack
    ' B / P / F                 boot loader / power-on reset (timers restart) /
    '                           force defrost (DEFROST_MODE = 5)                ack
    ' Objects are named by index on the wire (SendBoolean / SendFloat). The PC
    ' reads log lines with ReadLine and drops the 2-character mark; a log ends
    ' when no byte comes for about 1 s.
    ' Device identity (stand-ins): the board stand-in started with port name
    ' COMn keeps COMn.usbid in its working directory holding
    ' USB\VID_04D8&PID_000A\GEN2-STANDIN and deletes it when its input closes.
    '**************************************************************************

    Public Enum RX_ENGINE
        RX_IDLE = 0
        RX_COMPLETE
    End Enum

    Public Enum T_STATE
        TIMER_RX = 0
        TIMER_WAIT_POLLTIME
        TIMER_TX
    End Enum

    ' receive engine
    Public inpacket(65000) As Byte
    Public inpacketlen As Int32
    Public sizeofpacket, lastindex, objindex As UInt16
    Public rxstate As RX_ENGINE
    Public Timerstate As T_STATE
    Public RXTimeout As UInt16

    '*****************************************
    ' command queue: PushComd adds at head, PopComd takes from tail
    Public head, tail As UInt16
    Public ComdCode(255), ComdText(255) As String
    Public NextComd, SetPropertyComd, TxComd As String

    Public Sub PushComd(ByVal code As String, ByVal text As String)
        ' A full queue drops the new command.
        If (head + 1) Mod 256 = tail Then Exit Sub
        ComdCode(head) = code
        ComdText(head) = text
        head = (head + 1) Mod 256
    End Sub

    Public Function PopComd() As Boolean
        If tail = head Then Return False
        NextComd = ComdCode(tail)
        SetPropertyComd = ComdText(tail)
        tail = (tail + 1) Mod 256
        Return True
    End Function

    '*****************************************
    Public Sub DecodeTagAndValue(ByVal pos As UInt16)
        tagvalue = inpacket(pos)
        lastindex = pos + 1
    End Sub

    Public Function DecodeUnsigned() As UInt32
        Dim value As UInt32

        DecodeTagAndValue(lastindex)
        Select Case tagvalue
            Case 1
                value = inpacket(lastindex)
            Case 2
                value = GetUint16(lastindex)
            Case 3
                value = GetUint24(lastindex)
            Case 4
                value = GetUint32(lastindex)
            Case Else
                Return 0
        End Select
        lastindex += tagvalue
        Return value
    End Function

    '*****************************************
    Public Sub ParseObject()
        Dim nextpos As UInt16

        nextpos = DecodeObject(lastindex)
        ' A bad index ends the parse, so the RA loop stops.
        If nextpos = 0 Then
            lastindex = sizeofpacket
            Exit Sub
        End If
        Select Case obj(objindex).objType
            Case BACNET_OBJECT_TYPE.OBJECT_DATE_VALUE
                BacnetDate = Format(obj(objindex).bacdate.month, "00") + "/" + Format(obj(objindex).bacdate.day, "00") + "/" + Format(obj(objindex).bacdate.year, "0000")
            Case BACNET_OBJECT_TYPE.OBJECT_TIME_VALUE
                BacnetTime = Format(obj(objindex).bactime.hour, "00") + ":" + Format(obj(objindex).bactime.min, "00") + ":" + Format(obj(objindex).bactime.sec, "00")
        End Select
        lastindex = nextpos
    End Sub

    Public Sub ParseAllTimers()
        sizeoftimers = 0
        Do Until lastindex >= sizeofpacket
            SysTimers(sizeoftimers) = DecodeUnsigned()
            sizeoftimers += 1
        Loop
    End Sub

    Public Sub ParseTimer()
        Dim index As UInt32

        index = DecodeUnsigned()
        SysTimers(index) = DecodeUnsigned()
    End Sub

    Public Sub ParseName()
        Dim index, length, i As UInt32
        Dim name As String = ""

        index = DecodeUnsigned()
        length = DecodeUnsigned()
        For i = 0 To length - 1
            name = name + Chr(inpacket(lastindex + i))
        Next
        lastindex += length
        obj(index).devName = name
    End Sub

    Public Sub ParseUnit()
        Dim index As UInt32

        index = DecodeUnsigned()
        obj(index).unit = DecodeUnsigned()
    End Sub

    '*****************************************
    ' objName is a devName or an OBJECT_INDEX_E spelling; 65535 when it is neither
    Function GetObjectIndex(ByVal objName As String) As UInt16
        Dim index As UInt16

        index = FindObJIndex(objName)
        If index = 65535 AndAlso [Enum].IsDefined(GetType(OBJECT_INDEX_E), objName) Then
            index = [Enum].Parse(GetType(OBJECT_INDEX_E), objName)
        End If
        Return index
    End Function

    Public Sub SendBoolean(ByVal cmd As String, ByVal objName As String, ByVal value As Boolean)
        Dim index As UInt16

        index = GetObjectIndex(objName)
        If index = 65535 Then Exit Sub
        If value Then
            PushComd(cmd, cmd + " " + Trim(Str(index)) + " 1")
        Else
            PushComd(cmd, cmd + " " + Trim(Str(index)) + " 0")
        End If
    End Sub

    Public Sub SendFloat(ByVal cmd As String, ByVal objName As String, ByVal value As Object)
        Dim index As UInt16

        index = GetObjectIndex(objName)
        If index = 65535 Then Exit Sub
        ' Val reads text the same in every culture; the board keeps a single.
        PushComd(cmd, cmd + " " + Trim(Str(index)) + " " + Trim(Str(CSng(Val(value)))))
    End Sub
End Module
