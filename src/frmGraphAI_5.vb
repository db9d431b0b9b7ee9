' The Analog Input AI_5 graph: the frmGraphAI_0 window for input AI5.
Public Class frmGraphAI_5
    Inherits frmGraphAI_0

    Public Sub New()
        MyBase.New(OBJECT_INDEX_E.AI5)
        Me.Name = "frmGraphAI_5"
        Me.Text = "Analog Input AI_5 Graph"
        Me.AI0Label.Text = "AI_5"
        Me.Chart1.Series(0).Name = "AI_5"
    End Sub
End Class
