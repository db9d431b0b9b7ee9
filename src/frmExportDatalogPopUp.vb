''' <summary>
''' Shows export progress in a child window of frmJALNODEXMain: UpdateForm divides frmDatalog's
''' current export count by its total and displays the result as a percentage.
''' </summary>
Public Class frmExportDatalogPopUp
    Public ExportRatio As Double
    Dim x As Integer
    Dim y As Integer
    Private Sub frmExportDatalogPopUp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
    End Sub
    Public Sub UpdateForm()

        x = frmDatalog.ExportCurrent
        y = frmDatalog.ExportTotal
        ExportRatio = frmDatalog.ExportCurrent / frmDatalog.ExportTotal
        ' Clamping keeps the bar value between 0 and 100.
        If ExportRatio < 0 Then ExportRatio = 0
        If ExportRatio > 1 Then ExportRatio = 1
        ExportProgressBar.Value = CInt(ExportRatio * 100)
    End Sub

End Class
