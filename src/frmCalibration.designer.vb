<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCalibration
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
        Me.CalibrationGroup = New System.Windows.Forms.GroupBox()
        Me.ResetCalibrationButton = New System.Windows.Forms.Button()
        Me.HTSCTSGroup = New System.Windows.Forms.GroupBox()
        Me.HTSAI5Calibration = New System.Windows.Forms.NumericUpDown()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.AI4C = New System.Windows.Forms.Label()
        Me.AI4 = New System.Windows.Forms.Label()
        Me.AI5C = New System.Windows.Forms.Label()
        Me.AI5 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.CTSLabel = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.CTSAI4Calibration = New System.Windows.Forms.NumericUpDown()
        Me.TemperaturesGroup = New System.Windows.Forms.GroupBox()
        Me.UnitsLabel1 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.AutoCorrected = New System.Windows.Forms.Label()
        Me.UnitsLabel3 = New System.Windows.Forms.Label()
        Me.AutoOffset = New System.Windows.Forms.Label()
        Me.CTS = New System.Windows.Forms.Label()
        Me.HTSC = New System.Windows.Forms.Label()
        Me.HTS = New System.Windows.Forms.Label()
        Me.O_INC = New System.Windows.Forms.Label()
        Me.O_IN = New System.Windows.Forms.Label()
        Me.O_OUTC = New System.Windows.Forms.Label()
        Me.O_OUT = New System.Windows.Forms.Label()
        Me.I_INC = New System.Windows.Forms.Label()
        Me.I_IN = New System.Windows.Forms.Label()
        Me.I_OUTC = New System.Windows.Forms.Label()
        Me.I_OUT = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.UnitsLabel2 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.I_INCalibration = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.O_OUTCalibration = New System.Windows.Forms.NumericUpDown()
        Me.HTSCalibration = New System.Windows.Forms.NumericUpDown()
        Me.I_OUTCalibration = New System.Windows.Forms.NumericUpDown()
        Me.CTSCalibration = New System.Windows.Forms.NumericUpDown()
        Me.O_INCalibration = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AutoCalLabel = New System.Windows.Forms.Label()
        Me.Stage2CalibrationGroup = New System.Windows.Forms.GroupBox()
        Me.VaporLineTemp2C = New System.Windows.Forms.Label()
        Me.VaporLineTemp2 = New System.Windows.Forms.Label()
        Me.LPS2C = New System.Windows.Forms.Label()
        Me.LPS2 = New System.Windows.Forms.Label()
        Me.HPS2C = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.HPS2 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.VaporLinetemp2Label = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.VaporLineTemp2Calibration = New System.Windows.Forms.NumericUpDown()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.LPS2Calibration = New System.Windows.Forms.NumericUpDown()
        Me.HPS2Calibration = New System.Windows.Forms.NumericUpDown()
        Me.Stage1CalibrationGroup = New System.Windows.Forms.GroupBox()
        Me.HPS1C = New System.Windows.Forms.Label()
        Me.HPS1 = New System.Windows.Forms.Label()
        Me.LPS1C = New System.Windows.Forms.Label()
        Me.LPS1 = New System.Windows.Forms.Label()
        Me.VaporLineTemp1C = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.VaporLineTemp1 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.VaporLineTemp1Calibration = New System.Windows.Forms.NumericUpDown()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.HPS1Calibration = New System.Windows.Forms.NumericUpDown()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.LPS1Calibration = New System.Windows.Forms.NumericUpDown()
        Me.SuctionTemp1Calibration = New System.Windows.Forms.NumericUpDown()
        Me.DelaySendReadParametersTimer = New System.Windows.Forms.Timer(Me.components)
        Me.RTDCheckGroup = New System.Windows.Forms.GroupBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.RTD_Temp = New System.Windows.Forms.TextBox()
        Me.RTDohms = New System.Windows.Forms.Label()
        Me.RTDunit = New System.Windows.Forms.ComboBox()
        Me.CalibrationGroup.SuspendLayout()
        Me.HTSCTSGroup.SuspendLayout()
        CType(Me.HTSAI5Calibration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTSAI4Calibration, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TemperaturesGroup.SuspendLayout()
        CType(Me.I_INCalibration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.O_OUTCalibration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HTSCalibration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I_OUTCalibration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTSCalibration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.O_INCalibration, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Stage2CalibrationGroup.SuspendLayout()
        CType(Me.VaporLineTemp2Calibration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LPS2Calibration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HPS2Calibration, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Stage1CalibrationGroup.SuspendLayout()
        CType(Me.VaporLineTemp1Calibration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HPS1Calibration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LPS1Calibration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SuctionTemp1Calibration, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RTDCheckGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'CalibrationGroup
        '
        Me.CalibrationGroup.Controls.Add(Me.ResetCalibrationButton)
        Me.CalibrationGroup.Controls.Add(Me.HTSCTSGroup)
        Me.CalibrationGroup.Controls.Add(Me.TemperaturesGroup)
        Me.CalibrationGroup.Controls.Add(Me.Stage2CalibrationGroup)
        Me.CalibrationGroup.Controls.Add(Me.Stage1CalibrationGroup)
        Me.CalibrationGroup.ForeColor = System.Drawing.Color.Black
        Me.CalibrationGroup.Location = New System.Drawing.Point(6, 6)
        Me.CalibrationGroup.Name = "CalibrationGroup"
        Me.CalibrationGroup.Size = New System.Drawing.Size(340, 524)
        Me.CalibrationGroup.TabIndex = 271
        Me.CalibrationGroup.TabStop = False
        Me.CalibrationGroup.Text = "Calibration Values"
        '
        'ResetCalibrationButton
        '
        Me.ResetCalibrationButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetCalibrationButton.ForeColor = System.Drawing.Color.Red
        Me.ResetCalibrationButton.Location = New System.Drawing.Point(56, 493)
        Me.ResetCalibrationButton.Name = "ResetCalibrationButton"
        Me.ResetCalibrationButton.Size = New System.Drawing.Size(223, 21)
        Me.ResetCalibrationButton.TabIndex = 291
        Me.ResetCalibrationButton.Text = "RESET ALL CALIBRATIONS"
        Me.ResetCalibrationButton.UseVisualStyleBackColor = True
        '
        'HTSCTSGroup
        '
        Me.HTSCTSGroup.Controls.Add(Me.HTSAI5Calibration)
        Me.HTSCTSGroup.Controls.Add(Me.Label35)
        Me.HTSCTSGroup.Controls.Add(Me.Label37)
        Me.HTSCTSGroup.Controls.Add(Me.AI4C)
        Me.HTSCTSGroup.Controls.Add(Me.AI4)
        Me.HTSCTSGroup.Controls.Add(Me.AI5C)
        Me.HTSCTSGroup.Controls.Add(Me.AI5)
        Me.HTSCTSGroup.Controls.Add(Me.Label36)
        Me.HTSCTSGroup.Controls.Add(Me.Label43)
        Me.HTSCTSGroup.Controls.Add(Me.CTSLabel)
        Me.HTSCTSGroup.Controls.Add(Me.Label46)
        Me.HTSCTSGroup.Controls.Add(Me.CTSAI4Calibration)
        Me.HTSCTSGroup.Location = New System.Drawing.Point(6, 416)
        Me.HTSCTSGroup.Name = "HTSCTSGroup"
        Me.HTSCTSGroup.Size = New System.Drawing.Size(325, 68)
        Me.HTSCTSGroup.TabIndex = 289
        Me.HTSCTSGroup.TabStop = False
        Me.HTSCTSGroup.Text = "HTS / CTS Temperatures"
        '
        'HTSAI5Calibration
        '
        Me.HTSAI5Calibration.BackColor = System.Drawing.Color.White
        Me.HTSAI5Calibration.DecimalPlaces = 1
        Me.HTSAI5Calibration.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.HTSAI5Calibration.Location = New System.Drawing.Point(104, 40)
        Me.HTSAI5Calibration.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.HTSAI5Calibration.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.HTSAI5Calibration.Name = "HTSAI5Calibration"
        Me.HTSAI5Calibration.ReadOnly = True
        Me.HTSAI5Calibration.Size = New System.Drawing.Size(45, 20)
        Me.HTSAI5Calibration.TabIndex = 400
        Me.HTSAI5Calibration.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(290, 45)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(18, 13)
        Me.Label35.TabIndex = 399
        Me.Label35.Text = "°C"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(207, 45)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(17, 13)
        Me.Label37.TabIndex = 398
        Me.Label37.Text = "°F"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AI4C
        '
        Me.AI4C.BackColor = System.Drawing.Color.White
        Me.AI4C.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AI4C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI4C.ForeColor = System.Drawing.Color.Black
        Me.AI4C.Location = New System.Drawing.Point(240, 15)
        Me.AI4C.Name = "AI4C"
        Me.AI4C.Size = New System.Drawing.Size(45, 20)
        Me.AI4C.TabIndex = 397
        Me.AI4C.Text = "0"
        Me.AI4C.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AI4
        '
        Me.AI4.BackColor = System.Drawing.Color.White
        Me.AI4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AI4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI4.ForeColor = System.Drawing.Color.Black
        Me.AI4.Location = New System.Drawing.Point(156, 15)
        Me.AI4.Name = "AI4"
        Me.AI4.Size = New System.Drawing.Size(45, 20)
        Me.AI4.TabIndex = 396
        Me.AI4.Text = "0"
        Me.AI4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AI5C
        '
        Me.AI5C.BackColor = System.Drawing.Color.White
        Me.AI5C.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AI5C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI5C.ForeColor = System.Drawing.Color.Black
        Me.AI5C.Location = New System.Drawing.Point(240, 41)
        Me.AI5C.Name = "AI5C"
        Me.AI5C.Size = New System.Drawing.Size(45, 20)
        Me.AI5C.TabIndex = 395
        Me.AI5C.Text = "0"
        Me.AI5C.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AI5
        '
        Me.AI5.BackColor = System.Drawing.Color.White
        Me.AI5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AI5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI5.ForeColor = System.Drawing.Color.Black
        Me.AI5.Location = New System.Drawing.Point(156, 41)
        Me.AI5.Name = "AI5"
        Me.AI5.Size = New System.Drawing.Size(45, 20)
        Me.AI5.TabIndex = 394
        Me.AI5.Text = "0"
        Me.AI5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(289, 20)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(18, 13)
        Me.Label36.TabIndex = 301
        Me.Label36.Text = "°C"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(204, 20)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(17, 13)
        Me.Label43.TabIndex = 295
        Me.Label43.Text = "°F"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CTSLabel
        '
        Me.CTSLabel.AutoSize = True
        Me.CTSLabel.Location = New System.Drawing.Point(48, 18)
        Me.CTSLabel.Name = "CTSLabel"
        Me.CTSLabel.Size = New System.Drawing.Size(53, 13)
        Me.CTSLabel.TabIndex = 282
        Me.CTSLabel.Text = "CTS (AI4)"
        Me.CTSLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(47, 44)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(54, 13)
        Me.Label46.TabIndex = 276
        Me.Label46.Text = "HTS (AI5)"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CTSAI4Calibration
        '
        Me.CTSAI4Calibration.BackColor = System.Drawing.Color.White
        Me.CTSAI4Calibration.DecimalPlaces = 1
        Me.CTSAI4Calibration.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CTSAI4Calibration.Location = New System.Drawing.Point(105, 15)
        Me.CTSAI4Calibration.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.CTSAI4Calibration.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.CTSAI4Calibration.Name = "CTSAI4Calibration"
        Me.CTSAI4Calibration.ReadOnly = True
        Me.CTSAI4Calibration.Size = New System.Drawing.Size(45, 20)
        Me.CTSAI4Calibration.TabIndex = 285
        Me.CTSAI4Calibration.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'TemperaturesGroup
        '
        Me.TemperaturesGroup.Controls.Add(Me.UnitsLabel1)
        Me.TemperaturesGroup.Controls.Add(Me.Label31)
        Me.TemperaturesGroup.Controls.Add(Me.Label33)
        Me.TemperaturesGroup.Controls.Add(Me.AutoCorrected)
        Me.TemperaturesGroup.Controls.Add(Me.UnitsLabel3)
        Me.TemperaturesGroup.Controls.Add(Me.AutoOffset)
        Me.TemperaturesGroup.Controls.Add(Me.CTS)
        Me.TemperaturesGroup.Controls.Add(Me.HTSC)
        Me.TemperaturesGroup.Controls.Add(Me.HTS)
        Me.TemperaturesGroup.Controls.Add(Me.O_INC)
        Me.TemperaturesGroup.Controls.Add(Me.O_IN)
        Me.TemperaturesGroup.Controls.Add(Me.O_OUTC)
        Me.TemperaturesGroup.Controls.Add(Me.O_OUT)
        Me.TemperaturesGroup.Controls.Add(Me.I_INC)
        Me.TemperaturesGroup.Controls.Add(Me.I_IN)
        Me.TemperaturesGroup.Controls.Add(Me.I_OUTC)
        Me.TemperaturesGroup.Controls.Add(Me.I_OUT)
        Me.TemperaturesGroup.Controls.Add(Me.Label23)
        Me.TemperaturesGroup.Controls.Add(Me.Label24)
        Me.TemperaturesGroup.Controls.Add(Me.Label25)
        Me.TemperaturesGroup.Controls.Add(Me.Label26)
        Me.TemperaturesGroup.Controls.Add(Me.Label27)
        Me.TemperaturesGroup.Controls.Add(Me.Label28)
        Me.TemperaturesGroup.Controls.Add(Me.Label15)
        Me.TemperaturesGroup.Controls.Add(Me.Label14)
        Me.TemperaturesGroup.Controls.Add(Me.Label13)
        Me.TemperaturesGroup.Controls.Add(Me.Label12)
        Me.TemperaturesGroup.Controls.Add(Me.UnitsLabel2)
        Me.TemperaturesGroup.Controls.Add(Me.Label10)
        Me.TemperaturesGroup.Controls.Add(Me.I_INCalibration)
        Me.TemperaturesGroup.Controls.Add(Me.Label6)
        Me.TemperaturesGroup.Controls.Add(Me.Label9)
        Me.TemperaturesGroup.Controls.Add(Me.Label22)
        Me.TemperaturesGroup.Controls.Add(Me.O_OUTCalibration)
        Me.TemperaturesGroup.Controls.Add(Me.HTSCalibration)
        Me.TemperaturesGroup.Controls.Add(Me.I_OUTCalibration)
        Me.TemperaturesGroup.Controls.Add(Me.CTSCalibration)
        Me.TemperaturesGroup.Controls.Add(Me.O_INCalibration)
        Me.TemperaturesGroup.Controls.Add(Me.Label8)
        Me.TemperaturesGroup.Controls.Add(Me.Label4)
        Me.TemperaturesGroup.Controls.Add(Me.AutoCalLabel)
        Me.TemperaturesGroup.Location = New System.Drawing.Point(6, 214)
        Me.TemperaturesGroup.Name = "TemperaturesGroup"
        Me.TemperaturesGroup.Size = New System.Drawing.Size(325, 196)
        Me.TemperaturesGroup.TabIndex = 288
        Me.TemperaturesGroup.TabStop = False
        Me.TemperaturesGroup.Text = "Temperatures"
        '
        'UnitsLabel1
        '
        Me.UnitsLabel1.AutoSize = True
        Me.UnitsLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel1.ForeColor = System.Drawing.Color.Blue
        Me.UnitsLabel1.Location = New System.Drawing.Point(97, 41)
        Me.UnitsLabel1.Name = "UnitsLabel1"
        Me.UnitsLabel1.Size = New System.Drawing.Size(19, 13)
        Me.UnitsLabel1.TabIndex = 397
        Me.UnitsLabel1.Text = "°F"
        Me.UnitsLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Blue
        Me.Label31.Location = New System.Drawing.Point(190, 22)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(62, 13)
        Me.Label31.TabIndex = 396
        Me.Label31.Text = "Corrected"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Blue
        Me.Label33.Location = New System.Drawing.Point(55, 21)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(39, 13)
        Me.Label33.TabIndex = 395
        Me.Label33.Text = "Value"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AutoCorrected
        '
        Me.AutoCorrected.BackColor = System.Drawing.Color.White
        Me.AutoCorrected.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AutoCorrected.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoCorrected.ForeColor = System.Drawing.Color.Blue
        Me.AutoCorrected.Location = New System.Drawing.Point(199, 38)
        Me.AutoCorrected.Name = "AutoCorrected"
        Me.AutoCorrected.Size = New System.Drawing.Size(45, 20)
        Me.AutoCorrected.TabIndex = 393
        Me.AutoCorrected.Text = "0"
        Me.AutoCorrected.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel3
        '
        Me.UnitsLabel3.AutoSize = True
        Me.UnitsLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel3.ForeColor = System.Drawing.Color.Blue
        Me.UnitsLabel3.Location = New System.Drawing.Point(248, 43)
        Me.UnitsLabel3.Name = "UnitsLabel3"
        Me.UnitsLabel3.Size = New System.Drawing.Size(33, 13)
        Me.UnitsLabel3.TabIndex = 392
        Me.UnitsLabel3.Text = "32°F"
        Me.UnitsLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AutoOffset
        '
        Me.AutoOffset.BackColor = System.Drawing.Color.White
        Me.AutoOffset.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AutoOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoOffset.ForeColor = System.Drawing.Color.Blue
        Me.AutoOffset.Location = New System.Drawing.Point(125, 38)
        Me.AutoOffset.Name = "AutoOffset"
        Me.AutoOffset.Size = New System.Drawing.Size(45, 20)
        Me.AutoOffset.TabIndex = 391
        Me.AutoOffset.Text = "0"
        Me.AutoOffset.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CTS
        '
        Me.CTS.BackColor = System.Drawing.Color.White
        Me.CTS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CTS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CTS.ForeColor = System.Drawing.Color.Blue
        Me.CTS.Location = New System.Drawing.Point(52, 37)
        Me.CTS.Name = "CTS"
        Me.CTS.Size = New System.Drawing.Size(45, 20)
        Me.CTS.TabIndex = 390
        Me.CTS.Text = "0"
        Me.CTS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HTSC
        '
        Me.HTSC.BackColor = System.Drawing.Color.White
        Me.HTSC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HTSC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HTSC.ForeColor = System.Drawing.Color.Black
        Me.HTSC.Location = New System.Drawing.Point(238, 65)
        Me.HTSC.Name = "HTSC"
        Me.HTSC.Size = New System.Drawing.Size(45, 20)
        Me.HTSC.TabIndex = 389
        Me.HTSC.Text = "0"
        Me.HTSC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HTS
        '
        Me.HTS.BackColor = System.Drawing.Color.White
        Me.HTS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HTS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HTS.ForeColor = System.Drawing.Color.Black
        Me.HTS.Location = New System.Drawing.Point(156, 65)
        Me.HTS.Name = "HTS"
        Me.HTS.Size = New System.Drawing.Size(45, 20)
        Me.HTS.TabIndex = 388
        Me.HTS.Text = "0"
        Me.HTS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'O_INC
        '
        Me.O_INC.BackColor = System.Drawing.Color.White
        Me.O_INC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.O_INC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.O_INC.ForeColor = System.Drawing.Color.Black
        Me.O_INC.Location = New System.Drawing.Point(238, 91)
        Me.O_INC.Name = "O_INC"
        Me.O_INC.Size = New System.Drawing.Size(45, 20)
        Me.O_INC.TabIndex = 387
        Me.O_INC.Text = "0"
        Me.O_INC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'O_IN
        '
        Me.O_IN.BackColor = System.Drawing.Color.White
        Me.O_IN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.O_IN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.O_IN.ForeColor = System.Drawing.Color.Black
        Me.O_IN.Location = New System.Drawing.Point(156, 91)
        Me.O_IN.Name = "O_IN"
        Me.O_IN.Size = New System.Drawing.Size(45, 20)
        Me.O_IN.TabIndex = 386
        Me.O_IN.Text = "0"
        Me.O_IN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'O_OUTC
        '
        Me.O_OUTC.BackColor = System.Drawing.Color.White
        Me.O_OUTC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.O_OUTC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.O_OUTC.ForeColor = System.Drawing.Color.Black
        Me.O_OUTC.Location = New System.Drawing.Point(238, 117)
        Me.O_OUTC.Name = "O_OUTC"
        Me.O_OUTC.Size = New System.Drawing.Size(45, 20)
        Me.O_OUTC.TabIndex = 385
        Me.O_OUTC.Text = "0"
        Me.O_OUTC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'O_OUT
        '
        Me.O_OUT.BackColor = System.Drawing.Color.White
        Me.O_OUT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.O_OUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.O_OUT.ForeColor = System.Drawing.Color.Black
        Me.O_OUT.Location = New System.Drawing.Point(156, 117)
        Me.O_OUT.Name = "O_OUT"
        Me.O_OUT.Size = New System.Drawing.Size(45, 20)
        Me.O_OUT.TabIndex = 384
        Me.O_OUT.Text = "0"
        Me.O_OUT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'I_INC
        '
        Me.I_INC.BackColor = System.Drawing.Color.White
        Me.I_INC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.I_INC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_INC.ForeColor = System.Drawing.Color.Black
        Me.I_INC.Location = New System.Drawing.Point(238, 143)
        Me.I_INC.Name = "I_INC"
        Me.I_INC.Size = New System.Drawing.Size(45, 20)
        Me.I_INC.TabIndex = 383
        Me.I_INC.Text = "0"
        Me.I_INC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'I_IN
        '
        Me.I_IN.BackColor = System.Drawing.Color.White
        Me.I_IN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.I_IN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_IN.ForeColor = System.Drawing.Color.Black
        Me.I_IN.Location = New System.Drawing.Point(156, 143)
        Me.I_IN.Name = "I_IN"
        Me.I_IN.Size = New System.Drawing.Size(45, 20)
        Me.I_IN.TabIndex = 382
        Me.I_IN.Text = "0"
        Me.I_IN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'I_OUTC
        '
        Me.I_OUTC.BackColor = System.Drawing.Color.White
        Me.I_OUTC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.I_OUTC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_OUTC.ForeColor = System.Drawing.Color.Black
        Me.I_OUTC.Location = New System.Drawing.Point(238, 169)
        Me.I_OUTC.Name = "I_OUTC"
        Me.I_OUTC.Size = New System.Drawing.Size(45, 20)
        Me.I_OUTC.TabIndex = 381
        Me.I_OUTC.Text = "0"
        Me.I_OUTC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'I_OUT
        '
        Me.I_OUT.BackColor = System.Drawing.Color.White
        Me.I_OUT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.I_OUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_OUT.ForeColor = System.Drawing.Color.Black
        Me.I_OUT.Location = New System.Drawing.Point(156, 169)
        Me.I_OUT.Name = "I_OUT"
        Me.I_OUT.Size = New System.Drawing.Size(45, 20)
        Me.I_OUT.TabIndex = 380
        Me.I_OUT.Text = "0"
        Me.I_OUT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(286, 173)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(18, 13)
        Me.Label23.TabIndex = 319
        Me.Label23.Text = "°C"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(286, 147)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(18, 13)
        Me.Label24.TabIndex = 317
        Me.Label24.Text = "°C"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(286, 122)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(18, 13)
        Me.Label25.TabIndex = 315
        Me.Label25.Text = "°C"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(286, 96)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(18, 13)
        Me.Label26.TabIndex = 313
        Me.Label26.Text = "°C"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Blue
        Me.Label27.Location = New System.Drawing.Point(126, 22)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(41, 13)
        Me.Label27.TabIndex = 311
        Me.Label27.Text = "Offset"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(286, 69)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(18, 13)
        Me.Label28.TabIndex = 309
        Me.Label28.Text = "°C"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(204, 173)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(17, 13)
        Me.Label15.TabIndex = 307
        Me.Label15.Text = "°F"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(204, 147)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(17, 13)
        Me.Label14.TabIndex = 305
        Me.Label14.Text = "°F"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(204, 122)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(17, 13)
        Me.Label13.TabIndex = 303
        Me.Label13.Text = "°F"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(204, 96)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(17, 13)
        Me.Label12.TabIndex = 301
        Me.Label12.Text = "°F"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel2
        '
        Me.UnitsLabel2.AutoSize = True
        Me.UnitsLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel2.ForeColor = System.Drawing.Color.Blue
        Me.UnitsLabel2.Location = New System.Drawing.Point(173, 42)
        Me.UnitsLabel2.Name = "UnitsLabel2"
        Me.UnitsLabel2.Size = New System.Drawing.Size(19, 13)
        Me.UnitsLabel2.TabIndex = 299
        Me.UnitsLabel2.Text = "°F"
        Me.UnitsLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(204, 69)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(17, 13)
        Me.Label10.TabIndex = 297
        Me.Label10.Text = "°F"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'I_INCalibration
        '
        Me.I_INCalibration.BackColor = System.Drawing.Color.White
        Me.I_INCalibration.DecimalPlaces = 1
        Me.I_INCalibration.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.I_INCalibration.Location = New System.Drawing.Point(105, 143)
        Me.I_INCalibration.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.I_INCalibration.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.I_INCalibration.Name = "I_INCalibration"
        Me.I_INCalibration.ReadOnly = True
        Me.I_INCalibration.Size = New System.Drawing.Size(45, 20)
        Me.I_INCalibration.TabIndex = 267
        Me.I_INCalibration.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(31, 121)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 13)
        Me.Label6.TabIndex = 264
        Me.Label6.Text = "Outdoor OUT"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(51, 147)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(51, 13)
        Me.Label9.TabIndex = 266
        Me.Label9.Text = "Indoor IN"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(17, 69)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(86, 13)
        Me.Label22.TabIndex = 270
        Me.Label22.Text = "Outdoor Ambient"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'O_OUTCalibration
        '
        Me.O_OUTCalibration.BackColor = System.Drawing.Color.White
        Me.O_OUTCalibration.DecimalPlaces = 1
        Me.O_OUTCalibration.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.O_OUTCalibration.Location = New System.Drawing.Point(105, 117)
        Me.O_OUTCalibration.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.O_OUTCalibration.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.O_OUTCalibration.Name = "O_OUTCalibration"
        Me.O_OUTCalibration.ReadOnly = True
        Me.O_OUTCalibration.Size = New System.Drawing.Size(45, 20)
        Me.O_OUTCalibration.TabIndex = 265
        Me.O_OUTCalibration.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'HTSCalibration
        '
        Me.HTSCalibration.BackColor = System.Drawing.Color.White
        Me.HTSCalibration.DecimalPlaces = 1
        Me.HTSCalibration.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.HTSCalibration.Location = New System.Drawing.Point(105, 65)
        Me.HTSCalibration.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.HTSCalibration.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.HTSCalibration.Name = "HTSCalibration"
        Me.HTSCalibration.ReadOnly = True
        Me.HTSCalibration.Size = New System.Drawing.Size(45, 20)
        Me.HTSCalibration.TabIndex = 271
        Me.HTSCalibration.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'I_OUTCalibration
        '
        Me.I_OUTCalibration.BackColor = System.Drawing.Color.White
        Me.I_OUTCalibration.DecimalPlaces = 1
        Me.I_OUTCalibration.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.I_OUTCalibration.Location = New System.Drawing.Point(105, 169)
        Me.I_OUTCalibration.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.I_OUTCalibration.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.I_OUTCalibration.Name = "I_OUTCalibration"
        Me.I_OUTCalibration.ReadOnly = True
        Me.I_OUTCalibration.Size = New System.Drawing.Size(45, 20)
        Me.I_OUTCalibration.TabIndex = 269
        Me.I_OUTCalibration.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'CTSCalibration
        '
        Me.CTSCalibration.BackColor = System.Drawing.Color.White
        Me.CTSCalibration.DecimalPlaces = 1
        Me.CTSCalibration.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CTSCalibration.ForeColor = System.Drawing.Color.Blue
        Me.CTSCalibration.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CTSCalibration.Location = New System.Drawing.Point(0, 72)
        Me.CTSCalibration.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.CTSCalibration.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.CTSCalibration.Name = "CTSCalibration"
        Me.CTSCalibration.ReadOnly = True
        Me.CTSCalibration.Size = New System.Drawing.Size(45, 20)
        Me.CTSCalibration.TabIndex = 273
        Me.CTSCalibration.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.CTSCalibration.Visible = False
        '
        'O_INCalibration
        '
        Me.O_INCalibration.BackColor = System.Drawing.Color.White
        Me.O_INCalibration.DecimalPlaces = 1
        Me.O_INCalibration.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.O_INCalibration.Location = New System.Drawing.Point(105, 91)
        Me.O_INCalibration.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.O_INCalibration.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.O_INCalibration.Name = "O_INCalibration"
        Me.O_INCalibration.ReadOnly = True
        Me.O_INCalibration.Size = New System.Drawing.Size(45, 20)
        Me.O_INCalibration.TabIndex = 263
        Me.O_INCalibration.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(39, 173)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 13)
        Me.Label8.TabIndex = 268
        Me.Label8.Text = "Indoor OUT"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(43, 95)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 13)
        Me.Label4.TabIndex = 262
        Me.Label4.Text = "Outdoor IN"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AutoCalLabel
        '
        Me.AutoCalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoCalLabel.ForeColor = System.Drawing.Color.Blue
        Me.AutoCalLabel.Location = New System.Drawing.Point(67, 9)
        Me.AutoCalLabel.Name = "AutoCalLabel"
        Me.AutoCalLabel.Size = New System.Drawing.Size(180, 13)
        Me.AutoCalLabel.TabIndex = 272
        Me.AutoCalLabel.Text = "Auto Calibration - CTS FAULT"
        Me.AutoCalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Stage2CalibrationGroup
        '
        Me.Stage2CalibrationGroup.Controls.Add(Me.VaporLineTemp2C)
        Me.Stage2CalibrationGroup.Controls.Add(Me.VaporLineTemp2)
        Me.Stage2CalibrationGroup.Controls.Add(Me.LPS2C)
        Me.Stage2CalibrationGroup.Controls.Add(Me.LPS2)
        Me.Stage2CalibrationGroup.Controls.Add(Me.HPS2C)
        Me.Stage2CalibrationGroup.Controls.Add(Me.Label19)
        Me.Stage2CalibrationGroup.Controls.Add(Me.HPS2)
        Me.Stage2CalibrationGroup.Controls.Add(Me.Label20)
        Me.Stage2CalibrationGroup.Controls.Add(Me.Label21)
        Me.Stage2CalibrationGroup.Controls.Add(Me.Label3)
        Me.Stage2CalibrationGroup.Controls.Add(Me.VaporLinetemp2Label)
        Me.Stage2CalibrationGroup.Controls.Add(Me.Label5)
        Me.Stage2CalibrationGroup.Controls.Add(Me.Label50)
        Me.Stage2CalibrationGroup.Controls.Add(Me.Label7)
        Me.Stage2CalibrationGroup.Controls.Add(Me.VaporLineTemp2Calibration)
        Me.Stage2CalibrationGroup.Controls.Add(Me.Label52)
        Me.Stage2CalibrationGroup.Controls.Add(Me.LPS2Calibration)
        Me.Stage2CalibrationGroup.Controls.Add(Me.HPS2Calibration)
        Me.Stage2CalibrationGroup.Location = New System.Drawing.Point(6, 118)
        Me.Stage2CalibrationGroup.Name = "Stage2CalibrationGroup"
        Me.Stage2CalibrationGroup.Size = New System.Drawing.Size(325, 93)
        Me.Stage2CalibrationGroup.TabIndex = 287
        Me.Stage2CalibrationGroup.TabStop = False
        Me.Stage2CalibrationGroup.Text = "Stage2"
        '
        'VaporLineTemp2C
        '
        Me.VaporLineTemp2C.BackColor = System.Drawing.Color.White
        Me.VaporLineTemp2C.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VaporLineTemp2C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VaporLineTemp2C.ForeColor = System.Drawing.Color.Black
        Me.VaporLineTemp2C.Location = New System.Drawing.Point(240, 15)
        Me.VaporLineTemp2C.Name = "VaporLineTemp2C"
        Me.VaporLineTemp2C.Size = New System.Drawing.Size(45, 20)
        Me.VaporLineTemp2C.TabIndex = 397
        Me.VaporLineTemp2C.Text = "0"
        Me.VaporLineTemp2C.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VaporLineTemp2
        '
        Me.VaporLineTemp2.BackColor = System.Drawing.Color.White
        Me.VaporLineTemp2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VaporLineTemp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VaporLineTemp2.ForeColor = System.Drawing.Color.Black
        Me.VaporLineTemp2.Location = New System.Drawing.Point(156, 15)
        Me.VaporLineTemp2.Name = "VaporLineTemp2"
        Me.VaporLineTemp2.Size = New System.Drawing.Size(45, 20)
        Me.VaporLineTemp2.TabIndex = 396
        Me.VaporLineTemp2.Text = "0"
        Me.VaporLineTemp2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LPS2C
        '
        Me.LPS2C.BackColor = System.Drawing.Color.White
        Me.LPS2C.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LPS2C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPS2C.ForeColor = System.Drawing.Color.Black
        Me.LPS2C.Location = New System.Drawing.Point(240, 41)
        Me.LPS2C.Name = "LPS2C"
        Me.LPS2C.Size = New System.Drawing.Size(45, 20)
        Me.LPS2C.TabIndex = 395
        Me.LPS2C.Text = "0"
        Me.LPS2C.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LPS2
        '
        Me.LPS2.BackColor = System.Drawing.Color.White
        Me.LPS2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LPS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPS2.ForeColor = System.Drawing.Color.Black
        Me.LPS2.Location = New System.Drawing.Point(156, 41)
        Me.LPS2.Name = "LPS2"
        Me.LPS2.Size = New System.Drawing.Size(45, 20)
        Me.LPS2.TabIndex = 394
        Me.LPS2.Text = "0"
        Me.LPS2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HPS2C
        '
        Me.HPS2C.BackColor = System.Drawing.Color.White
        Me.HPS2C.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HPS2C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HPS2C.ForeColor = System.Drawing.Color.Black
        Me.HPS2C.Location = New System.Drawing.Point(240, 67)
        Me.HPS2C.Name = "HPS2C"
        Me.HPS2C.Size = New System.Drawing.Size(45, 20)
        Me.HPS2C.TabIndex = 393
        Me.HPS2C.Text = "0"
        Me.HPS2C.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(288, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(18, 13)
        Me.Label19.TabIndex = 301
        Me.Label19.Text = "°C"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HPS2
        '
        Me.HPS2.BackColor = System.Drawing.Color.White
        Me.HPS2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HPS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HPS2.ForeColor = System.Drawing.Color.Black
        Me.HPS2.Location = New System.Drawing.Point(156, 67)
        Me.HPS2.Name = "HPS2"
        Me.HPS2.Size = New System.Drawing.Size(45, 20)
        Me.HPS2.TabIndex = 392
        Me.HPS2.Text = "0"
        Me.HPS2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(288, 72)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(26, 13)
        Me.Label20.TabIndex = 300
        Me.Label20.Text = "kPa"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(287, 46)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(26, 13)
        Me.Label21.TabIndex = 299
        Me.Label21.Text = "kPa"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(204, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 13)
        Me.Label3.TabIndex = 295
        Me.Label3.Text = "°F"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VaporLinetemp2Label
        '
        Me.VaporLinetemp2Label.AutoSize = True
        Me.VaporLinetemp2Label.Location = New System.Drawing.Point(4, 17)
        Me.VaporLinetemp2Label.Name = "VaporLinetemp2Label"
        Me.VaporLinetemp2Label.Size = New System.Drawing.Size(99, 13)
        Me.VaporLinetemp2Label.TabIndex = 282
        Me.VaporLinetemp2Label.Text = "Suction Line Temp."
        Me.VaporLinetemp2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(204, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 13)
        Me.Label5.TabIndex = 294
        Me.Label5.Text = "PSIG"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(15, 45)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(87, 13)
        Me.Label50.TabIndex = 276
        Me.Label50.Text = "Suction Pressure"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(203, 46)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 13)
        Me.Label7.TabIndex = 293
        Me.Label7.Text = "PSIG"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VaporLineTemp2Calibration
        '
        Me.VaporLineTemp2Calibration.BackColor = System.Drawing.Color.White
        Me.VaporLineTemp2Calibration.DecimalPlaces = 1
        Me.VaporLineTemp2Calibration.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.VaporLineTemp2Calibration.Location = New System.Drawing.Point(105, 15)
        Me.VaporLineTemp2Calibration.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.VaporLineTemp2Calibration.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.VaporLineTemp2Calibration.Name = "VaporLineTemp2Calibration"
        Me.VaporLineTemp2Calibration.ReadOnly = True
        Me.VaporLineTemp2Calibration.Size = New System.Drawing.Size(45, 20)
        Me.VaporLineTemp2Calibration.TabIndex = 285
        Me.VaporLineTemp2Calibration.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(4, 71)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(99, 13)
        Me.Label52.TabIndex = 278
        Me.Label52.Text = "Discharge Pressure"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LPS2Calibration
        '
        Me.LPS2Calibration.BackColor = System.Drawing.Color.White
        Me.LPS2Calibration.Location = New System.Drawing.Point(105, 41)
        Me.LPS2Calibration.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.LPS2Calibration.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.LPS2Calibration.Name = "LPS2Calibration"
        Me.LPS2Calibration.ReadOnly = True
        Me.LPS2Calibration.Size = New System.Drawing.Size(45, 20)
        Me.LPS2Calibration.TabIndex = 281
        Me.LPS2Calibration.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'HPS2Calibration
        '
        Me.HPS2Calibration.BackColor = System.Drawing.Color.White
        Me.HPS2Calibration.Location = New System.Drawing.Point(105, 67)
        Me.HPS2Calibration.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.HPS2Calibration.Minimum = New Decimal(New Integer() {25, 0, 0, -2147483648})
        Me.HPS2Calibration.Name = "HPS2Calibration"
        Me.HPS2Calibration.ReadOnly = True
        Me.HPS2Calibration.Size = New System.Drawing.Size(45, 20)
        Me.HPS2Calibration.TabIndex = 275
        Me.HPS2Calibration.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Stage1CalibrationGroup
        '
        Me.Stage1CalibrationGroup.Controls.Add(Me.HPS1C)
        Me.Stage1CalibrationGroup.Controls.Add(Me.HPS1)
        Me.Stage1CalibrationGroup.Controls.Add(Me.LPS1C)
        Me.Stage1CalibrationGroup.Controls.Add(Me.LPS1)
        Me.Stage1CalibrationGroup.Controls.Add(Me.VaporLineTemp1C)
        Me.Stage1CalibrationGroup.Controls.Add(Me.Label16)
        Me.Stage1CalibrationGroup.Controls.Add(Me.VaporLineTemp1)
        Me.Stage1CalibrationGroup.Controls.Add(Me.Label17)
        Me.Stage1CalibrationGroup.Controls.Add(Me.Label18)
        Me.Stage1CalibrationGroup.Controls.Add(Me.Label2)
        Me.Stage1CalibrationGroup.Controls.Add(Me.Label1)
        Me.Stage1CalibrationGroup.Controls.Add(Me.Label70)
        Me.Stage1CalibrationGroup.Controls.Add(Me.VaporLineTemp1Calibration)
        Me.Stage1CalibrationGroup.Controls.Add(Me.Label42)
        Me.Stage1CalibrationGroup.Controls.Add(Me.HPS1Calibration)
        Me.Stage1CalibrationGroup.Controls.Add(Me.Label41)
        Me.Stage1CalibrationGroup.Controls.Add(Me.Label40)
        Me.Stage1CalibrationGroup.Controls.Add(Me.LPS1Calibration)
        Me.Stage1CalibrationGroup.Location = New System.Drawing.Point(6, 19)
        Me.Stage1CalibrationGroup.Name = "Stage1CalibrationGroup"
        Me.Stage1CalibrationGroup.Size = New System.Drawing.Size(325, 93)
        Me.Stage1CalibrationGroup.TabIndex = 286
        Me.Stage1CalibrationGroup.TabStop = False
        Me.Stage1CalibrationGroup.Text = "Stage1"
        '
        'HPS1C
        '
        Me.HPS1C.BackColor = System.Drawing.Color.White
        Me.HPS1C.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HPS1C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HPS1C.ForeColor = System.Drawing.Color.Black
        Me.HPS1C.Location = New System.Drawing.Point(240, 67)
        Me.HPS1C.Name = "HPS1C"
        Me.HPS1C.Size = New System.Drawing.Size(45, 20)
        Me.HPS1C.TabIndex = 403
        Me.HPS1C.Text = "0"
        Me.HPS1C.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HPS1
        '
        Me.HPS1.BackColor = System.Drawing.Color.White
        Me.HPS1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HPS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HPS1.ForeColor = System.Drawing.Color.Black
        Me.HPS1.Location = New System.Drawing.Point(156, 67)
        Me.HPS1.Name = "HPS1"
        Me.HPS1.Size = New System.Drawing.Size(45, 20)
        Me.HPS1.TabIndex = 402
        Me.HPS1.Text = "0"
        Me.HPS1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LPS1C
        '
        Me.LPS1C.BackColor = System.Drawing.Color.White
        Me.LPS1C.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LPS1C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPS1C.ForeColor = System.Drawing.Color.Black
        Me.LPS1C.Location = New System.Drawing.Point(240, 41)
        Me.LPS1C.Name = "LPS1C"
        Me.LPS1C.Size = New System.Drawing.Size(45, 20)
        Me.LPS1C.TabIndex = 401
        Me.LPS1C.Text = "0"
        Me.LPS1C.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LPS1
        '
        Me.LPS1.BackColor = System.Drawing.Color.White
        Me.LPS1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LPS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPS1.ForeColor = System.Drawing.Color.Black
        Me.LPS1.Location = New System.Drawing.Point(156, 41)
        Me.LPS1.Name = "LPS1"
        Me.LPS1.Size = New System.Drawing.Size(45, 20)
        Me.LPS1.TabIndex = 400
        Me.LPS1.Text = "0"
        Me.LPS1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VaporLineTemp1C
        '
        Me.VaporLineTemp1C.BackColor = System.Drawing.Color.White
        Me.VaporLineTemp1C.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VaporLineTemp1C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VaporLineTemp1C.ForeColor = System.Drawing.Color.Black
        Me.VaporLineTemp1C.Location = New System.Drawing.Point(240, 16)
        Me.VaporLineTemp1C.Name = "VaporLineTemp1C"
        Me.VaporLineTemp1C.Size = New System.Drawing.Size(45, 20)
        Me.VaporLineTemp1C.TabIndex = 399
        Me.VaporLineTemp1C.Text = "0"
        Me.VaporLineTemp1C.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(288, 19)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(18, 13)
        Me.Label16.TabIndex = 295
        Me.Label16.Text = "°C"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VaporLineTemp1
        '
        Me.VaporLineTemp1.BackColor = System.Drawing.Color.White
        Me.VaporLineTemp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VaporLineTemp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VaporLineTemp1.ForeColor = System.Drawing.Color.Black
        Me.VaporLineTemp1.Location = New System.Drawing.Point(156, 16)
        Me.VaporLineTemp1.Name = "VaporLineTemp1"
        Me.VaporLineTemp1.Size = New System.Drawing.Size(45, 20)
        Me.VaporLineTemp1.TabIndex = 398
        Me.VaporLineTemp1.Text = "0"
        Me.VaporLineTemp1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(288, 71)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(26, 13)
        Me.Label17.TabIndex = 294
        Me.Label17.Text = "kPa"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(287, 45)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(26, 13)
        Me.Label18.TabIndex = 293
        Me.Label18.Text = "kPa"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(204, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 13)
        Me.Label2.TabIndex = 289
        Me.Label2.Text = "°F"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(204, 71)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 13)
        Me.Label1.TabIndex = 288
        Me.Label1.Text = "PSIG"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(203, 45)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(32, 13)
        Me.Label70.TabIndex = 287
        Me.Label70.Text = "PSIG"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VaporLineTemp1Calibration
        '
        Me.VaporLineTemp1Calibration.BackColor = System.Drawing.Color.White
        Me.VaporLineTemp1Calibration.DecimalPlaces = 1
        Me.VaporLineTemp1Calibration.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.VaporLineTemp1Calibration.Location = New System.Drawing.Point(105, 15)
        Me.VaporLineTemp1Calibration.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.VaporLineTemp1Calibration.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.VaporLineTemp1Calibration.Name = "VaporLineTemp1Calibration"
        Me.VaporLineTemp1Calibration.ReadOnly = True
        Me.VaporLineTemp1Calibration.Size = New System.Drawing.Size(45, 20)
        Me.VaporLineTemp1Calibration.TabIndex = 283
        Me.VaporLineTemp1Calibration.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(4, 18)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(99, 13)
        Me.Label42.TabIndex = 282
        Me.Label42.Text = "Suction Line Temp."
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HPS1Calibration
        '
        Me.HPS1Calibration.BackColor = System.Drawing.Color.White
        Me.HPS1Calibration.Location = New System.Drawing.Point(105, 67)
        Me.HPS1Calibration.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.HPS1Calibration.Minimum = New Decimal(New Integer() {25, 0, 0, -2147483648})
        Me.HPS1Calibration.Name = "HPS1Calibration"
        Me.HPS1Calibration.ReadOnly = True
        Me.HPS1Calibration.Size = New System.Drawing.Size(45, 20)
        Me.HPS1Calibration.TabIndex = 279
        Me.HPS1Calibration.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(15, 45)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(87, 13)
        Me.Label41.TabIndex = 276
        Me.Label41.Text = "Suction Pressure"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(4, 71)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(99, 13)
        Me.Label40.TabIndex = 278
        Me.Label40.Text = "Discharge Pressure"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LPS1Calibration
        '
        Me.LPS1Calibration.BackColor = System.Drawing.Color.White
        Me.LPS1Calibration.Location = New System.Drawing.Point(105, 41)
        Me.LPS1Calibration.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.LPS1Calibration.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.LPS1Calibration.Name = "LPS1Calibration"
        Me.LPS1Calibration.ReadOnly = True
        Me.LPS1Calibration.Size = New System.Drawing.Size(45, 20)
        Me.LPS1Calibration.TabIndex = 277
        Me.LPS1Calibration.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'SuctionTemp1Calibration
        '
        Me.SuctionTemp1Calibration.DecimalPlaces = 1
        Me.SuctionTemp1Calibration.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.SuctionTemp1Calibration.Location = New System.Drawing.Point(105, 65)
        Me.SuctionTemp1Calibration.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.SuctionTemp1Calibration.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.SuctionTemp1Calibration.Name = "SuctionTemp1Calibration"
        Me.SuctionTemp1Calibration.Size = New System.Drawing.Size(45, 20)
        Me.SuctionTemp1Calibration.TabIndex = 283
        Me.SuctionTemp1Calibration.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'DelaySendReadParametersTimer
        '
        Me.DelaySendReadParametersTimer.Interval = 5000
        '
        'RTDCheckGroup
        '
        Me.RTDCheckGroup.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.RTDCheckGroup.Controls.Add(Me.Label30)
        Me.RTDCheckGroup.Controls.Add(Me.Label29)
        Me.RTDCheckGroup.Controls.Add(Me.RTD_Temp)
        Me.RTDCheckGroup.Controls.Add(Me.RTDohms)
        Me.RTDCheckGroup.Controls.Add(Me.RTDunit)
        Me.RTDCheckGroup.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.RTDCheckGroup.Location = New System.Drawing.Point(6, 534)
        Me.RTDCheckGroup.Name = "RTDCheckGroup"
        Me.RTDCheckGroup.Size = New System.Drawing.Size(340, 40)
        Me.RTDCheckGroup.TabIndex = 401
        Me.RTDCheckGroup.TabStop = False
        Me.RTDCheckGroup.Text = "RTD Resistance Check"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(298, 16)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(16, 13)
        Me.Label30.TabIndex = 409
        Me.Label30.Text = "Ω"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(29, 17)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(98, 13)
        Me.Label29.TabIndex = 408
        Me.Label29.Text = "Enter Temperature:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RTD_Temp
        '
        Me.RTD_Temp.AcceptsReturn = True
        Me.RTD_Temp.BackColor = System.Drawing.Color.White
        Me.RTD_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTD_Temp.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.RTD_Temp.Location = New System.Drawing.Point(130, 12)
        Me.RTD_Temp.Name = "RTD_Temp"
        Me.RTD_Temp.Size = New System.Drawing.Size(55, 20)
        Me.RTD_Temp.TabIndex = 407
        Me.RTD_Temp.TabStop = False
        Me.RTD_Temp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RTDohms
        '
        Me.RTDohms.BackColor = System.Drawing.Color.White
        Me.RTDohms.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RTDohms.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTDohms.Location = New System.Drawing.Point(246, 12)
        Me.RTDohms.Name = "RTDohms"
        Me.RTDohms.Size = New System.Drawing.Size(45, 20)
        Me.RTDohms.TabIndex = 406
        Me.RTDohms.Text = "0"
        Me.RTDohms.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RTDunit
        '
        Me.RTDunit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.RTDunit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTDunit.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.RTDunit.FormattingEnabled = True
        Me.RTDunit.Items.AddRange(New Object() {"°F", "°C"})
        Me.RTDunit.Location = New System.Drawing.Point(191, 12)
        Me.RTDunit.MaxDropDownItems = 25
        Me.RTDunit.Name = "RTDunit"
        Me.RTDunit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RTDunit.Size = New System.Drawing.Size(48, 21)
        Me.RTDunit.TabIndex = 405
        '
        'frmCalibration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(352, 579)
        Me.Controls.Add(Me.RTDCheckGroup)
        Me.Controls.Add(Me.CalibrationGroup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmCalibration"
        Me.Text = "Calibration"
        Me.CalibrationGroup.ResumeLayout(False)
        Me.HTSCTSGroup.ResumeLayout(False)
        Me.HTSCTSGroup.PerformLayout()
        CType(Me.HTSAI5Calibration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTSAI4Calibration, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TemperaturesGroup.ResumeLayout(False)
        Me.TemperaturesGroup.PerformLayout()
        CType(Me.I_INCalibration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.O_OUTCalibration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HTSCalibration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I_OUTCalibration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTSCalibration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.O_INCalibration, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Stage2CalibrationGroup.ResumeLayout(False)
        Me.Stage2CalibrationGroup.PerformLayout()
        CType(Me.VaporLineTemp2Calibration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LPS2Calibration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HPS2Calibration, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Stage1CalibrationGroup.ResumeLayout(False)
        Me.Stage1CalibrationGroup.PerformLayout()
        CType(Me.VaporLineTemp1Calibration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HPS1Calibration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LPS1Calibration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SuctionTemp1Calibration, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RTDCheckGroup.ResumeLayout(False)
        Me.RTDCheckGroup.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CalibrationGroup As System.Windows.Forms.GroupBox
    Friend WithEvents TemperaturesGroup As System.Windows.Forms.GroupBox
    Friend WithEvents I_INCalibration As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents O_OUTCalibration As System.Windows.Forms.NumericUpDown
    Friend WithEvents HTSCalibration As System.Windows.Forms.NumericUpDown
    Friend WithEvents I_OUTCalibration As System.Windows.Forms.NumericUpDown
    Friend WithEvents CTSCalibration As System.Windows.Forms.NumericUpDown
    Friend WithEvents O_INCalibration As System.Windows.Forms.NumericUpDown
    Friend WithEvents AutoCalLabel As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Stage2CalibrationGroup As System.Windows.Forms.GroupBox
    Friend WithEvents VaporLinetemp2Label As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents VaporLineTemp2Calibration As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents LPS2Calibration As System.Windows.Forms.NumericUpDown
    Friend WithEvents HPS2Calibration As System.Windows.Forms.NumericUpDown
    Friend WithEvents Stage1CalibrationGroup As System.Windows.Forms.GroupBox
    Friend WithEvents VaporLineTemp1Calibration As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents HPS1Calibration As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents LPS1Calibration As System.Windows.Forms.NumericUpDown
    Friend WithEvents SuctionTemp1Calibration As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents AutoOffset As System.Windows.Forms.Label
    Friend WithEvents CTS As System.Windows.Forms.Label
    Friend WithEvents HTSC As System.Windows.Forms.Label
    Friend WithEvents HTS As System.Windows.Forms.Label
    Friend WithEvents O_INC As System.Windows.Forms.Label
    Friend WithEvents O_IN As System.Windows.Forms.Label
    Friend WithEvents O_OUTC As System.Windows.Forms.Label
    Friend WithEvents O_OUT As System.Windows.Forms.Label
    Friend WithEvents I_INC As System.Windows.Forms.Label
    Friend WithEvents I_IN As System.Windows.Forms.Label
    Friend WithEvents I_OUTC As System.Windows.Forms.Label
    Friend WithEvents I_OUT As System.Windows.Forms.Label
    Friend WithEvents VaporLineTemp2C As System.Windows.Forms.Label
    Friend WithEvents VaporLineTemp2 As System.Windows.Forms.Label
    Friend WithEvents LPS2C As System.Windows.Forms.Label
    Friend WithEvents LPS2 As System.Windows.Forms.Label
    Friend WithEvents HPS2C As System.Windows.Forms.Label
    Friend WithEvents HPS2 As System.Windows.Forms.Label
    Friend WithEvents HPS1C As System.Windows.Forms.Label
    Friend WithEvents HPS1 As System.Windows.Forms.Label
    Friend WithEvents LPS1C As System.Windows.Forms.Label
    Friend WithEvents LPS1 As System.Windows.Forms.Label
    Friend WithEvents VaporLineTemp1C As System.Windows.Forms.Label
    Friend WithEvents VaporLineTemp1 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel3 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents AutoCorrected As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel1 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents DelaySendReadParametersTimer As System.Windows.Forms.Timer
    Friend WithEvents HTSCTSGroup As System.Windows.Forms.GroupBox
    Friend WithEvents HTSAI5Calibration As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents AI4C As System.Windows.Forms.Label
    Friend WithEvents AI4 As System.Windows.Forms.Label
    Friend WithEvents AI5C As System.Windows.Forms.Label
    Friend WithEvents AI5 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents CTSLabel As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents CTSAI4Calibration As System.Windows.Forms.NumericUpDown
    Friend WithEvents ResetCalibrationButton As System.Windows.Forms.Button
    Friend WithEvents RTDCheckGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents RTD_Temp As System.Windows.Forms.TextBox
    Friend WithEvents RTDohms As System.Windows.Forms.Label
    Friend WithEvents RTDunit As System.Windows.Forms.ComboBox
End Class
