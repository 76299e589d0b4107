Partial Class syushi_nyuryoku
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'TextBox_syunyu7
        '
        Me.TextBox_syunyu7.MaxLength = 7
        Me.TextBox_syunyu7.Multiline = True
        Me.TextBox_syunyu7.Name = "TextBox_syunyu7"
        Me.TextBox_syunyu7.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syunyu7.TabIndex = 1610
        Me.TextBox_syunyu7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu7
        '
        Me.TextBox_shisyutsu7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu7.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_shisyutsu7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_shisyutsu7.Location = New System.Drawing.Point(599, 242)
        Me.TextBox_shisyutsu7.MaxLength = 7
        Me.TextBox_shisyutsu7.Multiline = True
        Me.TextBox_shisyutsu7.Name = "TextBox_shisyutsu7"
        Me.TextBox_shisyutsu7.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_shisyutsu7.TabIndex = 1609
        Me.TextBox_shisyutsu7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou7
        '
        Me.TextBox_daibangou7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou7.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_daibangou7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou7.Location = New System.Drawing.Point(509, 242)
        Me.TextBox_daibangou7.MaxLength = 4
        Me.TextBox_daibangou7.Multiline = True
        Me.TextBox_daibangou7.Name = "TextBox_daibangou7"
        Me.TextBox_daibangou7.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_daibangou7.TabIndex = 1608
        Me.TextBox_daibangou7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke7
        '
        Me.TextBox_hiduke7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke7.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_hiduke7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_hiduke7.Location = New System.Drawing.Point(79, 242)
        Me.TextBox_hiduke7.MaxLength = 4
        Me.TextBox_hiduke7.Multiline = True
        Me.TextBox_hiduke7.Name = "TextBox_hiduke7"
        Me.TextBox_hiduke7.ReadOnly = True
        Me.TextBox_hiduke7.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke7.TabIndex = 1601
        '
        'TextBox_syunyu6
        '
        Me.TextBox_syunyu6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu6.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syunyu6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syunyu6.Location = New System.Drawing.Point(659, 221)
        Me.TextBox_syunyu6.MaxLength = 7
        Me.TextBox_syunyu6.Multiline = True
        Me.TextBox_syunyu6.Name = "TextBox_syunyu6"
        Me.TextBox_syunyu6.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syunyu6.TabIndex = 1510
        Me.TextBox_syunyu6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu6
        '
        Me.TextBox_shisyutsu6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu6.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_shisyutsu6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_shisyutsu6.Location = New System.Drawing.Point(599, 221)
        Me.TextBox_shisyutsu6.MaxLength = 7
        Me.TextBox_shisyutsu6.Multiline = True
        Me.TextBox_shisyutsu6.Name = "TextBox_shisyutsu6"
        Me.TextBox_shisyutsu6.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_shisyutsu6.TabIndex = 1509
        Me.TextBox_shisyutsu6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou6
        '
        Me.TextBox_daibangou6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou6.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_daibangou6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou6.Location = New System.Drawing.Point(509, 221)
        Me.TextBox_daibangou6.MaxLength = 4
        Me.TextBox_daibangou6.Multiline = True
        Me.TextBox_daibangou6.Name = "TextBox_daibangou6"
        Me.TextBox_daibangou6.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_daibangou6.TabIndex = 1508
        Me.TextBox_daibangou6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke6
        '
        Me.TextBox_hiduke6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke6.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_hiduke6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_hiduke6.Location = New System.Drawing.Point(79, 221)
        Me.TextBox_hiduke6.MaxLength = 4
        Me.TextBox_hiduke6.Multiline = True
        Me.TextBox_hiduke6.Name = "TextBox_hiduke6"
        Me.TextBox_hiduke6.ReadOnly = True
        Me.TextBox_hiduke6.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke6.TabIndex = 1501
        '
        'TextBox_syushi4
        '
        Me.TextBox_syushi4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi4.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushi4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syushi4.Location = New System.Drawing.Point(719, 179)
        Me.TextBox_syushi4.MaxLength = 10
        Me.TextBox_syushi4.Multiline = True
        Me.TextBox_syushi4.Name = "TextBox_syushi4"
        Me.TextBox_syushi4.ReadOnly = True
        Me.TextBox_syushi4.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syushi4.TabIndex = 1311
        Me.TextBox_syushi4.TabStop = False
        Me.TextBox_syushi4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bikou4
        '
        Me.TextBox_bikou4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bikou4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bikou4.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bikou4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_bikou4.Location = New System.Drawing.Point(849, 179)
        Me.TextBox_bikou4.MaxLength = 100
        Me.TextBox_bikou4.Multiline = True
        Me.TextBox_bikou4.Name = "TextBox_bikou4"
        Me.TextBox_bikou4.Size = New System.Drawing.Size(135, 21)
        Me.TextBox_bikou4.TabIndex = 1314
        '
        'TextBox_kadoujikan_fun4
        '
        Me.TextBox_kadoujikan_fun4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun4.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_fun4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_fun4.Location = New System.Drawing.Point(819, 179)
        Me.TextBox_kadoujikan_fun4.MaxLength = 2
        Me.TextBox_kadoujikan_fun4.Multiline = True
        Me.TextBox_kadoujikan_fun4.Name = "TextBox_kadoujikan_fun4"
        Me.TextBox_kadoujikan_fun4.ReadOnly = True
        Me.TextBox_kadoujikan_fun4.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun4.TabIndex = 1313
        Me.TextBox_kadoujikan_fun4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan4
        '
        Me.TextBox_kadoujikan_jikan4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan4.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_jikan4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_jikan4.Location = New System.Drawing.Point(779, 179)
        Me.TextBox_kadoujikan_jikan4.MaxLength = 2
        Me.TextBox_kadoujikan_jikan4.Multiline = True
        Me.TextBox_kadoujikan_jikan4.Name = "TextBox_kadoujikan_jikan4"
        Me.TextBox_kadoujikan_jikan4.ReadOnly = True
        Me.TextBox_kadoujikan_jikan4.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kadoujikan_jikan4.TabIndex = 1312
        Me.TextBox_kadoujikan_jikan4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi3
        '
        Me.TextBox_syushi3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi3.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushi3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syushi3.Location = New System.Drawing.Point(719, 158)
        Me.TextBox_syushi3.MaxLength = 10
        Me.TextBox_syushi3.Multiline = True
        Me.TextBox_syushi3.Name = "TextBox_syushi3"
        Me.TextBox_syushi3.ReadOnly = True
        Me.TextBox_syushi3.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syushi3.TabIndex = 1211
        Me.TextBox_syushi3.TabStop = False
        Me.TextBox_syushi3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bikou3
        '
        Me.TextBox_bikou3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bikou3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bikou3.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bikou3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_bikou3.Location = New System.Drawing.Point(849, 158)
        Me.TextBox_bikou3.MaxLength = 100
        Me.TextBox_bikou3.Multiline = True
        Me.TextBox_bikou3.Name = "TextBox_bikou3"
        Me.TextBox_bikou3.Size = New System.Drawing.Size(135, 21)
        Me.TextBox_bikou3.TabIndex = 1214
        '
        'TextBox_kadoujikan_fun3
        '
        Me.TextBox_kadoujikan_fun3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun3.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_fun3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_fun3.Location = New System.Drawing.Point(819, 158)
        Me.TextBox_kadoujikan_fun3.MaxLength = 2
        Me.TextBox_kadoujikan_fun3.Multiline = True
        Me.TextBox_kadoujikan_fun3.Name = "TextBox_kadoujikan_fun3"
        Me.TextBox_kadoujikan_fun3.ReadOnly = True
        Me.TextBox_kadoujikan_fun3.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun3.TabIndex = 1213
        Me.TextBox_kadoujikan_fun3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan3
        '
        Me.TextBox_kadoujikan_jikan3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan3.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_jikan3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_jikan3.Location = New System.Drawing.Point(779, 158)
        Me.TextBox_kadoujikan_jikan3.MaxLength = 2
        Me.TextBox_kadoujikan_jikan3.Multiline = True
        Me.TextBox_kadoujikan_jikan3.Name = "TextBox_kadoujikan_jikan3"
        Me.TextBox_kadoujikan_jikan3.ReadOnly = True
        Me.TextBox_kadoujikan_jikan3.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kadoujikan_jikan3.TabIndex = 1212
        Me.TextBox_kadoujikan_jikan3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi8
        '
        Me.TextBox_syushi8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi8.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushi8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syushi8.Location = New System.Drawing.Point(719, 263)
        Me.TextBox_syushi8.MaxLength = 10
        Me.TextBox_syushi8.Multiline = True
        Me.TextBox_syushi8.Name = "TextBox_syushi8"
        Me.TextBox_syushi8.ReadOnly = True
        Me.TextBox_syushi8.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syushi8.TabIndex = 1711
        Me.TextBox_syushi8.TabStop = False
        Me.TextBox_syushi8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bikou8
        '
        Me.TextBox_bikou8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bikou8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bikou8.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bikou8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_bikou8.Location = New System.Drawing.Point(849, 263)
        Me.TextBox_bikou8.MaxLength = 100
        Me.TextBox_bikou8.Multiline = True
        Me.TextBox_bikou8.Name = "TextBox_bikou8"
        Me.TextBox_bikou8.Size = New System.Drawing.Size(135, 21)
        Me.TextBox_bikou8.TabIndex = 1714
        '
        'TextBox_kadoujikan_fun8
        '
        Me.TextBox_kadoujikan_fun8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun8.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_fun8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_fun8.Location = New System.Drawing.Point(819, 263)
        Me.TextBox_kadoujikan_fun8.MaxLength = 2
        Me.TextBox_kadoujikan_fun8.Multiline = True
        Me.TextBox_kadoujikan_fun8.Name = "TextBox_kadoujikan_fun8"
        Me.TextBox_kadoujikan_fun8.ReadOnly = True
        Me.TextBox_kadoujikan_fun8.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun8.TabIndex = 1713
        Me.TextBox_kadoujikan_fun8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan8
        '
        Me.TextBox_kadoujikan_jikan8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan8.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_jikan8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_jikan8.Location = New System.Drawing.Point(779, 263)
        Me.TextBox_kadoujikan_jikan8.MaxLength = 2
        Me.TextBox_kadoujikan_jikan8.Multiline = True
        Me.TextBox_kadoujikan_jikan8.Name = "TextBox_kadoujikan_jikan8"
        Me.TextBox_kadoujikan_jikan8.ReadOnly = True
        Me.TextBox_kadoujikan_jikan8.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kadoujikan_jikan8.TabIndex = 1712
        Me.TextBox_kadoujikan_jikan8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi7
        '
        Me.TextBox_syushi7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi7.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushi7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syushi7.Location = New System.Drawing.Point(719, 242)
        Me.TextBox_syushi7.MaxLength = 10
        Me.TextBox_syushi7.Multiline = True
        Me.TextBox_syushi7.Name = "TextBox_syushi7"
        Me.TextBox_syushi7.ReadOnly = True
        Me.TextBox_syushi7.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syushi7.TabIndex = 1611
        Me.TextBox_syushi7.TabStop = False
        Me.TextBox_syushi7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bikou7
        '
        Me.TextBox_bikou7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bikou7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bikou7.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bikou7.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_bikou7.Location = New System.Drawing.Point(849, 242)
        Me.TextBox_bikou7.MaxLength = 100
        Me.TextBox_bikou7.Multiline = True
        Me.TextBox_bikou7.Name = "TextBox_bikou7"
        Me.TextBox_bikou7.Size = New System.Drawing.Size(135, 21)
        Me.TextBox_bikou7.TabIndex = 1614
        '
        'TextBox_kadoujikan_fun7
        '
        Me.TextBox_kadoujikan_fun7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun7.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_fun7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_fun7.Location = New System.Drawing.Point(819, 242)
        Me.TextBox_kadoujikan_fun7.MaxLength = 2
        Me.TextBox_kadoujikan_fun7.Multiline = True
        Me.TextBox_kadoujikan_fun7.Name = "TextBox_kadoujikan_fun7"
        Me.TextBox_kadoujikan_fun7.ReadOnly = True
        Me.TextBox_kadoujikan_fun7.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun7.TabIndex = 1613
        Me.TextBox_kadoujikan_fun7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan7
        '
        Me.TextBox_kadoujikan_jikan7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan7.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_jikan7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_jikan7.Location = New System.Drawing.Point(779, 242)
        Me.TextBox_kadoujikan_jikan7.MaxLength = 2
        Me.TextBox_kadoujikan_jikan7.Multiline = True
        Me.TextBox_kadoujikan_jikan7.Name = "TextBox_kadoujikan_jikan7"
        Me.TextBox_kadoujikan_jikan7.ReadOnly = True
        Me.TextBox_kadoujikan_jikan7.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kadoujikan_jikan7.TabIndex = 1612
        Me.TextBox_kadoujikan_jikan7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi6
        '
        Me.TextBox_syushi6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi6.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushi6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syushi6.Location = New System.Drawing.Point(719, 221)
        Me.TextBox_syushi6.MaxLength = 10
        Me.TextBox_syushi6.Multiline = True
        Me.TextBox_syushi6.Name = "TextBox_syushi6"
        Me.TextBox_syushi6.ReadOnly = True
        Me.TextBox_syushi6.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syushi6.TabIndex = 1511
        Me.TextBox_syushi6.TabStop = False
        Me.TextBox_syushi6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bikou6
        '
        Me.TextBox_bikou6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bikou6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bikou6.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bikou6.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_bikou6.Location = New System.Drawing.Point(849, 221)
        Me.TextBox_bikou6.MaxLength = 100
        Me.TextBox_bikou6.Multiline = True
        Me.TextBox_bikou6.Name = "TextBox_bikou6"
        Me.TextBox_bikou6.Size = New System.Drawing.Size(135, 21)
        Me.TextBox_bikou6.TabIndex = 1514
        '
        'TextBox_kadoujikan_fun6
        '
        Me.TextBox_kadoujikan_fun6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun6.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_fun6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_fun6.Location = New System.Drawing.Point(819, 221)
        Me.TextBox_kadoujikan_fun6.MaxLength = 2
        Me.TextBox_kadoujikan_fun6.Multiline = True
        Me.TextBox_kadoujikan_fun6.Name = "TextBox_kadoujikan_fun6"
        Me.TextBox_kadoujikan_fun6.ReadOnly = True
        Me.TextBox_kadoujikan_fun6.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun6.TabIndex = 1513
        Me.TextBox_kadoujikan_fun6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan6
        '
        Me.TextBox_kadoujikan_jikan6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan6.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_jikan6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_jikan6.Location = New System.Drawing.Point(779, 221)
        Me.TextBox_kadoujikan_jikan6.MaxLength = 2
        Me.TextBox_kadoujikan_jikan6.Multiline = True
        Me.TextBox_kadoujikan_jikan6.Name = "TextBox_kadoujikan_jikan6"
        Me.TextBox_kadoujikan_jikan6.ReadOnly = True
        Me.TextBox_kadoujikan_jikan6.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kadoujikan_jikan6.TabIndex = 1512
        Me.TextBox_kadoujikan_jikan6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi5
        '
        Me.TextBox_syushi5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi5.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushi5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syushi5.Location = New System.Drawing.Point(719, 200)
        Me.TextBox_syushi5.MaxLength = 10
        Me.TextBox_syushi5.Multiline = True
        Me.TextBox_syushi5.Name = "TextBox_syushi5"
        Me.TextBox_syushi5.ReadOnly = True
        Me.TextBox_syushi5.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syushi5.TabIndex = 1411
        Me.TextBox_syushi5.TabStop = False
        Me.TextBox_syushi5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bikou5
        '
        Me.TextBox_bikou5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bikou5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bikou5.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bikou5.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_bikou5.Location = New System.Drawing.Point(849, 200)
        Me.TextBox_bikou5.MaxLength = 100
        Me.TextBox_bikou5.Multiline = True
        Me.TextBox_bikou5.Name = "TextBox_bikou5"
        Me.TextBox_bikou5.Size = New System.Drawing.Size(135, 21)
        Me.TextBox_bikou5.TabIndex = 1414
        '
        'TextBox_kadoujikan_fun5
        '
        Me.TextBox_kadoujikan_fun5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun5.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_fun5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_fun5.Location = New System.Drawing.Point(819, 200)
        Me.TextBox_kadoujikan_fun5.MaxLength = 2
        Me.TextBox_kadoujikan_fun5.Multiline = True
        Me.TextBox_kadoujikan_fun5.Name = "TextBox_kadoujikan_fun5"
        Me.TextBox_kadoujikan_fun5.ReadOnly = True
        Me.TextBox_kadoujikan_fun5.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun5.TabIndex = 1413
        Me.TextBox_kadoujikan_fun5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan5
        '
        Me.TextBox_kadoujikan_jikan5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan5.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_jikan5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_jikan5.Location = New System.Drawing.Point(779, 200)
        Me.TextBox_kadoujikan_jikan5.MaxLength = 2
        Me.TextBox_kadoujikan_jikan5.Multiline = True
        Me.TextBox_kadoujikan_jikan5.Name = "TextBox_kadoujikan_jikan5"
        Me.TextBox_kadoujikan_jikan5.ReadOnly = True
        Me.TextBox_kadoujikan_jikan5.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kadoujikan_jikan5.TabIndex = 1412
        Me.TextBox_kadoujikan_jikan5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi9
        '
        Me.TextBox_syushi9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi9.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushi9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syushi9.Location = New System.Drawing.Point(719, 284)
        Me.TextBox_syushi9.MaxLength = 10
        Me.TextBox_syushi9.Multiline = True
        Me.TextBox_syushi9.Name = "TextBox_syushi9"
        Me.TextBox_syushi9.ReadOnly = True
        Me.TextBox_syushi9.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syushi9.TabIndex = 1811
        Me.TextBox_syushi9.TabStop = False
        Me.TextBox_syushi9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bikou9
        '
        Me.TextBox_bikou9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bikou9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bikou9.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bikou9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_bikou9.Location = New System.Drawing.Point(849, 284)
        Me.TextBox_bikou9.MaxLength = 100
        Me.TextBox_bikou9.Multiline = True
        Me.TextBox_bikou9.Name = "TextBox_bikou9"
        Me.TextBox_bikou9.Size = New System.Drawing.Size(135, 21)
        Me.TextBox_bikou9.TabIndex = 1814
        '
        'TextBox_kadoujikan_fun9
        '
        Me.TextBox_kadoujikan_fun9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun9.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_fun9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_fun9.Location = New System.Drawing.Point(819, 284)
        Me.TextBox_kadoujikan_fun9.MaxLength = 2
        Me.TextBox_kadoujikan_fun9.Multiline = True
        Me.TextBox_kadoujikan_fun9.Name = "TextBox_kadoujikan_fun9"
        Me.TextBox_kadoujikan_fun9.ReadOnly = True
        Me.TextBox_kadoujikan_fun9.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun9.TabIndex = 1813
        Me.TextBox_kadoujikan_fun9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan9
        '
        Me.TextBox_kadoujikan_jikan9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan9.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_jikan9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_jikan9.Location = New System.Drawing.Point(779, 284)
        Me.TextBox_kadoujikan_jikan9.MaxLength = 2
        Me.TextBox_kadoujikan_jikan9.Multiline = True
        Me.TextBox_kadoujikan_jikan9.Name = "TextBox_kadoujikan_jikan9"
        Me.TextBox_kadoujikan_jikan9.ReadOnly = True
        Me.TextBox_kadoujikan_jikan9.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kadoujikan_jikan9.TabIndex = 1812
        Me.TextBox_kadoujikan_jikan9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi18
        '
        Me.TextBox_syushi18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi18.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushi18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syushi18.Location = New System.Drawing.Point(719, 473)
        Me.TextBox_syushi18.MaxLength = 10
        Me.TextBox_syushi18.Multiline = True
        Me.TextBox_syushi18.Name = "TextBox_syushi18"
        Me.TextBox_syushi18.ReadOnly = True
        Me.TextBox_syushi18.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syushi18.TabIndex = 2711
        Me.TextBox_syushi18.TabStop = False
        Me.TextBox_syushi18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi17
        '
        Me.TextBox_syushi17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi17.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushi17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syushi17.Location = New System.Drawing.Point(719, 452)
        Me.TextBox_syushi17.MaxLength = 10
        Me.TextBox_syushi17.Multiline = True
        Me.TextBox_syushi17.Name = "TextBox_syushi17"
        Me.TextBox_syushi17.ReadOnly = True
        Me.TextBox_syushi17.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syushi17.TabIndex = 2611
        Me.TextBox_syushi17.TabStop = False
        Me.TextBox_syushi17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi16
        '
        Me.TextBox_syushi16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi16.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushi16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syushi16.Location = New System.Drawing.Point(719, 431)
        Me.TextBox_syushi16.MaxLength = 10
        Me.TextBox_syushi16.Multiline = True
        Me.TextBox_syushi16.Name = "TextBox_syushi16"
        Me.TextBox_syushi16.ReadOnly = True
        Me.TextBox_syushi16.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syushi16.TabIndex = 2511
        Me.TextBox_syushi16.TabStop = False
        Me.TextBox_syushi16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi15
        '
        Me.TextBox_syushi15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi15.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushi15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syushi15.Location = New System.Drawing.Point(719, 410)
        Me.TextBox_syushi15.MaxLength = 10
        Me.TextBox_syushi15.Multiline = True
        Me.TextBox_syushi15.Name = "TextBox_syushi15"
        Me.TextBox_syushi15.ReadOnly = True
        Me.TextBox_syushi15.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syushi15.TabIndex = 2411
        Me.TextBox_syushi15.TabStop = False
        Me.TextBox_syushi15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi14
        '
        Me.TextBox_syushi14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi14.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushi14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syushi14.Location = New System.Drawing.Point(719, 389)
        Me.TextBox_syushi14.MaxLength = 10
        Me.TextBox_syushi14.Multiline = True
        Me.TextBox_syushi14.Name = "TextBox_syushi14"
        Me.TextBox_syushi14.ReadOnly = True
        Me.TextBox_syushi14.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syushi14.TabIndex = 2311
        Me.TextBox_syushi14.TabStop = False
        Me.TextBox_syushi14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi13
        '
        Me.TextBox_syushi13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi13.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushi13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syushi13.Location = New System.Drawing.Point(719, 368)
        Me.TextBox_syushi13.MaxLength = 10
        Me.TextBox_syushi13.Multiline = True
        Me.TextBox_syushi13.Name = "TextBox_syushi13"
        Me.TextBox_syushi13.ReadOnly = True
        Me.TextBox_syushi13.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syushi13.TabIndex = 2211
        Me.TextBox_syushi13.TabStop = False
        Me.TextBox_syushi13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi12
        '
        Me.TextBox_syushi12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi12.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushi12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syushi12.Location = New System.Drawing.Point(719, 347)
        Me.TextBox_syushi12.MaxLength = 10
        Me.TextBox_syushi12.Multiline = True
        Me.TextBox_syushi12.Name = "TextBox_syushi12"
        Me.TextBox_syushi12.ReadOnly = True
        Me.TextBox_syushi12.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syushi12.TabIndex = 2111
        Me.TextBox_syushi12.TabStop = False
        Me.TextBox_syushi12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu18
        '
        Me.TextBox_syunyu18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu18.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syunyu18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syunyu18.Location = New System.Drawing.Point(659, 473)
        Me.TextBox_syunyu18.MaxLength = 7
        Me.TextBox_syunyu18.Multiline = True
        Me.TextBox_syunyu18.Name = "TextBox_syunyu18"
        Me.TextBox_syunyu18.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syunyu18.TabIndex = 2710
        Me.TextBox_syunyu18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu18
        '
        Me.TextBox_shisyutsu18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu18.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_shisyutsu18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_shisyutsu18.Location = New System.Drawing.Point(599, 473)
        Me.TextBox_shisyutsu18.MaxLength = 7
        Me.TextBox_shisyutsu18.Multiline = True
        Me.TextBox_shisyutsu18.Name = "TextBox_shisyutsu18"
        Me.TextBox_shisyutsu18.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_shisyutsu18.TabIndex = 2709
        Me.TextBox_shisyutsu18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou18
        '
        Me.TextBox_daibangou18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou18.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_daibangou18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou18.Location = New System.Drawing.Point(509, 473)
        Me.TextBox_daibangou18.MaxLength = 4
        Me.TextBox_daibangou18.Multiline = True
        Me.TextBox_daibangou18.Name = "TextBox_daibangou18"
        Me.TextBox_daibangou18.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_daibangou18.TabIndex = 2708
        Me.TextBox_daibangou18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke18
        '
        Me.TextBox_hiduke18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke18.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_hiduke18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_hiduke18.Location = New System.Drawing.Point(79, 473)
        Me.TextBox_hiduke18.MaxLength = 4
        Me.TextBox_hiduke18.Multiline = True
        Me.TextBox_hiduke18.Name = "TextBox_hiduke18"
        Me.TextBox_hiduke18.ReadOnly = True
        Me.TextBox_hiduke18.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke18.TabIndex = 2701
        '
        'TextBox_syunyu17
        '
        Me.TextBox_syunyu17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu17.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syunyu17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syunyu17.Location = New System.Drawing.Point(659, 452)
        Me.TextBox_syunyu17.MaxLength = 7
        Me.TextBox_syunyu17.Multiline = True
        Me.TextBox_syunyu17.Name = "TextBox_syunyu17"
        Me.TextBox_syunyu17.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syunyu17.TabIndex = 2610
        Me.TextBox_syunyu17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu17
        '
        Me.TextBox_shisyutsu17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu17.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_shisyutsu17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_shisyutsu17.Location = New System.Drawing.Point(599, 452)
        Me.TextBox_shisyutsu17.MaxLength = 7
        Me.TextBox_shisyutsu17.Multiline = True
        Me.TextBox_shisyutsu17.Name = "TextBox_shisyutsu17"
        Me.TextBox_shisyutsu17.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_shisyutsu17.TabIndex = 2609
        Me.TextBox_shisyutsu17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou17
        '
        Me.TextBox_daibangou17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou17.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_daibangou17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou17.Location = New System.Drawing.Point(509, 452)
        Me.TextBox_daibangou17.MaxLength = 4
        Me.TextBox_daibangou17.Multiline = True
        Me.TextBox_daibangou17.Name = "TextBox_daibangou17"
        Me.TextBox_daibangou17.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_daibangou17.TabIndex = 2608
        Me.TextBox_daibangou17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke17
        '
        Me.TextBox_hiduke17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke17.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_hiduke17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_hiduke17.Location = New System.Drawing.Point(79, 452)
        Me.TextBox_hiduke17.MaxLength = 4
        Me.TextBox_hiduke17.Multiline = True
        Me.TextBox_hiduke17.Name = "TextBox_hiduke17"
        Me.TextBox_hiduke17.ReadOnly = True
        Me.TextBox_hiduke17.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke17.TabIndex = 2601
        '
        'TextBox_syunyu16
        '
        Me.TextBox_syunyu16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu16.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syunyu16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syunyu16.Location = New System.Drawing.Point(659, 431)
        Me.TextBox_syunyu16.MaxLength = 7
        Me.TextBox_syunyu16.Multiline = True
        Me.TextBox_syunyu16.Name = "TextBox_syunyu16"
        Me.TextBox_syunyu16.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syunyu16.TabIndex = 2510
        Me.TextBox_syunyu16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu16
        '
        Me.TextBox_shisyutsu16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu16.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_shisyutsu16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_shisyutsu16.Location = New System.Drawing.Point(599, 431)
        Me.TextBox_shisyutsu16.MaxLength = 7
        Me.TextBox_shisyutsu16.Multiline = True
        Me.TextBox_shisyutsu16.Name = "TextBox_shisyutsu16"
        Me.TextBox_shisyutsu16.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_shisyutsu16.TabIndex = 2509
        Me.TextBox_shisyutsu16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou16
        '
        Me.TextBox_daibangou16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou16.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_daibangou16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou16.Location = New System.Drawing.Point(509, 431)
        Me.TextBox_daibangou16.MaxLength = 4
        Me.TextBox_daibangou16.Multiline = True
        Me.TextBox_daibangou16.Name = "TextBox_daibangou16"
        Me.TextBox_daibangou16.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_daibangou16.TabIndex = 2508
        Me.TextBox_daibangou16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke16
        '
        Me.TextBox_hiduke16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke16.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_hiduke16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_hiduke16.Location = New System.Drawing.Point(79, 431)
        Me.TextBox_hiduke16.MaxLength = 4
        Me.TextBox_hiduke16.Multiline = True
        Me.TextBox_hiduke16.Name = "TextBox_hiduke16"
        Me.TextBox_hiduke16.ReadOnly = True
        Me.TextBox_hiduke16.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke16.TabIndex = 2501
        '
        'TextBox_syunyu15
        '
        Me.TextBox_syunyu15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu15.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syunyu15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syunyu15.Location = New System.Drawing.Point(659, 410)
        Me.TextBox_syunyu15.MaxLength = 7
        Me.TextBox_syunyu15.Multiline = True
        Me.TextBox_syunyu15.Name = "TextBox_syunyu15"
        Me.TextBox_syunyu15.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syunyu15.TabIndex = 2410
        Me.TextBox_syunyu15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu15
        '
        Me.TextBox_shisyutsu15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu15.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_shisyutsu15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_shisyutsu15.Location = New System.Drawing.Point(599, 410)
        Me.TextBox_shisyutsu15.MaxLength = 7
        Me.TextBox_shisyutsu15.Multiline = True
        Me.TextBox_shisyutsu15.Name = "TextBox_shisyutsu15"
        Me.TextBox_shisyutsu15.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_shisyutsu15.TabIndex = 2409
        Me.TextBox_shisyutsu15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou15
        '
        Me.TextBox_daibangou15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou15.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_daibangou15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou15.Location = New System.Drawing.Point(509, 410)
        Me.TextBox_daibangou15.MaxLength = 4
        Me.TextBox_daibangou15.Multiline = True
        Me.TextBox_daibangou15.Name = "TextBox_daibangou15"
        Me.TextBox_daibangou15.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_daibangou15.TabIndex = 2408
        Me.TextBox_daibangou15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke15
        '
        Me.TextBox_hiduke15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke15.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_hiduke15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_hiduke15.Location = New System.Drawing.Point(79, 410)
        Me.TextBox_hiduke15.MaxLength = 4
        Me.TextBox_hiduke15.Multiline = True
        Me.TextBox_hiduke15.Name = "TextBox_hiduke15"
        Me.TextBox_hiduke15.ReadOnly = True
        Me.TextBox_hiduke15.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke15.TabIndex = 2401
        '
        'TextBox_syunyu14
        '
        Me.TextBox_syunyu14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu14.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syunyu14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syunyu14.Location = New System.Drawing.Point(659, 389)
        Me.TextBox_syunyu14.MaxLength = 7
        Me.TextBox_syunyu14.Multiline = True
        Me.TextBox_syunyu14.Name = "TextBox_syunyu14"
        Me.TextBox_syunyu14.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syunyu14.TabIndex = 2310
        Me.TextBox_syunyu14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu14
        '
        Me.TextBox_shisyutsu14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu14.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_shisyutsu14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_shisyutsu14.Location = New System.Drawing.Point(599, 389)
        Me.TextBox_shisyutsu14.MaxLength = 7
        Me.TextBox_shisyutsu14.Multiline = True
        Me.TextBox_shisyutsu14.Name = "TextBox_shisyutsu14"
        Me.TextBox_shisyutsu14.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_shisyutsu14.TabIndex = 2309
        Me.TextBox_shisyutsu14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou14
        '
        Me.TextBox_daibangou14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou14.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_daibangou14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou14.Location = New System.Drawing.Point(509, 389)
        Me.TextBox_daibangou14.MaxLength = 4
        Me.TextBox_daibangou14.Multiline = True
        Me.TextBox_daibangou14.Name = "TextBox_daibangou14"
        Me.TextBox_daibangou14.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_daibangou14.TabIndex = 2308
        Me.TextBox_daibangou14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke14
        '
        Me.TextBox_hiduke14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke14.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_hiduke14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_hiduke14.Location = New System.Drawing.Point(79, 389)
        Me.TextBox_hiduke14.MaxLength = 4
        Me.TextBox_hiduke14.Multiline = True
        Me.TextBox_hiduke14.Name = "TextBox_hiduke14"
        Me.TextBox_hiduke14.ReadOnly = True
        Me.TextBox_hiduke14.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke14.TabIndex = 2301
        '
        'TextBox_syunyu13
        '
        Me.TextBox_syunyu13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu13.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syunyu13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syunyu13.Location = New System.Drawing.Point(659, 368)
        Me.TextBox_syunyu13.MaxLength = 7
        Me.TextBox_syunyu13.Multiline = True
        Me.TextBox_syunyu13.Name = "TextBox_syunyu13"
        Me.TextBox_syunyu13.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syunyu13.TabIndex = 2210
        Me.TextBox_syunyu13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu13
        '
        Me.TextBox_shisyutsu13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu13.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_shisyutsu13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_shisyutsu13.Location = New System.Drawing.Point(599, 368)
        Me.TextBox_shisyutsu13.MaxLength = 7
        Me.TextBox_shisyutsu13.Multiline = True
        Me.TextBox_shisyutsu13.Name = "TextBox_shisyutsu13"
        Me.TextBox_shisyutsu13.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_shisyutsu13.TabIndex = 2209
        Me.TextBox_shisyutsu13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou13
        '
        Me.TextBox_daibangou13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou13.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_daibangou13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou13.Location = New System.Drawing.Point(509, 368)
        Me.TextBox_daibangou13.MaxLength = 4
        Me.TextBox_daibangou13.Multiline = True
        Me.TextBox_daibangou13.Name = "TextBox_daibangou13"
        Me.TextBox_daibangou13.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_daibangou13.TabIndex = 2208
        Me.TextBox_daibangou13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke13
        '
        Me.TextBox_hiduke13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke13.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_hiduke13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_hiduke13.Location = New System.Drawing.Point(79, 368)
        Me.TextBox_hiduke13.MaxLength = 4
        Me.TextBox_hiduke13.Multiline = True
        Me.TextBox_hiduke13.Name = "TextBox_hiduke13"
        Me.TextBox_hiduke13.ReadOnly = True
        Me.TextBox_hiduke13.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke13.TabIndex = 2201
        '
        'TextBox_syunyu12
        '
        Me.TextBox_syunyu12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu12.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syunyu12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syunyu12.Location = New System.Drawing.Point(659, 347)
        Me.TextBox_syunyu12.MaxLength = 7
        Me.TextBox_syunyu12.Multiline = True
        Me.TextBox_syunyu12.Name = "TextBox_syunyu12"
        Me.TextBox_syunyu12.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syunyu12.TabIndex = 2110
        Me.TextBox_syunyu12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu12
        '
        Me.TextBox_shisyutsu12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu12.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_shisyutsu12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_shisyutsu12.Location = New System.Drawing.Point(599, 347)
        Me.TextBox_shisyutsu12.MaxLength = 7
        Me.TextBox_shisyutsu12.Multiline = True
        Me.TextBox_shisyutsu12.Name = "TextBox_shisyutsu12"
        Me.TextBox_shisyutsu12.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_shisyutsu12.TabIndex = 2109
        Me.TextBox_shisyutsu12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou12
        '
        Me.TextBox_daibangou12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou12.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_daibangou12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou12.Location = New System.Drawing.Point(509, 347)
        Me.TextBox_daibangou12.MaxLength = 4
        Me.TextBox_daibangou12.Multiline = True
        Me.TextBox_daibangou12.Name = "TextBox_daibangou12"
        Me.TextBox_daibangou12.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_daibangou12.TabIndex = 2108
        Me.TextBox_daibangou12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke12
        '
        Me.TextBox_hiduke12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke12.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_hiduke12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_hiduke12.Location = New System.Drawing.Point(79, 347)
        Me.TextBox_hiduke12.MaxLength = 4
        Me.TextBox_hiduke12.Multiline = True
        Me.TextBox_hiduke12.Name = "TextBox_hiduke12"
        Me.TextBox_hiduke12.ReadOnly = True
        Me.TextBox_hiduke12.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke12.TabIndex = 2101
        '
        'TextBox_syushi11
        '
        Me.TextBox_syushi11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi11.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushi11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syushi11.Location = New System.Drawing.Point(719, 326)
        Me.TextBox_syushi11.MaxLength = 10
        Me.TextBox_syushi11.Multiline = True
        Me.TextBox_syushi11.Name = "TextBox_syushi11"
        Me.TextBox_syushi11.ReadOnly = True
        Me.TextBox_syushi11.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syushi11.TabIndex = 2011
        Me.TextBox_syushi11.TabStop = False
        Me.TextBox_syushi11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu11
        '
        Me.TextBox_syunyu11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu11.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syunyu11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syunyu11.Location = New System.Drawing.Point(659, 326)
        Me.TextBox_syunyu11.MaxLength = 7
        Me.TextBox_syunyu11.Multiline = True
        Me.TextBox_syunyu11.Name = "TextBox_syunyu11"
        Me.TextBox_syunyu11.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syunyu11.TabIndex = 2010
        Me.TextBox_syunyu11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu11
        '
        Me.TextBox_shisyutsu11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu11.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_shisyutsu11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_shisyutsu11.Location = New System.Drawing.Point(599, 326)
        Me.TextBox_shisyutsu11.MaxLength = 7
        Me.TextBox_shisyutsu11.Multiline = True
        Me.TextBox_shisyutsu11.Name = "TextBox_shisyutsu11"
        Me.TextBox_shisyutsu11.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_shisyutsu11.TabIndex = 2009
        Me.TextBox_shisyutsu11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi10
        '
        Me.TextBox_syushi10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi10.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushi10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syushi10.Location = New System.Drawing.Point(719, 305)
        Me.TextBox_syushi10.MaxLength = 10
        Me.TextBox_syushi10.Multiline = True
        Me.TextBox_syushi10.Name = "TextBox_syushi10"
        Me.TextBox_syushi10.ReadOnly = True
        Me.TextBox_syushi10.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syushi10.TabIndex = 1911
        Me.TextBox_syushi10.TabStop = False
        Me.TextBox_syushi10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou11
        '
        Me.TextBox_daibangou11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou11.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_daibangou11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou11.Location = New System.Drawing.Point(509, 326)
        Me.TextBox_daibangou11.MaxLength = 4
        Me.TextBox_daibangou11.Multiline = True
        Me.TextBox_daibangou11.Name = "TextBox_daibangou11"
        Me.TextBox_daibangou11.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_daibangou11.TabIndex = 2008
        Me.TextBox_daibangou11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke11
        '
        Me.TextBox_hiduke11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke11.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_hiduke11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_hiduke11.Location = New System.Drawing.Point(79, 326)
    End Sub

End Class
