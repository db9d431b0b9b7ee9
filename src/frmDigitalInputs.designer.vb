<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDigitalInputs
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDigitalInputs))
        Me.RedOff16 = New System.Windows.Forms.PictureBox()
        Me.RedOn16 = New System.Windows.Forms.PictureBox()
        Me.GrnOff16 = New System.Windows.Forms.PictureBox()
        Me.GrnOn16 = New System.Windows.Forms.PictureBox()
        Me.BlueOff16 = New System.Windows.Forms.PictureBox()
        Me.BlueOn16 = New System.Windows.Forms.PictureBox()
        Me.DI_2_SPARE = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.A_DI2 = New System.Windows.Forms.CheckBox()
        Me.PM2 = New System.Windows.Forms.CheckBox()
        Me.IDFLO = New System.Windows.Forms.CheckBox()
        Me.ODFLO = New System.Windows.Forms.CheckBox()
        Me.DI2 = New System.Windows.Forms.CheckBox()
        Me.DI0 = New System.Windows.Forms.CheckBox()
        Me.A_AR = New System.Windows.Forms.CheckBox()
        Me.DI1 = New System.Windows.Forms.CheckBox()
        Me.T_AR = New System.Windows.Forms.CheckBox()
        Me.PM1 = New System.Windows.Forms.CheckBox()
        Me.A_ODFLO = New System.Windows.Forms.CheckBox()
        Me.A_PM2 = New System.Windows.Forms.CheckBox()
        Me.A_IDFLO = New System.Windows.Forms.CheckBox()
        Me.A_PM1 = New System.Windows.Forms.CheckBox()
        Me.A_DI0 = New System.Windows.Forms.CheckBox()
        Me.A_DI1 = New System.Windows.Forms.CheckBox()
        Me.HydronicControls = New System.Windows.Forms.GroupBox()
        Me.A_Y2A = New System.Windows.Forms.CheckBox()
        Me.T_Y2A = New System.Windows.Forms.CheckBox()
        Me.A_Y1A = New System.Windows.Forms.CheckBox()
        Me.T_Y1A = New System.Windows.Forms.CheckBox()
        Me.AirContols = New System.Windows.Forms.GroupBox()
        Me.T_E = New System.Windows.Forms.CheckBox()
        Me.A_W2 = New System.Windows.Forms.CheckBox()
        Me.T_W2 = New System.Windows.Forms.CheckBox()
        Me.A_O = New System.Windows.Forms.CheckBox()
        Me.T_O = New System.Windows.Forms.CheckBox()
        Me.A_Y2 = New System.Windows.Forms.CheckBox()
        Me.T_Y2 = New System.Windows.Forms.CheckBox()
        Me.A_Y1 = New System.Windows.Forms.CheckBox()
        Me.T_Y1 = New System.Windows.Forms.CheckBox()
        Me.A_G = New System.Windows.Forms.CheckBox()
        Me.T_G = New System.Windows.Forms.CheckBox()
        CType(Me.RedOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.HydronicControls.SuspendLayout()
        Me.AirContols.SuspendLayout()
        Me.SuspendLayout()
        '
        'RedOff16
        '
        Me.RedOff16.Image = My.Resources.Resources.red_16
        Me.RedOff16.Location = New System.Drawing.Point(10, 22)
        Me.RedOff16.Name = "RedOff16"
        Me.RedOff16.Size = New System.Drawing.Size(18, 18)
        Me.RedOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RedOff16.TabIndex = 11
        Me.RedOff16.TabStop = False
        Me.RedOff16.Visible = False
        '
        'RedOn16
        '
        Me.RedOn16.Image = My.Resources.Resources.red_16_on
        Me.RedOn16.Location = New System.Drawing.Point(0, 47)
        Me.RedOn16.Name = "RedOn16"
        Me.RedOn16.Size = New System.Drawing.Size(18, 18)
        Me.RedOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RedOn16.TabIndex = 12
        Me.RedOn16.TabStop = False
        Me.RedOn16.Visible = False
        '
        'GrnOff16
        '
        Me.GrnOff16.Image = My.Resources.Resources.green_16
        Me.GrnOff16.Location = New System.Drawing.Point(0, 95)
        Me.GrnOff16.Name = "GrnOff16"
        Me.GrnOff16.Size = New System.Drawing.Size(18, 18)
        Me.GrnOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.GrnOff16.TabIndex = 6
        Me.GrnOff16.TabStop = False
        Me.GrnOff16.Visible = False
        '
        'GrnOn16
        '
        Me.GrnOn16.Image = My.Resources.Resources.green_16_on
        Me.GrnOn16.Location = New System.Drawing.Point(0, 111)
        Me.GrnOn16.Name = "GrnOn16"
        Me.GrnOn16.Size = New System.Drawing.Size(18, 18)
        Me.GrnOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.GrnOn16.TabIndex = 7
        Me.GrnOn16.TabStop = False
        Me.GrnOn16.Visible = False
        '
        'BlueOff16
        '
        Me.BlueOff16.Image = My.Resources.Resources.blue_16
        Me.BlueOff16.Location = New System.Drawing.Point(0, 71)
        Me.BlueOff16.Name = "BlueOff16"
        Me.BlueOff16.Size = New System.Drawing.Size(18, 18)
        Me.BlueOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.BlueOff16.TabIndex = 9
        Me.BlueOff16.TabStop = False
        Me.BlueOff16.Visible = False
        '
        'BlueOn16
        '
        Me.BlueOn16.Image = My.Resources.Resources.blue_16_on
        Me.BlueOn16.Location = New System.Drawing.Point(10, 71)
        Me.BlueOn16.Name = "BlueOn16"
        Me.BlueOn16.Size = New System.Drawing.Size(18, 18)
        Me.BlueOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.BlueOn16.TabIndex = 10
        Me.BlueOn16.TabStop = False
        Me.BlueOn16.Visible = False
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.A_DI2)
        Me.GroupBox1.Controls.Add(Me.PM2)
        Me.GroupBox1.Controls.Add(Me.IDFLO)
        Me.GroupBox1.Controls.Add(Me.ODFLO)
        Me.GroupBox1.Controls.Add(Me.DI2)
        Me.GroupBox1.Controls.Add(Me.DI0)
        Me.GroupBox1.Controls.Add(Me.A_AR)
        Me.GroupBox1.Controls.Add(Me.DI1)
        Me.GroupBox1.Controls.Add(Me.T_AR)
        Me.GroupBox1.Controls.Add(Me.PM1)
        Me.GroupBox1.Controls.Add(Me.A_ODFLO)
        Me.GroupBox1.Controls.Add(Me.A_PM2)
        Me.GroupBox1.Controls.Add(Me.A_IDFLO)
        Me.GroupBox1.Controls.Add(Me.A_PM1)
        Me.GroupBox1.Controls.Add(Me.A_DI0)
        Me.GroupBox1.Controls.Add(Me.A_DI1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(173, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(194, 260)
        Me.GroupBox1.TabIndex = 48
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Inputs"
        '
        'A_DI2
        '
        Me.A_DI2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_DI2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_DI2.Checked = True
        Me.A_DI2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_DI2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_DI2.Image = CType(resources.GetObject("A_DI2.Image"), System.Drawing.Image)
        Me.A_DI2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_DI2.Location = New System.Drawing.Point(7, 17)
        Me.A_DI2.Name = "A_DI2"
        Me.A_DI2.Size = New System.Drawing.Size(54, 26)
        Me.A_DI2.TabIndex = 42
        Me.A_DI2.Text = "Auto"
        Me.A_DI2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_DI2.UseVisualStyleBackColor = True
        '
        'PM2
        '
        Me.PM2.Appearance = System.Windows.Forms.Appearance.Button
        Me.PM2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PM2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PM2.Image = My.Resources.Resources.green_16
        Me.PM2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PM2.Location = New System.Drawing.Point(67, 107)
        Me.PM2.Name = "PM2"
        Me.PM2.Size = New System.Drawing.Size(120, 26)
        Me.PM2.TabIndex = 19
        Me.PM2.Text = "PM 2"
        Me.PM2.UseVisualStyleBackColor = True
        '
        'IDFLO
        '
        Me.IDFLO.Appearance = System.Windows.Forms.Appearance.Button
        Me.IDFLO.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.IDFLO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFLO.Image = My.Resources.Resources.green_16
        Me.IDFLO.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IDFLO.Location = New System.Drawing.Point(67, 227)
        Me.IDFLO.Name = "IDFLO"
        Me.IDFLO.Size = New System.Drawing.Size(120, 26)
        Me.IDFLO.TabIndex = 21
        Me.IDFLO.Text = "IDFLO"
        Me.IDFLO.UseVisualStyleBackColor = True
        '
        'ODFLO
        '
        Me.ODFLO.Appearance = System.Windows.Forms.Appearance.Button
        Me.ODFLO.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ODFLO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ODFLO.Image = My.Resources.Resources.green_16
        Me.ODFLO.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ODFLO.Location = New System.Drawing.Point(67, 197)
        Me.ODFLO.Name = "ODFLO"
        Me.ODFLO.Size = New System.Drawing.Size(120, 26)
        Me.ODFLO.TabIndex = 23
        Me.ODFLO.Text = "ODFLO"
        Me.ODFLO.UseVisualStyleBackColor = True
        '
        'DI2
        '
        Me.DI2.Appearance = System.Windows.Forms.Appearance.Button
        Me.DI2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DI2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DI2.Image = CType(resources.GetObject("DI2.Image"), System.Drawing.Image)
        Me.DI2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DI2.Location = New System.Drawing.Point(67, 17)
        Me.DI2.Name = "DI2"
        Me.DI2.Size = New System.Drawing.Size(120, 26)
        Me.DI2.TabIndex = 41
        Me.DI2.Text = "DI_2"
        Me.DI2.UseVisualStyleBackColor = True
        '
        'DI0
        '
        Me.DI0.Appearance = System.Windows.Forms.Appearance.Button
        Me.DI0.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DI0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DI0.Image = CType(resources.GetObject("DI0.Image"), System.Drawing.Image)
        Me.DI0.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DI0.Location = New System.Drawing.Point(67, 77)
        Me.DI0.Name = "DI0"
        Me.DI0.Size = New System.Drawing.Size(120, 26)
        Me.DI0.TabIndex = 24
        Me.DI0.Text = "DI_0"
        Me.DI0.UseVisualStyleBackColor = True
        '
        'A_AR
        '
        Me.A_AR.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_AR.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_AR.Checked = True
        Me.A_AR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_AR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_AR.Image = CType(resources.GetObject("A_AR.Image"), System.Drawing.Image)
        Me.A_AR.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_AR.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.A_AR.Location = New System.Drawing.Point(7, 167)
        Me.A_AR.Name = "A_AR"
        Me.A_AR.Size = New System.Drawing.Size(54, 26)
        Me.A_AR.TabIndex = 38
        Me.A_AR.Text = "Auto"
        Me.A_AR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_AR.UseVisualStyleBackColor = True
        '
        'DI1
        '
        Me.DI1.Appearance = System.Windows.Forms.Appearance.Button
        Me.DI1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DI1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DI1.Image = CType(resources.GetObject("DI1.Image"), System.Drawing.Image)
        Me.DI1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DI1.Location = New System.Drawing.Point(67, 47)
        Me.DI1.Name = "DI1"
        Me.DI1.Size = New System.Drawing.Size(120, 26)
        Me.DI1.TabIndex = 25
        Me.DI1.Text = "DI_1"
        Me.DI1.UseVisualStyleBackColor = True
        '
        'T_AR
        '
        Me.T_AR.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_AR.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.T_AR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_AR.Image = CType(resources.GetObject("T_AR.Image"), System.Drawing.Image)
        Me.T_AR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_AR.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.T_AR.Location = New System.Drawing.Point(67, 167)
        Me.T_AR.Name = "T_AR"
        Me.T_AR.Size = New System.Drawing.Size(120, 26)
        Me.T_AR.TabIndex = 37
        Me.T_AR.Text = "AR"
        Me.T_AR.UseVisualStyleBackColor = True
        '
        'PM1
        '
        Me.PM1.Appearance = System.Windows.Forms.Appearance.Button
        Me.PM1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PM1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PM1.Image = My.Resources.Resources.green_16
        Me.PM1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PM1.Location = New System.Drawing.Point(67, 137)
        Me.PM1.Name = "PM1"
        Me.PM1.Size = New System.Drawing.Size(120, 26)
        Me.PM1.TabIndex = 26
        Me.PM1.Text = "PM 1"
        Me.PM1.UseVisualStyleBackColor = True
        '
        'A_ODFLO
        '
        Me.A_ODFLO.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_ODFLO.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_ODFLO.Checked = True
        Me.A_ODFLO.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_ODFLO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_ODFLO.Image = CType(resources.GetObject("A_ODFLO.Image"), System.Drawing.Image)
        Me.A_ODFLO.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_ODFLO.Location = New System.Drawing.Point(7, 197)
        Me.A_ODFLO.Name = "A_ODFLO"
        Me.A_ODFLO.Size = New System.Drawing.Size(54, 26)
        Me.A_ODFLO.TabIndex = 33
        Me.A_ODFLO.Text = "Auto"
        Me.A_ODFLO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_ODFLO.UseVisualStyleBackColor = True
        '
        'A_PM2
        '
        Me.A_PM2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_PM2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_PM2.Checked = True
        Me.A_PM2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_PM2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_PM2.Image = CType(resources.GetObject("A_PM2.Image"), System.Drawing.Image)
        Me.A_PM2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_PM2.Location = New System.Drawing.Point(7, 107)
        Me.A_PM2.Name = "A_PM2"
        Me.A_PM2.Size = New System.Drawing.Size(54, 26)
        Me.A_PM2.TabIndex = 27
        Me.A_PM2.Text = "Auto"
        Me.A_PM2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_PM2.UseVisualStyleBackColor = True
        '
        'A_IDFLO
        '
        Me.A_IDFLO.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_IDFLO.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_IDFLO.Checked = True
        Me.A_IDFLO.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_IDFLO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_IDFLO.Image = CType(resources.GetObject("A_IDFLO.Image"), System.Drawing.Image)
        Me.A_IDFLO.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_IDFLO.Location = New System.Drawing.Point(7, 227)
        Me.A_IDFLO.Name = "A_IDFLO"
        Me.A_IDFLO.Size = New System.Drawing.Size(54, 26)
        Me.A_IDFLO.TabIndex = 32
        Me.A_IDFLO.Text = "Auto"
        Me.A_IDFLO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_IDFLO.UseVisualStyleBackColor = True
        '
        'A_PM1
        '
        Me.A_PM1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_PM1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_PM1.Checked = True
        Me.A_PM1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_PM1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_PM1.Image = CType(resources.GetObject("A_PM1.Image"), System.Drawing.Image)
        Me.A_PM1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_PM1.Location = New System.Drawing.Point(7, 137)
        Me.A_PM1.Name = "A_PM1"
        Me.A_PM1.Size = New System.Drawing.Size(54, 26)
        Me.A_PM1.TabIndex = 28
        Me.A_PM1.Text = "Auto"
        Me.A_PM1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_PM1.UseVisualStyleBackColor = True
        '
        'A_DI0
        '
        Me.A_DI0.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_DI0.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_DI0.Checked = True
        Me.A_DI0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_DI0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_DI0.Image = CType(resources.GetObject("A_DI0.Image"), System.Drawing.Image)
        Me.A_DI0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_DI0.Location = New System.Drawing.Point(7, 77)
        Me.A_DI0.Name = "A_DI0"
        Me.A_DI0.Size = New System.Drawing.Size(54, 26)
        Me.A_DI0.TabIndex = 30
        Me.A_DI0.Text = "Auto"
        Me.A_DI0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_DI0.UseVisualStyleBackColor = True
        '
        'A_DI1
        '
        Me.A_DI1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_DI1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_DI1.Checked = True
        Me.A_DI1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_DI1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_DI1.Image = CType(resources.GetObject("A_DI1.Image"), System.Drawing.Image)
        Me.A_DI1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_DI1.Location = New System.Drawing.Point(7, 47)
        Me.A_DI1.Name = "A_DI1"
        Me.A_DI1.Size = New System.Drawing.Size(54, 26)
        Me.A_DI1.TabIndex = 29
        Me.A_DI1.Text = "Auto"
        Me.A_DI1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_DI1.UseVisualStyleBackColor = True
        '
        'HydronicControls
        '
        Me.HydronicControls.Controls.Add(Me.A_Y2A)
        Me.HydronicControls.Controls.Add(Me.T_Y2A)
        Me.HydronicControls.Controls.Add(Me.A_Y1A)
        Me.HydronicControls.Controls.Add(Me.T_Y1A)
        Me.HydronicControls.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HydronicControls.Location = New System.Drawing.Point(6, 202)
        Me.HydronicControls.Name = "HydronicControls"
        Me.HydronicControls.Size = New System.Drawing.Size(159, 82)
        Me.HydronicControls.TabIndex = 47
        Me.HydronicControls.TabStop = False
        Me.HydronicControls.Text = "Hydronic Thermostat"
        '
        'A_Y2A
        '
        Me.A_Y2A.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_Y2A.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_Y2A.Checked = True
        Me.A_Y2A.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_Y2A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Y2A.Image = CType(resources.GetObject("A_Y2A.Image"), System.Drawing.Image)
        Me.A_Y2A.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_Y2A.Location = New System.Drawing.Point(6, 48)
        Me.A_Y2A.Name = "A_Y2A"
        Me.A_Y2A.Size = New System.Drawing.Size(54, 26)
        Me.A_Y2A.TabIndex = 34
        Me.A_Y2A.Text = "Auto"
        Me.A_Y2A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_Y2A.UseVisualStyleBackColor = True
        '
        'T_Y2A
        '
        Me.T_Y2A.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_Y2A.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.T_Y2A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Y2A.Image = CType(resources.GetObject("T_Y2A.Image"), System.Drawing.Image)
        Me.T_Y2A.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_Y2A.Location = New System.Drawing.Point(66, 48)
        Me.T_Y2A.Name = "T_Y2A"
        Me.T_Y2A.Size = New System.Drawing.Size(86, 26)
        Me.T_Y2A.TabIndex = 33
        Me.T_Y2A.Text = "Y2A"
        Me.T_Y2A.UseVisualStyleBackColor = True
        '
        'A_Y1A
        '
        Me.A_Y1A.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_Y1A.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_Y1A.Checked = True
        Me.A_Y1A.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_Y1A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Y1A.Image = CType(resources.GetObject("A_Y1A.Image"), System.Drawing.Image)
        Me.A_Y1A.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_Y1A.Location = New System.Drawing.Point(6, 18)
        Me.A_Y1A.Name = "A_Y1A"
        Me.A_Y1A.Size = New System.Drawing.Size(54, 26)
        Me.A_Y1A.TabIndex = 32
        Me.A_Y1A.Text = "Auto"
        Me.A_Y1A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_Y1A.UseVisualStyleBackColor = True
        '
        'T_Y1A
        '
        Me.T_Y1A.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_Y1A.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.T_Y1A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Y1A.Image = CType(resources.GetObject("T_Y1A.Image"), System.Drawing.Image)
        Me.T_Y1A.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_Y1A.Location = New System.Drawing.Point(66, 18)
        Me.T_Y1A.Name = "T_Y1A"
        Me.T_Y1A.Size = New System.Drawing.Size(86, 26)
        Me.T_Y1A.TabIndex = 31
        Me.T_Y1A.Text = "Y1A"
        Me.T_Y1A.UseVisualStyleBackColor = True
        '
        'AirContols
        '
        Me.AirContols.Controls.Add(Me.T_E)
        Me.AirContols.Controls.Add(Me.A_W2)
        Me.AirContols.Controls.Add(Me.T_W2)
        Me.AirContols.Controls.Add(Me.A_O)
        Me.AirContols.Controls.Add(Me.T_O)
        Me.AirContols.Controls.Add(Me.A_Y2)
        Me.AirContols.Controls.Add(Me.T_Y2)
        Me.AirContols.Controls.Add(Me.A_Y1)
        Me.AirContols.Controls.Add(Me.T_Y1)
        Me.AirContols.Controls.Add(Me.A_G)
        Me.AirContols.Controls.Add(Me.T_G)
        Me.AirContols.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AirContols.Location = New System.Drawing.Point(6, 2)
        Me.AirContols.Name = "AirContols"
        Me.AirContols.Size = New System.Drawing.Size(159, 200)
        Me.AirContols.TabIndex = 46
        Me.AirContols.TabStop = False
        Me.AirContols.Text = "Air Thermostat"
        '
        'T_E
        '
        Me.T_E.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_E.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.T_E.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_E.Image = My.Resources.Resources.red_16
        Me.T_E.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_E.Location = New System.Drawing.Point(66, 168)
        Me.T_E.Name = "T_E"
        Me.T_E.Size = New System.Drawing.Size(86, 26)
        Me.T_E.TabIndex = 203
        Me.T_E.Text = "E"
        Me.T_E.UseVisualStyleBackColor = True
        '
        'A_W2
        '
        Me.A_W2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_W2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_W2.Checked = True
        Me.A_W2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_W2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_W2.Image = CType(resources.GetObject("A_W2.Image"), System.Drawing.Image)
        Me.A_W2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_W2.Location = New System.Drawing.Point(6, 138)
        Me.A_W2.Name = "A_W2"
        Me.A_W2.Size = New System.Drawing.Size(54, 26)
        Me.A_W2.TabIndex = 40
        Me.A_W2.Text = "Auto"
        Me.A_W2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_W2.UseVisualStyleBackColor = True
        '
        'T_W2
        '
        Me.T_W2.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_W2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.T_W2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_W2.Image = CType(resources.GetObject("T_W2.Image"), System.Drawing.Image)
        Me.T_W2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_W2.Location = New System.Drawing.Point(66, 138)
        Me.T_W2.Name = "T_W2"
        Me.T_W2.Size = New System.Drawing.Size(86, 26)
        Me.T_W2.TabIndex = 39
        Me.T_W2.Text = "W2"
        Me.T_W2.UseVisualStyleBackColor = True
        '
        'A_O
        '
        Me.A_O.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_O.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_O.Checked = True
        Me.A_O.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_O.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_O.Image = CType(resources.GetObject("A_O.Image"), System.Drawing.Image)
        Me.A_O.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_O.Location = New System.Drawing.Point(6, 108)
        Me.A_O.Name = "A_O"
        Me.A_O.Size = New System.Drawing.Size(54, 26)
        Me.A_O.TabIndex = 38
        Me.A_O.Text = "Auto"
        Me.A_O.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_O.UseVisualStyleBackColor = True
        '
        'T_O
        '
        Me.T_O.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_O.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.T_O.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_O.Image = CType(resources.GetObject("T_O.Image"), System.Drawing.Image)
        Me.T_O.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_O.Location = New System.Drawing.Point(66, 108)
        Me.T_O.Name = "T_O"
        Me.T_O.Size = New System.Drawing.Size(86, 26)
        Me.T_O.TabIndex = 37
        Me.T_O.Text = "O"
        Me.T_O.UseVisualStyleBackColor = True
        '
        'A_Y2
        '
        Me.A_Y2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_Y2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_Y2.Checked = True
        Me.A_Y2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_Y2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Y2.Image = CType(resources.GetObject("A_Y2.Image"), System.Drawing.Image)
        Me.A_Y2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_Y2.Location = New System.Drawing.Point(6, 78)
        Me.A_Y2.Name = "A_Y2"
        Me.A_Y2.Size = New System.Drawing.Size(54, 26)
        Me.A_Y2.TabIndex = 36
        Me.A_Y2.Text = "Auto"
        Me.A_Y2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_Y2.UseVisualStyleBackColor = True
        '
        'T_Y2
        '
        Me.T_Y2.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_Y2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.T_Y2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Y2.Image = CType(resources.GetObject("T_Y2.Image"), System.Drawing.Image)
        Me.T_Y2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_Y2.Location = New System.Drawing.Point(66, 78)
        Me.T_Y2.Name = "T_Y2"
        Me.T_Y2.Size = New System.Drawing.Size(86, 26)
        Me.T_Y2.TabIndex = 35
        Me.T_Y2.Text = "Y2"
        Me.T_Y2.UseVisualStyleBackColor = True
        '
        'A_Y1
        '
        Me.A_Y1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_Y1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_Y1.Checked = True
        Me.A_Y1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_Y1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Y1.Image = CType(resources.GetObject("A_Y1.Image"), System.Drawing.Image)
        Me.A_Y1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_Y1.Location = New System.Drawing.Point(6, 48)
        Me.A_Y1.Name = "A_Y1"
        Me.A_Y1.Size = New System.Drawing.Size(54, 26)
        Me.A_Y1.TabIndex = 34
        Me.A_Y1.Text = "Auto"
        Me.A_Y1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_Y1.UseVisualStyleBackColor = True
        '
        'T_Y1
        '
        Me.T_Y1.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_Y1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.T_Y1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Y1.Image = CType(resources.GetObject("T_Y1.Image"), System.Drawing.Image)
        Me.T_Y1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_Y1.Location = New System.Drawing.Point(66, 48)
        Me.T_Y1.Name = "T_Y1"
        Me.T_Y1.Size = New System.Drawing.Size(86, 26)
        Me.T_Y1.TabIndex = 33
        Me.T_Y1.Text = "Y1"
        Me.T_Y1.UseVisualStyleBackColor = True
        '
        'A_G
        '
        Me.A_G.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_G.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_G.Checked = True
        Me.A_G.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_G.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_G.Image = CType(resources.GetObject("A_G.Image"), System.Drawing.Image)
        Me.A_G.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_G.Location = New System.Drawing.Point(6, 18)
        Me.A_G.Name = "A_G"
        Me.A_G.Size = New System.Drawing.Size(54, 26)
        Me.A_G.TabIndex = 32
        Me.A_G.Text = "Auto"
        Me.A_G.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_G.UseVisualStyleBackColor = True
        '
        'T_G
        '
        Me.T_G.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_G.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.T_G.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_G.Image = CType(resources.GetObject("T_G.Image"), System.Drawing.Image)
        Me.T_G.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_G.Location = New System.Drawing.Point(66, 18)
        Me.T_G.Name = "T_G"
        Me.T_G.Size = New System.Drawing.Size(86, 26)
        Me.T_G.TabIndex = 31
        Me.T_G.Text = "G"
        Me.T_G.UseVisualStyleBackColor = True
        '
        'frmDigitalInputs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(374, 289)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.HydronicControls)
        Me.Controls.Add(Me.AirContols)
        Me.Controls.Add(Me.BlueOn16)
        Me.Controls.Add(Me.BlueOff16)
        Me.Controls.Add(Me.GrnOn16)
        Me.Controls.Add(Me.GrnOff16)
        Me.Controls.Add(Me.RedOn16)
        Me.Controls.Add(Me.RedOff16)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmDigitalInputs"
        Me.Text = "Digital Inputs"
        CType(Me.RedOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOn16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.HydronicControls.ResumeLayout(False)
        Me.AirContols.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RedOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents RedOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents GrnOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents GrnOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents BlueOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents BlueOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents DI_2_SPARE As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents A_DI2 As System.Windows.Forms.CheckBox
    Friend WithEvents PM2 As System.Windows.Forms.CheckBox
    Friend WithEvents IDFLO As System.Windows.Forms.CheckBox
    Friend WithEvents ODFLO As System.Windows.Forms.CheckBox
    Friend WithEvents DI2 As System.Windows.Forms.CheckBox
    Friend WithEvents DI0 As System.Windows.Forms.CheckBox
    Friend WithEvents A_AR As System.Windows.Forms.CheckBox
    Friend WithEvents DI1 As System.Windows.Forms.CheckBox
    Friend WithEvents T_AR As System.Windows.Forms.CheckBox
    Friend WithEvents PM1 As System.Windows.Forms.CheckBox
    Friend WithEvents A_ODFLO As System.Windows.Forms.CheckBox
    Friend WithEvents A_PM2 As System.Windows.Forms.CheckBox
    Friend WithEvents A_IDFLO As System.Windows.Forms.CheckBox
    Friend WithEvents A_PM1 As System.Windows.Forms.CheckBox
    Friend WithEvents A_DI0 As System.Windows.Forms.CheckBox
    Friend WithEvents A_DI1 As System.Windows.Forms.CheckBox
    Friend WithEvents HydronicControls As System.Windows.Forms.GroupBox
    Friend WithEvents A_Y2A As System.Windows.Forms.CheckBox
    Friend WithEvents T_Y2A As System.Windows.Forms.CheckBox
    Friend WithEvents A_Y1A As System.Windows.Forms.CheckBox
    Friend WithEvents T_Y1A As System.Windows.Forms.CheckBox
    Friend WithEvents AirContols As System.Windows.Forms.GroupBox
    Friend WithEvents T_E As System.Windows.Forms.CheckBox
    Friend WithEvents A_W2 As System.Windows.Forms.CheckBox
    Friend WithEvents T_W2 As System.Windows.Forms.CheckBox
    Friend WithEvents A_O As System.Windows.Forms.CheckBox
    Friend WithEvents T_O As System.Windows.Forms.CheckBox
    Friend WithEvents A_Y2 As System.Windows.Forms.CheckBox
    Friend WithEvents T_Y2 As System.Windows.Forms.CheckBox
    Friend WithEvents A_Y1 As System.Windows.Forms.CheckBox
    Friend WithEvents T_Y1 As System.Windows.Forms.CheckBox
    Friend WithEvents A_G As System.Windows.Forms.CheckBox
    Friend WithEvents T_G As System.Windows.Forms.CheckBox

End Class
