Partial Class syushi_syukei
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.TextBox_kadoujikan_jikan9.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan9.TabIndex = 280
        Me.TextBox_kadoujikan_jikan9.TabStop = False
        Me.TextBox_kadoujikan_jikan9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan8
        '
        Me.TextBox_kadoujikan_jikan8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan8.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_jikan8.Location = New System.Drawing.Point(576, 266)
        Me.TextBox_kadoujikan_jikan8.MaxLength = 0
        Me.TextBox_kadoujikan_jikan8.Multiline = True
        Me.TextBox_kadoujikan_jikan8.Name = "TextBox_kadoujikan_jikan8"
        Me.TextBox_kadoujikan_jikan8.ReadOnly = True
        Me.TextBox_kadoujikan_jikan8.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan8.TabIndex = 279
        Me.TextBox_kadoujikan_jikan8.TabStop = False
        Me.TextBox_kadoujikan_jikan8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan7
        '
        Me.TextBox_kadoujikan_jikan7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan7.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_jikan7.Location = New System.Drawing.Point(576, 245)
        Me.TextBox_kadoujikan_jikan7.MaxLength = 0
        Me.TextBox_kadoujikan_jikan7.Multiline = True
        Me.TextBox_kadoujikan_jikan7.Name = "TextBox_kadoujikan_jikan7"
        Me.TextBox_kadoujikan_jikan7.ReadOnly = True
        Me.TextBox_kadoujikan_jikan7.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan7.TabIndex = 278
        Me.TextBox_kadoujikan_jikan7.TabStop = False
        Me.TextBox_kadoujikan_jikan7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan6
        '
        Me.TextBox_kadoujikan_jikan6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan6.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_jikan6.Location = New System.Drawing.Point(576, 224)
        Me.TextBox_kadoujikan_jikan6.MaxLength = 0
        Me.TextBox_kadoujikan_jikan6.Multiline = True
        Me.TextBox_kadoujikan_jikan6.Name = "TextBox_kadoujikan_jikan6"
        Me.TextBox_kadoujikan_jikan6.ReadOnly = True
        Me.TextBox_kadoujikan_jikan6.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan6.TabIndex = 277
        Me.TextBox_kadoujikan_jikan6.TabStop = False
        Me.TextBox_kadoujikan_jikan6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan5
        '
        Me.TextBox_kadoujikan_jikan5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan5.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_jikan5.Location = New System.Drawing.Point(576, 203)
        Me.TextBox_kadoujikan_jikan5.MaxLength = 0
        Me.TextBox_kadoujikan_jikan5.Multiline = True
        Me.TextBox_kadoujikan_jikan5.Name = "TextBox_kadoujikan_jikan5"
        Me.TextBox_kadoujikan_jikan5.ReadOnly = True
        Me.TextBox_kadoujikan_jikan5.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan5.TabIndex = 276
        Me.TextBox_kadoujikan_jikan5.TabStop = False
        Me.TextBox_kadoujikan_jikan5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan4
        '
        Me.TextBox_kadoujikan_jikan4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan4.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_jikan4.Location = New System.Drawing.Point(576, 182)
        Me.TextBox_kadoujikan_jikan4.MaxLength = 0
        Me.TextBox_kadoujikan_jikan4.Multiline = True
        Me.TextBox_kadoujikan_jikan4.Name = "TextBox_kadoujikan_jikan4"
        Me.TextBox_kadoujikan_jikan4.ReadOnly = True
        Me.TextBox_kadoujikan_jikan4.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan4.TabIndex = 275
        Me.TextBox_kadoujikan_jikan4.TabStop = False
        Me.TextBox_kadoujikan_jikan4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan3
        '
        Me.TextBox_kadoujikan_jikan3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan3.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_jikan3.Location = New System.Drawing.Point(576, 161)
        Me.TextBox_kadoujikan_jikan3.MaxLength = 0
        Me.TextBox_kadoujikan_jikan3.Multiline = True
        Me.TextBox_kadoujikan_jikan3.Name = "TextBox_kadoujikan_jikan3"
        Me.TextBox_kadoujikan_jikan3.ReadOnly = True
        Me.TextBox_kadoujikan_jikan3.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan3.TabIndex = 274
        Me.TextBox_kadoujikan_jikan3.TabStop = False
        Me.TextBox_kadoujikan_jikan3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan2
        '
        Me.TextBox_kadoujikan_jikan2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan2.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_jikan2.Location = New System.Drawing.Point(576, 140)
        Me.TextBox_kadoujikan_jikan2.MaxLength = 0
        Me.TextBox_kadoujikan_jikan2.Multiline = True
        Me.TextBox_kadoujikan_jikan2.Name = "TextBox_kadoujikan_jikan2"
        Me.TextBox_kadoujikan_jikan2.ReadOnly = True
        Me.TextBox_kadoujikan_jikan2.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan2.TabIndex = 273
        Me.TextBox_kadoujikan_jikan2.TabStop = False
        Me.TextBox_kadoujikan_jikan2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan1
        '
        Me.TextBox_kadoujikan_jikan1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan1.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_jikan1.Location = New System.Drawing.Point(576, 119)
        Me.TextBox_kadoujikan_jikan1.MaxLength = 0
        Me.TextBox_kadoujikan_jikan1.Multiline = True
        Me.TextBox_kadoujikan_jikan1.Name = "TextBox_kadoujikan_jikan1"
        Me.TextBox_kadoujikan_jikan1.ReadOnly = True
        Me.TextBox_kadoujikan_jikan1.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan1.TabIndex = 272
        Me.TextBox_kadoujikan_jikan1.TabStop = False
        Me.TextBox_kadoujikan_jikan1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_jikan
        '
        Me.Label_jikan.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_jikan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_jikan.ForeColor = System.Drawing.Color.Cyan
        Me.Label_jikan.Location = New System.Drawing.Point(576, 98)
        Me.Label_jikan.Name = "Label_jikan"
        Me.Label_jikan.Size = New System.Drawing.Size(45, 21)
        Me.Label_jikan.TabIndex = 271
        Me.Label_jikan.Text = "時間"
        Me.Label_jikan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_kadoujikan_fun20
        '
        Me.TextBox_kadoujikan_fun20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun20.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_fun20.Location = New System.Drawing.Point(621, 518)
        Me.TextBox_kadoujikan_fun20.MaxLength = 0
        Me.TextBox_kadoujikan_fun20.Multiline = True
        Me.TextBox_kadoujikan_fun20.Name = "TextBox_kadoujikan_fun20"
        Me.TextBox_kadoujikan_fun20.ReadOnly = True
        Me.TextBox_kadoujikan_fun20.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun20.TabIndex = 311
        Me.TextBox_kadoujikan_fun20.TabStop = False
        Me.TextBox_kadoujikan_fun20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun19
        '
        Me.TextBox_kadoujikan_fun19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun19.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_fun19.Location = New System.Drawing.Point(621, 497)
        Me.TextBox_kadoujikan_fun19.MaxLength = 0
        Me.TextBox_kadoujikan_fun19.Multiline = True
        Me.TextBox_kadoujikan_fun19.Name = "TextBox_kadoujikan_fun19"
        Me.TextBox_kadoujikan_fun19.ReadOnly = True
        Me.TextBox_kadoujikan_fun19.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun19.TabIndex = 310
        Me.TextBox_kadoujikan_fun19.TabStop = False
        Me.TextBox_kadoujikan_fun19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun18
        '
        Me.TextBox_kadoujikan_fun18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun18.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_fun18.Location = New System.Drawing.Point(621, 476)
        Me.TextBox_kadoujikan_fun18.MaxLength = 0
        Me.TextBox_kadoujikan_fun18.Multiline = True
        Me.TextBox_kadoujikan_fun18.Name = "TextBox_kadoujikan_fun18"
        Me.TextBox_kadoujikan_fun18.ReadOnly = True
        Me.TextBox_kadoujikan_fun18.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun18.TabIndex = 309
        Me.TextBox_kadoujikan_fun18.TabStop = False
        Me.TextBox_kadoujikan_fun18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun17
        '
        Me.TextBox_kadoujikan_fun17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun17.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_fun17.Location = New System.Drawing.Point(621, 455)
        Me.TextBox_kadoujikan_fun17.MaxLength = 0
        Me.TextBox_kadoujikan_fun17.Multiline = True
        Me.TextBox_kadoujikan_fun17.Name = "TextBox_kadoujikan_fun17"
        Me.TextBox_kadoujikan_fun17.ReadOnly = True
        Me.TextBox_kadoujikan_fun17.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun17.TabIndex = 308
        Me.TextBox_kadoujikan_fun17.TabStop = False
        Me.TextBox_kadoujikan_fun17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun16
        '
        Me.TextBox_kadoujikan_fun16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun16.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_fun16.Location = New System.Drawing.Point(621, 434)
        Me.TextBox_kadoujikan_fun16.MaxLength = 0
        Me.TextBox_kadoujikan_fun16.Multiline = True
        Me.TextBox_kadoujikan_fun16.Name = "TextBox_kadoujikan_fun16"
        Me.TextBox_kadoujikan_fun16.ReadOnly = True
        Me.TextBox_kadoujikan_fun16.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun16.TabIndex = 307
        Me.TextBox_kadoujikan_fun16.TabStop = False
        Me.TextBox_kadoujikan_fun16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun15
        '
        Me.TextBox_kadoujikan_fun15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun15.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_fun15.Location = New System.Drawing.Point(621, 413)
        Me.TextBox_kadoujikan_fun15.MaxLength = 0
        Me.TextBox_kadoujikan_fun15.Multiline = True
        Me.TextBox_kadoujikan_fun15.Name = "TextBox_kadoujikan_fun15"
        Me.TextBox_kadoujikan_fun15.ReadOnly = True
        Me.TextBox_kadoujikan_fun15.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun15.TabIndex = 306
        Me.TextBox_kadoujikan_fun15.TabStop = False
        Me.TextBox_kadoujikan_fun15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun14
        '
        Me.TextBox_kadoujikan_fun14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun14.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_fun14.Location = New System.Drawing.Point(621, 392)
        Me.TextBox_kadoujikan_fun14.MaxLength = 0
        Me.TextBox_kadoujikan_fun14.Multiline = True
        Me.TextBox_kadoujikan_fun14.Name = "TextBox_kadoujikan_fun14"
        Me.TextBox_kadoujikan_fun14.ReadOnly = True
        Me.TextBox_kadoujikan_fun14.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun14.TabIndex = 305
        Me.TextBox_kadoujikan_fun14.TabStop = False
        Me.TextBox_kadoujikan_fun14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun13
        '
        Me.TextBox_kadoujikan_fun13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun13.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_fun13.Location = New System.Drawing.Point(621, 371)
        Me.TextBox_kadoujikan_fun13.MaxLength = 0
        Me.TextBox_kadoujikan_fun13.Multiline = True
        Me.TextBox_kadoujikan_fun13.Name = "TextBox_kadoujikan_fun13"
        Me.TextBox_kadoujikan_fun13.ReadOnly = True
        Me.TextBox_kadoujikan_fun13.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun13.TabIndex = 304
        Me.TextBox_kadoujikan_fun13.TabStop = False
        Me.TextBox_kadoujikan_fun13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun12
        '
        Me.TextBox_kadoujikan_fun12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun12.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_fun12.Location = New System.Drawing.Point(621, 350)
        Me.TextBox_kadoujikan_fun12.MaxLength = 0
        Me.TextBox_kadoujikan_fun12.Multiline = True
        Me.TextBox_kadoujikan_fun12.Name = "TextBox_kadoujikan_fun12"
        Me.TextBox_kadoujikan_fun12.ReadOnly = True
        Me.TextBox_kadoujikan_fun12.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun12.TabIndex = 303
        Me.TextBox_kadoujikan_fun12.TabStop = False
        Me.TextBox_kadoujikan_fun12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun11
        '
        Me.TextBox_kadoujikan_fun11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun11.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_fun11.Location = New System.Drawing.Point(621, 329)
        Me.TextBox_kadoujikan_fun11.MaxLength = 0
        Me.TextBox_kadoujikan_fun11.Multiline = True
        Me.TextBox_kadoujikan_fun11.Name = "TextBox_kadoujikan_fun11"
        Me.TextBox_kadoujikan_fun11.ReadOnly = True
        Me.TextBox_kadoujikan_fun11.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun11.TabIndex = 302
        Me.TextBox_kadoujikan_fun11.TabStop = False
        Me.TextBox_kadoujikan_fun11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun10
        '
        Me.TextBox_kadoujikan_fun10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun10.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_fun10.Location = New System.Drawing.Point(621, 308)
        Me.TextBox_kadoujikan_fun10.MaxLength = 0
        Me.TextBox_kadoujikan_fun10.Multiline = True
        Me.TextBox_kadoujikan_fun10.Name = "TextBox_kadoujikan_fun10"
        Me.TextBox_kadoujikan_fun10.ReadOnly = True
        Me.TextBox_kadoujikan_fun10.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun10.TabIndex = 301
        Me.TextBox_kadoujikan_fun10.TabStop = False
        Me.TextBox_kadoujikan_fun10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun9
        '
        Me.TextBox_kadoujikan_fun9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun9.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_fun9.Location = New System.Drawing.Point(621, 287)
        Me.TextBox_kadoujikan_fun9.MaxLength = 0
        Me.TextBox_kadoujikan_fun9.Multiline = True
        Me.TextBox_kadoujikan_fun9.Name = "TextBox_kadoujikan_fun9"
        Me.TextBox_kadoujikan_fun9.ReadOnly = True
        Me.TextBox_kadoujikan_fun9.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun9.TabIndex = 300
        Me.TextBox_kadoujikan_fun9.TabStop = False
        Me.TextBox_kadoujikan_fun9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun8
        '
        Me.TextBox_kadoujikan_fun8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun8.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_fun8.Location = New System.Drawing.Point(621, 266)
        Me.TextBox_kadoujikan_fun8.MaxLength = 0
        Me.TextBox_kadoujikan_fun8.Multiline = True
        Me.TextBox_kadoujikan_fun8.Name = "TextBox_kadoujikan_fun8"
        Me.TextBox_kadoujikan_fun8.ReadOnly = True
        Me.TextBox_kadoujikan_fun8.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun8.TabIndex = 299
        Me.TextBox_kadoujikan_fun8.TabStop = False
        Me.TextBox_kadoujikan_fun8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun7
        '
        Me.TextBox_kadoujikan_fun7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun7.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_fun7.Location = New System.Drawing.Point(621, 245)
        Me.TextBox_kadoujikan_fun7.MaxLength = 0
        Me.TextBox_kadoujikan_fun7.Multiline = True
        Me.TextBox_kadoujikan_fun7.Name = "TextBox_kadoujikan_fun7"
        Me.TextBox_kadoujikan_fun7.ReadOnly = True
        Me.TextBox_kadoujikan_fun7.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun7.TabIndex = 298
        Me.TextBox_kadoujikan_fun7.TabStop = False
        Me.TextBox_kadoujikan_fun7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun6
        '
        Me.TextBox_kadoujikan_fun6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun6.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_fun6.Location = New System.Drawing.Point(621, 224)
        Me.TextBox_kadoujikan_fun6.MaxLength = 0
        Me.TextBox_kadoujikan_fun6.Multiline = True
        Me.TextBox_kadoujikan_fun6.Name = "TextBox_kadoujikan_fun6"
        Me.TextBox_kadoujikan_fun6.ReadOnly = True
        Me.TextBox_kadoujikan_fun6.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun6.TabIndex = 297
        Me.TextBox_kadoujikan_fun6.TabStop = False
        Me.TextBox_kadoujikan_fun6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun5
        '
        Me.TextBox_kadoujikan_fun5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun5.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_fun5.Location = New System.Drawing.Point(621, 203)
        Me.TextBox_kadoujikan_fun5.MaxLength = 0
        Me.TextBox_kadoujikan_fun5.Multiline = True
        Me.TextBox_kadoujikan_fun5.Name = "TextBox_kadoujikan_fun5"
        Me.TextBox_kadoujikan_fun5.ReadOnly = True
        Me.TextBox_kadoujikan_fun5.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun5.TabIndex = 296
        Me.TextBox_kadoujikan_fun5.TabStop = False
        Me.TextBox_kadoujikan_fun5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun4
        '
        Me.TextBox_kadoujikan_fun4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun4.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_fun4.Location = New System.Drawing.Point(621, 182)
        Me.TextBox_kadoujikan_fun4.MaxLength = 0
        Me.TextBox_kadoujikan_fun4.Multiline = True
        Me.TextBox_kadoujikan_fun4.Name = "TextBox_kadoujikan_fun4"
        Me.TextBox_kadoujikan_fun4.ReadOnly = True
        Me.TextBox_kadoujikan_fun4.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun4.TabIndex = 295
        Me.TextBox_kadoujikan_fun4.TabStop = False
        Me.TextBox_kadoujikan_fun4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun3
        '
        Me.TextBox_kadoujikan_fun3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun3.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_fun3.Location = New System.Drawing.Point(621, 161)
        Me.TextBox_kadoujikan_fun3.MaxLength = 0
        Me.TextBox_kadoujikan_fun3.Multiline = True
        Me.TextBox_kadoujikan_fun3.Name = "TextBox_kadoujikan_fun3"
        Me.TextBox_kadoujikan_fun3.ReadOnly = True
        Me.TextBox_kadoujikan_fun3.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun3.TabIndex = 294
        Me.TextBox_kadoujikan_fun3.TabStop = False
        Me.TextBox_kadoujikan_fun3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun2
        '
        Me.TextBox_kadoujikan_fun2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun2.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_fun2.Location = New System.Drawing.Point(621, 140)
        Me.TextBox_kadoujikan_fun2.MaxLength = 0
        Me.TextBox_kadoujikan_fun2.Multiline = True
        Me.TextBox_kadoujikan_fun2.Name = "TextBox_kadoujikan_fun2"
        Me.TextBox_kadoujikan_fun2.ReadOnly = True
        Me.TextBox_kadoujikan_fun2.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun2.TabIndex = 293
        Me.TextBox_kadoujikan_fun2.TabStop = False
        Me.TextBox_kadoujikan_fun2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun1
        '
        Me.TextBox_kadoujikan_fun1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun1.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_fun1.Location = New System.Drawing.Point(621, 119)
        Me.TextBox_kadoujikan_fun1.MaxLength = 0
        Me.TextBox_kadoujikan_fun1.Multiline = True
        Me.TextBox_kadoujikan_fun1.Name = "TextBox_kadoujikan_fun1"
        Me.TextBox_kadoujikan_fun1.ReadOnly = True
        Me.TextBox_kadoujikan_fun1.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun1.TabIndex = 292
        Me.TextBox_kadoujikan_fun1.TabStop = False
        Me.TextBox_kadoujikan_fun1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_syuryou_hiduke
        '
        Me.Label_syuryou_hiduke.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_syuryou_hiduke.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_syuryou_hiduke.ForeColor = System.Drawing.Color.Magenta
        Me.Label_syuryou_hiduke.Location = New System.Drawing.Point(182, 54)
        Me.Label_syuryou_hiduke.Name = "Label_syuryou_hiduke"
        Me.Label_syuryou_hiduke.Size = New System.Drawing.Size(70, 21)
        Me.Label_syuryou_hiduke.TabIndex = 3063
        Me.Label_syuryou_hiduke.Text = "終了日付"
        Me.Label_syuryou_hiduke.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Button_syuryou.TabIndex = 1011
        Me.Button_syuryou.Text = "収支集計終了"
        Me.Button_syuryou.UseVisualStyleBackColor = False
        '
        'Button_misebetsu_syukei
        '
        Me.Button_misebetsu_syukei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_misebetsu_syukei.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_misebetsu_syukei.ForeColor = System.Drawing.Color.White
        Me.Button_misebetsu_syukei.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_misebetsu_syukei.Location = New System.Drawing.Point(562, 584)
        Me.Button_misebetsu_syukei.Name = "Button_misebetsu_syukei"
        Me.Button_misebetsu_syukei.Size = New System.Drawing.Size(111, 25)
        Me.Button_misebetsu_syukei.TabIndex = 1009
        Me.Button_misebetsu_syukei.Text = "店別"
        Me.Button_misebetsu_syukei.UseVisualStyleBackColor = False
        '
        'Label_graph
        '
        Me.Label_graph.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_graph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_graph.ForeColor = System.Drawing.Color.Cyan
        Me.Label_graph.Location = New System.Drawing.Point(789, 98)
        Me.Label_graph.Name = "Label_graph"
        Me.Label_graph.Size = New System.Drawing.Size(200, 21)
        Me.Label_graph.TabIndex = 3069
        Me.Label_graph.Text = "グラフ"
        Me.Label_graph.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox_syukei
        '
        Me.PictureBox_syukei.BackColor = System.Drawing.Color.White
        Me.PictureBox_syukei.Location = New System.Drawing.Point(789, 119)
        Me.PictureBox_syukei.Name = "PictureBox_syukei"
        Me.PictureBox_syukei.Size = New System.Drawing.Size(200, 441)
        Me.PictureBox_syukei.TabIndex = 3070
        Me.PictureBox_syukei.TabStop = False
        '
        'TextBox_kadoujikan_fun_goukei
        '
        Me.TextBox_kadoujikan_fun_goukei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun_goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun_goukei.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_fun_goukei.Location = New System.Drawing.Point(621, 539)
        Me.TextBox_kadoujikan_fun_goukei.MaxLength = 0
        Me.TextBox_kadoujikan_fun_goukei.Multiline = True
        Me.TextBox_kadoujikan_fun_goukei.Name = "TextBox_kadoujikan_fun_goukei"
        Me.TextBox_kadoujikan_fun_goukei.ReadOnly = True
        Me.TextBox_kadoujikan_fun_goukei.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun_goukei.TabIndex = 3080
        Me.TextBox_kadoujikan_fun_goukei.TabStop = False
        Me.TextBox_kadoujikan_fun_goukei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan_goukei
        '
        Me.TextBox_kadoujikan_jikan_goukei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan_goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan_goukei.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_jikan_goukei.Location = New System.Drawing.Point(576, 539)
        Me.TextBox_kadoujikan_jikan_goukei.MaxLength = 0
        Me.TextBox_kadoujikan_jikan_goukei.Multiline = True
        Me.TextBox_kadoujikan_jikan_goukei.Name = "TextBox_kadoujikan_jikan_goukei"
        Me.TextBox_kadoujikan_jikan_goukei.ReadOnly = True
        Me.TextBox_kadoujikan_jikan_goukei.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan_goukei.TabIndex = 3079
        Me.TextBox_kadoujikan_jikan_goukei.TabStop = False
        Me.TextBox_kadoujikan_jikan_goukei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi_goukei
        '
        Me.TextBox_syushi_goukei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi_goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi_goukei.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syushi_goukei.Location = New System.Drawing.Point(488, 539)
        Me.TextBox_syushi_goukei.MaxLength = 0
        Me.TextBox_syushi_goukei.Multiline = True
        Me.TextBox_syushi_goukei.Name = "TextBox_syushi_goukei"
        Me.TextBox_syushi_goukei.ReadOnly = True
        Me.TextBox_syushi_goukei.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi_goukei.TabIndex = 3077
        Me.TextBox_syushi_goukei.TabStop = False
        Me.TextBox_syushi_goukei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu_goukei
        '
        Me.TextBox_syunyu_goukei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu_goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu_goukei.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syunyu_goukei.Location = New System.Drawing.Point(400, 539)
        Me.TextBox_syunyu_goukei.MaxLength = 0
        Me.TextBox_syunyu_goukei.Multiline = True
        Me.TextBox_syunyu_goukei.Name = "TextBox_syunyu_goukei"
        Me.TextBox_syunyu_goukei.ReadOnly = True
        Me.TextBox_syunyu_goukei.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu_goukei.TabIndex = 3076
        Me.TextBox_syunyu_goukei.TabStop = False
        Me.TextBox_syunyu_goukei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu_goukei
        '
        Me.TextBox_shisyutsu_goukei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu_goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu_goukei.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_shisyutsu_goukei.Location = New System.Drawing.Point(312, 539)
        Me.TextBox_shisyutsu_goukei.MaxLength = 0
        Me.TextBox_shisyutsu_goukei.Multiline = True
        Me.TextBox_shisyutsu_goukei.Name = "TextBox_shisyutsu_goukei"
        Me.TextBox_shisyutsu_goukei.ReadOnly = True
        Me.TextBox_shisyutsu_goukei.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu_goukei.TabIndex = 3075
        Me.TextBox_shisyutsu_goukei.TabStop = False
        Me.TextBox_shisyutsu_goukei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_goukei
        '
        Me.Label_goukei.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_goukei.ForeColor = System.Drawing.Color.Cyan
        Me.Label_goukei.Location = New System.Drawing.Point(232, 539)
        Me.Label_goukei.Name = "Label_goukei"
        Me.Label_goukei.Size = New System.Drawing.Size(80, 21)
        Me.Label_goukei.TabIndex = 3081
        Me.Label_goukei.Text = "合計"
        Me.Label_goukei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_taisyoukensu1
        '
        Me.Label_taisyoukensu1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label_taisyoukensu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_taisyoukensu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_taisyoukensu1.ForeColor = System.Drawing.Color.Magenta
        Me.Label_taisyoukensu1.Location = New System.Drawing.Point(886, 12)
        Me.Label_taisyoukensu1.Name = "Label_taisyoukensu1"
        Me.Label_taisyoukensu1.Size = New System.Drawing.Size(70, 21)
        Me.Label_taisyoukensu1.TabIndex = 3083
        Me.Label_taisyoukensu1.Text = "表示件数"
        Me.Label_taisyoukensu1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_jikyu_goukei
        '
        Me.TextBox_jikyu_goukei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu_goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu_goukei.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_jikyu_goukei.Location = New System.Drawing.Point(651, 539)
        Me.TextBox_jikyu_goukei.MaxLength = 0
        Me.TextBox_jikyu_goukei.Multiline = True
        Me.TextBox_jikyu_goukei.Name = "TextBox_jikyu_goukei"
        Me.TextBox_jikyu_goukei.ReadOnly = True
        Me.TextBox_jikyu_goukei.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu_goukei.TabIndex = 3105
        Me.TextBox_jikyu_goukei.TabStop = False
        Me.TextBox_jikyu_goukei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu20
        '
        Me.TextBox_jikyu20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu20.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_jikyu20.Location = New System.Drawing.Point(651, 518)
        Me.TextBox_jikyu20.MaxLength = 0
        Me.TextBox_jikyu20.Multiline = True
        Me.TextBox_jikyu20.Name = "TextBox_jikyu20"
        Me.TextBox_jikyu20.ReadOnly = True
        Me.TextBox_jikyu20.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu20.TabIndex = 3104
        Me.TextBox_jikyu20.TabStop = False
        Me.TextBox_jikyu20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu19
        '
        Me.TextBox_jikyu19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu19.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_jikyu19.Location = New System.Drawing.Point(651, 497)
        Me.TextBox_jikyu19.MaxLength = 0
        Me.TextBox_jikyu19.Multiline = True
        Me.TextBox_jikyu19.Name = "TextBox_jikyu19"
        Me.TextBox_jikyu19.ReadOnly = True
        Me.TextBox_jikyu19.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu19.TabIndex = 3103
        Me.TextBox_jikyu19.TabStop = False
        Me.TextBox_jikyu19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu18
        '
        Me.TextBox_jikyu18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu18.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_jikyu18.Location = New System.Drawing.Point(651, 476)
        Me.TextBox_jikyu18.MaxLength = 0
        Me.TextBox_jikyu18.Multiline = True
        Me.TextBox_jikyu18.Name = "TextBox_jikyu18"
        Me.TextBox_jikyu18.ReadOnly = True
        Me.TextBox_jikyu18.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu18.TabIndex = 3102
        Me.TextBox_jikyu18.TabStop = False
        Me.TextBox_jikyu18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu17
        '
        Me.TextBox_jikyu17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu17.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_jikyu17.Location = New System.Drawing.Point(651, 455)
        Me.TextBox_jikyu17.MaxLength = 0
        Me.TextBox_jikyu17.Multiline = True
        Me.TextBox_jikyu17.Name = "TextBox_jikyu17"
        Me.TextBox_jikyu17.ReadOnly = True
        Me.TextBox_jikyu17.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu17.TabIndex = 3101
        Me.TextBox_jikyu17.TabStop = False
        Me.TextBox_jikyu17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu16
        '
        Me.TextBox_jikyu16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu16.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_jikyu16.Location = New System.Drawing.Point(651, 434)
        Me.TextBox_jikyu16.MaxLength = 0
        Me.TextBox_jikyu16.Multiline = True
        Me.TextBox_jikyu16.Name = "TextBox_jikyu16"
        Me.TextBox_jikyu16.ReadOnly = True
        Me.TextBox_jikyu16.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu16.TabIndex = 3100
        Me.TextBox_jikyu16.TabStop = False
        Me.TextBox_jikyu16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu15
        '
        Me.TextBox_jikyu15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu15.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_jikyu15.Location = New System.Drawing.Point(651, 413)
        Me.TextBox_jikyu15.MaxLength = 0
        Me.TextBox_jikyu15.Multiline = True
        Me.TextBox_jikyu15.Name = "TextBox_jikyu15"
        Me.TextBox_jikyu15.ReadOnly = True
        Me.TextBox_jikyu15.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu15.TabIndex = 3099
        Me.TextBox_jikyu15.TabStop = False
        Me.TextBox_jikyu15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu14
        '
        Me.TextBox_jikyu14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu14.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_jikyu14.Location = New System.Drawing.Point(651, 392)
        Me.TextBox_jikyu14.MaxLength = 0
        Me.TextBox_jikyu14.Multiline = True
        Me.TextBox_jikyu14.Name = "TextBox_jikyu14"
        Me.TextBox_jikyu14.ReadOnly = True
        Me.TextBox_jikyu14.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu14.TabIndex = 3098
        Me.TextBox_jikyu14.TabStop = False
        Me.TextBox_jikyu14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu13
        '
        Me.TextBox_jikyu13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu13.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_jikyu13.Location = New System.Drawing.Point(651, 371)
        Me.TextBox_jikyu13.MaxLength = 0
        Me.TextBox_jikyu13.Multiline = True
        Me.TextBox_jikyu13.Name = "TextBox_jikyu13"
        Me.TextBox_jikyu13.ReadOnly = True
        Me.TextBox_jikyu13.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu13.TabIndex = 3097
        Me.TextBox_jikyu13.TabStop = False
        Me.TextBox_jikyu13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu12
        '
        Me.TextBox_jikyu12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu12.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_jikyu12.Location = New System.Drawing.Point(651, 350)
        Me.TextBox_jikyu12.MaxLength = 0
        Me.TextBox_jikyu12.Multiline = True
        Me.TextBox_jikyu12.Name = "TextBox_jikyu12"
        Me.TextBox_jikyu12.ReadOnly = True
        Me.TextBox_jikyu12.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu12.TabIndex = 3096
        Me.TextBox_jikyu12.TabStop = False
        Me.TextBox_jikyu12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu11
        '
        Me.TextBox_jikyu11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu11.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_jikyu11.Location = New System.Drawing.Point(651, 329)
        Me.TextBox_jikyu11.MaxLength = 0
        Me.TextBox_jikyu11.Multiline = True
        Me.TextBox_jikyu11.Name = "TextBox_jikyu11"
        Me.TextBox_jikyu11.ReadOnly = True
        Me.TextBox_jikyu11.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu11.TabIndex = 3095
        Me.TextBox_jikyu11.TabStop = False
        Me.TextBox_jikyu11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu10
        '
        Me.TextBox_jikyu10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu10.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_jikyu10.Location = New System.Drawing.Point(651, 308)
        Me.TextBox_jikyu10.MaxLength = 0
        Me.TextBox_jikyu10.Multiline = True
        Me.TextBox_jikyu10.Name = "TextBox_jikyu10"
        Me.TextBox_jikyu10.ReadOnly = True
        Me.TextBox_jikyu10.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu10.TabIndex = 3094
        Me.TextBox_jikyu10.TabStop = False
        Me.TextBox_jikyu10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu9
        '
        Me.TextBox_jikyu9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu9.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_jikyu9.Location = New System.Drawing.Point(651, 287)
        Me.TextBox_jikyu9.MaxLength = 0
        Me.TextBox_jikyu9.Multiline = True
        Me.TextBox_jikyu9.Name = "TextBox_jikyu9"
        Me.TextBox_jikyu9.ReadOnly = True
        Me.TextBox_jikyu9.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu9.TabIndex = 3093
        Me.TextBox_jikyu9.TabStop = False
        Me.TextBox_jikyu9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu8
        '
        Me.TextBox_jikyu8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu8.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_jikyu8.Location = New System.Drawing.Point(651, 266)
        Me.TextBox_jikyu8.MaxLength = 0
        Me.TextBox_jikyu8.Multiline = True
        Me.TextBox_jikyu8.Name = "TextBox_jikyu8"
        Me.TextBox_jikyu8.ReadOnly = True
        Me.TextBox_jikyu8.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu8.TabIndex = 3092
        Me.TextBox_jikyu8.TabStop = False
        Me.TextBox_jikyu8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu7
        '
        Me.TextBox_jikyu7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu7.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_jikyu7.Location = New System.Drawing.Point(651, 245)
        Me.TextBox_jikyu7.MaxLength = 0
        Me.TextBox_jikyu7.Multiline = True
        Me.TextBox_jikyu7.Name = "TextBox_jikyu7"
        Me.TextBox_jikyu7.ReadOnly = True
        Me.TextBox_jikyu7.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu7.TabIndex = 3091
        Me.TextBox_jikyu7.TabStop = False
        Me.TextBox_jikyu7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu6
        '
        Me.TextBox_jikyu6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu6.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_jikyu6.Location = New System.Drawing.Point(651, 224)
        Me.TextBox_jikyu6.MaxLength = 0
        Me.TextBox_jikyu6.Multiline = True
        Me.TextBox_jikyu6.Name = "TextBox_jikyu6"
        Me.TextBox_jikyu6.ReadOnly = True
        Me.TextBox_jikyu6.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu6.TabIndex = 3090
        Me.TextBox_jikyu6.TabStop = False
        Me.TextBox_jikyu6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu5
        '
        Me.TextBox_jikyu5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu5.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_jikyu5.Location = New System.Drawing.Point(651, 203)
        Me.TextBox_jikyu5.MaxLength = 0
        Me.TextBox_jikyu5.Multiline = True
        Me.TextBox_jikyu5.Name = "TextBox_jikyu5"
        Me.TextBox_jikyu5.ReadOnly = True
        Me.TextBox_jikyu5.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu5.TabIndex = 3089
        Me.TextBox_jikyu5.TabStop = False
        Me.TextBox_jikyu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu4
        '
        Me.TextBox_jikyu4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu4.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_jikyu4.Location = New System.Drawing.Point(651, 182)
        Me.TextBox_jikyu4.MaxLength = 0
        Me.TextBox_jikyu4.Multiline = True
        Me.TextBox_jikyu4.Name = "TextBox_jikyu4"
        Me.TextBox_jikyu4.ReadOnly = True
        Me.TextBox_jikyu4.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu4.TabIndex = 3088
        Me.TextBox_jikyu4.TabStop = False
        Me.TextBox_jikyu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu3
        '
        Me.TextBox_jikyu3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu3.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_jikyu3.Location = New System.Drawing.Point(651, 161)
        Me.TextBox_jikyu3.MaxLength = 0
        Me.TextBox_jikyu3.Multiline = True
        Me.TextBox_jikyu3.Name = "TextBox_jikyu3"
        Me.TextBox_jikyu3.ReadOnly = True
        Me.TextBox_jikyu3.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu3.TabIndex = 3087
        Me.TextBox_jikyu3.TabStop = False
        Me.TextBox_jikyu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu2
        '
        Me.TextBox_jikyu2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu2.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_jikyu2.Location = New System.Drawing.Point(651, 140)
        Me.TextBox_jikyu2.MaxLength = 0
        Me.TextBox_jikyu2.Multiline = True
        Me.TextBox_jikyu2.Name = "TextBox_jikyu2"
        Me.TextBox_jikyu2.ReadOnly = True
        Me.TextBox_jikyu2.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu2.TabIndex = 3086
        Me.TextBox_jikyu2.TabStop = False
        Me.TextBox_jikyu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu1
        '
        Me.TextBox_jikyu1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu1.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_jikyu1.Location = New System.Drawing.Point(651, 119)
        Me.TextBox_jikyu1.MaxLength = 0
        Me.TextBox_jikyu1.Multiline = True
        Me.TextBox_jikyu1.Name = "TextBox_jikyu1"
        Me.TextBox_jikyu1.ReadOnly = True
        Me.TextBox_jikyu1.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu1.TabIndex = 3085
        Me.TextBox_jikyu1.TabStop = False
        Me.TextBox_jikyu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_jikyu
        '
        Me.Label_jikyu.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_jikyu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_jikyu.ForeColor = System.Drawing.Color.Cyan
        Me.Label_jikyu.Location = New System.Drawing.Point(651, 98)
        Me.Label_jikyu.Name = "Label_jikyu"
        Me.Label_jikyu.Size = New System.Drawing.Size(88, 21)
        Me.Label_jikyu.TabIndex = 3084
        Me.Label_jikyu.Text = "時給"
        Me.Label_jikyu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_graph_max
        '
        Me.Label_graph_max.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_graph_max.Location = New System.Drawing.Point(889, 562)
        Me.Label_graph_max.Name = "Label_graph_max"
        Me.Label_graph_max.Size = New System.Drawing.Size(105, 19)
        Me.Label_graph_max.TabIndex = 3107
        Me.Label_graph_max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_warisu_goukei
        '
        Me.TextBox_warisu_goukei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu_goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu_goukei.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_warisu_goukei.Location = New System.Drawing.Point(739, 539)
        Me.TextBox_warisu_goukei.MaxLength = 0
        Me.TextBox_warisu_goukei.Multiline = True
        Me.TextBox_warisu_goukei.Name = "TextBox_warisu_goukei"
        Me.TextBox_warisu_goukei.ReadOnly = True
        Me.TextBox_warisu_goukei.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu_goukei.TabIndex = 3129
        Me.TextBox_warisu_goukei.TabStop = False
        Me.TextBox_warisu_goukei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu20
        '
        Me.TextBox_warisu20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu20.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_warisu20.Location = New System.Drawing.Point(739, 518)
        Me.TextBox_warisu20.MaxLength = 0
        Me.TextBox_warisu20.Multiline = True
        Me.TextBox_warisu20.Name = "TextBox_warisu20"
        Me.TextBox_warisu20.ReadOnly = True
        Me.TextBox_warisu20.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu20.TabIndex = 3128
        Me.TextBox_warisu20.TabStop = False
        Me.TextBox_warisu20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu19
        '
        Me.TextBox_warisu19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu19.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_warisu19.Location = New System.Drawing.Point(739, 497)
        Me.TextBox_warisu19.MaxLength = 0
        Me.TextBox_warisu19.Multiline = True
        Me.TextBox_warisu19.Name = "TextBox_warisu19"
        Me.TextBox_warisu19.ReadOnly = True
        Me.TextBox_warisu19.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu19.TabIndex = 3127
        Me.TextBox_warisu19.TabStop = False
        Me.TextBox_warisu19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu18
        '
        Me.TextBox_warisu18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu18.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_warisu18.Location = New System.Drawing.Point(739, 476)
        Me.TextBox_warisu18.MaxLength = 0
        Me.TextBox_warisu18.Multiline = True
        Me.TextBox_warisu18.Name = "TextBox_warisu18"
        Me.TextBox_warisu18.ReadOnly = True
        Me.TextBox_warisu18.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu18.TabIndex = 3126
        Me.TextBox_warisu18.TabStop = False
        Me.TextBox_warisu18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu17
        '
        Me.TextBox_warisu17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu17.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_warisu17.Location = New System.Drawing.Point(739, 455)
        Me.TextBox_warisu17.MaxLength = 0
        Me.TextBox_warisu17.Multiline = True
        Me.TextBox_warisu17.Name = "TextBox_warisu17"
        Me.TextBox_warisu17.ReadOnly = True
        Me.TextBox_warisu17.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu17.TabIndex = 3125
        Me.TextBox_warisu17.TabStop = False
        Me.TextBox_warisu17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu16
        '
        Me.TextBox_warisu16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu16.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_warisu16.Location = New System.Drawing.Point(739, 434)
        Me.TextBox_warisu16.MaxLength = 0
        Me.TextBox_warisu16.Multiline = True
        Me.TextBox_warisu16.Name = "TextBox_warisu16"
        Me.TextBox_warisu16.ReadOnly = True
        Me.TextBox_warisu16.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu16.TabIndex = 3124
        Me.TextBox_warisu16.TabStop = False
        Me.TextBox_warisu16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu15
        '
        Me.TextBox_warisu15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu15.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_warisu15.Location = New System.Drawing.Point(739, 413)
        Me.TextBox_warisu15.MaxLength = 0
        Me.TextBox_warisu15.Multiline = True
        Me.TextBox_warisu15.Name = "TextBox_warisu15"
        Me.TextBox_warisu15.ReadOnly = True
        Me.TextBox_warisu15.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu15.TabIndex = 3123
        Me.TextBox_warisu15.TabStop = False
        Me.TextBox_warisu15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu14
        '
        Me.TextBox_warisu14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu14.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_warisu14.Location = New System.Drawing.Point(739, 392)
        Me.TextBox_warisu14.MaxLength = 0
        Me.TextBox_warisu14.Multiline = True
        Me.TextBox_warisu14.Name = "TextBox_warisu14"
        Me.TextBox_warisu14.ReadOnly = True
        Me.TextBox_warisu14.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu14.TabIndex = 3122
        Me.TextBox_warisu14.TabStop = False
        Me.TextBox_warisu14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu13
        '
        Me.TextBox_warisu13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu13.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_warisu13.Location = New System.Drawing.Point(739, 371)
        Me.TextBox_warisu13.MaxLength = 0
        Me.TextBox_warisu13.Multiline = True
        Me.TextBox_warisu13.Name = "TextBox_warisu13"
        Me.TextBox_warisu13.ReadOnly = True
        Me.TextBox_warisu13.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu13.TabIndex = 3121
        Me.TextBox_warisu13.TabStop = False
        Me.TextBox_warisu13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu12
        '
        Me.TextBox_warisu12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu12.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_warisu12.Location = New System.Drawing.Point(739, 350)
        Me.TextBox_warisu12.MaxLength = 0
        Me.TextBox_warisu12.Multiline = True
        Me.TextBox_warisu12.Name = "TextBox_warisu12"
        Me.TextBox_warisu12.ReadOnly = True
        Me.TextBox_warisu12.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu12.TabIndex = 3120
        Me.TextBox_warisu12.TabStop = False
        Me.TextBox_warisu12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu11
        '
        Me.TextBox_warisu11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu11.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_warisu11.Location = New System.Drawing.Point(739, 329)
        Me.TextBox_warisu11.MaxLength = 0
        Me.TextBox_warisu11.Multiline = True
        Me.TextBox_warisu11.Name = "TextBox_warisu11"
        Me.TextBox_warisu11.ReadOnly = True
        Me.TextBox_warisu11.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu11.TabIndex = 3119
        Me.TextBox_warisu11.TabStop = False
        Me.TextBox_warisu11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu10
        '
        Me.TextBox_warisu10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu10.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_warisu10.Location = New System.Drawing.Point(739, 308)
        Me.TextBox_warisu10.MaxLength = 0
        Me.TextBox_warisu10.Multiline = True
        Me.TextBox_warisu10.Name = "TextBox_warisu10"
        Me.TextBox_warisu10.ReadOnly = True
        Me.TextBox_warisu10.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu10.TabIndex = 3118
    End Sub

End Class
