' The Analog Input AI_4 graph: the frmGraphAI_0 window for input AI4.
Public Class frmGraphAI_4
    Inherits frmGraphAI_0

    Public Sub New()
        MyBase.New(OBJECT_INDEX_E.AI4)
        Me.Name = "frmGraphAI_4"
        Me.Text = "Analog Input AI_4 Graph"
        Me.AI0Label.Text = "AI_4"
        Me.Chart1.Series(0).Name = "AI_4"
    End Sub
End Class
