<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmServicePopUp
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
        Me.SuspendLayout()
        '
        'ServiceMessage
        '
        Me.ServiceMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceMessage.Location = New System.Drawing.Point(0, 38)
        Me.ServiceMessage.Name = "ServiceMessage"
        Me.ServiceMessage.Size = New System.Drawing.Size(301, 23)
        Me.ServiceMessage.TabIndex = 368
        Me.ServiceMessage.Text = "Please wait:  Stage entering Service Mode..."
        Me.ServiceMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmServicePopUp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(301, 107)
        Me.Controls.Add(Me.ServiceMessage)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmServicePopUp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SERVICE MODE"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ServiceMessage As System.Windows.Forms.Label
End Class
