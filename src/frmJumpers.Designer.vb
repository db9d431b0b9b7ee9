<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJumpers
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.J1Bits0to3 = New System.Windows.Forms.GroupBox
        Me.J1Bit0 = New System.Windows.Forms.Label
        Me.J1Bit1 = New System.Windows.Forms.Label
        Me.J1Bit2 = New System.Windows.Forms.Label
        Me.J1Bit3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.J1B0 = New System.Windows.Forms.Label
        Me.J1Bits4to7 = New System.Windows.Forms.GroupBox
        Me.J1Bit4 = New System.Windows.Forms.Label
        Me.J1Bit5 = New System.Windows.Forms.Label
        Me.J1Bit6 = New System.Windows.Forms.Label
        Me.J1Bit7 = New System.Windows.Forms.Label
        Me.J1B3 = New System.Windows.Forms.Label
        Me.J1B7 = New System.Windows.Forms.Label
        Me.J1B4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.J1B11 = New System.Windows.Forms.Label
        Me.J1B8 = New System.Windows.Forms.Label
        Me.J1Bits8to11 = New System.Windows.Forms.GroupBox
        Me.J1Bit8 = New System.Windows.Forms.Label
        Me.J1Bit9 = New System.Windows.Forms.Label
        Me.J1Bit10 = New System.Windows.Forms.Label
        Me.J1Bit11 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.J1B15 = New System.Windows.Forms.Label
        Me.J1B12 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.J1Bit12 = New System.Windows.Forms.Label
        Me.J1Bit13 = New System.Windows.Forms.Label
        Me.J1Bit14 = New System.Windows.Forms.Label
        Me.J1Bit15 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.JumpersValue = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Jumpers2Value = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.J2Bit4 = New System.Windows.Forms.Label
        Me.J2Bit5 = New System.Windows.Forms.Label
        Me.J2Bit6 = New System.Windows.Forms.Label
        Me.J2Bit7 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.J2Bit12 = New System.Windows.Forms.Label
        Me.J2Bit13 = New System.Windows.Forms.Label
        Me.J2Bit14 = New System.Windows.Forms.Label
        Me.J2Bit15 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.J2Bit0 = New System.Windows.Forms.Label
        Me.J2Bit1 = New System.Windows.Forms.Label
        Me.J2Bit2 = New System.Windows.Forms.Label
        Me.J2Bit3 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.J2B0 = New System.Windows.Forms.Label
        Me.J2B3 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.J2Bit8 = New System.Windows.Forms.Label
        Me.J2Bit9 = New System.Windows.Forms.Label
        Me.J2Bit10 = New System.Windows.Forms.Label
        Me.J2Bit11 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.J1Bits0to3.SuspendLayout()
        Me.J1Bits4to7.SuspendLayout()
        Me.J1Bits8to11.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(55, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(117, 13)
        Me.Label1.TabIndex = 120
        Me.Label1.Text = "AIR(0) / HYD(1) Priority"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'J1Bits0to3
        '
        Me.J1Bits0to3.Controls.Add(Me.J1Bit0)
        Me.J1Bits0to3.Controls.Add(Me.J1Bit1)
        Me.J1Bits0to3.Controls.Add(Me.J1Bit2)
        Me.J1Bits0to3.Controls.Add(Me.J1Bit3)
        Me.J1Bits0to3.Location = New System.Drawing.Point(5, 66)
        Me.J1Bits0to3.Name = "J1Bits0to3"
        Me.J1Bits0to3.Size = New System.Drawing.Size(70, 30)
        Me.J1Bits0to3.TabIndex = 123
        Me.J1Bits0to3.TabStop = False
        '
        'J1Bit0
        '
        Me.J1Bit0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J1Bit0.Location = New System.Drawing.Point(50, 10)
        Me.J1Bit0.Name = "J1Bit0"
        Me.J1Bit0.Size = New System.Drawing.Size(15, 15)
        Me.J1Bit0.TabIndex = 128
        Me.J1Bit0.Text = "0"
        Me.J1Bit0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'J1Bit1
        '
        Me.J1Bit1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J1Bit1.Location = New System.Drawing.Point(35, 10)
        Me.J1Bit1.Name = "J1Bit1"
        Me.J1Bit1.Size = New System.Drawing.Size(15, 15)
        Me.J1Bit1.TabIndex = 127
        Me.J1Bit1.Text = "0"
        Me.J1Bit1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'J1Bit2
        '
        Me.J1Bit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J1Bit2.Location = New System.Drawing.Point(20, 10)
        Me.J1Bit2.Name = "J1Bit2"
        Me.J1Bit2.Size = New System.Drawing.Size(15, 15)
        Me.J1Bit2.TabIndex = 126
        Me.J1Bit2.Text = "0"
        Me.J1Bit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'J1Bit3
        '
        Me.J1Bit3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J1Bit3.Location = New System.Drawing.Point(5, 10)
        Me.J1Bit3.Name = "J1Bit3"
        Me.J1Bit3.Size = New System.Drawing.Size(15, 15)
        Me.J1Bit3.TabIndex = 125
        Me.J1Bit3.Text = "0"
        Me.J1Bit3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(40, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(122, 13)
        Me.Label2.TabIndex = 124
        Me.Label2.Text = "Tanks - One(0) / Two(1)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(25, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(123, 13)
        Me.Label3.TabIndex = 125
        Me.Label3.Text = "Two Tank Auto Enabled"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(105, 13)
        Me.Label4.TabIndex = 126
        Me.Label4.Text = "SWR Reset To Boot"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'J1B0
        '
        Me.J1B0.AutoSize = True
        Me.J1B0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J1B0.Location = New System.Drawing.Point(56, 98)
        Me.J1B0.Margin = New System.Windows.Forms.Padding(0)
        Me.J1B0.Name = "J1B0"
        Me.J1B0.Size = New System.Drawing.Size(13, 13)
        Me.J1B0.TabIndex = 127
        Me.J1B0.Text = "0"
        Me.J1B0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'J1Bits4to7
        '
        Me.J1Bits4to7.Controls.Add(Me.J1Bit4)
        Me.J1Bits4to7.Controls.Add(Me.J1Bit5)
        Me.J1Bits4to7.Controls.Add(Me.J1Bit6)
        Me.J1Bits4to7.Controls.Add(Me.J1Bit7)
        Me.J1Bits4to7.Location = New System.Drawing.Point(5, 66)
        Me.J1Bits4to7.Name = "J1Bits4to7"
        Me.J1Bits4to7.Size = New System.Drawing.Size(70, 30)
        Me.J1Bits4to7.TabIndex = 129
        Me.J1Bits4to7.TabStop = False
        '
        'J1Bit4
        '
        Me.J1Bit4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J1Bit4.Location = New System.Drawing.Point(50, 10)
        Me.J1Bit4.Name = "J1Bit4"
        Me.J1Bit4.Size = New System.Drawing.Size(15, 15)
        Me.J1Bit4.TabIndex = 128
        Me.J1Bit4.Text = "0"
        Me.J1Bit4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'J1Bit5
        '
        Me.J1Bit5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J1Bit5.Location = New System.Drawing.Point(35, 10)
        Me.J1Bit5.Name = "J1Bit5"
        Me.J1Bit5.Size = New System.Drawing.Size(15, 15)
        Me.J1Bit5.TabIndex = 127
        Me.J1Bit5.Text = "0"
        Me.J1Bit5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'J1Bit6
        '
        Me.J1Bit6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J1Bit6.Location = New System.Drawing.Point(20, 10)
        Me.J1Bit6.Name = "J1Bit6"
        Me.J1Bit6.Size = New System.Drawing.Size(15, 15)
        Me.J1Bit6.TabIndex = 126
        Me.J1Bit6.Text = "0"
        Me.J1Bit6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'J1Bit7
        '
        Me.J1Bit7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J1Bit7.Location = New System.Drawing.Point(5, 10)
        Me.J1Bit7.Name = "J1Bit7"
        Me.J1Bit7.Size = New System.Drawing.Size(15, 15)
        Me.J1Bit7.TabIndex = 125
        Me.J1Bit7.Text = "0"
        Me.J1Bit7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'J1B3
        '
        Me.J1B3.AutoSize = True
        Me.J1B3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J1B3.Location = New System.Drawing.Point(10, 98)
        Me.J1B3.Margin = New System.Windows.Forms.Padding(0)
        Me.J1B3.Name = "J1B3"
        Me.J1B3.Size = New System.Drawing.Size(13, 13)
        Me.J1B3.TabIndex = 130
        Me.J1B3.Text = "3"
        Me.J1B3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'J1B7
        '
        Me.J1B7.AutoSize = True
        Me.J1B7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J1B7.Location = New System.Drawing.Point(10, 99)
        Me.J1B7.Margin = New System.Windows.Forms.Padding(0)
        Me.J1B7.Name = "J1B7"
        Me.J1B7.Size = New System.Drawing.Size(13, 13)
        Me.J1B7.TabIndex = 132
        Me.J1B7.Text = "7"
        Me.J1B7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'J1B4
        '
        Me.J1B4.AutoSize = True
        Me.J1B4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J1B4.Location = New System.Drawing.Point(56, 99)
        Me.J1B4.Margin = New System.Windows.Forms.Padding(0)
        Me.J1B4.Name = "J1B4"
        Me.J1B4.Size = New System.Drawing.Size(13, 13)
        Me.J1B4.TabIndex = 131
        Me.J1B4.Text = "4"
        Me.J1B4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(56, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 13)
        Me.Label5.TabIndex = 133
        Me.Label5.Text = "Service1"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(40, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(142, 13)
        Me.Label6.TabIndex = 134
        Me.Label6.Text = "Service2         - HTS/CTS(1)"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(25, 25)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(129, 13)
        Me.Label7.TabIndex = 135
        Me.Label7.Text = "Setpoints Method - ICR(0)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(10, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(118, 13)
        Me.Label8.TabIndex = 136
        Me.Label8.Text = "Outdoor Reset Enabled"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 10)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(130, 13)
        Me.Label9.TabIndex = 143
        Me.Label9.Text = "Summer Setback Enabled"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(22, 25)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(162, 13)
        Me.Label10.TabIndex = 142
        Me.Label10.Text = "PC Rejection - Room(0) / Pool(1)"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(40, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(31, 13)
        Me.Label11.TabIndex = 141
        Me.Label11.Text = "Units"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(56, 55)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(102, 13)
        Me.Label12.TabIndex = 140
        Me.Label12.Text = "Heater(0) / Chiller(1)"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'J1B11
        '
        Me.J1B11.AutoSize = True
        Me.J1B11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J1B11.Location = New System.Drawing.Point(7, 99)
        Me.J1B11.Margin = New System.Windows.Forms.Padding(0)
        Me.J1B11.Name = "J1B11"
        Me.J1B11.Size = New System.Drawing.Size(19, 13)
        Me.J1B11.TabIndex = 139
        Me.J1B11.Text = "11"
        Me.J1B11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'J1B8
        '
        Me.J1B8.AutoSize = True
        Me.J1B8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J1B8.Location = New System.Drawing.Point(56, 99)
        Me.J1B8.Margin = New System.Windows.Forms.Padding(0)
        Me.J1B8.Name = "J1B8"
        Me.J1B8.Size = New System.Drawing.Size(13, 13)
        Me.J1B8.TabIndex = 138
        Me.J1B8.Text = "8"
        Me.J1B8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'J1Bits8to11
        '
        Me.J1Bits8to11.Controls.Add(Me.J1Bit8)
        Me.J1Bits8to11.Controls.Add(Me.J1Bit9)
        Me.J1Bits8to11.Controls.Add(Me.J1Bit10)
        Me.J1Bits8to11.Controls.Add(Me.J1Bit11)
        Me.J1Bits8to11.Location = New System.Drawing.Point(5, 66)
        Me.J1Bits8to11.Name = "J1Bits8to11"
        Me.J1Bits8to11.Size = New System.Drawing.Size(70, 30)
        Me.J1Bits8to11.TabIndex = 137
        Me.J1Bits8to11.TabStop = False
        '
        'J1Bit8
        '
        Me.J1Bit8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J1Bit8.Location = New System.Drawing.Point(50, 10)
        Me.J1Bit8.Name = "J1Bit8"
        Me.J1Bit8.Size = New System.Drawing.Size(15, 15)
        Me.J1Bit8.TabIndex = 128
        Me.J1Bit8.Text = "0"
        Me.J1Bit8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'J1Bit9
        '
        Me.J1Bit9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J1Bit9.Location = New System.Drawing.Point(35, 10)
        Me.J1Bit9.Name = "J1Bit9"
        Me.J1Bit9.Size = New System.Drawing.Size(15, 15)
        Me.J1Bit9.TabIndex = 127
        Me.J1Bit9.Text = "0"
        Me.J1Bit9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'J1Bit10
        '
        Me.J1Bit10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J1Bit10.Location = New System.Drawing.Point(20, 10)
        Me.J1Bit10.Name = "J1Bit10"
        Me.J1Bit10.Size = New System.Drawing.Size(15, 15)
        Me.J1Bit10.TabIndex = 126
        Me.J1Bit10.Text = "0"
        Me.J1Bit10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'J1Bit11
        '
        Me.J1Bit11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J1Bit11.Location = New System.Drawing.Point(5, 10)
        Me.J1Bit11.Name = "J1Bit11"
        Me.J1Bit11.Size = New System.Drawing.Size(15, 15)
        Me.J1Bit11.TabIndex = 125
        Me.J1Bit11.Text = "0"
        Me.J1Bit11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(10, 10)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(44, 13)
        Me.Label13.TabIndex = 150
        Me.Label13.Text = "Unused"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(25, 25)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(113, 13)
        Me.Label14.TabIndex = 149
        Me.Label14.Text = "Y2 Disabled in Cooling"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(40, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 13)
        Me.Label15.TabIndex = 148
        Me.Label15.Text = "Heat(0) / Cool(1) Priority"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(56, 55)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(125, 13)
        Me.Label16.TabIndex = 147
        Me.Label16.Text = "Stages - One(0) / Two(1)"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'J1B15
        '
        Me.J1B15.AutoSize = True
        Me.J1B15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J1B15.Location = New System.Drawing.Point(7, 99)
        Me.J1B15.Margin = New System.Windows.Forms.Padding(0)
        Me.J1B15.Name = "J1B15"
        Me.J1B15.Size = New System.Drawing.Size(19, 13)
        Me.J1B15.TabIndex = 146
        Me.J1B15.Text = "15"
        Me.J1B15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'J1B12
        '
        Me.J1B12.AutoSize = True
        Me.J1B12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J1B12.Location = New System.Drawing.Point(53, 99)
        Me.J1B12.Margin = New System.Windows.Forms.Padding(0)
        Me.J1B12.Name = "J1B12"
        Me.J1B12.Size = New System.Drawing.Size(19, 13)
        Me.J1B12.TabIndex = 145
        Me.J1B12.Text = "12"
        Me.J1B12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.J1Bit12)
        Me.GroupBox1.Controls.Add(Me.J1Bit13)
        Me.GroupBox1.Controls.Add(Me.J1Bit14)
        Me.GroupBox1.Controls.Add(Me.J1Bit15)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 66)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(70, 30)
        Me.GroupBox1.TabIndex = 144
        Me.GroupBox1.TabStop = False
        '
        'J1Bit12
        '
        Me.J1Bit12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J1Bit12.Location = New System.Drawing.Point(50, 10)
        Me.J1Bit12.Name = "J1Bit12"
        Me.J1Bit12.Size = New System.Drawing.Size(15, 15)
        Me.J1Bit12.TabIndex = 128
        Me.J1Bit12.Text = "0"
        Me.J1Bit12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'J1Bit13
        '
        Me.J1Bit13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J1Bit13.Location = New System.Drawing.Point(35, 10)
        Me.J1Bit13.Name = "J1Bit13"
        Me.J1Bit13.Size = New System.Drawing.Size(15, 15)
        Me.J1Bit13.TabIndex = 127
        Me.J1Bit13.Text = "0"
        Me.J1Bit13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'J1Bit14
        '
        Me.J1Bit14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J1Bit14.Location = New System.Drawing.Point(20, 10)
        Me.J1Bit14.Name = "J1Bit14"
        Me.J1Bit14.Size = New System.Drawing.Size(15, 15)
        Me.J1Bit14.TabIndex = 126
        Me.J1Bit14.Text = "0"
        Me.J1Bit14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'J1Bit15
        '
        Me.J1Bit15.Enabled = False
        Me.J1Bit15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J1Bit15.Location = New System.Drawing.Point(5, 10)
        Me.J1Bit15.Name = "J1Bit15"
        Me.J1Bit15.Size = New System.Drawing.Size(15, 15)
        Me.J1Bit15.TabIndex = 125
        Me.J1Bit15.Text = "0"
        Me.J1Bit15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.J1Bits8to11)
        Me.GroupBox2.Controls.Add(Me.J1B8)
        Me.GroupBox2.Controls.Add(Me.J1B11)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Location = New System.Drawing.Point(196, 21)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(185, 120)
        Me.GroupBox2.TabIndex = 151
        Me.GroupBox2.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.J1Bits0to3)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.J1B0)
        Me.GroupBox3.Controls.Add(Me.J1B3)
        Me.GroupBox3.Location = New System.Drawing.Point(578, 21)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(185, 120)
        Me.GroupBox3.TabIndex = 152
        Me.GroupBox3.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.GroupBox1)
        Me.GroupBox4.Controls.Add(Me.J1B12)
        Me.GroupBox4.Controls.Add(Me.J1B15)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Location = New System.Drawing.Point(5, 21)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(185, 120)
        Me.GroupBox4.TabIndex = 153
        Me.GroupBox4.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.J1Bits4to7)
        Me.GroupBox5.Controls.Add(Me.J1B4)
        Me.GroupBox5.Controls.Add(Me.J1B7)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Location = New System.Drawing.Point(387, 21)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(185, 120)
        Me.GroupBox5.TabIndex = 153
        Me.GroupBox5.TabStop = False
        '
        'JumpersValue
        '
        Me.JumpersValue.BackColor = System.Drawing.Color.White
        Me.JumpersValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.JumpersValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JumpersValue.Location = New System.Drawing.Point(90, 5)
        Me.JumpersValue.Name = "JumpersValue"
        Me.JumpersValue.Size = New System.Drawing.Size(58, 18)
        Me.JumpersValue.TabIndex = 129
        Me.JumpersValue.Text = "0"
        Me.JumpersValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(10, 6)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(77, 15)
        Me.Label18.TabIndex = 154
        Me.Label18.Text = "JUMPERS "
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(3, 146)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(85, 15)
        Me.Label17.TabIndex = 160
        Me.Label17.Text = "JUMPERS 2"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Jumpers2Value
        '
        Me.Jumpers2Value.BackColor = System.Drawing.Color.White
        Me.Jumpers2Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Jumpers2Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Jumpers2Value.Location = New System.Drawing.Point(90, 145)
        Me.Jumpers2Value.Name = "Jumpers2Value"
        Me.Jumpers2Value.Size = New System.Drawing.Size(58, 18)
        Me.Jumpers2Value.TabIndex = 155
        Me.Jumpers2Value.Text = "65568"
        Me.Jumpers2Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(Me.Label25)
        Me.GroupBox6.Controls.Add(Me.Label26)
        Me.GroupBox6.Controls.Add(Me.Label27)
        Me.GroupBox6.Controls.Add(Me.Label28)
        Me.GroupBox6.Controls.Add(Me.Label29)
        Me.GroupBox6.Location = New System.Drawing.Point(387, 161)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(185, 120)
        Me.GroupBox6.TabIndex = 158
        Me.GroupBox6.TabStop = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(56, 55)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(72, 13)
        Me.Label20.TabIndex = 133
        Me.Label20.Text = "Reset Stage1"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.J2Bit4)
        Me.GroupBox7.Controls.Add(Me.J2Bit5)
        Me.GroupBox7.Controls.Add(Me.J2Bit6)
        Me.GroupBox7.Controls.Add(Me.J2Bit7)
        Me.GroupBox7.Location = New System.Drawing.Point(5, 66)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(70, 30)
        Me.GroupBox7.TabIndex = 129
        Me.GroupBox7.TabStop = False
        '
        'J2Bit4
        '
        Me.J2Bit4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J2Bit4.Location = New System.Drawing.Point(50, 10)
        Me.J2Bit4.Name = "J2Bit4"
        Me.J2Bit4.Size = New System.Drawing.Size(15, 15)
        Me.J2Bit4.TabIndex = 128
        Me.J2Bit4.Text = "0"
        Me.J2Bit4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'J2Bit5
        '
        Me.J2Bit5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J2Bit5.Location = New System.Drawing.Point(35, 10)
        Me.J2Bit5.Name = "J2Bit5"
        Me.J2Bit5.Size = New System.Drawing.Size(15, 15)
        Me.J2Bit5.TabIndex = 127
        Me.J2Bit5.Text = "0"
        Me.J2Bit5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'J2Bit6
        '
        Me.J2Bit6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J2Bit6.Location = New System.Drawing.Point(20, 10)
        Me.J2Bit6.Name = "J2Bit6"
        Me.J2Bit6.Size = New System.Drawing.Size(15, 15)
        Me.J2Bit6.TabIndex = 126
        Me.J2Bit6.Text = "0"
        Me.J2Bit6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'J2Bit7
        '
        Me.J2Bit7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J2Bit7.Location = New System.Drawing.Point(5, 10)
        Me.J2Bit7.Name = "J2Bit7"
        Me.J2Bit7.Size = New System.Drawing.Size(15, 15)
        Me.J2Bit7.TabIndex = 125
        Me.J2Bit7.Text = "0"
        Me.J2Bit7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(56, 99)
        Me.Label25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(13, 13)
        Me.Label25.TabIndex = 131
        Me.Label25.Text = "4"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(10, 99)
        Me.Label26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(13, 13)
        Me.Label26.TabIndex = 132
        Me.Label26.Text = "7"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(40, 40)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(72, 13)
        Me.Label27.TabIndex = 134
        Me.Label27.Text = "Reset Stage2"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(25, 25)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(96, 13)
        Me.Label28.TabIndex = 135
        Me.Label28.Text = "MODBUS Enabled"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(10, 10)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(168, 13)
        Me.Label29.TabIndex = 136
        Me.Label29.Text = "HYD AUX During Defrost Enabled"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label30)
        Me.GroupBox8.Controls.Add(Me.GroupBox9)
        Me.GroupBox8.Controls.Add(Me.Label35)
        Me.GroupBox8.Controls.Add(Me.Label36)
        Me.GroupBox8.Controls.Add(Me.Label37)
        Me.GroupBox8.Controls.Add(Me.Label38)
        Me.GroupBox8.Controls.Add(Me.Label39)
        Me.GroupBox8.Location = New System.Drawing.Point(5, 161)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(185, 120)
        Me.GroupBox8.TabIndex = 159
        Me.GroupBox8.TabStop = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(10, 10)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(44, 13)
        Me.Label30.TabIndex = 150
        Me.Label30.Text = "Unused"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.J2Bit12)
        Me.GroupBox9.Controls.Add(Me.J2Bit13)
        Me.GroupBox9.Controls.Add(Me.J2Bit14)
        Me.GroupBox9.Controls.Add(Me.J2Bit15)
        Me.GroupBox9.Location = New System.Drawing.Point(5, 66)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(70, 30)
        Me.GroupBox9.TabIndex = 144
        Me.GroupBox9.TabStop = False
        '
        'J2Bit12
        '
        Me.J2Bit12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J2Bit12.Location = New System.Drawing.Point(50, 10)
        Me.J2Bit12.Name = "J2Bit12"
        Me.J2Bit12.Size = New System.Drawing.Size(15, 15)
        Me.J2Bit12.TabIndex = 128
        Me.J2Bit12.Text = "0"
        Me.J2Bit12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'J2Bit13
        '
        Me.J2Bit13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J2Bit13.Location = New System.Drawing.Point(35, 10)
        Me.J2Bit13.Name = "J2Bit13"
        Me.J2Bit13.Size = New System.Drawing.Size(15, 15)
        Me.J2Bit13.TabIndex = 127
        Me.J2Bit13.Text = "0"
        Me.J2Bit13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'J2Bit14
        '
        Me.J2Bit14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J2Bit14.Location = New System.Drawing.Point(20, 10)
        Me.J2Bit14.Name = "J2Bit14"
        Me.J2Bit14.Size = New System.Drawing.Size(15, 15)
        Me.J2Bit14.TabIndex = 126
        Me.J2Bit14.Text = "0"
        Me.J2Bit14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'J2Bit15
        '
        Me.J2Bit15.Enabled = False
        Me.J2Bit15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J2Bit15.Location = New System.Drawing.Point(5, 10)
        Me.J2Bit15.Name = "J2Bit15"
        Me.J2Bit15.Size = New System.Drawing.Size(15, 15)
        Me.J2Bit15.TabIndex = 125
        Me.J2Bit15.Text = "0"
        Me.J2Bit15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(53, 99)
        Me.Label35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(19, 13)
        Me.Label35.TabIndex = 145
        Me.Label35.Text = "12"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(7, 99)
        Me.Label36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(19, 13)
        Me.Label36.TabIndex = 146
        Me.Label36.Text = "15"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(56, 55)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(94, 13)
        Me.Label37.TabIndex = 147
        Me.Label37.Text = "Hot Tank Enabled"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(25, 25)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(35, 13)
        Me.Label38.TabIndex = 149
        Me.Label38.Text = "Spare"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(40, 40)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(98, 13)
        Me.Label39.TabIndex = 148
        Me.Label39.Text = "Cold Tank Enabled"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label40)
        Me.GroupBox10.Controls.Add(Me.Label41)
        Me.GroupBox10.Controls.Add(Me.GroupBox11)
        Me.GroupBox10.Controls.Add(Me.Label46)
        Me.GroupBox10.Controls.Add(Me.Label47)
        Me.GroupBox10.Controls.Add(Me.J2B0)
        Me.GroupBox10.Controls.Add(Me.J2B3)
        Me.GroupBox10.Location = New System.Drawing.Point(578, 161)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(185, 120)
        Me.GroupBox10.TabIndex = 157
        Me.GroupBox10.TabStop = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(25, 25)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(82, 13)
        Me.Label40.TabIndex = 125
        Me.Label40.Text = "DHW2 Enabled"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(55, 55)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(35, 13)
        Me.Label41.TabIndex = 120
        Me.Label41.Text = "Spare"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.J2Bit0)
        Me.GroupBox11.Controls.Add(Me.J2Bit1)
        Me.GroupBox11.Controls.Add(Me.J2Bit2)
        Me.GroupBox11.Controls.Add(Me.J2Bit3)
        Me.GroupBox11.Location = New System.Drawing.Point(5, 66)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(70, 30)
        Me.GroupBox11.TabIndex = 123
        Me.GroupBox11.TabStop = False
        '
        'J2Bit0
        '
        Me.J2Bit0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J2Bit0.Location = New System.Drawing.Point(50, 10)
        Me.J2Bit0.Name = "J2Bit0"
        Me.J2Bit0.Size = New System.Drawing.Size(15, 15)
        Me.J2Bit0.TabIndex = 128
        Me.J2Bit0.Text = "0"
        Me.J2Bit0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'J2Bit1
        '
        Me.J2Bit1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J2Bit1.Location = New System.Drawing.Point(35, 10)
        Me.J2Bit1.Name = "J2Bit1"
        Me.J2Bit1.Size = New System.Drawing.Size(15, 15)
        Me.J2Bit1.TabIndex = 127
        Me.J2Bit1.Text = "0"
        Me.J2Bit1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'J2Bit2
        '
        Me.J2Bit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J2Bit2.Location = New System.Drawing.Point(20, 10)
        Me.J2Bit2.Name = "J2Bit2"
        Me.J2Bit2.Size = New System.Drawing.Size(15, 15)
        Me.J2Bit2.TabIndex = 126
        Me.J2Bit2.Text = "0"
        Me.J2Bit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'J2Bit3
        '
        Me.J2Bit3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J2Bit3.Location = New System.Drawing.Point(5, 10)
        Me.J2Bit3.Name = "J2Bit3"
        Me.J2Bit3.Size = New System.Drawing.Size(15, 15)
        Me.J2Bit3.TabIndex = 125
        Me.J2Bit3.Text = "0"
        Me.J2Bit3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(40, 40)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(82, 13)
        Me.Label46.TabIndex = 124
        Me.Label46.Text = "DHW1 Enabled"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(10, 10)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(116, 13)
        Me.Label47.TabIndex = 126
        Me.Label47.Text = "S2 Auto A(TF) Enabled"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'J2B0
        '
        Me.J2B0.AutoSize = True
        Me.J2B0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J2B0.Location = New System.Drawing.Point(56, 98)
        Me.J2B0.Margin = New System.Windows.Forms.Padding(0)
        Me.J2B0.Name = "J2B0"
        Me.J2B0.Size = New System.Drawing.Size(13, 13)
        Me.J2B0.TabIndex = 127
        Me.J2B0.Text = "0"
        Me.J2B0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'J2B3
        '
        Me.J2B3.AutoSize = True
        Me.J2B3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J2B3.Location = New System.Drawing.Point(10, 98)
        Me.J2B3.Margin = New System.Windows.Forms.Padding(0)
        Me.J2B3.Name = "J2B3"
        Me.J2B3.Size = New System.Drawing.Size(13, 13)
        Me.J2B3.TabIndex = 130
        Me.J2B3.Text = "3"
        Me.J2B3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label50)
        Me.GroupBox12.Controls.Add(Me.GroupBox13)
        Me.GroupBox12.Controls.Add(Me.Label55)
        Me.GroupBox12.Controls.Add(Me.Label56)
        Me.GroupBox12.Controls.Add(Me.Label57)
        Me.GroupBox12.Controls.Add(Me.Label58)
        Me.GroupBox12.Controls.Add(Me.Label59)
        Me.GroupBox12.Location = New System.Drawing.Point(196, 161)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(185, 120)
        Me.GroupBox12.TabIndex = 156
        Me.GroupBox12.TabStop = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(56, 55)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(83, 13)
        Me.Label50.TabIndex = 140
        Me.Label50.Text = "Stage1 Enabled"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.J2Bit8)
        Me.GroupBox13.Controls.Add(Me.J2Bit9)
        Me.GroupBox13.Controls.Add(Me.J2Bit10)
        Me.GroupBox13.Controls.Add(Me.J2Bit11)
        Me.GroupBox13.Location = New System.Drawing.Point(5, 66)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(70, 30)
        Me.GroupBox13.TabIndex = 137
        Me.GroupBox13.TabStop = False
        '
        'J2Bit8
        '
        Me.J2Bit8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J2Bit8.Location = New System.Drawing.Point(50, 10)
        Me.J2Bit8.Name = "J2Bit8"
        Me.J2Bit8.Size = New System.Drawing.Size(15, 15)
        Me.J2Bit8.TabIndex = 128
        Me.J2Bit8.Text = "0"
        Me.J2Bit8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'J2Bit9
        '
        Me.J2Bit9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J2Bit9.Location = New System.Drawing.Point(35, 10)
        Me.J2Bit9.Name = "J2Bit9"
        Me.J2Bit9.Size = New System.Drawing.Size(15, 15)
        Me.J2Bit9.TabIndex = 127
        Me.J2Bit9.Text = "0"
        Me.J2Bit9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'J2Bit10
        '
        Me.J2Bit10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J2Bit10.Location = New System.Drawing.Point(20, 10)
        Me.J2Bit10.Name = "J2Bit10"
        Me.J2Bit10.Size = New System.Drawing.Size(15, 15)
        Me.J2Bit10.TabIndex = 126
        Me.J2Bit10.Text = "0"
        Me.J2Bit10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'J2Bit11
        '
        Me.J2Bit11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J2Bit11.Location = New System.Drawing.Point(5, 10)
        Me.J2Bit11.Name = "J2Bit11"
        Me.J2Bit11.Size = New System.Drawing.Size(15, 15)
        Me.J2Bit11.TabIndex = 125
        Me.J2Bit11.Text = "0"
        Me.J2Bit11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(56, 99)
        Me.Label55.Margin = New System.Windows.Forms.Padding(0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(13, 13)
        Me.Label55.TabIndex = 138
        Me.Label55.Text = "8"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(7, 99)
        Me.Label56.Margin = New System.Windows.Forms.Padding(0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(19, 13)
        Me.Label56.TabIndex = 139
        Me.Label56.Text = "11"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(40, 40)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(83, 13)
        Me.Label57.TabIndex = 141
        Me.Label57.Text = "Stage2 Enabled"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(21, 25)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(163, 13)
        Me.Label58.TabIndex = 142
        Me.Label58.Text = "System Enabled (ICR/HYD AUX)"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(8, 10)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(101, 13)
        Me.Label59.TabIndex = 143
        Me.Label59.Text = "S1 Top Up Enabled"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmJumpers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(769, 286)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Jumpers2Value)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.JumpersValue)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmJumpers"
        Me.Text = "Jumper Configurations"
        Me.J1Bits0to3.ResumeLayout(False)
        Me.J1Bits4to7.ResumeLayout(False)
        Me.J1Bits8to11.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents J1Bits0to3 As System.Windows.Forms.GroupBox
    Friend WithEvents J1Bit0 As System.Windows.Forms.Label
    Friend WithEvents J1Bit1 As System.Windows.Forms.Label
    Friend WithEvents J1Bit2 As System.Windows.Forms.Label
    Friend WithEvents J1Bit3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents J1B0 As System.Windows.Forms.Label
    Friend WithEvents J1Bits4to7 As System.Windows.Forms.GroupBox
    Friend WithEvents J1Bit4 As System.Windows.Forms.Label
    Friend WithEvents J1Bit5 As System.Windows.Forms.Label
    Friend WithEvents J1Bit6 As System.Windows.Forms.Label
    Friend WithEvents J1Bit7 As System.Windows.Forms.Label
    Friend WithEvents J1B3 As System.Windows.Forms.Label
    Friend WithEvents J1B7 As System.Windows.Forms.Label
    Friend WithEvents J1B4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents J1B11 As System.Windows.Forms.Label
    Friend WithEvents J1B8 As System.Windows.Forms.Label
    Friend WithEvents J1Bits8to11 As System.Windows.Forms.GroupBox
    Friend WithEvents J1Bit8 As System.Windows.Forms.Label
    Friend WithEvents J1Bit9 As System.Windows.Forms.Label
    Friend WithEvents J1Bit10 As System.Windows.Forms.Label
    Friend WithEvents J1Bit11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents J1B15 As System.Windows.Forms.Label
    Friend WithEvents J1B12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents J1Bit12 As System.Windows.Forms.Label
    Friend WithEvents J1Bit13 As System.Windows.Forms.Label
    Friend WithEvents J1Bit14 As System.Windows.Forms.Label
    Friend WithEvents J1Bit15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents JumpersValue As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Jumpers2Value As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents J2Bit4 As System.Windows.Forms.Label
    Friend WithEvents J2Bit5 As System.Windows.Forms.Label
    Friend WithEvents J2Bit6 As System.Windows.Forms.Label
    Friend WithEvents J2Bit7 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents J2Bit12 As System.Windows.Forms.Label
    Friend WithEvents J2Bit13 As System.Windows.Forms.Label
    Friend WithEvents J2Bit14 As System.Windows.Forms.Label
    Friend WithEvents J2Bit15 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents J2Bit0 As System.Windows.Forms.Label
    Friend WithEvents J2Bit1 As System.Windows.Forms.Label
    Friend WithEvents J2Bit2 As System.Windows.Forms.Label
    Friend WithEvents J2Bit3 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents J2B0 As System.Windows.Forms.Label
    Friend WithEvents J2B3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents J2Bit8 As System.Windows.Forms.Label
    Friend WithEvents J2Bit9 As System.Windows.Forms.Label
    Friend WithEvents J2Bit10 As System.Windows.Forms.Label
    Friend WithEvents J2Bit11 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
End Class
