' Stand-in for the Windows Forms clean-up of a closed window inside the main window, compiled into the program on
' non-Windows builds only.
' Why: every child window sets MdiParent in its own Load, when its window already exists; Mono then re-creates the
' window and leaves a window registered to the form. Once the form is closed, X events for that window (paint, mouse
' move) reach the disposed form, which throws ObjectDisposedException and ends the program (closing any window,
' Windows > Close All, File > Open). Windows leaves nothing behind, so here each window a child had is destroyed when
' the child is disposed, if it is still registered to it.
Partial Public Class frmJALNODEXMain

    Private Sub WatchMdiChildren(sender As Object, e As ControlEventArgs) Handles Me.ControlAdded
        If TypeOf e.Control Is MdiClient Then AddHandler e.Control.ControlAdded, AddressOf MdiChildAdded
    End Sub

    Private Sub MdiChildAdded(sender As Object, e As ControlEventArgs)
        Dim child As Control = e.Control
        PassUpDownMouseUp(child)
        Dim windows As New List(Of IntPtr)
        If child.IsHandleCreated Then windows.Add(child.Handle)
        AddHandler child.HandleCreated, Sub() windows.Add(child.Handle)
        AddHandler child.Disposed, Sub()
                                       For Each window In windows
                                           If Control.FromHandle(window) Is child Then
                                               Dim leftover As New NativeWindow()
                                               leftover.AssignHandle(window)
                                               leftover.DestroyHandle()
                                               leftover.ReleaseHandle()
                                           End If
                                       Next
                                   End Sub
    End Sub

End Class
