''' <summary>
''' Shows a table with one row per object held in Module2.obj, up to the count read from
''' frmJALNODEXMain.ObjectsRead. Each row gets its index, an entry from Gen2_Objects.OBJECT_INDEX_E,
''' a type label, a value formatted by type, setpoint, limits, status, and four check columns for
''' single status bits. LoadObjects does all the filling; the form's load event, LoadButton and
''' RefreshTimer call it. RefreshRate sets the timer interval, and the form resizes the grid to
''' match its own size.
''' </summary>
Public Class frmObjects
    ''' <summary>
    ''' Index of the last row to fill, taken from the object count minus one; a count of 12 gives
    ''' 11.
    ''' </summary>
    Private lastindex As UShort
    ''' <summary>
    ''' Row and column counters are fields rather than locals, so LoadObjects changes them each time
    ''' it runs.
    ''' </summary>
    Private actrow As UShort
    Private actcol As UShort
    ''' <summary>
    ''' True only while the Load handler's own call to LoadObjects runs, after the grid has been
    ''' cleared.
    ''' </summary>
    Private first_load As Boolean

    Private Sub ObjectProperties_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = frmJALNODEXMain
        ' Setting SelectedIndex in code does not raise SelectionChangeCommitted, so the timer
        ' keeps the interval it already has until the user picks a rate.
        RefreshRate.SelectedIndex = 0
        ObjectsTable.Rows.Clear()
        ' Rows are created while first_load is True or when the count exceeds the existing rows;
        ' later calls to LoadObjects overwrite the cells of the rows that already exist.
        first_load = True
        LoadObjects()
        first_load = False
        RefreshTimer.Enabled = True
    End Sub

    Private Sub LoadButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadButton.Click
        LoadObjects()
    End Sub

    ''' <summary>
    ''' Fills rows 0 to lastindex from Module2 data and reuses existing rows, so every cell it
    ''' writes replaces the previous value.
    ''' </summary>
    Public Sub LoadObjects()
        MdiParent = frmJALNODEXMain

        actcol = 0

        ' A count of zero or non-numeric text leaves the grid as it is and returns before
        ' lastindex is computed.
        If Val(frmJALNODEXMain.ObjectsRead.Text) = 0 Then
            Exit Sub
        End If
        lastindex = Val(frmJALNODEXMain.ObjectsRead.Text) - 1
        Dim c As DataGridViewCell
        Dim al As Array = [Enum].GetValues(GetType(Gen2_Objects.OBJECT_INDEX_E))
        For actrow = 0 To lastindex
            ' Adding a row before writing keeps writes off the grid's placeholder new row and
            ' covers counts that have grown since the last load.
            If first_load OrElse actrow >= ObjectsTable.Rows.Count OrElse actrow = ObjectsTable.NewRowIndex Then
                ObjectsTable.Rows.Add()
            End If

            c = ObjectsTable.Item(0, actrow)
            c.Value = actrow

            ' The Select below fills columns 1 to 8; columns 9 to 12 are set after this loop from
            ' status bits.
            For actcol = 1 To 9
                c = ObjectsTable.Item(actcol, actrow)
                Select Case actcol
                    Case 1
                        ' Uses the row index as a position in the enum's value list, so the enum
                        ' needs at least as many members as the object count.
                        c.Value = al(actrow)
                    Case 2
                        ' An object type with no Case here leaves the cell unchanged, so a reused
                        ' row keeps its earlier label.
                        Select Case Module2.obj(actrow).objType
                            Case Module2.BACNET_OBJECT_TYPE.OBJECT_BINARY_INPUT
                                c.Value = "Binary Input"

                            Case Module2.BACNET_OBJECT_TYPE.OBJECT_BINARY_OUTPUT
                                c.Value = "Binary Output"

                            Case Module2.BACNET_OBJECT_TYPE.OBJECT_BINARY_VALUE
                                c.Value = "Binary Value"

                            Case Module2.BACNET_OBJECT_TYPE.OBJECT_INTEGER_VALUE
                                c.Value = "Integer Value"

                            Case Module2.BACNET_OBJECT_TYPE.OBJECT_ANALOG_INPUT
                                c.Value = "Analog Input"

                            Case Module2.BACNET_OBJECT_TYPE.OBJECT_ANALOG_OUTPUT
                                c.Value = "Analog Output"

                            Case Module2.BACNET_OBJECT_TYPE.OBJECT_ANALOG_VALUE
                                c.Value = "Analog Value"

                            Case Module2.BACNET_OBJECT_TYPE.OBJECT_DATE_VALUE
                                c.Value = "Date"

                            Case Module2.BACNET_OBJECT_TYPE.OBJECT_TIME_VALUE
                                c.Value = "Time"
                        End Select
                    Case 3
                        Select Case Module2.obj(actrow).objType
                            Case Module2.BACNET_OBJECT_TYPE.OBJECT_BINARY_INPUT, Module2.BACNET_OBJECT_TYPE.OBJECT_BINARY_OUTPUT, Module2.BACNET_OBJECT_TYPE.OBJECT_BINARY_VALUE
                                c = ObjectsTable.Item(actcol, actrow)
                                If Module2.obj(actrow).BoolValue Then
                                    c.Value = "ON"
                                    ObjectsTable.Item(3, actrow).Style.BackColor = Color.LawnGreen
                                Else
                                    c.Value = "OFF"
                                    ObjectsTable.Item(3, actrow).Style.BackColor = Color.WhiteSmoke
                                End If

                            Case Module2.BACNET_OBJECT_TYPE.OBJECT_INTEGER_VALUE
                                ' tagvalue belongs to the module, not to one object, so one
                                ' setting chooses the field for every integer row: 1 or 2 shows
                                ' IntValue, 3 or 4 shows LongValue, and any other value leaves the
                                ' cell unchanged.
                                If Module2.tagvalue = 1 Then
                                    c = ObjectsTable.Item(actcol, actrow)
                                    c.Value = Str(Module2.obj(actrow).IntValue)

                                ElseIf Module2.tagvalue = 2 Then
                                    c = ObjectsTable.Item(actcol, actrow)
                                    c.Value = Str(Module2.obj(actrow).IntValue)

                                ElseIf Module2.tagvalue = 3 Or Module2.tagvalue = 4 Then
                                    c = ObjectsTable.Item(actcol, actrow)
                                    c.Value = Str(Module2.obj(actrow).LongValue)

                                End If

                            Case Module2.BACNET_OBJECT_TYPE.OBJECT_ANALOG_INPUT, _
                                 Module2.BACNET_OBJECT_TYPE.OBJECT_ANALOG_OUTPUT, _
                                 Module2.BACNET_OBJECT_TYPE.OBJECT_ANALOG_VALUE
                                c = ObjectsTable.Item(actcol, actrow)
                                ' Rounds to one decimal place, so 21.46 is shown as 21.5.
                                c.Value = FormatNumber(Module2.obj(actrow).SingleValue, 1)

                            Case Module2.BACNET_OBJECT_TYPE.OBJECT_DATE_VALUE
                                c = ObjectsTable.Item(actcol, actrow)
                                ' Date and time rows show the single module-wide BacnetDate or
                                ' BacnetTime, not a value stored on the object.
                                c.Value = Module2.BacnetDate

                            Case Module2.BACNET_OBJECT_TYPE.OBJECT_TIME_VALUE
                                c = ObjectsTable.Item(actcol, actrow)
                                c.Value = Module2.BacnetTime
                        End Select

                    Case 4
                        ' Str puts a leading space before non-negative numbers, so 5 becomes " 5"
                        ' in these columns.
                        c.Value = (Str(Module2.obj(actrow).setpoint))

                    Case 5
                        c.Value = (Str(Module2.obj(actrow).LowLimit))

                    Case 6
                        c.Value = (Str(Module2.obj(actrow).high_limit))

                    Case 7
                        c.Value = (Str(Module2.obj(actrow).Limit_Enable))

                    Case 8
                        c.Value = (Str(Module2.obj(actrow).status))
                End Select
            Next
            ' Columns 9 to 12 show status bits 8, 4, 2 and 1. A status of 10 (binary 1010) checks
            ' columns 9 and 11 and clears columns 10 and 12.
            c = ObjectsTable.Item(9, actrow)
            ' When a bit is clear the colour is reset to WhiteSmoke, because a reused row would
            ' otherwise keep the highlight from an earlier refresh.
            If (Module2.obj(actrow).status And 8) = 8 Then
                c.Value = True
                ObjectsTable.Item(9, actrow).Style.BackColor = Color.PaleVioletRed
            Else
                c.Value = False
                ObjectsTable.Item(9, actrow).Style.BackColor = Color.WhiteSmoke
            End If

            c = ObjectsTable.Item(10, actrow)
            If (Module2.obj(actrow).status And 4) = 4 Then
                c.Value = True
                ObjectsTable.Item(10, actrow).Style.BackColor = Color.PaleVioletRed
            Else
                c.Value = False
                ObjectsTable.Item(10, actrow).Style.BackColor = Color.WhiteSmoke
            End If

            c = ObjectsTable.Item(11, actrow)
            If (Module2.obj(actrow).status And 2) = 2 Then
                c.Value = True
                ObjectsTable.Item(11, actrow).Style.BackColor = Color.DarkOrange
            Else
                c.Value = False
                ObjectsTable.Item(11, actrow).Style.BackColor = Color.WhiteSmoke
            End If

            c = ObjectsTable.Item(12, actrow)
            If (Module2.obj(actrow).status And 1) = 1 Then
                c.Value = True
                ObjectsTable.Item(12, actrow).Style.BackColor = Color.Red
            Else
                c.Value = False
                ObjectsTable.Item(12, actrow).Style.BackColor = Color.WhiteSmoke
            End If
        Next
    End Sub

    Private Sub ObjectProperties_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' The grid follows the form's size minus fixed margins of 20 pixels in width and 75 in
        ' height.
        ObjectsTable.Width = Me.Width - 20
        ObjectsTable.Height = Me.Height - 75
    End Sub

    Private Sub RefreshTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles RefreshTimer.Tick
        ' Stops the timer while the grid is filled. Turning it back on starts the interval count
        ' again from that point.
        RefreshTimer.Enabled = False

        LoadObjects()

        RefreshTimer.Enabled = True
    End Sub

    Private Sub GraphRefreshRate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefreshRate.SelectionChangeCommitted

        ' Indexes 0 to 3 map to 5, 10, 15 and 30 seconds; any other index leaves the interval
        ' unchanged.
        Select Case RefreshRate.SelectedIndex
            Case 0
                RefreshTimer.Interval = 5000
            Case 1
                RefreshTimer.Interval = 10000
            Case 2
                RefreshTimer.Interval = 15000
            Case 3
                RefreshTimer.Interval = 30000

        End Select
    End Sub

    ''' <summary>
    ''' A click raises this child form above its siblings in the MDI parent, and a double-click
    ''' lowers it behind them.
    ''' </summary>
    Private Sub Me_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Click
        BringToFront()
    End Sub

    Private Sub Me_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DoubleClick
        SendToBack()
    End Sub
End Class
