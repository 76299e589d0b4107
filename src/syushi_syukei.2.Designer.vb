Partial Class syushi_syukei
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.TextBox_kisyu20.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyu20.Location = New System.Drawing.Point(122, 518)
        Me.TextBox_kisyu20.MaxLength = 0
        Me.TextBox_kisyu20.Multiline = True
        Me.TextBox_kisyu20.Name = "TextBox_kisyu20"
        Me.TextBox_kisyu20.ReadOnly = True
        Me.TextBox_kisyu20.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyu20.TabIndex = 117
        Me.TextBox_kisyu20.TabStop = False
        '
        'TextBox_mise20
        '
        Me.TextBox_mise20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise20.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_mise20.Location = New System.Drawing.Point(12, 518)
        Me.TextBox_mise20.MaxLength = 0
        Me.TextBox_mise20.Multiline = True
        Me.TextBox_mise20.Name = "TextBox_mise20"
        Me.TextBox_mise20.ReadOnly = True
        Me.TextBox_mise20.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_mise20.TabIndex = 116
        Me.TextBox_mise20.TabStop = False
        '
        'TextBox_syushi19
        '
        Me.TextBox_syushi19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi19.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syushi19.Location = New System.Drawing.Point(488, 497)
        Me.TextBox_syushi19.MaxLength = 0
        Me.TextBox_syushi19.Multiline = True
        Me.TextBox_syushi19.Name = "TextBox_syushi19"
        Me.TextBox_syushi19.ReadOnly = True
        Me.TextBox_syushi19.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi19.TabIndex = 115
        Me.TextBox_syushi19.TabStop = False
        Me.TextBox_syushi19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu19
        '
        Me.TextBox_syunyu19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu19.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syunyu19.Location = New System.Drawing.Point(400, 497)
        Me.TextBox_syunyu19.MaxLength = 0
        Me.TextBox_syunyu19.Multiline = True
        Me.TextBox_syunyu19.Name = "TextBox_syunyu19"
        Me.TextBox_syunyu19.ReadOnly = True
        Me.TextBox_syunyu19.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu19.TabIndex = 114
        Me.TextBox_syunyu19.TabStop = False
        Me.TextBox_syunyu19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu19
        '
        Me.TextBox_shisyutsu19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu19.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_shisyutsu19.Location = New System.Drawing.Point(312, 497)
        Me.TextBox_shisyutsu19.MaxLength = 0
        Me.TextBox_shisyutsu19.Multiline = True
        Me.TextBox_shisyutsu19.Name = "TextBox_shisyutsu19"
        Me.TextBox_shisyutsu19.ReadOnly = True
        Me.TextBox_shisyutsu19.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu19.TabIndex = 113
        Me.TextBox_shisyutsu19.TabStop = False
        Me.TextBox_shisyutsu19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu19
        '
        Me.TextBox_kisyu19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu19.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyu19.Location = New System.Drawing.Point(122, 497)
        Me.TextBox_kisyu19.MaxLength = 0
        Me.TextBox_kisyu19.Multiline = True
        Me.TextBox_kisyu19.Name = "TextBox_kisyu19"
        Me.TextBox_kisyu19.ReadOnly = True
        Me.TextBox_kisyu19.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyu19.TabIndex = 112
        Me.TextBox_kisyu19.TabStop = False
        '
        'TextBox_mise19
        '
        Me.TextBox_mise19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise19.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_mise19.Location = New System.Drawing.Point(12, 497)
        Me.TextBox_mise19.MaxLength = 0
        Me.TextBox_mise19.Multiline = True
        Me.TextBox_mise19.Name = "TextBox_mise19"
        Me.TextBox_mise19.ReadOnly = True
        Me.TextBox_mise19.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_mise19.TabIndex = 111
        Me.TextBox_mise19.TabStop = False
        '
        'TextBox_syushi18
        '
        Me.TextBox_syushi18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi18.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syushi18.Location = New System.Drawing.Point(488, 476)
        Me.TextBox_syushi18.MaxLength = 0
        Me.TextBox_syushi18.Multiline = True
        Me.TextBox_syushi18.Name = "TextBox_syushi18"
        Me.TextBox_syushi18.ReadOnly = True
        Me.TextBox_syushi18.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi18.TabIndex = 110
        Me.TextBox_syushi18.TabStop = False
        Me.TextBox_syushi18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu18
        '
        Me.TextBox_syunyu18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu18.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syunyu18.Location = New System.Drawing.Point(400, 476)
        Me.TextBox_syunyu18.MaxLength = 0
        Me.TextBox_syunyu18.Multiline = True
        Me.TextBox_syunyu18.Name = "TextBox_syunyu18"
        Me.TextBox_syunyu18.ReadOnly = True
        Me.TextBox_syunyu18.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu18.TabIndex = 109
        Me.TextBox_syunyu18.TabStop = False
        Me.TextBox_syunyu18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu18
        '
        Me.TextBox_shisyutsu18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu18.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_shisyutsu18.Location = New System.Drawing.Point(312, 476)
        Me.TextBox_shisyutsu18.MaxLength = 0
        Me.TextBox_shisyutsu18.Multiline = True
        Me.TextBox_shisyutsu18.Name = "TextBox_shisyutsu18"
        Me.TextBox_shisyutsu18.ReadOnly = True
        Me.TextBox_shisyutsu18.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu18.TabIndex = 108
        Me.TextBox_shisyutsu18.TabStop = False
        Me.TextBox_shisyutsu18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu18
        '
        Me.TextBox_kisyu18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu18.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyu18.Location = New System.Drawing.Point(122, 476)
        Me.TextBox_kisyu18.MaxLength = 0
        Me.TextBox_kisyu18.Multiline = True
        Me.TextBox_kisyu18.Name = "TextBox_kisyu18"
        Me.TextBox_kisyu18.ReadOnly = True
        Me.TextBox_kisyu18.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyu18.TabIndex = 107
        Me.TextBox_kisyu18.TabStop = False
        '
        'TextBox_mise18
        '
        Me.TextBox_mise18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise18.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_mise18.Location = New System.Drawing.Point(12, 476)
        Me.TextBox_mise18.MaxLength = 0
        Me.TextBox_mise18.Multiline = True
        Me.TextBox_mise18.Name = "TextBox_mise18"
        Me.TextBox_mise18.ReadOnly = True
        Me.TextBox_mise18.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_mise18.TabIndex = 106
        Me.TextBox_mise18.TabStop = False
        '
        'TextBox_syushi17
        '
        Me.TextBox_syushi17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi17.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syushi17.Location = New System.Drawing.Point(488, 455)
        Me.TextBox_syushi17.MaxLength = 0
        Me.TextBox_syushi17.Multiline = True
        Me.TextBox_syushi17.Name = "TextBox_syushi17"
        Me.TextBox_syushi17.ReadOnly = True
        Me.TextBox_syushi17.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi17.TabIndex = 105
        Me.TextBox_syushi17.TabStop = False
        Me.TextBox_syushi17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu17
        '
        Me.TextBox_syunyu17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu17.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syunyu17.Location = New System.Drawing.Point(400, 455)
        Me.TextBox_syunyu17.MaxLength = 0
        Me.TextBox_syunyu17.Multiline = True
        Me.TextBox_syunyu17.Name = "TextBox_syunyu17"
        Me.TextBox_syunyu17.ReadOnly = True
        Me.TextBox_syunyu17.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu17.TabIndex = 104
        Me.TextBox_syunyu17.TabStop = False
        Me.TextBox_syunyu17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu17
        '
        Me.TextBox_shisyutsu17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu17.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_shisyutsu17.Location = New System.Drawing.Point(312, 455)
        Me.TextBox_shisyutsu17.MaxLength = 0
        Me.TextBox_shisyutsu17.Multiline = True
        Me.TextBox_shisyutsu17.Name = "TextBox_shisyutsu17"
        Me.TextBox_shisyutsu17.ReadOnly = True
        Me.TextBox_shisyutsu17.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu17.TabIndex = 103
        Me.TextBox_shisyutsu17.TabStop = False
        Me.TextBox_shisyutsu17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu17
        '
        Me.TextBox_kisyu17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu17.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyu17.Location = New System.Drawing.Point(122, 455)
        Me.TextBox_kisyu17.MaxLength = 0
        Me.TextBox_kisyu17.Multiline = True
        Me.TextBox_kisyu17.Name = "TextBox_kisyu17"
        Me.TextBox_kisyu17.ReadOnly = True
        Me.TextBox_kisyu17.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyu17.TabIndex = 102
        Me.TextBox_kisyu17.TabStop = False
        '
        'TextBox_mise17
        '
        Me.TextBox_mise17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise17.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_mise17.Location = New System.Drawing.Point(12, 455)
        Me.TextBox_mise17.MaxLength = 0
        Me.TextBox_mise17.Multiline = True
        Me.TextBox_mise17.Name = "TextBox_mise17"
        Me.TextBox_mise17.ReadOnly = True
        Me.TextBox_mise17.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_mise17.TabIndex = 101
        Me.TextBox_mise17.TabStop = False
        '
        'TextBox_syushi16
        '
        Me.TextBox_syushi16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi16.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syushi16.Location = New System.Drawing.Point(488, 434)
        Me.TextBox_syushi16.MaxLength = 0
        Me.TextBox_syushi16.Multiline = True
        Me.TextBox_syushi16.Name = "TextBox_syushi16"
        Me.TextBox_syushi16.ReadOnly = True
        Me.TextBox_syushi16.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi16.TabIndex = 100
        Me.TextBox_syushi16.TabStop = False
        Me.TextBox_syushi16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu16
        '
        Me.TextBox_syunyu16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu16.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syunyu16.Location = New System.Drawing.Point(400, 434)
        Me.TextBox_syunyu16.MaxLength = 0
        Me.TextBox_syunyu16.Multiline = True
        Me.TextBox_syunyu16.Name = "TextBox_syunyu16"
        Me.TextBox_syunyu16.ReadOnly = True
        Me.TextBox_syunyu16.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu16.TabIndex = 99
        Me.TextBox_syunyu16.TabStop = False
        Me.TextBox_syunyu16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu16
        '
        Me.TextBox_shisyutsu16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu16.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_shisyutsu16.Location = New System.Drawing.Point(312, 434)
        Me.TextBox_shisyutsu16.MaxLength = 0
        Me.TextBox_shisyutsu16.Multiline = True
        Me.TextBox_shisyutsu16.Name = "TextBox_shisyutsu16"
        Me.TextBox_shisyutsu16.ReadOnly = True
        Me.TextBox_shisyutsu16.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu16.TabIndex = 98
        Me.TextBox_shisyutsu16.TabStop = False
        Me.TextBox_shisyutsu16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu16
        '
        Me.TextBox_kisyu16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu16.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyu16.Location = New System.Drawing.Point(122, 434)
        Me.TextBox_kisyu16.MaxLength = 0
        Me.TextBox_kisyu16.Multiline = True
        Me.TextBox_kisyu16.Name = "TextBox_kisyu16"
        Me.TextBox_kisyu16.ReadOnly = True
        Me.TextBox_kisyu16.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyu16.TabIndex = 97
        Me.TextBox_kisyu16.TabStop = False
        '
        'TextBox_mise16
        '
        Me.TextBox_mise16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise16.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_mise16.Location = New System.Drawing.Point(12, 434)
        Me.TextBox_mise16.MaxLength = 0
        Me.TextBox_mise16.Multiline = True
        Me.TextBox_mise16.Name = "TextBox_mise16"
        Me.TextBox_mise16.ReadOnly = True
        Me.TextBox_mise16.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_mise16.TabIndex = 96
        Me.TextBox_mise16.TabStop = False
        '
        'TextBox_syushi15
        '
        Me.TextBox_syushi15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi15.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syushi15.Location = New System.Drawing.Point(488, 413)
        Me.TextBox_syushi15.MaxLength = 0
        Me.TextBox_syushi15.Multiline = True
        Me.TextBox_syushi15.Name = "TextBox_syushi15"
        Me.TextBox_syushi15.ReadOnly = True
        Me.TextBox_syushi15.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi15.TabIndex = 95
        Me.TextBox_syushi15.TabStop = False
        Me.TextBox_syushi15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu15
        '
        Me.TextBox_syunyu15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu15.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syunyu15.Location = New System.Drawing.Point(400, 413)
        Me.TextBox_syunyu15.MaxLength = 0
        Me.TextBox_syunyu15.Multiline = True
        Me.TextBox_syunyu15.Name = "TextBox_syunyu15"
        Me.TextBox_syunyu15.ReadOnly = True
        Me.TextBox_syunyu15.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu15.TabIndex = 94
        Me.TextBox_syunyu15.TabStop = False
        Me.TextBox_syunyu15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu15
        '
        Me.TextBox_shisyutsu15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu15.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_shisyutsu15.Location = New System.Drawing.Point(312, 413)
        Me.TextBox_shisyutsu15.MaxLength = 0
        Me.TextBox_shisyutsu15.Multiline = True
        Me.TextBox_shisyutsu15.Name = "TextBox_shisyutsu15"
        Me.TextBox_shisyutsu15.ReadOnly = True
        Me.TextBox_shisyutsu15.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu15.TabIndex = 93
        Me.TextBox_shisyutsu15.TabStop = False
        Me.TextBox_shisyutsu15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu15
        '
        Me.TextBox_kisyu15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu15.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyu15.Location = New System.Drawing.Point(122, 413)
        Me.TextBox_kisyu15.MaxLength = 0
        Me.TextBox_kisyu15.Multiline = True
        Me.TextBox_kisyu15.Name = "TextBox_kisyu15"
        Me.TextBox_kisyu15.ReadOnly = True
        Me.TextBox_kisyu15.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyu15.TabIndex = 92
        Me.TextBox_kisyu15.TabStop = False
        '
        'TextBox_mise15
        '
        Me.TextBox_mise15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise15.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_mise15.Location = New System.Drawing.Point(12, 413)
        Me.TextBox_mise15.MaxLength = 0
        Me.TextBox_mise15.Multiline = True
        Me.TextBox_mise15.Name = "TextBox_mise15"
        Me.TextBox_mise15.ReadOnly = True
        Me.TextBox_mise15.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_mise15.TabIndex = 91
        Me.TextBox_mise15.TabStop = False
        '
        'TextBox_syushi14
        '
        Me.TextBox_syushi14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi14.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syushi14.Location = New System.Drawing.Point(488, 392)
        Me.TextBox_syushi14.MaxLength = 0
        Me.TextBox_syushi14.Multiline = True
        Me.TextBox_syushi14.Name = "TextBox_syushi14"
        Me.TextBox_syushi14.ReadOnly = True
        Me.TextBox_syushi14.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi14.TabIndex = 90
        Me.TextBox_syushi14.TabStop = False
        Me.TextBox_syushi14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu14
        '
        Me.TextBox_syunyu14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu14.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syunyu14.Location = New System.Drawing.Point(400, 392)
        Me.TextBox_syunyu14.MaxLength = 0
        Me.TextBox_syunyu14.Multiline = True
        Me.TextBox_syunyu14.Name = "TextBox_syunyu14"
        Me.TextBox_syunyu14.ReadOnly = True
        Me.TextBox_syunyu14.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu14.TabIndex = 89
        Me.TextBox_syunyu14.TabStop = False
        Me.TextBox_syunyu14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu14
        '
        Me.TextBox_shisyutsu14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu14.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_shisyutsu14.Location = New System.Drawing.Point(312, 392)
        Me.TextBox_shisyutsu14.MaxLength = 0
        Me.TextBox_shisyutsu14.Multiline = True
        Me.TextBox_shisyutsu14.Name = "TextBox_shisyutsu14"
        Me.TextBox_shisyutsu14.ReadOnly = True
        Me.TextBox_shisyutsu14.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu14.TabIndex = 88
        Me.TextBox_shisyutsu14.TabStop = False
        Me.TextBox_shisyutsu14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu14
        '
        Me.TextBox_kisyu14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu14.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyu14.Location = New System.Drawing.Point(122, 392)
        Me.TextBox_kisyu14.MaxLength = 0
        Me.TextBox_kisyu14.Multiline = True
        Me.TextBox_kisyu14.Name = "TextBox_kisyu14"
        Me.TextBox_kisyu14.ReadOnly = True
        Me.TextBox_kisyu14.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyu14.TabIndex = 87
        Me.TextBox_kisyu14.TabStop = False
        '
        'TextBox_mise14
        '
        Me.TextBox_mise14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise14.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_mise14.Location = New System.Drawing.Point(12, 392)
        Me.TextBox_mise14.MaxLength = 0
        Me.TextBox_mise14.Multiline = True
        Me.TextBox_mise14.Name = "TextBox_mise14"
        Me.TextBox_mise14.ReadOnly = True
        Me.TextBox_mise14.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_mise14.TabIndex = 86
        Me.TextBox_mise14.TabStop = False
        '
        'TextBox_syushi13
        '
        Me.TextBox_syushi13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi13.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syushi13.Location = New System.Drawing.Point(488, 371)
        Me.TextBox_syushi13.MaxLength = 0
        Me.TextBox_syushi13.Multiline = True
        Me.TextBox_syushi13.Name = "TextBox_syushi13"
        Me.TextBox_syushi13.ReadOnly = True
        Me.TextBox_syushi13.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi13.TabIndex = 85
        Me.TextBox_syushi13.TabStop = False
        Me.TextBox_syushi13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu13
        '
        Me.TextBox_syunyu13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu13.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syunyu13.Location = New System.Drawing.Point(400, 371)
        Me.TextBox_syunyu13.MaxLength = 0
        Me.TextBox_syunyu13.Multiline = True
        Me.TextBox_syunyu13.Name = "TextBox_syunyu13"
        Me.TextBox_syunyu13.ReadOnly = True
        Me.TextBox_syunyu13.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu13.TabIndex = 84
        Me.TextBox_syunyu13.TabStop = False
        Me.TextBox_syunyu13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu13
        '
        Me.TextBox_shisyutsu13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu13.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_shisyutsu13.Location = New System.Drawing.Point(312, 371)
        Me.TextBox_shisyutsu13.MaxLength = 0
        Me.TextBox_shisyutsu13.Multiline = True
        Me.TextBox_shisyutsu13.Name = "TextBox_shisyutsu13"
        Me.TextBox_shisyutsu13.ReadOnly = True
        Me.TextBox_shisyutsu13.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu13.TabIndex = 83
        Me.TextBox_shisyutsu13.TabStop = False
        Me.TextBox_shisyutsu13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu13
        '
        Me.TextBox_kisyu13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu13.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyu13.Location = New System.Drawing.Point(122, 371)
        Me.TextBox_kisyu13.MaxLength = 0
        Me.TextBox_kisyu13.Multiline = True
        Me.TextBox_kisyu13.Name = "TextBox_kisyu13"
        Me.TextBox_kisyu13.ReadOnly = True
        Me.TextBox_kisyu13.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyu13.TabIndex = 82
        Me.TextBox_kisyu13.TabStop = False
        '
        'TextBox_mise13
        '
        Me.TextBox_mise13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise13.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_mise13.Location = New System.Drawing.Point(12, 371)
        Me.TextBox_mise13.MaxLength = 0
        Me.TextBox_mise13.Multiline = True
        Me.TextBox_mise13.Name = "TextBox_mise13"
        Me.TextBox_mise13.ReadOnly = True
        Me.TextBox_mise13.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_mise13.TabIndex = 81
        Me.TextBox_mise13.TabStop = False
        '
        'TextBox_syushi12
        '
        Me.TextBox_syushi12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi12.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syushi12.Location = New System.Drawing.Point(488, 350)
        Me.TextBox_syushi12.MaxLength = 0
        Me.TextBox_syushi12.Multiline = True
        Me.TextBox_syushi12.Name = "TextBox_syushi12"
        Me.TextBox_syushi12.ReadOnly = True
        Me.TextBox_syushi12.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi12.TabIndex = 80
        Me.TextBox_syushi12.TabStop = False
        Me.TextBox_syushi12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu12
        '
        Me.TextBox_syunyu12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu12.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syunyu12.Location = New System.Drawing.Point(400, 350)
        Me.TextBox_syunyu12.MaxLength = 0
        Me.TextBox_syunyu12.Multiline = True
        Me.TextBox_syunyu12.Name = "TextBox_syunyu12"
        Me.TextBox_syunyu12.ReadOnly = True
        Me.TextBox_syunyu12.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu12.TabIndex = 79
        Me.TextBox_syunyu12.TabStop = False
        Me.TextBox_syunyu12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu12
        '
        Me.TextBox_shisyutsu12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu12.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_shisyutsu12.Location = New System.Drawing.Point(312, 350)
        Me.TextBox_shisyutsu12.MaxLength = 0
        Me.TextBox_shisyutsu12.Multiline = True
        Me.TextBox_shisyutsu12.Name = "TextBox_shisyutsu12"
        Me.TextBox_shisyutsu12.ReadOnly = True
        Me.TextBox_shisyutsu12.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu12.TabIndex = 78
        Me.TextBox_shisyutsu12.TabStop = False
        Me.TextBox_shisyutsu12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu12
        '
        Me.TextBox_kisyu12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu12.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyu12.Location = New System.Drawing.Point(122, 350)
        Me.TextBox_kisyu12.MaxLength = 0
        Me.TextBox_kisyu12.Multiline = True
        Me.TextBox_kisyu12.Name = "TextBox_kisyu12"
        Me.TextBox_kisyu12.ReadOnly = True
        Me.TextBox_kisyu12.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyu12.TabIndex = 77
        Me.TextBox_kisyu12.TabStop = False
        '
        'TextBox_mise12
        '
        Me.TextBox_mise12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise12.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_mise12.Location = New System.Drawing.Point(12, 350)
        Me.TextBox_mise12.MaxLength = 0
        Me.TextBox_mise12.Multiline = True
        Me.TextBox_mise12.Name = "TextBox_mise12"
        Me.TextBox_mise12.ReadOnly = True
        Me.TextBox_mise12.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_mise12.TabIndex = 76
        Me.TextBox_mise12.TabStop = False
        '
        'TextBox_syushi11
        '
        Me.TextBox_syushi11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi11.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syushi11.Location = New System.Drawing.Point(488, 329)
        Me.TextBox_syushi11.MaxLength = 0
        Me.TextBox_syushi11.Multiline = True
        Me.TextBox_syushi11.Name = "TextBox_syushi11"
        Me.TextBox_syushi11.ReadOnly = True
        Me.TextBox_syushi11.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi11.TabIndex = 75
        Me.TextBox_syushi11.TabStop = False
        Me.TextBox_syushi11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu11
        '
        Me.TextBox_syunyu11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu11.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syunyu11.Location = New System.Drawing.Point(400, 329)
        Me.TextBox_syunyu11.MaxLength = 0
        Me.TextBox_syunyu11.Multiline = True
        Me.TextBox_syunyu11.Name = "TextBox_syunyu11"
        Me.TextBox_syunyu11.ReadOnly = True
        Me.TextBox_syunyu11.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu11.TabIndex = 74
        Me.TextBox_syunyu11.TabStop = False
        Me.TextBox_syunyu11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu11
        '
        Me.TextBox_shisyutsu11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu11.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_shisyutsu11.Location = New System.Drawing.Point(312, 329)
        Me.TextBox_shisyutsu11.MaxLength = 0
        Me.TextBox_shisyutsu11.Multiline = True
        Me.TextBox_shisyutsu11.Name = "TextBox_shisyutsu11"
        Me.TextBox_shisyutsu11.ReadOnly = True
        Me.TextBox_shisyutsu11.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu11.TabIndex = 73
        Me.TextBox_shisyutsu11.TabStop = False
        Me.TextBox_shisyutsu11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu11
        '
        Me.TextBox_kisyu11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu11.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyu11.Location = New System.Drawing.Point(122, 329)
        Me.TextBox_kisyu11.MaxLength = 0
        Me.TextBox_kisyu11.Multiline = True
        Me.TextBox_kisyu11.Name = "TextBox_kisyu11"
        Me.TextBox_kisyu11.ReadOnly = True
        Me.TextBox_kisyu11.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyu11.TabIndex = 72
        Me.TextBox_kisyu11.TabStop = False
        '
        'TextBox_mise11
        '
        Me.TextBox_mise11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise11.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_mise11.Location = New System.Drawing.Point(12, 329)
        Me.TextBox_mise11.MaxLength = 0
        Me.TextBox_mise11.Multiline = True
        Me.TextBox_mise11.Name = "TextBox_mise11"
        Me.TextBox_mise11.ReadOnly = True
        Me.TextBox_mise11.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_mise11.TabIndex = 71
        Me.TextBox_mise11.TabStop = False
        '
        'VScrollBar_syukei
        '
        Me.VScrollBar_syukei.Location = New System.Drawing.Point(989, 119)
        Me.VScrollBar_syukei.Name = "VScrollBar_syukei"
        Me.VScrollBar_syukei.Size = New System.Drawing.Size(17, 420)
        Me.VScrollBar_syukei.TabIndex = 1010
        Me.VScrollBar_syukei.TabStop = True
        '
        'TextBox_kisyukubun20
        '
        Me.TextBox_kisyukubun20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun20.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyukubun20.Location = New System.Drawing.Point(232, 518)
        Me.TextBox_kisyukubun20.MaxLength = 0
        Me.TextBox_kisyukubun20.Multiline = True
        Me.TextBox_kisyukubun20.Name = "TextBox_kisyukubun20"
        Me.TextBox_kisyukubun20.ReadOnly = True
        Me.TextBox_kisyukubun20.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kisyukubun20.TabIndex = 270
        Me.TextBox_kisyukubun20.TabStop = False
        '
        'TextBox_kisyukubun19
        '
        Me.TextBox_kisyukubun19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun19.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyukubun19.Location = New System.Drawing.Point(232, 497)
        Me.TextBox_kisyukubun19.MaxLength = 0
        Me.TextBox_kisyukubun19.Multiline = True
        Me.TextBox_kisyukubun19.Name = "TextBox_kisyukubun19"
        Me.TextBox_kisyukubun19.ReadOnly = True
        Me.TextBox_kisyukubun19.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kisyukubun19.TabIndex = 269
        Me.TextBox_kisyukubun19.TabStop = False
        '
        'TextBox_kisyukubun18
        '
        Me.TextBox_kisyukubun18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun18.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyukubun18.Location = New System.Drawing.Point(232, 476)
        Me.TextBox_kisyukubun18.MaxLength = 0
        Me.TextBox_kisyukubun18.Multiline = True
        Me.TextBox_kisyukubun18.Name = "TextBox_kisyukubun18"
        Me.TextBox_kisyukubun18.ReadOnly = True
        Me.TextBox_kisyukubun18.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kisyukubun18.TabIndex = 268
        Me.TextBox_kisyukubun18.TabStop = False
        '
        'TextBox_kisyukubun17
        '
        Me.TextBox_kisyukubun17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun17.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyukubun17.Location = New System.Drawing.Point(232, 455)
        Me.TextBox_kisyukubun17.MaxLength = 0
        Me.TextBox_kisyukubun17.Multiline = True
        Me.TextBox_kisyukubun17.Name = "TextBox_kisyukubun17"
        Me.TextBox_kisyukubun17.ReadOnly = True
        Me.TextBox_kisyukubun17.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kisyukubun17.TabIndex = 267
        Me.TextBox_kisyukubun17.TabStop = False
        '
        'TextBox_kisyukubun16
        '
        Me.TextBox_kisyukubun16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun16.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyukubun16.Location = New System.Drawing.Point(232, 434)
        Me.TextBox_kisyukubun16.MaxLength = 0
        Me.TextBox_kisyukubun16.Multiline = True
        Me.TextBox_kisyukubun16.Name = "TextBox_kisyukubun16"
        Me.TextBox_kisyukubun16.ReadOnly = True
        Me.TextBox_kisyukubun16.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kisyukubun16.TabIndex = 266
        Me.TextBox_kisyukubun16.TabStop = False
        '
        'TextBox_kisyukubun15
        '
        Me.TextBox_kisyukubun15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun15.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyukubun15.Location = New System.Drawing.Point(232, 413)
        Me.TextBox_kisyukubun15.MaxLength = 0
        Me.TextBox_kisyukubun15.Multiline = True
        Me.TextBox_kisyukubun15.Name = "TextBox_kisyukubun15"
        Me.TextBox_kisyukubun15.ReadOnly = True
        Me.TextBox_kisyukubun15.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kisyukubun15.TabIndex = 265
        Me.TextBox_kisyukubun15.TabStop = False
        '
        'TextBox_kisyukubun14
        '
        Me.TextBox_kisyukubun14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun14.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyukubun14.Location = New System.Drawing.Point(232, 392)
        Me.TextBox_kisyukubun14.MaxLength = 0
        Me.TextBox_kisyukubun14.Multiline = True
        Me.TextBox_kisyukubun14.Name = "TextBox_kisyukubun14"
        Me.TextBox_kisyukubun14.ReadOnly = True
        Me.TextBox_kisyukubun14.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kisyukubun14.TabIndex = 264
        Me.TextBox_kisyukubun14.TabStop = False
        '
        'TextBox_kisyukubun13
        '
        Me.TextBox_kisyukubun13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun13.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyukubun13.Location = New System.Drawing.Point(232, 371)
        Me.TextBox_kisyukubun13.MaxLength = 0
        Me.TextBox_kisyukubun13.Multiline = True
        Me.TextBox_kisyukubun13.Name = "TextBox_kisyukubun13"
        Me.TextBox_kisyukubun13.ReadOnly = True
        Me.TextBox_kisyukubun13.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kisyukubun13.TabIndex = 263
        Me.TextBox_kisyukubun13.TabStop = False
        '
        'TextBox_kisyukubun12
        '
        Me.TextBox_kisyukubun12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun12.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyukubun12.Location = New System.Drawing.Point(232, 350)
        Me.TextBox_kisyukubun12.MaxLength = 0
        Me.TextBox_kisyukubun12.Multiline = True
        Me.TextBox_kisyukubun12.Name = "TextBox_kisyukubun12"
        Me.TextBox_kisyukubun12.ReadOnly = True
        Me.TextBox_kisyukubun12.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kisyukubun12.TabIndex = 262
        Me.TextBox_kisyukubun12.TabStop = False
        '
        'TextBox_kisyukubun11
        '
        Me.TextBox_kisyukubun11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun11.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyukubun11.Location = New System.Drawing.Point(232, 329)
        Me.TextBox_kisyukubun11.MaxLength = 0
        Me.TextBox_kisyukubun11.Multiline = True
        Me.TextBox_kisyukubun11.Name = "TextBox_kisyukubun11"
        Me.TextBox_kisyukubun11.ReadOnly = True
        Me.TextBox_kisyukubun11.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kisyukubun11.TabIndex = 261
        Me.TextBox_kisyukubun11.TabStop = False
        '
        'TextBox_kisyukubun10
        '
        Me.TextBox_kisyukubun10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun10.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyukubun10.Location = New System.Drawing.Point(232, 308)
        Me.TextBox_kisyukubun10.MaxLength = 0
        Me.TextBox_kisyukubun10.Multiline = True
        Me.TextBox_kisyukubun10.Name = "TextBox_kisyukubun10"
        Me.TextBox_kisyukubun10.ReadOnly = True
        Me.TextBox_kisyukubun10.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kisyukubun10.TabIndex = 260
        Me.TextBox_kisyukubun10.TabStop = False
        '
        'TextBox_kisyukubun9
        '
        Me.TextBox_kisyukubun9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun9.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyukubun9.Location = New System.Drawing.Point(232, 287)
        Me.TextBox_kisyukubun9.MaxLength = 0
        Me.TextBox_kisyukubun9.Multiline = True
        Me.TextBox_kisyukubun9.Name = "TextBox_kisyukubun9"
        Me.TextBox_kisyukubun9.ReadOnly = True
        Me.TextBox_kisyukubun9.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kisyukubun9.TabIndex = 259
        Me.TextBox_kisyukubun9.TabStop = False
        '
        'TextBox_kisyukubun8
        '
        Me.TextBox_kisyukubun8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun8.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyukubun8.Location = New System.Drawing.Point(232, 266)
        Me.TextBox_kisyukubun8.MaxLength = 0
        Me.TextBox_kisyukubun8.Multiline = True
        Me.TextBox_kisyukubun8.Name = "TextBox_kisyukubun8"
        Me.TextBox_kisyukubun8.ReadOnly = True
        Me.TextBox_kisyukubun8.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kisyukubun8.TabIndex = 258
        Me.TextBox_kisyukubun8.TabStop = False
        '
        'TextBox_kisyukubun7
        '
        Me.TextBox_kisyukubun7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun7.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyukubun7.Location = New System.Drawing.Point(232, 245)
        Me.TextBox_kisyukubun7.MaxLength = 0
        Me.TextBox_kisyukubun7.Multiline = True
        Me.TextBox_kisyukubun7.Name = "TextBox_kisyukubun7"
        Me.TextBox_kisyukubun7.ReadOnly = True
        Me.TextBox_kisyukubun7.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kisyukubun7.TabIndex = 257
        Me.TextBox_kisyukubun7.TabStop = False
        '
        'TextBox_kisyukubun6
        '
        Me.TextBox_kisyukubun6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun6.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyukubun6.Location = New System.Drawing.Point(232, 224)
        Me.TextBox_kisyukubun6.MaxLength = 0
        Me.TextBox_kisyukubun6.Multiline = True
        Me.TextBox_kisyukubun6.Name = "TextBox_kisyukubun6"
        Me.TextBox_kisyukubun6.ReadOnly = True
        Me.TextBox_kisyukubun6.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kisyukubun6.TabIndex = 256
        Me.TextBox_kisyukubun6.TabStop = False
        '
        'TextBox_kisyukubun5
        '
        Me.TextBox_kisyukubun5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun5.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyukubun5.Location = New System.Drawing.Point(232, 203)
        Me.TextBox_kisyukubun5.MaxLength = 0
        Me.TextBox_kisyukubun5.Multiline = True
        Me.TextBox_kisyukubun5.Name = "TextBox_kisyukubun5"
        Me.TextBox_kisyukubun5.ReadOnly = True
        Me.TextBox_kisyukubun5.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kisyukubun5.TabIndex = 255
        Me.TextBox_kisyukubun5.TabStop = False
        '
        'TextBox_kisyukubun4
        '
        Me.TextBox_kisyukubun4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun4.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyukubun4.Location = New System.Drawing.Point(232, 182)
        Me.TextBox_kisyukubun4.MaxLength = 0
        Me.TextBox_kisyukubun4.Multiline = True
        Me.TextBox_kisyukubun4.Name = "TextBox_kisyukubun4"
        Me.TextBox_kisyukubun4.ReadOnly = True
        Me.TextBox_kisyukubun4.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kisyukubun4.TabIndex = 254
        Me.TextBox_kisyukubun4.TabStop = False
        '
        'TextBox_kisyukubun3
        '
        Me.TextBox_kisyukubun3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun3.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyukubun3.Location = New System.Drawing.Point(232, 161)
        Me.TextBox_kisyukubun3.MaxLength = 0
        Me.TextBox_kisyukubun3.Multiline = True
        Me.TextBox_kisyukubun3.Name = "TextBox_kisyukubun3"
        Me.TextBox_kisyukubun3.ReadOnly = True
        Me.TextBox_kisyukubun3.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kisyukubun3.TabIndex = 253
        Me.TextBox_kisyukubun3.TabStop = False
        '
        'TextBox_kisyukubun2
        '
        Me.TextBox_kisyukubun2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun2.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyukubun2.Location = New System.Drawing.Point(232, 140)
        Me.TextBox_kisyukubun2.MaxLength = 0
        Me.TextBox_kisyukubun2.Multiline = True
        Me.TextBox_kisyukubun2.Name = "TextBox_kisyukubun2"
        Me.TextBox_kisyukubun2.ReadOnly = True
        Me.TextBox_kisyukubun2.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kisyukubun2.TabIndex = 252
        Me.TextBox_kisyukubun2.TabStop = False
        '
        'TextBox_kisyukubun1
        '
        Me.TextBox_kisyukubun1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun1.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyukubun1.Location = New System.Drawing.Point(232, 119)
        Me.TextBox_kisyukubun1.MaxLength = 0
        Me.TextBox_kisyukubun1.Multiline = True
        Me.TextBox_kisyukubun1.Name = "TextBox_kisyukubun1"
        Me.TextBox_kisyukubun1.ReadOnly = True
        Me.TextBox_kisyukubun1.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kisyukubun1.TabIndex = 251
        Me.TextBox_kisyukubun1.TabStop = False
        '
        'Label_kisyukubun
        '
        Me.Label_kisyukubun.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_kisyukubun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_kisyukubun.ForeColor = System.Drawing.Color.Cyan
        Me.Label_kisyukubun.Location = New System.Drawing.Point(232, 98)
        Me.Label_kisyukubun.Name = "Label_kisyukubun"
        Me.Label_kisyukubun.Size = New System.Drawing.Size(80, 21)
        Me.Label_kisyukubun.TabIndex = 250
        Me.Label_kisyukubun.Text = "機種区分"
        Me.Label_kisyukubun.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_kadoujikan_jikan20
        '
        Me.TextBox_kadoujikan_jikan20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan20.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_jikan20.Location = New System.Drawing.Point(576, 518)
        Me.TextBox_kadoujikan_jikan20.MaxLength = 0
        Me.TextBox_kadoujikan_jikan20.Multiline = True
        Me.TextBox_kadoujikan_jikan20.Name = "TextBox_kadoujikan_jikan20"
        Me.TextBox_kadoujikan_jikan20.ReadOnly = True
        Me.TextBox_kadoujikan_jikan20.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan20.TabIndex = 291
        Me.TextBox_kadoujikan_jikan20.TabStop = False
        Me.TextBox_kadoujikan_jikan20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan19
        '
        Me.TextBox_kadoujikan_jikan19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan19.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_jikan19.Location = New System.Drawing.Point(576, 497)
        Me.TextBox_kadoujikan_jikan19.MaxLength = 0
        Me.TextBox_kadoujikan_jikan19.Multiline = True
        Me.TextBox_kadoujikan_jikan19.Name = "TextBox_kadoujikan_jikan19"
        Me.TextBox_kadoujikan_jikan19.ReadOnly = True
        Me.TextBox_kadoujikan_jikan19.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan19.TabIndex = 290
        Me.TextBox_kadoujikan_jikan19.TabStop = False
        Me.TextBox_kadoujikan_jikan19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan18
        '
        Me.TextBox_kadoujikan_jikan18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan18.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_jikan18.Location = New System.Drawing.Point(576, 476)
        Me.TextBox_kadoujikan_jikan18.MaxLength = 0
        Me.TextBox_kadoujikan_jikan18.Multiline = True
        Me.TextBox_kadoujikan_jikan18.Name = "TextBox_kadoujikan_jikan18"
        Me.TextBox_kadoujikan_jikan18.ReadOnly = True
        Me.TextBox_kadoujikan_jikan18.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan18.TabIndex = 289
        Me.TextBox_kadoujikan_jikan18.TabStop = False
        Me.TextBox_kadoujikan_jikan18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan17
        '
        Me.TextBox_kadoujikan_jikan17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan17.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_jikan17.Location = New System.Drawing.Point(576, 455)
        Me.TextBox_kadoujikan_jikan17.MaxLength = 0
        Me.TextBox_kadoujikan_jikan17.Multiline = True
        Me.TextBox_kadoujikan_jikan17.Name = "TextBox_kadoujikan_jikan17"
        Me.TextBox_kadoujikan_jikan17.ReadOnly = True
        Me.TextBox_kadoujikan_jikan17.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan17.TabIndex = 288
        Me.TextBox_kadoujikan_jikan17.TabStop = False
        Me.TextBox_kadoujikan_jikan17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan16
        '
        Me.TextBox_kadoujikan_jikan16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan16.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_jikan16.Location = New System.Drawing.Point(576, 434)
        Me.TextBox_kadoujikan_jikan16.MaxLength = 0
        Me.TextBox_kadoujikan_jikan16.Multiline = True
        Me.TextBox_kadoujikan_jikan16.Name = "TextBox_kadoujikan_jikan16"
        Me.TextBox_kadoujikan_jikan16.ReadOnly = True
        Me.TextBox_kadoujikan_jikan16.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan16.TabIndex = 287
        Me.TextBox_kadoujikan_jikan16.TabStop = False
        Me.TextBox_kadoujikan_jikan16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan15
        '
        Me.TextBox_kadoujikan_jikan15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan15.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_jikan15.Location = New System.Drawing.Point(576, 413)
        Me.TextBox_kadoujikan_jikan15.MaxLength = 0
        Me.TextBox_kadoujikan_jikan15.Multiline = True
        Me.TextBox_kadoujikan_jikan15.Name = "TextBox_kadoujikan_jikan15"
        Me.TextBox_kadoujikan_jikan15.ReadOnly = True
        Me.TextBox_kadoujikan_jikan15.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan15.TabIndex = 286
        Me.TextBox_kadoujikan_jikan15.TabStop = False
        Me.TextBox_kadoujikan_jikan15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan14
        '
        Me.TextBox_kadoujikan_jikan14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan14.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_jikan14.Location = New System.Drawing.Point(576, 392)
        Me.TextBox_kadoujikan_jikan14.MaxLength = 0
        Me.TextBox_kadoujikan_jikan14.Multiline = True
        Me.TextBox_kadoujikan_jikan14.Name = "TextBox_kadoujikan_jikan14"
        Me.TextBox_kadoujikan_jikan14.ReadOnly = True
        Me.TextBox_kadoujikan_jikan14.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan14.TabIndex = 285
        Me.TextBox_kadoujikan_jikan14.TabStop = False
        Me.TextBox_kadoujikan_jikan14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan13
        '
        Me.TextBox_kadoujikan_jikan13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan13.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_jikan13.Location = New System.Drawing.Point(576, 371)
        Me.TextBox_kadoujikan_jikan13.MaxLength = 0
        Me.TextBox_kadoujikan_jikan13.Multiline = True
        Me.TextBox_kadoujikan_jikan13.Name = "TextBox_kadoujikan_jikan13"
        Me.TextBox_kadoujikan_jikan13.ReadOnly = True
        Me.TextBox_kadoujikan_jikan13.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan13.TabIndex = 284
        Me.TextBox_kadoujikan_jikan13.TabStop = False
        Me.TextBox_kadoujikan_jikan13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan12
        '
        Me.TextBox_kadoujikan_jikan12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan12.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_jikan12.Location = New System.Drawing.Point(576, 350)
        Me.TextBox_kadoujikan_jikan12.MaxLength = 0
        Me.TextBox_kadoujikan_jikan12.Multiline = True
        Me.TextBox_kadoujikan_jikan12.Name = "TextBox_kadoujikan_jikan12"
        Me.TextBox_kadoujikan_jikan12.ReadOnly = True
        Me.TextBox_kadoujikan_jikan12.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan12.TabIndex = 283
        Me.TextBox_kadoujikan_jikan12.TabStop = False
        Me.TextBox_kadoujikan_jikan12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan11
        '
        Me.TextBox_kadoujikan_jikan11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan11.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_jikan11.Location = New System.Drawing.Point(576, 329)
        Me.TextBox_kadoujikan_jikan11.MaxLength = 0
        Me.TextBox_kadoujikan_jikan11.Multiline = True
        Me.TextBox_kadoujikan_jikan11.Name = "TextBox_kadoujikan_jikan11"
        Me.TextBox_kadoujikan_jikan11.ReadOnly = True
        Me.TextBox_kadoujikan_jikan11.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan11.TabIndex = 282
        Me.TextBox_kadoujikan_jikan11.TabStop = False
        Me.TextBox_kadoujikan_jikan11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan10
        '
        Me.TextBox_kadoujikan_jikan10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan10.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_jikan10.Location = New System.Drawing.Point(576, 308)
        Me.TextBox_kadoujikan_jikan10.MaxLength = 0
        Me.TextBox_kadoujikan_jikan10.Multiline = True
        Me.TextBox_kadoujikan_jikan10.Name = "TextBox_kadoujikan_jikan10"
        Me.TextBox_kadoujikan_jikan10.ReadOnly = True
        Me.TextBox_kadoujikan_jikan10.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan10.TabIndex = 281
        Me.TextBox_kadoujikan_jikan10.TabStop = False
        Me.TextBox_kadoujikan_jikan10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan9
        '
        Me.TextBox_kadoujikan_jikan9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan9.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kadoujikan_jikan9.Location = New System.Drawing.Point(576, 287)
        Me.TextBox_kadoujikan_jikan9.MaxLength = 0
        Me.TextBox_kadoujikan_jikan9.Multiline = True
        Me.TextBox_kadoujikan_jikan9.Name = "TextBox_kadoujikan_jikan9"
        Me.TextBox_kadoujikan_jikan9.ReadOnly = True

    End Sub

End Class
