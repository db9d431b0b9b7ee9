' The Analog Input AI_1 graph: the frmGraphAI_0 window for input AI1.
Public Class frmGraphAI_1
    Inherits frmGraphAI_0

    Public Sub New()
        MyBase.New(OBJECT_INDEX_E.AI1)
        Me.Name = "frmGraphAI_1"
        Me.Text = "Analog Input AI_1 Graph"
        Me.AI0Label.Text = "AI_1"
        Me.Chart1.Series(0).Name = "AI_1"
    End Sub
End Class
