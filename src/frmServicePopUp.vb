''' <summary>
''' Handles its own Load event, but the handler does nothing, so loading runs no code of its own.
''' </summary>
Public Class frmServicePopUp


    Private Sub ServicePopUp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
End Class
