<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWater_Lines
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWater_Lines))
        Me.I_INLabel = New System.Windows.Forms.Label()
        Me.UnitsLabel4 = New System.Windows.Forms.Label()
        Me.I_IN = New System.Windows.Forms.TextBox()
        Me.A_I_IN = New System.Windows.Forms.CheckBox()
        Me.I_OUTLabel = New System.Windows.Forms.Label()
        Me.UnitsLabel5 = New System.Windows.Forms.Label()
        Me.I_OUT = New System.Windows.Forms.TextBox()
        Me.A_I_OUT = New System.Windows.Forms.CheckBox()
        Me.O_INLabel = New System.Windows.Forms.Label()
        Me.UnitsLabel1 = New System.Windows.Forms.Label()
        Me.O_IN = New System.Windows.Forms.TextBox()
        Me.A_O_IN = New System.Windows.Forms.CheckBox()
        Me.O_OUTLabel = New System.Windows.Forms.Label()
        Me.UnitsLabel2 = New System.Windows.Forms.Label()
        Me.O_OUT = New System.Windows.Forms.TextBox()
        Me.A_O_OUT = New System.Windows.Forms.CheckBox()
        Me.BlueOn = New System.Windows.Forms.PictureBox()
        Me.BlueOff = New System.Windows.Forms.PictureBox()
        Me.O_DELTALabel = New System.Windows.Forms.Label()
        Me.UnitsLabel3 = New System.Windows.Forms.Label()
        Me.UnitsLabel6 = New System.Windows.Forms.Label()
        Me.I_DELTALabel = New System.Windows.Forms.Label()
        Me.O_DELTA = New System.Windows.Forms.Label()
        Me.I_DELTA = New System.Windows.Forms.Label()
        Me.OutdoorGroup = New System.Windows.Forms.GroupBox()
        Me.ODFluidLabel = New System.Windows.Forms.Label()
        Me.ODFlowLabel = New System.Windows.Forms.Label()
        Me.LedODFLO = New System.Windows.Forms.PictureBox()
        Me.IndoorGroup = New System.Windows.Forms.GroupBox()
        Me.IDFluidLabel = New System.Windows.Forms.Label()
        Me.IDFlowLabel = New System.Windows.Forms.Label()
        Me.LedIDFLO = New System.Windows.Forms.PictureBox()
        Me.GrnOn16 = New System.Windows.Forms.PictureBox()
        Me.GrnOff16 = New System.Windows.Forms.PictureBox()
        Me.RedOn16 = New System.Windows.Forms.PictureBox()
        CType(Me.BlueOn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OutdoorGroup.SuspendLayout()
        CType(Me.LedODFLO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.IndoorGroup.SuspendLayout()
        CType(Me.LedIDFLO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'I_INLabel
        '
        Me.I_INLabel.AutoSize = True
        Me.I_INLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_INLabel.Location = New System.Drawing.Point(19, 25)
        Me.I_INLabel.Name = "I_INLabel"
        Me.I_INLabel.Size = New System.Drawing.Size(23, 16)
        Me.I_INLabel.TabIndex = 121
        Me.I_INLabel.Text = "IN"
        '
        'UnitsLabel4
        '
        Me.UnitsLabel4.AutoSize = True
        Me.UnitsLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel4.Location = New System.Drawing.Point(162, 26)
        Me.UnitsLabel4.Name = "UnitsLabel4"
        Me.UnitsLabel4.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel4.TabIndex = 120
        Me.UnitsLabel4.Text = "°F"
        '
        'I_IN
        '
        Me.I_IN.BackColor = System.Drawing.Color.White
        Me.I_IN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_IN.Location = New System.Drawing.Point(104, 22)
        Me.I_IN.Name = "I_IN"
        Me.I_IN.Size = New System.Drawing.Size(55, 22)
        Me.I_IN.TabIndex = 118
        Me.I_IN.Text = "99.9"
        Me.I_IN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'A_I_IN
        '
        Me.A_I_IN.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_I_IN.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_I_IN.Checked = True
        Me.A_I_IN.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_I_IN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_I_IN.Image = CType(resources.GetObject("A_I_IN.Image"), System.Drawing.Image)
        Me.A_I_IN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_I_IN.Location = New System.Drawing.Point(45, 20)
        Me.A_I_IN.Name = "A_I_IN"
        Me.A_I_IN.Size = New System.Drawing.Size(54, 26)
        Me.A_I_IN.TabIndex = 119
        Me.A_I_IN.Text = "Auto"
        Me.A_I_IN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_I_IN.UseVisualStyleBackColor = True
        '
        'I_OUTLabel
        '
        Me.I_OUTLabel.AutoSize = True
        Me.I_OUTLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_OUTLabel.Location = New System.Drawing.Point(3, 55)
        Me.I_OUTLabel.Name = "I_OUTLabel"
        Me.I_OUTLabel.Size = New System.Drawing.Size(40, 16)
        Me.I_OUTLabel.TabIndex = 125
        Me.I_OUTLabel.Text = "OUT"
        '
        'UnitsLabel5
        '
        Me.UnitsLabel5.AutoSize = True
        Me.UnitsLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel5.Location = New System.Drawing.Point(162, 55)
        Me.UnitsLabel5.Name = "UnitsLabel5"
        Me.UnitsLabel5.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel5.TabIndex = 124
        Me.UnitsLabel5.Text = "°F"
        '
        'I_OUT
        '
        Me.I_OUT.BackColor = System.Drawing.Color.White
        Me.I_OUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_OUT.Location = New System.Drawing.Point(104, 52)
        Me.I_OUT.Name = "I_OUT"
        Me.I_OUT.Size = New System.Drawing.Size(55, 22)
        Me.I_OUT.TabIndex = 122
        Me.I_OUT.Text = "99.9"
        Me.I_OUT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'A_I_OUT
        '
        Me.A_I_OUT.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_I_OUT.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_I_OUT.Checked = True
        Me.A_I_OUT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_I_OUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_I_OUT.Image = CType(resources.GetObject("A_I_OUT.Image"), System.Drawing.Image)
        Me.A_I_OUT.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_I_OUT.Location = New System.Drawing.Point(45, 50)
        Me.A_I_OUT.Name = "A_I_OUT"
        Me.A_I_OUT.Size = New System.Drawing.Size(54, 26)
        Me.A_I_OUT.TabIndex = 123
        Me.A_I_OUT.Text = "Auto"
        Me.A_I_OUT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_I_OUT.UseVisualStyleBackColor = True
        '
        'O_INLabel
        '
        Me.O_INLabel.AutoSize = True
        Me.O_INLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.O_INLabel.Location = New System.Drawing.Point(20, 25)
        Me.O_INLabel.Name = "O_INLabel"
        Me.O_INLabel.Size = New System.Drawing.Size(23, 16)
        Me.O_INLabel.TabIndex = 129
        Me.O_INLabel.Text = "IN"
        '
        'UnitsLabel1
        '
        Me.UnitsLabel1.AutoSize = True
        Me.UnitsLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel1.Location = New System.Drawing.Point(161, 25)
        Me.UnitsLabel1.Name = "UnitsLabel1"
        Me.UnitsLabel1.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel1.TabIndex = 128
        Me.UnitsLabel1.Text = "°F"
        '
        'O_IN
        '
        Me.O_IN.BackColor = System.Drawing.Color.White
        Me.O_IN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.O_IN.Location = New System.Drawing.Point(104, 22)
        Me.O_IN.Name = "O_IN"
        Me.O_IN.Size = New System.Drawing.Size(55, 22)
        Me.O_IN.TabIndex = 126
        Me.O_IN.Text = "99.9"
        Me.O_IN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'A_O_IN
        '
        Me.A_O_IN.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_O_IN.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_O_IN.Checked = True
        Me.A_O_IN.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_O_IN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_O_IN.Image = CType(resources.GetObject("A_O_IN.Image"), System.Drawing.Image)
        Me.A_O_IN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_O_IN.Location = New System.Drawing.Point(45, 20)
        Me.A_O_IN.Name = "A_O_IN"
        Me.A_O_IN.Size = New System.Drawing.Size(54, 26)
        Me.A_O_IN.TabIndex = 127
        Me.A_O_IN.Text = "Auto"
        Me.A_O_IN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_O_IN.UseVisualStyleBackColor = True
        '
        'O_OUTLabel
        '
        Me.O_OUTLabel.AutoSize = True
        Me.O_OUTLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.O_OUTLabel.Location = New System.Drawing.Point(3, 55)
        Me.O_OUTLabel.Name = "O_OUTLabel"
        Me.O_OUTLabel.Size = New System.Drawing.Size(40, 16)
        Me.O_OUTLabel.TabIndex = 133
        Me.O_OUTLabel.Text = "OUT"
        '
        'UnitsLabel2
        '
        Me.UnitsLabel2.AutoSize = True
        Me.UnitsLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel2.Location = New System.Drawing.Point(161, 55)
        Me.UnitsLabel2.Name = "UnitsLabel2"
        Me.UnitsLabel2.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel2.TabIndex = 132
        Me.UnitsLabel2.Text = "°F"
        '
        'O_OUT
        '
        Me.O_OUT.BackColor = System.Drawing.Color.White
        Me.O_OUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.O_OUT.Location = New System.Drawing.Point(104, 52)
        Me.O_OUT.Name = "O_OUT"
        Me.O_OUT.Size = New System.Drawing.Size(55, 22)
        Me.O_OUT.TabIndex = 130
        Me.O_OUT.Text = "99.9"
        Me.O_OUT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'A_O_OUT
        '
        Me.A_O_OUT.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_O_OUT.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_O_OUT.Checked = True
        Me.A_O_OUT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_O_OUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_O_OUT.Image = CType(resources.GetObject("A_O_OUT.Image"), System.Drawing.Image)
        Me.A_O_OUT.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_O_OUT.Location = New System.Drawing.Point(45, 50)
        Me.A_O_OUT.Name = "A_O_OUT"
        Me.A_O_OUT.Size = New System.Drawing.Size(54, 26)
        Me.A_O_OUT.TabIndex = 131
        Me.A_O_OUT.Text = "Auto"
        Me.A_O_OUT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_O_OUT.UseVisualStyleBackColor = True
        '
        'BlueOn
        '
        Me.BlueOn.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.BlueOn.Location = New System.Drawing.Point(189, 6)
        Me.BlueOn.Name = "BlueOn"
        Me.BlueOn.Size = New System.Drawing.Size(18, 18)
        Me.BlueOn.TabIndex = 135
        Me.BlueOn.TabStop = False
        Me.BlueOn.Visible = False
        '
        'BlueOff
        '
        Me.BlueOff.Image = Global.ALLETO.My.Resources.Resources.blue_16
        Me.BlueOff.Location = New System.Drawing.Point(189, 5)
        Me.BlueOff.Name = "BlueOff"
        Me.BlueOff.Size = New System.Drawing.Size(20, 22)
        Me.BlueOff.TabIndex = 134
        Me.BlueOff.TabStop = False
        Me.BlueOff.Visible = False
        '
        'O_DELTALabel
        '
        Me.O_DELTALabel.AutoSize = True
        Me.O_DELTALabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.O_DELTALabel.Location = New System.Drawing.Point(43, 85)
        Me.O_DELTALabel.Name = "O_DELTALabel"
        Me.O_DELTALabel.Size = New System.Drawing.Size(59, 16)
        Me.O_DELTALabel.TabIndex = 137
        Me.O_DELTALabel.Text = "Delta T"
        '
        'UnitsLabel3
        '
        Me.UnitsLabel3.AutoSize = True
        Me.UnitsLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel3.Location = New System.Drawing.Point(161, 85)
        Me.UnitsLabel3.Name = "UnitsLabel3"
        Me.UnitsLabel3.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel3.TabIndex = 138
        Me.UnitsLabel3.Text = "°F"
        '
        'UnitsLabel6
        '
        Me.UnitsLabel6.AutoSize = True
        Me.UnitsLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel6.Location = New System.Drawing.Point(161, 85)
        Me.UnitsLabel6.Name = "UnitsLabel6"
        Me.UnitsLabel6.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel6.TabIndex = 141
        Me.UnitsLabel6.Text = "°F"
        '
        'I_DELTALabel
        '
        Me.I_DELTALabel.AutoSize = True
        Me.I_DELTALabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_DELTALabel.Location = New System.Drawing.Point(43, 85)
        Me.I_DELTALabel.Name = "I_DELTALabel"
        Me.I_DELTALabel.Size = New System.Drawing.Size(59, 16)
        Me.I_DELTALabel.TabIndex = 140
        Me.I_DELTALabel.Text = "Delta T"
        '
        'O_DELTA
        '
        Me.O_DELTA.BackColor = System.Drawing.Color.White
        Me.O_DELTA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.O_DELTA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.O_DELTA.ForeColor = System.Drawing.Color.Black
        Me.O_DELTA.Location = New System.Drawing.Point(104, 82)
        Me.O_DELTA.Name = "O_DELTA"
        Me.O_DELTA.Size = New System.Drawing.Size(55, 22)
        Me.O_DELTA.TabIndex = 388
        Me.O_DELTA.Text = "0.0"
        Me.O_DELTA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'I_DELTA
        '
        Me.I_DELTA.BackColor = System.Drawing.Color.White
        Me.I_DELTA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.I_DELTA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_DELTA.ForeColor = System.Drawing.Color.Black
        Me.I_DELTA.Location = New System.Drawing.Point(104, 82)
        Me.I_DELTA.Name = "I_DELTA"
        Me.I_DELTA.Size = New System.Drawing.Size(55, 22)
        Me.I_DELTA.TabIndex = 389
        Me.I_DELTA.Text = "0.0"
        Me.I_DELTA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OutdoorGroup
        '
        Me.OutdoorGroup.Controls.Add(Me.O_DELTALabel)
        Me.OutdoorGroup.Controls.Add(Me.ODFluidLabel)
        Me.OutdoorGroup.Controls.Add(Me.ODFlowLabel)
        Me.OutdoorGroup.Controls.Add(Me.LedODFLO)
        Me.OutdoorGroup.Controls.Add(Me.A_O_IN)
        Me.OutdoorGroup.Controls.Add(Me.O_DELTA)
        Me.OutdoorGroup.Controls.Add(Me.O_IN)
        Me.OutdoorGroup.Controls.Add(Me.UnitsLabel1)
        Me.OutdoorGroup.Controls.Add(Me.O_INLabel)
        Me.OutdoorGroup.Controls.Add(Me.UnitsLabel3)
        Me.OutdoorGroup.Controls.Add(Me.A_O_OUT)
        Me.OutdoorGroup.Controls.Add(Me.O_OUT)
        Me.OutdoorGroup.Controls.Add(Me.UnitsLabel2)
        Me.OutdoorGroup.Controls.Add(Me.O_OUTLabel)
        Me.OutdoorGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutdoorGroup.ForeColor = System.Drawing.Color.Black
        Me.OutdoorGroup.Location = New System.Drawing.Point(6, 6)
        Me.OutdoorGroup.Name = "OutdoorGroup"
        Me.OutdoorGroup.Size = New System.Drawing.Size(188, 112)
        Me.OutdoorGroup.TabIndex = 392
        Me.OutdoorGroup.TabStop = False
        Me.OutdoorGroup.Text = "Outdoor Loop"
        Me.OutdoorGroup.UseCompatibleTextRendering = True
        '
        'ODFluidLabel
        '
        Me.ODFluidLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ODFluidLabel.Location = New System.Drawing.Point(2, 76)
        Me.ODFluidLabel.Name = "ODFluidLabel"
        Me.ODFluidLabel.Size = New System.Drawing.Size(42, 32)
        Me.ODFluidLabel.TabIndex = 393
        Me.ODFluidLabel.Text = "35%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PG"
        Me.ODFluidLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ODFlowLabel
        '
        Me.ODFlowLabel.AutoSize = True
        Me.ODFlowLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ODFlowLabel.Location = New System.Drawing.Point(123, 1)
        Me.ODFlowLabel.Name = "ODFlowLabel"
        Me.ODFlowLabel.Size = New System.Drawing.Size(40, 16)
        Me.ODFlowLabel.TabIndex = 392
        Me.ODFlowLabel.Text = "Flow"
        '
        'LedODFLO
        '
        Me.LedODFLO.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.LedODFLO.Location = New System.Drawing.Point(166, 0)
        Me.LedODFLO.Name = "LedODFLO"
        Me.LedODFLO.Size = New System.Drawing.Size(18, 18)
        Me.LedODFLO.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LedODFLO.TabIndex = 389
        Me.LedODFLO.TabStop = False
        Me.LedODFLO.Visible = False
        '
        'IndoorGroup
        '
        Me.IndoorGroup.Controls.Add(Me.I_DELTALabel)
        Me.IndoorGroup.Controls.Add(Me.IDFluidLabel)
        Me.IndoorGroup.Controls.Add(Me.IDFlowLabel)
        Me.IndoorGroup.Controls.Add(Me.LedIDFLO)
        Me.IndoorGroup.Controls.Add(Me.A_I_IN)
        Me.IndoorGroup.Controls.Add(Me.I_DELTA)
        Me.IndoorGroup.Controls.Add(Me.I_IN)
        Me.IndoorGroup.Controls.Add(Me.UnitsLabel6)
        Me.IndoorGroup.Controls.Add(Me.UnitsLabel4)
        Me.IndoorGroup.Controls.Add(Me.I_INLabel)
        Me.IndoorGroup.Controls.Add(Me.A_I_OUT)
        Me.IndoorGroup.Controls.Add(Me.I_OUT)
        Me.IndoorGroup.Controls.Add(Me.I_OUTLabel)
        Me.IndoorGroup.Controls.Add(Me.UnitsLabel5)
        Me.IndoorGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IndoorGroup.ForeColor = System.Drawing.Color.Black
        Me.IndoorGroup.Location = New System.Drawing.Point(200, 6)
        Me.IndoorGroup.Name = "IndoorGroup"
        Me.IndoorGroup.Size = New System.Drawing.Size(188, 112)
        Me.IndoorGroup.TabIndex = 393
        Me.IndoorGroup.TabStop = False
        Me.IndoorGroup.Text = "Indoor Loop"
        Me.IndoorGroup.UseCompatibleTextRendering = True
        '
        'IDFluidLabel
        '
        Me.IDFluidLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFluidLabel.Location = New System.Drawing.Point(2, 76)
        Me.IDFluidLabel.Name = "IDFluidLabel"
        Me.IDFluidLabel.Size = New System.Drawing.Size(42, 32)
        Me.IDFluidLabel.TabIndex = 394
        Me.IDFluidLabel.Text = "Water"
        Me.IDFluidLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IDFlowLabel
        '
        Me.IDFlowLabel.AutoSize = True
        Me.IDFlowLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDFlowLabel.Location = New System.Drawing.Point(123, 1)
        Me.IDFlowLabel.Name = "IDFlowLabel"
        Me.IDFlowLabel.Size = New System.Drawing.Size(40, 16)
        Me.IDFlowLabel.TabIndex = 391
        Me.IDFlowLabel.Text = "Flow"
        '
        'LedIDFLO
        '
        Me.LedIDFLO.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.LedIDFLO.Location = New System.Drawing.Point(166, 0)
        Me.LedIDFLO.Name = "LedIDFLO"
        Me.LedIDFLO.Size = New System.Drawing.Size(18, 18)
        Me.LedIDFLO.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LedIDFLO.TabIndex = 390
        Me.LedIDFLO.TabStop = False
        Me.LedIDFLO.Visible = False
        '
        'GrnOn16
        '
        Me.GrnOn16.Image = Global.ALLETO.My.Resources.Resources.green_16_on
        Me.GrnOn16.Location = New System.Drawing.Point(188, 11)
        Me.GrnOn16.Name = "GrnOn16"
        Me.GrnOn16.Size = New System.Drawing.Size(18, 18)
        Me.GrnOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.GrnOn16.TabIndex = 394
        Me.GrnOn16.TabStop = False
        Me.GrnOn16.Visible = False
        '
        'GrnOff16
        '
        Me.GrnOff16.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.GrnOff16.Location = New System.Drawing.Point(187, 10)
        Me.GrnOff16.Name = "GrnOff16"
        Me.GrnOff16.Size = New System.Drawing.Size(18, 18)
        Me.GrnOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.GrnOff16.TabIndex = 395
        Me.GrnOff16.TabStop = False
        Me.GrnOff16.Visible = False
        '
        'RedOn16
        '
        Me.RedOn16.Image = Global.ALLETO.My.Resources.Resources.red_16_on
        Me.RedOn16.Location = New System.Drawing.Point(187, 5)
        Me.RedOn16.Name = "RedOn16"
        Me.RedOn16.Size = New System.Drawing.Size(18, 18)
        Me.RedOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RedOn16.TabIndex = 396
        Me.RedOn16.TabStop = False
        Me.RedOn16.Visible = False
        '
        'frmWater_Lines
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(395, 124)
        Me.Controls.Add(Me.IndoorGroup)
        Me.Controls.Add(Me.OutdoorGroup)
        Me.Controls.Add(Me.BlueOn)
        Me.Controls.Add(Me.BlueOff)
        Me.Controls.Add(Me.GrnOff16)
        Me.Controls.Add(Me.GrnOn16)
        Me.Controls.Add(Me.RedOn16)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmWater_Lines"
        Me.Text = "Water Lines"
        Me.TopMost = True
        CType(Me.BlueOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OutdoorGroup.ResumeLayout(False)
        Me.OutdoorGroup.PerformLayout()
        CType(Me.LedODFLO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.IndoorGroup.ResumeLayout(False)
        Me.IndoorGroup.PerformLayout()
        CType(Me.LedIDFLO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOn16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents I_INLabel As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel4 As System.Windows.Forms.Label
    Friend WithEvents I_IN As System.Windows.Forms.TextBox
    Friend WithEvents A_I_IN As System.Windows.Forms.CheckBox
    Friend WithEvents I_OUTLabel As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel5 As System.Windows.Forms.Label
    Friend WithEvents I_OUT As System.Windows.Forms.TextBox
    Friend WithEvents A_I_OUT As System.Windows.Forms.CheckBox
    Friend WithEvents O_INLabel As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel1 As System.Windows.Forms.Label
    Friend WithEvents O_IN As System.Windows.Forms.TextBox
    Friend WithEvents A_O_IN As System.Windows.Forms.CheckBox
    Friend WithEvents O_OUTLabel As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel2 As System.Windows.Forms.Label
    Friend WithEvents O_OUT As System.Windows.Forms.TextBox
    Friend WithEvents A_O_OUT As System.Windows.Forms.CheckBox
    Friend WithEvents BlueOn As System.Windows.Forms.PictureBox
    Friend WithEvents BlueOff As System.Windows.Forms.PictureBox
    Friend WithEvents O_DELTALabel As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel3 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel6 As System.Windows.Forms.Label
    Friend WithEvents I_DELTALabel As System.Windows.Forms.Label
    Friend WithEvents O_DELTA As System.Windows.Forms.Label
    Friend WithEvents I_DELTA As System.Windows.Forms.Label
    Friend WithEvents OutdoorGroup As System.Windows.Forms.GroupBox
    Friend WithEvents IndoorGroup As System.Windows.Forms.GroupBox
    Friend WithEvents GrnOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents LedODFLO As System.Windows.Forms.PictureBox
    Friend WithEvents LedIDFLO As System.Windows.Forms.PictureBox
    Friend WithEvents GrnOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents RedOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents ODFlowLabel As System.Windows.Forms.Label
    Friend WithEvents IDFlowLabel As System.Windows.Forms.Label
    Friend WithEvents ODFluidLabel As System.Windows.Forms.Label
    Friend WithEvents IDFluidLabel As System.Windows.Forms.Label
End Class
