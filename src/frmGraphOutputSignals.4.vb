' Keeps the form's eighteen signal charts sized to the form and brings the form forward when it is
' clicked. On every Resize, each chart's width is set to the form's current outer width minus one
' shared margin. A click on the form itself or on any of the eighteen charts runs the same
' handler.
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class frmGraphOutputSignals
    Inherits System.Windows.Forms.Form

    ' *******************************************************************
    ' Declarations
    ' *******************************************************************

    ' *******************************************************************
    ' Methods
    ' *******************************************************************

    Private Sub Plot_Resize(ByVal sender As Object, _
    ByVal e As System.EventArgs) _
    Handles Me.Resize

        ' One margin is used for every chart, so all charts stay equally wide; for example, a
        ' 900-pixel form gives charts 815 pixels wide.
        Dim FIXBORDERVALUE As UShort = 85

        ' Only widths change here, so chart heights and positions stay as they were.
        DO0Chart.Width = Me.Width - FIXBORDERVALUE
        DO1Chart.Width = Me.Width - FIXBORDERVALUE
        DO2Chart.Width = Me.Width - FIXBORDERVALUE
        DO3Chart.Width = Me.Width - FIXBORDERVALUE
        ICRChart.Width = Me.Width - FIXBORDERVALUE
        L1Chart.Width = Me.Width - FIXBORDERVALUE
        L2Chart.Width = Me.Width - FIXBORDERVALUE
        L3Chart.Width = Me.Width - FIXBORDERVALUE
        L4Chart.Width = Me.Width - FIXBORDERVALUE
        L5Chart.Width = Me.Width - FIXBORDERVALUE
        L6Chart.Width = Me.Width - FIXBORDERVALUE
        SHChart.Width = Me.Width - FIXBORDERVALUE
        STAGE1Chart.Width = Me.Width - FIXBORDERVALUE
        STAGE2Chart.Width = Me.Width - FIXBORDERVALUE
        RV1Chart.Width = Me.Width - FIXBORDERVALUE
        RV2Chart.Width = Me.Width - FIXBORDERVALUE
        SOL1Chart.Width = Me.Width - FIXBORDERVALUE
        SOL2Chart.Width = Me.Width - FIXBORDERVALUE

    End Sub

    ' ********************************************
    ' Bring form to front if clicked on it
    '
    ' Inputs:
    '       sender, e
    '
    ' ********************************************
    Private Sub Me_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click, SHChart.Click, L6Chart.Click, L5Chart.Click, L4Chart.Click, L3Chart.Click, L2Chart.Click, L1Chart.Click, SOL2Chart.Click, SOL1Chart.Click, RV2Chart.Click, RV1Chart.Click, STAGE2Chart.Click, STAGE1Chart.Click, DO3Chart.Click, DO2Chart.Click, DO1Chart.Click, DO0Chart.Click, ICRChart.Click

        ' Moves this form to the front of the z-order so it is drawn above the windows that share
        ' its parent.
        Me.BringToFront()

    End Sub

End Class
