' Plots two vapor line temperatures, read from obj(37) and obj(38), as running chart series and
' shows each value beside a unit label. UpdateForm does all the sampling. Each call adds one point
' to every enabled series, so the caller sets how fast the chart grows. The second line's controls
' are shown or hidden again only when Gen2_Objects.ParameterChanged differs from the copy kept
' here. Load and Clear both reset the start stamp and then call UpdateForm once.
Option Strict On

Public Class frmGraphVaporLines

    ''' <summary>
    ''' Last ParameterChanged value seen; a mismatch makes UpdateForm decide again whether the
    ''' second line is shown.
    ''' </summary>
    Dim OldParameterChanged As UShort
    ''' <summary>
    ''' Set only by double-clicking the first reading and never cleared here, so later parameter
    ''' changes keep the second line visible.
    ''' </summary>
    Dim ShowVapor2 As Boolean


    '-------------------------------------------------------------------------------
    '   This subroutine handles program initialization.
    '-------------------------------------------------------------------------------
    Private Sub frmGraphVaporLines_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.MdiParent = frmJALNODEXMain
        ' Starting from a value other than the current counter makes the first UpdateForm set the
        ' second line's visibility.
        OldParameterChanged = Gen2_Objects.ParameterChanged + CUShort(2)
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        Call Me.UpdateForm()

    End Sub

    '-------------------------------------------------------------------------------
    '   This subroutine handles updating the display forms data
    '-------------------------------------------------------------------------------
    Public Sub UpdateForm()

        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text

        'convert EEV from F to C
        If CheckBitParameter(6, 9) = True Then
            EEV1VaporLine.Text = FormatNumber(((obj(37).SingleValue - 32) * 5 / 9), 1)
            EEV2VaporLine.Text = FormatNumber(((obj(38).SingleValue - 32) * 5 / 9), 1)
            UnitsLabel2.Text = "°C"
            UnitsLabel4.Text = "°C"
        Else
            EEV1VaporLine.Text = FormatNumber(obj(37).SingleValue, 1)
            EEV2VaporLine.Text = FormatNumber(obj(38).SingleValue, 1)
            UnitsLabel2.Text = "°F"
            UnitsLabel4.Text = "°F"
        End If

        ' "NC" replaces the reading, so it parses as 0 and a disconnected sensor plots as 0 rather
        ' than leaving a gap.
        If CheckTSFault(TS_FAULTS_E.TS1_FAULT) = True Then EEV1VaporLine.Text = "NC"
        If CheckTSFault(TS_FAULTS_E.TS2_FAULT) = True Then EEV2VaporLine.Text = "NC"
        'EEV1 vapor line is plotted if its check box is checked
        If EEV1VaporLineChkBox.Checked = True Then
            Me.Chart1.Series("Vapor Line 1").Enabled = True
            ' The chart gains one point per call and is never trimmed, so it keeps growing until
            ' Clear is pressed.
            Me.Chart1.Series("Vapor Line 1").Points.AddY(ParseShown(EEV1VaporLine.Text))

        Else
            ' Disabling hides the series but keeps its points; samples taken while unchecked are
            ' not recorded, so the plot simply joins across that time.
            Me.Chart1.Series("Vapor Line 1").Enabled = False
        End If


        If EEV2VaporLineChkBox.Checked = True Then
            Me.Chart1.Series("Vapor Line 2").Enabled = True
            Me.Chart1.Series("Vapor Line 2").Points.AddY(ParseShown(EEV2VaporLine.Text))
        Else
            Me.Chart1.Series("Vapor Line 2").Enabled = False
        End If

        Dim index As UShort
        ' Re-evaluates only when the parameter counter has changed, so the user's checkbox choice
        ' holds until then.
        If OldParameterChanged <> Gen2_Objects.ParameterChanged Then
            OldParameterChanged = Gen2_Objects.ParameterChanged

            ' With the first EEPROM parameter at 18, 20 or 21, bit 12 of parameter 6 shows the
            ' second line; otherwise only the debug flag or the double-click flag can show it.
            index = Gen2_Objects.eepromparameters(0)

            Select Case (index)
                Case 18, 20, 21
                    If (CheckBitParameter(6, 12) = True) Then
                        EEV2VaporLineChkBox.Visible = True
                        ' Checking the box enables plotting on the next call and also raises the
                        ' resize handler through CheckedChanged.
                        EEV2VaporLineChkBox.Checked = True
                        EEV2VaporLine.Visible = True
                        UnitsLabel4.Visible = True
                    Else
                        If (Gen2_Objects.DebugManualTemps = True) Or (ShowVapor2 = True) Then
                            EEV2VaporLineChkBox.Visible = True
                            EEV2VaporLineChkBox.Checked = True
                            EEV2VaporLine.Visible = True
                            UnitsLabel4.Visible = True
                        Else
                            EEV2VaporLineChkBox.Visible = False
                            ' Unchecking along with hiding stops the hidden series from collecting
                            ' points.
                            EEV2VaporLineChkBox.Checked = False
                            EEV2VaporLine.Visible = False
                            UnitsLabel4.Visible = False
                        End If

                    End If

                Case Else
                    If Gen2_Objects.DebugManualTemps = True Or ShowVapor2 = True Then
                        EEV2VaporLineChkBox.Visible = True
                        EEV2VaporLineChkBox.Checked = True
                        EEV2VaporLine.Visible = True
                        UnitsLabel4.Visible = True
                    Else
                        EEV2VaporLineChkBox.Visible = False
                        EEV2VaporLineChkBox.Checked = False
                        EEV2VaporLine.Visible = False
                        UnitsLabel4.Visible = False
                    End If
            End Select
        End If
    End Sub

    '-------------------------------------------------------------------------------
    '   This subroutine clears the graph screen
    '-------------------------------------------------------------------------------
    Private Sub ClearButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearButton.Click

        ' Removes points from the front until the series is empty.
        While Me.Chart1.Series("Vapor Line 1").Points.Count <> 0
            Me.Chart1.Series("Vapor Line 1").Points.RemoveAt(0)
        End While

        While Me.Chart1.Series("Vapor Line 2").Points.Count <> 0
            Me.Chart1.Series("Vapor Line 2").Points.RemoveAt(0)
        End While

        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        ' Adds the first point of the new run at once.
        Call Me.UpdateForm()

    End Sub


    '-------------------------------------------------------------------------------
    '   This subroutine detects when the form is resized and fits the chart
    '   to the new size.
    '-------------------------------------------------------------------------------
    Private Sub Graph_EEV_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize, EEV2VaporLineChkBox.CheckedChanged
        ' Leaves a 55-pixel margin; it also runs when the second line's checkbox changes.
        Chart1.Height = Me.Height - 55
        Chart1.Width = Me.Width - 55
    End Sub

    Private Sub Me_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click, Chart1.Click
        ' A single click raises this MDI child above the others, and a double click lowers it.
        Me.BringToFront()
    End Sub

    Private Sub Me_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DoubleClick, Chart1.DoubleClick
        Me.SendToBack()
    End Sub

    Private Sub EEV1VaporLine_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles EEV1VaporLine.DoubleClick
        ' Shows the second line at once and sets the flag that keeps it shown through later
        ' parameter changes.
        ShowVapor2 = True
        EEV2VaporLineChkBox.Visible = True
        EEV2VaporLineChkBox.Checked = True
        EEV2VaporLine.Visible = True
        UnitsLabel4.Visible = True
    End Sub
End Class
