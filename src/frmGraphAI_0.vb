Public Class frmGraphAI_0
    ' The analog input this window graphs; frmGraphAI_1 to frmGraphAI_5 are this window for AI1 to AI5.
    Private ReadOnly Input As OBJECT_INDEX_E

    Public Sub New()
        Me.New(OBJECT_INDEX_E.AI0)
    End Sub

    Friend Sub New(ByVal input As OBJECT_INDEX_E)
        InitializeComponent()
        Me.Input = input
    End Sub

    Private Sub frmGraphAI_0_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        ' The caption shows the input's name and unit, which the board sends only when asked.
        PushComd("RN", "RN " & Trim(Str(Input)))
        PushComd("RU", "RU " & Trim(Str(Input)))
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub

    Sub UpdateForm()
        Dim UnitIndex As Integer

        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text

        AI0Label.Text = obj(Input).devName
        ' GetUnitIndex gives -1 for a unit not in UnitNames (or not read yet): the label stays.
        UnitIndex = GetUnitIndex(obj(Input).unit)
        If UnitIndex >= 0 Then UnitsLabel1.Text = UnitNames(UnitIndex).name
        AI0.Text = FormatNumber(obj(Input).SingleValue, 2)

        Chart1.Series(0).Points.AddY(obj(Input).SingleValue)

    End Sub
    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        While Chart1.Series(0).Points.Count <> 0
            Chart1.Series(0).Points.RemoveAt(0)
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
