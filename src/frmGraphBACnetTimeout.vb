''' <summary>
''' Plots a BACnet timeout value over time in a child window of frmJALNODEXMain. Loading the form
''' stamps the start time, sets frmModbusWattnode's AutoRefresh to index 1 and draws the first
''' point. Each UpdateForm call shows the refresh rate, plus the MAC and instance number taken from
''' eepromparameters, then appends SysTimers(43) as a new chart point. Clear empties the series,
''' restamps the start time and plots a fresh point.
''' </summary>
Public Class frmGraphBACnetTimeout

    Dim InstanceNoHigh As UInt16
    Dim InstanceNoLow As UInt16
    Dim InstanceNo As UInt32

    Private Sub Plot_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.MdiParent = frmJALNODEXMain
        StartedTimeDateStamp.Text = "Started: " + FormatDateTime(Now(), DateFormat.GeneralDate)
        frmModbusWattnode.AutoRefresh.SelectedIndex = 1
        UpdateForm()
    End Sub
    Public Sub UpdateForm()

        RefreshRate.Text = "Refresh: " + frmJALNODEXMain.GraphRefreshRate.Text

        MACLAbel.Text = "MAC: " & Str(eepromparameters(127))

        InstanceNoLow = eepromparameters(129)
        InstanceNoHigh = eepromparameters(130)

        ' The instance number joins two 16-bit words, for example high 1 and low 5 gives 65541; a
        ' zero high word leaves the low word as it is.
        If InstanceNoHigh = 0 Then
            InstanceNo = InstanceNoLow
        Else
            InstanceNo = CUInt(InstanceNoHigh) * 65536UI + InstanceNoLow
        End If

        InstanceLabel.Text = "Instance: " & Str(InstanceNo)

        Timeout.Text = TimeToStrMins(SysTimers(43))

        Chart1.Series("BACnet Timeout").Enabled = True
        Chart1.Series("BACnet Timeout").Points.AddY(SysTimers(43))

    End Sub


    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click

        ' Removes points from the front until the series is empty.
        While Chart1.Series("BACnet Timeout").Points.Count <> 0
            Chart1.Series("BACnet Timeout").Points.RemoveAt(0)
        End While
        StartedTimeDateStamp.Text = "Started: " + FormatDateTime(Now(), DateFormat.GeneralDate)
        UpdateForm()

    End Sub

    Private Sub Plot_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Chart1.Height = Me.Height - 60
        Chart1.Width = Me.Width - 46
    End Sub

    Private Sub Me_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click, Chart1.Click
        Me.BringToFront()
    End Sub

    Private Sub Me_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick, Chart1.DoubleClick
        Me.SendToBack()
    End Sub
End Class
