<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIndoorFan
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIndoorFan))
        Me.Label12 = New System.Windows.Forms.Label()
        Me.IndoorFanGroup = New System.Windows.Forms.GroupBox()
        Me.AR_GOUP = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FHS_Y2_HEAT_AR = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FHS_G_AR = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FHS_Y1_HEAT_AR = New System.Windows.Forms.TextBox()
        Me.FHS_Y2_COOL_LPS_AR = New System.Windows.Forms.TextBox()
        Me.FHS_W2_AR = New System.Windows.Forms.TextBox()
        Me.FHS_Y1_COOL_LPS_AR = New System.Windows.Forms.TextBox()
        Me.FHS_Y1_COOL_AR = New System.Windows.Forms.TextBox()
        Me.FHS_W2_LPS_AR = New System.Windows.Forms.TextBox()
        Me.FHS_Y2_COOL_AR = New System.Windows.Forms.TextBox()
        Me.FHS_Y2_HEAT_LPS_AR = New System.Windows.Forms.TextBox()
        Me.FHS_G_LPS_AR = New System.Windows.Forms.TextBox()
        Me.FHS_Y1_HEAT_LPS_AR = New System.Windows.Forms.TextBox()
        Me.SYSTEM_AR = New System.Windows.Forms.CheckBox()
        Me.A_SYSTEM_AR = New System.Windows.Forms.CheckBox()
        Me.AmberOff16 = New System.Windows.Forms.PictureBox()
        Me.AmberOn16 = New System.Windows.Forms.PictureBox()
        Me.YelOn16 = New System.Windows.Forms.PictureBox()
        Me.YelOff16 = New System.Windows.Forms.PictureBox()
        Me.ARUnitsLabel = New System.Windows.Forms.Label()
        Me.FHS_E_LPS = New System.Windows.Forms.TextBox()
        Me.FHS_E = New System.Windows.Forms.TextBox()
        Me.FHS_AR = New System.Windows.Forms.NumericUpDown()
        Me.WhiteOff24 = New System.Windows.Forms.PictureBox()
        Me.RedOff24 = New System.Windows.Forms.PictureBox()
        Me.GrnOn24 = New System.Windows.Forms.PictureBox()
        Me.FHS_ELed = New System.Windows.Forms.PictureBox()
        Me.YelOff24 = New System.Windows.Forms.PictureBox()
        Me.FHS_ELabel = New System.Windows.Forms.Label()
        Me.BlueOff24 = New System.Windows.Forms.PictureBox()
        Me.FHS_Y2_COOLLed = New System.Windows.Forms.PictureBox()
        Me.BlueOn16 = New System.Windows.Forms.PictureBox()
        Me.FHS_Y1_COOLLed = New System.Windows.Forms.PictureBox()
        Me.RedOn16 = New System.Windows.Forms.PictureBox()
        Me.FHS_W2Led = New System.Windows.Forms.PictureBox()
        Me.GrnOff24 = New System.Windows.Forms.PictureBox()
        Me.FHS_Y2_HEATLed = New System.Windows.Forms.PictureBox()
        Me.RedOn24 = New System.Windows.Forms.PictureBox()
        Me.FHS_Y1_HEATLed = New System.Windows.Forms.PictureBox()
        Me.YelOn24 = New System.Windows.Forms.PictureBox()
        Me.FHS_GLed = New System.Windows.Forms.PictureBox()
        Me.RedOff16 = New System.Windows.Forms.PictureBox()
        Me.FHS_Y2_COOL = New System.Windows.Forms.NumericUpDown()
        Me.BlueOn24 = New System.Windows.Forms.PictureBox()
        Me.FHS_Y1_COOL = New System.Windows.Forms.NumericUpDown()
        Me.GrnOn16 = New System.Windows.Forms.PictureBox()
        Me.FHS_W2 = New System.Windows.Forms.NumericUpDown()
        Me.BlueOff16 = New System.Windows.Forms.PictureBox()
        Me.FHS_Y2_HEAT = New System.Windows.Forms.NumericUpDown()
        Me.GrnOff16 = New System.Windows.Forms.PictureBox()
        Me.FHS_Y1_HEAT = New System.Windows.Forms.NumericUpDown()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.FHS_G = New System.Windows.Forms.NumericUpDown()
        Me.FHS_Y2_COOL_LPS = New System.Windows.Forms.TextBox()
        Me.FHS_Y2_COOLLabel = New System.Windows.Forms.Label()
        Me.FHS_Y1_COOLLabel = New System.Windows.Forms.Label()
        Me.FHS_Y1_COOL_LPS = New System.Windows.Forms.TextBox()
        Me.FHS_W2_LPS = New System.Windows.Forms.TextBox()
        Me.FHS_Y2_HEAT_LPS = New System.Windows.Forms.TextBox()
        Me.FHS_Y1_HEAT_LPS = New System.Windows.Forms.TextBox()
        Me.FHS_G_LPS = New System.Windows.Forms.TextBox()
        Me.FHS_W2Label = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.FHS_Y2_HEATLabel = New System.Windows.Forms.Label()
        Me.FHS_Y1_HEATLabel = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.IndoorRPMProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.FanProgressBar = New System.Windows.Forms.ProgressBar()
        Me.LPS = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.CFM = New System.Windows.Forms.TextBox()
        Me.IndoorFanTac = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.IndoorFanSpeed = New System.Windows.Forms.TextBox()
        Me.A_FAN = New System.Windows.Forms.CheckBox()
        Me.DelaySendReadParametersTimer = New System.Windows.Forms.Timer(Me.components)
        Me.DelayObjectUpdateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.DelayChangeReadParametersTimer = New System.Windows.Forms.Timer(Me.components)
        Me.IndoorFanGroup.SuspendLayout()
        Me.AR_GOUP.SuspendLayout()
        CType(Me.AmberOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AmberOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YelOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YelOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FHS_AR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WhiteOff24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOff24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOn24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FHS_ELed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YelOff24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOff24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FHS_Y2_COOLLed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FHS_Y1_COOLLed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FHS_W2Led, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOff24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FHS_Y2_HEATLed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOn24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FHS_Y1_HEATLed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YelOn24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FHS_GLed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FHS_Y2_COOL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOn24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FHS_Y1_COOL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FHS_W2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FHS_Y2_HEAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FHS_Y1_HEAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FHS_G, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'Label12
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(-220, 313)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(128, 16)
        Me.Label12.TabIndex = 288
        Me.Label12.Text = "Airflow Reduction"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'IndoorFanGroup
        Me.IndoorFanGroup.Controls.Add(Me.AR_GOUP)
        Me.IndoorFanGroup.Controls.Add(Me.SYSTEM_AR)
        Me.IndoorFanGroup.Controls.Add(Me.A_SYSTEM_AR)
        Me.IndoorFanGroup.Controls.Add(Me.AmberOff16)
        Me.IndoorFanGroup.Controls.Add(Me.AmberOn16)
        Me.IndoorFanGroup.Controls.Add(Me.YelOn16)
        Me.IndoorFanGroup.Controls.Add(Me.YelOff16)
        Me.IndoorFanGroup.Controls.Add(Me.ARUnitsLabel)
        Me.IndoorFanGroup.Controls.Add(Me.FHS_E_LPS)
        Me.IndoorFanGroup.Controls.Add(Me.FHS_E)
        Me.IndoorFanGroup.Controls.Add(Me.FHS_AR)
        Me.IndoorFanGroup.Controls.Add(Me.WhiteOff24)
        Me.IndoorFanGroup.Controls.Add(Me.RedOff24)
        Me.IndoorFanGroup.Controls.Add(Me.GrnOn24)
        Me.IndoorFanGroup.Controls.Add(Me.FHS_ELed)
        Me.IndoorFanGroup.Controls.Add(Me.YelOff24)
        Me.IndoorFanGroup.Controls.Add(Me.FHS_ELabel)
        Me.IndoorFanGroup.Controls.Add(Me.BlueOff24)
        Me.IndoorFanGroup.Controls.Add(Me.FHS_Y2_COOLLed)
        Me.IndoorFanGroup.Controls.Add(Me.BlueOn16)
        Me.IndoorFanGroup.Controls.Add(Me.FHS_Y1_COOLLed)
        Me.IndoorFanGroup.Controls.Add(Me.RedOn16)
        Me.IndoorFanGroup.Controls.Add(Me.FHS_W2Led)
        Me.IndoorFanGroup.Controls.Add(Me.GrnOff24)
        Me.IndoorFanGroup.Controls.Add(Me.FHS_Y2_HEATLed)
        Me.IndoorFanGroup.Controls.Add(Me.RedOn24)
        Me.IndoorFanGroup.Controls.Add(Me.FHS_Y1_HEATLed)
        Me.IndoorFanGroup.Controls.Add(Me.YelOn24)
        Me.IndoorFanGroup.Controls.Add(Me.FHS_GLed)
        Me.IndoorFanGroup.Controls.Add(Me.RedOff16)
        Me.IndoorFanGroup.Controls.Add(Me.FHS_Y2_COOL)
        Me.IndoorFanGroup.Controls.Add(Me.BlueOn24)
        Me.IndoorFanGroup.Controls.Add(Me.FHS_Y1_COOL)
        Me.IndoorFanGroup.Controls.Add(Me.GrnOn16)
        Me.IndoorFanGroup.Controls.Add(Me.FHS_W2)
        Me.IndoorFanGroup.Controls.Add(Me.BlueOff16)
        Me.IndoorFanGroup.Controls.Add(Me.FHS_Y2_HEAT)
        Me.IndoorFanGroup.Controls.Add(Me.GrnOff16)
        Me.IndoorFanGroup.Controls.Add(Me.FHS_Y1_HEAT)
        Me.IndoorFanGroup.Controls.Add(Me.Label49)
        Me.IndoorFanGroup.Controls.Add(Me.FHS_G)
        Me.IndoorFanGroup.Controls.Add(Me.FHS_Y2_COOL_LPS)
        Me.IndoorFanGroup.Controls.Add(Me.FHS_Y2_COOLLabel)
        Me.IndoorFanGroup.Controls.Add(Me.FHS_Y1_COOLLabel)
        Me.IndoorFanGroup.Controls.Add(Me.FHS_Y1_COOL_LPS)
        Me.IndoorFanGroup.Controls.Add(Me.FHS_W2_LPS)
        Me.IndoorFanGroup.Controls.Add(Me.FHS_Y2_HEAT_LPS)
        Me.IndoorFanGroup.Controls.Add(Me.FHS_Y1_HEAT_LPS)
        Me.IndoorFanGroup.Controls.Add(Me.FHS_G_LPS)
        Me.IndoorFanGroup.Controls.Add(Me.FHS_W2Label)
        Me.IndoorFanGroup.Controls.Add(Me.Label54)
        Me.IndoorFanGroup.Controls.Add(Me.Label55)
        Me.IndoorFanGroup.Controls.Add(Me.FHS_Y2_HEATLabel)
        Me.IndoorFanGroup.Controls.Add(Me.FHS_Y1_HEATLabel)
        Me.IndoorFanGroup.Controls.Add(Me.Label66)
        Me.IndoorFanGroup.Controls.Add(Me.Label43)
        Me.IndoorFanGroup.Controls.Add(Me.IndoorRPMProgressBar)
        Me.IndoorFanGroup.Controls.Add(Me.Label44)
        Me.IndoorFanGroup.Controls.Add(Me.FanProgressBar)
        Me.IndoorFanGroup.Controls.Add(Me.LPS)
        Me.IndoorFanGroup.Controls.Add(Me.Label45)
        Me.IndoorFanGroup.Controls.Add(Me.Label46)
        Me.IndoorFanGroup.Controls.Add(Me.CFM)
        Me.IndoorFanGroup.Controls.Add(Me.IndoorFanTac)
        Me.IndoorFanGroup.Controls.Add(Me.Label47)
        Me.IndoorFanGroup.Controls.Add(Me.IndoorFanSpeed)
        Me.IndoorFanGroup.Controls.Add(Me.A_FAN)
        Me.IndoorFanGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IndoorFanGroup.Location = New System.Drawing.Point(6, 0)
        Me.IndoorFanGroup.Name = "IndoorFanGroup"
        Me.IndoorFanGroup.Size = New System.Drawing.Size(394, 360)
        Me.IndoorFanGroup.TabIndex = 319
        Me.IndoorFanGroup.TabStop = False
        'AR_GOUP
        Me.AR_GOUP.Controls.Add(Me.Label4)
        Me.AR_GOUP.Controls.Add(Me.FHS_Y2_HEAT_AR)
        Me.AR_GOUP.Controls.Add(Me.Label2)
        Me.AR_GOUP.Controls.Add(Me.FHS_G_AR)
        Me.AR_GOUP.Controls.Add(Me.Label3)
        Me.AR_GOUP.Controls.Add(Me.FHS_Y1_HEAT_AR)
        Me.AR_GOUP.Controls.Add(Me.FHS_Y2_COOL_LPS_AR)
        Me.AR_GOUP.Controls.Add(Me.FHS_W2_AR)
        Me.AR_GOUP.Controls.Add(Me.FHS_Y1_COOL_LPS_AR)
        Me.AR_GOUP.Controls.Add(Me.FHS_Y1_COOL_AR)
        Me.AR_GOUP.Controls.Add(Me.FHS_W2_LPS_AR)
        Me.AR_GOUP.Controls.Add(Me.FHS_Y2_COOL_AR)
        Me.AR_GOUP.Controls.Add(Me.FHS_Y2_HEAT_LPS_AR)
        Me.AR_GOUP.Controls.Add(Me.FHS_G_LPS_AR)
        Me.AR_GOUP.Controls.Add(Me.FHS_Y1_HEAT_LPS_AR)
        Me.AR_GOUP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AR_GOUP.Location = New System.Drawing.Point(255, 73)
        Me.AR_GOUP.Name = "AR_GOUP"
        Me.AR_GOUP.Size = New System.Drawing.Size(132, 228)
        Me.AR_GOUP.TabIndex = 405
        Me.AR_GOUP.TabStop = False
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.Location = New System.Drawing.Point(17, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 16)
        Me.Label4.TabIndex = 404
        Me.Label4.Text = "AR VALUES"
        'FHS_Y2_HEAT_AR
        Me.FHS_Y2_HEAT_AR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FHS_Y2_HEAT_AR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_Y2_HEAT_AR.ForeColor = System.Drawing.Color.SteelBlue
        Me.FHS_Y2_HEAT_AR.Location = New System.Drawing.Point(8, 114)
        Me.FHS_Y2_HEAT_AR.Name = "FHS_Y2_HEAT_AR"
        Me.FHS_Y2_HEAT_AR.Size = New System.Drawing.Size(55, 22)
        Me.FHS_Y2_HEAT_AR.TabIndex = 392
        Me.FHS_Y2_HEAT_AR.Text = "0"
        Me.FHS_Y2_HEAT_AR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label2.Location = New System.Drawing.Point(86, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 16)
        Me.Label2.TabIndex = 403
        Me.Label2.Text = "L/s"
        'FHS_G_AR
        Me.FHS_G_AR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FHS_G_AR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_G_AR.ForeColor = System.Drawing.Color.SteelBlue
        Me.FHS_G_AR.Location = New System.Drawing.Point(8, 56)
        Me.FHS_G_AR.Name = "FHS_G_AR"
        Me.FHS_G_AR.Size = New System.Drawing.Size(55, 22)
        Me.FHS_G_AR.TabIndex = 390
        Me.FHS_G_AR.Text = "0"
        Me.FHS_G_AR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label3.Location = New System.Drawing.Point(14, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 16)
        Me.Label3.TabIndex = 402
        Me.Label3.Text = "CFM"
        'FHS_Y1_HEAT_AR
        Me.FHS_Y1_HEAT_AR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FHS_Y1_HEAT_AR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_Y1_HEAT_AR.ForeColor = System.Drawing.Color.SteelBlue
        Me.FHS_Y1_HEAT_AR.Location = New System.Drawing.Point(8, 85)
        Me.FHS_Y1_HEAT_AR.Name = "FHS_Y1_HEAT_AR"
        Me.FHS_Y1_HEAT_AR.Size = New System.Drawing.Size(55, 22)
        Me.FHS_Y1_HEAT_AR.TabIndex = 391
        Me.FHS_Y1_HEAT_AR.Text = "0"
        Me.FHS_Y1_HEAT_AR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'FHS_Y2_COOL_LPS_AR
        Me.FHS_Y2_COOL_LPS_AR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FHS_Y2_COOL_LPS_AR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_Y2_COOL_LPS_AR.ForeColor = System.Drawing.Color.SteelBlue
        Me.FHS_Y2_COOL_LPS_AR.Location = New System.Drawing.Point(69, 199)
        Me.FHS_Y2_COOL_LPS_AR.Name = "FHS_Y2_COOL_LPS_AR"
        Me.FHS_Y2_COOL_LPS_AR.Size = New System.Drawing.Size(55, 22)
        Me.FHS_Y2_COOL_LPS_AR.TabIndex = 401
        Me.FHS_Y2_COOL_LPS_AR.Text = "0"
        Me.FHS_Y2_COOL_LPS_AR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'FHS_W2_AR
        Me.FHS_W2_AR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FHS_W2_AR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_W2_AR.ForeColor = System.Drawing.Color.SteelBlue
        Me.FHS_W2_AR.Location = New System.Drawing.Point(8, 142)
        Me.FHS_W2_AR.Name = "FHS_W2_AR"
        Me.FHS_W2_AR.Size = New System.Drawing.Size(55, 22)
        Me.FHS_W2_AR.TabIndex = 393
        Me.FHS_W2_AR.Text = "0"
        Me.FHS_W2_AR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'FHS_Y1_COOL_LPS_AR
        Me.FHS_Y1_COOL_LPS_AR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FHS_Y1_COOL_LPS_AR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_Y1_COOL_LPS_AR.ForeColor = System.Drawing.Color.SteelBlue
        Me.FHS_Y1_COOL_LPS_AR.Location = New System.Drawing.Point(69, 169)
        Me.FHS_Y1_COOL_LPS_AR.Name = "FHS_Y1_COOL_LPS_AR"
        Me.FHS_Y1_COOL_LPS_AR.Size = New System.Drawing.Size(55, 22)
        Me.FHS_Y1_COOL_LPS_AR.TabIndex = 400
        Me.FHS_Y1_COOL_LPS_AR.Text = "0"
        Me.FHS_Y1_COOL_LPS_AR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'FHS_Y1_COOL_AR
        Me.FHS_Y1_COOL_AR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FHS_Y1_COOL_AR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_Y1_COOL_AR.ForeColor = System.Drawing.Color.SteelBlue
        Me.FHS_Y1_COOL_AR.Location = New System.Drawing.Point(8, 169)
        Me.FHS_Y1_COOL_AR.Name = "FHS_Y1_COOL_AR"
        Me.FHS_Y1_COOL_AR.Size = New System.Drawing.Size(55, 22)
        Me.FHS_Y1_COOL_AR.TabIndex = 394
        Me.FHS_Y1_COOL_AR.Text = "0"
        Me.FHS_Y1_COOL_AR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'FHS_W2_LPS_AR
        Me.FHS_W2_LPS_AR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FHS_W2_LPS_AR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_W2_LPS_AR.ForeColor = System.Drawing.Color.SteelBlue
        Me.FHS_W2_LPS_AR.Location = New System.Drawing.Point(69, 142)
        Me.FHS_W2_LPS_AR.Name = "FHS_W2_LPS_AR"
        Me.FHS_W2_LPS_AR.Size = New System.Drawing.Size(55, 22)
        Me.FHS_W2_LPS_AR.TabIndex = 399
        Me.FHS_W2_LPS_AR.Text = "0"
        Me.FHS_W2_LPS_AR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'FHS_Y2_COOL_AR
        Me.FHS_Y2_COOL_AR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FHS_Y2_COOL_AR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_Y2_COOL_AR.ForeColor = System.Drawing.Color.SteelBlue
        Me.FHS_Y2_COOL_AR.Location = New System.Drawing.Point(8, 199)
        Me.FHS_Y2_COOL_AR.Name = "FHS_Y2_COOL_AR"
        Me.FHS_Y2_COOL_AR.Size = New System.Drawing.Size(55, 22)
        Me.FHS_Y2_COOL_AR.TabIndex = 395
        Me.FHS_Y2_COOL_AR.Text = "0"
        Me.FHS_Y2_COOL_AR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'FHS_Y2_HEAT_LPS_AR
        Me.FHS_Y2_HEAT_LPS_AR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FHS_Y2_HEAT_LPS_AR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_Y2_HEAT_LPS_AR.ForeColor = System.Drawing.Color.SteelBlue
        Me.FHS_Y2_HEAT_LPS_AR.Location = New System.Drawing.Point(69, 114)
        Me.FHS_Y2_HEAT_LPS_AR.Name = "FHS_Y2_HEAT_LPS_AR"
        Me.FHS_Y2_HEAT_LPS_AR.Size = New System.Drawing.Size(55, 22)
        Me.FHS_Y2_HEAT_LPS_AR.TabIndex = 398
        Me.FHS_Y2_HEAT_LPS_AR.Text = "0"
        Me.FHS_Y2_HEAT_LPS_AR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'FHS_G_LPS_AR
        Me.FHS_G_LPS_AR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FHS_G_LPS_AR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_G_LPS_AR.ForeColor = System.Drawing.Color.SteelBlue
        Me.FHS_G_LPS_AR.Location = New System.Drawing.Point(69, 56)
        Me.FHS_G_LPS_AR.Name = "FHS_G_LPS_AR"
        Me.FHS_G_LPS_AR.Size = New System.Drawing.Size(55, 22)
        Me.FHS_G_LPS_AR.TabIndex = 396
        Me.FHS_G_LPS_AR.Text = "0"
        Me.FHS_G_LPS_AR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'FHS_Y1_HEAT_LPS_AR
        Me.FHS_Y1_HEAT_LPS_AR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FHS_Y1_HEAT_LPS_AR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_Y1_HEAT_LPS_AR.ForeColor = System.Drawing.Color.SteelBlue
        Me.FHS_Y1_HEAT_LPS_AR.Location = New System.Drawing.Point(69, 85)
        Me.FHS_Y1_HEAT_LPS_AR.Name = "FHS_Y1_HEAT_LPS_AR"
        Me.FHS_Y1_HEAT_LPS_AR.Size = New System.Drawing.Size(55, 22)
        Me.FHS_Y1_HEAT_LPS_AR.TabIndex = 397
        Me.FHS_Y1_HEAT_LPS_AR.Text = "0"
        Me.FHS_Y1_HEAT_LPS_AR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'SYSTEM_AR
        Me.SYSTEM_AR.Appearance = System.Windows.Forms.Appearance.Button
        Me.SYSTEM_AR.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SYSTEM_AR.Image = CType(resources.GetObject("SYSTEM_AR.Image"), System.Drawing.Image)
        Me.SYSTEM_AR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SYSTEM_AR.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SYSTEM_AR.Location = New System.Drawing.Point(62, 326)
        Me.SYSTEM_AR.Name = "SYSTEM_AR"
        Me.SYSTEM_AR.Size = New System.Drawing.Size(60, 26)
        Me.SYSTEM_AR.TabIndex = 391
        Me.SYSTEM_AR.Text = "AR"
        Me.SYSTEM_AR.UseVisualStyleBackColor = True
        'A_SYSTEM_AR
        Me.A_SYSTEM_AR.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_SYSTEM_AR.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_SYSTEM_AR.Checked = True
        Me.A_SYSTEM_AR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_SYSTEM_AR.Image = CType(resources.GetObject("A_SYSTEM_AR.Image"), System.Drawing.Image)
        Me.A_SYSTEM_AR.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_SYSTEM_AR.Location = New System.Drawing.Point(6, 326)
        Me.A_SYSTEM_AR.Name = "A_SYSTEM_AR"
        Me.A_SYSTEM_AR.Size = New System.Drawing.Size(54, 26)
        Me.A_SYSTEM_AR.TabIndex = 390
        Me.A_SYSTEM_AR.Text = "Auto"
        Me.A_SYSTEM_AR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_SYSTEM_AR.UseVisualStyleBackColor = True
        'AmberOff16
        Me.AmberOff16.Image = CType(resources.GetObject("AmberOff16.Image"), System.Drawing.Image)
        Me.AmberOff16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AmberOff16.Location = New System.Drawing.Point(18, 319)
        Me.AmberOff16.Name = "AmberOff16"
        Me.AmberOff16.Size = New System.Drawing.Size(18, 18)
        Me.AmberOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.AmberOff16.TabIndex = 389
        Me.AmberOff16.TabStop = False
        Me.AmberOff16.Visible = False
        'AmberOn16
        Me.AmberOn16.Image = CType(resources.GetObject("AmberOn16.Image"), System.Drawing.Image)
        Me.AmberOn16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AmberOn16.Location = New System.Drawing.Point(14, 319)
        Me.AmberOn16.Name = "AmberOn16"
        Me.AmberOn16.Size = New System.Drawing.Size(18, 18)
        Me.AmberOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.AmberOn16.TabIndex = 388
        Me.AmberOn16.TabStop = False
        Me.AmberOn16.Visible = False
        'YelOn16
        Me.YelOn16.Image = My.Resources.Resources.yellow_16_on
        Me.YelOn16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.YelOn16.Location = New System.Drawing.Point(33, 269)
        Me.YelOn16.Name = "YelOn16"
        Me.YelOn16.Size = New System.Drawing.Size(18, 18)
        Me.YelOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.YelOn16.TabIndex = 387
        Me.YelOn16.TabStop = False
        Me.YelOn16.Visible = False
        'YelOff16
        Me.YelOff16.Image = My.Resources.Resources.yellow_16
        Me.YelOff16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.YelOff16.Location = New System.Drawing.Point(11, 270)
        Me.YelOff16.Name = "YelOff16"
        Me.YelOff16.Size = New System.Drawing.Size(18, 18)
        Me.YelOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.YelOff16.TabIndex = 386
        Me.YelOff16.TabStop = False
        Me.YelOff16.Visible = False
        'ARUnitsLabel
        Me.ARUnitsLabel.AutoSize = True
        Me.ARUnitsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ARUnitsLabel.ForeColor = System.Drawing.Color.SteelBlue
        Me.ARUnitsLabel.Location = New System.Drawing.Point(190, 332)
        Me.ARUnitsLabel.Name = "ARUnitsLabel"
        Me.ARUnitsLabel.Size = New System.Drawing.Size(21, 16)
        Me.ARUnitsLabel.TabIndex = 385
        Me.ARUnitsLabel.Text = "%"
        'FHS_E_LPS
        Me.FHS_E_LPS.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FHS_E_LPS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_E_LPS.Location = New System.Drawing.Point(194, 300)
        Me.FHS_E_LPS.Name = "FHS_E_LPS"
        Me.FHS_E_LPS.Size = New System.Drawing.Size(55, 22)
        Me.FHS_E_LPS.TabIndex = 384
        Me.FHS_E_LPS.Text = "0"
        Me.FHS_E_LPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'FHS_E
        Me.FHS_E.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FHS_E.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_E.Location = New System.Drawing.Point(128, 300)
        Me.FHS_E.Name = "FHS_E"
        Me.FHS_E.Size = New System.Drawing.Size(59, 22)
        Me.FHS_E.TabIndex = 383
        Me.FHS_E.Text = "0"
        Me.FHS_E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'FHS_AR
        Me.FHS_AR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FHS_AR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_AR.ForeColor = System.Drawing.Color.SteelBlue
        Me.FHS_AR.Location = New System.Drawing.Point(128, 329)
        Me.FHS_AR.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.FHS_AR.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.FHS_AR.Name = "FHS_AR"
        Me.FHS_AR.ReadOnly = True
        Me.FHS_AR.Size = New System.Drawing.Size(60, 22)
        Me.FHS_AR.TabIndex = 380
        Me.FHS_AR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FHS_AR.Value = New Decimal(New Integer() {15, 0, 0, 0})
        'WhiteOff24
        Me.WhiteOff24.Image = CType(resources.GetObject("WhiteOff24.Image"), System.Drawing.Image)
        Me.WhiteOff24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.WhiteOff24.Location = New System.Drawing.Point(11, 158)
        Me.WhiteOff24.Name = "WhiteOff24"
        Me.WhiteOff24.Size = New System.Drawing.Size(25, 25)
        Me.WhiteOff24.TabIndex = 184
        Me.WhiteOff24.TabStop = False
        Me.WhiteOff24.Visible = False
        'RedOff24
        Me.RedOff24.Image = My.Resources.Resources.red_24
        Me.RedOff24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RedOff24.Location = New System.Drawing.Point(11, 158)
        Me.RedOff24.Name = "RedOff24"
        Me.RedOff24.Size = New System.Drawing.Size(25, 25)
        Me.RedOff24.TabIndex = 179
        Me.RedOff24.TabStop = False
        Me.RedOff24.Visible = False
        'GrnOn24
        Me.GrnOn24.BackColor = System.Drawing.SystemColors.Control
        Me.GrnOn24.Image = My.Resources.Resources.green_24_on
        Me.GrnOn24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GrnOn24.Location = New System.Drawing.Point(11, 158)
        Me.GrnOn24.Name = "GrnOn24"
        Me.GrnOn24.Size = New System.Drawing.Size(25, 25)
        Me.GrnOn24.TabIndex = 177
        Me.GrnOn24.TabStop = False
        Me.GrnOn24.Visible = False
        'FHS_ELed
        Me.FHS_ELed.Image = My.Resources.Resources.red_16
        Me.FHS_ELed.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.FHS_ELed.Location = New System.Drawing.Point(104, 300)
        Me.FHS_ELed.Name = "FHS_ELed"
        Me.FHS_ELed.Size = New System.Drawing.Size(18, 18)
        Me.FHS_ELed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.FHS_ELed.TabIndex = 376
        Me.FHS_ELed.TabStop = False
        'YelOff24
        Me.YelOff24.Image = My.Resources.Resources.yellow_24
        Me.YelOff24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.YelOff24.Location = New System.Drawing.Point(11, 158)
        Me.YelOff24.Name = "YelOff24"
        Me.YelOff24.Size = New System.Drawing.Size(25, 25)
        Me.YelOff24.TabIndex = 183
        Me.YelOff24.TabStop = False
        Me.YelOff24.Visible = False
        'FHS_ELabel
        Me.FHS_ELabel.AutoSize = True
        Me.FHS_ELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.FHS_ELabel.ForeColor = System.Drawing.Color.DarkRed
        Me.FHS_ELabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.FHS_ELabel.Location = New System.Drawing.Point(15, 300)
        Me.FHS_ELabel.Name = "FHS_ELabel"
        Me.FHS_ELabel.Size = New System.Drawing.Size(86, 16)
        Me.FHS_ELabel.TabIndex = 377
        Me.FHS_ELabel.Text = "Emergency"
        Me.FHS_ELabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'BlueOff24
        Me.BlueOff24.Image = My.Resources.Resources.blue_24
        Me.BlueOff24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BlueOff24.Location = New System.Drawing.Point(11, 158)
        Me.BlueOff24.Name = "BlueOff24"
        Me.BlueOff24.Size = New System.Drawing.Size(25, 25)
        Me.BlueOff24.TabIndex = 180
        Me.BlueOff24.TabStop = False
        Me.BlueOff24.Visible = False
        'FHS_Y2_COOLLed
        Me.FHS_Y2_COOLLed.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.FHS_Y2_COOLLed.Image = CType(resources.GetObject("FHS_Y2_COOLLed.Image"), System.Drawing.Image)
        Me.FHS_Y2_COOLLed.Location = New System.Drawing.Point(104, 273)
        Me.FHS_Y2_COOLLed.Name = "FHS_Y2_COOLLed"
        Me.FHS_Y2_COOLLed.Size = New System.Drawing.Size(18, 18)
        Me.FHS_Y2_COOLLed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.FHS_Y2_COOLLed.TabIndex = 375
        Me.FHS_Y2_COOLLed.TabStop = False
        'BlueOn16
        Me.BlueOn16.Image = My.Resources.Resources.blue_16_on
        Me.BlueOn16.Location = New System.Drawing.Point(18, 243)
        Me.BlueOn16.Name = "BlueOn16"
        Me.BlueOn16.Size = New System.Drawing.Size(18, 18)
        Me.BlueOn16.TabIndex = 83
        Me.BlueOn16.TabStop = False
        Me.BlueOn16.Visible = False
        'FHS_Y1_COOLLed
        Me.FHS_Y1_COOLLed.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.FHS_Y1_COOLLed.Image = CType(resources.GetObject("FHS_Y1_COOLLed.Image"), System.Drawing.Image)
        Me.FHS_Y1_COOLLed.Location = New System.Drawing.Point(104, 243)
        Me.FHS_Y1_COOLLed.Name = "FHS_Y1_COOLLed"
        Me.FHS_Y1_COOLLed.Size = New System.Drawing.Size(18, 18)
        Me.FHS_Y1_COOLLed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.FHS_Y1_COOLLed.TabIndex = 374
        Me.FHS_Y1_COOLLed.TabStop = False
        'RedOn16
        Me.RedOn16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.RedOn16.Image = My.Resources.Resources.red_16_on
        Me.RedOn16.Location = New System.Drawing.Point(14, 246)
        Me.RedOn16.Name = "RedOn16"
        Me.RedOn16.Size = New System.Drawing.Size(18, 18)
        Me.RedOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RedOn16.TabIndex = 318
        Me.RedOn16.TabStop = False
        Me.RedOn16.Visible = False
        'FHS_W2Led
        Me.FHS_W2Led.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.FHS_W2Led.Image = My.Resources.Resources.yellow_16
        Me.FHS_W2Led.Location = New System.Drawing.Point(104, 216)
        Me.FHS_W2Led.Name = "FHS_W2Led"
        Me.FHS_W2Led.Size = New System.Drawing.Size(18, 18)
        Me.FHS_W2Led.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.FHS_W2Led.TabIndex = 373
        Me.FHS_W2Led.TabStop = False
        'GrnOff24
        Me.GrnOff24.Image = My.Resources.Resources.green_24
        Me.GrnOff24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GrnOff24.Location = New System.Drawing.Point(11, 158)
        Me.GrnOff24.Name = "GrnOff24"
        Me.GrnOff24.Size = New System.Drawing.Size(25, 25)
        Me.GrnOff24.TabIndex = 176
        Me.GrnOff24.TabStop = False
        Me.GrnOff24.Visible = False
        'FHS_Y2_HEATLed
        Me.FHS_Y2_HEATLed.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.FHS_Y2_HEATLed.Image = CType(resources.GetObject("FHS_Y2_HEATLed.Image"), System.Drawing.Image)
        Me.FHS_Y2_HEATLed.Location = New System.Drawing.Point(104, 187)
        Me.FHS_Y2_HEATLed.Name = "FHS_Y2_HEATLed"
        Me.FHS_Y2_HEATLed.Size = New System.Drawing.Size(18, 18)
        Me.FHS_Y2_HEATLed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.FHS_Y2_HEATLed.TabIndex = 372
        Me.FHS_Y2_HEATLed.TabStop = False
        'RedOn24
        Me.RedOn24.Image = My.Resources.Resources.red_24_on
        Me.RedOn24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RedOn24.Location = New System.Drawing.Point(11, 158)
        Me.RedOn24.Name = "RedOn24"
        Me.RedOn24.Size = New System.Drawing.Size(25, 25)
        Me.RedOn24.TabIndex = 181
        Me.RedOn24.TabStop = False
        Me.RedOn24.Visible = False
        'FHS_Y1_HEATLed
        Me.FHS_Y1_HEATLed.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.FHS_Y1_HEATLed.Image = CType(resources.GetObject("FHS_Y1_HEATLed.Image"), System.Drawing.Image)
        Me.FHS_Y1_HEATLed.Location = New System.Drawing.Point(104, 160)
        Me.FHS_Y1_HEATLed.Name = "FHS_Y1_HEATLed"
        Me.FHS_Y1_HEATLed.Size = New System.Drawing.Size(18, 18)
        Me.FHS_Y1_HEATLed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.FHS_Y1_HEATLed.TabIndex = 371
        Me.FHS_Y1_HEATLed.TabStop = False
        'YelOn24
        Me.YelOn24.Image = My.Resources.Resources.yellow_24_on
        Me.YelOn24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.YelOn24.Location = New System.Drawing.Point(11, 158)
        Me.YelOn24.Name = "YelOn24"
        Me.YelOn24.Size = New System.Drawing.Size(25, 25)
        Me.YelOn24.TabIndex = 182
        Me.YelOn24.TabStop = False
        Me.YelOn24.Visible = False
        'FHS_GLed
        Me.FHS_GLed.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.FHS_GLed.Image = CType(resources.GetObject("FHS_GLed.Image"), System.Drawing.Image)
        Me.FHS_GLed.Location = New System.Drawing.Point(104, 130)
        Me.FHS_GLed.Name = "FHS_GLed"
        Me.FHS_GLed.Size = New System.Drawing.Size(18, 18)
        Me.FHS_GLed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.FHS_GLed.TabIndex = 370
        Me.FHS_GLed.TabStop = False
        'RedOff16
        Me.RedOff16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.RedOff16.Image = My.Resources.Resources.red_16
        Me.RedOff16.Location = New System.Drawing.Point(16, 246)
        Me.RedOff16.Name = "RedOff16"
        Me.RedOff16.Size = New System.Drawing.Size(18, 18)
        Me.RedOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RedOff16.TabIndex = 317
        Me.RedOff16.TabStop = False
        Me.RedOff16.Visible = False
        'FHS_Y2_COOL
        Me.FHS_Y2_COOL.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FHS_Y2_COOL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_Y2_COOL.Increment = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FHS_Y2_COOL.Location = New System.Drawing.Point(128, 272)
        Me.FHS_Y2_COOL.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.FHS_Y2_COOL.Name = "FHS_Y2_COOL"
        Me.FHS_Y2_COOL.ReadOnly = True
        Me.FHS_Y2_COOL.Size = New System.Drawing.Size(60, 22)
        Me.FHS_Y2_COOL.TabIndex = 369
        Me.FHS_Y2_COOL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'BlueOn24
        Me.BlueOn24.Image = My.Resources.Resources.blue_24_on
        Me.BlueOn24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BlueOn24.Location = New System.Drawing.Point(11, 158)
        Me.BlueOn24.Name = "BlueOn24"
        Me.BlueOn24.Size = New System.Drawing.Size(25, 25)
        Me.BlueOn24.TabIndex = 178
        Me.BlueOn24.TabStop = False
        Me.BlueOn24.Visible = False
        'FHS_Y1_COOL
        Me.FHS_Y1_COOL.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FHS_Y1_COOL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_Y1_COOL.Increment = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FHS_Y1_COOL.Location = New System.Drawing.Point(128, 243)
        Me.FHS_Y1_COOL.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.FHS_Y1_COOL.Name = "FHS_Y1_COOL"
        Me.FHS_Y1_COOL.ReadOnly = True
        Me.FHS_Y1_COOL.Size = New System.Drawing.Size(60, 22)
        Me.FHS_Y1_COOL.TabIndex = 368
        Me.FHS_Y1_COOL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'GrnOn16
        Me.GrnOn16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.GrnOn16.Image = My.Resources.Resources.green_16_on
        Me.GrnOn16.Location = New System.Drawing.Point(16, 245)
        Me.GrnOn16.Name = "GrnOn16"
        Me.GrnOn16.Size = New System.Drawing.Size(18, 18)
        Me.GrnOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.GrnOn16.TabIndex = 307
        Me.GrnOn16.TabStop = False
        Me.GrnOn16.Visible = False
        'FHS_W2
        Me.FHS_W2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FHS_W2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_W2.Increment = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FHS_W2.Location = New System.Drawing.Point(128, 215)
        Me.FHS_W2.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.FHS_W2.Name = "FHS_W2"
        Me.FHS_W2.ReadOnly = True
        Me.FHS_W2.Size = New System.Drawing.Size(60, 22)
        Me.FHS_W2.TabIndex = 367
        Me.FHS_W2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'BlueOff16
        Me.BlueOff16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BlueOff16.Image = My.Resources.Resources.blue_16
        Me.BlueOff16.Location = New System.Drawing.Point(11, 238)
        Me.BlueOff16.Name = "BlueOff16"
        Me.BlueOff16.Size = New System.Drawing.Size(18, 18)
        Me.BlueOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.BlueOff16.TabIndex = 308
        Me.BlueOff16.TabStop = False
        Me.BlueOff16.Visible = False
        'FHS_Y2_HEAT
        Me.FHS_Y2_HEAT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FHS_Y2_HEAT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_Y2_HEAT.Increment = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FHS_Y2_HEAT.Location = New System.Drawing.Point(128, 187)
        Me.FHS_Y2_HEAT.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.FHS_Y2_HEAT.Name = "FHS_Y2_HEAT"
        Me.FHS_Y2_HEAT.ReadOnly = True
        Me.FHS_Y2_HEAT.Size = New System.Drawing.Size(60, 22)
        Me.FHS_Y2_HEAT.TabIndex = 366
        Me.FHS_Y2_HEAT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'GrnOff16
        Me.GrnOff16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.GrnOff16.Image = My.Resources.Resources.green_16
        Me.GrnOff16.Location = New System.Drawing.Point(16, 218)
        Me.GrnOff16.Name = "GrnOff16"
        Me.GrnOff16.Size = New System.Drawing.Size(18, 18)
        Me.GrnOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.GrnOff16.TabIndex = 309
        Me.GrnOff16.TabStop = False
        Me.GrnOff16.Visible = False
        'FHS_Y1_HEAT
        Me.FHS_Y1_HEAT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FHS_Y1_HEAT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_Y1_HEAT.Increment = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FHS_Y1_HEAT.Location = New System.Drawing.Point(127, 158)
        Me.FHS_Y1_HEAT.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.FHS_Y1_HEAT.Name = "FHS_Y1_HEAT"
        Me.FHS_Y1_HEAT.ReadOnly = True
        Me.FHS_Y1_HEAT.Size = New System.Drawing.Size(60, 22)
        Me.FHS_Y1_HEAT.TabIndex = 365
        Me.FHS_Y1_HEAT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label49
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(209, 110)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(29, 16)
        Me.Label49.TabIndex = 364
        Me.Label49.Text = "L/s"
        'FHS_G
        Me.FHS_G.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FHS_G.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_G.Increment = New Decimal(New Integer() {25, 0, 0, 0})
        Me.FHS_G.Location = New System.Drawing.Point(128, 129)
        Me.FHS_G.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.FHS_G.Name = "FHS_G"
        Me.FHS_G.ReadOnly = True
        Me.FHS_G.Size = New System.Drawing.Size(60, 22)
        Me.FHS_G.TabIndex = 363
        Me.FHS_G.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'FHS_Y2_COOL_LPS
        Me.FHS_Y2_COOL_LPS.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FHS_Y2_COOL_LPS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_Y2_COOL_LPS.Location = New System.Drawing.Point(194, 272)
        Me.FHS_Y2_COOL_LPS.Name = "FHS_Y2_COOL_LPS"
        Me.FHS_Y2_COOL_LPS.Size = New System.Drawing.Size(55, 22)
        Me.FHS_Y2_COOL_LPS.TabIndex = 362
        Me.FHS_Y2_COOL_LPS.Text = "0"
        Me.FHS_Y2_COOL_LPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'FHS_Y2_COOLLabel
        Me.FHS_Y2_COOLLabel.AutoSize = True
        Me.FHS_Y2_COOLLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_Y2_COOLLabel.ForeColor = System.Drawing.Color.Blue
        Me.FHS_Y2_COOLLabel.Location = New System.Drawing.Point(40, 274)
        Me.FHS_Y2_COOLLabel.Name = "FHS_Y2_COOLLabel"
        Me.FHS_Y2_COOLLabel.Size = New System.Drawing.Size(61, 16)
        Me.FHS_Y2_COOLLabel.TabIndex = 361
        Me.FHS_Y2_COOLLabel.Text = "Stage 2"
        Me.FHS_Y2_COOLLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'FHS_Y1_COOLLabel
        Me.FHS_Y1_COOLLabel.AutoSize = True
        Me.FHS_Y1_COOLLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_Y1_COOLLabel.ForeColor = System.Drawing.Color.Blue
        Me.FHS_Y1_COOLLabel.Location = New System.Drawing.Point(39, 244)
        Me.FHS_Y1_COOLLabel.Name = "FHS_Y1_COOLLabel"
        Me.FHS_Y1_COOLLabel.Size = New System.Drawing.Size(61, 16)
        Me.FHS_Y1_COOLLabel.TabIndex = 360
        Me.FHS_Y1_COOLLabel.Text = "Stage 1"
        Me.FHS_Y1_COOLLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'FHS_Y1_COOL_LPS
        Me.FHS_Y1_COOL_LPS.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FHS_Y1_COOL_LPS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_Y1_COOL_LPS.Location = New System.Drawing.Point(194, 243)
        Me.FHS_Y1_COOL_LPS.Name = "FHS_Y1_COOL_LPS"
        Me.FHS_Y1_COOL_LPS.Size = New System.Drawing.Size(55, 22)
        Me.FHS_Y1_COOL_LPS.TabIndex = 359
        Me.FHS_Y1_COOL_LPS.Text = "0"
        Me.FHS_Y1_COOL_LPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'FHS_W2_LPS
        Me.FHS_W2_LPS.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FHS_W2_LPS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_W2_LPS.Location = New System.Drawing.Point(194, 215)
        Me.FHS_W2_LPS.Name = "FHS_W2_LPS"
        Me.FHS_W2_LPS.Size = New System.Drawing.Size(55, 22)
        Me.FHS_W2_LPS.TabIndex = 358
        Me.FHS_W2_LPS.Text = "0"
        Me.FHS_W2_LPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'FHS_Y2_HEAT_LPS
        Me.FHS_Y2_HEAT_LPS.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FHS_Y2_HEAT_LPS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_Y2_HEAT_LPS.Location = New System.Drawing.Point(194, 187)
        Me.FHS_Y2_HEAT_LPS.Name = "FHS_Y2_HEAT_LPS"
        Me.FHS_Y2_HEAT_LPS.Size = New System.Drawing.Size(55, 22)
        Me.FHS_Y2_HEAT_LPS.TabIndex = 357
        Me.FHS_Y2_HEAT_LPS.Text = "0"
        Me.FHS_Y2_HEAT_LPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'FHS_Y1_HEAT_LPS
        Me.FHS_Y1_HEAT_LPS.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FHS_Y1_HEAT_LPS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_Y1_HEAT_LPS.Location = New System.Drawing.Point(194, 158)
        Me.FHS_Y1_HEAT_LPS.Name = "FHS_Y1_HEAT_LPS"
        Me.FHS_Y1_HEAT_LPS.Size = New System.Drawing.Size(55, 22)
        Me.FHS_Y1_HEAT_LPS.TabIndex = 356
        Me.FHS_Y1_HEAT_LPS.Text = "0"
        Me.FHS_Y1_HEAT_LPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'FHS_G_LPS
        Me.FHS_G_LPS.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FHS_G_LPS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_G_LPS.Location = New System.Drawing.Point(194, 129)
        Me.FHS_G_LPS.Name = "FHS_G_LPS"
        Me.FHS_G_LPS.Size = New System.Drawing.Size(55, 22)
        Me.FHS_G_LPS.TabIndex = 350
        Me.FHS_G_LPS.Text = "0"
        Me.FHS_G_LPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'FHS_W2Label
        Me.FHS_W2Label.AutoSize = True
        Me.FHS_W2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_W2Label.ForeColor = System.Drawing.Color.DarkOrange
        Me.FHS_W2Label.Location = New System.Drawing.Point(30, 218)
        Me.FHS_W2Label.Name = "FHS_W2Label"
        Me.FHS_W2Label.Size = New System.Drawing.Size(71, 16)
        Me.FHS_W2Label.TabIndex = 355
        Me.FHS_W2Label.Text = "Auxilliary"
        Me.FHS_W2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label54
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Green
        Me.Label54.Location = New System.Drawing.Point(3, 132)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(99, 16)
        Me.Label54.TabIndex = 354
        Me.Label54.Text = "Recirculation"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label55
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(137, 110)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(39, 16)
        Me.Label55.TabIndex = 353
        Me.Label55.Text = "CFM"
        'FHS_Y2_HEATLabel
        Me.FHS_Y2_HEATLabel.AutoSize = True
        Me.FHS_Y2_HEATLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_Y2_HEATLabel.ForeColor = System.Drawing.Color.Red
        Me.FHS_Y2_HEATLabel.Location = New System.Drawing.Point(40, 188)
        Me.FHS_Y2_HEATLabel.Name = "FHS_Y2_HEATLabel"
        Me.FHS_Y2_HEATLabel.Size = New System.Drawing.Size(61, 16)
        Me.FHS_Y2_HEATLabel.TabIndex = 352
        Me.FHS_Y2_HEATLabel.Text = "Stage 2"
        Me.FHS_Y2_HEATLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'FHS_Y1_HEATLabel
        Me.FHS_Y1_HEATLabel.AutoSize = True
        Me.FHS_Y1_HEATLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FHS_Y1_HEATLabel.ForeColor = System.Drawing.Color.Red
        Me.FHS_Y1_HEATLabel.Location = New System.Drawing.Point(40, 161)
        Me.FHS_Y1_HEATLabel.Name = "FHS_Y1_HEATLabel"
        Me.FHS_Y1_HEATLabel.Size = New System.Drawing.Size(61, 16)
        Me.FHS_Y1_HEATLabel.TabIndex = 351
        Me.FHS_Y1_HEATLabel.Text = "Stage 1"
        Me.FHS_Y1_HEATLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label66
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(8, 23)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(54, 16)
        Me.Label66.TabIndex = 317
        Me.Label66.Text = "Airflow"
        'Label43
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(220, 23)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(29, 16)
        Me.Label43.TabIndex = 316
        Me.Label43.Text = "L/s"
        'IndoorRPMProgressBar
        Me.IndoorRPMProgressBar.Location = New System.Drawing.Point(125, 79)
        Me.IndoorRPMProgressBar.Maximum = 1050
        Me.IndoorRPMProgressBar.Name = "IndoorRPMProgressBar"
        Me.IndoorRPMProgressBar.Size = New System.Drawing.Size(90, 22)
        Me.IndoorRPMProgressBar.TabIndex = 186
        'Label44
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(122, 23)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(39, 16)
        Me.Label44.TabIndex = 315
        Me.Label44.Text = "CFM"
        'FanProgressBar
        Me.FanProgressBar.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.FanProgressBar.Location = New System.Drawing.Point(125, 48)
        Me.FanProgressBar.Name = "FanProgressBar"
        Me.FanProgressBar.Size = New System.Drawing.Size(90, 22)
        Me.FanProgressBar.TabIndex = 185
        'LPS
        Me.LPS.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LPS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPS.ForeColor = System.Drawing.Color.Black
        Me.LPS.Location = New System.Drawing.Point(162, 20)
        Me.LPS.Name = "LPS"
        Me.LPS.Size = New System.Drawing.Size(55, 22)
        Me.LPS.TabIndex = 314
        Me.LPS.Text = "0"
        Me.LPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label45
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(215, 82)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(41, 16)
        Me.Label45.TabIndex = 83
        Me.Label45.Text = "RPM"
        'Label46
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(11, 81)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(49, 16)
        Me.Label46.TabIndex = 82
        Me.Label46.Text = "TACH"
        'CFM
        Me.CFM.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CFM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CFM.ForeColor = System.Drawing.Color.Black
        Me.CFM.Location = New System.Drawing.Point(64, 20)
        Me.CFM.Name = "CFM"
        Me.CFM.Size = New System.Drawing.Size(55, 22)
        Me.CFM.TabIndex = 187
        Me.CFM.Text = "0"
        Me.CFM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'IndoorFanTac
        Me.IndoorFanTac.BackColor = System.Drawing.Color.WhiteSmoke
        Me.IndoorFanTac.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IndoorFanTac.ForeColor = System.Drawing.Color.Black
        Me.IndoorFanTac.Location = New System.Drawing.Point(64, 79)
        Me.IndoorFanTac.Name = "IndoorFanTac"
        Me.IndoorFanTac.Size = New System.Drawing.Size(55, 22)
        Me.IndoorFanTac.TabIndex = 81
        Me.IndoorFanTac.Text = "0"
        Me.IndoorFanTac.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label47
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(225, 52)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(21, 16)
        Me.Label47.TabIndex = 80
        Me.Label47.Text = "%"
        'IndoorFanSpeed
        Me.IndoorFanSpeed.BackColor = System.Drawing.Color.WhiteSmoke
        Me.IndoorFanSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IndoorFanSpeed.ForeColor = System.Drawing.Color.Black
        Me.IndoorFanSpeed.Location = New System.Drawing.Point(64, 48)
        Me.IndoorFanSpeed.Name = "IndoorFanSpeed"
        Me.IndoorFanSpeed.Size = New System.Drawing.Size(55, 22)
        Me.IndoorFanSpeed.TabIndex = 66
        Me.IndoorFanSpeed.Text = "0"
        Me.IndoorFanSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'A_FAN
        Me.A_FAN.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_FAN.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_FAN.Checked = True
        Me.A_FAN.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_FAN.Image = CType(resources.GetObject("A_FAN.Image"), System.Drawing.Image)
        Me.A_FAN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_FAN.Location = New System.Drawing.Point(6, 46)
        Me.A_FAN.Name = "A_FAN"
        Me.A_FAN.Size = New System.Drawing.Size(54, 26)
        Me.A_FAN.TabIndex = 79
        Me.A_FAN.Text = "Auto"
        Me.A_FAN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_FAN.UseVisualStyleBackColor = True
        'DelaySendReadParametersTimer
        Me.DelaySendReadParametersTimer.Interval = 5000
        'DelayObjectUpdateTimer
        Me.DelayObjectUpdateTimer.Interval = 5000
        'DelayChangeReadParametersTimer
        Me.DelayChangeReadParametersTimer.Interval = 5000
        'frmIndoorFan
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(408, 365)
        Me.Controls.Add(Me.IndoorFanGroup)
        Me.Controls.Add(Me.Label12)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmIndoorFan"
        Me.Text = "Indoor Fan"
        Me.IndoorFanGroup.ResumeLayout(False)
        Me.IndoorFanGroup.PerformLayout()
        Me.AR_GOUP.ResumeLayout(False)
        Me.AR_GOUP.PerformLayout()
        CType(Me.AmberOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmberOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YelOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YelOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FHS_AR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WhiteOff24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOff24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOn24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FHS_ELed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YelOff24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOff24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FHS_Y2_COOLLed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FHS_Y1_COOLLed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FHS_W2Led, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOff24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FHS_Y2_HEATLed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOn24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FHS_Y1_HEATLed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YelOn24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FHS_GLed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FHS_Y2_COOL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOn24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FHS_Y1_COOL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FHS_W2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FHS_Y2_HEAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FHS_Y1_HEAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FHS_G, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BlueOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents WhiteOff24 As System.Windows.Forms.PictureBox
    Friend WithEvents RedOff24 As System.Windows.Forms.PictureBox
    Friend WithEvents GrnOn24 As System.Windows.Forms.PictureBox
    Friend WithEvents YelOff24 As System.Windows.Forms.PictureBox
    Friend WithEvents BlueOff24 As System.Windows.Forms.PictureBox
    Friend WithEvents GrnOff24 As System.Windows.Forms.PictureBox
    Friend WithEvents RedOn24 As System.Windows.Forms.PictureBox
    Friend WithEvents YelOn24 As System.Windows.Forms.PictureBox
    Friend WithEvents BlueOn24 As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GrnOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents BlueOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents GrnOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents RedOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents RedOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents IndoorFanGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FHS_AR As System.Windows.Forms.NumericUpDown
    Friend WithEvents FHS_ELed As System.Windows.Forms.PictureBox
    Friend WithEvents FHS_ELabel As System.Windows.Forms.Label
    Friend WithEvents FHS_Y2_COOLLed As System.Windows.Forms.PictureBox
    Friend WithEvents FHS_Y1_COOLLed As System.Windows.Forms.PictureBox
    Friend WithEvents FHS_W2Led As System.Windows.Forms.PictureBox
    Friend WithEvents FHS_Y2_HEATLed As System.Windows.Forms.PictureBox
    Friend WithEvents FHS_Y1_HEATLed As System.Windows.Forms.PictureBox
    Friend WithEvents FHS_GLed As System.Windows.Forms.PictureBox
    Friend WithEvents FHS_Y2_COOL As System.Windows.Forms.NumericUpDown
    Friend WithEvents FHS_Y1_COOL As System.Windows.Forms.NumericUpDown
    Friend WithEvents FHS_W2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents FHS_Y2_HEAT As System.Windows.Forms.NumericUpDown
    Friend WithEvents FHS_Y1_HEAT As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents FHS_G As System.Windows.Forms.NumericUpDown
    Friend WithEvents FHS_Y2_COOL_LPS As System.Windows.Forms.TextBox
    Friend WithEvents FHS_Y2_COOLLabel As System.Windows.Forms.Label
    Friend WithEvents FHS_Y1_COOLLabel As System.Windows.Forms.Label
    Friend WithEvents FHS_Y1_COOL_LPS As System.Windows.Forms.TextBox
    Friend WithEvents FHS_W2_LPS As System.Windows.Forms.TextBox
    Friend WithEvents FHS_Y2_HEAT_LPS As System.Windows.Forms.TextBox
    Friend WithEvents FHS_Y1_HEAT_LPS As System.Windows.Forms.TextBox
    Friend WithEvents FHS_G_LPS As System.Windows.Forms.TextBox
    Friend WithEvents FHS_W2Label As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents FHS_Y2_HEATLabel As System.Windows.Forms.Label
    Friend WithEvents FHS_Y1_HEATLabel As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents IndoorRPMProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents FanProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents LPS As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents CFM As System.Windows.Forms.TextBox
    Friend WithEvents IndoorFanTac As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents IndoorFanSpeed As System.Windows.Forms.TextBox
    Friend WithEvents A_FAN As System.Windows.Forms.CheckBox
    Friend WithEvents FHS_E_LPS As System.Windows.Forms.TextBox
    Friend WithEvents FHS_E As System.Windows.Forms.TextBox
    Friend WithEvents ARUnitsLabel As System.Windows.Forms.Label
    Friend WithEvents YelOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents YelOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents DelaySendReadParametersTimer As System.Windows.Forms.Timer
    Friend WithEvents DelayObjectUpdateTimer As System.Windows.Forms.Timer
    Friend WithEvents DelayChangeReadParametersTimer As System.Windows.Forms.Timer
    Friend WithEvents AmberOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents AmberOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents A_SYSTEM_AR As System.Windows.Forms.CheckBox
    Friend WithEvents SYSTEM_AR As System.Windows.Forms.CheckBox
    Friend WithEvents AR_GOUP As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FHS_Y2_HEAT_AR As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FHS_G_AR As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FHS_Y1_HEAT_AR As System.Windows.Forms.TextBox
    Friend WithEvents FHS_Y2_COOL_LPS_AR As System.Windows.Forms.TextBox
    Friend WithEvents FHS_W2_AR As System.Windows.Forms.TextBox
    Friend WithEvents FHS_Y1_COOL_LPS_AR As System.Windows.Forms.TextBox
    Friend WithEvents FHS_Y1_COOL_AR As System.Windows.Forms.TextBox
    Friend WithEvents FHS_W2_LPS_AR As System.Windows.Forms.TextBox
    Friend WithEvents FHS_Y2_COOL_AR As System.Windows.Forms.TextBox
    Friend WithEvents FHS_Y2_HEAT_LPS_AR As System.Windows.Forms.TextBox
    Friend WithEvents FHS_G_LPS_AR As System.Windows.Forms.TextBox
    Friend WithEvents FHS_Y1_HEAT_LPS_AR As System.Windows.Forms.TextBox
End Class
