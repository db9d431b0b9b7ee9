Namespace My
    Partial Friend Class MyApplication
        ' The main window is the MDI parent; every child sets MdiParent to this same default instance.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ALLETO.frmJALNODEXMain
        End Sub
    End Class
End Namespace
