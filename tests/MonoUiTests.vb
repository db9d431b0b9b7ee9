Imports System.Reflection

' What a user's mouse does to the windows under Mono, delivered as the window system delivers it: button messages
' posted to the control's window and handled by the program's message loop.
Public Class MonoUiTests
    Inherits CleanTest

    ' Posts a window message to the control's window, as the window system does with the user's mouse and keys.
    Private Shared Sub Post(ByVal target As Control, ByVal message As Integer, ByVal wParam As Integer, ByVal x As Integer, ByVal y As Integer)
        Post(target.Handle, message, wParam, x, y)
    End Sub

    Private Shared ReadOnly XplatUI As Type = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUI")

    Private Shared Sub Post(ByVal window As IntPtr, ByVal message As Integer, ByVal wParam As Integer, ByVal x As Integer, ByVal y As Integer)
        Dim msg = GetType(Control).Assembly.GetType("System.Windows.Forms.Msg")
        XplatUI.GetMethod("PostMessage", BindingFlags.Static Or BindingFlags.NonPublic, Nothing, {GetType(IntPtr), msg, GetType(IntPtr), GetType(IntPtr)}, Nothing) _
            .Invoke(Nothing, {window, [Enum].ToObject(msg, message), New IntPtr(wParam), New IntPtr(y << 16 Or x)})
    End Sub

    ' The window that the control's window lies in.
    Private Shared Function WindowHolding(ByVal c As Control) As IntPtr
        Return CType(XplatUI.GetMethod("GetParent", BindingFlags.Static Or BindingFlags.NonPublic).Invoke(Nothing, {c.Handle, False}), IntPtr)
    End Function

    ' A left click (WM_LBUTTONDOWN, WM_LBUTTONUP) at the point, handled by the program's message loop.
    Private Shared Sub Click(ByVal target As Control, ByVal x As Integer, ByVal y As Integer)
        Post(target, &H201, 1, x, y)
        Post(target, &H202, 0, x, y)
        Application.DoEvents()
    End Sub

    ' A click in the middle of a spinner's up or down arrow.
    Private Shared Sub ClickArrow(ByVal spinner As NumericUpDown, ByVal up As Boolean)
        Dim arrows = spinner.Controls.Cast(Of Control)().First(Function(c) Not TypeOf c Is TextBox)
        Click(arrows, arrows.Width \ 2, If(up, arrows.Height \ 4, arrows.Height * 3 \ 4))
    End Sub

    ' J94 under Mono: the Indoor Fan spinners are read-only, so their arrows are the user's only way to change them.
    ' W2 starts the write from its Click, the others from MouseUp; the write sends what the arrows set.
    <Fact>
    Public Sub Clicking_a_spinners_arrow_starts_the_delayed_write()
        Board(1)
        Raise(Main.IndoorFanToolStripMenuItem, "OnClick")
        Dim f = Forms.frmIndoorFan
        f.FHS_W2.Value = 600
        f.FHS_Y1_HEAT.Value = 400
        ClickArrow(f.FHS_W2, True)
        Dim afterW2 = f.DelayChangeReadParametersTimer.Enabled
        f.DelayChangeReadParametersTimer.Enabled = False
        ClickArrow(f.FHS_Y1_HEAT, False)
        Dim afterY1 = f.DelayChangeReadParametersTimer.Enabled
        Raise(f.DelayChangeReadParametersTimer, "OnTick")
        Dim sent = Queued()
        Assert.True(afterW2)
        Assert.True(afterY1)
        Assert.Contains("WP 75 350", sent)
        Assert.Contains("WP 77 650", sent)
    End Sub

    ' J95 under Mono: Enter in a manual channel's box sends the typed value (the window's KeyPress calls Validate).
    <Fact>
    Public Sub Enter_in_a_box_sends_its_value()
        Board(20)
        Raise(Main.PWMChannelsToolStripMenuItem, "OnClick")
        Dim f = Forms.frmPWMChannels
        f.A_PWM_3.Checked = False
        Click(f.PWM_3, 5, 5)
        f.PWM_3.Text = "55.5"
        Post(f.PWM_3, &H102, 13, 0, 0)                  ' WM_CHAR Enter
        Application.DoEvents()
        Dim sent = Queued()
        Assert.Contains("OP 65 55.5", sent)
    End Sub

    ' J96 under Mono: No to the warning closes the window from its Load, while the menu's Show still runs.
    <Fact>
    Public Sub Declining_the_parameters_warning_opens_no_window()
        Main.Show()
        Answer("No", "No")                              ' the menu's next line asks again, from a new window
        Raise(Main.ParametersToolStripMenuItem, "OnClick")
        Application.DoEvents()
        Assert.Empty(Main.MdiChildren)
    End Sub

    ' J96 under Mono: Load runs once, so the window opens with the values LoadNames' rows were filled with.
    <Fact>
    Public Sub Parameters_open_with_their_values()
        Board(20)
        ParameterChanged += 1US
        Main.Show()
        Answer("Yes")
        Raise(Main.ParametersToolStripMenuItem, "OnClick")
        Assert.Equal("20", CStr(Forms.frmParameters.ParameterList.Item(1, 0).Value))
    End Sub

    ' J25 under Mono: a row unticked when the window opens is drawn in the window once it is ticked.
    <Fact>
    Public Sub A_row_ticked_later_is_in_the_graph_window()
        Main.Show()
        Raise(Main.OutputSignalsGraphToolStripMenuItem, "OnClick")
        Application.DoEvents()
        Dim f = Forms.frmGraphOutputSignals
        Raise(f.chkL1toSH, "OnClick")
        f.UpdateForm()
        Dim inside = WindowHolding(f.L1Chart)
        Assert.True(f.L1Chart.Visible)
        Assert.Equal(f.Handle, inside)
    End Sub

    ' J112 under Mono: a spinner loaded through Text shows it beside its arrows and steps from it.
    <Fact>
    Public Sub A_spinner_loaded_through_its_text_steps_from_it()
        eepromparameters(24) = 10 : eepromparameters(25) = 20
        ParameterChanged += 1US
        Main.Show()
        Raise(Main.SetAuxiliaryDelaysToolStripMenuItem, "OnClick")
        Application.DoEvents()
        Dim f = Forms.frmSetAirAUX
        Dim boxes = f.AUX2TimedOn.Controls.Cast(Of Control)()
        Assert.True(boxes.OfType(Of TextBox)().Single().Right <= boxes.First(Function(c) Not TypeOf c Is TextBox).Left)
        ClickArrow(f.AUX2TimedOn, True)
        Raise(f.DelayChangeReadParametersTimer, "OnTick")
        Assert.Equal({"WP 24 10", "WP 25 21", "RP"}, Queued())
    End Sub

    ' Under Mono: a closed window gets none of the mouse moves still queued for the windows it had, which ended the
    ' program.
    <Fact>
    Public Sub A_closed_window_gets_no_mouse_moves()
        Dim thrown As New List(Of Exception)
        Dim record As Threading.ThreadExceptionEventHandler = Sub(sender, e) thrown.Add(e.Exception)
        AddHandler Application.ThreadException, record
        Main.Show()
        Answer("Yes")
        Raise(Main.ParametersToolStripMenuItem, "OnClick")
        Dim f = Forms.frmParameters
        Dim table = CType(GetType(NativeWindow).GetField("window_collection", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing), Hashtable)
        Dim windows = table.Keys.Cast(Of IntPtr)().Where(Function(w) Control.FromHandle(w) Is f).ToList()
        For Each window In windows
            Post(window, &H200, 0, 5, 5)                ' WM_MOUSEMOVE, handled once the window is closed
        Next
        f.Close()
        Application.DoEvents()
        RemoveHandler Application.ThreadException, record
        Assert.Empty(thrown)
    End Sub

    ' J105 under Mono: closing a window validates its focused box only, so only that box's point is written.
    <Fact>
    Public Sub Closing_a_window_sends_only_its_focused_box()
        Board(20)
        Main.Show()
        Raise(Main.PoolRoomControlToolStripMenuItem, "OnClick")
        Dim f = Forms.frmPoolRoomControl
        f.A_RoomTemp.Checked = False
        f.A_RoomRH.Checked = False
        f.RoomTemp.Text = "75"
        f.RoomTemp.Focus()
        Queued()
        f.Close()
        Assert.Equal({"OS 107 1", "OP 107 75"}, Queued())
    End Sub

    ' J25 under Mono: the refresh of a maximised Output Signals graph leaves the main menu's open list open.
    <Fact>
    Public Sub A_maximised_graph_refreshing_leaves_the_menu_open()
        Main.Show()
        Raise(Main.OutputSignalsGraphToolStripMenuItem, "OnClick")
        Dim f = Forms.frmGraphOutputSignals
        f.WindowState = FormWindowState.Maximized
        Application.DoEvents()
        Dim graphs = Main.GraphsToolStripMenuItem
        Post(Main.MenuStrip, &H200, 0, graphs.Bounds.X + 5, graphs.Bounds.Y + 5)
        Click(Main.MenuStrip, graphs.Bounds.X + 5, graphs.Bounds.Y + 5)
        Dim opened = graphs.DropDown.Visible
        f.UpdateForm()
        Application.DoEvents()
        Assert.True(opened)
        Assert.True(graphs.DropDown.Visible)
    End Sub

    ' J27 under Mono: a graph opened while another is maximised opens maximised, with all its controls in its one window.
    <Fact>
    Public Sub A_window_opened_over_a_maximised_one_holds_its_controls()
        Main.Show()
        Raise(Main.BACnetTimeoutGraphToolStripMenuItem, "OnClick")
        Forms.frmGraphBACnetTimeout.WindowState = FormWindowState.Maximized
        Application.DoEvents()
        Raise(Main.VaporLineTemperatureGraphToolStripMenuItem, "OnClick")
        Application.DoEvents()
        Dim f = Forms.frmGraphVaporLines
        Dim outside = f.Controls.Cast(Of Control)().Where(Function(c) c.IsHandleCreated AndAlso WindowHolding(c) <> f.Handle)
        Assert.Equal(FormWindowState.Maximized, f.WindowState)
        Assert.True(f.EEV1VaporLineChkBox.IsHandleCreated)
        Assert.Empty(outside.Select(Function(c) c.Name))
    End Sub
End Class
