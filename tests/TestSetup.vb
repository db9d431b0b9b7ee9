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
End Module
