Imports System.Reflection

' What a user's mouse does to the windows under Mono, delivered as the window system delivers it: button messages
' posted to the control's window and handled by the program's message loop.
Public Class MonoUiTests

    Private Shared ReadOnly Forms As ALLETO.My.MyProject.MyForms = Global.ALLETO.My.MyProject.Forms

    ' A left click (button down, then up) in the middle of a spinner's up or down arrow.
    Private Shared Sub ClickArrow(ByVal spinner As NumericUpDown, ByVal up As Boolean)
        Dim arrows = spinner.Controls.Cast(Of Control)().First(Function(c) Not TypeOf c Is TextBox)
        Dim y = If(up, arrows.Height \ 4, arrows.Height * 3 \ 4)
        Dim winforms = GetType(Control).Assembly
        Dim msg = winforms.GetType("System.Windows.Forms.Msg")
        Dim post = winforms.GetType("System.Windows.Forms.XplatUI").GetMethod("PostMessage", BindingFlags.Static Or BindingFlags.NonPublic,
                                                                               Nothing, {GetType(IntPtr), msg, GetType(IntPtr), GetType(IntPtr)}, Nothing)
        post.Invoke(Nothing, {arrows.Handle, [Enum].ToObject(msg, &H201), New IntPtr(1), New IntPtr(y << 16 Or arrows.Width \ 2)})  ' WM_LBUTTONDOWN
        post.Invoke(Nothing, {arrows.Handle, [Enum].ToObject(msg, &H202), IntPtr.Zero, New IntPtr(y << 16 Or arrows.Width \ 2)})    ' WM_LBUTTONUP
        Application.DoEvents()
    End Sub

    ' J94 under Mono: the Indoor Fan spinners are read-only, so their arrows are the user's only way to change them.
    ' W2 starts the write from its Click, the others from MouseUp; the write sends what the arrows set.
    <Fact>
    Public Sub Clicking_a_spinners_arrow_starts_the_delayed_write()
        Using board As New SavedBoard(1)
            SavedBoard.Raise(Forms.frmJALNODEXMain.IndoorFanToolStripMenuItem, "OnClick")
            Dim f = Forms.frmIndoorFan
            f.FHS_W2.Value = 600
            f.FHS_Y1_HEAT.Value = 400
            ClickArrow(f.FHS_W2, True)
            Dim afterW2 = f.DelayChangeReadParametersTimer.Enabled
            f.DelayChangeReadParametersTimer.Enabled = False
            ClickArrow(f.FHS_Y1_HEAT, False)
            Dim afterY1 = f.DelayChangeReadParametersTimer.Enabled
            SavedBoard.Raise(f.DelayChangeReadParametersTimer, "OnTick")
            Dim sent = Queued()
            SavedBoard.Shut(f)
            Assert.True(afterW2)
            Assert.True(afterY1)
            Assert.Contains("WP 75 350", sent)
            Assert.Contains("WP 77 650", sent)
        End Using
    End Sub
End Class
