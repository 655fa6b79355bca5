Partial Class set_playlist
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.CheckBox0_playlist_CH1_50 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_49 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_48 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_47 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_46 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_45 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_44 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_43 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_42 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_41 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_40 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_39 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_38 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_37 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_36 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_35 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_34 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_33 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_32 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_31 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_30 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_29 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_28 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_27 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_26 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_25 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_24 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_22 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH1_1 = New System.Windows.Forms.CheckBox()
        Me.Button_SetPlaylist_CH1 = New System.Windows.Forms.Button()
        Me.CheckBox0_playlist_CH0_50 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_49 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_48 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_47 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_46 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_45 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_44 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_43 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_42 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_41 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_40 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_39 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_38 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_37 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_36 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_35 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_34 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_33 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_32 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_31 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_30 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_29 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_28 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_27 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_26 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_25 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_24 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_22 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox0_playlist_CH0_1 = New System.Windows.Forms.CheckBox()
        Me.Button_SetPlaylist_CH0 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Cancel_playlist = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button_SetPlaylist_11_20_CH0 = New System.Windows.Forms.Button()
        Me.Button_ClearPlaylist_11_20_CH0 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button_SetPlaylist_01_10_CH0 = New System.Windows.Forms.Button()
        Me.Button_ClearPlaylist_01_10_CH0 = New System.Windows.Forms.Button()
        Me.Button_SetPlaylist_21_30_CH0 = New System.Windows.Forms.Button()
        Me.Button_ClearPlaylist_21_30_CH0 = New System.Windows.Forms.Button()
        Me.Button_SetPlaylist_31_40_CH0 = New System.Windows.Forms.Button()
        Me.Button_ClearPlaylist_31_40_CH0 = New System.Windows.Forms.Button()
        Me.Button_SetPlaylist_41_50_CH0 = New System.Windows.Forms.Button()
        Me.Button_ClearPlaylist_41_50_CH0 = New System.Windows.Forms.Button()
        Me.Button_SetPlaylist_41_50_CH1 = New System.Windows.Forms.Button()
        Me.Button_ClearPlaylist_41_50_CH1 = New System.Windows.Forms.Button()
        Me.Button_SetPlaylist_31_40_CH1 = New System.Windows.Forms.Button()
        Me.Button_ClearPlaylist_31_40_CH1 = New System.Windows.Forms.Button()
        Me.Button_SetPlaylist_21_30_CH1 = New System.Windows.Forms.Button()
        Me.Button_ClearPlaylist_21_30_CH1 = New System.Windows.Forms.Button()
        Me.Button_SetPlaylist_01_10_CH1 = New System.Windows.Forms.Button()
        Me.Button_ClearPlaylist_01_10_CH1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button_SetPlaylist_11_20_CH1 = New System.Windows.Forms.Button()
        Me.Button_ClearPlaylist_11_20_CH1 = New System.Windows.Forms.Button()
        Me.Playlist_Demo = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Meiryo UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(12, 60)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(80, 25)
        Me.Label36.TabIndex = 387
        Me.Label36.Text = "☺ CH0"
        '
        'CheckBox0_playlist_CH1_50
        '
        Me.CheckBox0_playlist_CH1_50.AutoSize = True
        Me.CheckBox0_playlist_CH1_50.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_50.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_50.Location = New System.Drawing.Point(678, 497)
        Me.CheckBox0_playlist_CH1_50.Name = "CheckBox0_playlist_CH1_50"
        Me.CheckBox0_playlist_CH1_50.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_50.TabIndex = 380
        Me.CheckBox0_playlist_CH1_50.Text = "50"
        Me.CheckBox0_playlist_CH1_50.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_49
        '
        Me.CheckBox0_playlist_CH1_49.AutoSize = True
        Me.CheckBox0_playlist_CH1_49.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_49.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_49.Location = New System.Drawing.Point(628, 497)
        Me.CheckBox0_playlist_CH1_49.Name = "CheckBox0_playlist_CH1_49"
        Me.CheckBox0_playlist_CH1_49.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_49.TabIndex = 379
        Me.CheckBox0_playlist_CH1_49.Text = "49"
        Me.CheckBox0_playlist_CH1_49.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_48
        '
        Me.CheckBox0_playlist_CH1_48.AutoSize = True
        Me.CheckBox0_playlist_CH1_48.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_48.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_48.Location = New System.Drawing.Point(579, 497)
        Me.CheckBox0_playlist_CH1_48.Name = "CheckBox0_playlist_CH1_48"
        Me.CheckBox0_playlist_CH1_48.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_48.TabIndex = 378
        Me.CheckBox0_playlist_CH1_48.Text = "48"
        Me.CheckBox0_playlist_CH1_48.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_47
        '
        Me.CheckBox0_playlist_CH1_47.AutoSize = True
        Me.CheckBox0_playlist_CH1_47.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_47.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_47.Location = New System.Drawing.Point(529, 497)
        Me.CheckBox0_playlist_CH1_47.Name = "CheckBox0_playlist_CH1_47"
        Me.CheckBox0_playlist_CH1_47.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_47.TabIndex = 377
        Me.CheckBox0_playlist_CH1_47.Text = "47"
        Me.CheckBox0_playlist_CH1_47.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_46
        '
        Me.CheckBox0_playlist_CH1_46.AutoSize = True
        Me.CheckBox0_playlist_CH1_46.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_46.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_46.Location = New System.Drawing.Point(479, 497)
        Me.CheckBox0_playlist_CH1_46.Name = "CheckBox0_playlist_CH1_46"
        Me.CheckBox0_playlist_CH1_46.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_46.TabIndex = 376
        Me.CheckBox0_playlist_CH1_46.Text = "46"
        Me.CheckBox0_playlist_CH1_46.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_45
        '
        Me.CheckBox0_playlist_CH1_45.AutoSize = True
        Me.CheckBox0_playlist_CH1_45.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_45.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_45.Location = New System.Drawing.Point(429, 497)
        Me.CheckBox0_playlist_CH1_45.Name = "CheckBox0_playlist_CH1_45"
        Me.CheckBox0_playlist_CH1_45.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_45.TabIndex = 375
        Me.CheckBox0_playlist_CH1_45.Text = "45"
        Me.CheckBox0_playlist_CH1_45.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_44
        '
        Me.CheckBox0_playlist_CH1_44.AutoSize = True
        Me.CheckBox0_playlist_CH1_44.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_44.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_44.Location = New System.Drawing.Point(379, 497)
        Me.CheckBox0_playlist_CH1_44.Name = "CheckBox0_playlist_CH1_44"
        Me.CheckBox0_playlist_CH1_44.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_44.TabIndex = 374
        Me.CheckBox0_playlist_CH1_44.Text = "44"
        Me.CheckBox0_playlist_CH1_44.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_43
        '
        Me.CheckBox0_playlist_CH1_43.AutoSize = True
        Me.CheckBox0_playlist_CH1_43.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_43.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_43.Location = New System.Drawing.Point(329, 497)
        Me.CheckBox0_playlist_CH1_43.Name = "CheckBox0_playlist_CH1_43"
        Me.CheckBox0_playlist_CH1_43.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_43.TabIndex = 373
        Me.CheckBox0_playlist_CH1_43.Text = "43"
        Me.CheckBox0_playlist_CH1_43.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_42
        '
        Me.CheckBox0_playlist_CH1_42.AutoSize = True
        Me.CheckBox0_playlist_CH1_42.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_42.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_42.Location = New System.Drawing.Point(279, 497)
        Me.CheckBox0_playlist_CH1_42.Name = "CheckBox0_playlist_CH1_42"
        Me.CheckBox0_playlist_CH1_42.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_42.TabIndex = 372
        Me.CheckBox0_playlist_CH1_42.Text = "42"
        Me.CheckBox0_playlist_CH1_42.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_41
        '
        Me.CheckBox0_playlist_CH1_41.AutoSize = True
        Me.CheckBox0_playlist_CH1_41.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_41.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_41.Location = New System.Drawing.Point(229, 497)
        Me.CheckBox0_playlist_CH1_41.Name = "CheckBox0_playlist_CH1_41"
        Me.CheckBox0_playlist_CH1_41.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_41.TabIndex = 371
        Me.CheckBox0_playlist_CH1_41.Text = "41"
        Me.CheckBox0_playlist_CH1_41.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_40
        '
        Me.CheckBox0_playlist_CH1_40.AutoSize = True
        Me.CheckBox0_playlist_CH1_40.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_40.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_40.Location = New System.Drawing.Point(678, 469)
        Me.CheckBox0_playlist_CH1_40.Name = "CheckBox0_playlist_CH1_40"
        Me.CheckBox0_playlist_CH1_40.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_40.TabIndex = 370
        Me.CheckBox0_playlist_CH1_40.Text = "40"
        Me.CheckBox0_playlist_CH1_40.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_39
        '
        Me.CheckBox0_playlist_CH1_39.AutoSize = True
        Me.CheckBox0_playlist_CH1_39.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_39.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_39.Location = New System.Drawing.Point(628, 469)
        Me.CheckBox0_playlist_CH1_39.Name = "CheckBox0_playlist_CH1_39"
        Me.CheckBox0_playlist_CH1_39.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_39.TabIndex = 369
        Me.CheckBox0_playlist_CH1_39.Text = "39"
        Me.CheckBox0_playlist_CH1_39.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_38
        '
        Me.CheckBox0_playlist_CH1_38.AutoSize = True
        Me.CheckBox0_playlist_CH1_38.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_38.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_38.Location = New System.Drawing.Point(579, 469)
        Me.CheckBox0_playlist_CH1_38.Name = "CheckBox0_playlist_CH1_38"
        Me.CheckBox0_playlist_CH1_38.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_38.TabIndex = 368
        Me.CheckBox0_playlist_CH1_38.Text = "38"
        Me.CheckBox0_playlist_CH1_38.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_37
        '
        Me.CheckBox0_playlist_CH1_37.AutoSize = True
        Me.CheckBox0_playlist_CH1_37.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_37.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_37.Location = New System.Drawing.Point(529, 469)
        Me.CheckBox0_playlist_CH1_37.Name = "CheckBox0_playlist_CH1_37"
        Me.CheckBox0_playlist_CH1_37.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_37.TabIndex = 367
        Me.CheckBox0_playlist_CH1_37.Text = "37"
        Me.CheckBox0_playlist_CH1_37.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_36
        '
        Me.CheckBox0_playlist_CH1_36.AutoSize = True
        Me.CheckBox0_playlist_CH1_36.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_36.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_36.Location = New System.Drawing.Point(479, 469)
        Me.CheckBox0_playlist_CH1_36.Name = "CheckBox0_playlist_CH1_36"
        Me.CheckBox0_playlist_CH1_36.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_36.TabIndex = 366
        Me.CheckBox0_playlist_CH1_36.Text = "36"
        Me.CheckBox0_playlist_CH1_36.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_35
        '
        Me.CheckBox0_playlist_CH1_35.AutoSize = True
        Me.CheckBox0_playlist_CH1_35.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_35.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_35.Location = New System.Drawing.Point(429, 469)
        Me.CheckBox0_playlist_CH1_35.Name = "CheckBox0_playlist_CH1_35"
        Me.CheckBox0_playlist_CH1_35.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_35.TabIndex = 365
        Me.CheckBox0_playlist_CH1_35.Text = "35"
        Me.CheckBox0_playlist_CH1_35.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_34
        '
        Me.CheckBox0_playlist_CH1_34.AutoSize = True
        Me.CheckBox0_playlist_CH1_34.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_34.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_34.Location = New System.Drawing.Point(379, 469)
        Me.CheckBox0_playlist_CH1_34.Name = "CheckBox0_playlist_CH1_34"
        Me.CheckBox0_playlist_CH1_34.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_34.TabIndex = 364
        Me.CheckBox0_playlist_CH1_34.Text = "34"
        Me.CheckBox0_playlist_CH1_34.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_33
        '
        Me.CheckBox0_playlist_CH1_33.AutoSize = True
        Me.CheckBox0_playlist_CH1_33.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_33.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_33.Location = New System.Drawing.Point(329, 469)
        Me.CheckBox0_playlist_CH1_33.Name = "CheckBox0_playlist_CH1_33"
        Me.CheckBox0_playlist_CH1_33.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_33.TabIndex = 363
        Me.CheckBox0_playlist_CH1_33.Text = "33"
        Me.CheckBox0_playlist_CH1_33.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_32
        '
        Me.CheckBox0_playlist_CH1_32.AutoSize = True
        Me.CheckBox0_playlist_CH1_32.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_32.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_32.Location = New System.Drawing.Point(279, 469)
        Me.CheckBox0_playlist_CH1_32.Name = "CheckBox0_playlist_CH1_32"
        Me.CheckBox0_playlist_CH1_32.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_32.TabIndex = 362
        Me.CheckBox0_playlist_CH1_32.Text = "32"
        Me.CheckBox0_playlist_CH1_32.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_31
        '
        Me.CheckBox0_playlist_CH1_31.AutoSize = True
        Me.CheckBox0_playlist_CH1_31.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_31.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_31.Location = New System.Drawing.Point(229, 469)
        Me.CheckBox0_playlist_CH1_31.Name = "CheckBox0_playlist_CH1_31"
        Me.CheckBox0_playlist_CH1_31.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_31.TabIndex = 361
        Me.CheckBox0_playlist_CH1_31.Text = "31"
        Me.CheckBox0_playlist_CH1_31.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_30
        '
        Me.CheckBox0_playlist_CH1_30.AutoSize = True
        Me.CheckBox0_playlist_CH1_30.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_30.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_30.Location = New System.Drawing.Point(678, 441)
        Me.CheckBox0_playlist_CH1_30.Name = "CheckBox0_playlist_CH1_30"
        Me.CheckBox0_playlist_CH1_30.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_30.TabIndex = 360
        Me.CheckBox0_playlist_CH1_30.Text = "30"
        Me.CheckBox0_playlist_CH1_30.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_29
        '
        Me.CheckBox0_playlist_CH1_29.AutoSize = True
        Me.CheckBox0_playlist_CH1_29.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_29.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_29.Location = New System.Drawing.Point(628, 441)
        Me.CheckBox0_playlist_CH1_29.Name = "CheckBox0_playlist_CH1_29"
        Me.CheckBox0_playlist_CH1_29.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_29.TabIndex = 359
        Me.CheckBox0_playlist_CH1_29.Text = "29"
        Me.CheckBox0_playlist_CH1_29.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_28
        '
        Me.CheckBox0_playlist_CH1_28.AutoSize = True
        Me.CheckBox0_playlist_CH1_28.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_28.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_28.Location = New System.Drawing.Point(579, 441)
        Me.CheckBox0_playlist_CH1_28.Name = "CheckBox0_playlist_CH1_28"
        Me.CheckBox0_playlist_CH1_28.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_28.TabIndex = 358
        Me.CheckBox0_playlist_CH1_28.Text = "28"
        Me.CheckBox0_playlist_CH1_28.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_27
        '
        Me.CheckBox0_playlist_CH1_27.AutoSize = True
        Me.CheckBox0_playlist_CH1_27.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_27.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_27.Location = New System.Drawing.Point(529, 441)
        Me.CheckBox0_playlist_CH1_27.Name = "CheckBox0_playlist_CH1_27"
        Me.CheckBox0_playlist_CH1_27.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_27.TabIndex = 357
        Me.CheckBox0_playlist_CH1_27.Text = "27"
        Me.CheckBox0_playlist_CH1_27.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_26
        '
        Me.CheckBox0_playlist_CH1_26.AutoSize = True
        Me.CheckBox0_playlist_CH1_26.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_26.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_26.Location = New System.Drawing.Point(479, 441)
        Me.CheckBox0_playlist_CH1_26.Name = "CheckBox0_playlist_CH1_26"
        Me.CheckBox0_playlist_CH1_26.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_26.TabIndex = 356
        Me.CheckBox0_playlist_CH1_26.Text = "26"
        Me.CheckBox0_playlist_CH1_26.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_25
        '
        Me.CheckBox0_playlist_CH1_25.AutoSize = True
        Me.CheckBox0_playlist_CH1_25.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_25.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_25.Location = New System.Drawing.Point(429, 441)
        Me.CheckBox0_playlist_CH1_25.Name = "CheckBox0_playlist_CH1_25"
        Me.CheckBox0_playlist_CH1_25.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_25.TabIndex = 355
        Me.CheckBox0_playlist_CH1_25.Text = "25"
        Me.CheckBox0_playlist_CH1_25.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_24
        '
        Me.CheckBox0_playlist_CH1_24.AutoSize = True
        Me.CheckBox0_playlist_CH1_24.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_24.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_24.Location = New System.Drawing.Point(379, 441)
        Me.CheckBox0_playlist_CH1_24.Name = "CheckBox0_playlist_CH1_24"
        Me.CheckBox0_playlist_CH1_24.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_24.TabIndex = 354
        Me.CheckBox0_playlist_CH1_24.Text = "24"
        Me.CheckBox0_playlist_CH1_24.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_23
        '
        Me.CheckBox0_playlist_CH1_23.AutoSize = True
        Me.CheckBox0_playlist_CH1_23.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_23.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_23.Location = New System.Drawing.Point(329, 441)
        Me.CheckBox0_playlist_CH1_23.Name = "CheckBox0_playlist_CH1_23"
        Me.CheckBox0_playlist_CH1_23.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_23.TabIndex = 353
        Me.CheckBox0_playlist_CH1_23.Text = "23"
        Me.CheckBox0_playlist_CH1_23.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_22
        '
        Me.CheckBox0_playlist_CH1_22.AutoSize = True
        Me.CheckBox0_playlist_CH1_22.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_22.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_22.Location = New System.Drawing.Point(279, 441)
        Me.CheckBox0_playlist_CH1_22.Name = "CheckBox0_playlist_CH1_22"
        Me.CheckBox0_playlist_CH1_22.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_22.TabIndex = 352
        Me.CheckBox0_playlist_CH1_22.Text = "22"
        Me.CheckBox0_playlist_CH1_22.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_21
        '
        Me.CheckBox0_playlist_CH1_21.AutoSize = True
        Me.CheckBox0_playlist_CH1_21.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_21.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_21.Location = New System.Drawing.Point(229, 441)
        Me.CheckBox0_playlist_CH1_21.Name = "CheckBox0_playlist_CH1_21"
        Me.CheckBox0_playlist_CH1_21.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_21.TabIndex = 351
        Me.CheckBox0_playlist_CH1_21.Text = "21"
        Me.CheckBox0_playlist_CH1_21.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_20
        '
        Me.CheckBox0_playlist_CH1_20.AutoSize = True
        Me.CheckBox0_playlist_CH1_20.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_20.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_20.Location = New System.Drawing.Point(678, 413)
        Me.CheckBox0_playlist_CH1_20.Name = "CheckBox0_playlist_CH1_20"
        Me.CheckBox0_playlist_CH1_20.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_20.TabIndex = 350
        Me.CheckBox0_playlist_CH1_20.Text = "20"
        Me.CheckBox0_playlist_CH1_20.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_19
        '
        Me.CheckBox0_playlist_CH1_19.AutoSize = True
        Me.CheckBox0_playlist_CH1_19.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_19.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_19.Location = New System.Drawing.Point(628, 413)
        Me.CheckBox0_playlist_CH1_19.Name = "CheckBox0_playlist_CH1_19"
        Me.CheckBox0_playlist_CH1_19.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_19.TabIndex = 349
        Me.CheckBox0_playlist_CH1_19.Text = "19"
        Me.CheckBox0_playlist_CH1_19.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_18
        '
        Me.CheckBox0_playlist_CH1_18.AutoSize = True
        Me.CheckBox0_playlist_CH1_18.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_18.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_18.Location = New System.Drawing.Point(579, 413)
        Me.CheckBox0_playlist_CH1_18.Name = "CheckBox0_playlist_CH1_18"
        Me.CheckBox0_playlist_CH1_18.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_18.TabIndex = 348
        Me.CheckBox0_playlist_CH1_18.Text = "18"
        Me.CheckBox0_playlist_CH1_18.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_17
        '
        Me.CheckBox0_playlist_CH1_17.AutoSize = True
        Me.CheckBox0_playlist_CH1_17.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_17.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_17.Location = New System.Drawing.Point(529, 413)
        Me.CheckBox0_playlist_CH1_17.Name = "CheckBox0_playlist_CH1_17"
        Me.CheckBox0_playlist_CH1_17.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_17.TabIndex = 347
        Me.CheckBox0_playlist_CH1_17.Text = "17"
        Me.CheckBox0_playlist_CH1_17.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_16
        '
        Me.CheckBox0_playlist_CH1_16.AutoSize = True
        Me.CheckBox0_playlist_CH1_16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_16.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_16.Location = New System.Drawing.Point(479, 413)
        Me.CheckBox0_playlist_CH1_16.Name = "CheckBox0_playlist_CH1_16"
        Me.CheckBox0_playlist_CH1_16.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_16.TabIndex = 346
        Me.CheckBox0_playlist_CH1_16.Text = "16"
        Me.CheckBox0_playlist_CH1_16.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_15
        '
        Me.CheckBox0_playlist_CH1_15.AutoSize = True
        Me.CheckBox0_playlist_CH1_15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_15.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_15.Location = New System.Drawing.Point(429, 413)
        Me.CheckBox0_playlist_CH1_15.Name = "CheckBox0_playlist_CH1_15"
        Me.CheckBox0_playlist_CH1_15.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_15.TabIndex = 345
        Me.CheckBox0_playlist_CH1_15.Text = "15"
        Me.CheckBox0_playlist_CH1_15.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_14
        '
        Me.CheckBox0_playlist_CH1_14.AutoSize = True
        Me.CheckBox0_playlist_CH1_14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_14.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_14.Location = New System.Drawing.Point(379, 413)
        Me.CheckBox0_playlist_CH1_14.Name = "CheckBox0_playlist_CH1_14"
        Me.CheckBox0_playlist_CH1_14.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_14.TabIndex = 344
        Me.CheckBox0_playlist_CH1_14.Text = "14"
        Me.CheckBox0_playlist_CH1_14.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_13
        '
        Me.CheckBox0_playlist_CH1_13.AutoSize = True
        Me.CheckBox0_playlist_CH1_13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_13.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_13.Location = New System.Drawing.Point(329, 413)
        Me.CheckBox0_playlist_CH1_13.Name = "CheckBox0_playlist_CH1_13"
        Me.CheckBox0_playlist_CH1_13.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_13.TabIndex = 343
        Me.CheckBox0_playlist_CH1_13.Text = "13"
        Me.CheckBox0_playlist_CH1_13.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_12
        '
        Me.CheckBox0_playlist_CH1_12.AutoSize = True
        Me.CheckBox0_playlist_CH1_12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_12.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_12.Location = New System.Drawing.Point(279, 413)
        Me.CheckBox0_playlist_CH1_12.Name = "CheckBox0_playlist_CH1_12"
        Me.CheckBox0_playlist_CH1_12.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_12.TabIndex = 342
        Me.CheckBox0_playlist_CH1_12.Text = "12"
        Me.CheckBox0_playlist_CH1_12.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_11
        '
        Me.CheckBox0_playlist_CH1_11.AutoSize = True
        Me.CheckBox0_playlist_CH1_11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_11.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_11.Location = New System.Drawing.Point(229, 413)
        Me.CheckBox0_playlist_CH1_11.Name = "CheckBox0_playlist_CH1_11"
        Me.CheckBox0_playlist_CH1_11.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_11.TabIndex = 341
        Me.CheckBox0_playlist_CH1_11.Text = "11"
        Me.CheckBox0_playlist_CH1_11.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_10
        '
        Me.CheckBox0_playlist_CH1_10.AutoSize = True
        Me.CheckBox0_playlist_CH1_10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_10.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_10.Location = New System.Drawing.Point(678, 385)
        Me.CheckBox0_playlist_CH1_10.Name = "CheckBox0_playlist_CH1_10"
        Me.CheckBox0_playlist_CH1_10.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH1_10.TabIndex = 340
        Me.CheckBox0_playlist_CH1_10.Text = "10"
        Me.CheckBox0_playlist_CH1_10.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_9
        '
        Me.CheckBox0_playlist_CH1_9.AutoSize = True
        Me.CheckBox0_playlist_CH1_9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_9.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_9.Location = New System.Drawing.Point(628, 385)
        Me.CheckBox0_playlist_CH1_9.Name = "CheckBox0_playlist_CH1_9"
        Me.CheckBox0_playlist_CH1_9.Size = New System.Drawing.Size(45, 23)
        Me.CheckBox0_playlist_CH1_9.TabIndex = 339
        Me.CheckBox0_playlist_CH1_9.Text = " 9"
        Me.CheckBox0_playlist_CH1_9.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_8
        '
        Me.CheckBox0_playlist_CH1_8.AutoSize = True
        Me.CheckBox0_playlist_CH1_8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_8.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox0_playlist_CH1_8.Location = New System.Drawing.Point(579, 385)
        Me.CheckBox0_playlist_CH1_8.Name = "CheckBox0_playlist_CH1_8"
        Me.CheckBox0_playlist_CH1_8.Size = New System.Drawing.Size(45, 23)
        Me.CheckBox0_playlist_CH1_8.TabIndex = 338
        Me.CheckBox0_playlist_CH1_8.Text = " 8"
        Me.CheckBox0_playlist_CH1_8.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_7
        '
        Me.CheckBox0_playlist_CH1_7.AutoSize = True
        Me.CheckBox0_playlist_CH1_7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_7.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_7.Location = New System.Drawing.Point(529, 385)
        Me.CheckBox0_playlist_CH1_7.Name = "CheckBox0_playlist_CH1_7"
        Me.CheckBox0_playlist_CH1_7.Size = New System.Drawing.Size(45, 23)
        Me.CheckBox0_playlist_CH1_7.TabIndex = 337
        Me.CheckBox0_playlist_CH1_7.Text = " 7"
        Me.CheckBox0_playlist_CH1_7.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_6
        '
        Me.CheckBox0_playlist_CH1_6.AutoSize = True
        Me.CheckBox0_playlist_CH1_6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_6.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_6.Location = New System.Drawing.Point(479, 385)
        Me.CheckBox0_playlist_CH1_6.Name = "CheckBox0_playlist_CH1_6"
        Me.CheckBox0_playlist_CH1_6.Size = New System.Drawing.Size(45, 23)
        Me.CheckBox0_playlist_CH1_6.TabIndex = 336
        Me.CheckBox0_playlist_CH1_6.Text = " 6"
        Me.CheckBox0_playlist_CH1_6.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_5
        '
        Me.CheckBox0_playlist_CH1_5.AutoSize = True
        Me.CheckBox0_playlist_CH1_5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_5.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_5.Location = New System.Drawing.Point(429, 385)
        Me.CheckBox0_playlist_CH1_5.Name = "CheckBox0_playlist_CH1_5"
        Me.CheckBox0_playlist_CH1_5.Size = New System.Drawing.Size(45, 23)
        Me.CheckBox0_playlist_CH1_5.TabIndex = 335
        Me.CheckBox0_playlist_CH1_5.Text = " 5"
        Me.CheckBox0_playlist_CH1_5.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_4
        '
        Me.CheckBox0_playlist_CH1_4.AutoSize = True
        Me.CheckBox0_playlist_CH1_4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_4.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_4.Location = New System.Drawing.Point(379, 385)
        Me.CheckBox0_playlist_CH1_4.Name = "CheckBox0_playlist_CH1_4"
        Me.CheckBox0_playlist_CH1_4.Size = New System.Drawing.Size(45, 23)
        Me.CheckBox0_playlist_CH1_4.TabIndex = 334
        Me.CheckBox0_playlist_CH1_4.Text = " 4"
        Me.CheckBox0_playlist_CH1_4.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_3
        '
        Me.CheckBox0_playlist_CH1_3.AutoSize = True
        Me.CheckBox0_playlist_CH1_3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_3.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_3.Location = New System.Drawing.Point(329, 385)
        Me.CheckBox0_playlist_CH1_3.Name = "CheckBox0_playlist_CH1_3"
        Me.CheckBox0_playlist_CH1_3.Size = New System.Drawing.Size(45, 23)
        Me.CheckBox0_playlist_CH1_3.TabIndex = 333
        Me.CheckBox0_playlist_CH1_3.Text = " 3"
        Me.CheckBox0_playlist_CH1_3.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_2
        '
        Me.CheckBox0_playlist_CH1_2.AutoSize = True
        Me.CheckBox0_playlist_CH1_2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_2.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_2.Location = New System.Drawing.Point(279, 385)
        Me.CheckBox0_playlist_CH1_2.Name = "CheckBox0_playlist_CH1_2"
        Me.CheckBox0_playlist_CH1_2.Size = New System.Drawing.Size(45, 23)
        Me.CheckBox0_playlist_CH1_2.TabIndex = 332
        Me.CheckBox0_playlist_CH1_2.Text = " 2"
        Me.CheckBox0_playlist_CH1_2.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH1_1
        '
        Me.CheckBox0_playlist_CH1_1.AutoSize = True
        Me.CheckBox0_playlist_CH1_1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH1_1.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH1_1.Location = New System.Drawing.Point(229, 385)
        Me.CheckBox0_playlist_CH1_1.Name = "CheckBox0_playlist_CH1_1"
        Me.CheckBox0_playlist_CH1_1.Size = New System.Drawing.Size(45, 23)
        Me.CheckBox0_playlist_CH1_1.TabIndex = 331
        Me.CheckBox0_playlist_CH1_1.Text = " 1"
        Me.CheckBox0_playlist_CH1_1.UseVisualStyleBackColor = False
        '
        'Button_SetPlaylist_CH1
        '
        Me.Button_SetPlaylist_CH1.BackColor = System.Drawing.Color.LightCyan
        Me.Button_SetPlaylist_CH1.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_SetPlaylist_CH1.Location = New System.Drawing.Point(553, 526)
        Me.Button_SetPlaylist_CH1.Name = "Button_SetPlaylist_CH1"
        Me.Button_SetPlaylist_CH1.Size = New System.Drawing.Size(174, 29)
        Me.Button_SetPlaylist_CH1.TabIndex = 330
        Me.Button_SetPlaylist_CH1.Text = "Set playlist CH1"
        Me.ToolTip1.SetToolTip(Me.Button_SetPlaylist_CH1, "Set this CH1 setting to main window")
        Me.Button_SetPlaylist_CH1.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_50
        '
        Me.CheckBox0_playlist_CH0_50.AutoSize = True
        Me.CheckBox0_playlist_CH0_50.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_50.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_50.Location = New System.Drawing.Point(678, 234)
        Me.CheckBox0_playlist_CH0_50.Name = "CheckBox0_playlist_CH0_50"
        Me.CheckBox0_playlist_CH0_50.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_50.TabIndex = 329
        Me.CheckBox0_playlist_CH0_50.Text = "50"
        Me.CheckBox0_playlist_CH0_50.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_49
        '
        Me.CheckBox0_playlist_CH0_49.AutoSize = True
        Me.CheckBox0_playlist_CH0_49.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_49.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_49.Location = New System.Drawing.Point(628, 234)
        Me.CheckBox0_playlist_CH0_49.Name = "CheckBox0_playlist_CH0_49"
        Me.CheckBox0_playlist_CH0_49.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_49.TabIndex = 328
        Me.CheckBox0_playlist_CH0_49.Text = "49"
        Me.CheckBox0_playlist_CH0_49.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_48
        '
        Me.CheckBox0_playlist_CH0_48.AutoSize = True
        Me.CheckBox0_playlist_CH0_48.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_48.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_48.Location = New System.Drawing.Point(578, 234)
        Me.CheckBox0_playlist_CH0_48.Name = "CheckBox0_playlist_CH0_48"
        Me.CheckBox0_playlist_CH0_48.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_48.TabIndex = 327
        Me.CheckBox0_playlist_CH0_48.Text = "48"
        Me.CheckBox0_playlist_CH0_48.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_47
        '
        Me.CheckBox0_playlist_CH0_47.AutoSize = True
        Me.CheckBox0_playlist_CH0_47.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_47.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_47.Location = New System.Drawing.Point(528, 234)
        Me.CheckBox0_playlist_CH0_47.Name = "CheckBox0_playlist_CH0_47"
        Me.CheckBox0_playlist_CH0_47.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_47.TabIndex = 326
        Me.CheckBox0_playlist_CH0_47.Text = "47"
        Me.CheckBox0_playlist_CH0_47.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_46
        '
        Me.CheckBox0_playlist_CH0_46.AutoSize = True
        Me.CheckBox0_playlist_CH0_46.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_46.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_46.Location = New System.Drawing.Point(478, 234)
        Me.CheckBox0_playlist_CH0_46.Name = "CheckBox0_playlist_CH0_46"
        Me.CheckBox0_playlist_CH0_46.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_46.TabIndex = 325
        Me.CheckBox0_playlist_CH0_46.Text = "46"
        Me.CheckBox0_playlist_CH0_46.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_45
        '
        Me.CheckBox0_playlist_CH0_45.AutoSize = True
        Me.CheckBox0_playlist_CH0_45.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_45.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_45.Location = New System.Drawing.Point(428, 234)
        Me.CheckBox0_playlist_CH0_45.Name = "CheckBox0_playlist_CH0_45"
        Me.CheckBox0_playlist_CH0_45.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_45.TabIndex = 324
        Me.CheckBox0_playlist_CH0_45.Text = "45"
        Me.CheckBox0_playlist_CH0_45.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_44
        '
        Me.CheckBox0_playlist_CH0_44.AutoSize = True
        Me.CheckBox0_playlist_CH0_44.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_44.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_44.Location = New System.Drawing.Point(378, 234)
        Me.CheckBox0_playlist_CH0_44.Name = "CheckBox0_playlist_CH0_44"
        Me.CheckBox0_playlist_CH0_44.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_44.TabIndex = 323
        Me.CheckBox0_playlist_CH0_44.Text = "44"
        Me.CheckBox0_playlist_CH0_44.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_43
        '
        Me.CheckBox0_playlist_CH0_43.AutoSize = True
        Me.CheckBox0_playlist_CH0_43.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_43.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_43.Location = New System.Drawing.Point(328, 234)
        Me.CheckBox0_playlist_CH0_43.Name = "CheckBox0_playlist_CH0_43"
        Me.CheckBox0_playlist_CH0_43.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_43.TabIndex = 322
        Me.CheckBox0_playlist_CH0_43.Text = "43"
        Me.CheckBox0_playlist_CH0_43.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_42
        '
        Me.CheckBox0_playlist_CH0_42.AutoSize = True
        Me.CheckBox0_playlist_CH0_42.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_42.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_42.Location = New System.Drawing.Point(278, 234)
        Me.CheckBox0_playlist_CH0_42.Name = "CheckBox0_playlist_CH0_42"
        Me.CheckBox0_playlist_CH0_42.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_42.TabIndex = 321
        Me.CheckBox0_playlist_CH0_42.Text = "42"
        Me.CheckBox0_playlist_CH0_42.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_41
        '
        Me.CheckBox0_playlist_CH0_41.AutoSize = True
        Me.CheckBox0_playlist_CH0_41.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_41.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_41.Location = New System.Drawing.Point(228, 234)
        Me.CheckBox0_playlist_CH0_41.Name = "CheckBox0_playlist_CH0_41"
        Me.CheckBox0_playlist_CH0_41.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_41.TabIndex = 320
        Me.CheckBox0_playlist_CH0_41.Text = "41"
        Me.CheckBox0_playlist_CH0_41.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_40
        '
        Me.CheckBox0_playlist_CH0_40.AutoSize = True
        Me.CheckBox0_playlist_CH0_40.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_40.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_40.Location = New System.Drawing.Point(678, 206)
        Me.CheckBox0_playlist_CH0_40.Name = "CheckBox0_playlist_CH0_40"
        Me.CheckBox0_playlist_CH0_40.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_40.TabIndex = 319
        Me.CheckBox0_playlist_CH0_40.Text = "40"
        Me.CheckBox0_playlist_CH0_40.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_39
        '
        Me.CheckBox0_playlist_CH0_39.AutoSize = True
        Me.CheckBox0_playlist_CH0_39.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_39.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_39.Location = New System.Drawing.Point(628, 206)
        Me.CheckBox0_playlist_CH0_39.Name = "CheckBox0_playlist_CH0_39"
        Me.CheckBox0_playlist_CH0_39.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_39.TabIndex = 318
        Me.CheckBox0_playlist_CH0_39.Text = "39"
        Me.CheckBox0_playlist_CH0_39.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_38
        '
        Me.CheckBox0_playlist_CH0_38.AutoSize = True
        Me.CheckBox0_playlist_CH0_38.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_38.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_38.Location = New System.Drawing.Point(578, 206)
        Me.CheckBox0_playlist_CH0_38.Name = "CheckBox0_playlist_CH0_38"
        Me.CheckBox0_playlist_CH0_38.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_38.TabIndex = 317
        Me.CheckBox0_playlist_CH0_38.Text = "38"
        Me.CheckBox0_playlist_CH0_38.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_37
        '
        Me.CheckBox0_playlist_CH0_37.AutoSize = True
        Me.CheckBox0_playlist_CH0_37.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_37.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_37.Location = New System.Drawing.Point(528, 206)
        Me.CheckBox0_playlist_CH0_37.Name = "CheckBox0_playlist_CH0_37"
        Me.CheckBox0_playlist_CH0_37.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_37.TabIndex = 316
        Me.CheckBox0_playlist_CH0_37.Text = "37"
        Me.CheckBox0_playlist_CH0_37.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_36
        '
        Me.CheckBox0_playlist_CH0_36.AutoSize = True
        Me.CheckBox0_playlist_CH0_36.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_36.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_36.Location = New System.Drawing.Point(478, 206)
        Me.CheckBox0_playlist_CH0_36.Name = "CheckBox0_playlist_CH0_36"
        Me.CheckBox0_playlist_CH0_36.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_36.TabIndex = 315
        Me.CheckBox0_playlist_CH0_36.Text = "36"
        Me.CheckBox0_playlist_CH0_36.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_35
        '
        Me.CheckBox0_playlist_CH0_35.AutoSize = True
        Me.CheckBox0_playlist_CH0_35.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_35.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_35.Location = New System.Drawing.Point(428, 206)
        Me.CheckBox0_playlist_CH0_35.Name = "CheckBox0_playlist_CH0_35"
        Me.CheckBox0_playlist_CH0_35.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_35.TabIndex = 314
        Me.CheckBox0_playlist_CH0_35.Text = "35"
        Me.CheckBox0_playlist_CH0_35.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_34
        '
        Me.CheckBox0_playlist_CH0_34.AutoSize = True
        Me.CheckBox0_playlist_CH0_34.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_34.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_34.Location = New System.Drawing.Point(378, 206)
        Me.CheckBox0_playlist_CH0_34.Name = "CheckBox0_playlist_CH0_34"
        Me.CheckBox0_playlist_CH0_34.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_34.TabIndex = 313
        Me.CheckBox0_playlist_CH0_34.Text = "34"
        Me.CheckBox0_playlist_CH0_34.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_33
        '
        Me.CheckBox0_playlist_CH0_33.AutoSize = True
        Me.CheckBox0_playlist_CH0_33.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_33.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_33.Location = New System.Drawing.Point(328, 206)
        Me.CheckBox0_playlist_CH0_33.Name = "CheckBox0_playlist_CH0_33"
        Me.CheckBox0_playlist_CH0_33.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_33.TabIndex = 312
        Me.CheckBox0_playlist_CH0_33.Text = "33"
        Me.CheckBox0_playlist_CH0_33.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_32
        '
        Me.CheckBox0_playlist_CH0_32.AutoSize = True
        Me.CheckBox0_playlist_CH0_32.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_32.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_32.Location = New System.Drawing.Point(278, 206)
        Me.CheckBox0_playlist_CH0_32.Name = "CheckBox0_playlist_CH0_32"
        Me.CheckBox0_playlist_CH0_32.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_32.TabIndex = 311
        Me.CheckBox0_playlist_CH0_32.Text = "32"
        Me.CheckBox0_playlist_CH0_32.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_31
        '
        Me.CheckBox0_playlist_CH0_31.AutoSize = True
        Me.CheckBox0_playlist_CH0_31.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_31.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_31.Location = New System.Drawing.Point(228, 206)
        Me.CheckBox0_playlist_CH0_31.Name = "CheckBox0_playlist_CH0_31"
        Me.CheckBox0_playlist_CH0_31.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_31.TabIndex = 310
        Me.CheckBox0_playlist_CH0_31.Text = "31"
        Me.CheckBox0_playlist_CH0_31.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_30
        '
        Me.CheckBox0_playlist_CH0_30.AutoSize = True
        Me.CheckBox0_playlist_CH0_30.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_30.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_30.Location = New System.Drawing.Point(678, 178)
        Me.CheckBox0_playlist_CH0_30.Name = "CheckBox0_playlist_CH0_30"
        Me.CheckBox0_playlist_CH0_30.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_30.TabIndex = 309
        Me.CheckBox0_playlist_CH0_30.Text = "30"
        Me.CheckBox0_playlist_CH0_30.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_29
        '
        Me.CheckBox0_playlist_CH0_29.AutoSize = True
        Me.CheckBox0_playlist_CH0_29.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_29.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_29.Location = New System.Drawing.Point(628, 178)
        Me.CheckBox0_playlist_CH0_29.Name = "CheckBox0_playlist_CH0_29"
        Me.CheckBox0_playlist_CH0_29.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_29.TabIndex = 308
        Me.CheckBox0_playlist_CH0_29.Text = "29"
        Me.CheckBox0_playlist_CH0_29.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_28
        '
        Me.CheckBox0_playlist_CH0_28.AutoSize = True
        Me.CheckBox0_playlist_CH0_28.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_28.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_28.Location = New System.Drawing.Point(578, 178)
        Me.CheckBox0_playlist_CH0_28.Name = "CheckBox0_playlist_CH0_28"
        Me.CheckBox0_playlist_CH0_28.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_28.TabIndex = 307
        Me.CheckBox0_playlist_CH0_28.Text = "28"
        Me.CheckBox0_playlist_CH0_28.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_27
        '
        Me.CheckBox0_playlist_CH0_27.AutoSize = True
        Me.CheckBox0_playlist_CH0_27.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_27.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_27.Location = New System.Drawing.Point(528, 178)
        Me.CheckBox0_playlist_CH0_27.Name = "CheckBox0_playlist_CH0_27"
        Me.CheckBox0_playlist_CH0_27.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_27.TabIndex = 306
        Me.CheckBox0_playlist_CH0_27.Text = "27"
        Me.CheckBox0_playlist_CH0_27.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_26
        '
        Me.CheckBox0_playlist_CH0_26.AutoSize = True
        Me.CheckBox0_playlist_CH0_26.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_26.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_26.Location = New System.Drawing.Point(478, 178)
        Me.CheckBox0_playlist_CH0_26.Name = "CheckBox0_playlist_CH0_26"
        Me.CheckBox0_playlist_CH0_26.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_26.TabIndex = 305
        Me.CheckBox0_playlist_CH0_26.Text = "26"
        Me.CheckBox0_playlist_CH0_26.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_25
        '
        Me.CheckBox0_playlist_CH0_25.AutoSize = True
        Me.CheckBox0_playlist_CH0_25.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_25.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_25.Location = New System.Drawing.Point(428, 178)
        Me.CheckBox0_playlist_CH0_25.Name = "CheckBox0_playlist_CH0_25"
        Me.CheckBox0_playlist_CH0_25.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_25.TabIndex = 304
        Me.CheckBox0_playlist_CH0_25.Text = "25"
        Me.CheckBox0_playlist_CH0_25.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_24
        '
        Me.CheckBox0_playlist_CH0_24.AutoSize = True
        Me.CheckBox0_playlist_CH0_24.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_24.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_24.Location = New System.Drawing.Point(378, 178)
        Me.CheckBox0_playlist_CH0_24.Name = "CheckBox0_playlist_CH0_24"
        Me.CheckBox0_playlist_CH0_24.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_24.TabIndex = 303
        Me.CheckBox0_playlist_CH0_24.Text = "24"
        Me.CheckBox0_playlist_CH0_24.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_23
        '
        Me.CheckBox0_playlist_CH0_23.AutoSize = True
        Me.CheckBox0_playlist_CH0_23.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_23.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_23.Location = New System.Drawing.Point(328, 178)
        Me.CheckBox0_playlist_CH0_23.Name = "CheckBox0_playlist_CH0_23"
        Me.CheckBox0_playlist_CH0_23.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_23.TabIndex = 302
        Me.CheckBox0_playlist_CH0_23.Text = "23"
        Me.CheckBox0_playlist_CH0_23.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_22
        '
        Me.CheckBox0_playlist_CH0_22.AutoSize = True
        Me.CheckBox0_playlist_CH0_22.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_22.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_22.Location = New System.Drawing.Point(278, 178)
        Me.CheckBox0_playlist_CH0_22.Name = "CheckBox0_playlist_CH0_22"
        Me.CheckBox0_playlist_CH0_22.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_22.TabIndex = 301
        Me.CheckBox0_playlist_CH0_22.Text = "22"
        Me.CheckBox0_playlist_CH0_22.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_21
        '
        Me.CheckBox0_playlist_CH0_21.AutoSize = True
        Me.CheckBox0_playlist_CH0_21.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_21.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_21.Location = New System.Drawing.Point(228, 178)
        Me.CheckBox0_playlist_CH0_21.Name = "CheckBox0_playlist_CH0_21"
        Me.CheckBox0_playlist_CH0_21.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_21.TabIndex = 300
        Me.CheckBox0_playlist_CH0_21.Text = "21"
        Me.CheckBox0_playlist_CH0_21.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_20
        '
        Me.CheckBox0_playlist_CH0_20.AutoSize = True
        Me.CheckBox0_playlist_CH0_20.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_20.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_20.Location = New System.Drawing.Point(678, 150)
        Me.CheckBox0_playlist_CH0_20.Name = "CheckBox0_playlist_CH0_20"
        Me.CheckBox0_playlist_CH0_20.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_20.TabIndex = 299
        Me.CheckBox0_playlist_CH0_20.Text = "20"
        Me.CheckBox0_playlist_CH0_20.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_19
        '
        Me.CheckBox0_playlist_CH0_19.AutoSize = True
        Me.CheckBox0_playlist_CH0_19.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_19.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_19.Location = New System.Drawing.Point(628, 150)
        Me.CheckBox0_playlist_CH0_19.Name = "CheckBox0_playlist_CH0_19"
        Me.CheckBox0_playlist_CH0_19.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_19.TabIndex = 298
        Me.CheckBox0_playlist_CH0_19.Text = "19"
        Me.CheckBox0_playlist_CH0_19.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_18
        '
        Me.CheckBox0_playlist_CH0_18.AutoSize = True
        Me.CheckBox0_playlist_CH0_18.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_18.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_18.Location = New System.Drawing.Point(578, 150)
        Me.CheckBox0_playlist_CH0_18.Name = "CheckBox0_playlist_CH0_18"
        Me.CheckBox0_playlist_CH0_18.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_18.TabIndex = 297
        Me.CheckBox0_playlist_CH0_18.Text = "18"
        Me.CheckBox0_playlist_CH0_18.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_17
        '
        Me.CheckBox0_playlist_CH0_17.AutoSize = True
        Me.CheckBox0_playlist_CH0_17.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_17.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_17.Location = New System.Drawing.Point(528, 150)
        Me.CheckBox0_playlist_CH0_17.Name = "CheckBox0_playlist_CH0_17"
        Me.CheckBox0_playlist_CH0_17.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_17.TabIndex = 296
        Me.CheckBox0_playlist_CH0_17.Text = "17"
        Me.CheckBox0_playlist_CH0_17.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_16
        '
        Me.CheckBox0_playlist_CH0_16.AutoSize = True
        Me.CheckBox0_playlist_CH0_16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_16.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_16.Location = New System.Drawing.Point(478, 150)
        Me.CheckBox0_playlist_CH0_16.Name = "CheckBox0_playlist_CH0_16"
        Me.CheckBox0_playlist_CH0_16.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_16.TabIndex = 295
        Me.CheckBox0_playlist_CH0_16.Text = "16"
        Me.CheckBox0_playlist_CH0_16.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_15
        '
        Me.CheckBox0_playlist_CH0_15.AutoSize = True
        Me.CheckBox0_playlist_CH0_15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_15.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_15.Location = New System.Drawing.Point(428, 150)
        Me.CheckBox0_playlist_CH0_15.Name = "CheckBox0_playlist_CH0_15"
        Me.CheckBox0_playlist_CH0_15.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_15.TabIndex = 294
        Me.CheckBox0_playlist_CH0_15.Text = "15"
        Me.CheckBox0_playlist_CH0_15.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_14
        '
        Me.CheckBox0_playlist_CH0_14.AutoSize = True
        Me.CheckBox0_playlist_CH0_14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_14.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_14.Location = New System.Drawing.Point(378, 150)
        Me.CheckBox0_playlist_CH0_14.Name = "CheckBox0_playlist_CH0_14"
        Me.CheckBox0_playlist_CH0_14.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_14.TabIndex = 293
        Me.CheckBox0_playlist_CH0_14.Text = "14"
        Me.CheckBox0_playlist_CH0_14.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_13
        '
        Me.CheckBox0_playlist_CH0_13.AutoSize = True
        Me.CheckBox0_playlist_CH0_13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_13.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_13.Location = New System.Drawing.Point(328, 150)
        Me.CheckBox0_playlist_CH0_13.Name = "CheckBox0_playlist_CH0_13"
        Me.CheckBox0_playlist_CH0_13.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_13.TabIndex = 292
        Me.CheckBox0_playlist_CH0_13.Text = "13"
        Me.CheckBox0_playlist_CH0_13.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_12
        '
        Me.CheckBox0_playlist_CH0_12.AutoSize = True
        Me.CheckBox0_playlist_CH0_12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_12.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_12.Location = New System.Drawing.Point(278, 150)
        Me.CheckBox0_playlist_CH0_12.Name = "CheckBox0_playlist_CH0_12"
        Me.CheckBox0_playlist_CH0_12.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_12.TabIndex = 291
        Me.CheckBox0_playlist_CH0_12.Text = "12"
        Me.CheckBox0_playlist_CH0_12.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_11
        '
        Me.CheckBox0_playlist_CH0_11.AutoSize = True
        Me.CheckBox0_playlist_CH0_11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_11.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_11.Location = New System.Drawing.Point(228, 150)
        Me.CheckBox0_playlist_CH0_11.Name = "CheckBox0_playlist_CH0_11"
        Me.CheckBox0_playlist_CH0_11.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_11.TabIndex = 290
        Me.CheckBox0_playlist_CH0_11.Text = "11"
        Me.CheckBox0_playlist_CH0_11.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_10
        '
        Me.CheckBox0_playlist_CH0_10.AutoSize = True
        Me.CheckBox0_playlist_CH0_10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_10.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_10.Location = New System.Drawing.Point(678, 122)
        Me.CheckBox0_playlist_CH0_10.Name = "CheckBox0_playlist_CH0_10"
        Me.CheckBox0_playlist_CH0_10.Size = New System.Drawing.Size(49, 23)
        Me.CheckBox0_playlist_CH0_10.TabIndex = 289
        Me.CheckBox0_playlist_CH0_10.Text = "10"
        Me.CheckBox0_playlist_CH0_10.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_9
        '
        Me.CheckBox0_playlist_CH0_9.AutoSize = True
        Me.CheckBox0_playlist_CH0_9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_9.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_9.Location = New System.Drawing.Point(628, 122)
        Me.CheckBox0_playlist_CH0_9.Name = "CheckBox0_playlist_CH0_9"
        Me.CheckBox0_playlist_CH0_9.Size = New System.Drawing.Size(45, 23)
        Me.CheckBox0_playlist_CH0_9.TabIndex = 288
        Me.CheckBox0_playlist_CH0_9.Text = " 9"
        Me.CheckBox0_playlist_CH0_9.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_8
        '
        Me.CheckBox0_playlist_CH0_8.AutoSize = True
        Me.CheckBox0_playlist_CH0_8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_8.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox0_playlist_CH0_8.Location = New System.Drawing.Point(578, 122)
        Me.CheckBox0_playlist_CH0_8.Name = "CheckBox0_playlist_CH0_8"
        Me.CheckBox0_playlist_CH0_8.Size = New System.Drawing.Size(45, 23)
        Me.CheckBox0_playlist_CH0_8.TabIndex = 287
        Me.CheckBox0_playlist_CH0_8.Text = " 8"
        Me.CheckBox0_playlist_CH0_8.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_7
        '
        Me.CheckBox0_playlist_CH0_7.AutoSize = True
        Me.CheckBox0_playlist_CH0_7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_7.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_7.Location = New System.Drawing.Point(528, 122)
        Me.CheckBox0_playlist_CH0_7.Name = "CheckBox0_playlist_CH0_7"
        Me.CheckBox0_playlist_CH0_7.Size = New System.Drawing.Size(45, 23)
        Me.CheckBox0_playlist_CH0_7.TabIndex = 286
        Me.CheckBox0_playlist_CH0_7.Text = " 7"
        Me.CheckBox0_playlist_CH0_7.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_6
        '
        Me.CheckBox0_playlist_CH0_6.AutoSize = True
        Me.CheckBox0_playlist_CH0_6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_6.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_6.Location = New System.Drawing.Point(478, 122)
        Me.CheckBox0_playlist_CH0_6.Name = "CheckBox0_playlist_CH0_6"
        Me.CheckBox0_playlist_CH0_6.Size = New System.Drawing.Size(45, 23)
        Me.CheckBox0_playlist_CH0_6.TabIndex = 285
        Me.CheckBox0_playlist_CH0_6.Text = " 6"
        Me.CheckBox0_playlist_CH0_6.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_5
        '
        Me.CheckBox0_playlist_CH0_5.AutoSize = True
        Me.CheckBox0_playlist_CH0_5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_5.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_5.Location = New System.Drawing.Point(428, 122)
        Me.CheckBox0_playlist_CH0_5.Name = "CheckBox0_playlist_CH0_5"
        Me.CheckBox0_playlist_CH0_5.Size = New System.Drawing.Size(45, 23)
        Me.CheckBox0_playlist_CH0_5.TabIndex = 284
        Me.CheckBox0_playlist_CH0_5.Text = " 5"
        Me.CheckBox0_playlist_CH0_5.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_4
        '
        Me.CheckBox0_playlist_CH0_4.AutoSize = True
        Me.CheckBox0_playlist_CH0_4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_4.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_4.Location = New System.Drawing.Point(378, 122)
        Me.CheckBox0_playlist_CH0_4.Name = "CheckBox0_playlist_CH0_4"
        Me.CheckBox0_playlist_CH0_4.Size = New System.Drawing.Size(45, 23)
        Me.CheckBox0_playlist_CH0_4.TabIndex = 283
        Me.CheckBox0_playlist_CH0_4.Text = " 4"
        Me.CheckBox0_playlist_CH0_4.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_3
        '
        Me.CheckBox0_playlist_CH0_3.AutoSize = True
        Me.CheckBox0_playlist_CH0_3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_3.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_3.Location = New System.Drawing.Point(328, 122)
        Me.CheckBox0_playlist_CH0_3.Name = "CheckBox0_playlist_CH0_3"
        Me.CheckBox0_playlist_CH0_3.Size = New System.Drawing.Size(45, 23)
        Me.CheckBox0_playlist_CH0_3.TabIndex = 282
        Me.CheckBox0_playlist_CH0_3.Text = " 3"
        Me.CheckBox0_playlist_CH0_3.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_2
        '
        Me.CheckBox0_playlist_CH0_2.AutoSize = True
        Me.CheckBox0_playlist_CH0_2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_2.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_2.Location = New System.Drawing.Point(278, 122)
        Me.CheckBox0_playlist_CH0_2.Name = "CheckBox0_playlist_CH0_2"
        Me.CheckBox0_playlist_CH0_2.Size = New System.Drawing.Size(45, 23)
        Me.CheckBox0_playlist_CH0_2.TabIndex = 281
        Me.CheckBox0_playlist_CH0_2.Text = " 2"
        Me.CheckBox0_playlist_CH0_2.UseVisualStyleBackColor = False
        '
        'CheckBox0_playlist_CH0_1
        '
        Me.CheckBox0_playlist_CH0_1.AutoSize = True
        Me.CheckBox0_playlist_CH0_1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox0_playlist_CH0_1.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox0_playlist_CH0_1.Location = New System.Drawing.Point(228, 122)
        Me.CheckBox0_playlist_CH0_1.Name = "CheckBox0_playlist_CH0_1"
        Me.CheckBox0_playlist_CH0_1.Size = New System.Drawing.Size(45, 23)
        Me.CheckBox0_playlist_CH0_1.TabIndex = 280
        Me.CheckBox0_playlist_CH0_1.Text = " 1"
        Me.CheckBox0_playlist_CH0_1.UseVisualStyleBackColor = False
        '
        'Button_SetPlaylist_CH0
        '
        Me.Button_SetPlaylist_CH0.BackColor = System.Drawing.Color.LightCyan
        Me.Button_SetPlaylist_CH0.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_SetPlaylist_CH0.Location = New System.Drawing.Point(553, 263)
        Me.Button_SetPlaylist_CH0.Name = "Button_SetPlaylist_CH0"
        Me.Button_SetPlaylist_CH0.Size = New System.Drawing.Size(174, 29)
        Me.Button_SetPlaylist_CH0.TabIndex = 279
        Me.Button_SetPlaylist_CH0.Text = "Set playlist CH0"
        Me.ToolTip1.SetToolTip(Me.Button_SetPlaylist_CH0, "Set this CH0 setting to main window")
        Me.Button_SetPlaylist_CH0.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button15.Enabled = False
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ControlLight
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlLight
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Location = New System.Drawing.Point(12, 83)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(729, 224)
        Me.Button15.TabIndex = 386
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Cancel_playlist
        '
        Me.Cancel_playlist.Location = New System.Drawing.Point(602, 583)
        Me.Cancel_playlist.Name = "Cancel_playlist"
        Me.Cancel_playlist.Size = New System.Drawing.Size(139, 24)
        Me.Cancel_playlist.TabIndex = 390
        Me.Cancel_playlist.Text = "Close"
        Me.ToolTip1.SetToolTip(Me.Cancel_playlist, "Without Set to Main window, the change is ignored")
        Me.Cancel_playlist.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Meiryo UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 325)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 25)
        Me.Label1.TabIndex = 397
        Me.Label1.Text = "♪ CH1"
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button11.Enabled = False
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ControlLight
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlLight
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Location = New System.Drawing.Point(13, 348)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(729, 224)
        Me.Button11.TabIndex = 396
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button_SetPlaylist_11_20_CH0
        '
        Me.Button_SetPlaylist_11_20_CH0.BackColor = System.Drawing.Color.LightCyan
        Me.Button_SetPlaylist_11_20_CH0.DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.Button_SetPlaylist_11_20_CH0.Font = New System.Drawing.Font("Meiryo UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_SetPlaylist_11_20_CH0.Location = New System.Drawing.Point(17, 150)
        Me.Button_SetPlaylist_11_20_CH0.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_SetPlaylist_11_20_CH0.Name = "Button_SetPlaylist_11_20_CH0"
        Me.Button_SetPlaylist_11_20_CH0.Size = New System.Drawing.Size(104, 25)
        Me.Button_SetPlaylist_11_20_CH0.TabIndex = 400
        Me.Button_SetPlaylist_11_20_CH0.Text = "set 11-20"
        Me.ToolTip1.SetToolTip(Me.Button_SetPlaylist_11_20_CH0, "Set All 11-20")
        Me.Button_SetPlaylist_11_20_CH0.UseVisualStyleBackColor = False
        '
        'Button_ClearPlaylist_11_20_CH0
        '
        Me.Button_ClearPlaylist_11_20_CH0.BackColor = System.Drawing.Color.LavenderBlush
        Me.Button_ClearPlaylist_11_20_CH0.DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.Button_ClearPlaylist_11_20_CH0.Font = New System.Drawing.Font("Meiryo UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_ClearPlaylist_11_20_CH0.Location = New System.Drawing.Point(119, 150)
        Me.Button_ClearPlaylist_11_20_CH0.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_ClearPlaylist_11_20_CH0.Name = "Button_ClearPlaylist_11_20_CH0"
        Me.Button_ClearPlaylist_11_20_CH0.Size = New System.Drawing.Size(104, 25)
        Me.Button_ClearPlaylist_11_20_CH0.TabIndex = 399
        Me.Button_ClearPlaylist_11_20_CH0.Text = "clear 11-20"
        Me.ToolTip1.SetToolTip(Me.Button_ClearPlaylist_11_20_CH0, "Clear All 11-20")
        Me.Button_ClearPlaylist_11_20_CH0.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Meiryo UI", 7.8!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(20, 97)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(173, 18)
        Me.Label2.TabIndex = 407
        Me.Label2.Text = """Set / Clear"" line button"
        '
        'Button_SetPlaylist_01_10_CH0
        '
        Me.Button_SetPlaylist_01_10_CH0.BackColor = System.Drawing.Color.LightCyan
        Me.Button_SetPlaylist_01_10_CH0.DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.Button_SetPlaylist_01_10_CH0.Font = New System.Drawing.Font("Meiryo UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_SetPlaylist_01_10_CH0.Location = New System.Drawing.Point(17, 120)
        Me.Button_SetPlaylist_01_10_CH0.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_SetPlaylist_01_10_CH0.Name = "Button_SetPlaylist_01_10_CH0"
        Me.Button_SetPlaylist_01_10_CH0.Size = New System.Drawing.Size(104, 25)
        Me.Button_SetPlaylist_01_10_CH0.TabIndex = 409
        Me.Button_SetPlaylist_01_10_CH0.Text = "set  1-10"
        Me.ToolTip1.SetToolTip(Me.Button_SetPlaylist_01_10_CH0, "Set All 1-10")
        Me.Button_SetPlaylist_01_10_CH0.UseVisualStyleBackColor = False
        '
        'Button_ClearPlaylist_01_10_CH0
        '
        Me.Button_ClearPlaylist_01_10_CH0.BackColor = System.Drawing.Color.LavenderBlush
        Me.Button_ClearPlaylist_01_10_CH0.DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.Button_ClearPlaylist_01_10_CH0.Font = New System.Drawing.Font("Meiryo UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_ClearPlaylist_01_10_CH0.Location = New System.Drawing.Point(119, 120)
        Me.Button_ClearPlaylist_01_10_CH0.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_ClearPlaylist_01_10_CH0.Name = "Button_ClearPlaylist_01_10_CH0"
        Me.Button_ClearPlaylist_01_10_CH0.Size = New System.Drawing.Size(104, 25)
        Me.Button_ClearPlaylist_01_10_CH0.TabIndex = 408
        Me.Button_ClearPlaylist_01_10_CH0.Text = "clear  1-10"
        Me.ToolTip1.SetToolTip(Me.Button_ClearPlaylist_01_10_CH0, "Clear All 1-10")
        Me.Button_ClearPlaylist_01_10_CH0.UseVisualStyleBackColor = False
        '
        'Button_SetPlaylist_21_30_CH0
        '
        Me.Button_SetPlaylist_21_30_CH0.BackColor = System.Drawing.Color.LightCyan
        Me.Button_SetPlaylist_21_30_CH0.DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.Button_SetPlaylist_21_30_CH0.Font = New System.Drawing.Font("Meiryo UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_SetPlaylist_21_30_CH0.Location = New System.Drawing.Point(17, 178)
        Me.Button_SetPlaylist_21_30_CH0.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_SetPlaylist_21_30_CH0.Name = "Button_SetPlaylist_21_30_CH0"
        Me.Button_SetPlaylist_21_30_CH0.Size = New System.Drawing.Size(104, 25)
        Me.Button_SetPlaylist_21_30_CH0.TabIndex = 411
        Me.Button_SetPlaylist_21_30_CH0.Text = "set 21-30"
        Me.ToolTip1.SetToolTip(Me.Button_SetPlaylist_21_30_CH0, "Set All 21-30")
        Me.Button_SetPlaylist_21_30_CH0.UseVisualStyleBackColor = False
        '
        'Button_ClearPlaylist_21_30_CH0
        '
        Me.Button_ClearPlaylist_21_30_CH0.BackColor = System.Drawing.Color.LavenderBlush
        Me.Button_ClearPlaylist_21_30_CH0.DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.Button_ClearPlaylist_21_30_CH0.Font = New System.Drawing.Font("Meiryo UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_ClearPlaylist_21_30_CH0.Location = New System.Drawing.Point(119, 178)
        Me.Button_ClearPlaylist_21_30_CH0.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_ClearPlaylist_21_30_CH0.Name = "Button_ClearPlaylist_21_30_CH0"
        Me.Button_ClearPlaylist_21_30_CH0.Size = New System.Drawing.Size(104, 25)
        Me.Button_ClearPlaylist_21_30_CH0.TabIndex = 410
        Me.Button_ClearPlaylist_21_30_CH0.Text = "clear 21-30"
        Me.ToolTip1.SetToolTip(Me.Button_ClearPlaylist_21_30_CH0, "Clear All 21-30")
        Me.Button_ClearPlaylist_21_30_CH0.UseVisualStyleBackColor = False
        '
        'Button_SetPlaylist_31_40_CH0
        '
        Me.Button_SetPlaylist_31_40_CH0.BackColor = System.Drawing.Color.LightCyan
        Me.Button_SetPlaylist_31_40_CH0.DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.Button_SetPlaylist_31_40_CH0.Font = New System.Drawing.Font("Meiryo UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_SetPlaylist_31_40_CH0.Location = New System.Drawing.Point(17, 206)
        Me.Button_SetPlaylist_31_40_CH0.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_SetPlaylist_31_40_CH0.Name = "Button_SetPlaylist_31_40_CH0"
        Me.Button_SetPlaylist_31_40_CH0.Size = New System.Drawing.Size(104, 25)
        Me.Button_SetPlaylist_31_40_CH0.TabIndex = 413
        Me.Button_SetPlaylist_31_40_CH0.Text = "set 31-40"
        Me.ToolTip1.SetToolTip(Me.Button_SetPlaylist_31_40_CH0, "Set All 31-40")
        Me.Button_SetPlaylist_31_40_CH0.UseVisualStyleBackColor = False
        '
        'Button_ClearPlaylist_31_40_CH0
        '
        Me.Button_ClearPlaylist_31_40_CH0.BackColor = System.Drawing.Color.LavenderBlush
        Me.Button_ClearPlaylist_31_40_CH0.DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.Button_ClearPlaylist_31_40_CH0.Font = New System.Drawing.Font("Meiryo UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_ClearPlaylist_31_40_CH0.Location = New System.Drawing.Point(119, 206)
        Me.Button_ClearPlaylist_31_40_CH0.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_ClearPlaylist_31_40_CH0.Name = "Button_ClearPlaylist_31_40_CH0"
        Me.Button_ClearPlaylist_31_40_CH0.Size = New System.Drawing.Size(104, 25)
        Me.Button_ClearPlaylist_31_40_CH0.TabIndex = 412
        Me.Button_ClearPlaylist_31_40_CH0.Text = "clear 31-40"
        Me.ToolTip1.SetToolTip(Me.Button_ClearPlaylist_31_40_CH0, "Clear All 31-40")
        Me.Button_ClearPlaylist_31_40_CH0.UseVisualStyleBackColor = False
        '
        'Button_SetPlaylist_41_50_CH0
        '
        Me.Button_SetPlaylist_41_50_CH0.BackColor = System.Drawing.Color.LightCyan
        Me.Button_SetPlaylist_41_50_CH0.DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.Button_SetPlaylist_41_50_CH0.Font = New System.Drawing.Font("Meiryo UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_SetPlaylist_41_50_CH0.Location = New System.Drawing.Point(17, 234)
        Me.Button_SetPlaylist_41_50_CH0.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_SetPlaylist_41_50_CH0.Name = "Button_SetPlaylist_41_50_CH0"
        Me.Button_SetPlaylist_41_50_CH0.Size = New System.Drawing.Size(104, 25)
        Me.Button_SetPlaylist_41_50_CH0.TabIndex = 415
        Me.Button_SetPlaylist_41_50_CH0.Text = "set 41-50"
        Me.ToolTip1.SetToolTip(Me.Button_SetPlaylist_41_50_CH0, "Set All 41-50")
        Me.Button_SetPlaylist_41_50_CH0.UseVisualStyleBackColor = False
        '
        'Button_ClearPlaylist_41_50_CH0
        '
        Me.Button_ClearPlaylist_41_50_CH0.BackColor = System.Drawing.Color.LavenderBlush
        Me.Button_ClearPlaylist_41_50_CH0.DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.Button_ClearPlaylist_41_50_CH0.Font = New System.Drawing.Font("Meiryo UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_ClearPlaylist_41_50_CH0.Location = New System.Drawing.Point(119, 234)
        Me.Button_ClearPlaylist_41_50_CH0.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_ClearPlaylist_41_50_CH0.Name = "Button_ClearPlaylist_41_50_CH0"
        Me.Button_ClearPlaylist_41_50_CH0.Size = New System.Drawing.Size(104, 25)
        Me.Button_ClearPlaylist_41_50_CH0.TabIndex = 414
        Me.Button_ClearPlaylist_41_50_CH0.Text = "clear 41-50"
        Me.ToolTip1.SetToolTip(Me.Button_ClearPlaylist_41_50_CH0, "Clear All 41-50")
        Me.Button_ClearPlaylist_41_50_CH0.UseVisualStyleBackColor = False
        '
        'Button_SetPlaylist_41_50_CH1
        '
        Me.Button_SetPlaylist_41_50_CH1.BackColor = System.Drawing.Color.LightCyan
        Me.Button_SetPlaylist_41_50_CH1.DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.Button_SetPlaylist_41_50_CH1.Font = New System.Drawing.Font("Meiryo UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_SetPlaylist_41_50_CH1.Location = New System.Drawing.Point(18, 499)
        Me.Button_SetPlaylist_41_50_CH1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_SetPlaylist_41_50_CH1.Name = "Button_SetPlaylist_41_50_CH1"
        Me.Button_SetPlaylist_41_50_CH1.Size = New System.Drawing.Size(104, 25)
        Me.Button_SetPlaylist_41_50_CH1.TabIndex = 426
        Me.Button_SetPlaylist_41_50_CH1.Text = "set 41-50"
        Me.ToolTip1.SetToolTip(Me.Button_SetPlaylist_41_50_CH1, "Set All 41-50")
        Me.Button_SetPlaylist_41_50_CH1.UseVisualStyleBackColor = False
        '
        'Button_ClearPlaylist_41_50_CH1
        '
        Me.Button_ClearPlaylist_41_50_CH1.BackColor = System.Drawing.Color.LavenderBlush
        Me.Button_ClearPlaylist_41_50_CH1.DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.Button_ClearPlaylist_41_50_CH1.Font = New System.Drawing.Font("Meiryo UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_ClearPlaylist_41_50_CH1.Location = New System.Drawing.Point(120, 499)
        Me.Button_ClearPlaylist_41_50_CH1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_ClearPlaylist_41_50_CH1.Name = "Button_ClearPlaylist_41_50_CH1"
        Me.Button_ClearPlaylist_41_50_CH1.Size = New System.Drawing.Size(104, 25)
        Me.Button_ClearPlaylist_41_50_CH1.TabIndex = 425
        Me.Button_ClearPlaylist_41_50_CH1.Text = "clear 41-50"
        Me.ToolTip1.SetToolTip(Me.Button_ClearPlaylist_41_50_CH1, "Clear All 41-50")
        Me.Button_ClearPlaylist_41_50_CH1.UseVisualStyleBackColor = False
        '
        'Button_SetPlaylist_31_40_CH1
        '
        Me.Button_SetPlaylist_31_40_CH1.BackColor = System.Drawing.Color.LightCyan
        Me.Button_SetPlaylist_31_40_CH1.DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.Button_SetPlaylist_31_40_CH1.Font = New System.Drawing.Font("Meiryo UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_SetPlaylist_31_40_CH1.Location = New System.Drawing.Point(18, 471)
        Me.Button_SetPlaylist_31_40_CH1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_SetPlaylist_31_40_CH1.Name = "Button_SetPlaylist_31_40_CH1"
        Me.Button_SetPlaylist_31_40_CH1.Size = New System.Drawing.Size(104, 25)
        Me.Button_SetPlaylist_31_40_CH1.TabIndex = 424
        Me.Button_SetPlaylist_31_40_CH1.Text = "set 31-40"
        Me.ToolTip1.SetToolTip(Me.Button_SetPlaylist_31_40_CH1, "Set All 31-40")
        Me.Button_SetPlaylist_31_40_CH1.UseVisualStyleBackColor = False
        '
        'Button_ClearPlaylist_31_40_CH1
        '
        Me.Button_ClearPlaylist_31_40_CH1.BackColor = System.Drawing.Color.LavenderBlush
        Me.Button_ClearPlaylist_31_40_CH1.DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.Button_ClearPlaylist_31_40_CH1.Font = New System.Drawing.Font("Meiryo UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_ClearPlaylist_31_40_CH1.Location = New System.Drawing.Point(120, 471)
        Me.Button_ClearPlaylist_31_40_CH1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_ClearPlaylist_31_40_CH1.Name = "Button_ClearPlaylist_31_40_CH1"
        Me.Button_ClearPlaylist_31_40_CH1.Size = New System.Drawing.Size(104, 25)
        Me.Button_ClearPlaylist_31_40_CH1.TabIndex = 423
        Me.Button_ClearPlaylist_31_40_CH1.Text = "clear 31-40"
        Me.ToolTip1.SetToolTip(Me.Button_ClearPlaylist_31_40_CH1, "Clear All 31-40")
        Me.Button_ClearPlaylist_31_40_CH1.UseVisualStyleBackColor = False
        '
        'Button_SetPlaylist_21_30_CH1
        '
        Me.Button_SetPlaylist_21_30_CH1.BackColor = System.Drawing.Color.LightCyan
        Me.Button_SetPlaylist_21_30_CH1.DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.Button_SetPlaylist_21_30_CH1.Font = New System.Drawing.Font("Meiryo UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_SetPlaylist_21_30_CH1.Location = New System.Drawing.Point(18, 443)
        Me.Button_SetPlaylist_21_30_CH1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_SetPlaylist_21_30_CH1.Name = "Button_SetPlaylist_21_30_CH1"
        Me.Button_SetPlaylist_21_30_CH1.Size = New System.Drawing.Size(104, 25)
        Me.Button_SetPlaylist_21_30_CH1.TabIndex = 422
        Me.Button_SetPlaylist_21_30_CH1.Text = "set 21-30"
        Me.ToolTip1.SetToolTip(Me.Button_SetPlaylist_21_30_CH1, "Set All 21-30")
        Me.Button_SetPlaylist_21_30_CH1.UseVisualStyleBackColor = False
        '
        'Button_ClearPlaylist_21_30_CH1
        '
        Me.Button_ClearPlaylist_21_30_CH1.BackColor = System.Drawing.Color.LavenderBlush
        Me.Button_ClearPlaylist_21_30_CH1.DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.Button_ClearPlaylist_21_30_CH1.Font = New System.Drawing.Font("Meiryo UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_ClearPlaylist_21_30_CH1.Location = New System.Drawing.Point(120, 443)
        Me.Button_ClearPlaylist_21_30_CH1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_ClearPlaylist_21_30_CH1.Name = "Button_ClearPlaylist_21_30_CH1"
        Me.Button_ClearPlaylist_21_30_CH1.Size = New System.Drawing.Size(104, 25)
        Me.Button_ClearPlaylist_21_30_CH1.TabIndex = 421
        Me.Button_ClearPlaylist_21_30_CH1.Text = "clear 21-30"
        Me.ToolTip1.SetToolTip(Me.Button_ClearPlaylist_21_30_CH1, "Clear All 21-30")
        Me.Button_ClearPlaylist_21_30_CH1.UseVisualStyleBackColor = False
        '
        'Button_SetPlaylist_01_10_CH1
        '
        Me.Button_SetPlaylist_01_10_CH1.BackColor = System.Drawing.Color.LightCyan
        Me.Button_SetPlaylist_01_10_CH1.DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.Button_SetPlaylist_01_10_CH1.Font = New System.Drawing.Font("Meiryo UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_SetPlaylist_01_10_CH1.Location = New System.Drawing.Point(18, 385)
        Me.Button_SetPlaylist_01_10_CH1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_SetPlaylist_01_10_CH1.Name = "Button_SetPlaylist_01_10_CH1"
        Me.Button_SetPlaylist_01_10_CH1.Size = New System.Drawing.Size(104, 25)
        Me.Button_SetPlaylist_01_10_CH1.TabIndex = 420
        Me.Button_SetPlaylist_01_10_CH1.Text = "set  1-10"
        Me.ToolTip1.SetToolTip(Me.Button_SetPlaylist_01_10_CH1, "Set All 1-10")
        Me.Button_SetPlaylist_01_10_CH1.UseVisualStyleBackColor = False
        '
        'Button_ClearPlaylist_01_10_CH1
        '
        Me.Button_ClearPlaylist_01_10_CH1.BackColor = System.Drawing.Color.LavenderBlush
        Me.Button_ClearPlaylist_01_10_CH1.DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.Button_ClearPlaylist_01_10_CH1.Font = New System.Drawing.Font("Meiryo UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_ClearPlaylist_01_10_CH1.Location = New System.Drawing.Point(120, 385)
        Me.Button_ClearPlaylist_01_10_CH1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_ClearPlaylist_01_10_CH1.Name = "Button_ClearPlaylist_01_10_CH1"
        Me.Button_ClearPlaylist_01_10_CH1.Size = New System.Drawing.Size(104, 25)
        Me.Button_ClearPlaylist_01_10_CH1.TabIndex = 419
        Me.Button_ClearPlaylist_01_10_CH1.Text = "clear  1-10"
        Me.ToolTip1.SetToolTip(Me.Button_ClearPlaylist_01_10_CH1, "Clear All 1-10")
        Me.Button_ClearPlaylist_01_10_CH1.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Meiryo UI", 7.8!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(21, 362)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(173, 18)
        Me.Label3.TabIndex = 418
        Me.Label3.Text = """Set / Clear"" line button"
        '
        'Button_SetPlaylist_11_20_CH1
        '
        Me.Button_SetPlaylist_11_20_CH1.BackColor = System.Drawing.Color.LightCyan
        Me.Button_SetPlaylist_11_20_CH1.DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.Button_SetPlaylist_11_20_CH1.Font = New System.Drawing.Font("Meiryo UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_SetPlaylist_11_20_CH1.Location = New System.Drawing.Point(18, 415)
        Me.Button_SetPlaylist_11_20_CH1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_SetPlaylist_11_20_CH1.Name = "Button_SetPlaylist_11_20_CH1"
        Me.Button_SetPlaylist_11_20_CH1.Size = New System.Drawing.Size(104, 25)
        Me.Button_SetPlaylist_11_20_CH1.TabIndex = 417
        Me.Button_SetPlaylist_11_20_CH1.Text = "set 11-20"
        Me.ToolTip1.SetToolTip(Me.Button_SetPlaylist_11_20_CH1, "Set All 11-20")
        Me.Button_SetPlaylist_11_20_CH1.UseVisualStyleBackColor = False
        '
        'Button_ClearPlaylist_11_20_CH1
        '
        Me.Button_ClearPlaylist_11_20_CH1.BackColor = System.Drawing.Color.LavenderBlush
        Me.Button_ClearPlaylist_11_20_CH1.DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.Button_ClearPlaylist_11_20_CH1.Font = New System.Drawing.Font("Meiryo UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_ClearPlaylist_11_20_CH1.Location = New System.Drawing.Point(120, 415)
        Me.Button_ClearPlaylist_11_20_CH1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_ClearPlaylist_11_20_CH1.Name = "Button_ClearPlaylist_11_20_CH1"
        Me.Button_ClearPlaylist_11_20_CH1.Size = New System.Drawing.Size(104, 25)
        Me.Button_ClearPlaylist_11_20_CH1.TabIndex = 416
        Me.Button_ClearPlaylist_11_20_CH1.Text = "clear 11-20"
        Me.ToolTip1.SetToolTip(Me.Button_ClearPlaylist_11_20_CH1, "Clear All 11-20")
        Me.Button_ClearPlaylist_11_20_CH1.UseVisualStyleBackColor = False
        '
        'Playlist_Demo
        '
        Me.Playlist_Demo.Font = New System.Drawing.Font("Meiryo UI", 13.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Playlist_Demo.Location = New System.Drawing.Point(9, 20)
        Me.Playlist_Demo.Name = "Playlist_Demo"
        Me.Playlist_Demo.Size = New System.Drawing.Size(112, 30)
        Me.Playlist_Demo.TabIndex = 427
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Meiryo UI", 13.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(112, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(146, 30)
        Me.Label4.TabIndex = 428
        Me.Label4.Text = "playlist"
        '
        'set_playlist
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(761, 619)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Playlist_Demo)
        Me.Controls.Add(Me.Button_SetPlaylist_41_50_CH1)
        Me.Controls.Add(Me.Button_ClearPlaylist_41_50_CH1)
        Me.Controls.Add(Me.Button_SetPlaylist_31_40_CH1)
        Me.Controls.Add(Me.Button_ClearPlaylist_31_40_CH1)
        Me.Controls.Add(Me.Button_SetPlaylist_21_30_CH1)
        Me.Controls.Add(Me.Button_ClearPlaylist_21_30_CH1)
        Me.Controls.Add(Me.Button_SetPlaylist_01_10_CH1)
        Me.Controls.Add(Me.Button_ClearPlaylist_01_10_CH1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button_SetPlaylist_11_20_CH1)
        Me.Controls.Add(Me.Button_ClearPlaylist_11_20_CH1)
        Me.Controls.Add(Me.Button_SetPlaylist_41_50_CH0)
        Me.Controls.Add(Me.Button_ClearPlaylist_41_50_CH0)
        Me.Controls.Add(Me.Button_SetPlaylist_31_40_CH0)
        Me.Controls.Add(Me.Button_ClearPlaylist_31_40_CH0)
        Me.Controls.Add(Me.Button_SetPlaylist_21_30_CH0)
        Me.Controls.Add(Me.Button_ClearPlaylist_21_30_CH0)
        Me.Controls.Add(Me.Button_SetPlaylist_01_10_CH0)
        Me.Controls.Add(Me.Button_ClearPlaylist_01_10_CH0)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button_SetPlaylist_11_20_CH0)
        Me.Controls.Add(Me.Button_ClearPlaylist_11_20_CH0)
        Me.Controls.Add(Me.Cancel_playlist)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_50)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_49)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_48)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_47)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_46)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_45)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_44)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_43)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_42)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_41)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_40)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_39)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_38)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_37)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_36)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_35)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_34)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_33)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_32)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_31)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_30)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_29)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_28)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_27)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_26)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_25)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_24)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_23)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_22)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_21)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_20)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_19)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_18)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_17)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_16)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_15)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_14)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_13)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_12)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_11)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_10)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_9)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_8)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_7)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_6)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_5)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_4)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_3)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_2)
        Me.Controls.Add(Me.CheckBox0_playlist_CH1_1)
        Me.Controls.Add(Me.Button_SetPlaylist_CH1)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_50)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_49)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_48)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_47)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_46)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_45)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_44)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_43)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_42)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_41)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_40)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_39)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_38)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_37)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_36)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_35)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_34)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_33)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_32)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_31)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_30)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_29)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_28)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_27)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_26)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_25)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_24)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_23)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_22)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_21)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_20)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_19)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_18)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_17)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_16)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_15)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_14)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_13)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_12)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_11)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_10)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_9)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_8)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_7)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_6)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_5)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_4)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_3)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_2)
        Me.Controls.Add(Me.CheckBox0_playlist_CH0_1)
        Me.Controls.Add(Me.Button_SetPlaylist_CH0)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button11)
        Me.Name = "set_playlist"
        Me.Text = "Set Playlist"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
