' Saves and restores the arrangement of the MDI child windows as a tab-delimited .set file. Saving
' writes one line per open child: its Name, an empty field, then X, Y, height and width. Opening
' first closes every current child. It then reads each line, matches the first field against a
' fixed list of form names, shows that form and moves it to the stored position, and for the graph
' forms and a few others also resizes it. Both handlers rely on the same column order, so a change
' to the field layout in one must be mirrored in the other.
Imports Microsoft.VisualBasic.FileIO

Partial Public Class frmJALNODEXMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles both the Open menu item and the toolbar button. Nothing changes if the dialog is
    ''' cancelled. On OK the current windows are closed before the file is read, so a file that
    ''' fails to parse still leaves the previous layout closed.
    ''' </summary>
    Private Sub OpenFile(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click, OpenToolStripButton.Click
        Dim OpenFileDialog As New OpenFileDialog
        Dim fileReader As String = ""
        ' Pre-filling the name with the wildcard makes the dialog start out listing only .set
        ' files, and the filter limits the list the same way.
        OpenFileDialog.FileName = "*.set"
        OpenFileDialog.Filter = "Gen2Setup| *.set"

        If OpenFileDialog.ShowDialog(Me) = DialogResult.OK Then
            ' Only the chosen path is kept here; despite its name, fileReader holds a path string,
            ' not a reader.
            fileReader = OpenFileDialog.FileName

            ' Closing every child first means the file's layout replaces the open windows instead
            ' of being added to them. Each form named in the file is then shown again by the
            ' branches below.
            For Each childForm As Form In Me.MdiChildren
                childForm.Close()
            Next


            ' Using disposes the parser and so releases the file handle, even when a row raises an
            ' exception other than the one caught below.
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(fileReader)
                MyReader.TextFieldType = FieldType.Delimited
                ' Tab matches the separator that the Save handler writes between fields.
                MyReader.SetDelimiters(ControlChars.Tab)
                Dim currentRow As String()
                ' Six slots, indexes 0 to 5, hold one row: name, an empty field, X, Y, height and
                ' width. The array is reused across rows and never cleared. A row with fewer than
                ' six fields therefore keeps the previous row's values in its trailing slots, and
                ' a row with more than six runs past the end of the array.
                Dim currentValue(5) As String

                ' The counter restarts at zero for the loaded layout and is raised once for each
                ' row parsed below, whether or not the row's name matched a form.
                m_ChildFormNumber = 0
                Dim i As Integer = 0
                ' Position and size parsed from the current row. Some branches below use all four
                ' values, others only LocX and LocY.
                Dim LocX, LocY, LenY, LenX As Integer

                'Loop through all fields in the file. 
                'If any lines are corrupt, report an error and continue parsing. 
                While Not MyReader.EndOfData
                    Try
                        ' ReadFields returns one row split on tabs. A row it cannot split raises
                        ' MalformedLineException, which is handled at the Catch.
                        currentRow = MyReader.ReadFields()
                        ' Reset for each row so that the copy loop starts filling at slot 0.
                        i = 0
                        'Loop through the fields 
                        For Each line2 As String In currentRow
                            ' Copies each field into the slot matching its position in the row.
                            currentValue(i) = line2
                            i = i + 1
                        Next

                        ' Val reads the leading number and skips leading spaces, so the space that
                        ' Str puts before a positive number in the saved file parses cleanly, and
                        ' non-numeric text gives 0. Example: the row frmGraphEEV, empty, " 40", "
                        ' 25", " 200", " 300" yields LocX 40, LocY 25, LenY 200 and LenX 300.
                        LocX = Val(currentValue(2))
                        LocY = Val(currentValue(3))
                        ' Field 4 is the height and field 5 the width because Save writes
                        ' Size.Height before Size.Width. The example row above therefore ends up
                        ' as New Size(300, 200).
                        LenY = Val(currentValue(4))
                        LenX = Val(currentValue(5))

                        ' Names are compared as whole strings. A name that matches no branch falls
                        ' through with nothing shown, but it is still counted below.
                        If currentValue(0) = "frmSeries_ComW" Then
                            ' The two series forms are always placed at the top-left corner,
                            ' ignoring the stored position and size.
                            frmSeries_ComW.Show()
                            frmSeries_ComW.Location = New Point(0, 0)
                        ElseIf currentValue(0) = "frmSeries_Residential" Then
                            frmSeries_Residential.Show()
                            frmSeries_Residential.Location = New Point(0, 0)

                        ElseIf currentValue(0) = "ViewHP_ComW" Then
                            frmViewHP_ComW.Show()
                            frmViewHP_ComW.Location = New Point(LocX, LocY)


                        ElseIf currentValue(0) = "frmEEVParameters" Then
                            ' Forms in this group get their size restored as well as their
                            ' position. Others, such as frmAlarms below, keep their own size and
                            ' are only moved.
                            frmEEVParameters.Show()
                            ' Location and Size are set after Show, so the stored values are
                            ' applied to the form once it is on screen.
                            frmEEVParameters.Location = New Point(LocX, LocY)
                            frmEEVParameters.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmAlarms" Then
                            frmAlarms.Show()
                            frmAlarms.Location = New Point(LocX, LocY)

                        ElseIf currentValue(0) = "frmSetStage2" Then
                            frmSetStage2.Show()
                            frmSetStage2.Location = New Point(LocX, LocY)

                        ElseIf currentValue(0) = "frmSetAirAUX" Then
                            frmSetAirAUX.Show()
                            frmSetAirAUX.Location = New Point(LocX, LocY)

                        ElseIf currentValue(0) = "frmIndoorFan" Then
                            frmIndoorFan.Show()
                            frmIndoorFan.Location = New Point(LocX, LocY)

                        ElseIf currentValue(0) = "frmJumpers" Then
                            frmJumpers.Show()
                            frmJumpers.Location = New Point(LocX, LocY)

                        ElseIf currentValue(0) = "frmDigitalInputs" Then
                            frmDigitalInputs.Show()
                            frmDigitalInputs.Location = New Point(LocX, LocY)

                        ElseIf currentValue(0) = "frmDigitalOutputs" Then
                            frmDigitalOutputs.Show()
                            frmDigitalOutputs.Location = New Point(LocX, LocY)

                            'Graphs 
                        ElseIf currentValue(0) = "frmGraphVaporLines" Then
                            ' Every graph form from here on restores both position and size,
                            ' matching the height and width that Save recorded for it.
                            frmGraphVaporLines.Show()
                            frmGraphVaporLines.Location = New Point(LocX, LocY)
                            frmGraphVaporLines.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmGraphEEV" Then
                            frmGraphEEV.Show()
                            frmGraphEEV.Location = New Point(LocX, LocY)
                            frmGraphEEV.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmGraphEEV2" Then
                            frmGraphEEV2.Show()
                            frmGraphEEV2.Location = New Point(LocX, LocY)
                            frmGraphEEV2.Size = New Size(LenX, LenY)


                        ElseIf currentValue(0) = "frmGraphAI_0" Then

                            frmGraphAI_0.Show()
                            frmGraphAI_0.Location = New Point(LocX, LocY)
                            frmGraphAI_0.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmGraphAI_1" Then
                            frmGraphAI_1.Show()
                            frmGraphAI_1.Location = New Point(LocX, LocY)
                            frmGraphAI_1.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmGraphAI_2" Then
                            frmGraphAI_2.Show()
                            frmGraphAI_2.Location = New Point(LocX, LocY)
                            frmGraphAI_2.Size = New Size(LenX, LenY)


                        ElseIf currentValue(0) = "frmGraphAI_3" Then
                            frmGraphAI_3.Show()
                            frmGraphAI_3.Location = New Point(LocX, LocY)
                            frmGraphAI_3.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmGraphAI_4" Then
                            frmGraphAI_4.Show()
                            frmGraphAI_4.Location = New Point(LocX, LocY)
                            frmGraphAI_4.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmGraphAI_5" Then
                            frmGraphAI_5.Show()
                            frmGraphAI_5.Location = New Point(LocX, LocY)
                            frmGraphAI_5.Size = New Size(LenX, LenY)


                        ElseIf currentValue(0) = "frmGraphPWM_IN" Then
                            frmGraphPWM_IN.Show()
                            frmGraphPWM_IN.Location = New Point(LocX, LocY)
                            frmGraphPWM_IN.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmGraphPWM1" Then
                            frmGraphPWM1.Show()
                            frmGraphPWM1.Location = New Point(LocX, LocY)
                            frmGraphPWM1.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmGraphPWM2" Then
                            frmGraphPWM2.Show()
                            frmGraphPWM2.Location = New Point(LocX, LocY)
                            frmGraphPWM2.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmGraphPWM3" Then
                            frmGraphPWM3.Show()
                            frmGraphPWM3.Location = New Point(LocX, LocY)
                            frmGraphPWM3.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmGraphPWM4" Then
                            frmGraphPWM4.Show()
                            frmGraphPWM4.Location = New Point(LocX, LocY)
                            frmGraphPWM4.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmGraphRefrigerationStage1" Then
                            frmGraphRefrigerationStage1.Show()
                            frmGraphRefrigerationStage1.Location = New Point(LocX, LocY)
                            frmGraphRefrigerationStage1.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmGraphRefrigerationStage2" Then
                            frmGraphRefrigerationStage2.Show()
                            frmGraphRefrigerationStage2.Location = New Point(LocX, LocY)
                            frmGraphRefrigerationStage2.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmGraphIndoorFan" Then
                            frmGraphIndoorFan.Show()
                            frmGraphIndoorFan.Location = New Point(LocX, LocY)
                            frmGraphIndoorFan.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmGraphOutdoorFan" Then
                            frmGraphOutdoorFan.Show()
                            frmGraphOutdoorFan.Location = New Point(LocX, LocY)
                            frmGraphOutdoorFan.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmGraphOutdoorTemp" Then
                            frmGraphOutdoorTemp.Show()
                            frmGraphOutdoorTemp.Location = New Point(LocX, LocY)
                            frmGraphOutdoorTemp.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmGraphDischargeVsHotTank" Then
                            frmGraphDischargeVsHotTank.Show()
                            frmGraphDischargeVsHotTank.Location = New Point(LocX, LocY)
                            frmGraphDischargeVsHotTank.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmGraphPoolRoomTemperatureHumidity" Then
                            frmGraphPoolRoomTemperatureHumidity.Show()
                            frmGraphPoolRoomTemperatureHumidity.Location = New Point(LocX, LocY)
                            frmGraphPoolRoomTemperatureHumidity.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmGraphInputPower" Then
                            frmGraphInputPower.Show()
                            frmGraphInputPower.Location = New Point(LocX, LocY)
                            frmGraphInputPower.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmGraphBACnetTimeout" Then
                            frmGraphBACnetTimeout.Show()
                            frmGraphBACnetTimeout.Location = New Point(LocX, LocY)
                            frmGraphBACnetTimeout.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmGraphWaterLinesID" Then
                            frmGraphWaterLinesID.Show()
                            frmGraphWaterLinesID.Location = New Point(LocX, LocY)
                            frmGraphWaterLinesID.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmGraphWaterLinesOD" Then
                            frmGraphWaterLinesOD.Show()
                            frmGraphWaterLinesOD.Location = New Point(LocX, LocY)
                            frmGraphWaterLinesOD.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmGraphHTS_CTS" Then
                            frmGraphHTS_CTS.Show()
                            frmGraphHTS_CTS.Location = New Point(LocX, LocY)
                            frmGraphHTS_CTS.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmGraphControlSignals" Then
                            frmGraphControlSignals.Show()
                            frmGraphControlSignals.Location = New Point(LocX, LocY)
                            frmGraphControlSignals.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmGraphOutputSignals" Then
                            frmGraphOutputSignals.Show()
                            frmGraphOutputSignals.Location = New Point(LocX, LocY)
                            frmGraphOutputSignals.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmGraphDigitalInputs" Then
                            frmGraphDigitalInputs.Show()
                            frmGraphDigitalInputs.Location = New Point(LocX, LocY)
                            frmGraphDigitalInputs.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmGraphOperationMode" Then
                            frmGraphOperationMode.Show()
                            frmGraphOperationMode.Location = New Point(LocX, LocY)
                            frmGraphOperationMode.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmAnalogInputs" Then
                            frmAnalogInputs.Show()
                            ' Analog inputs and the other non-graph forms below are only moved,
                            ' unless a Size line follows their Location line.
                            frmAnalogInputs.Location = New Point(LocX, LocY)

                        ElseIf currentValue(0) = "frmPWMChannels" Then
                            frmPWMChannels.Show()
                            frmPWMChannels.Location = New Point(LocX, LocY)

                        ElseIf currentValue(0) = "frmConfiguration" Then
                            frmConfiguration.Show()
                            frmConfiguration.Location = New Point(LocX, LocY)

                        ElseIf currentValue(0) = "frmCalibration" Then
                            frmCalibration.Show()
                            frmCalibration.Location = New Point(LocX, LocY)

                        ElseIf currentValue(0) = "frmParameters" Then
                            ' The parameters, objects, system timers and data log windows restore
                            ' their size as well.
                            frmParameters.Show()
                            frmParameters.Location = New Point(LocX, LocY)
                            frmParameters.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmObjects" Then
                            frmObjects.Show()
                            frmObjects.Location = New Point(LocX, LocY)
                            frmObjects.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmSystemTimers" Then
                            frmSystemTimers.Show()
                            frmSystemTimers.Location = New Point(LocX, LocY)
                            frmSystemTimers.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmDatalog" Then
                            frmDatalog.Show()
                            frmDatalog.Location = New Point(LocX, LocY)
                            frmDatalog.Size = New Size(LenX, LenY)


                        ElseIf currentValue(0) = "frmModbusGeneric" Then
                            frmModbusGeneric.Show()
                            frmModbusGeneric.Location = New Point(LocX, LocY)


                        ElseIf currentValue(0) = "frmModbusWattnode" Then
                            frmModbusWattnode.Show()
                            frmModbusWattnode.Location = New Point(LocX, LocY)


                        ElseIf currentValue(0) = "frmStageStats" Then
                            frmStageStats.Show()
                            frmStageStats.Location = New Point(LocX, LocY)


                        ElseIf currentValue(0) = "frmWater_Lines" Then
                            frmWater_Lines.Show()
                            frmWater_Lines.Location = New Point(LocX, LocY)


                        ElseIf currentValue(0) = "frmDefrostHistory" Then
                            ' Defrost history also restores its size, like the graph and parameter
                            ' views.
                            frmDefrostHistory.Show()
                            frmDefrostHistory.Location = New Point(LocX, LocY)
                            frmDefrostHistory.Size = New Size(LenX, LenY)

                        ElseIf currentValue(0) = "frmSetpointControl" Then
                            frmSetpointControl.Show()
                            frmSetpointControl.Location = New Point(LocX, LocY)

                        ElseIf currentValue(0) = "frmPoolRoomControl" Then
                            frmPoolRoomControl.Show()
                            frmPoolRoomControl.Location = New Point(LocX, LocY)


                        End If
                        ' Reached only when the row parsed, so a malformed line is not counted.
                        m_ChildFormNumber += 1
                    Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException 'Occurs for Blank lines at the end of the Set file
                        ' The message shows the exception text, and parsing then resumes with the
                        ' next line, so one bad line does not stop the rest of the layout from
                        ' loading.
                        MsgBox("Line " & ex.Message &
                               "is not valid and will be skipped.")

                    End Try

                End While

            End Using
        End If


    End Sub

    ''' <summary>
    ''' Handles Save from both the menu and the toolbar and always asks for a file name. The file is
    ''' rewritten from scratch each time with one line per MDI child, in the order MdiChildren lists
    ''' them. Loading it back reopens the windows in that same order.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click, SaveToolStripButton.Click

        Dim SaveFileDialog As New SaveFileDialog
        Dim fileOpen As String = ""
        Dim line As String = ""
        ' Unsigned index into MdiChildren. The loop bound is read again from MdiChildren.Length on
        ' each pass.
        Dim iteratorLine As UInteger = 0


        SaveFileDialog.Filter = "Gen2Setup |*.set"
        SaveFileDialog.DefaultExt = ".set"
        SaveFileDialog.FileName = "*.set"
        ' AddExtension together with DefaultExt appends .set when the user types a name without an
        ' extension.
        SaveFileDialog.AddExtension = True

        If SaveFileDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

            fileOpen = SaveFileDialog.FileName
            Dim form As Form

            ' Writing the empty line with append set to False creates the file or truncates an
            ' existing one, so the appends below start from an empty file.
            My.Computer.FileSystem.WriteAllText(fileOpen, line, False)

            Do While iteratorLine < Me.MdiChildren.Length

                form = Me.MdiChildren(iteratorLine)

                ' Str puts a leading space before non-negative numbers and a minus sign before
                ' negative ones, and the doubled tab leaves field 1 empty. A child named frmAlarms
                ' at (10, 20), 200 high and 300 wide, is written as frmAlarms, tab, tab, " 10",
                ' tab, " 20", tab, " 200", tab, " 300", then CR LF. This is the field order the
                ' Open handler reads back.
                line = form.Name & vbTab & vbTab & Str(form.Location.X) & vbTab & Str(form.Location.Y) & vbTab & Str(form.Size.Height) & vbTab & Str(form.Size.Width) & vbCrLf
                ' Each line is appended in its own call, so the file is opened and closed once per
                ' child.
                My.Computer.FileSystem.WriteAllText(fileOpen, line, True)

                iteratorLine = iteratorLine + 1
            Loop


            My.Computer.FileSystem.WriteAllText(fileOpen, "", True)

            StatusStrip.Text = "File Saved"

        End If

    End Sub

    ''' <summary>
    ''' Shows a save dialog that starts in the user's Documents folder and keeps the chosen path in
    ''' a local variable. No layout is written here.
    ''' </summary>
    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click

        Dim SaveFileDialog As New SaveFileDialog
        Dim fileOpen As String = ""

        SaveFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        SaveFileDialog.Filter = "Gen2Setup |*.set"
        SaveFileDialog.DefaultExt = ".set"
        SaveFileDialog.FileName = "*.set"
        SaveFileDialog.AddExtension = True

        If SaveFileDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            fileOpen = SaveFileDialog.FileName

        End If

    End Sub

    ''' <summary>
    ''' Closes the main window; WinForms closes its MDI children along with it.
    ''' </summary>
    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click

    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click

    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Closes every MDI child without saving the layout. The Open handler runs the same loop before
    ''' it loads a file.
    ''' </summary>
    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseAllToolStripMenuItem.Click
        'This is a good way to close all child forms.
        For Each childForm As Form In Me.MdiChildren
            childForm.Close()
        Next
    End Sub

End Class
