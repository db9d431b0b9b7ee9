' The Analog Input AI_2 graph: the frmGraphAI_0 window for input AI2.
Public Class frmGraphAI_2
    Inherits frmGraphAI_0

    Public Sub New()
        MyBase.New(OBJECT_INDEX_E.AI2)
        Me.Name = "frmGraphAI_2"
        Me.Text = "Analog Input AI_2 Graph"
        Me.AI0Label.Text = "AI_2"
        Me.Chart1.Series(0).Name = "AI_2"
    End Sub
End Class
