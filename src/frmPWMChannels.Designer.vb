<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPWMChannels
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPWMChannels))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PWM4ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.PWM4Label = New System.Windows.Forms.Label()
        Me.PWM3ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.PWM3Label = New System.Windows.Forms.Label()
        Me.PWM2ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.PWM2Label = New System.Windows.Forms.Label()
        Me.BlueOff16 = New System.Windows.Forms.PictureBox()
        Me.BlueOn16 = New System.Windows.Forms.PictureBox()
        Me.PWM1ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.PWM1Label = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.PWM_4 = New System.Windows.Forms.TextBox()
        Me.A_PWM_4 = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PWM_3 = New System.Windows.Forms.TextBox()
        Me.A_PWM_3 = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PWM_2 = New System.Windows.Forms.TextBox()
        Me.A_PWM_2 = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PWM_1 = New System.Windows.Forms.TextBox()
        Me.A_PWM_1 = New System.Windows.Forms.CheckBox()
        Me.AI_0 = New System.Windows.Forms.TextBox()
        Me.SkipUpdateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.AnodeUnitsLabel = New System.Windows.Forms.Label()
        Me.ANODE_C = New System.Windows.Forms.TextBox()
        Me.AnodeLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PWM_IN = New System.Windows.Forms.TextBox()
        Me.A_PWM_IN = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        CType(Me.BlueOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PWM4ProgressBar)
        Me.GroupBox2.Controls.Add(Me.PWM4Label)
        Me.GroupBox2.Controls.Add(Me.PWM3ProgressBar)
        Me.GroupBox2.Controls.Add(Me.PWM3Label)
        Me.GroupBox2.Controls.Add(Me.PWM2ProgressBar)
        Me.GroupBox2.Controls.Add(Me.PWM2Label)
        Me.GroupBox2.Controls.Add(Me.BlueOff16)
        Me.GroupBox2.Controls.Add(Me.BlueOn16)
        Me.GroupBox2.Controls.Add(Me.PWM1ProgressBar)
        Me.GroupBox2.Controls.Add(Me.PWM1Label)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.PWM_4)
        Me.GroupBox2.Controls.Add(Me.A_PWM_4)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.PWM_3)
        Me.GroupBox2.Controls.Add(Me.A_PWM_3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.PWM_2)
        Me.GroupBox2.Controls.Add(Me.A_PWM_2)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.PWM_1)
        Me.GroupBox2.Controls.Add(Me.A_PWM_1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(417, 148)
        Me.GroupBox2.TabIndex = 86
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "PWM Out Channels"
        '
        'PWM4ProgressBar
        '
        Me.PWM4ProgressBar.Location = New System.Drawing.Point(310, 118)
        Me.PWM4ProgressBar.Name = "PWM4ProgressBar"
        Me.PWM4ProgressBar.Size = New System.Drawing.Size(100, 22)
        Me.PWM4ProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.PWM4ProgressBar.TabIndex = 100
        '
        'PWM4Label
        '
        Me.PWM4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PWM4Label.Location = New System.Drawing.Point(27, 120)
        Me.PWM4Label.Name = "PWM4Label"
        Me.PWM4Label.Size = New System.Drawing.Size(135, 16)
        Me.PWM4Label.TabIndex = 105
        Me.PWM4Label.Text = "PWM 4"
        '
        'PWM3ProgressBar
        '
        Me.PWM3ProgressBar.Location = New System.Drawing.Point(309, 86)
        Me.PWM3ProgressBar.Name = "PWM3ProgressBar"
        Me.PWM3ProgressBar.Size = New System.Drawing.Size(100, 22)
        Me.PWM3ProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.PWM3ProgressBar.TabIndex = 99
        '
        'PWM3Label
        '
        Me.PWM3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PWM3Label.Location = New System.Drawing.Point(27, 89)
        Me.PWM3Label.Name = "PWM3Label"
        Me.PWM3Label.Size = New System.Drawing.Size(135, 16)
        Me.PWM3Label.TabIndex = 104
        Me.PWM3Label.Text = "PWM 3"
        '
        'PWM2ProgressBar
        '
        Me.PWM2ProgressBar.Location = New System.Drawing.Point(309, 55)
        Me.PWM2ProgressBar.Name = "PWM2ProgressBar"
        Me.PWM2ProgressBar.Size = New System.Drawing.Size(100, 22)
        Me.PWM2ProgressBar.TabIndex = 98
        '
        'PWM2Label
        '
        Me.PWM2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PWM2Label.Location = New System.Drawing.Point(27, 57)
        Me.PWM2Label.Name = "PWM2Label"
        Me.PWM2Label.Size = New System.Drawing.Size(135, 16)
        Me.PWM2Label.TabIndex = 103
        Me.PWM2Label.Text = "PWM 2"
        '
        'BlueOff16
        '
        Me.BlueOff16.Image = My.Resources.Resources.blue_16
        Me.BlueOff16.Location = New System.Drawing.Point(96, 76)
        Me.BlueOff16.Name = "BlueOff16"
        Me.BlueOff16.Size = New System.Drawing.Size(16, 16)
        Me.BlueOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.BlueOff16.TabIndex = 106
        Me.BlueOff16.TabStop = False
        Me.BlueOff16.Visible = False
        '
        'BlueOn16
        '
        Me.BlueOn16.Image = My.Resources.Resources.blue_16_on
        Me.BlueOn16.Location = New System.Drawing.Point(96, 76)
        Me.BlueOn16.Name = "BlueOn16"
        Me.BlueOn16.Size = New System.Drawing.Size(16, 16)
        Me.BlueOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.BlueOn16.TabIndex = 107
        Me.BlueOn16.TabStop = False
        Me.BlueOn16.Visible = False
        '
        'PWM1ProgressBar
        '
        Me.PWM1ProgressBar.Location = New System.Drawing.Point(309, 22)
        Me.PWM1ProgressBar.Name = "PWM1ProgressBar"
        Me.PWM1ProgressBar.Size = New System.Drawing.Size(100, 22)
        Me.PWM1ProgressBar.TabIndex = 97
        '
        'PWM1Label
        '
        Me.PWM1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PWM1Label.Location = New System.Drawing.Point(27, 24)
        Me.PWM1Label.Name = "PWM1Label"
        Me.PWM1Label.Size = New System.Drawing.Size(135, 16)
        Me.PWM1Label.TabIndex = 102
        Me.PWM1Label.Text = "PWM 1"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(4, 120)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 16)
        Me.Label21.TabIndex = 101
        Me.Label21.Text = "#4"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(285, 121)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(21, 16)
        Me.Label22.TabIndex = 100
        Me.Label22.Text = "%"
        '
        'PWM_4
        '
        Me.PWM_4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PWM_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PWM_4.Location = New System.Drawing.Point(230, 118)
        Me.PWM_4.Name = "PWM_4"
        Me.PWM_4.Size = New System.Drawing.Size(55, 22)
        Me.PWM_4.TabIndex = 98
        Me.PWM_4.Text = "0.0"
        Me.PWM_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'A_PWM_4
        '
        Me.A_PWM_4.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_PWM_4.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_PWM_4.Checked = True
        Me.A_PWM_4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_PWM_4.Image = CType(resources.GetObject("A_PWM_4.Image"), System.Drawing.Image)
        Me.A_PWM_4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_PWM_4.Location = New System.Drawing.Point(170, 115)
        Me.A_PWM_4.Name = "A_PWM_4"
        Me.A_PWM_4.Size = New System.Drawing.Size(54, 26)
        Me.A_PWM_4.TabIndex = 99
        Me.A_PWM_4.Text = "Auto"
        Me.A_PWM_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_PWM_4.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(4, 89)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(24, 16)
        Me.Label19.TabIndex = 97
        Me.Label19.Text = "#3"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(285, 90)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(21, 16)
        Me.Label20.TabIndex = 96
        Me.Label20.Text = "%"
        '
        'PWM_3
        '
        Me.PWM_3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PWM_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PWM_3.Location = New System.Drawing.Point(230, 86)
        Me.PWM_3.Name = "PWM_3"
        Me.PWM_3.Size = New System.Drawing.Size(55, 22)
        Me.PWM_3.TabIndex = 94
        Me.PWM_3.Text = "0.0"
        Me.PWM_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'A_PWM_3
        '
        Me.A_PWM_3.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_PWM_3.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_PWM_3.Checked = True
        Me.A_PWM_3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_PWM_3.Image = CType(resources.GetObject("A_PWM_3.Image"), System.Drawing.Image)
        Me.A_PWM_3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_PWM_3.Location = New System.Drawing.Point(170, 83)
        Me.A_PWM_3.Name = "A_PWM_3"
        Me.A_PWM_3.Size = New System.Drawing.Size(54, 26)
        Me.A_PWM_3.TabIndex = 95
        Me.A_PWM_3.Text = "Auto"
        Me.A_PWM_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_PWM_3.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(4, 57)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 16)
        Me.Label4.TabIndex = 93
        Me.Label4.Text = "#2"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(285, 59)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(21, 16)
        Me.Label11.TabIndex = 92
        Me.Label11.Text = "%"
        '
        'PWM_2
        '
        Me.PWM_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PWM_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PWM_2.Location = New System.Drawing.Point(230, 55)
        Me.PWM_2.Name = "PWM_2"
        Me.PWM_2.Size = New System.Drawing.Size(55, 22)
        Me.PWM_2.TabIndex = 90
        Me.PWM_2.Text = "0.0"
        Me.PWM_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'A_PWM_2
        '
        Me.A_PWM_2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_PWM_2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_PWM_2.Checked = True
        Me.A_PWM_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_PWM_2.Image = CType(resources.GetObject("A_PWM_2.Image"), System.Drawing.Image)
        Me.A_PWM_2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_PWM_2.Location = New System.Drawing.Point(170, 51)
        Me.A_PWM_2.Name = "A_PWM_2"
        Me.A_PWM_2.Size = New System.Drawing.Size(54, 26)
        Me.A_PWM_2.TabIndex = 91
        Me.A_PWM_2.Text = "Auto"
        Me.A_PWM_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_PWM_2.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(4, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(24, 16)
        Me.Label12.TabIndex = 89
        Me.Label12.Text = "#1"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(287, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(21, 16)
        Me.Label5.TabIndex = 88
        Me.Label5.Text = "%"
        '
        'PWM_1
        '
        Me.PWM_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PWM_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PWM_1.Location = New System.Drawing.Point(231, 22)
        Me.PWM_1.Name = "PWM_1"
        Me.PWM_1.Size = New System.Drawing.Size(55, 22)
        Me.PWM_1.TabIndex = 86
        Me.PWM_1.Text = "0.0"
        Me.PWM_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'A_PWM_1
        '
        Me.A_PWM_1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_PWM_1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_PWM_1.Checked = True
        Me.A_PWM_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_PWM_1.Image = CType(resources.GetObject("A_PWM_1.Image"), System.Drawing.Image)
        Me.A_PWM_1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_PWM_1.Location = New System.Drawing.Point(170, 19)
        Me.A_PWM_1.Name = "A_PWM_1"
        Me.A_PWM_1.Size = New System.Drawing.Size(54, 26)
        Me.A_PWM_1.TabIndex = 87
        Me.A_PWM_1.Text = "Auto"
        Me.A_PWM_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_PWM_1.UseVisualStyleBackColor = True
        '
        'AI_0
        '
        Me.AI_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.AI_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI_0.Location = New System.Drawing.Point(221, 39)
        Me.AI_0.Name = "AI_0"
        Me.AI_0.Size = New System.Drawing.Size(65, 22)
        Me.AI_0.TabIndex = 87
        Me.AI_0.Text = "99.9"
        Me.AI_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SkipUpdateTimer
        '
        Me.SkipUpdateTimer.Interval = 10000
        '
        'AnodeUnitsLabel
        '
        Me.AnodeUnitsLabel.AutoSize = True
        Me.AnodeUnitsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnodeUnitsLabel.Location = New System.Drawing.Point(438, 139)
        Me.AnodeUnitsLabel.Name = "AnodeUnitsLabel"
        Me.AnodeUnitsLabel.Size = New System.Drawing.Size(47, 16)
        Me.AnodeUnitsLabel.TabIndex = 109
        Me.AnodeUnitsLabel.Text = "Amps"
        Me.AnodeUnitsLabel.Visible = False
        '
        'ANODE_C
        '
        Me.ANODE_C.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ANODE_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ANODE_C.Location = New System.Drawing.Point(430, 116)
        Me.ANODE_C.Name = "ANODE_C"
        Me.ANODE_C.Size = New System.Drawing.Size(55, 22)
        Me.ANODE_C.TabIndex = 108
        Me.ANODE_C.Text = "1.0"
        Me.ANODE_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ANODE_C.Visible = False
        '
        'AnodeLabel
        '
        Me.AnodeLabel.AutoSize = True
        Me.AnodeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnodeLabel.Location = New System.Drawing.Point(432, 97)
        Me.AnodeLabel.Name = "AnodeLabel"
        Me.AnodeLabel.Size = New System.Drawing.Size(53, 16)
        Me.AnodeLabel.TabIndex = 110
        Me.AnodeLabel.Text = "Anode"
        Me.AnodeLabel.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(429, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 16)
        Me.Label1.TabIndex = 106
        Me.Label1.Text = "PWM IN"
        '
        'PWM_IN
        '
        Me.PWM_IN.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PWM_IN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PWM_IN.Location = New System.Drawing.Point(432, 67)
        Me.PWM_IN.Name = "PWM_IN"
        Me.PWM_IN.Size = New System.Drawing.Size(55, 22)
        Me.PWM_IN.TabIndex = 106
        Me.PWM_IN.Text = "1.0"
        Me.PWM_IN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'A_PWM_IN
        '
        Me.A_PWM_IN.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_PWM_IN.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_PWM_IN.Checked = True
        Me.A_PWM_IN.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_PWM_IN.Image = CType(resources.GetObject("A_PWM_IN.Image"), System.Drawing.Image)
        Me.A_PWM_IN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_PWM_IN.Location = New System.Drawing.Point(433, 33)
        Me.A_PWM_IN.Name = "A_PWM_IN"
        Me.A_PWM_IN.Size = New System.Drawing.Size(54, 26)
        Me.A_PWM_IN.TabIndex = 106
        Me.A_PWM_IN.Text = "Auto"
        Me.A_PWM_IN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_PWM_IN.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(489, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 16)
        Me.Label2.TabIndex = 108
        Me.Label2.Text = "%"
        '
        'frmPWMChannels
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(514, 163)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.A_PWM_IN)
        Me.Controls.Add(Me.PWM_IN)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AnodeUnitsLabel)
        Me.Controls.Add(Me.ANODE_C)
        Me.Controls.Add(Me.AnodeLabel)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmPWMChannels"
        Me.Text = "PWM Channels"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.BlueOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOn16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents PWM_4 As System.Windows.Forms.TextBox
    Friend WithEvents A_PWM_4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PWM_3 As System.Windows.Forms.TextBox
    Friend WithEvents A_PWM_3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PWM_2 As System.Windows.Forms.TextBox
    Friend WithEvents A_PWM_2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PWM_1 As System.Windows.Forms.TextBox
    Friend WithEvents A_PWM_1 As System.Windows.Forms.CheckBox
    Friend WithEvents AI_0 As System.Windows.Forms.TextBox
    Friend WithEvents PWM1ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents PWM2ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents PWM3ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents PWM4ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents SkipUpdateTimer As System.Windows.Forms.Timer
    Friend WithEvents PWM4Label As System.Windows.Forms.Label
    Friend WithEvents PWM3Label As System.Windows.Forms.Label
    Friend WithEvents PWM2Label As System.Windows.Forms.Label
    Friend WithEvents PWM1Label As System.Windows.Forms.Label
    Friend WithEvents BlueOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents BlueOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents AnodeUnitsLabel As System.Windows.Forms.Label
    Friend WithEvents ANODE_C As System.Windows.Forms.TextBox
    Friend WithEvents AnodeLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PWM_IN As System.Windows.Forms.TextBox
    Friend WithEvents A_PWM_IN As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
