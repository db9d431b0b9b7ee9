Public Class frmGraphInputPower

    ''--------------------------------------------------------------------------------------
    '' Function name: Plot_Load
    ''
    '' Description:  Loads and initializes the input power graph form
    ''              
    '' Dependencies: Main form and wattmeter form
    ''
    '' Arguements:  None
    '' 
    '' Returns:      None; plot form is loaded
    ''--------------------------------------------------------------------------------------
    Private Sub Plot_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.MdiParent = frmJALNODEXMain

        'Set the "Started" time and date stamp
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)

        'Set Wattmeter to Auto Refresh
        frmModbusWattnode.AutoRefresh.SelectedIndex = 1


    End Sub
    ''--------------------------------------------------------------------------------------
    '' Function name: UpdateForm
    ''
    '' Description:  Refreshes the form with the latest wattmeter readings and adds
    ''               them to the graph.
    ''              
    '' Dependencies: Main form and wattmeter form
    ''
    '' Arguements:  None
    '' 
    '' Returns:      None
    ''--------------------------------------------------------------------------------------
    Public Sub UpdateForm()

        'Update refresh box 
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text

        'Update power field
        InputPower.Text = frmModbusWattnode.InputPower.Text

        'Update graph with new value
        Chart1.Series("Input Power").Points.AddY(InputPower.Text)

        'Update voltage field
        Voltage.Text = frmModbusWattnode.Voltage.Text

        'Update graph with new value
        If Voltagechkbox.Checked = True Then
            Chart1.Series("Line Voltage").Enabled = True
            ' Reads the label just set above, so the label must be updated first.
            Chart1.Series("Line Voltage").Points.AddY(Voltage.Text)
        Else
            ' While hidden, readings are not recorded, so the voltage trace has gaps compared with
            ' the power trace.
            Chart1.Series("Line Voltage").Enabled = False
        End If


    End Sub


    ''' <summary>
    ''' After emptying both series, the start stamp is reset and one reading is added at once, so
    ''' the new recording never starts empty.
    ''' </summary>
    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click

        'Clear entire entire graph
        While Chart1.Series("Input Power").Points.Count <> 0

            'Clear current point
            Chart1.Series("Input Power").Points.RemoveAt(0)
            ' Voltage points are only added while the box is checked, so this series can hold
            ' fewer points than Input Power; the loop follows the longer series and this check
            ' keeps the removal in range.
            If Chart1.Series("Line Voltage").Points.Count <> 0 Then
                Chart1.Series("Line Voltage").Points.RemoveAt(0)
            End If

        End While

        ' Update the "Started" time and date stamp
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)

        'Update data in form
        UpdateForm()

    End Sub

    Private Sub Plot_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

        ' The chart starts at Y = 30, below the readings row; subtracting 55 keeps its bottom
        ' inside the form.
        Chart1.Height = Me.Height - 55
        Chart1.Width = Me.Width - 0

    End Sub
    Private Sub Me_Click(sender As System.Object, e As System.EventArgs) Handles Me.Click, Chart1.Click
        Me.BringToFront()
    End Sub

    ''' <summary>
    ''' Double-click sends this window behind the other MDI children; a single click brings it back
    ''' to the front.
    ''' </summary>
    Private Sub Me_DoubleClick(sender As Object, e As EventArgs) Handles Me.DoubleClick, Chart1.DoubleClick
        Me.SendToBack()
    End Sub
End Class
