' The program's forms are default instances shared by every test, so the tests run one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

Module TestSetup
    ' Everything queued for the board, oldest first, taken off the packet layer's queue.
    Function Queued() As List(Of String)
        Dim sent As New List(Of String)
        While PopComd()
            sent.Add(SetPropertyComd)
        End While
        Return sent
    End Function

    ' Title of the last message box answered by Answer.
    Public AnsweredTitle As String

    ' Clicks the named button (OK, Cancel...) of the next message box the program shows, which would
    ' otherwise wait for a user; gives up after 5 s if none comes. What the timers of windows other tests
    ' left open queue while the box waits is dropped (the box comes before anything its action sends).
    Sub Answer(ByVal button As String)
        AnsweredTitle = Nothing
        Dim ticks As Integer
        Dim t As New Timer() With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               ticks += 1
                               If ticks > 50 Then t.Dispose()
                               For Each box In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                   For Each b In box.Controls.OfType(Of Button)().Where(Function(c) c.Text = button).ToList()
                                       t.Dispose()
                                       AnsweredTitle = box.Text
                                       Queued()
                                       b.PerformClick()
                                   Next
                               Next
                           End Sub
        t.Start()
    End Sub
End Module
