Public Class frmDatalog
    Public ExportCurrent, ExportTotal As Integer
    Private datastr As String
    Private timeout As Integer

    Private Sub Datalog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
    End Sub

    Private Sub LoadButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadButton.Click
        ' Timer1_Tick stops polling and arms DatalogTimer1 when it sends RL.
        PushComd("RL", "RL")
    End Sub

    Private Sub ExportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportButton.Click
        Dim fname As String

        SaveFileDialog1.Filter = "Text files (*.txt)|*.txt|All files (*.*)|*.*"
        If SaveFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            fname = SaveFileDialog1.FileName
            ' Writing an empty string without append truncates any existing file.
            My.Computer.FileSystem.WriteAllText(fname, "", False)
            ExportTotal = DatalogListBox1.Items.Count
            frmExportDatalogPopUp.Show()
            For ExportCurrent = 1 To ExportTotal
                My.Computer.FileSystem.WriteAllText(fname, DatalogListBox1.Items(ExportCurrent - 1) & vbCrLf, True)
                frmExportDatalogPopUp.UpdateForm()
                ' Lets the bar repaint, and leaves no paint for the form once it is closed.
                Application.DoEvents()
            Next
            frmExportDatalogPopUp.Close()
        End If
    End Sub

    Private Sub EraseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EraseButton.Click
        Dim Message, Title As String
        Dim MyValue As MsgBoxResult

        Message = "Are you sure you want to erase all Datalog Data?"
        Title = "Erase Datalog"

        MyValue = MsgBox(Message, MsgBoxStyle.YesNoCancel + MsgBoxStyle.Exclamation + MsgBoxStyle.MsgBoxSetForeground, Title)
        If MyValue = MsgBoxResult.Yes Then
            ' Timer1_Tick clears KillDatalogFlag when the board acknowledges K.
            KillDatalogFlag = True
            PushComd("K", "K")
            NumberOfLogsLoaded.Text = "0"
            DatalogListBox1.Items.Clear()
            MsgBox("All Datalog Data has been erased.", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxSetForeground, Title)
        End If
    End Sub

    Sub UpdateForm()
        ' No second erase while the board has not yet acknowledged the first.
        EraseButton.Enabled = Not KillDatalogFlag
        ExportButton.Enabled = DatalogListBox1.Items.Count > 0
    End Sub

    Private Sub DatalogTimer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatalogTimer1.Tick

        If DataLogInProgress = False Then
            timeout = 0
            Exit Sub
        End If

        TimerTickCnt = TimerTickCnt + 1
        Timer1TicksCountStatusLabel.Text = "Timer Ticks: " & TimerTickCnt

        If frmJALNODEXMain.SerialPort1.BytesToRead > 4 Then

            ' The timer is stopped during the blocking ReadLine and restarted afterwards.
            DatalogTimer1.Enabled = False
            datastr = frmJALNODEXMain.SerialPort1.ReadLine
            ' Drops the two-character "L:" mark and the CR before the LF.
            datastr = Mid(Replace(datastr, vbCr, ""), 3)
            DatalogListBox1.Items.Add(datastr)
            NumberOfLogsLoaded.Text = Val(NumberOfLogsLoaded.Text) + 1
            timeout = 0
            DatalogTimer1.Enabled = True

        Else
            timeout = timeout + 1
            ' The log has no end marker: it ends after 20 quiet ticks (1 s at 50 ms).
            If timeout > 20 Then
                timeout = 0
                Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                DataLogInProgress = False
                DatalogTimer1.Enabled = False
                ' Polling and graph refresh, stopped when RL was sent, start again.
                frmJALNODEXMain.Timer1.Enabled = True
                frmJALNODEXMain.GraphRefreshTimer.Enabled = True
                frmJALNODEXMain.RefreshGraphs = True
            End If
        End If

    End Sub

    Private Sub Plot_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        DatalogListBox1.Width = Me.Width - 32
        DatalogListBox1.Height = Me.Height - 130
    End Sub

    Private Sub Me_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        Me.BringToFront()
    End Sub

    Private Sub Me_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        Me.SendToBack()
    End Sub

End Class
