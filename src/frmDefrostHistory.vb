''' <summary>
''' Shows a defrost log read from the main form's serial port, together with the live defrost
''' status. Refresh passes "RD" to PushComd. While DefrostLogInProgress is true, DefrostTimer1 adds
''' each received line to DefrostListBox1 and counts it in NumberOfRecords. When the line stops
''' arriving, the timer calls DefrostParseListBox to split each line at its tabs into DefrostTable
''' and add a Celsius column. UpdateForm fills the countdown labels from SysTimers and picks a
''' status message from obj(88). Export writes the table to a text file, and Erase passes "RDE" to
''' PushComd and clears the table.
''' </summary>
Public Class frmDefrostHistory
    ''' <summary>
    ''' Holds the most recent line read from the serial port, with its first two characters removed.
    ''' </summary>
    Private datastr As String
    ''' <summary>
    ''' Counts consecutive ticks with no data. It is zeroed whenever logging is idle or a line
    ''' arrives.
    ''' </summary>
    Private timeout As Integer
    Private reccnt As Integer

    Private Sub DefrostData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.MdiParent = frmJALNODEXMain
    End Sub
    Private Sub RefreshButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshButton.Click

        PushComd("RD", "RD")
    End Sub
    Private Sub ExportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportButton.Click

        Dim r, c As Integer
        Dim fname As String
        Dim defroststr As String

        SaveFileDialog1.Filter = "Text files (*.txt)|*.txt|All files (*.*)|*.*"
        If SaveFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            fname = SaveFileDialog1.FileName
            r = 0
            c = 0

            ' CREATE A NEW FILE TO STORE THE LOGGED DATA

            defroststr = ""
            ' Writing an empty string with append off creates or empties the file, so each row
            ' below can be appended to it.
            My.Computer.FileSystem.WriteAllText(fname, defroststr, False)

            ' UPDATE THE FILE WITH THE CONTENTS OF THE TABLE ONE LINE AT A TIME

            Do
                Do
                    ' Every cell except Outdoor(C) already ends in a tab, so joining the cells
                    ' gives one tab-separated line per row.
                    defroststr = defroststr + DefrostTable(c, r).Value
                    c = c + 1
                Loop While c < DefrostTable.ColumnCount
                defroststr = defroststr + vbCrLf
                My.Computer.FileSystem.WriteAllText(fname, defroststr, True)
                defroststr = ""
                r = r + 1
                c = 0
            Loop While r < DefrostTable.Rows.Count - 1

            My.Computer.FileSystem.WriteAllText(fname, "", True)

        End If

    End Sub
    Private Sub EraseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EraseButton.Click
        Dim Message, Title As String
        Dim MyValue As MsgBoxResult

        ' Set prompt.
        Message = "Are you sure you want to erase the Defrost History?"
        ' Set title.
        Title = "Erase Defrost History"

        ' Only Yes erases anything. No and Cancel both fall through and do nothing.
        MyValue = MsgBox(Message, MsgBoxStyle.YesNoCancel + MsgBoxStyle.Exclamation + MsgBoxStyle.MsgBoxSetForeground, Title)
        If MyValue = MsgBoxResult.Yes Then    ' User chose Yes.
            PushComd("RDE", "RDE")
            ' Zeroing the count makes the next parse add the "NO DATA" row.
            NumberOfRecords.Text = 0
            DefrostTable.Rows.Clear()
            MsgBox("Defrost History has been erased.", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxSetForeground, Title)
        Else    ' User chose No.
        End If
    End Sub

    Sub UpdateForm()

        ' A zero timer is shown as "0:00" directly instead of being formatted.
        If SysTimers(11) = 0 Then
            DefrostTimer.Text = "0:00"
        Else
            DefrostTimer.Text = TimeToStrMins(SysTimers(11))
        End If
        If SysTimers(10) = 0 Then
            WaitToDefrostTimer.Text = "0:00"
        Else
            WaitToDefrostTimer.Text = TimeToStrMins(SysTimers(10))
        End If
        If SysTimers(13) = 0 Then
            HoldValvesTimer.Text = "0:00"
        Else
            HoldValvesTimer.Text = TimeToStrMins(SysTimers(13))
        End If

        ' States 1 and 4 through 8 append the label text set just above, so the timers must be
        ' written before this runs.
        Select Case obj(88).IntValue

            Case 0
                DefrostState.Text = "Defrost Off."

            Case 1
                DefrostState.Text = "Waiting to re-check Low Pressure... " & WaitToDefrostTimer.Text

            Case 2
                DefrostState.Text = "Defrost Starting."

            Case 3
                DefrostState.Text = "Waiting for EEV's..."

            Case 4
                DefrostState.Text = "Waiting for pressures to equalize... " & HoldValvesTimer.Text

            Case 5
                DefrostState.Text = "Defrosting for..." & DefrostTimer.Text

            Case 6, 7
                DefrostState.Text = "Completing Defrost Cycle... " & DefrostTimer.Text

            Case 8
                DefrostState.Text = "Defrost Disabled for..." & DefrostTimer.Text

            Case Else
                DefrostState.Text = "Defrost State Unknown."

        End Select
    End Sub

    Private Sub DefrostParseListBox()
        Dim lbstr, datstr As String
        Dim newptr, tabnumber, dash As Integer
        Dim tempF, tempC As Double
        Dim scan_index, rowno As UInt16

        scan_index = 0
        ' Data starts at row 1 because row 0 holds the hidden titles.
        rowno = 1

        ExportButton.Enabled = False
        DefrostTable.Rows.Clear()
        DefrostTable.Refresh()

        ' CREATE FIRST LINE WITH THE TITLES

        DefrostTable.Rows.Add()
        ' The titles keep their trailing tabs so they export as a tab-separated header.
        DefrostTable(0, 0).Value = "Log#" & vbTab
        DefrostTable(1, 0).Value = "Date" & vbTab
        DefrostTable(2, 0).Value = "Time" & vbTab
        DefrostTable(3, 0).Value = "Outdoor(F)" & vbTab
        DefrostTable(4, 0).Value = "Outdoor(C)"
        DefrostTable.Rows(0).Visible = False

        ' NOW STUFF IN DATA

        For dash = 0 To DefrostListBox1.Items.Count - 1
            DefrostTable.Rows.Add()
            lbstr = DefrostListBox1.Items(dash)
            newptr = 1
            tabnumber = InStr(lbstr, vbTab)

            ' A line with no tab goes whole into column 0.
            If ((tabnumber = 0) And (lbstr <> Nothing)) Then
                datstr = lbstr
                DefrostTable(scan_index, rowno).Value = datstr
            End If

            ' Each pass moves the text up to and including the first tab into the next column. The
            ' tabless remainder is treated as the Fahrenheit reading. For example,
            ' "7<tab>A<tab>B<tab>50" fills columns 0 to 2 with "7<tab>", "A<tab>" and "B<tab>",
            ' column 3 with "50", and column 4 with 10.0.
            While tabnumber > 0
                tabnumber = InStr(lbstr, vbTab)
                If tabnumber > 0 Then
                    datstr = Mid(lbstr, 1, tabnumber)
                    DefrostTable(scan_index, rowno).Value = datstr
                    scan_index = scan_index + 1
                    newptr = (tabnumber + 1)
                    lbstr = Mid(lbstr, newptr)
                Else
                    If lbstr <> Nothing Then
                        datstr = lbstr
                        DefrostTable(scan_index, rowno).Value = datstr.Replace(vbCr, vbTab)
                        tempF = Val(datstr)
                        ' Converts to Celsius and rounds to one decimal place, so 41 becomes 5.0.
                        tempC = FormatNumber(((tempF - 32) * 5) / 9, 1)
                        DefrostTable(4, rowno).Value = Str(Trim(tempC))

                    End If
                End If
            End While
            rowno = rowno + 1
            scan_index = 0
        Next

        ' With no records, the extra row puts "NO DATA" in the Date column.
        If NumberOfRecords.Text = 0 Then
            DefrostTable.Rows.Add()
            DefrostTable(1, rowno).Value = "NO DATA"
        End If
        ExportButton.Enabled = True
    End Sub
    Private Sub DefrostTimer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DefrostTimer1.Tick

        If DefrostLogInProgress = False Then
            timeout = 0
            Exit Sub
        End If

        ' Waits until more than 4 bytes are buffered. ReadLine then blocks until a newline
        ' arrives.
        If frmJALNODEXMain.SerialPort1.BytesToRead > 4 Then

            ' The timer is stopped during the read so a slow ReadLine cannot overlap the next
            ' tick.
            DefrostTimer1.Enabled = False
            datastr = ""
            datastr = frmJALNODEXMain.SerialPort1.ReadLine
            datastr = Mid(datastr, 3)
            DefrostListBox1.Items.Add(datastr)
            NumberOfRecords.Text = Val(NumberOfRecords.Text) + 1
            timeout = 0
            DefrostTimer1.Enabled = True

        Else
            ' This count is reset when a line arrives, so the log ends on the eleventh quiet
            ' tick in a row.
            timeout = timeout + 1
            If timeout > 10 Then
                ' TIMEOUT AFTER 10 TICKS WITHOUT DATA
                Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                DefrostLogInProgress = False
                DefrostTimer1.Enabled = False
                DefrostParseListBox()
                ' The main form's polling timer is restarted only after the table has been
                ' rebuilt.
                frmJALNODEXMain.Timer1.Enabled = True
            End If
        End If

    End Sub

    Private Sub Plot_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Fixed margins keep the grid inside the form as it is resized.
        DefrostTable.Width = Me.Width - 32
        DefrostTable.Height = Me.Height - 114
    End Sub

    Private Sub Me_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        Me.BringToFront()
    End Sub

    Private Sub Me_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        Me.SendToBack()
    End Sub

End Class
