<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExportDatalogPopUp
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		Try
			If Disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExportDatalogPopUp))
        Me.DI_2_SPARE = New System.Windows.Forms.CheckBox
        Me.ExportProgressBar = New System.Windows.Forms.ProgressBar
        Me.SuspendLayout()
        '
        'DI_2_SPARE
        '
        Me.DI_2_SPARE.Appearance = System.Windows.Forms.Appearance.Button
        Me.DI_2_SPARE.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DI_2_SPARE.Image = CType(resources.GetObject("DI_2_SPARE.Image"), System.Drawing.Image)
        Me.DI_2_SPARE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DI_2_SPARE.Location = New System.Drawing.Point(88, 10)
        Me.DI_2_SPARE.Name = "DI_2_SPARE"
        Me.DI_2_SPARE.Size = New System.Drawing.Size(80, 26)
        Me.DI_2_SPARE.TabIndex = 41
        Me.DI_2_SPARE.Text = "DI_2"
        Me.DI_2_SPARE.UseVisualStyleBackColor = True
        '
        'ExportProgressBar
        '
        Me.ExportProgressBar.Location = New System.Drawing.Point(12, 12)
        Me.ExportProgressBar.Name = "ExportProgressBar"
        Me.ExportProgressBar.Size = New System.Drawing.Size(278, 23)
        Me.ExportProgressBar.Step = 1
        Me.ExportProgressBar.TabIndex = 1
        '
        'frmExportDatalogPopUp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(302, 45)
        Me.Controls.Add(Me.ExportProgressBar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmExportDatalogPopUp"
        Me.Text = "Exporting Data to File..."
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DI_2_SPARE As System.Windows.Forms.CheckBox
    Friend WithEvents ExportProgressBar As System.Windows.Forms.ProgressBar
#End Region
End Class
