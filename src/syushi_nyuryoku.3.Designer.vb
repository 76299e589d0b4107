Partial Class syushi_nyuryoku
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'TextBox_hiduke11
        '
        Me.TextBox_hiduke11.MaxLength = 4
        Me.TextBox_hiduke11.Multiline = True
        Me.TextBox_hiduke11.Name = "TextBox_hiduke11"
        Me.TextBox_hiduke11.ReadOnly = True
        Me.TextBox_hiduke11.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke11.TabIndex = 2001
        '
        'TextBox_syunyu10
        '
        Me.TextBox_syunyu10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu10.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syunyu10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syunyu10.Location = New System.Drawing.Point(659, 305)
        Me.TextBox_syunyu10.MaxLength = 7
        Me.TextBox_syunyu10.Multiline = True
        Me.TextBox_syunyu10.Name = "TextBox_syunyu10"
        Me.TextBox_syunyu10.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syunyu10.TabIndex = 1910
        Me.TextBox_syunyu10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu10
        '
        Me.TextBox_shisyutsu10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu10.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_shisyutsu10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_shisyutsu10.Location = New System.Drawing.Point(599, 305)
        Me.TextBox_shisyutsu10.MaxLength = 7
        Me.TextBox_shisyutsu10.Multiline = True
        Me.TextBox_shisyutsu10.Name = "TextBox_shisyutsu10"
        Me.TextBox_shisyutsu10.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_shisyutsu10.TabIndex = 1909
        Me.TextBox_shisyutsu10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou10
        '
        Me.TextBox_daibangou10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou10.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_daibangou10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou10.Location = New System.Drawing.Point(509, 305)
        Me.TextBox_daibangou10.MaxLength = 4
        Me.TextBox_daibangou10.Multiline = True
        Me.TextBox_daibangou10.Name = "TextBox_daibangou10"
        Me.TextBox_daibangou10.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_daibangou10.TabIndex = 1908
        Me.TextBox_daibangou10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke10
        '
        Me.TextBox_hiduke10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke10.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_hiduke10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_hiduke10.Location = New System.Drawing.Point(79, 305)
        Me.TextBox_hiduke10.MaxLength = 4
        Me.TextBox_hiduke10.Multiline = True
        Me.TextBox_hiduke10.Name = "TextBox_hiduke10"
        Me.TextBox_hiduke10.ReadOnly = True
        Me.TextBox_hiduke10.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke10.TabIndex = 1901
        '
        'TextBox_bikou18
        '
        Me.TextBox_bikou18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bikou18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bikou18.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bikou18.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_bikou18.Location = New System.Drawing.Point(849, 473)
        Me.TextBox_bikou18.MaxLength = 100
        Me.TextBox_bikou18.Multiline = True
        Me.TextBox_bikou18.Name = "TextBox_bikou18"
        Me.TextBox_bikou18.Size = New System.Drawing.Size(135, 21)
        Me.TextBox_bikou18.TabIndex = 2714
        '
        'TextBox_kadoujikan_fun18
        '
        Me.TextBox_kadoujikan_fun18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun18.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_fun18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_fun18.Location = New System.Drawing.Point(819, 473)
        Me.TextBox_kadoujikan_fun18.MaxLength = 2
        Me.TextBox_kadoujikan_fun18.Multiline = True
        Me.TextBox_kadoujikan_fun18.Name = "TextBox_kadoujikan_fun18"
        Me.TextBox_kadoujikan_fun18.ReadOnly = True
        Me.TextBox_kadoujikan_fun18.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun18.TabIndex = 2713
        Me.TextBox_kadoujikan_fun18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan18
        '
        Me.TextBox_kadoujikan_jikan18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan18.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_jikan18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_jikan18.Location = New System.Drawing.Point(779, 473)
        Me.TextBox_kadoujikan_jikan18.MaxLength = 2
        Me.TextBox_kadoujikan_jikan18.Multiline = True
        Me.TextBox_kadoujikan_jikan18.Name = "TextBox_kadoujikan_jikan18"
        Me.TextBox_kadoujikan_jikan18.ReadOnly = True
        Me.TextBox_kadoujikan_jikan18.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kadoujikan_jikan18.TabIndex = 2712
        Me.TextBox_kadoujikan_jikan18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bikou17
        '
        Me.TextBox_bikou17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bikou17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bikou17.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bikou17.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_bikou17.Location = New System.Drawing.Point(849, 452)
        Me.TextBox_bikou17.MaxLength = 100
        Me.TextBox_bikou17.Multiline = True
        Me.TextBox_bikou17.Name = "TextBox_bikou17"
        Me.TextBox_bikou17.Size = New System.Drawing.Size(135, 21)
        Me.TextBox_bikou17.TabIndex = 2614
        '
        'TextBox_kadoujikan_fun17
        '
        Me.TextBox_kadoujikan_fun17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun17.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_fun17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_fun17.Location = New System.Drawing.Point(819, 452)
        Me.TextBox_kadoujikan_fun17.MaxLength = 2
        Me.TextBox_kadoujikan_fun17.Multiline = True
        Me.TextBox_kadoujikan_fun17.Name = "TextBox_kadoujikan_fun17"
        Me.TextBox_kadoujikan_fun17.ReadOnly = True
        Me.TextBox_kadoujikan_fun17.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun17.TabIndex = 2613
        Me.TextBox_kadoujikan_fun17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan17
        '
        Me.TextBox_kadoujikan_jikan17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan17.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_jikan17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_jikan17.Location = New System.Drawing.Point(779, 452)
        Me.TextBox_kadoujikan_jikan17.MaxLength = 2
        Me.TextBox_kadoujikan_jikan17.Multiline = True
        Me.TextBox_kadoujikan_jikan17.Name = "TextBox_kadoujikan_jikan17"
        Me.TextBox_kadoujikan_jikan17.ReadOnly = True
        Me.TextBox_kadoujikan_jikan17.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kadoujikan_jikan17.TabIndex = 2612
        Me.TextBox_kadoujikan_jikan17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bikou16
        '
        Me.TextBox_bikou16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bikou16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bikou16.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bikou16.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_bikou16.Location = New System.Drawing.Point(849, 431)
        Me.TextBox_bikou16.MaxLength = 100
        Me.TextBox_bikou16.Multiline = True
        Me.TextBox_bikou16.Name = "TextBox_bikou16"
        Me.TextBox_bikou16.Size = New System.Drawing.Size(135, 21)
        Me.TextBox_bikou16.TabIndex = 2514
        '
        'TextBox_kadoujikan_fun16
        '
        Me.TextBox_kadoujikan_fun16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun16.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_fun16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_fun16.Location = New System.Drawing.Point(819, 431)
        Me.TextBox_kadoujikan_fun16.MaxLength = 2
        Me.TextBox_kadoujikan_fun16.Multiline = True
        Me.TextBox_kadoujikan_fun16.Name = "TextBox_kadoujikan_fun16"
        Me.TextBox_kadoujikan_fun16.ReadOnly = True
        Me.TextBox_kadoujikan_fun16.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun16.TabIndex = 2513
        Me.TextBox_kadoujikan_fun16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan16
        '
        Me.TextBox_kadoujikan_jikan16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan16.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_jikan16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_jikan16.Location = New System.Drawing.Point(779, 431)
        Me.TextBox_kadoujikan_jikan16.MaxLength = 2
        Me.TextBox_kadoujikan_jikan16.Multiline = True
        Me.TextBox_kadoujikan_jikan16.Name = "TextBox_kadoujikan_jikan16"
        Me.TextBox_kadoujikan_jikan16.ReadOnly = True
        Me.TextBox_kadoujikan_jikan16.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kadoujikan_jikan16.TabIndex = 2512
        Me.TextBox_kadoujikan_jikan16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bikou15
        '
        Me.TextBox_bikou15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bikou15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bikou15.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bikou15.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_bikou15.Location = New System.Drawing.Point(849, 410)
        Me.TextBox_bikou15.MaxLength = 100
        Me.TextBox_bikou15.Multiline = True
        Me.TextBox_bikou15.Name = "TextBox_bikou15"
        Me.TextBox_bikou15.Size = New System.Drawing.Size(135, 21)
        Me.TextBox_bikou15.TabIndex = 2414
        '
        'TextBox_kadoujikan_fun15
        '
        Me.TextBox_kadoujikan_fun15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun15.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_fun15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_fun15.Location = New System.Drawing.Point(819, 410)
        Me.TextBox_kadoujikan_fun15.MaxLength = 2
        Me.TextBox_kadoujikan_fun15.Multiline = True
        Me.TextBox_kadoujikan_fun15.Name = "TextBox_kadoujikan_fun15"
        Me.TextBox_kadoujikan_fun15.ReadOnly = True
        Me.TextBox_kadoujikan_fun15.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun15.TabIndex = 2413
        Me.TextBox_kadoujikan_fun15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan15
        '
        Me.TextBox_kadoujikan_jikan15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan15.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_jikan15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_jikan15.Location = New System.Drawing.Point(779, 410)
        Me.TextBox_kadoujikan_jikan15.MaxLength = 2
        Me.TextBox_kadoujikan_jikan15.Multiline = True
        Me.TextBox_kadoujikan_jikan15.Name = "TextBox_kadoujikan_jikan15"
        Me.TextBox_kadoujikan_jikan15.ReadOnly = True
        Me.TextBox_kadoujikan_jikan15.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kadoujikan_jikan15.TabIndex = 2412
        Me.TextBox_kadoujikan_jikan15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bikou14
        '
        Me.TextBox_bikou14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bikou14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bikou14.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bikou14.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_bikou14.Location = New System.Drawing.Point(849, 389)
        Me.TextBox_bikou14.MaxLength = 100
        Me.TextBox_bikou14.Multiline = True
        Me.TextBox_bikou14.Name = "TextBox_bikou14"
        Me.TextBox_bikou14.Size = New System.Drawing.Size(135, 21)
        Me.TextBox_bikou14.TabIndex = 2314
        '
        'TextBox_kadoujikan_fun14
        '
        Me.TextBox_kadoujikan_fun14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun14.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_fun14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_fun14.Location = New System.Drawing.Point(819, 389)
        Me.TextBox_kadoujikan_fun14.MaxLength = 2
        Me.TextBox_kadoujikan_fun14.Multiline = True
        Me.TextBox_kadoujikan_fun14.Name = "TextBox_kadoujikan_fun14"
        Me.TextBox_kadoujikan_fun14.ReadOnly = True
        Me.TextBox_kadoujikan_fun14.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun14.TabIndex = 2313
        Me.TextBox_kadoujikan_fun14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan14
        '
        Me.TextBox_kadoujikan_jikan14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan14.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_jikan14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_jikan14.Location = New System.Drawing.Point(779, 389)
        Me.TextBox_kadoujikan_jikan14.MaxLength = 2
        Me.TextBox_kadoujikan_jikan14.Multiline = True
        Me.TextBox_kadoujikan_jikan14.Name = "TextBox_kadoujikan_jikan14"
        Me.TextBox_kadoujikan_jikan14.ReadOnly = True
        Me.TextBox_kadoujikan_jikan14.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kadoujikan_jikan14.TabIndex = 2312
        Me.TextBox_kadoujikan_jikan14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bikou13
        '
        Me.TextBox_bikou13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bikou13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bikou13.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bikou13.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_bikou13.Location = New System.Drawing.Point(849, 368)
        Me.TextBox_bikou13.MaxLength = 100
        Me.TextBox_bikou13.Multiline = True
        Me.TextBox_bikou13.Name = "TextBox_bikou13"
        Me.TextBox_bikou13.Size = New System.Drawing.Size(135, 21)
        Me.TextBox_bikou13.TabIndex = 2214
        '
        'TextBox_kadoujikan_fun13
        '
        Me.TextBox_kadoujikan_fun13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun13.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_fun13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_fun13.Location = New System.Drawing.Point(819, 368)
        Me.TextBox_kadoujikan_fun13.MaxLength = 2
        Me.TextBox_kadoujikan_fun13.Multiline = True
        Me.TextBox_kadoujikan_fun13.Name = "TextBox_kadoujikan_fun13"
        Me.TextBox_kadoujikan_fun13.ReadOnly = True
        Me.TextBox_kadoujikan_fun13.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun13.TabIndex = 2213
        Me.TextBox_kadoujikan_fun13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan13
        '
        Me.TextBox_kadoujikan_jikan13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan13.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_jikan13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_jikan13.Location = New System.Drawing.Point(779, 368)
        Me.TextBox_kadoujikan_jikan13.MaxLength = 2
        Me.TextBox_kadoujikan_jikan13.Multiline = True
        Me.TextBox_kadoujikan_jikan13.Name = "TextBox_kadoujikan_jikan13"
        Me.TextBox_kadoujikan_jikan13.ReadOnly = True
        Me.TextBox_kadoujikan_jikan13.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kadoujikan_jikan13.TabIndex = 2212
        Me.TextBox_kadoujikan_jikan13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bikou12
        '
        Me.TextBox_bikou12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bikou12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bikou12.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bikou12.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_bikou12.Location = New System.Drawing.Point(849, 347)
        Me.TextBox_bikou12.MaxLength = 100
        Me.TextBox_bikou12.Multiline = True
        Me.TextBox_bikou12.Name = "TextBox_bikou12"
        Me.TextBox_bikou12.Size = New System.Drawing.Size(135, 21)
        Me.TextBox_bikou12.TabIndex = 2114
        '
        'TextBox_kadoujikan_fun12
        '
        Me.TextBox_kadoujikan_fun12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun12.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_fun12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_fun12.Location = New System.Drawing.Point(819, 347)
        Me.TextBox_kadoujikan_fun12.MaxLength = 2
        Me.TextBox_kadoujikan_fun12.Multiline = True
        Me.TextBox_kadoujikan_fun12.Name = "TextBox_kadoujikan_fun12"
        Me.TextBox_kadoujikan_fun12.ReadOnly = True
        Me.TextBox_kadoujikan_fun12.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun12.TabIndex = 2113
        Me.TextBox_kadoujikan_fun12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan12
        '
        Me.TextBox_kadoujikan_jikan12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan12.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_jikan12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_jikan12.Location = New System.Drawing.Point(779, 347)
        Me.TextBox_kadoujikan_jikan12.MaxLength = 2
        Me.TextBox_kadoujikan_jikan12.Multiline = True
        Me.TextBox_kadoujikan_jikan12.Name = "TextBox_kadoujikan_jikan12"
        Me.TextBox_kadoujikan_jikan12.ReadOnly = True
        Me.TextBox_kadoujikan_jikan12.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kadoujikan_jikan12.TabIndex = 2112
        Me.TextBox_kadoujikan_jikan12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bikou11
        '
        Me.TextBox_bikou11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bikou11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bikou11.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bikou11.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_bikou11.Location = New System.Drawing.Point(849, 326)
        Me.TextBox_bikou11.MaxLength = 100
        Me.TextBox_bikou11.Multiline = True
        Me.TextBox_bikou11.Name = "TextBox_bikou11"
        Me.TextBox_bikou11.Size = New System.Drawing.Size(135, 21)
        Me.TextBox_bikou11.TabIndex = 2014
        '
        'TextBox_kadoujikan_fun11
        '
        Me.TextBox_kadoujikan_fun11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun11.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_fun11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_fun11.Location = New System.Drawing.Point(819, 326)
        Me.TextBox_kadoujikan_fun11.MaxLength = 2
        Me.TextBox_kadoujikan_fun11.Multiline = True
        Me.TextBox_kadoujikan_fun11.Name = "TextBox_kadoujikan_fun11"
        Me.TextBox_kadoujikan_fun11.ReadOnly = True
        Me.TextBox_kadoujikan_fun11.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun11.TabIndex = 2013
        Me.TextBox_kadoujikan_fun11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan11
        '
        Me.TextBox_kadoujikan_jikan11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan11.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_jikan11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_jikan11.Location = New System.Drawing.Point(779, 326)
        Me.TextBox_kadoujikan_jikan11.MaxLength = 2
        Me.TextBox_kadoujikan_jikan11.Multiline = True
        Me.TextBox_kadoujikan_jikan11.Name = "TextBox_kadoujikan_jikan11"
        Me.TextBox_kadoujikan_jikan11.ReadOnly = True
        Me.TextBox_kadoujikan_jikan11.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kadoujikan_jikan11.TabIndex = 2012
        Me.TextBox_kadoujikan_jikan11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bikou10
        '
        Me.TextBox_bikou10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bikou10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bikou10.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bikou10.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_bikou10.Location = New System.Drawing.Point(849, 305)
        Me.TextBox_bikou10.MaxLength = 100
        Me.TextBox_bikou10.Multiline = True
        Me.TextBox_bikou10.Name = "TextBox_bikou10"
        Me.TextBox_bikou10.Size = New System.Drawing.Size(135, 21)
        Me.TextBox_bikou10.TabIndex = 1914
        '
        'TextBox_kadoujikan_fun10
        '
        Me.TextBox_kadoujikan_fun10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun10.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_fun10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_fun10.Location = New System.Drawing.Point(819, 305)
        Me.TextBox_kadoujikan_fun10.MaxLength = 2
        Me.TextBox_kadoujikan_fun10.Multiline = True
        Me.TextBox_kadoujikan_fun10.Name = "TextBox_kadoujikan_fun10"
        Me.TextBox_kadoujikan_fun10.ReadOnly = True
        Me.TextBox_kadoujikan_fun10.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun10.TabIndex = 1913
        Me.TextBox_kadoujikan_fun10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan10
        '
        Me.TextBox_kadoujikan_jikan10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan10.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_jikan10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_jikan10.Location = New System.Drawing.Point(779, 305)
        Me.TextBox_kadoujikan_jikan10.MaxLength = 2
        Me.TextBox_kadoujikan_jikan10.Multiline = True
        Me.TextBox_kadoujikan_jikan10.Name = "TextBox_kadoujikan_jikan10"
        Me.TextBox_kadoujikan_jikan10.ReadOnly = True
        Me.TextBox_kadoujikan_jikan10.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kadoujikan_jikan10.TabIndex = 1912
        Me.TextBox_kadoujikan_jikan10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bikou20
        '
        Me.TextBox_bikou20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bikou20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bikou20.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bikou20.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_bikou20.Location = New System.Drawing.Point(849, 515)
        Me.TextBox_bikou20.MaxLength = 100
        Me.TextBox_bikou20.Multiline = True
        Me.TextBox_bikou20.Name = "TextBox_bikou20"
        Me.TextBox_bikou20.Size = New System.Drawing.Size(135, 21)
        Me.TextBox_bikou20.TabIndex = 2914
        '
        'TextBox_kadoujikan_fun20
        '
        Me.TextBox_kadoujikan_fun20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun20.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_fun20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_fun20.Location = New System.Drawing.Point(819, 515)
        Me.TextBox_kadoujikan_fun20.MaxLength = 2
        Me.TextBox_kadoujikan_fun20.Multiline = True
        Me.TextBox_kadoujikan_fun20.Name = "TextBox_kadoujikan_fun20"
        Me.TextBox_kadoujikan_fun20.ReadOnly = True
        Me.TextBox_kadoujikan_fun20.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun20.TabIndex = 2913
        Me.TextBox_kadoujikan_fun20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan20
        '
        Me.TextBox_kadoujikan_jikan20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan20.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_jikan20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_jikan20.Location = New System.Drawing.Point(779, 515)
        Me.TextBox_kadoujikan_jikan20.MaxLength = 2
        Me.TextBox_kadoujikan_jikan20.Multiline = True
        Me.TextBox_kadoujikan_jikan20.Name = "TextBox_kadoujikan_jikan20"
        Me.TextBox_kadoujikan_jikan20.ReadOnly = True
        Me.TextBox_kadoujikan_jikan20.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kadoujikan_jikan20.TabIndex = 2912
        Me.TextBox_kadoujikan_jikan20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bikou19
        '
        Me.TextBox_bikou19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bikou19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bikou19.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bikou19.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_bikou19.Location = New System.Drawing.Point(849, 494)
        Me.TextBox_bikou19.MaxLength = 100
        Me.TextBox_bikou19.Multiline = True
        Me.TextBox_bikou19.Name = "TextBox_bikou19"
        Me.TextBox_bikou19.Size = New System.Drawing.Size(135, 21)
        Me.TextBox_bikou19.TabIndex = 2814
        '
        'TextBox_kadoujikan_fun19
        '
        Me.TextBox_kadoujikan_fun19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun19.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_fun19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_fun19.Location = New System.Drawing.Point(819, 494)
        Me.TextBox_kadoujikan_fun19.MaxLength = 2
        Me.TextBox_kadoujikan_fun19.Multiline = True
        Me.TextBox_kadoujikan_fun19.Name = "TextBox_kadoujikan_fun19"
        Me.TextBox_kadoujikan_fun19.ReadOnly = True
        Me.TextBox_kadoujikan_fun19.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun19.TabIndex = 2813
        Me.TextBox_kadoujikan_fun19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan19
        '
        Me.TextBox_kadoujikan_jikan19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan19.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_jikan19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_jikan19.Location = New System.Drawing.Point(779, 494)
        Me.TextBox_kadoujikan_jikan19.MaxLength = 2
        Me.TextBox_kadoujikan_jikan19.Multiline = True
        Me.TextBox_kadoujikan_jikan19.Name = "TextBox_kadoujikan_jikan19"
        Me.TextBox_kadoujikan_jikan19.ReadOnly = True
        Me.TextBox_kadoujikan_jikan19.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kadoujikan_jikan19.TabIndex = 2812
        Me.TextBox_kadoujikan_jikan19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi20
        '
        Me.TextBox_syushi20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi20.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushi20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syushi20.Location = New System.Drawing.Point(719, 515)
        Me.TextBox_syushi20.MaxLength = 10
        Me.TextBox_syushi20.Multiline = True
        Me.TextBox_syushi20.Name = "TextBox_syushi20"
        Me.TextBox_syushi20.ReadOnly = True
        Me.TextBox_syushi20.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syushi20.TabIndex = 2911
        Me.TextBox_syushi20.TabStop = False
        Me.TextBox_syushi20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi19
        '
        Me.TextBox_syushi19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi19.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushi19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syushi19.Location = New System.Drawing.Point(719, 494)
        Me.TextBox_syushi19.MaxLength = 10
        Me.TextBox_syushi19.Multiline = True
        Me.TextBox_syushi19.Name = "TextBox_syushi19"
        Me.TextBox_syushi19.ReadOnly = True
        Me.TextBox_syushi19.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syushi19.TabIndex = 2811
        Me.TextBox_syushi19.TabStop = False
        Me.TextBox_syushi19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu20
        '
        Me.TextBox_syunyu20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu20.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syunyu20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syunyu20.Location = New System.Drawing.Point(659, 515)
        Me.TextBox_syunyu20.MaxLength = 7
        Me.TextBox_syunyu20.Multiline = True
        Me.TextBox_syunyu20.Name = "TextBox_syunyu20"
        Me.TextBox_syunyu20.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syunyu20.TabIndex = 2910
        Me.TextBox_syunyu20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu20
        '
        Me.TextBox_shisyutsu20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu20.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_shisyutsu20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_shisyutsu20.Location = New System.Drawing.Point(599, 515)
        Me.TextBox_shisyutsu20.MaxLength = 7
        Me.TextBox_shisyutsu20.Multiline = True
        Me.TextBox_shisyutsu20.Name = "TextBox_shisyutsu20"
        Me.TextBox_shisyutsu20.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_shisyutsu20.TabIndex = 2909
        Me.TextBox_shisyutsu20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou20
        '
        Me.TextBox_daibangou20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou20.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_daibangou20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou20.Location = New System.Drawing.Point(509, 515)
        Me.TextBox_daibangou20.MaxLength = 4
        Me.TextBox_daibangou20.Multiline = True
        Me.TextBox_daibangou20.Name = "TextBox_daibangou20"
        Me.TextBox_daibangou20.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_daibangou20.TabIndex = 2908
        Me.TextBox_daibangou20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu19
        '
        Me.TextBox_syunyu19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu19.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syunyu19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syunyu19.Location = New System.Drawing.Point(659, 494)
        Me.TextBox_syunyu19.MaxLength = 7
        Me.TextBox_syunyu19.Multiline = True
        Me.TextBox_syunyu19.Name = "TextBox_syunyu19"
        Me.TextBox_syunyu19.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syunyu19.TabIndex = 2810
        Me.TextBox_syunyu19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu19
        '
        Me.TextBox_shisyutsu19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu19.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_shisyutsu19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_shisyutsu19.Location = New System.Drawing.Point(599, 494)
        Me.TextBox_shisyutsu19.MaxLength = 7
        Me.TextBox_shisyutsu19.Multiline = True
        Me.TextBox_shisyutsu19.Name = "TextBox_shisyutsu19"
        Me.TextBox_shisyutsu19.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_shisyutsu19.TabIndex = 2809
        Me.TextBox_shisyutsu19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou19
        '
        Me.TextBox_daibangou19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou19.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_daibangou19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou19.Location = New System.Drawing.Point(509, 494)
        Me.TextBox_daibangou19.MaxLength = 4
        Me.TextBox_daibangou19.Multiline = True
        Me.TextBox_daibangou19.Name = "TextBox_daibangou19"
        Me.TextBox_daibangou19.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_daibangou19.TabIndex = 2808
        Me.TextBox_daibangou19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke20
        '
        Me.TextBox_hiduke20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke20.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_hiduke20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_hiduke20.Location = New System.Drawing.Point(79, 515)
        Me.TextBox_hiduke20.MaxLength = 4
        Me.TextBox_hiduke20.Multiline = True
        Me.TextBox_hiduke20.Name = "TextBox_hiduke20"
        Me.TextBox_hiduke20.ReadOnly = True
        Me.TextBox_hiduke20.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke20.TabIndex = 2901
        '
        'TextBox_hiduke19
        '
        Me.TextBox_hiduke19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke19.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_hiduke19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_hiduke19.Location = New System.Drawing.Point(79, 494)
        Me.TextBox_hiduke19.MaxLength = 4
        Me.TextBox_hiduke19.Multiline = True
        Me.TextBox_hiduke19.Name = "TextBox_hiduke19"
        Me.TextBox_hiduke19.ReadOnly = True
        Me.TextBox_hiduke19.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke19.TabIndex = 2801
        '
        'Button_gyousounyu
        '
        Me.Button_gyousounyu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_gyousounyu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_gyousounyu.ForeColor = System.Drawing.Color.White
        Me.Button_gyousounyu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_gyousounyu.Location = New System.Drawing.Point(668, 584)
        Me.Button_gyousounyu.Name = "Button_gyousounyu"
        Me.Button_gyousounyu.Size = New System.Drawing.Size(111, 25)
        Me.Button_gyousounyu.TabIndex = 3004
        Me.Button_gyousounyu.Text = "行挿入"
        Me.Button_gyousounyu.UseVisualStyleBackColor = False
        '
        'Button_gyousakujyo
        '
        Me.Button_gyousakujyo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_gyousakujyo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_gyousakujyo.ForeColor = System.Drawing.Color.White
        Me.Button_gyousakujyo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_gyousakujyo.Location = New System.Drawing.Point(557, 584)
        Me.Button_gyousakujyo.Name = "Button_gyousakujyo"
        Me.Button_gyousakujyo.Size = New System.Drawing.Size(111, 25)
        Me.Button_gyousakujyo.TabIndex = 3003
        Me.Button_gyousakujyo.Text = "行削除"
        Me.Button_gyousakujyo.UseVisualStyleBackColor = False
        '
        'TextBox_kisyukubun20
        '
        Me.TextBox_kisyukubun20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun20.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyukubun20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun20.Location = New System.Drawing.Point(444, 515)
        Me.TextBox_kisyukubun20.MaxLength = 100
        Me.TextBox_kisyukubun20.Multiline = True
        Me.TextBox_kisyukubun20.Name = "TextBox_kisyukubun20"
        Me.TextBox_kisyukubun20.ReadOnly = True
        Me.TextBox_kisyukubun20.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun20.TabIndex = 2907
        Me.TextBox_kisyukubun20.TabStop = False
        '
        'TextBox_kisyukubun19
        '
        Me.TextBox_kisyukubun19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun19.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyukubun19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun19.Location = New System.Drawing.Point(444, 494)
        Me.TextBox_kisyukubun19.MaxLength = 100
        Me.TextBox_kisyukubun19.Multiline = True
        Me.TextBox_kisyukubun19.Name = "TextBox_kisyukubun19"
        Me.TextBox_kisyukubun19.ReadOnly = True
        Me.TextBox_kisyukubun19.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun19.TabIndex = 2807
        Me.TextBox_kisyukubun19.TabStop = False
        '
        'TextBox_kisyukubun18
        '
        Me.TextBox_kisyukubun18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun18.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyukubun18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun18.Location = New System.Drawing.Point(444, 473)
        Me.TextBox_kisyukubun18.MaxLength = 100
        Me.TextBox_kisyukubun18.Multiline = True
        Me.TextBox_kisyukubun18.Name = "TextBox_kisyukubun18"
        Me.TextBox_kisyukubun18.ReadOnly = True
        Me.TextBox_kisyukubun18.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun18.TabIndex = 2707
        Me.TextBox_kisyukubun18.TabStop = False
        '
        'TextBox_kisyukubun17
        '
        Me.TextBox_kisyukubun17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun17.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyukubun17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun17.Location = New System.Drawing.Point(444, 452)
        Me.TextBox_kisyukubun17.MaxLength = 100
        Me.TextBox_kisyukubun17.Multiline = True
        Me.TextBox_kisyukubun17.Name = "TextBox_kisyukubun17"
        Me.TextBox_kisyukubun17.ReadOnly = True
        Me.TextBox_kisyukubun17.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun17.TabIndex = 2607
        Me.TextBox_kisyukubun17.TabStop = False
        '
        'TextBox_kisyukubun16
        '
        Me.TextBox_kisyukubun16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun16.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyukubun16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun16.Location = New System.Drawing.Point(444, 431)
        Me.TextBox_kisyukubun16.MaxLength = 100
        Me.TextBox_kisyukubun16.Multiline = True
        Me.TextBox_kisyukubun16.Name = "TextBox_kisyukubun16"
        Me.TextBox_kisyukubun16.ReadOnly = True
        Me.TextBox_kisyukubun16.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun16.TabIndex = 2507
        Me.TextBox_kisyukubun16.TabStop = False
        '
        'TextBox_kisyukubun15
        '
        Me.TextBox_kisyukubun15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun15.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyukubun15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun15.Location = New System.Drawing.Point(444, 410)
        Me.TextBox_kisyukubun15.MaxLength = 100
        Me.TextBox_kisyukubun15.Multiline = True
        Me.TextBox_kisyukubun15.Name = "TextBox_kisyukubun15"
        Me.TextBox_kisyukubun15.ReadOnly = True
        Me.TextBox_kisyukubun15.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun15.TabIndex = 2407
        Me.TextBox_kisyukubun15.TabStop = False
        '
        'TextBox_kisyukubun14
        '
        Me.TextBox_kisyukubun14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun14.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyukubun14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun14.Location = New System.Drawing.Point(444, 389)
        Me.TextBox_kisyukubun14.MaxLength = 100
        Me.TextBox_kisyukubun14.Multiline = True
        Me.TextBox_kisyukubun14.Name = "TextBox_kisyukubun14"
        Me.TextBox_kisyukubun14.ReadOnly = True
        Me.TextBox_kisyukubun14.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun14.TabIndex = 2307
        Me.TextBox_kisyukubun14.TabStop = False
        '
        'TextBox_kisyukubun13
        '
        Me.TextBox_kisyukubun13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun13.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyukubun13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun13.Location = New System.Drawing.Point(444, 368)
        Me.TextBox_kisyukubun13.MaxLength = 100
        Me.TextBox_kisyukubun13.Multiline = True
        Me.TextBox_kisyukubun13.Name = "TextBox_kisyukubun13"
        Me.TextBox_kisyukubun13.ReadOnly = True
        Me.TextBox_kisyukubun13.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun13.TabIndex = 2207
        Me.TextBox_kisyukubun13.TabStop = False
        '
        'TextBox_kisyukubun12
        '
        Me.TextBox_kisyukubun12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun12.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyukubun12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun12.Location = New System.Drawing.Point(444, 347)
        Me.TextBox_kisyukubun12.MaxLength = 100
        Me.TextBox_kisyukubun12.Multiline = True
        Me.TextBox_kisyukubun12.Name = "TextBox_kisyukubun12"
        Me.TextBox_kisyukubun12.ReadOnly = True
        Me.TextBox_kisyukubun12.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun12.TabIndex = 2107
        Me.TextBox_kisyukubun12.TabStop = False
        '
        'TextBox_kisyukubun11
        '
        Me.TextBox_kisyukubun11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun11.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyukubun11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun11.Location = New System.Drawing.Point(444, 326)
        Me.TextBox_kisyukubun11.MaxLength = 100
        Me.TextBox_kisyukubun11.Multiline = True
        Me.TextBox_kisyukubun11.Name = "TextBox_kisyukubun11"
        Me.TextBox_kisyukubun11.ReadOnly = True
        Me.TextBox_kisyukubun11.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun11.TabIndex = 2007
        Me.TextBox_kisyukubun11.TabStop = False
        '
        'TextBox_kisyukubun10
        '
        Me.TextBox_kisyukubun10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun10.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyukubun10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun10.Location = New System.Drawing.Point(444, 305)
        Me.TextBox_kisyukubun10.MaxLength = 100
        Me.TextBox_kisyukubun10.Multiline = True
        Me.TextBox_kisyukubun10.Name = "TextBox_kisyukubun10"
        Me.TextBox_kisyukubun10.ReadOnly = True
        Me.TextBox_kisyukubun10.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun10.TabIndex = 1907
        Me.TextBox_kisyukubun10.TabStop = False
        '
        'TextBox_kisyukubun9
        '
        Me.TextBox_kisyukubun9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun9.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyukubun9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun9.Location = New System.Drawing.Point(444, 284)
        Me.TextBox_kisyukubun9.MaxLength = 100
        Me.TextBox_kisyukubun9.Multiline = True
        Me.TextBox_kisyukubun9.Name = "TextBox_kisyukubun9"
        Me.TextBox_kisyukubun9.ReadOnly = True
        Me.TextBox_kisyukubun9.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun9.TabIndex = 1807
        Me.TextBox_kisyukubun9.TabStop = False
        '
        'TextBox_kisyukubun8
        '
        Me.TextBox_kisyukubun8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun8.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyukubun8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun8.Location = New System.Drawing.Point(444, 263)
        Me.TextBox_kisyukubun8.MaxLength = 100
        Me.TextBox_kisyukubun8.Multiline = True
        Me.TextBox_kisyukubun8.Name = "TextBox_kisyukubun8"
        Me.TextBox_kisyukubun8.ReadOnly = True
        Me.TextBox_kisyukubun8.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun8.TabIndex = 1707
        Me.TextBox_kisyukubun8.TabStop = False
        '
        'TextBox_kisyukubun7
        '
        Me.TextBox_kisyukubun7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun7.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyukubun7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun7.Location = New System.Drawing.Point(444, 242)
        Me.TextBox_kisyukubun7.MaxLength = 100
        Me.TextBox_kisyukubun7.Multiline = True
        Me.TextBox_kisyukubun7.Name = "TextBox_kisyukubun7"
        Me.TextBox_kisyukubun7.ReadOnly = True
        Me.TextBox_kisyukubun7.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun7.TabIndex = 1607
        Me.TextBox_kisyukubun7.TabStop = False
        '
        'TextBox_kisyukubun6
        '
        Me.TextBox_kisyukubun6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun6.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyukubun6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun6.Location = New System.Drawing.Point(444, 221)
        Me.TextBox_kisyukubun6.MaxLength = 100
        Me.TextBox_kisyukubun6.Multiline = True
        Me.TextBox_kisyukubun6.Name = "TextBox_kisyukubun6"
        Me.TextBox_kisyukubun6.ReadOnly = True
        Me.TextBox_kisyukubun6.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun6.TabIndex = 1507
        Me.TextBox_kisyukubun6.TabStop = False
        '
        'TextBox_kisyukubun5
        '
        Me.TextBox_kisyukubun5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun5.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyukubun5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun5.Location = New System.Drawing.Point(444, 200)
        Me.TextBox_kisyukubun5.MaxLength = 100
        Me.TextBox_kisyukubun5.Multiline = True
        Me.TextBox_kisyukubun5.Name = "TextBox_kisyukubun5"
        Me.TextBox_kisyukubun5.ReadOnly = True
        Me.TextBox_kisyukubun5.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun5.TabIndex = 1407
        Me.TextBox_kisyukubun5.TabStop = False
        '
        'TextBox_kisyukubun4
        '
        Me.TextBox_kisyukubun4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun4.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyukubun4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun4.Location = New System.Drawing.Point(444, 179)
        Me.TextBox_kisyukubun4.MaxLength = 100
        Me.TextBox_kisyukubun4.Multiline = True
        Me.TextBox_kisyukubun4.Name = "TextBox_kisyukubun4"
        Me.TextBox_kisyukubun4.ReadOnly = True
        Me.TextBox_kisyukubun4.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun4.TabIndex = 1307
        Me.TextBox_kisyukubun4.TabStop = False
        '
        'TextBox_kisyukubun3
        '
        Me.TextBox_kisyukubun3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun3.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyukubun3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun3.Location = New System.Drawing.Point(444, 158)
        Me.TextBox_kisyukubun3.MaxLength = 100
        Me.TextBox_kisyukubun3.Multiline = True
        Me.TextBox_kisyukubun3.Name = "TextBox_kisyukubun3"
        Me.TextBox_kisyukubun3.ReadOnly = True
        Me.TextBox_kisyukubun3.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun3.TabIndex = 1207
        Me.TextBox_kisyukubun3.TabStop = False
        '
        'TextBox_kisyukubun2
        '
        Me.TextBox_kisyukubun2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun2.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyukubun2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun2.Location = New System.Drawing.Point(444, 137)
        Me.TextBox_kisyukubun2.MaxLength = 100
        Me.TextBox_kisyukubun2.Multiline = True
        Me.TextBox_kisyukubun2.Name = "TextBox_kisyukubun2"
        Me.TextBox_kisyukubun2.ReadOnly = True
        Me.TextBox_kisyukubun2.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun2.TabIndex = 1107
        Me.TextBox_kisyukubun2.TabStop = False
        '
        'TextBox_kisyukubun1
        '
        Me.TextBox_kisyukubun1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun1.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyukubun1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun1.Location = New System.Drawing.Point(444, 116)
        Me.TextBox_kisyukubun1.MaxLength = 100
        Me.TextBox_kisyukubun1.Multiline = True
        Me.TextBox_kisyukubun1.Name = "TextBox_kisyukubun1"
        Me.TextBox_kisyukubun1.ReadOnly = True
        Me.TextBox_kisyukubun1.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun1.TabIndex = 1007
        Me.TextBox_kisyukubun1.TabStop = False
        '
        'Label_syushikensu1
        '
        Me.Label_syushikensu1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label_syushikensu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_syushikensu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_syushikensu1.ForeColor = System.Drawing.Color.Magenta
        Me.Label_syushikensu1.Location = New System.Drawing.Point(881, 12)
        Me.Label_syushikensu1.Name = "Label_syushikensu1"
        Me.Label_syushikensu1.Size = New System.Drawing.Size(70, 21)
        Me.Label_syushikensu1.TabIndex = 3057
        Me.Label_syushikensu1.Text = "収支件数"
        Me.Label_syushikensu1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_syushikubun20
        '
        Me.TextBox_syushikubun20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun20.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushikubun20.Location = New System.Drawing.Point(179, 515)
        Me.TextBox_syushikubun20.Multiline = True
        Me.TextBox_syushikubun20.Name = "TextBox_syushikubun20"
        Me.TextBox_syushikubun20.ReadOnly = True
        Me.TextBox_syushikubun20.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun20.TabIndex = 4027
        '
        'TextBox_syushikubun19
        '
        Me.TextBox_syushikubun19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun19.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushikubun19.Location = New System.Drawing.Point(179, 494)
        Me.TextBox_syushikubun19.Multiline = True
        Me.TextBox_syushikubun19.Name = "TextBox_syushikubun19"
        Me.TextBox_syushikubun19.ReadOnly = True
        Me.TextBox_syushikubun19.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun19.TabIndex = 4026
        '
        'TextBox_syushikubun18
        '
        Me.TextBox_syushikubun18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun18.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushikubun18.Location = New System.Drawing.Point(179, 473)
        Me.TextBox_syushikubun18.Multiline = True
        Me.TextBox_syushikubun18.Name = "TextBox_syushikubun18"
        Me.TextBox_syushikubun18.ReadOnly = True
        Me.TextBox_syushikubun18.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun18.TabIndex = 4025
        '
        'TextBox_syushikubun17
        '
        Me.TextBox_syushikubun17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun17.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushikubun17.Location = New System.Drawing.Point(179, 452)
        Me.TextBox_syushikubun17.Multiline = True
        Me.TextBox_syushikubun17.Name = "TextBox_syushikubun17"
        Me.TextBox_syushikubun17.ReadOnly = True
        Me.TextBox_syushikubun17.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun17.TabIndex = 4024
        '
        'TextBox_syushikubun16
        '
        Me.TextBox_syushikubun16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun16.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushikubun16.Location = New System.Drawing.Point(179, 431)
        Me.TextBox_syushikubun16.Multiline = True
        Me.TextBox_syushikubun16.Name = "TextBox_syushikubun16"
        Me.TextBox_syushikubun16.ReadOnly = True
        Me.TextBox_syushikubun16.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun16.TabIndex = 4023
        '
        'TextBox_syushikubun15
        '
        Me.TextBox_syushikubun15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun15.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
    End Sub
End Class
