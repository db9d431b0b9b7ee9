Imports System.Reflection

' What a user's mouse does to the windows under Mono, delivered as the window system delivers it: button messages
' posted to the control's window and handled by the program's message loop.
Public Class MonoUiTests
    Inherits CleanTest

    ' Posts a window message to the control's window, as the window system does with the user's mouse and keys.
    Private Shared Sub Post(ByVal target As Control, ByVal message As Integer, ByVal wParam As Integer, ByVal x As Integer, ByVal y As Integer)
        Dim winforms = GetType(Control).Assembly
        Dim msg = winforms.GetType("System.Windows.Forms.Msg")
        winforms.GetType("System.Windows.Forms.XplatUI").GetMethod("PostMessage", BindingFlags.Static Or BindingFlags.NonPublic, Nothing,
                                                                   {GetType(IntPtr), msg, GetType(IntPtr), GetType(IntPtr)}, Nothing) _
            .Invoke(Nothing, {target.Handle, [Enum].ToObject(msg, message), New IntPtr(wParam), New IntPtr(y << 16 Or x)})
    End Sub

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
End Class
