<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSuperheatSetpointPopUp
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ServiceMessage = New System.Windows.Forms.Label()
        Me.HeatingButton = New System.Windows.Forms.Button()
        Me.CoolingButton = New System.Windows.Forms.Button()
        Me.BothButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ServiceMessage
        '
        Me.ServiceMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceMessage.Location = New System.Drawing.Point(0, 16)
        Me.ServiceMessage.Name = "ServiceMessage"
        Me.ServiceMessage.Size = New System.Drawing.Size(301, 23)
        Me.ServiceMessage.TabIndex = 368
        Me.ServiceMessage.Text = "Please select the Superheat Setpoint to Change:"
        Me.ServiceMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HeatingButton
        '
        Me.HeatingButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeatingButton.ForeColor = System.Drawing.Color.Red
        Me.HeatingButton.Location = New System.Drawing.Point(12, 57)
        Me.HeatingButton.Name = "HeatingButton"
        Me.HeatingButton.Size = New System.Drawing.Size(80, 30)
        Me.HeatingButton.TabIndex = 377
        Me.HeatingButton.Text = "HEATING"
        Me.HeatingButton.UseVisualStyleBackColor = True
        '
        'CoolingButton
        '
        Me.CoolingButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoolingButton.ForeColor = System.Drawing.Color.Blue
        Me.CoolingButton.Location = New System.Drawing.Point(109, 57)
        Me.CoolingButton.Name = "CoolingButton"
        Me.CoolingButton.Size = New System.Drawing.Size(80, 30)
        Me.CoolingButton.TabIndex = 378
        Me.CoolingButton.Text = "COOLING"
        Me.CoolingButton.UseVisualStyleBackColor = True
        '
        'BothButton
        '
        Me.BothButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BothButton.ForeColor = System.Drawing.Color.Black
        Me.BothButton.Location = New System.Drawing.Point(207, 58)
        Me.BothButton.Name = "BothButton"
        Me.BothButton.Size = New System.Drawing.Size(80, 30)
        Me.BothButton.TabIndex = 379
        Me.BothButton.Text = "BOTH"
        Me.BothButton.UseVisualStyleBackColor = True
        '
        'frmSuperheatSetpointPopUp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(301, 107)
        Me.Controls.Add(Me.BothButton)
        Me.Controls.Add(Me.CoolingButton)
        Me.Controls.Add(Me.HeatingButton)
        Me.Controls.Add(Me.ServiceMessage)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSuperheatSetpointPopUp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SUPERHEAT SETPOINT CHANGE"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ServiceMessage As System.Windows.Forms.Label
    Friend WithEvents HeatingButton As System.Windows.Forms.Button
    Friend WithEvents CoolingButton As System.Windows.Forms.Button
    Friend WithEvents BothButton As System.Windows.Forms.Button
End Class
