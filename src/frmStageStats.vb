''' <summary>
''' Shows start counts, run hours and starts per hour for two compressor stages, using
''' eepromparameters slots 100 and 99 for stage 1 and 102 and 101 for stage 2. Loading the form
''' sends a parameter read request, and each reset button writes zeros to its stage's two slots
''' after a Yes and then sends another read. The public UpdateForm fills the labels from those
''' slots. OldParameterChanged holds the last ParameterChanged value seen, so the stage 2 group and
''' form height are only recalculated when that value changes.
''' </summary>
Public Class frmStageStats
    Dim OldParameterChanged As UInt16
    Private Sub Fan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        Call SendReadParameters()
    End Sub


    Private Sub ResetStage1Button_Click(sender As System.Object, e As System.EventArgs) Handles ResetStage1Button.Click
        Dim reply As MsgBoxResult
        Dim message As String
        Dim title As String
        message = "                                  Reset Stage 1 Stats to 0?" & vbCr & _
                  vbCr & "WARNING: This should only be reset during a compressor replacement."
        title = "Reset Stage 1 Stats"
        ' Only Yes resets; No and Cancel both lead to the unchanged message.
        reply = MsgBox(message, MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Exclamation, title)
        If reply = MsgBoxResult.Yes Then
            Call ChangeParameterValue(100, 0)
            Call ChangeParameterValue(99, 0)
            MsgBox("Stage 1 Stats Reset to 0", vbInformation + vbOKOnly + MsgBoxStyle.MsgBoxSetForeground, title)
        Else
            MsgBox("Stage 1 Stats Unchanged.", vbInformation + vbOKOnly + MsgBoxStyle.MsgBoxSetForeground, title)
        End If
        ' The re-read runs whether or not a reset happened, so the labels are refilled from the
        ' device's values.
        Call SendReadParameters()
    End Sub

    Private Sub ResetStage2Button_Click(sender As System.Object, e As System.EventArgs) Handles ResetStage2Button.Click
        Dim reply As MsgBoxResult
        Dim message As String
        Dim title As String
        message = "                                  Reset Stage 2 Stats to 0?" & vbCr & _
                  vbCr & "WARNING: This should only be reset during a compressor replacement."
        title = "Reset Stage 2 Stats"
        reply = MsgBox(message, MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Exclamation, title)
        If reply = MsgBoxResult.Yes Then
            Call ChangeParameterValue(102, 0)
            Call ChangeParameterValue(101, 0)
            MsgBox("Stage 2 Stats Reset to 0", vbInformation + vbOKOnly + MsgBoxStyle.MsgBoxSetForeground, title)
        Else
            MsgBox("Stage 2 Stats Unchanged.", vbInformation + vbOKOnly + MsgBoxStyle.MsgBoxSetForeground, title)
        End If
        Call SendReadParameters()
    End Sub

    Public Sub UpdateForm()


        Compressor1Starts.Text = eepromparameters(100)
        Compressor1RunHours.Text = eepromparameters(99)
        ' Zero hours shows 0 instead of dividing by zero.
        If CDbl(Compressor1RunHours.Text) = 0 Then
            Compressor1StartsHR.Text = 0
        Else
            ' For example, 250 starts over 50 hours gives 5.0.
            Compressor1StartsHR.Text = FormatNumber(CDbl(Compressor1Starts.Text) / CDbl(Compressor1RunHours.Text), 1)
        End If
        ' Ratios above 100 are shown as 0, so 1000 starts in 5 hours gives 200 and displays 0.
        If Compressor1StartsHR.Text > 100 Then Compressor1StartsHR.Text = 0

        Compressor2Starts.Text = eepromparameters(102)
        Compressor2RunHours.Text = eepromparameters(101)
        If CDbl(Compressor2RunHours.Text) = 0 Then
            Compressor2StartsHR.Text = 0
        Else
            Compressor2StartsHR.Text = FormatNumber(CDbl(Compressor2Starts.Text) / CDbl(Compressor2RunHours.Text), 1)
        End If
        If Compressor2StartsHR.Text > 100 Then Compressor2StartsHR.Text = 0

        ' The values above refresh on every call, but the layout below is only redone when
        ' ParameterChanged differs from the last value handled.
        If OldParameterChanged = ParameterChanged Then Exit Sub
        OldParameterChanged = ParameterChanged

        ' When the bit test passes, the stage 2 group is shown and the form is 242 tall; otherwise
        ' the group is hidden and the form is 142 tall.
        If CheckBitParameter(6, 12) = True Then
            Stage2Group.Visible = True
            Me.Size = New System.Drawing.Size(236, 242)
        Else
            Stage2Group.Visible = False
            Me.Size = New System.Drawing.Size(236, 142)
        End If

    End Sub

End Class
