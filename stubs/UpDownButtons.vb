' Stand-in for the Windows Forms up/down buttons of a NumericUpDown passing their mouse button release on to the
' NumericUpDown, compiled into the program on non-Windows builds only.
' Why: on Windows, releasing the mouse on a spinner's arrows raises the spinner's Click (left button, still over the
' arrows) and MouseUp, and the windows start their delayed parameter write from these. Mono's arrows keep the
' release to themselves, so only a click into the spinner's text started the write. Here the main window, as each
' child window is added, lets the arrows of each of its spinners pass the release on as Windows does.
Imports System.Reflection

Partial Public Class frmJALNODEXMain

    Private Sub PassUpDownMouseUp(ByVal parent As Control)
        For Each c As Control In parent.Controls
            If TypeOf c Is NumericUpDown Then
                For Each arrows In c.Controls.Cast(Of Control)().Where(Function(x) Not TypeOf x Is TextBox)
                    Dim watcher As New UpDownArrowsWindow(c, arrows)
                Next
            Else
                PassUpDownMouseUp(c)
            End If
        Next
    End Sub

    ' A second window on the arrows' handle: Mono hands each message to the arrows first, then to this.
    Private Class UpDownArrowsWindow
        Inherits NativeWindow
        Private ReadOnly upDown, arrows As Control

        Sub New(ByVal upDown As Control, ByVal arrows As Control)
            Me.upDown = upDown
            Me.arrows = arrows
            If arrows.IsHandleCreated Then AssignHandle(arrows.Handle)
            AddHandler arrows.HandleCreated, Sub() AssignHandle(arrows.Handle)
            AddHandler arrows.HandleDestroyed, Sub() ReleaseHandle()
        End Sub

        Protected Overrides Sub WndProc(ByRef m As Message)
            Dim button As MouseButtons
            Select Case m.Msg
                Case &H202 : button = MouseButtons.Left         ' WM_LBUTTONUP
                Case &H205 : button = MouseButtons.Right        ' WM_RBUTTONUP
                Case &H208 : button = MouseButtons.Middle       ' WM_MBUTTONUP
                Case Else : Return
            End Select
            Dim at As New Point(m.LParam.ToInt32())
            Dim p = upDown.PointToClient(arrows.PointToScreen(at))
            Dim e As New MouseEventArgs(button, 1, p.X, p.Y, 0)
            Dim events = {"OnMouseUp"}
            If button = MouseButtons.Left AndAlso arrows.ClientRectangle.Contains(at) Then events = {"OnClick", "OnMouseClick", "OnMouseUp"}
            For Each onEvent As String In events
                GetType(Control).GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(upDown, {e})
            Next
        End Sub
    End Class

End Class
