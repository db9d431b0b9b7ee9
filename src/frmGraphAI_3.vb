' The Analog Input AI_3 graph: the frmGraphAI_0 window for input AI3.
Public Class frmGraphAI_3
    Inherits frmGraphAI_0

    Public Sub New()
        MyBase.New(OBJECT_INDEX_E.AI3)
        Me.Name = "frmGraphAI_3"
        Me.Text = "Analog Input AI_3 Graph"
        Me.AI0Label.Text = "AI_3"
        Me.Chart1.Series(0).Name = "AI_3"
    End Sub
End Class
