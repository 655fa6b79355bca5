<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReadOut
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SoundROMSize = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Cancel_readout = New System.Windows.Forms.Button()
        Me.CompareExe = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.OriginalPath = New System.Windows.Forms.TextBox()
        Me.DemoNumber = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.StartAddress = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.StorePath = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ReadExe = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Size_check = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Data_check = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'SoundROMSize
        '
        Me.SoundROMSize.Font = New System.Drawing.Font("Meiryo UI", 10.0!)
        Me.SoundROMSize.Location = New System.Drawing.Point(210, 145)
        Me.SoundROMSize.Margin = New System.Windows.Forms.Padding(0)
        Me.SoundROMSize.Name = "SoundROMSize"
        Me.SoundROMSize.Size = New System.Drawing.Size(174, 29)
        Me.SoundROMSize.TabIndex = 375
        Me.SoundROMSize.Text = "       "
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic)
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(60, 145)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(141, 22)
        Me.Label17.TabIndex = 374
        Me.Label17.Text = "SoundROM Size"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Meiryo UI", 13.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(23, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(469, 30)
        Me.Label1.TabIndex = 431
        Me.Label1.Text = "Read out SoundROM on SPI-Flash"
        '
        'Cancel_readout
        '
        Me.Cancel_readout.Font = New System.Drawing.Font("Meiryo UI", 10.0!)
        Me.Cancel_readout.Location = New System.Drawing.Point(504, 620)
        Me.Cancel_readout.Name = "Cancel_readout"
        Me.Cancel_readout.Size = New System.Drawing.Size(139, 29)
        Me.Cancel_readout.TabIndex = 433
        Me.Cancel_readout.Text = "Close"
        Me.Cancel_readout.UseVisualStyleBackColor = True
        '
        'CompareExe
        '
        Me.CompareExe.BackColor = System.Drawing.Color.LightCyan
        Me.CompareExe.Font = New System.Drawing.Font("Meiryo UI", 10.0!)
        Me.CompareExe.Location = New System.Drawing.Point(431, 415)
        Me.CompareExe.Name = "CompareExe"
        Me.CompareExe.Size = New System.Drawing.Size(174, 29)
        Me.CompareExe.TabIndex = 432
        Me.CompareExe.Text = "Compare"
        Me.CompareExe.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.SystemColors.Control
        Me.Button11.Enabled = False
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ControlLight
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlLight
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Location = New System.Drawing.Point(40, 42)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(603, 234)
        Me.Button11.TabIndex = 434
        Me.Button11.UseVisualStyleBackColor = False
        '
        'OriginalPath
        '
        Me.OriginalPath.Font = New System.Drawing.Font("Meiryo UI", 10.0!)
        Me.OriginalPath.Location = New System.Drawing.Point(210, 365)
        Me.OriginalPath.Margin = New System.Windows.Forms.Padding(0)
        Me.OriginalPath.Name = "OriginalPath"
        Me.OriginalPath.ReadOnly = True
        Me.OriginalPath.Size = New System.Drawing.Size(395, 29)
        Me.OriginalPath.TabIndex = 435
        Me.OriginalPath.Text = "       "
        '
        'DemoNumber
        '
        Me.DemoNumber.Font = New System.Drawing.Font("Meiryo UI", 10.0!)
        Me.DemoNumber.Location = New System.Drawing.Point(210, 65)
        Me.DemoNumber.Margin = New System.Windows.Forms.Padding(0)
        Me.DemoNumber.Name = "DemoNumber"
        Me.DemoNumber.ReadOnly = True
        Me.DemoNumber.Size = New System.Drawing.Size(174, 29)
        Me.DemoNumber.TabIndex = 436
        Me.DemoNumber.Text = "       "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(60, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(131, 22)
        Me.Label2.TabIndex = 437
        Me.Label2.Text = "Demo Number"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(60, 105)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(121, 22)
        Me.Label3.TabIndex = 439
        Me.Label3.Text = "Start Address"
        '
        'StartAddress
        '
        Me.StartAddress.Font = New System.Drawing.Font("Meiryo UI", 10.0!)
        Me.StartAddress.Location = New System.Drawing.Point(210, 105)
        Me.StartAddress.Margin = New System.Windows.Forms.Padding(0)
        Me.StartAddress.Name = "StartAddress"
        Me.StartAddress.Size = New System.Drawing.Size(174, 29)
        Me.StartAddress.TabIndex = 438
        Me.StartAddress.Text = "       "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(60, 185)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 22)
        Me.Label5.TabIndex = 441
        Me.Label5.Text = "Stores to "
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Meiryo UI", 13.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(23, 326)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(140, 30)
        Me.Label4.TabIndex = 442
        Me.Label4.Text = "Compare"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Enabled = False
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ControlLight
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlLight
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(40, 345)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(603, 250)
        Me.Button1.TabIndex = 443
        Me.Button1.UseVisualStyleBackColor = False
        '
        'StorePath
        '
        Me.StorePath.Font = New System.Drawing.Font("Meiryo UI", 10.0!)
        Me.StorePath.Location = New System.Drawing.Point(210, 185)
        Me.StorePath.Margin = New System.Windows.Forms.Padding(0)
        Me.StorePath.Name = "StorePath"
        Me.StorePath.ReadOnly = True
        Me.StorePath.Size = New System.Drawing.Size(395, 29)
        Me.StorePath.TabIndex = 444
        Me.StorePath.Text = "       "
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(60, 365)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(125, 22)
        Me.Label6.TabIndex = 445
        Me.Label6.Text = "Compare with"
        '
        'ReadExe
        '
        Me.ReadExe.BackColor = System.Drawing.Color.LightCyan
        Me.ReadExe.Font = New System.Drawing.Font("Meiryo UI", 10.0!)
        Me.ReadExe.Location = New System.Drawing.Point(431, 235)
        Me.ReadExe.Name = "ReadExe"
        Me.ReadExe.Size = New System.Drawing.Size(174, 29)
        Me.ReadExe.TabIndex = 446
        Me.ReadExe.Text = "Read"
        Me.ReadExe.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(69, 458)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 22)
        Me.Label7.TabIndex = 448
        Me.Label7.Text = "Result"
        '
        'Size_check
        '
        Me.Size_check.Font = New System.Drawing.Font("Meiryo UI", 10.0!)
        Me.Size_check.Location = New System.Drawing.Point(210, 491)
        Me.Size_check.Margin = New System.Windows.Forms.Padding(0)
        Me.Size_check.Name = "Size_check"
        Me.Size_check.ReadOnly = True
        Me.Size_check.Size = New System.Drawing.Size(395, 29)
        Me.Size_check.TabIndex = 447
        Me.Size_check.Text = "       "
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(141, 494)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(44, 22)
        Me.Label8.TabIndex = 449
        Me.Label8.Text = "Size"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(141, 539)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 22)
        Me.Label9.TabIndex = 451
        Me.Label9.Text = "Data"
        '
        'Data_check
        '
        Me.Data_check.Font = New System.Drawing.Font("Meiryo UI", 10.0!)
        Me.Data_check.Location = New System.Drawing.Point(210, 536)
        Me.Data_check.Margin = New System.Windows.Forms.Padding(0)
        Me.Data_check.Name = "Data_check"
        Me.Data_check.ReadOnly = True
        Me.Data_check.Size = New System.Drawing.Size(395, 29)
        Me.Data_check.TabIndex = 450
        Me.Data_check.Text = "       "
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Enabled = False
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ControlLight
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlLight
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(83, 472)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(545, 111)
        Me.Button2.TabIndex = 452
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ReadOut
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(697, 658)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Data_check)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Size_check)
        Me.Controls.Add(Me.ReadExe)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.StorePath)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.StartAddress)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DemoNumber)
        Me.Controls.Add(Me.OriginalPath)
        Me.Controls.Add(Me.Cancel_readout)
        Me.Controls.Add(Me.CompareExe)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SoundROMSize)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Name = "ReadOut"
        Me.Text = "ReadOut"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SoundROMSize As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Cancel_readout As Button
    Friend WithEvents CompareExe As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents OriginalPath As TextBox
    Friend WithEvents DemoNumber As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents StartAddress As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents StorePath As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents ReadExe As Button
    Friend WithEvents Label7 As Label
    Friend WithEvents Size_check As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Data_check As TextBox
    Friend WithEvents Button2 As Button
End Class
