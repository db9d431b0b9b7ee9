Public Class frmGraphAI_5
    Private Sub frmGraphAI_5_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        ' The caption shows the input's name and unit, which the board sends only when asked.
        PushComd("RN", "RN " & Trim(Str(OBJECT_INDEX_E.AI5)))
        PushComd("RU", "RU " & Trim(Str(OBJECT_INDEX_E.AI5)))
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub

    Sub UpdateForm()
        Dim UnitIndex As Integer

        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text

        AI5Label.Text = obj(OBJECT_INDEX_E.AI5).devName
        ' GetUnitIndex gives -1 for a unit not in UnitNames (or not read yet): the label stays.
        UnitIndex = GetUnitIndex(obj(OBJECT_INDEX_E.AI5).unit)
        If UnitIndex >= 0 Then UnitsLabel1.Text = UnitNames(UnitIndex).name
        AI5.Text = FormatNumber(obj(OBJECT_INDEX_E.AI5).SingleValue, 2)

        Chart1.Series("AI_5").Points.AddY(obj(OBJECT_INDEX_E.AI5).SingleValue)

    End Sub
    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        While Chart1.Series("AI_5").Points.Count <> 0
            Chart1.Series("AI_5").Points.RemoveAt(0)
        End While

        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub

    Private Sub Chart1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Chart1.Height = Me.Height - 60
        Chart1.Width = Me.Width - 20
    End Sub

    Private Sub Me_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click, Chart1.Click
        Me.BringToFront()
    End Sub

    Private Sub Me_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DoubleClick, Chart1.DoubleClick
        Me.SendToBack()
    End Sub

End Class
