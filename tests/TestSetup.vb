Imports System.IO
Imports System.Reflection

' The program's forms are default instances shared by every test, so the tests run one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

' Every test class inherits this, so that each of its tests starts clean (StartClean).
Public MustInherit Class CleanTest
    Protected Sub New()
        StartClean()
    End Sub
End Class

Module TestSetup
    Public ReadOnly Forms As ALLETO.My.MyProject.MyForms = Global.ALLETO.My.MyProject.Forms

    ReadOnly Property Main As frmJALNODEXMain
        Get
            Return Forms.frmJALNODEXMain
        End Get
    End Property

    ' Starts a test as the program starts: every window but the main window closed as the user closes it, with its
    ' timers stopped first (some windows keep them running once closed), so that the test meets fresh windows and no
    ' timer of an earlier test's window queues anything; the main window hidden with its timers stopped; the board's
    ' tables and the flags tests change as at start-up; the reply engine idle and the command queue empty.
    Sub StartClean()
        answering?.Dispose()
        For pass = 1 To 3                       ' closing one window may open another (SendReadParameters does)
            For Each f In OpenWindows()
                StopTimers(f)
                f.Enabled = True                ' Mono leaves a disabled window open on Close
                Shut(f)
                f.Dispose()                     ' a window never shown has no window to close
            Next
        Next
        Main.Hide()
        StopTimers(Main)
        Main.ManualOverrideButton.Checked = False
        Main.ObjectsRead.Text = "0"
        Main.JALNODEXMainAlarmsList.Items.Clear()
        Array.Clear(obj, 0, obj.Length)
        Array.Clear(eepromparameters, 0, eepromparameters.Length)
        Array.Clear(SysTimers, 0, SysTimers.Length)
        Array.Clear(ModbusData, 0, ModbusData.Length)
        Unit_Model = 0
        sizeofparameters = 0
        sizeoftimers = 0
        SkipSave = False
        HoldPoll = False
        DebugManualTemps = False
        ResetPerformed = False
        AT_In_Defrost = False
        DataLogInProgress = False
        DefrostLogInProgress = False
        ModbusRegistersReady = False
        rxstate = RX_ENGINE.RX_IDLE
        Timerstate = T_STATE.TIMER_WAIT_POLLTIME
        sizeofpacket = 0
        inpacketlen = 0
        RXTimeout = 250
        head = 0
        tail = 0
    End Sub

    ' The windows other than the main window that exist (shown or not).
    Private Function OpenWindows() As List(Of Form)
        Return Forms.GetType().GetFields(BindingFlags.Public Or BindingFlags.Instance).Select(Function(x) TryCast(x.GetValue(Forms), Form)).
            Where(Function(f) f IsNot Nothing AndAlso Not f.IsDisposed AndAlso TypeOf f IsNot frmJALNODEXMain).ToList()
    End Function

    Private Sub StopTimers(ByVal f As Form)
        For Each t In f.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).Select(Function(x) x.GetValue(f)).OfType(Of System.Windows.Forms.Timer)()
            t.Enabled = False
        Next
    End Sub

    ' A board of the given model whose parameters are held.
    Sub Board(ByVal model As UShort)
        eepromparameters(0) = model
        Unit_Model = model
        sizeofparameters = 212
    End Sub

    ' Closes a window with its pending window messages handled first (Mono's message loop otherwise meets the
    ' disposed window).
    Sub Shut(ByVal f As Form)
        Application.DoEvents()
        f.Close()
        Application.DoEvents()
    End Sub

    ' Shows a window as its menu item does and empties the queue of what its Load sent.
    Function Shown(Of T As Form)(ByVal f As T) As T
        f.Show()
        Application.DoEvents()
        Queued()
        Return f
    End Function

    ' Everything queued for the board, oldest first, taken off the packet layer's queue.
    Function Queued() As List(Of String)
        Dim sent As New List(Of String)
        While PopComd()
            sent.Add(SetPropertyComd)
        End While
        Return sent
    End Function

    ' Raises a control's, window's or timer's event the way the user or the timer does (OnClick toggles a CheckBox
    ' first, then raises Click; OnDoubleClick, OnKeyPress, OnValidating, OnLoad, OnTick...); e is EventArgs.Empty
    ' unless given.
    Sub Raise(ByVal target As Object, ByVal method As String, Optional ByVal e As EventArgs = Nothing)
        e = If(e, EventArgs.Empty)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    ' The mouse let go over a spinner, as after the user changes its value.
    Sub MouseUp(ByVal spinner As Control)
        Raise(spinner, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
    End Sub

    ' Picks an item of a drop box as the user does: select it, then commit.
    Sub Choose(ByVal box As ComboBox, ByVal item As String)
        box.SelectedItem = item
        Raise(box, "OnSelectionChangeCommitted")
    End Sub

    Sub Choose(ByVal box As ComboBox, ByVal index As Integer)
        box.SelectedIndex = index
        Raise(box, "OnSelectionChangeCommitted")
    End Sub

    ' The titles of the boxes answered since Answer was last called, in order, and what was queued when the first
    ' of them came up (left on the queue).
    Public ReadOnly Answered As New List(Of String)
    Public BeforeBox As List(Of String)
    Private answering As System.Windows.Forms.Timer

    ' Answers the message boxes the next actions show, which would otherwise wait for a user, in order: each by
    ' clicking its button with the next text. A box still open 5 s later is closed, so that a failing test ends.
    Sub Answer(ByVal ParamArray buttons() As String)
        AnswerFile(Nothing, buttons)
    End Sub

    ' The same for a file dialog: file is typed into its file name box before the button is clicked.
    Sub AnswerFile(ByVal file As String, ByVal ParamArray buttons() As String)
        answering?.Dispose()
        Answered.Clear()
        BeforeBox = Nothing
        Dim pending As New Queue(Of String)(buttons)
        Dim ticks = 0
        Dim t As New System.Windows.Forms.Timer With {.Interval = 50}
        answering = t
        AddHandler t.Tick, Sub()
                               ticks += 1
                               For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                   Dim b = box.Controls.OfType(Of Button)().FirstOrDefault(Function(x) pending.Count > 0 AndAlso x.Text.Replace("&", "") = pending.Peek())
                                   If b IsNot Nothing Then
                                       If BeforeBox Is Nothing Then BeforeBox = Enumerable.Range(0, (CInt(head) - tail + 256) Mod 256).Select(Function(i) ComdText((tail + i) Mod 256)).ToList()
                                       If file IsNot Nothing Then box.Controls.OfType(Of ComboBox)().First(Function(x) x.Text = "*.set").Text = file
                                       Answered.Add(box.Text)
                                       pending.Dequeue()
                                       b.PerformClick()
                                       Exit For
                                   ElseIf ticks > 100 Then
                                       box.Close()
                                   End If
                               Next
                               If pending.Count = 0 Or ticks > 100 Then t.Dispose()
                           End Sub
        t.Start()
    End Sub

    ' Waits up to 20 s for condition, handling window messages and timers meanwhile.
    Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim deadline As DateTime = Now.AddSeconds(20)
        Do Until condition()
            If Now > deadline Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
        Return True
    End Function

    ' The board stand-in's program (stubs/Gen2Board, built beside the program).
    Function BoardExe() As String
        Dim folder = AppDomain.CurrentDomain.BaseDirectory
        Do Until Directory.Exists(Path.Combine(folder, "stubs", "Gen2Board"))
            folder = Path.GetDirectoryName(folder.TrimEnd("/"c))
        Loop
        Return Path.Combine(folder, "stubs", "Gen2Board", "bin", "Debug", "net48", "Gen2Board.exe")
    End Function

    ' Runs socat with args and waits until the links it makes (pseudo-terminals, files) are there.
    Function StartSocat(ByVal args As String, ByVal ParamArray links() As String) As Process
        For Each link In links
            File.Delete(link)
        Next
        Dim socat = Process.Start(New ProcessStartInfo("socat", args) With {.UseShellExecute = False})
        Assert.True(WaitFor(Function() links.All(Function(l) File.Exists(l))), "socat made no " & String.Join(", ", links))
        Return socat
    End Function

    ' The board stand-in behind port (COMn) in the working directory, found by the device list once it announces
    ' itself in COMn.usbid.
    Function StartBoard(ByVal port As String) As Process
        Return StartSocat("pty,link=" & port & ",raw,echo=0 EXEC:""mono " & BoardExe() & " " & port & """", port, port & ".usbid")
    End Function

    ' The board stand-in behind port, with the main window's port opened on it (polling not started).
    Function PlugIn(ByVal port As String) As Process
        Dim socat = StartBoard(port)
        Main.SerialPort1.PortName = port
        Main.SerialPort1.Open()
        Return socat
    End Function

    ' Polling stopped, the main window's port closed and socat ended; its ports (and what a board left beside them)
    ' removed.
    Sub Unplug(ByVal socat As Process, ByVal ParamArray ports() As String)
        Main.Timer1.Enabled = False
        Main.SerialPort1.Close()
        socat.Kill()
        socat.WaitForExit()
        For Each port In ports
            File.Delete(port)
            File.Delete(port & ".usbid")
        Next
    End Sub
End Module
