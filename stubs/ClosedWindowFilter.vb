' Stand-in for the Windows Forms behaviour of a closed MDI child, compiled into the program on non-Windows builds only.
' Why: every child window sets MdiParent in its own Load, when its window already exists; Mono then re-creates the
' window, and X events (paint, mouse move) still come for a window of the form after it is closed. The disposed form
' throws ObjectDisposedException on them and the program ends (closing any window, Windows > Close All, File > Open).
' Windows sends a closed form nothing, so this filter, added when the program starts, drops those messages and
' destroys the window they came for (dropping alone leaves its paint pending for ever).
Namespace My

    Partial Friend Class MyApplication

        Private Sub AddClosedWindowFilter(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            System.Windows.Forms.Application.AddMessageFilter(New ClosedWindowFilter())
        End Sub

        Private Class ClosedWindowFilter
            Implements IMessageFilter

            Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
                Dim target As Control = Control.FromHandle(m.HWnd)
                If target Is Nothing OrElse Not target.IsDisposed Then Return False
                Dim leftover As New NativeWindow()
                leftover.AssignHandle(m.HWnd)
                leftover.DestroyHandle()
                leftover.ReleaseHandle()
                Return True
            End Function

        End Class

    End Class

End Namespace
