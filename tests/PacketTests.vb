Imports System.IO

' The serial packet layer (Gen2_Packet_System_Functions) and the reply engine of frmJALNODEXMain.
Public Class PacketTests
    Inherits CleanTest

    ' Puts one framed reply into inpacket: two length bytes that count themselves, then the payload.
    Private Shared Sub LoadPacket(ByVal payload As IEnumerable(Of Byte))
        ' Turns the payload into one array, so the length and the bytes copied both come from it.
        Dim bytes = payload.ToArray()
        ' The length counts its own two bytes as well, so a 7-byte payload gives 9, stored as 0
        ' then 9.
        sizeofpacket = bytes.Length + 2
        ' The high byte goes first, so the length is big-endian; a length of 300 is stored as 1
        ' then 44.
        inpacket(0) = sizeofpacket >> 8
        inpacket(1) = sizeofpacket And 255
        bytes.CopyTo(inpacket, 2)
        ' The parsers read from lastindex, so setting it to 2 makes the first parse start on the
        ' payload and not on the length bytes.
        lastindex = 2
    End Sub

    ''' <summary>
    ''' Reverses BitConverter's bytes, which on a little-endian host puts the float's most
    ''' significant byte first, the same order Record uses for the index.
    ''' </summary>
    Private Shared Function BigEndian(ByVal value As Single) As Byte()
        Return BitConverter.GetBytes(value).Reverse().ToArray()
    End Function

    ' One object record as Gen2_Objects.DecodeObject reads it (integer value when objType = 45).
    Private Shared Function Record(ByVal index As UShort, ByVal objType As UShort, ByVal value As Single, ByVal status As Byte) As Byte()
        ' The index is split high byte then low byte, then comes a zero and the type in one byte,
        ' so only types below 256 fit here.
        Dim r As New List(Of Byte) From {index >> 8, index And 255, 0, objType}
        ' Type 45 carries its value as two bytes (zero, then CByte of the value), every other type
        ' as a four-byte float, so type-45 records are two bytes shorter and their value must lie
        ' in 0 to 255.
        If objType = 45 Then r.AddRange({0, CByte(value)}) Else r.AddRange(BigEndian(value))
        r.AddRange(BigEndian(0)) : r.AddRange(BigEndian(0)) : r.AddRange(BigEndian(0))
        ' The fixed tail holds the bytes the parser turns into BacnetDate, checked later in this
        ' file; status sits third from the end, before two zeros.
        r.AddRange({0, 0, 0, 0, 7, 234, 3, 4, 3, 10, 20, 30, 0, 0, 0, 0, status, 0, 0})
        Return r.ToArray()
    End Function

    <Fact>
    Public Sub Commands_leave_in_the_order_pushed_across_the_queue_end()
        ' Head and tail start equal, which means the queue is empty, and they sit near the end of
        ' the ring. Three pushes therefore cross the point where the indices wrap, and the order
        ' check fails if the wrap loses or reorders an entry.
        head = 254
        tail = 254
        PushComd("RQ", "RQ")
        PushComd("WP", "WP 12 5")
        PushComd("RA", "RA 0 9" & vbCr)
        Dim sent As New List(Of String)
        ' PopComd returns True while it hands out a command, putting the short code in NextComd
        ' and the full text in SetPropertyComd; it returns False once the queue is drained.
        While PopComd()
            sent.Add(NextComd & "|" & SetPropertyComd)
        End While
        ' The vbCr pushed with RA comes back unchanged, so the queue neither strips nor adds line
        ' ends.
        Assert.Equal({"RQ|RQ", "WP|WP 12 5", "RA|RA 0 9" & vbCr}, sent)
    End Sub

    <Fact>
    Public Sub SendBoolean_and_SendFloat_name_the_object_by_index()
        Main.ObjectsRead.Text = "110"
        ' Object 39 gets a custom name, so its lookup must match that text; RV_1 and EEV1_POS
        ' resolve to 19 and 70 without being set here.
        obj(39).devName = "Hot_Tank(HTS)"
        SendBoolean("OS", "Hot_Tank(HTS)", True)
        SendBoolean("OP", "RV_1", False)
        SendFloat("OT", "EEV1_POS", "12.5")
        ' A name that matches no object queues nothing, which is why four calls give only three
        ' commands.
        SendFloat("OP", "NO_SUCH_POINT", 1.0)
        ' Each command is code, object index and value separated by spaces, with booleans as 1 or
        ' 0 and the float text sent as given.
        Assert.Equal({"OS 39 1", "OP 19 0", "OT 70 12.5"}, Queued())
    End Sub

    <Fact>
    Public Sub Each_parser_leaves_lastindex_where_the_next_record_starts()
        Dim payload As New List(Of Byte)
        payload.AddRange({1, 39, 1, 3, Asc("H"), Asc("T"), Asc("S")})      ' RN/WN: index, length, name
        payload.AddRange({1, 39, 1, 64})                                    ' RU/WU: index, unit
        ' The last two bytes are the timer value, big-endian: &H0A × 256 + &H8C = 10 × 256 + 140 =
        ' 2700.
        payload.AddRange({1, 10, 2, &HA, &H8C})                             ' RTX: timer 10 = 2700
        payload.AddRange(Record(84, 45, 2, 0))
        payload.AddRange(Record(87, 42, 0, 0))
        payload.AddRange(Record(37, 0, 45.5, 8))
        ' CR LF ends the packet; the loop below stops two bytes short of sizeofpacket, so these
        ' are never read as a record.
        payload.AddRange({13, 10})
        LoadPacket(payload)

        ParseName()
        ParseUnit()
        ParseTimer()
        Dim records = 0
        ' If any parser left lastindex one byte off, the records after it would be misread, and
        ' the count or the values asserted below would not match.
        While lastindex < sizeofpacket - 2
            ParseObject()
            records += 1
        End While

        Assert.Equal("HTS", obj(39).devName)
        Assert.Equal(64, CInt(obj(39).unit))
        Assert.Equal(2700UI, SysTimers(10))
        Assert.Equal(3, records)
        Assert.Equal(2, CInt(obj(84).IntValue))
        Assert.Equal("03/04/2026", BacnetDate)
        Assert.Equal(45.5F, obj(37).SingleValue)
        Assert.Equal(8, CInt(obj(37).status))
        ' After the last record, lastindex rests on the CR, exactly at the start of the trailer.
        Assert.Equal(sizeofpacket - 2, CInt(lastindex))

        ' Each entry is a tag followed by that many value bytes, big-endian: tag 3 reads 1, 0, 0 =
        ' 65536, and tag 4 reads four bytes = 16777216.
        LoadPacket(New Byte() {1, 5, 2, 1, 0, 3, 1, 0, 0, 4, 1, 0, 0, 0})     ' RT: tags 1 to 4
        ParseAllTimers()
        Assert.Equal(4, CInt(sizeoftimers))
        Assert.Equal({5UI, 256UI, 65536UI, 16777216UI}, SysTimers.Take(4).ToArray())
        ' This payload has no CR LF, so ParseAllTimers consumes it all and lastindex reaches
        ' sizeofpacket itself.
        Assert.Equal(sizeofpacket, lastindex)
    End Sub

    <Fact>
    Public Sub A_record_with_a_bad_index_ends_the_object_read()
        ' A sentinel, so any write to object 37 by the parser becomes visible.
        obj(37).SingleValue = -1
        LoadPacket(Record(500, 0, 1, 0).Concat(Record(37, 0, 45.5, 0)).Concat(New Byte() {13, 10}))
        Dim calls = 0
        While lastindex < sizeofpacket - 2 And calls < 5
            ParseObject()
            calls += 1
        End While
        ' One call is enough to end the read: the record with index 500 moves lastindex to the
        ' end, so the valid record for 37 after it is never decoded and the sentinel stays.
        Assert.Equal(1, calls)
        Assert.Equal(-1.0F, obj(37).SingleValue)
    End Sub

    ' The form's SerialPort1 on one end of a pseudo-terminal pair; the test writes the board's bytes to the other end.
    Private Shared Sub WithPortPair(ByVal test As Action(Of FileStream))
        ' The pty pair must exist before SerialPort1.Open, because Open looks up the COM98 link.
        Dim socat = StartSocat("pty,link=COM98,raw,echo=0 pty,link=PEER98,raw,echo=0", "COM98", "PEER98")
        Dim sp = Main.SerialPort1
        Try
            sp.PortName = "COM98"
            sp.Open()
            ' A buffer of one byte lets each Write go straight through to the pty; the tests still
            ' Flush to be sure.
            Using peer As New FileStream("PEER98", FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
                test(peer)
            End Using
        Finally
            ' Runs in Finally, so the pty pair is removed even when Open or the test body throws.
            Unplug(socat, "COM98", "PEER98")
        End Try
    End Sub

    <Fact>
    Public Sub A_reply_split_over_several_DataReceived_events_is_rebuilt()
        WithPortPair(Sub(peer)
                         ' Three bytes of a four-byte reply whose length field is 0, 4.
                         peer.Write({0, 4, 1}, 0, 3)
                         peer.Flush()
                         Assert.True(WaitFor(Function() inpacketlen = 3))
                         ' A partial reply must leave the receive engine idle, with the bytes kept
                         ' for the next event.
                         Assert.Equal(RX_ENGINE.RX_IDLE, rxstate)
                         peer.Write({110}, 0, 1)
                         peer.Flush()
                         Assert.True(WaitFor(Function() rxstate = RX_ENGINE.RX_COMPLETE))
                         ' The fourth byte, arriving in a second event, is appended after the
                         ' first three, not stored over them.
                         Assert.Equal(4, inpacketlen)
                         Assert.Equal({0, 4, 1, 110}, inpacket.Take(4).Select(Function(b) CInt(b)).ToArray())
                     End Sub)
    End Sub

    <Fact>
    Public Sub An_oversize_length_is_dropped_and_the_next_reply_is_built_from_its_start()
        WithPortPair(Sub(peer)
                         ' Starts from a nonzero value, so the wait below can tell that the
                         ' receiver cleared it.
                         sizeofpacket = 1
                         ' A length of &HFFFF = 65535 is more than the receiver accepts; it drops
                         ' the bytes and clears sizeofpacket and inpacketlen.
                         peer.Write({&HFF, &HFF, 0}, 0, 3)
                         peer.Flush()
                         Assert.True(WaitFor(Function() sizeofpacket = 0))
                         Assert.Equal(0, inpacketlen)
                         peer.Write({0, 4, 1, 110}, 0, 4)
                         peer.Flush()
                         Assert.True(WaitFor(Function() rxstate = RX_ENGINE.RX_COMPLETE))
                         ' The next reply is stored from inpacket(0), so nothing of the dropped
                         ' bytes is left in front of it.
                         Assert.Equal({0, 4, 1, 110}, inpacket.Take(4).Select(Function(b) CInt(b)).ToArray())
                     End Sub)
    End Sub

    ' J3: with the queue empty, Timer1_Tick polls RF + RT and RA, and the replies from the board stand-in update
    ' the status strip, the system timers and the objects.
    <Fact>
    Public Sub Polling_reads_clock_timers_and_objects_from_the_board()
        Dim socat = PlugIn("COM97")
        Dim f = Main
        Try
            PollTimer = 1
            f.ObjectsRead.Text = "110"
            f.BoardDateAndTime.Text = ""
            f.Timer1.Enabled = True
            ' Waits for all three polls to land: object 84's integer, 49 timers from RT, and the
            ' clock text from RF.
            Assert.True(WaitFor(Function() obj(84).IntValue = 2 And sizeoftimers = 49 And f.BoardDateAndTime.Text <> ""))
            ' InvariantCulture keeps the "/" separators whatever the host culture is, so the text
            ' matches the board's clock line for today.
            Assert.Contains("GEN2 Date and Time: " & Now.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture), f.BoardDateAndTime.Text)
            ' objindex stops at 109, one less than the 110 in ObjectsRead, after the RA reads have
            ' walked the objects.
            Assert.Equal(109, CInt(objindex))
        Finally
            Unplug(socat, "COM97")
        End Try
    End Sub

    <Fact>
    Public Sub The_board_stand_in_answers_RP_with_the_value_a_WP_wrote()
        Dim folder = Path.Combine(Path.GetTempPath(), "gen2board-test")
        Directory.CreateDirectory(folder)
        ' Runs the board program under mono with the argument COMT and redirected standard
        ' streams, so the test talks to it through pipes rather than a serial port.
        Dim board = Process.Start(New ProcessStartInfo("mono", """" & BoardExe() & """ COMT") With {
            .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True, .WorkingDirectory = folder})
        Dim toBoard = board.StandardInput.BaseStream
        Dim fromBoard = board.StandardOutput.BaseStream
        ' Sends one command ended by CR, then reads one framed reply: two big-endian length bytes,
        ' then length − 2 bytes into inpacket from index 2.
        Dim ask = Sub(command As String)
                      Dim line = Text.Encoding.ASCII.GetBytes(command & vbCr)
                      toBoard.Write(line, 0, line.Length)
                      toBoard.Flush()
                      Dim length = fromBoard.ReadByte() * 256 + fromBoard.ReadByte()
                      inpacket(0) = length >> 8
                      inpacket(1) = length And 255
                      For i = 2 To length - 1
                          inpacket(i) = fromBoard.ReadByte()
                      Next
                      ' sizeofpacket is set only after the body has been read; each call
                      ' overwrites inpacket, so UpdateParameters sees just the RP reply.
                      sizeofpacket = length
                  End Sub
        Try
            ask("WP 23 5")
            ask("RP")
            UpdateParameters()
            Assert.Equal(212, CInt(sizeofparameters))
            ' The value written by WP 23 5 comes back at index 23 of the RP reply.
            Assert.Equal(5, CInt(eepromparameters(23)))
        Finally
            board.StandardInput.Close()
            ' Closing standard input ends the program's input; the wait is capped at 5 s, so a
            ' process that does not exit cannot stall the run.
            board.WaitForExit(5000)
        End Try
    End Sub
End Class
