<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmModbusGeneric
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
        Me.SingleSigned = New System.Windows.Forms.ListBox()
        Me.InputHoldSelect = New System.Windows.Forms.ComboBox()
        Me.CommandBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UpdateValuesTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.RegisterOffset = New System.Windows.Forms.ComboBox()
        Me.SingleUnsigned = New System.Windows.Forms.ListBox()
        Me.CommsType = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.WriteButton = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.WriteValue = New System.Windows.Forms.TextBox()
        Me.WriteRegister = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ReadRegisterQuantity = New System.Windows.Forms.TextBox()
        Me.BaseReadRegister = New System.Windows.Forms.TextBox()
        Me.ReadButton = New System.Windows.Forms.Button()
        Me.DoubleData = New System.Windows.Forms.ListBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Parity = New System.Windows.Forms.ComboBox()
        Me.Baudrate = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Address = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'SingleSigned
        '
        Me.SingleSigned.FormattingEnabled = True
        Me.SingleSigned.Location = New System.Drawing.Point(65, 288)
        Me.SingleSigned.Name = "SingleSigned"
        Me.SingleSigned.Size = New System.Drawing.Size(58, 316)
        Me.SingleSigned.TabIndex = 447
        '
        'InputHoldSelect
        '
        Me.InputHoldSelect.BackColor = System.Drawing.Color.White
        Me.InputHoldSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputHoldSelect.FormattingEnabled = True
        Me.InputHoldSelect.Items.AddRange(New Object() {"Input", "Holding"})
        Me.InputHoldSelect.Location = New System.Drawing.Point(4, 204)
        Me.InputHoldSelect.Name = "InputHoldSelect"
        Me.InputHoldSelect.Size = New System.Drawing.Size(100, 23)
        Me.InputHoldSelect.TabIndex = 445
        '
        'CommandBox
        '
        Me.CommandBox.ForeColor = System.Drawing.Color.Blue
        Me.CommandBox.Location = New System.Drawing.Point(112, 234)
        Me.CommandBox.Name = "CommandBox"
        Me.CommandBox.Size = New System.Drawing.Size(151, 20)
        Me.CommandBox.TabIndex = 444
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(141, 270)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 15)
        Me.Label1.TabIndex = 443
        Me.Label1.Text = "Double Register Data"
        '
        'UpdateValuesTimer
        '
        Me.UpdateValuesTimer.Interval = 1000
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Location = New System.Drawing.Point(4, 236)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 15)
        Me.Label11.TabIndex = 446
        Me.Label11.Text = "Command Sent:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 52)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(87, 15)
        Me.Label10.TabIndex = 442
        Me.Label10.Text = "Register Offset"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RegisterOffset
        '
        Me.RegisterOffset.BackColor = System.Drawing.Color.White
        Me.RegisterOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegisterOffset.FormattingEnabled = True
        Me.RegisterOffset.Items.AddRange(New Object() {"NO", "YES"})
        Me.RegisterOffset.Location = New System.Drawing.Point(4, 71)
        Me.RegisterOffset.Name = "RegisterOffset"
        Me.RegisterOffset.Size = New System.Drawing.Size(100, 23)
        Me.RegisterOffset.TabIndex = 441
        '
        'SingleUnsigned
        '
        Me.SingleUnsigned.FormattingEnabled = True
        Me.SingleUnsigned.Location = New System.Drawing.Point(4, 288)
        Me.SingleUnsigned.Name = "SingleUnsigned"
        Me.SingleUnsigned.Size = New System.Drawing.Size(58, 316)
        Me.SingleUnsigned.TabIndex = 440
        '
        'CommsType
        '
        Me.CommsType.BackColor = System.Drawing.Color.White
        Me.CommsType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommsType.FormattingEnabled = True
        Me.CommsType.Items.AddRange(New Object() {"SERIAL (Debug)", "MODBUS RTU", ""})
        Me.CommsType.Location = New System.Drawing.Point(112, 71)
        Me.CommsType.Name = "CommsType"
        Me.CommsType.Size = New System.Drawing.Size(150, 23)
        Me.CommsType.TabIndex = 439
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(3, 256)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 30)
        Me.Label9.TabIndex = 438
        Me.Label9.Text = "Single Register Data" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unsigned      Signed"
        '
        'WriteButton
        '
        Me.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.WriteButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WriteButton.Location = New System.Drawing.Point(4, 117)
        Me.WriteButton.Name = "WriteButton"
        Me.WriteButton.Size = New System.Drawing.Size(100, 45)
        Me.WriteButton.TabIndex = 437
        Me.WriteButton.Text = "Write Single Register"
        Me.WriteButton.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(188, 145)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 15)
        Me.Label7.TabIndex = 436
        Me.Label7.Text = "Value"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(187, 119)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 15)
        Me.Label8.TabIndex = 435
        Me.Label8.Text = "Register"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'WriteValue
        '
        Me.WriteValue.Location = New System.Drawing.Point(112, 143)
        Me.WriteValue.Name = "WriteValue"
        Me.WriteValue.Size = New System.Drawing.Size(70, 20)
        Me.WriteValue.TabIndex = 434
        Me.WriteValue.Text = "0"
        '
        'WriteRegister
        '
        Me.WriteRegister.Location = New System.Drawing.Point(112, 117)
        Me.WriteRegister.Name = "WriteRegister"
        Me.WriteRegister.Size = New System.Drawing.Size(70, 20)
        Me.WriteRegister.TabIndex = 433
        Me.WriteRegister.Text = "1343"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(186, 207)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 15)
        Me.Label6.TabIndex = 432
        Me.Label6.Text = "# of Registers"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(186, 179)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 15)
        Me.Label4.TabIndex = 431
        Me.Label4.Text = "Base Register"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ReadRegisterQuantity
        '
        Me.ReadRegisterQuantity.Location = New System.Drawing.Point(112, 205)
        Me.ReadRegisterQuantity.Name = "ReadRegisterQuantity"
        Me.ReadRegisterQuantity.Size = New System.Drawing.Size(70, 20)
        Me.ReadRegisterQuantity.TabIndex = 430
        Me.ReadRegisterQuantity.Text = "1"
        '
        'BaseReadRegister
        '
        Me.BaseReadRegister.Location = New System.Drawing.Point(112, 177)
        Me.BaseReadRegister.Name = "BaseReadRegister"
        Me.BaseReadRegister.Size = New System.Drawing.Size(70, 20)
        Me.BaseReadRegister.TabIndex = 429
        Me.BaseReadRegister.Text = "1209"
        '
        'ReadButton
        '
        Me.ReadButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ReadButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadButton.Location = New System.Drawing.Point(4, 176)
        Me.ReadButton.Name = "ReadButton"
        Me.ReadButton.Size = New System.Drawing.Size(100, 23)
        Me.ReadButton.TabIndex = 428
        Me.ReadButton.Text = "Read Registers"
        Me.ReadButton.UseVisualStyleBackColor = True
        '
        'DoubleData
        '
        Me.DoubleData.FormattingEnabled = True
        Me.DoubleData.Location = New System.Drawing.Point(144, 288)
        Me.DoubleData.Name = "DoubleData"
        Me.DoubleData.Size = New System.Drawing.Size(119, 316)
        Me.DoubleData.TabIndex = 427
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(119, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(129, 15)
        Me.Label5.TabIndex = 426
        Me.Label5.Text = "Communications Type"
        '
        'Parity
        '
        Me.Parity.BackColor = System.Drawing.Color.White
        Me.Parity.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Parity.FormattingEnabled = True
        Me.Parity.Items.AddRange(New Object() {"NONE", "ODD", "EVEN"})
        Me.Parity.Location = New System.Drawing.Point(193, 24)
        Me.Parity.Name = "Parity"
        Me.Parity.Size = New System.Drawing.Size(70, 23)
        Me.Parity.TabIndex = 425
        '
        'Baudrate
        '
        Me.Baudrate.BackColor = System.Drawing.Color.White
        Me.Baudrate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Baudrate.FormattingEnabled = True
        Me.Baudrate.Items.AddRange(New Object() {"9600", "19200", "38400", "57600", "115200"})
        Me.Baudrate.Location = New System.Drawing.Point(99, 25)
        Me.Baudrate.Name = "Baudrate"
        Me.Baudrate.Size = New System.Drawing.Size(70, 23)
        Me.Baudrate.TabIndex = 424
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(206, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 15)
        Me.Label3.TabIndex = 423
        Me.Label3.Text = "Parity"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(102, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 15)
        Me.Label2.TabIndex = 422
        Me.Label2.Text = "Baud Rate"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Address
        '
        Me.Address.AcceptsReturn = True
        Me.Address.BackColor = System.Drawing.Color.White
        Me.Address.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address.Location = New System.Drawing.Point(4, 25)
        Me.Address.Name = "Address"
        Me.Address.Size = New System.Drawing.Size(70, 21)
        Me.Address.TabIndex = 421
        Me.Address.Text = "0"
        Me.Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(14, 6)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(51, 15)
        Me.Label12.TabIndex = 420
        Me.Label12.Text = "Address"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmModbusGeneric
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(274, 609)
        Me.Controls.Add(Me.SingleSigned)
        Me.Controls.Add(Me.InputHoldSelect)
        Me.Controls.Add(Me.CommandBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.RegisterOffset)
        Me.Controls.Add(Me.SingleUnsigned)
        Me.Controls.Add(Me.CommsType)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.WriteButton)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.WriteValue)
        Me.Controls.Add(Me.WriteRegister)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ReadRegisterQuantity)
        Me.Controls.Add(Me.BaseReadRegister)
        Me.Controls.Add(Me.ReadButton)
        Me.Controls.Add(Me.DoubleData)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Parity)
        Me.Controls.Add(Me.Baudrate)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Address)
        Me.Controls.Add(Me.Label12)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmModbusGeneric"
        Me.Text = "MODBUS Communications"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SingleSigned As System.Windows.Forms.ListBox
    Friend WithEvents InputHoldSelect As System.Windows.Forms.ComboBox
    Friend WithEvents CommandBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UpdateValuesTimer As System.Windows.Forms.Timer
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents RegisterOffset As System.Windows.Forms.ComboBox
    Friend WithEvents SingleUnsigned As System.Windows.Forms.ListBox
    Friend WithEvents CommsType As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents WriteButton As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents WriteValue As System.Windows.Forms.TextBox
    Friend WithEvents WriteRegister As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ReadRegisterQuantity As System.Windows.Forms.TextBox
    Friend WithEvents BaseReadRegister As System.Windows.Forms.TextBox
    Friend WithEvents ReadButton As System.Windows.Forms.Button
    Friend WithEvents DoubleData As System.Windows.Forms.ListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Parity As System.Windows.Forms.ComboBox
    Friend WithEvents Baudrate As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Address As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
