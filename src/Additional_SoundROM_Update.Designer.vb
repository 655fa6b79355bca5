<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Additional_SoundROM_Update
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Additional_SoundROM_Update))
        Me.Button_SearchNewPath = New System.Windows.Forms.Button()
        Me.Text_ExistTimeStamp = New System.Windows.Forms.TextBox()
        Me.Text_ExistPath = New System.Windows.Forms.TextBox()
        Me.Button_SaveUpdate = New System.Windows.Forms.Button()
        Me.Button_GoUpdate = New System.Windows.Forms.Button()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Text_ExistPhrase = New System.Windows.Forms.TextBox()
        Me.Text_ExistSize = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Text_ExistSentence = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Text_NewSentence = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Text_NewPhrase = New System.Windows.Forms.TextBox()
        Me.Text_NewSize = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Text_NewTimeStamp = New System.Windows.Forms.TextBox()
        Me.Text_NewPath = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button_ExchangeNumber = New System.Windows.Forms.Button()
        Me.Button_Undo = New System.Windows.Forms.Button()
        Me.TextBox_UpdateLog = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.SoundROM_Demo = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Cancel_update = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.EventLog1 = New System.Diagnostics.EventLog()
        Me.Combobox_Sector = New System.Windows.Forms.ComboBox()
        Me.Text_UpdatePlaylist_CH1 = New System.Windows.Forms.TextBox()
        Me.Text_UpdatePlaylist_CH0 = New System.Windows.Forms.TextBox()
        Me.Button_UpdatePlaylist = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Signal_Green = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button_compare_ROM = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Signal_Red = New System.Windows.Forms.Label()
        CType(Me.EventLog1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button_SearchNewPath
        '
        Me.Button_SearchNewPath.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button_SearchNewPath.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SearchNewPath.Image = CType(resources.GetObject("Button_SearchNewPath.Image"), System.Drawing.Image)
        Me.Button_SearchNewPath.Location = New System.Drawing.Point(904, 86)
        Me.Button_SearchNewPath.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button_SearchNewPath.Name = "Button_SearchNewPath"
        Me.Button_SearchNewPath.Size = New System.Drawing.Size(48, 48)
        Me.Button_SearchNewPath.TabIndex = 345
        Me.Button_SearchNewPath.UseVisualStyleBackColor = False
        '
        'Text_ExistTimeStamp
        '
        Me.Text_ExistTimeStamp.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_ExistTimeStamp.Location = New System.Drawing.Point(242, 112)
        Me.Text_ExistTimeStamp.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Text_ExistTimeStamp.Name = "Text_ExistTimeStamp"
        Me.Text_ExistTimeStamp.Size = New System.Drawing.Size(200, 24)
        Me.Text_ExistTimeStamp.TabIndex = 344
        Me.Text_ExistTimeStamp.Text = "       "
        '
        'Text_ExistPath
        '
        Me.Text_ExistPath.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_ExistPath.Location = New System.Drawing.Point(107, 86)
        Me.Text_ExistPath.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Text_ExistPath.Name = "Text_ExistPath"
        Me.Text_ExistPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text_ExistPath.Size = New System.Drawing.Size(335, 24)
        Me.Text_ExistPath.TabIndex = 343
        Me.Text_ExistPath.Text = "       "
        '
        'Button_SaveUpdate
        '
        Me.Button_SaveUpdate.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button_SaveUpdate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_SaveUpdate.Image = CType(resources.GetObject("Button_SaveUpdate.Image"), System.Drawing.Image)
        Me.Button_SaveUpdate.Location = New System.Drawing.Point(548, 729)
        Me.Button_SaveUpdate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button_SaveUpdate.Name = "Button_SaveUpdate"
        Me.Button_SaveUpdate.Size = New System.Drawing.Size(48, 48)
        Me.Button_SaveUpdate.TabIndex = 339
        Me.Button_SaveUpdate.UseVisualStyleBackColor = False
        '
        'Button_GoUpdate
        '
        Me.Button_GoUpdate.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button_GoUpdate.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_GoUpdate.Image = CType(resources.GetObject("Button_GoUpdate.Image"), System.Drawing.Image)
        Me.Button_GoUpdate.Location = New System.Drawing.Point(868, 589)
        Me.Button_GoUpdate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button_GoUpdate.Name = "Button_GoUpdate"
        Me.Button_GoUpdate.Size = New System.Drawing.Size(84, 84)
        Me.Button_GoUpdate.TabIndex = 340
        Me.Button_GoUpdate.UseVisualStyleBackColor = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label38.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label38.Location = New System.Drawing.Point(54, 112)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(110, 22)
        Me.Label38.TabIndex = 342
        Me.Label38.Text = "Time Stamp"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label39.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label39.Location = New System.Drawing.Point(54, 86)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(47, 22)
        Me.Label39.TabIndex = 341
        Me.Label39.Text = "Path"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label2.Font = New System.Drawing.Font("Meiryo UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(26, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(219, 25)
        Me.Label2.TabIndex = 346
        Me.Label2.Text = "Existing SoundROM"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button1.Enabled = False
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightGray
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(45, 74)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(414, 153)
        Me.Button1.TabIndex = 347
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Text_ExistPhrase
        '
        Me.Text_ExistPhrase.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_ExistPhrase.Location = New System.Drawing.Point(242, 164)
        Me.Text_ExistPhrase.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Text_ExistPhrase.Name = "Text_ExistPhrase"
        Me.Text_ExistPhrase.Size = New System.Drawing.Size(200, 24)
        Me.Text_ExistPhrase.TabIndex = 351
        Me.Text_ExistPhrase.Text = "       "
        '
        'Text_ExistSize
        '
        Me.Text_ExistSize.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_ExistSize.Location = New System.Drawing.Point(242, 138)
        Me.Text_ExistSize.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Text_ExistSize.Name = "Text_ExistSize"
        Me.Text_ExistSize.Size = New System.Drawing.Size(200, 24)
        Me.Text_ExistSize.TabIndex = 350
        Me.Text_ExistSize.Text = "       "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label1.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(54, 166)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 22)
        Me.Label1.TabIndex = 349
        Me.Label1.Text = "Number of Phrase"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label3.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(54, 138)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 22)
        Me.Label3.TabIndex = 348
        Me.Label3.Text = "Size"
        '
        'Text_ExistSentence
        '
        Me.Text_ExistSentence.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_ExistSentence.Location = New System.Drawing.Point(242, 192)
        Me.Text_ExistSentence.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Text_ExistSentence.Name = "Text_ExistSentence"
        Me.Text_ExistSentence.Size = New System.Drawing.Size(200, 24)
        Me.Text_ExistSentence.TabIndex = 353
        Me.Text_ExistSentence.Text = "       "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label4.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(54, 194)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(182, 22)
        Me.Label4.TabIndex = 352
        Me.Label4.Text = "Number of Sentence"
        '
        'Text_NewSentence
        '
        Me.Text_NewSentence.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_NewSentence.Location = New System.Drawing.Point(689, 192)
        Me.Text_NewSentence.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Text_NewSentence.Name = "Text_NewSentence"
        Me.Text_NewSentence.Size = New System.Drawing.Size(200, 24)
        Me.Text_NewSentence.TabIndex = 365
        Me.Text_NewSentence.Text = "       "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label5.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(501, 194)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(182, 22)
        Me.Label5.TabIndex = 364
        Me.Label5.Text = "Number of Sentence"
        '
        'Text_NewPhrase
        '
        Me.Text_NewPhrase.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_NewPhrase.Location = New System.Drawing.Point(689, 164)
        Me.Text_NewPhrase.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Text_NewPhrase.Name = "Text_NewPhrase"
        Me.Text_NewPhrase.Size = New System.Drawing.Size(200, 24)
        Me.Text_NewPhrase.TabIndex = 363
        Me.Text_NewPhrase.Text = "       "
        '
        'Text_NewSize
        '
        Me.Text_NewSize.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_NewSize.Location = New System.Drawing.Point(689, 138)
        Me.Text_NewSize.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Text_NewSize.Name = "Text_NewSize"
        Me.Text_NewSize.Size = New System.Drawing.Size(200, 24)
        Me.Text_NewSize.TabIndex = 362
        Me.Text_NewSize.Text = "       "
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label6.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(501, 166)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(160, 22)
        Me.Label6.TabIndex = 361
        Me.Label6.Text = "Number of Phrase"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label7.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(501, 138)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 22)
        Me.Label7.TabIndex = 360
        Me.Label7.Text = "Size"
        '
        'Text_NewTimeStamp
        '
        Me.Text_NewTimeStamp.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_NewTimeStamp.Location = New System.Drawing.Point(689, 112)
        Me.Text_NewTimeStamp.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Text_NewTimeStamp.Name = "Text_NewTimeStamp"
        Me.Text_NewTimeStamp.Size = New System.Drawing.Size(200, 24)
        Me.Text_NewTimeStamp.TabIndex = 357
        Me.Text_NewTimeStamp.Text = "       "
        '
        'Text_NewPath
        '
        Me.Text_NewPath.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_NewPath.Location = New System.Drawing.Point(554, 86)
        Me.Text_NewPath.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Text_NewPath.Name = "Text_NewPath"
        Me.Text_NewPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text_NewPath.Size = New System.Drawing.Size(335, 24)
        Me.Text_NewPath.TabIndex = 356
        Me.Text_NewPath.Text = "      "
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label8.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(501, 112)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 22)
        Me.Label8.TabIndex = 355
        Me.Label8.Text = "Time Stamp"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label9.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(501, 86)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(47, 22)
        Me.Label9.TabIndex = 354
        Me.Label9.Text = "Path"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label10.Font = New System.Drawing.Font("Meiryo UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(473, 51)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(181, 25)
        Me.Label10.TabIndex = 358
        Me.Label10.Text = "New SoundROM"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button2.Enabled = False
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightGray
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(492, 74)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(473, 153)
        Me.Button2.TabIndex = 359
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button_ExchangeNumber
        '
        Me.Button_ExchangeNumber.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button_ExchangeNumber.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_ExchangeNumber.Image = CType(resources.GetObject("Button_ExchangeNumber.Image"), System.Drawing.Image)
        Me.Button_ExchangeNumber.Location = New System.Drawing.Point(440, 729)
        Me.Button_ExchangeNumber.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button_ExchangeNumber.Name = "Button_ExchangeNumber"
        Me.Button_ExchangeNumber.Size = New System.Drawing.Size(48, 48)
        Me.Button_ExchangeNumber.TabIndex = 368
        Me.Button_ExchangeNumber.UseVisualStyleBackColor = False
        '
        'Button_Undo
        '
        Me.Button_Undo.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button_Undo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_Undo.Image = CType(resources.GetObject("Button_Undo.Image"), System.Drawing.Image)
        Me.Button_Undo.Location = New System.Drawing.Point(494, 729)
        Me.Button_Undo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button_Undo.Name = "Button_Undo"
        Me.Button_Undo.Size = New System.Drawing.Size(48, 48)
        Me.Button_Undo.TabIndex = 369
        Me.Button_Undo.UseVisualStyleBackColor = False
        '
        'TextBox_UpdateLog
        '
        Me.TextBox_UpdateLog.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox_UpdateLog.Location = New System.Drawing.Point(123, 376)
        Me.TextBox_UpdateLog.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_UpdateLog.Multiline = True
        Me.TextBox_UpdateLog.Name = "TextBox_UpdateLog"
        Me.TextBox_UpdateLog.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_UpdateLog.Size = New System.Drawing.Size(775, 121)
        Me.TextBox_UpdateLog.TabIndex = 370
        Me.TextBox_UpdateLog.Text = "       "
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label14.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(62, 432)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(39, 22)
        Me.Label14.TabIndex = 375
        Me.Label14.Text = "Log"
        '
        'SoundROM_Demo
        '
        Me.SoundROM_Demo.Font = New System.Drawing.Font("Meiryo UI", 13.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SoundROM_Demo.Location = New System.Drawing.Point(3, 9)
        Me.SoundROM_Demo.Name = "SoundROM_Demo"
        Me.SoundROM_Demo.Size = New System.Drawing.Size(264, 30)
        Me.SoundROM_Demo.TabIndex = 451
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ControlLight
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlLight
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Location = New System.Drawing.Point(6, 22)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(1005, 702)
        Me.Button6.TabIndex = 453
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Cancel_update
        '
        Me.Cancel_update.Location = New System.Drawing.Point(872, 741)
        Me.Cancel_update.Name = "Cancel_update"
        Me.Cancel_update.Size = New System.Drawing.Size(139, 24)
        Me.Cancel_update.TabIndex = 454
        Me.Cancel_update.Text = "Close"
        Me.Cancel_update.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label17.Font = New System.Drawing.Font("Meiryo UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(82, 589)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(241, 25)
        Me.Label17.TabIndex = 456
        Me.Label17.Text = "SPI-Flash Sector Byte"
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button7.Enabled = False
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightGray
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Location = New System.Drawing.Point(123, 601)
        Me.Button7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(246, 53)
        Me.Button7.TabIndex = 457
        Me.Button7.UseVisualStyleBackColor = False
        '
        'EventLog1
        '
        Me.EventLog1.SynchronizingObject = Me
        '
        'Combobox_Sector
        '
        Me.Combobox_Sector.BackColor = System.Drawing.Color.LightBlue
        Me.Combobox_Sector.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Combobox_Sector.FormattingEnabled = True
        Me.Combobox_Sector.Location = New System.Drawing.Point(143, 622)
        Me.Combobox_Sector.Name = "Combobox_Sector"
        Me.Combobox_Sector.Size = New System.Drawing.Size(200, 23)
        Me.Combobox_Sector.TabIndex = 458
        '
        'Text_UpdatePlaylist_CH1
        '
        Me.Text_UpdatePlaylist_CH1.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_UpdatePlaylist_CH1.Location = New System.Drawing.Point(203, 294)
        Me.Text_UpdatePlaylist_CH1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Text_UpdatePlaylist_CH1.Name = "Text_UpdatePlaylist_CH1"
        Me.Text_UpdatePlaylist_CH1.Size = New System.Drawing.Size(700, 24)
        Me.Text_UpdatePlaylist_CH1.TabIndex = 463
        Me.Text_UpdatePlaylist_CH1.Text = "       "
        '
        'Text_UpdatePlaylist_CH0
        '
        Me.Text_UpdatePlaylist_CH0.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text_UpdatePlaylist_CH0.Location = New System.Drawing.Point(203, 268)
        Me.Text_UpdatePlaylist_CH0.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Text_UpdatePlaylist_CH0.Name = "Text_UpdatePlaylist_CH0"
        Me.Text_UpdatePlaylist_CH0.Size = New System.Drawing.Size(700, 24)
        Me.Text_UpdatePlaylist_CH0.TabIndex = 462
        Me.Text_UpdatePlaylist_CH0.Text = "       "
        '
        'Button_UpdatePlaylist
        '
        Me.Button_UpdatePlaylist.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button_UpdatePlaylist.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UpdatePlaylist.Image = CType(resources.GetObject("Button_UpdatePlaylist.Image"), System.Drawing.Image)
        Me.Button_UpdatePlaylist.Location = New System.Drawing.Point(906, 269)
        Me.Button_UpdatePlaylist.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button_UpdatePlaylist.Name = "Button_UpdatePlaylist"
        Me.Button_UpdatePlaylist.Size = New System.Drawing.Size(48, 48)
        Me.Button_UpdatePlaylist.TabIndex = 461
        Me.Button_UpdatePlaylist.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label16.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(57, 296)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(130, 22)
        Me.Label16.TabIndex = 460
        Me.Label16.Text = "♪ Playlist CH1"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label18.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(57, 268)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(128, 22)
        Me.Label18.TabIndex = 459
        Me.Label18.Text = "☺ Playlist CH0"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label19.Font = New System.Drawing.Font("Meiryo UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(26, 235)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(88, 25)
        Me.Label19.TabIndex = 464
        Me.Label19.Text = "Playlist"
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button8.Enabled = False
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightGray
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Location = New System.Drawing.Point(45, 258)
        Me.Button8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(920, 72)
        Me.Button8.TabIndex = 465
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Signal_Green
        '
        Me.Signal_Green.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Signal_Green.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Signal_Green.Enabled = False
        Me.Signal_Green.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Signal_Green.Location = New System.Drawing.Point(66, 387)
        Me.Signal_Green.Margin = New System.Windows.Forms.Padding(0)
        Me.Signal_Green.Name = "Signal_Green"
        Me.Signal_Green.Size = New System.Drawing.Size(32, 32)
        Me.Signal_Green.TabIndex = 466
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label15.Font = New System.Drawing.Font("Meiryo UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(27, 338)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(75, 25)
        Me.Label15.TabIndex = 467
        Me.Label15.Text = "Check"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button3.Enabled = False
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightGray
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(46, 361)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(919, 174)
        Me.Button3.TabIndex = 468
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button_compare_ROM
        '
        Me.Button_compare_ROM.Image = CType(resources.GetObject("Button_compare_ROM.Image"), System.Drawing.Image)
        Me.Button_compare_ROM.Location = New System.Drawing.Point(904, 376)
        Me.Button_compare_ROM.Name = "Button_compare_ROM"
        Me.Button_compare_ROM.Size = New System.Drawing.Size(48, 48)
        Me.Button_compare_ROM.TabIndex = 469
        Me.Button_compare_ROM.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label11.Font = New System.Drawing.Font("Meiryo UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(27, 544)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(84, 25)
        Me.Label11.TabIndex = 470
        Me.Label11.Text = "WRITE"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button5.Enabled = False
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightGray
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(46, 567)
        Me.Button5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(919, 121)
        Me.Button5.TabIndex = 471
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button4.Enabled = False
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightGray
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(54, 379)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(57, 100)
        Me.Button4.TabIndex = 472
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Signal_Red
        '
        Me.Signal_Red.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Signal_Red.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Signal_Red.Enabled = False
        Me.Signal_Red.Location = New System.Drawing.Point(66, 433)
        Me.Signal_Red.Margin = New System.Windows.Forms.Padding(0)
        Me.Signal_Red.Name = "Signal_Red"
        Me.Signal_Red.Size = New System.Drawing.Size(32, 32)
        Me.Signal_Red.TabIndex = 473
        '
        'Additional_SoundROM_Update
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(1028, 823)
        Me.Controls.Add(Me.Signal_Red)
        Me.Controls.Add(Me.Signal_Green)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button_Undo)
        Me.Controls.Add(Me.Button_SaveUpdate)
        Me.Controls.Add(Me.Button_GoUpdate)
        Me.Controls.Add(Me.Combobox_Sector)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.TextBox_UpdateLog)
        Me.Controls.Add(Me.Button_compare_ROM)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Text_UpdatePlaylist_CH1)
        Me.Controls.Add(Me.Text_UpdatePlaylist_CH0)
        Me.Controls.Add(Me.Button_UpdatePlaylist)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Cancel_update)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Button_ExchangeNumber)
        Me.Controls.Add(Me.Button_SearchNewPath)
        Me.Controls.Add(Me.Text_NewSentence)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Text_NewPhrase)
        Me.Controls.Add(Me.Text_NewSize)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Text_NewTimeStamp)
        Me.Controls.Add(Me.Text_NewPath)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Text_ExistSentence)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Text_ExistPhrase)
        Me.Controls.Add(Me.Text_ExistSize)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Text_ExistTimeStamp)
        Me.Controls.Add(Me.Text_ExistPath)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.SoundROM_Demo)
        Me.Controls.Add(Me.Button6)
        Me.Name = "Additional_SoundROM_Update"
        Me.Text = "SoundROM Update Tool"
        CType(Me.EventLog1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_SearchNewPath As Button
    Friend WithEvents Text_ExistTimeStamp As TextBox
    Friend WithEvents Text_ExistPath As TextBox
    Friend WithEvents Button_SaveUpdate As Button
    Protected WithEvents Button_GoUpdate As Button
    Friend WithEvents Label38 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Text_ExistPhrase As TextBox
    Friend WithEvents Text_ExistSize As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Text_ExistSentence As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Text_NewSentence As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Text_NewPhrase As TextBox
    Friend WithEvents Text_NewSize As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Text_NewTimeStamp As TextBox
    Friend WithEvents Text_NewPath As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Button_ExchangeNumber As Button
    Friend WithEvents Button_Undo As Button
    Friend WithEvents TextBox_UpdateLog As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents SoundROM_Demo As Label
    Friend WithEvents Button6 As Button
    Friend WithEvents Cancel_update As Button
    Friend WithEvents Label17 As Label
    Friend WithEvents Button7 As Button
    Friend WithEvents EventLog1 As EventLog
    Friend WithEvents Combobox_Sector As ComboBox
    Friend WithEvents Text_UpdatePlaylist_CH1 As TextBox
    Friend WithEvents Text_UpdatePlaylist_CH0 As TextBox
    Protected WithEvents Button_UpdatePlaylist As Button
    Friend WithEvents Label16 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Button8 As Button
    Friend WithEvents Signal_Green As Label
    Friend WithEvents Button_compare_ROM As Button
    Friend WithEvents Label15 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents Label11 As Label
    Friend WithEvents Button5 As Button
    Friend WithEvents Signal_Red As Label
    Friend WithEvents Button4 As Button
End Class
