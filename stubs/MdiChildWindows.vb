' Stand-in for how Windows Forms opens and closes a window inside the main window, compiled into the program on
' non-Windows builds only.
' Why: every child window sets MdiParent in its own Load. Mono raises Load while it creates the window, and setting
' MdiParent there re-creates it: (1) inside that, Load is raised a second time, whose end the first Load then runs
' again, so what Load set up is done twice or undone (rows cleared, RN/RU sent twice); (2) the first creation then
' ends by setting the window's handle to none although the re-created window stands, so the next use of the handle
' makes a third window, into which only the visible controls move (a row shown later stays hidden in the second).
' Windows raises Load once and keeps one window. Here the main window, as such a child is added while its Load runs,
' drops its Load handlers, and at the child's next layout gives it back the re-created window.
' (3) After Close events still reach the child: X events (paint, mouse move) for a window left registered to it, and
' the window manager's LocationChanged when Load closes the window (frmParameters on No), which throw and end the
' program. Windows sends nothing to a closed window, so here each window still registered to a disposed child is
' destroyed and taken out of the window table, and the child's event handlers are dropped.
' (4) When the program sets a maximised child's size (frmGraphOutputSignals at each refresh), Mono sizes its window and
' maximises it again, then takes the first size arriving from the X server for a resize by the user
' (WM_SYSCOMMAND SC_SIZE), which closes the main menu's open list. A child has no window manager's frame; the user
' moves and sizes it with the mouse, whose click closes the menus anyway. So a child gets no SC_SIZE or SC_MOVE.
' (5) A child opened while another is maximised is maximised as it is added: Mono then waits for a show message that
' its re-created window never gets (the program hung or the window stayed blank), and uses the window's handle before
' the next layout, so the third window is made there. Windows opens it maximised with all its controls. Here the wait
' is not begun, and at the next layout the controls left in the re-created window move into the third, which stays.
Imports System.ComponentModel
Imports System.Reflection

Partial Public Class frmJALNODEXMain

    Private Sub WatchMdiChildren(sender As Object, e As ControlEventArgs) Handles Me.ControlAdded
        If TypeOf e.Control Is MdiClient Then AddHandler e.Control.ControlAdded, AddressOf MdiChildAdded
    End Sub

    Private Sub MdiChildAdded(sender As Object, e As ControlEventArgs)
        Dim child As Control = e.Control
        PassUpDownMouseUp(child)
        child.WindowTarget = New NoSizeMoveCommand(child.WindowTarget)
        If child.Created Then
            EventsOf(child)(GetType(Form).GetField("LoadEvent", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)) = Nothing
            Dim keep As LayoutEventHandler = Nothing
            keep = Sub(s, ev) If KeepWindow(child) Then RemoveHandler child.Layout, keep
            AddHandler child.Layout, keep
            GetType(Form).GetField("waiting_showwindow", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(child, False)
        End If
        AddHandler child.Disposed, Sub() Forget(child)
    End Sub

    Private Class NoSizeMoveCommand
        Implements IWindowTarget
        Private ReadOnly target As IWindowTarget

        Sub New(ByVal target As IWindowTarget)
            Me.target = target
        End Sub

        Public Sub OnHandleChange(ByVal newHandle As IntPtr) Implements IWindowTarget.OnHandleChange
            target.OnHandleChange(newHandle)
        End Sub

        Public Sub OnMessage(ByRef m As Message) Implements IWindowTarget.OnMessage
            If m.Msg = &H112 AndAlso (m.WParam.ToInt32() = &HF000 OrElse m.WParam.ToInt32() = &HF010) Then Return      ' WM_SYSCOMMAND SC_SIZE, SC_MOVE
            target.OnMessage(m)
        End Sub
    End Class

    Private Shared Function EventsOf(ByVal c As Component) As EventHandlerList
        Return CType(GetType(Component).GetProperty("Events", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(c), EventHandlerList)
    End Function

    ' Mono's table of windows, by handle, each naming the control its messages go to.
    Private Shared ReadOnly WindowTable As Hashtable = CType(GetType(NativeWindow).GetField("window_collection", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing), Hashtable)

    Private Shared Function WindowsOf(ByVal child As Control) As List(Of IntPtr)
        SyncLock WindowTable
            Return WindowTable.Keys.Cast(Of IntPtr)().Where(Function(w) Control.FromHandle(w) Is child).ToList()
        End SyncLock
    End Function

    ' Whether the child's window is settled, so that its later layouts need nothing of this.
    Private Shared Function KeepWindow(ByVal child As Control) As Boolean
        If child.IsDisposed Then Return True
        Dim windows = WindowsOf(child)
        If child.IsHandleCreated Then
            ' Opened maximised, the child's window was used before this layout, so Mono made a third one and moved only
            ' the visible controls into it: the others move there too, and the re-created window goes.
            Dim leftovers = windows.Where(Function(w) w <> child.Handle).ToList()
            If leftovers.Count = 0 Then Return False
            Dim setParent = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUI").GetMethod("SetParent", BindingFlags.Static Or BindingFlags.NonPublic)
            For Each c In child.Controls.Cast(Of Control)().Where(Function(x) x.IsHandleCreated).Reverse()     ' bottom first, keeping their order
                setParent.Invoke(Nothing, {c.Handle, child.Handle})
            Next
            For Each leftover In leftovers
                XDestroy(HwndType.GetMethod("ObjectFromHandle").Invoke(Nothing, {leftover}))
                SyncLock WindowTable
                    WindowTable.Remove(leftover)
                End SyncLock
            Next
            Return True
        End If
        If windows.Count = 0 Then Return False
        CType(GetType(Control).GetField("window", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(child), NativeWindow).AssignHandle(windows(0))
        ' The controls' windows of the first creation, already given up, were moved into this window: destroyed here.
        Dim window = HwndType.GetMethod("ObjectFromHandle").Invoke(Nothing, {windows(0)})
        Dim all = CType(HwndType.GetField("windows", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing), Hashtable)
        Dim given As List(Of Object)
        SyncLock all
            given = all.Values.Cast(Of Object)().Distinct().Where(Function(h) HwndField("parent").GetValue(h) Is window AndAlso CBool(HwndField("zombie").GetValue(h))).ToList()
        End SyncLock
        For Each h In given
            XDestroy(h)
        Next
        Return True
    End Function

    Private Shared ReadOnly HwndType As Type = GetType(Control).Assembly.GetType("System.Windows.Forms.Hwnd")

    Private Shared Function HwndField(ByVal name As String) As FieldInfo
        Return HwndType.GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic)
    End Function

    Private Shared ReadOnly X11 As Type = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUIX11")
    Private Shared ReadOnly XDestroyWindow As MethodInfo = X11.GetMethod("XDestroyWindow", BindingFlags.Static Or BindingFlags.NonPublic)

    ' Destroys the X window of one of Mono's window records, and nothing else.
    Private Shared Sub XDestroy(ByVal h As Object)
        Dim display = X11.GetField("DisplayHandle", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        XDestroyWindow.Invoke(Nothing, {display, HwndField("whole_window").GetValue(h)})
    End Sub

    Private Shared Sub Forget(ByVal child As Control)
        For Each window In WindowsOf(child)
            Dim leftover As New NativeWindow()
            leftover.AssignHandle(window)
            leftover.DestroyHandle()
            leftover.ReleaseHandle()
            SyncLock WindowTable
                WindowTable.Remove(window)
            End SyncLock
        Next
        EventsOf(child).Dispose()
    End Sub

End Class
