Partial Class syushi_ichiran
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.TextBox_syushi12.Location = New System.Drawing.Point(808, 350)
        Me.TextBox_syushi12.MaxLength = 0
        Me.TextBox_syushi12.Multiline = True
        Me.TextBox_syushi12.Name = "TextBox_syushi12"
        Me.TextBox_syushi12.ReadOnly = True
        Me.TextBox_syushi12.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi12.TabIndex = 4301
        Me.TextBox_syushi12.TabStop = False
        Me.TextBox_syushi12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu12
        '
        Me.TextBox_syunyu12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu12.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syunyu12.Location = New System.Drawing.Point(720, 350)
        Me.TextBox_syunyu12.MaxLength = 0
        Me.TextBox_syunyu12.Multiline = True
        Me.TextBox_syunyu12.Name = "TextBox_syunyu12"
        Me.TextBox_syunyu12.ReadOnly = True
        Me.TextBox_syunyu12.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu12.TabIndex = 4300
        Me.TextBox_syunyu12.TabStop = False
        Me.TextBox_syunyu12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu12
        '
        Me.TextBox_shisyutsu12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu12.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_shisyutsu12.Location = New System.Drawing.Point(632, 350)
        Me.TextBox_shisyutsu12.MaxLength = 0
        Me.TextBox_shisyutsu12.Multiline = True
        Me.TextBox_shisyutsu12.Name = "TextBox_shisyutsu12"
        Me.TextBox_shisyutsu12.ReadOnly = True
        Me.TextBox_shisyutsu12.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu12.TabIndex = 4299
        Me.TextBox_shisyutsu12.TabStop = False
        Me.TextBox_shisyutsu12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi11
        '
        Me.TextBox_syushi11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi11.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushi11.Location = New System.Drawing.Point(808, 329)
        Me.TextBox_syushi11.MaxLength = 0
        Me.TextBox_syushi11.Multiline = True
        Me.TextBox_syushi11.Name = "TextBox_syushi11"
        Me.TextBox_syushi11.ReadOnly = True
        Me.TextBox_syushi11.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi11.TabIndex = 4298
        Me.TextBox_syushi11.TabStop = False
        Me.TextBox_syushi11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu11
        '
        Me.TextBox_syunyu11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu11.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syunyu11.Location = New System.Drawing.Point(720, 329)
        Me.TextBox_syunyu11.MaxLength = 0
        Me.TextBox_syunyu11.Multiline = True
        Me.TextBox_syunyu11.Name = "TextBox_syunyu11"
        Me.TextBox_syunyu11.ReadOnly = True
        Me.TextBox_syunyu11.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu11.TabIndex = 4297
        Me.TextBox_syunyu11.TabStop = False
        Me.TextBox_syunyu11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu11
        '
        Me.TextBox_shisyutsu11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu11.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_shisyutsu11.Location = New System.Drawing.Point(632, 329)
        Me.TextBox_shisyutsu11.MaxLength = 0
        Me.TextBox_shisyutsu11.Multiline = True
        Me.TextBox_shisyutsu11.Name = "TextBox_shisyutsu11"
        Me.TextBox_shisyutsu11.ReadOnly = True
        Me.TextBox_shisyutsu11.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu11.TabIndex = 4296
        Me.TextBox_shisyutsu11.TabStop = False
        Me.TextBox_shisyutsu11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi10
        '
        Me.TextBox_syushi10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi10.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushi10.Location = New System.Drawing.Point(808, 308)
        Me.TextBox_syushi10.MaxLength = 0
        Me.TextBox_syushi10.Multiline = True
        Me.TextBox_syushi10.Name = "TextBox_syushi10"
        Me.TextBox_syushi10.ReadOnly = True
        Me.TextBox_syushi10.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi10.TabIndex = 4295
        Me.TextBox_syushi10.TabStop = False
        Me.TextBox_syushi10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu10
        '
        Me.TextBox_syunyu10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu10.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syunyu10.Location = New System.Drawing.Point(720, 308)
        Me.TextBox_syunyu10.MaxLength = 0
        Me.TextBox_syunyu10.Multiline = True
        Me.TextBox_syunyu10.Name = "TextBox_syunyu10"
        Me.TextBox_syunyu10.ReadOnly = True
        Me.TextBox_syunyu10.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu10.TabIndex = 4294
        Me.TextBox_syunyu10.TabStop = False
        Me.TextBox_syunyu10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu10
        '
        Me.TextBox_shisyutsu10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu10.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_shisyutsu10.Location = New System.Drawing.Point(632, 308)
        Me.TextBox_shisyutsu10.MaxLength = 0
        Me.TextBox_shisyutsu10.Multiline = True
        Me.TextBox_shisyutsu10.Name = "TextBox_shisyutsu10"
        Me.TextBox_shisyutsu10.ReadOnly = True
        Me.TextBox_shisyutsu10.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu10.TabIndex = 4293
        Me.TextBox_shisyutsu10.TabStop = False
        Me.TextBox_shisyutsu10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi9
        '
        Me.TextBox_syushi9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi9.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushi9.Location = New System.Drawing.Point(808, 287)
        Me.TextBox_syushi9.MaxLength = 0
        Me.TextBox_syushi9.Multiline = True
        Me.TextBox_syushi9.Name = "TextBox_syushi9"
        Me.TextBox_syushi9.ReadOnly = True
        Me.TextBox_syushi9.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi9.TabIndex = 4292
        Me.TextBox_syushi9.TabStop = False
        Me.TextBox_syushi9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu9
        '
        Me.TextBox_syunyu9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu9.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syunyu9.Location = New System.Drawing.Point(720, 287)
        Me.TextBox_syunyu9.MaxLength = 0
        Me.TextBox_syunyu9.Multiline = True
        Me.TextBox_syunyu9.Name = "TextBox_syunyu9"
        Me.TextBox_syunyu9.ReadOnly = True
        Me.TextBox_syunyu9.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu9.TabIndex = 4291
        Me.TextBox_syunyu9.TabStop = False
        Me.TextBox_syunyu9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu9
        '
        Me.TextBox_shisyutsu9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu9.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_shisyutsu9.Location = New System.Drawing.Point(632, 287)
        Me.TextBox_shisyutsu9.MaxLength = 0
        Me.TextBox_shisyutsu9.Multiline = True
        Me.TextBox_shisyutsu9.Name = "TextBox_shisyutsu9"
        Me.TextBox_shisyutsu9.ReadOnly = True
        Me.TextBox_shisyutsu9.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu9.TabIndex = 4290
        Me.TextBox_shisyutsu9.TabStop = False
        Me.TextBox_shisyutsu9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi8
        '
        Me.TextBox_syushi8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi8.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushi8.Location = New System.Drawing.Point(808, 266)
        Me.TextBox_syushi8.MaxLength = 0
        Me.TextBox_syushi8.Multiline = True
        Me.TextBox_syushi8.Name = "TextBox_syushi8"
        Me.TextBox_syushi8.ReadOnly = True
        Me.TextBox_syushi8.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi8.TabIndex = 4289
        Me.TextBox_syushi8.TabStop = False
        Me.TextBox_syushi8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu8
        '
        Me.TextBox_syunyu8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu8.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syunyu8.Location = New System.Drawing.Point(720, 266)
        Me.TextBox_syunyu8.MaxLength = 0
        Me.TextBox_syunyu8.Multiline = True
        Me.TextBox_syunyu8.Name = "TextBox_syunyu8"
        Me.TextBox_syunyu8.ReadOnly = True
        Me.TextBox_syunyu8.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu8.TabIndex = 4288
        Me.TextBox_syunyu8.TabStop = False
        Me.TextBox_syunyu8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu8
        '
        Me.TextBox_shisyutsu8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu8.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_shisyutsu8.Location = New System.Drawing.Point(632, 266)
        Me.TextBox_shisyutsu8.MaxLength = 0
        Me.TextBox_shisyutsu8.Multiline = True
        Me.TextBox_shisyutsu8.Name = "TextBox_shisyutsu8"
        Me.TextBox_shisyutsu8.ReadOnly = True
        Me.TextBox_shisyutsu8.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu8.TabIndex = 4287
        Me.TextBox_shisyutsu8.TabStop = False
        Me.TextBox_shisyutsu8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi7
        '
        Me.TextBox_syushi7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi7.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushi7.Location = New System.Drawing.Point(808, 245)
        Me.TextBox_syushi7.MaxLength = 0
        Me.TextBox_syushi7.Multiline = True
        Me.TextBox_syushi7.Name = "TextBox_syushi7"
        Me.TextBox_syushi7.ReadOnly = True
        Me.TextBox_syushi7.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi7.TabIndex = 4286
        Me.TextBox_syushi7.TabStop = False
        Me.TextBox_syushi7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu7
        '
        Me.TextBox_syunyu7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu7.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syunyu7.Location = New System.Drawing.Point(720, 245)
        Me.TextBox_syunyu7.MaxLength = 0
        Me.TextBox_syunyu7.Multiline = True
        Me.TextBox_syunyu7.Name = "TextBox_syunyu7"
        Me.TextBox_syunyu7.ReadOnly = True
        Me.TextBox_syunyu7.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu7.TabIndex = 4285
        Me.TextBox_syunyu7.TabStop = False
        Me.TextBox_syunyu7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu7
        '
        Me.TextBox_shisyutsu7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu7.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_shisyutsu7.Location = New System.Drawing.Point(632, 245)
        Me.TextBox_shisyutsu7.MaxLength = 0
        Me.TextBox_shisyutsu7.Multiline = True
        Me.TextBox_shisyutsu7.Name = "TextBox_shisyutsu7"
        Me.TextBox_shisyutsu7.ReadOnly = True
        Me.TextBox_shisyutsu7.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu7.TabIndex = 4284
        Me.TextBox_shisyutsu7.TabStop = False
        Me.TextBox_shisyutsu7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi6
        '
        Me.TextBox_syushi6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi6.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushi6.Location = New System.Drawing.Point(808, 224)
        Me.TextBox_syushi6.MaxLength = 0
        Me.TextBox_syushi6.Multiline = True
        Me.TextBox_syushi6.Name = "TextBox_syushi6"
        Me.TextBox_syushi6.ReadOnly = True
        Me.TextBox_syushi6.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi6.TabIndex = 4283
        Me.TextBox_syushi6.TabStop = False
        Me.TextBox_syushi6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu6
        '
        Me.TextBox_syunyu6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu6.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syunyu6.Location = New System.Drawing.Point(720, 224)
        Me.TextBox_syunyu6.MaxLength = 0
        Me.TextBox_syunyu6.Multiline = True
        Me.TextBox_syunyu6.Name = "TextBox_syunyu6"
        Me.TextBox_syunyu6.ReadOnly = True
        Me.TextBox_syunyu6.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu6.TabIndex = 4282
        Me.TextBox_syunyu6.TabStop = False
        Me.TextBox_syunyu6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu6
        '
        Me.TextBox_shisyutsu6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu6.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_shisyutsu6.Location = New System.Drawing.Point(632, 224)
        Me.TextBox_shisyutsu6.MaxLength = 0
        Me.TextBox_shisyutsu6.Multiline = True
        Me.TextBox_shisyutsu6.Name = "TextBox_shisyutsu6"
        Me.TextBox_shisyutsu6.ReadOnly = True
        Me.TextBox_shisyutsu6.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu6.TabIndex = 4281
        Me.TextBox_shisyutsu6.TabStop = False
        Me.TextBox_shisyutsu6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi5
        '
        Me.TextBox_syushi5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi5.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushi5.Location = New System.Drawing.Point(808, 203)
        Me.TextBox_syushi5.MaxLength = 0
        Me.TextBox_syushi5.Multiline = True
        Me.TextBox_syushi5.Name = "TextBox_syushi5"
        Me.TextBox_syushi5.ReadOnly = True
        Me.TextBox_syushi5.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi5.TabIndex = 4280
        Me.TextBox_syushi5.TabStop = False
        Me.TextBox_syushi5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu5
        '
        Me.TextBox_syunyu5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu5.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syunyu5.Location = New System.Drawing.Point(720, 203)
        Me.TextBox_syunyu5.MaxLength = 0
        Me.TextBox_syunyu5.Multiline = True
        Me.TextBox_syunyu5.Name = "TextBox_syunyu5"
        Me.TextBox_syunyu5.ReadOnly = True
        Me.TextBox_syunyu5.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu5.TabIndex = 4279
        Me.TextBox_syunyu5.TabStop = False
        Me.TextBox_syunyu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu5
        '
        Me.TextBox_shisyutsu5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu5.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_shisyutsu5.Location = New System.Drawing.Point(632, 203)
        Me.TextBox_shisyutsu5.MaxLength = 0
        Me.TextBox_shisyutsu5.Multiline = True
        Me.TextBox_shisyutsu5.Name = "TextBox_shisyutsu5"
        Me.TextBox_shisyutsu5.ReadOnly = True
        Me.TextBox_shisyutsu5.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu5.TabIndex = 4278
        Me.TextBox_shisyutsu5.TabStop = False
        Me.TextBox_shisyutsu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi4
        '
        Me.TextBox_syushi4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi4.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushi4.Location = New System.Drawing.Point(808, 182)
        Me.TextBox_syushi4.MaxLength = 0
        Me.TextBox_syushi4.Multiline = True
        Me.TextBox_syushi4.Name = "TextBox_syushi4"
        Me.TextBox_syushi4.ReadOnly = True
        Me.TextBox_syushi4.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi4.TabIndex = 4277
        Me.TextBox_syushi4.TabStop = False
        Me.TextBox_syushi4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu4
        '
        Me.TextBox_syunyu4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu4.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syunyu4.Location = New System.Drawing.Point(720, 182)
        Me.TextBox_syunyu4.MaxLength = 0
        Me.TextBox_syunyu4.Multiline = True
        Me.TextBox_syunyu4.Name = "TextBox_syunyu4"
        Me.TextBox_syunyu4.ReadOnly = True
        Me.TextBox_syunyu4.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu4.TabIndex = 4276
        Me.TextBox_syunyu4.TabStop = False
        Me.TextBox_syunyu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu4
        '
        Me.TextBox_shisyutsu4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu4.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_shisyutsu4.Location = New System.Drawing.Point(632, 182)
        Me.TextBox_shisyutsu4.MaxLength = 0
        Me.TextBox_shisyutsu4.Multiline = True
        Me.TextBox_shisyutsu4.Name = "TextBox_shisyutsu4"
        Me.TextBox_shisyutsu4.ReadOnly = True
        Me.TextBox_shisyutsu4.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu4.TabIndex = 4275
        Me.TextBox_shisyutsu4.TabStop = False
        Me.TextBox_shisyutsu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi3
        '
        Me.TextBox_syushi3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi3.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushi3.Location = New System.Drawing.Point(808, 161)
        Me.TextBox_syushi3.MaxLength = 0
        Me.TextBox_syushi3.Multiline = True
        Me.TextBox_syushi3.Name = "TextBox_syushi3"
        Me.TextBox_syushi3.ReadOnly = True
        Me.TextBox_syushi3.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi3.TabIndex = 4274
        Me.TextBox_syushi3.TabStop = False
        Me.TextBox_syushi3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu3
        '
        Me.TextBox_syunyu3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu3.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syunyu3.Location = New System.Drawing.Point(720, 161)
        Me.TextBox_syunyu3.MaxLength = 0
        Me.TextBox_syunyu3.Multiline = True
        Me.TextBox_syunyu3.Name = "TextBox_syunyu3"
        Me.TextBox_syunyu3.ReadOnly = True
        Me.TextBox_syunyu3.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu3.TabIndex = 4273
        Me.TextBox_syunyu3.TabStop = False
        Me.TextBox_syunyu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu3
        '
        Me.TextBox_shisyutsu3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu3.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_shisyutsu3.Location = New System.Drawing.Point(632, 161)
        Me.TextBox_shisyutsu3.MaxLength = 0
        Me.TextBox_shisyutsu3.Multiline = True
        Me.TextBox_shisyutsu3.Name = "TextBox_shisyutsu3"
        Me.TextBox_shisyutsu3.ReadOnly = True
        Me.TextBox_shisyutsu3.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu3.TabIndex = 4272
        Me.TextBox_shisyutsu3.TabStop = False
        Me.TextBox_shisyutsu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi2
        '
        Me.TextBox_syushi2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi2.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushi2.Location = New System.Drawing.Point(808, 140)
        Me.TextBox_syushi2.MaxLength = 0
        Me.TextBox_syushi2.Multiline = True
        Me.TextBox_syushi2.Name = "TextBox_syushi2"
        Me.TextBox_syushi2.ReadOnly = True
        Me.TextBox_syushi2.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi2.TabIndex = 4271
        Me.TextBox_syushi2.TabStop = False
        Me.TextBox_syushi2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu2
        '
        Me.TextBox_syunyu2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu2.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syunyu2.Location = New System.Drawing.Point(720, 140)
        Me.TextBox_syunyu2.MaxLength = 0
        Me.TextBox_syunyu2.Multiline = True
        Me.TextBox_syunyu2.Name = "TextBox_syunyu2"
        Me.TextBox_syunyu2.ReadOnly = True
        Me.TextBox_syunyu2.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu2.TabIndex = 4270
        Me.TextBox_syunyu2.TabStop = False
        Me.TextBox_syunyu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu2
        '
        Me.TextBox_shisyutsu2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu2.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_shisyutsu2.Location = New System.Drawing.Point(632, 140)
        Me.TextBox_shisyutsu2.MaxLength = 0
        Me.TextBox_shisyutsu2.Multiline = True
        Me.TextBox_shisyutsu2.Name = "TextBox_shisyutsu2"
        Me.TextBox_shisyutsu2.ReadOnly = True
        Me.TextBox_shisyutsu2.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu2.TabIndex = 4269
        Me.TextBox_shisyutsu2.TabStop = False
        Me.TextBox_shisyutsu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi1
        '
        Me.TextBox_syushi1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi1.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushi1.Location = New System.Drawing.Point(808, 119)
        Me.TextBox_syushi1.MaxLength = 0
        Me.TextBox_syushi1.Multiline = True
        Me.TextBox_syushi1.Name = "TextBox_syushi1"
        Me.TextBox_syushi1.ReadOnly = True
        Me.TextBox_syushi1.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi1.TabIndex = 4268
        Me.TextBox_syushi1.TabStop = False
        Me.TextBox_syushi1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu1
        '
        Me.TextBox_syunyu1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu1.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syunyu1.Location = New System.Drawing.Point(720, 119)
        Me.TextBox_syunyu1.MaxLength = 0
        Me.TextBox_syunyu1.Multiline = True
        Me.TextBox_syunyu1.Name = "TextBox_syunyu1"
        Me.TextBox_syunyu1.ReadOnly = True
        Me.TextBox_syunyu1.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu1.TabIndex = 4267
        Me.TextBox_syunyu1.TabStop = False
        Me.TextBox_syunyu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu1
        '
        Me.TextBox_shisyutsu1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu1.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_shisyutsu1.Location = New System.Drawing.Point(632, 119)
        Me.TextBox_shisyutsu1.MaxLength = 0
        Me.TextBox_shisyutsu1.Multiline = True
        Me.TextBox_shisyutsu1.Name = "TextBox_shisyutsu1"
        Me.TextBox_shisyutsu1.ReadOnly = True
        Me.TextBox_shisyutsu1.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu1.TabIndex = 4266
        Me.TextBox_shisyutsu1.TabStop = False
        Me.TextBox_shisyutsu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_syushi
        '
        Me.Label_syushi.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_syushi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_syushi.ForeColor = System.Drawing.Color.Cyan
        Me.Label_syushi.Location = New System.Drawing.Point(808, 98)
        Me.Label_syushi.Name = "Label_syushi"
        Me.Label_syushi.Size = New System.Drawing.Size(88, 21)
        Me.Label_syushi.TabIndex = 4265
        Me.Label_syushi.Text = "収支"
        Me.Label_syushi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_syunyu
        '
        Me.Label_syunyu.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_syunyu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_syunyu.ForeColor = System.Drawing.Color.Cyan
        Me.Label_syunyu.Location = New System.Drawing.Point(720, 98)
        Me.Label_syunyu.Name = "Label_syunyu"
        Me.Label_syunyu.Size = New System.Drawing.Size(88, 21)
        Me.Label_syunyu.TabIndex = 4264
        Me.Label_syunyu.Text = "回収"
        Me.Label_syunyu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_shisyutsu
        '
        Me.Label_shisyutsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_shisyutsu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_shisyutsu.ForeColor = System.Drawing.Color.Cyan
        Me.Label_shisyutsu.Location = New System.Drawing.Point(632, 98)
        Me.Label_shisyutsu.Name = "Label_shisyutsu"
        Me.Label_shisyutsu.Size = New System.Drawing.Size(88, 21)
        Me.Label_shisyutsu.TabIndex = 4263
        Me.Label_shisyutsu.Text = "投資"
        Me.Label_shisyutsu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_hiduke20
        '
        Me.TextBox_hiduke20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke20.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_hiduke20.Location = New System.Drawing.Point(57, 518)
        Me.TextBox_hiduke20.MaxLength = 0
        Me.TextBox_hiduke20.Multiline = True
        Me.TextBox_hiduke20.Name = "TextBox_hiduke20"
        Me.TextBox_hiduke20.ReadOnly = True
        Me.TextBox_hiduke20.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke20.TabIndex = 4262
        Me.TextBox_hiduke20.TabStop = False
        '
        'TextBox_hiduke19
        '
        Me.TextBox_hiduke19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke19.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_hiduke19.Location = New System.Drawing.Point(57, 497)
        Me.TextBox_hiduke19.MaxLength = 0
        Me.TextBox_hiduke19.Multiline = True
        Me.TextBox_hiduke19.Name = "TextBox_hiduke19"
        Me.TextBox_hiduke19.ReadOnly = True
        Me.TextBox_hiduke19.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke19.TabIndex = 4261
        Me.TextBox_hiduke19.TabStop = False
        '
        'TextBox_hiduke18
        '
        Me.TextBox_hiduke18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke18.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_hiduke18.Location = New System.Drawing.Point(57, 476)
        Me.TextBox_hiduke18.MaxLength = 0
        Me.TextBox_hiduke18.Multiline = True
        Me.TextBox_hiduke18.Name = "TextBox_hiduke18"
        Me.TextBox_hiduke18.ReadOnly = True
        Me.TextBox_hiduke18.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke18.TabIndex = 4260
        Me.TextBox_hiduke18.TabStop = False
        '
        'TextBox_hiduke17
        '
        Me.TextBox_hiduke17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke17.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_hiduke17.Location = New System.Drawing.Point(57, 455)
        Me.TextBox_hiduke17.MaxLength = 0
        Me.TextBox_hiduke17.Multiline = True
        Me.TextBox_hiduke17.Name = "TextBox_hiduke17"
        Me.TextBox_hiduke17.ReadOnly = True
        Me.TextBox_hiduke17.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke17.TabIndex = 4259
        Me.TextBox_hiduke17.TabStop = False
        '
        'TextBox_hiduke16
        '
        Me.TextBox_hiduke16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke16.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_hiduke16.Location = New System.Drawing.Point(57, 434)
        Me.TextBox_hiduke16.MaxLength = 0
        Me.TextBox_hiduke16.Multiline = True
        Me.TextBox_hiduke16.Name = "TextBox_hiduke16"
        Me.TextBox_hiduke16.ReadOnly = True
        Me.TextBox_hiduke16.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke16.TabIndex = 4258
        Me.TextBox_hiduke16.TabStop = False
        '
        'TextBox_hiduke15
        '
        Me.TextBox_hiduke15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke15.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_hiduke15.Location = New System.Drawing.Point(57, 413)
        Me.TextBox_hiduke15.MaxLength = 0
        Me.TextBox_hiduke15.Multiline = True
        Me.TextBox_hiduke15.Name = "TextBox_hiduke15"
        Me.TextBox_hiduke15.ReadOnly = True
        Me.TextBox_hiduke15.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke15.TabIndex = 4257
        Me.TextBox_hiduke15.TabStop = False
        '
        'TextBox_hiduke14
        '
        Me.TextBox_hiduke14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke14.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_hiduke14.Location = New System.Drawing.Point(57, 392)
        Me.TextBox_hiduke14.MaxLength = 0
        Me.TextBox_hiduke14.Multiline = True
        Me.TextBox_hiduke14.Name = "TextBox_hiduke14"
        Me.TextBox_hiduke14.ReadOnly = True
        Me.TextBox_hiduke14.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke14.TabIndex = 4256
        Me.TextBox_hiduke14.TabStop = False
        '
        'TextBox_hiduke13
        '
        Me.TextBox_hiduke13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke13.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_hiduke13.Location = New System.Drawing.Point(57, 371)
        Me.TextBox_hiduke13.MaxLength = 0
        Me.TextBox_hiduke13.Multiline = True
        Me.TextBox_hiduke13.Name = "TextBox_hiduke13"
        Me.TextBox_hiduke13.ReadOnly = True
        Me.TextBox_hiduke13.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke13.TabIndex = 4255
        Me.TextBox_hiduke13.TabStop = False
        '
        'TextBox_hiduke12
        '
        Me.TextBox_hiduke12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke12.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_hiduke12.Location = New System.Drawing.Point(57, 350)
        Me.TextBox_hiduke12.MaxLength = 0
        Me.TextBox_hiduke12.Multiline = True
        Me.TextBox_hiduke12.Name = "TextBox_hiduke12"
        Me.TextBox_hiduke12.ReadOnly = True
        Me.TextBox_hiduke12.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke12.TabIndex = 4254
        Me.TextBox_hiduke12.TabStop = False
        '
        'TextBox_hiduke11
        '
        Me.TextBox_hiduke11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke11.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_hiduke11.Location = New System.Drawing.Point(57, 329)
        Me.TextBox_hiduke11.MaxLength = 0
        Me.TextBox_hiduke11.Multiline = True
        Me.TextBox_hiduke11.Name = "TextBox_hiduke11"
        Me.TextBox_hiduke11.ReadOnly = True
        Me.TextBox_hiduke11.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke11.TabIndex = 4253
        Me.TextBox_hiduke11.TabStop = False
        '
        'TextBox_hiduke10
        '
        Me.TextBox_hiduke10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke10.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_hiduke10.Location = New System.Drawing.Point(57, 308)
        Me.TextBox_hiduke10.MaxLength = 0
        Me.TextBox_hiduke10.Multiline = True
        Me.TextBox_hiduke10.Name = "TextBox_hiduke10"
        Me.TextBox_hiduke10.ReadOnly = True
        Me.TextBox_hiduke10.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke10.TabIndex = 4252
        Me.TextBox_hiduke10.TabStop = False
        '
        'TextBox_hiduke9
        '
        Me.TextBox_hiduke9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke9.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_hiduke9.Location = New System.Drawing.Point(57, 287)
        Me.TextBox_hiduke9.MaxLength = 0
        Me.TextBox_hiduke9.Multiline = True
        Me.TextBox_hiduke9.Name = "TextBox_hiduke9"
        Me.TextBox_hiduke9.ReadOnly = True
        Me.TextBox_hiduke9.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke9.TabIndex = 4251
        Me.TextBox_hiduke9.TabStop = False
        '
        'TextBox_hiduke8
        '
        Me.TextBox_hiduke8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke8.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_hiduke8.Location = New System.Drawing.Point(57, 266)
        Me.TextBox_hiduke8.MaxLength = 0
        Me.TextBox_hiduke8.Multiline = True
        Me.TextBox_hiduke8.Name = "TextBox_hiduke8"
        Me.TextBox_hiduke8.ReadOnly = True
        Me.TextBox_hiduke8.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke8.TabIndex = 4250
        Me.TextBox_hiduke8.TabStop = False
        '
        'TextBox_hiduke7
        '
        Me.TextBox_hiduke7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke7.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_hiduke7.Location = New System.Drawing.Point(57, 245)
        Me.TextBox_hiduke7.MaxLength = 0
        Me.TextBox_hiduke7.Multiline = True
        Me.TextBox_hiduke7.Name = "TextBox_hiduke7"
        Me.TextBox_hiduke7.ReadOnly = True
        Me.TextBox_hiduke7.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke7.TabIndex = 4249
        Me.TextBox_hiduke7.TabStop = False
        '
        'TextBox_hiduke6
        '
        Me.TextBox_hiduke6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke6.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_hiduke6.Location = New System.Drawing.Point(57, 224)
        Me.TextBox_hiduke6.MaxLength = 0
        Me.TextBox_hiduke6.Multiline = True
        Me.TextBox_hiduke6.Name = "TextBox_hiduke6"
        Me.TextBox_hiduke6.ReadOnly = True
        Me.TextBox_hiduke6.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke6.TabIndex = 4248
        Me.TextBox_hiduke6.TabStop = False
        '
        'TextBox_hiduke5
        '
        Me.TextBox_hiduke5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke5.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_hiduke5.Location = New System.Drawing.Point(57, 203)
        Me.TextBox_hiduke5.MaxLength = 0
        Me.TextBox_hiduke5.Multiline = True
        Me.TextBox_hiduke5.Name = "TextBox_hiduke5"
        Me.TextBox_hiduke5.ReadOnly = True
        Me.TextBox_hiduke5.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke5.TabIndex = 4247
        Me.TextBox_hiduke5.TabStop = False
        '
        'TextBox_hiduke4
        '
        Me.TextBox_hiduke4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke4.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_hiduke4.Location = New System.Drawing.Point(57, 182)
        Me.TextBox_hiduke4.MaxLength = 0
        Me.TextBox_hiduke4.Multiline = True
        Me.TextBox_hiduke4.Name = "TextBox_hiduke4"
        Me.TextBox_hiduke4.ReadOnly = True
        Me.TextBox_hiduke4.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke4.TabIndex = 4246
        Me.TextBox_hiduke4.TabStop = False
        '
        'TextBox_hiduke3
        '
        Me.TextBox_hiduke3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke3.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_hiduke3.Location = New System.Drawing.Point(57, 161)
        Me.TextBox_hiduke3.MaxLength = 0
        Me.TextBox_hiduke3.Multiline = True
        Me.TextBox_hiduke3.Name = "TextBox_hiduke3"
        Me.TextBox_hiduke3.ReadOnly = True
        Me.TextBox_hiduke3.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke3.TabIndex = 4245
        Me.TextBox_hiduke3.TabStop = False
        '
        'TextBox_hiduke2
        '
        Me.TextBox_hiduke2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke2.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_hiduke2.Location = New System.Drawing.Point(57, 140)
        Me.TextBox_hiduke2.MaxLength = 0
        Me.TextBox_hiduke2.Multiline = True
        Me.TextBox_hiduke2.Name = "TextBox_hiduke2"
        Me.TextBox_hiduke2.ReadOnly = True
        Me.TextBox_hiduke2.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke2.TabIndex = 4244
        Me.TextBox_hiduke2.TabStop = False
        '
        'TextBox_hiduke1
        '
        Me.TextBox_hiduke1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke1.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_hiduke1.Location = New System.Drawing.Point(57, 119)
        Me.TextBox_hiduke1.MaxLength = 0
        Me.TextBox_hiduke1.Multiline = True
        Me.TextBox_hiduke1.Name = "TextBox_hiduke1"
        Me.TextBox_hiduke1.ReadOnly = True
        Me.TextBox_hiduke1.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke1.TabIndex = 4243
        Me.TextBox_hiduke1.TabStop = False
        '
        'Label_hiduke
        '
        Me.Label_hiduke.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_hiduke.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_hiduke.ForeColor = System.Drawing.Color.Cyan
        Me.Label_hiduke.Location = New System.Drawing.Point(57, 98)
        Me.Label_hiduke.Name = "Label_hiduke"
        Me.Label_hiduke.Size = New System.Drawing.Size(100, 21)
        Me.Label_hiduke.TabIndex = 4242
        Me.Label_hiduke.Text = "日付"
        Me.Label_hiduke.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_syuryou
        '
        Me.Button_syuryou.BackColor = System.Drawing.Color.Red
        Me.Button_syuryou.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_syuryou.ForeColor = System.Drawing.Color.White
        Me.Button_syuryou.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_syuryou.Location = New System.Drawing.Point(12, 12)
        Me.Button_syuryou.Name = "Button_syuryou"
        Me.Button_syuryou.Size = New System.Drawing.Size(111, 25)
        Me.Button_syuryou.TabIndex = 4237
        Me.Button_syuryou.Text = "収支一覧終了"
        Me.Button_syuryou.UseVisualStyleBackColor = False
        '
        'TextBox_kisyu20
        '
        Me.TextBox_kisyu20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu20.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyu20.Location = New System.Drawing.Point(367, 518)
        Me.TextBox_kisyu20.Multiline = True
        Me.TextBox_kisyu20.Name = "TextBox_kisyu20"
        Me.TextBox_kisyu20.ReadOnly = True
        Me.TextBox_kisyu20.Size = New System.Drawing.Size(150, 21)
        Me.TextBox_kisyu20.TabIndex = 4558
        Me.TextBox_kisyu20.TabStop = False
        '
        'TextBox_kisyu19
        '
        Me.TextBox_kisyu19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu19.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyu19.Location = New System.Drawing.Point(367, 497)
        Me.TextBox_kisyu19.Multiline = True
        Me.TextBox_kisyu19.Name = "TextBox_kisyu19"
        Me.TextBox_kisyu19.ReadOnly = True
        Me.TextBox_kisyu19.Size = New System.Drawing.Size(150, 21)
        Me.TextBox_kisyu19.TabIndex = 4557
        Me.TextBox_kisyu19.TabStop = False
        '
        'TextBox_kisyu18
        '
        Me.TextBox_kisyu18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu18.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyu18.Location = New System.Drawing.Point(367, 476)
        Me.TextBox_kisyu18.Multiline = True
        Me.TextBox_kisyu18.Name = "TextBox_kisyu18"
        Me.TextBox_kisyu18.ReadOnly = True
        Me.TextBox_kisyu18.Size = New System.Drawing.Size(150, 21)
        Me.TextBox_kisyu18.TabIndex = 4556
        Me.TextBox_kisyu18.TabStop = False
        '
        'TextBox_kisyu17
        '
        Me.TextBox_kisyu17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu17.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyu17.Location = New System.Drawing.Point(367, 455)
        Me.TextBox_kisyu17.Multiline = True
        Me.TextBox_kisyu17.Name = "TextBox_kisyu17"
        Me.TextBox_kisyu17.ReadOnly = True
        Me.TextBox_kisyu17.Size = New System.Drawing.Size(150, 21)
        Me.TextBox_kisyu17.TabIndex = 4555
        Me.TextBox_kisyu17.TabStop = False
        '
        'TextBox_kisyu16
        '
        Me.TextBox_kisyu16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu16.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyu16.Location = New System.Drawing.Point(367, 434)
        Me.TextBox_kisyu16.Multiline = True
        Me.TextBox_kisyu16.Name = "TextBox_kisyu16"
        Me.TextBox_kisyu16.ReadOnly = True
        Me.TextBox_kisyu16.Size = New System.Drawing.Size(150, 21)
        Me.TextBox_kisyu16.TabIndex = 4554
        Me.TextBox_kisyu16.TabStop = False
        '
        'TextBox_kisyu15
        '
        Me.TextBox_kisyu15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu15.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyu15.Location = New System.Drawing.Point(367, 413)
        Me.TextBox_kisyu15.Multiline = True
        Me.TextBox_kisyu15.Name = "TextBox_kisyu15"
        Me.TextBox_kisyu15.ReadOnly = True
        Me.TextBox_kisyu15.Size = New System.Drawing.Size(150, 21)
        Me.TextBox_kisyu15.TabIndex = 4553
        Me.TextBox_kisyu15.TabStop = False
        '
        'TextBox_kisyu14
        '
        Me.TextBox_kisyu14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu14.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyu14.Location = New System.Drawing.Point(367, 392)
        Me.TextBox_kisyu14.Multiline = True
        Me.TextBox_kisyu14.Name = "TextBox_kisyu14"
        Me.TextBox_kisyu14.ReadOnly = True
        Me.TextBox_kisyu14.Size = New System.Drawing.Size(150, 21)
        Me.TextBox_kisyu14.TabIndex = 4552
        Me.TextBox_kisyu14.TabStop = False
        '
        'TextBox_kisyu13
        '
        Me.TextBox_kisyu13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu13.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyu13.Location = New System.Drawing.Point(367, 371)
        Me.TextBox_kisyu13.Multiline = True
        Me.TextBox_kisyu13.Name = "TextBox_kisyu13"
        Me.TextBox_kisyu13.ReadOnly = True
        Me.TextBox_kisyu13.Size = New System.Drawing.Size(150, 21)
        Me.TextBox_kisyu13.TabIndex = 4551
        Me.TextBox_kisyu13.TabStop = False
        '
        'TextBox_kisyu12
        '
        Me.TextBox_kisyu12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu12.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyu12.Location = New System.Drawing.Point(367, 350)
        Me.TextBox_kisyu12.Multiline = True
        Me.TextBox_kisyu12.Name = "TextBox_kisyu12"
        Me.TextBox_kisyu12.ReadOnly = True
        Me.TextBox_kisyu12.Size = New System.Drawing.Size(150, 21)
        Me.TextBox_kisyu12.TabIndex = 4550
        Me.TextBox_kisyu12.TabStop = False
        '
        'TextBox_kisyu11
        '
        Me.TextBox_kisyu11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu11.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyu11.Location = New System.Drawing.Point(367, 329)
        Me.TextBox_kisyu11.Multiline = True
        Me.TextBox_kisyu11.Name = "TextBox_kisyu11"
        Me.TextBox_kisyu11.ReadOnly = True
        Me.TextBox_kisyu11.Size = New System.Drawing.Size(150, 21)
        Me.TextBox_kisyu11.TabIndex = 4549
        Me.TextBox_kisyu11.TabStop = False
        '
        'TextBox_kisyu10
        '
        Me.TextBox_kisyu10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu10.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyu10.Location = New System.Drawing.Point(367, 308)
        Me.TextBox_kisyu10.Multiline = True
        Me.TextBox_kisyu10.Name = "TextBox_kisyu10"
        Me.TextBox_kisyu10.ReadOnly = True
        Me.TextBox_kisyu10.Size = New System.Drawing.Size(150, 21)
        Me.TextBox_kisyu10.TabIndex = 4548
        Me.TextBox_kisyu10.TabStop = False
        '
        'TextBox_kisyu9
        '
        Me.TextBox_kisyu9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu9.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyu9.Location = New System.Drawing.Point(367, 287)
        Me.TextBox_kisyu9.Multiline = True
        Me.TextBox_kisyu9.Name = "TextBox_kisyu9"
        Me.TextBox_kisyu9.ReadOnly = True
        Me.TextBox_kisyu9.Size = New System.Drawing.Size(150, 21)
        Me.TextBox_kisyu9.TabIndex = 4547
        Me.TextBox_kisyu9.TabStop = False
        '
        'TextBox_kisyu8
        '
        Me.TextBox_kisyu8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu8.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyu8.Location = New System.Drawing.Point(367, 266)
        Me.TextBox_kisyu8.Multiline = True
        Me.TextBox_kisyu8.Name = "TextBox_kisyu8"
        Me.TextBox_kisyu8.ReadOnly = True
        Me.TextBox_kisyu8.Size = New System.Drawing.Size(150, 21)
        Me.TextBox_kisyu8.TabIndex = 4546
        Me.TextBox_kisyu8.TabStop = False
        '
        'TextBox_kisyu7
        '
        Me.TextBox_kisyu7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu7.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyu7.Location = New System.Drawing.Point(367, 245)
        Me.TextBox_kisyu7.Multiline = True
        Me.TextBox_kisyu7.Name = "TextBox_kisyu7"
        Me.TextBox_kisyu7.ReadOnly = True
        Me.TextBox_kisyu7.Size = New System.Drawing.Size(150, 21)
        Me.TextBox_kisyu7.TabIndex = 4545
        Me.TextBox_kisyu7.TabStop = False
        '
        'TextBox_kisyu6
        '
        Me.TextBox_kisyu6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu6.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyu6.Location = New System.Drawing.Point(367, 224)
        Me.TextBox_kisyu6.Multiline = True
        Me.TextBox_kisyu6.Name = "TextBox_kisyu6"
        Me.TextBox_kisyu6.ReadOnly = True
        Me.TextBox_kisyu6.Size = New System.Drawing.Size(150, 21)
        Me.TextBox_kisyu6.TabIndex = 4544
        Me.TextBox_kisyu6.TabStop = False
        '
        'TextBox_kisyu5
        '
        Me.TextBox_kisyu5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu5.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyu5.Location = New System.Drawing.Point(367, 203)
        Me.TextBox_kisyu5.Multiline = True
        Me.TextBox_kisyu5.Name = "TextBox_kisyu5"
        Me.TextBox_kisyu5.ReadOnly = True
        Me.TextBox_kisyu5.Size = New System.Drawing.Size(150, 21)
        Me.TextBox_kisyu5.TabIndex = 4543
        Me.TextBox_kisyu5.TabStop = False
        '
        'TextBox_kisyu4
        '
        Me.TextBox_kisyu4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu4.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyu4.Location = New System.Drawing.Point(367, 182)
        Me.TextBox_kisyu4.Multiline = True
        Me.TextBox_kisyu4.Name = "TextBox_kisyu4"
        Me.TextBox_kisyu4.ReadOnly = True
        Me.TextBox_kisyu4.Size = New System.Drawing.Size(150, 21)
        Me.TextBox_kisyu4.TabIndex = 4542
        Me.TextBox_kisyu4.TabStop = False
        '
        'TextBox_kisyu3
        '
        Me.TextBox_kisyu3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu3.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyu3.Location = New System.Drawing.Point(367, 161)
        Me.TextBox_kisyu3.Multiline = True
        Me.TextBox_kisyu3.Name = "TextBox_kisyu3"
        Me.TextBox_kisyu3.ReadOnly = True
        Me.TextBox_kisyu3.Size = New System.Drawing.Size(150, 21)
        Me.TextBox_kisyu3.TabIndex = 4541
        Me.TextBox_kisyu3.TabStop = False
        '
        'TextBox_kisyu2
        '
        Me.TextBox_kisyu2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu2.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyu2.Location = New System.Drawing.Point(367, 140)
        Me.TextBox_kisyu2.Multiline = True
        Me.TextBox_kisyu2.Name = "TextBox_kisyu2"
        Me.TextBox_kisyu2.ReadOnly = True
        Me.TextBox_kisyu2.Size = New System.Drawing.Size(150, 21)
        Me.TextBox_kisyu2.TabIndex = 4540
        Me.TextBox_kisyu2.TabStop = False
        '
        'TextBox_kisyu1
        '
        Me.TextBox_kisyu1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu1.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyu1.Location = New System.Drawing.Point(367, 119)
        Me.TextBox_kisyu1.Multiline = True
        Me.TextBox_kisyu1.Name = "TextBox_kisyu1"
        Me.TextBox_kisyu1.ReadOnly = True
        Me.TextBox_kisyu1.Size = New System.Drawing.Size(150, 21)
        Me.TextBox_kisyu1.TabIndex = 4457
        Me.TextBox_kisyu1.TabStop = False
        '
        'TextBox_mise20
        '
        Me.TextBox_mise20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise20.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_mise20.Location = New System.Drawing.Point(222, 518)
        Me.TextBox_mise20.Multiline = True
        Me.TextBox_mise20.Name = "TextBox_mise20"
        Me.TextBox_mise20.ReadOnly = True
        Me.TextBox_mise20.Size = New System.Drawing.Size(145, 21)
        Me.TextBox_mise20.TabIndex = 4539
        Me.TextBox_mise20.TabStop = False
        '
        'TextBox_mise19
        '
        Me.TextBox_mise19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise19.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_mise19.Location = New System.Drawing.Point(222, 497)
        Me.TextBox_mise19.Multiline = True
        Me.TextBox_mise19.Name = "TextBox_mise19"
        Me.TextBox_mise19.ReadOnly = True
        Me.TextBox_mise19.Size = New System.Drawing.Size(145, 21)
        Me.TextBox_mise19.TabIndex = 4538
        Me.TextBox_mise19.TabStop = False
        '
        'TextBox_mise18
        '
        Me.TextBox_mise18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise18.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_mise18.Location = New System.Drawing.Point(222, 476)
        Me.TextBox_mise18.Multiline = True
        Me.TextBox_mise18.Name = "TextBox_mise18"
        Me.TextBox_mise18.ReadOnly = True
        Me.TextBox_mise18.Size = New System.Drawing.Size(145, 21)
        Me.TextBox_mise18.TabIndex = 4537
        Me.TextBox_mise18.TabStop = False
        '
        'TextBox_mise17
        '
        Me.TextBox_mise17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise17.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_mise17.Location = New System.Drawing.Point(222, 455)
        Me.TextBox_mise17.Multiline = True
        Me.TextBox_mise17.Name = "TextBox_mise17"
        Me.TextBox_mise17.ReadOnly = True
        Me.TextBox_mise17.Size = New System.Drawing.Size(145, 21)
        Me.TextBox_mise17.TabIndex = 4536
        Me.TextBox_mise17.TabStop = False
        '
        'TextBox_mise16
        '
        Me.TextBox_mise16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise16.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_mise16.Location = New System.Drawing.Point(222, 434)
        Me.TextBox_mise16.Multiline = True
        Me.TextBox_mise16.Name = "TextBox_mise16"
        Me.TextBox_mise16.ReadOnly = True
        Me.TextBox_mise16.Size = New System.Drawing.Size(145, 21)
        Me.TextBox_mise16.TabIndex = 4535
        Me.TextBox_mise16.TabStop = False
        '
        'TextBox_mise15
        '
        Me.TextBox_mise15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise15.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_mise15.Location = New System.Drawing.Point(222, 413)
        Me.TextBox_mise15.Multiline = True
        Me.TextBox_mise15.Name = "TextBox_mise15"
        Me.TextBox_mise15.ReadOnly = True
        Me.TextBox_mise15.Size = New System.Drawing.Size(145, 21)
        Me.TextBox_mise15.TabIndex = 4534
        Me.TextBox_mise15.TabStop = False
        '
        'TextBox_mise14
        '
        Me.TextBox_mise14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise14.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_mise14.Location = New System.Drawing.Point(222, 392)
        Me.TextBox_mise14.Multiline = True
        Me.TextBox_mise14.Name = "TextBox_mise14"
        Me.TextBox_mise14.ReadOnly = True
    End Sub

End Class
