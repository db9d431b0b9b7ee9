' Stand-in for two ways of the Windows Forms NumericUpDown, compiled into the program on non-Windows builds only.
' Why: on Windows, releasing the mouse on a spinner's arrows raises the spinner's Click (left button, still over the
' arrows) and MouseUp, and the windows start their delayed parameter write from these. Mono's arrows keep the
' release to themselves, so only a click into the spinner's text started the write. And on Windows a spinner whose
' Text the program sets takes that number as its Value; Mono keeps the old Value once its own last text update left
' the text as it was, so the arrows stepped from the old Value and the write sent that. Here the main window, as
' each child window is added, lets the arrows of each of its spinners pass the release on as Windows does, and has
' a spinner whose text changes to a number other than its Value take it as typed, which Mono then validates.
' Mono also lays the spinner's text box out under the arrows, where a right-aligned number is hidden: here the text
' box is laid out after the arrows, beside them, as on Windows.
Imports System.Reflection

Partial Public Class frmJALNODEXMain

    Private Sub PassUpDownMouseUp(ByVal parent As Control)
        For Each c As Control In parent.Controls
            If TypeOf c Is NumericUpDown Then
                For Each arrows In c.Controls.Cast(Of Control)().Where(Function(x) Not TypeOf x Is TextBox)
                    Dim watcher As New UpDownArrowsWindow(c, arrows)
                Next
                AddHandler c.TextChanged, AddressOf TakeTypedValue
                c.Controls.SetChildIndex(c.Controls.OfType(Of TextBox)().First(), 0)     ' laid out after the arrows
            Else
                PassUpDownMouseUp(c)
            End If
        Next
    End Sub

    Private Shared Sub TakeTypedValue(ByVal sender As Object, ByVal e As EventArgs)
        Dim spinner = DirectCast(sender, NumericUpDown)
        Dim typed As Decimal
        If Decimal.TryParse(spinner.Text, typed) AndAlso typed <> spinner.Value Then
            GetType(UpDownBase).GetProperty("UserEdit", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(spinner, True)
        End If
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
