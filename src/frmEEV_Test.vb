Public Class frmEEV_Test

    Private Sub EEV_Test_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        UpdateTimer.Enabled = True
    End Sub

    Private Sub EEV_Test_Closing(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Closing
        ' Unchecking gives a valve under test back to the board (OS False).
        EEV1Test.Checked = False
        EEV2Test.Checked = False
    End Sub

    ' Checked takes the valve out of service and drives it to the position set below, as the
    ' manual EEV controls on frmSeries_ComW do.
    Private Sub EEV1Test_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EEV1Test.CheckedChanged
        SendBoolean("OS", "EEV1_POS", EEV1Test.Checked)
        If EEV1Test.Checked Then SendFloat("OT", "EEV1_POS", EEV1Position.Value)
    End Sub

    Private Sub EEV2Test_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EEV2Test.CheckedChanged
        SendBoolean("OS", "EEV2_POS", EEV2Test.Checked)
        If EEV2Test.Checked Then SendFloat("OT", "EEV2_POS", EEV2Position.Value)
    End Sub

    Private Sub EEV1Position_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EEV1Position.ValueChanged
        If EEV1Test.Checked Then SendFloat("OT", "EEV1_POS", EEV1Position.Value)
    End Sub

    Private Sub EEV2Position_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EEV2Position.ValueChanged
        If EEV2Test.Checked Then SendFloat("OT", "EEV2_POS", EEV2Position.Value)
    End Sub

    ' The main form does not update this window, so it reads the polled positions itself.
    Private Sub UpdateTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateTimer.Tick
        EEV1Actual.Text = FormatNumber(obj(OBJECT_INDEX_E.EEV1_POS).SingleValue, 0)
        EEV2Actual.Text = FormatNumber(obj(OBJECT_INDEX_E.EEV2_POS).SingleValue, 0)
    End Sub

End Class
