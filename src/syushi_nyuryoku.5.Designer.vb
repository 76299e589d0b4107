Partial Class syushi_nyuryoku
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(syushi_nyuryoku))
        '
        'Button_syushi_syukei
        '
        Me.Button_syushi_syukei.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_syushi_syukei.ForeColor = System.Drawing.Color.White
        Me.Button_syushi_syukei.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_syushi_syukei.Location = New System.Drawing.Point(408, 50)
        Me.Button_syushi_syukei.Name = "Button_syushi_syukei"
        Me.Button_syushi_syukei.Size = New System.Drawing.Size(111, 25)
        Me.Button_syushi_syukei.TabIndex = 4006
        Me.Button_syushi_syukei.Text = "収支集計"
        Me.Button_syushi_syukei.UseVisualStyleBackColor = False
        '
        'Button_hibetsu_syukei
        '
        Me.Button_hibetsu_syukei.BackColor = System.Drawing.Color.Fuchsia
        Me.Button_hibetsu_syukei.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_hibetsu_syukei.ForeColor = System.Drawing.Color.White
        Me.Button_hibetsu_syukei.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_hibetsu_syukei.Location = New System.Drawing.Point(519, 50)
        Me.Button_hibetsu_syukei.Name = "Button_hibetsu_syukei"
        Me.Button_hibetsu_syukei.Size = New System.Drawing.Size(111, 25)
        Me.Button_hibetsu_syukei.TabIndex = 4007
        Me.Button_hibetsu_syukei.Text = "日別集計"
        Me.Button_hibetsu_syukei.UseVisualStyleBackColor = False
        '
        'Button_ruikei_hyouji
        '
        Me.Button_ruikei_hyouji.BackColor = System.Drawing.Color.Fuchsia
        Me.Button_ruikei_hyouji.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ruikei_hyouji.ForeColor = System.Drawing.Color.White
        Me.Button_ruikei_hyouji.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_ruikei_hyouji.Location = New System.Drawing.Point(297, 50)
        Me.Button_ruikei_hyouji.Name = "Button_ruikei_hyouji"
        Me.Button_ruikei_hyouji.Size = New System.Drawing.Size(111, 25)
        Me.Button_ruikei_hyouji.TabIndex = 4093
        Me.Button_ruikei_hyouji.Text = "収支一覧"
        Me.Button_ruikei_hyouji.UseVisualStyleBackColor = False
        '
        'TextBox_bangou20
        '
        Me.TextBox_bangou20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou20.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bangou20.Location = New System.Drawing.Point(34, 515)
        Me.TextBox_bangou20.MaxLength = 0
        Me.TextBox_bangou20.Multiline = True
        Me.TextBox_bangou20.Name = "TextBox_bangou20"
        Me.TextBox_bangou20.ReadOnly = True
        Me.TextBox_bangou20.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou20.TabIndex = 4657
        Me.TextBox_bangou20.TabStop = False
        Me.TextBox_bangou20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou19
        '
        Me.TextBox_bangou19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou19.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bangou19.Location = New System.Drawing.Point(34, 494)
        Me.TextBox_bangou19.MaxLength = 0
        Me.TextBox_bangou19.Multiline = True
        Me.TextBox_bangou19.Name = "TextBox_bangou19"
        Me.TextBox_bangou19.ReadOnly = True
        Me.TextBox_bangou19.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou19.TabIndex = 4656
        Me.TextBox_bangou19.TabStop = False
        Me.TextBox_bangou19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou18
        '
        Me.TextBox_bangou18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou18.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bangou18.Location = New System.Drawing.Point(34, 473)
        Me.TextBox_bangou18.MaxLength = 0
        Me.TextBox_bangou18.Multiline = True
        Me.TextBox_bangou18.Name = "TextBox_bangou18"
        Me.TextBox_bangou18.ReadOnly = True
        Me.TextBox_bangou18.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou18.TabIndex = 4655
        Me.TextBox_bangou18.TabStop = False
        Me.TextBox_bangou18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou17
        '
        Me.TextBox_bangou17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou17.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bangou17.Location = New System.Drawing.Point(34, 452)
        Me.TextBox_bangou17.MaxLength = 0
        Me.TextBox_bangou17.Multiline = True
        Me.TextBox_bangou17.Name = "TextBox_bangou17"
        Me.TextBox_bangou17.ReadOnly = True
        Me.TextBox_bangou17.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou17.TabIndex = 4654
        Me.TextBox_bangou17.TabStop = False
        Me.TextBox_bangou17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou16
        '
        Me.TextBox_bangou16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou16.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bangou16.Location = New System.Drawing.Point(34, 431)
        Me.TextBox_bangou16.MaxLength = 0
        Me.TextBox_bangou16.Multiline = True
        Me.TextBox_bangou16.Name = "TextBox_bangou16"
        Me.TextBox_bangou16.ReadOnly = True
        Me.TextBox_bangou16.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou16.TabIndex = 4653
        Me.TextBox_bangou16.TabStop = False
        Me.TextBox_bangou16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou15
        '
        Me.TextBox_bangou15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou15.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bangou15.Location = New System.Drawing.Point(34, 410)
        Me.TextBox_bangou15.MaxLength = 0
        Me.TextBox_bangou15.Multiline = True
        Me.TextBox_bangou15.Name = "TextBox_bangou15"
        Me.TextBox_bangou15.ReadOnly = True
        Me.TextBox_bangou15.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou15.TabIndex = 4652
        Me.TextBox_bangou15.TabStop = False
        Me.TextBox_bangou15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou14
        '
        Me.TextBox_bangou14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou14.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bangou14.Location = New System.Drawing.Point(34, 389)
        Me.TextBox_bangou14.MaxLength = 0
        Me.TextBox_bangou14.Multiline = True
        Me.TextBox_bangou14.Name = "TextBox_bangou14"
        Me.TextBox_bangou14.ReadOnly = True
        Me.TextBox_bangou14.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou14.TabIndex = 4651
        Me.TextBox_bangou14.TabStop = False
        Me.TextBox_bangou14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou13
        '
        Me.TextBox_bangou13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou13.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bangou13.Location = New System.Drawing.Point(34, 368)
        Me.TextBox_bangou13.MaxLength = 0
        Me.TextBox_bangou13.Multiline = True
        Me.TextBox_bangou13.Name = "TextBox_bangou13"
        Me.TextBox_bangou13.ReadOnly = True
        Me.TextBox_bangou13.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou13.TabIndex = 4650
        Me.TextBox_bangou13.TabStop = False
        Me.TextBox_bangou13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou12
        '
        Me.TextBox_bangou12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou12.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bangou12.Location = New System.Drawing.Point(34, 347)
        Me.TextBox_bangou12.MaxLength = 0
        Me.TextBox_bangou12.Multiline = True
        Me.TextBox_bangou12.Name = "TextBox_bangou12"
        Me.TextBox_bangou12.ReadOnly = True
        Me.TextBox_bangou12.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou12.TabIndex = 4649
        Me.TextBox_bangou12.TabStop = False
        Me.TextBox_bangou12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou11
        '
        Me.TextBox_bangou11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou11.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bangou11.Location = New System.Drawing.Point(34, 326)
        Me.TextBox_bangou11.MaxLength = 0
        Me.TextBox_bangou11.Multiline = True
        Me.TextBox_bangou11.Name = "TextBox_bangou11"
        Me.TextBox_bangou11.ReadOnly = True
        Me.TextBox_bangou11.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou11.TabIndex = 4648
        Me.TextBox_bangou11.TabStop = False
        Me.TextBox_bangou11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou10
        '
        Me.TextBox_bangou10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou10.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bangou10.Location = New System.Drawing.Point(34, 305)
        Me.TextBox_bangou10.MaxLength = 0
        Me.TextBox_bangou10.Multiline = True
        Me.TextBox_bangou10.Name = "TextBox_bangou10"
        Me.TextBox_bangou10.ReadOnly = True
        Me.TextBox_bangou10.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou10.TabIndex = 4647
        Me.TextBox_bangou10.TabStop = False
        Me.TextBox_bangou10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou9
        '
        Me.TextBox_bangou9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou9.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bangou9.Location = New System.Drawing.Point(34, 284)
        Me.TextBox_bangou9.MaxLength = 0
        Me.TextBox_bangou9.Multiline = True
        Me.TextBox_bangou9.Name = "TextBox_bangou9"
        Me.TextBox_bangou9.ReadOnly = True
        Me.TextBox_bangou9.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou9.TabIndex = 4646
        Me.TextBox_bangou9.TabStop = False
        Me.TextBox_bangou9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou8
        '
        Me.TextBox_bangou8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou8.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bangou8.Location = New System.Drawing.Point(34, 263)
        Me.TextBox_bangou8.MaxLength = 0
        Me.TextBox_bangou8.Multiline = True
        Me.TextBox_bangou8.Name = "TextBox_bangou8"
        Me.TextBox_bangou8.ReadOnly = True
        Me.TextBox_bangou8.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou8.TabIndex = 4645
        Me.TextBox_bangou8.TabStop = False
        Me.TextBox_bangou8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou7
        '
        Me.TextBox_bangou7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou7.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bangou7.Location = New System.Drawing.Point(34, 242)
        Me.TextBox_bangou7.MaxLength = 0
        Me.TextBox_bangou7.Multiline = True
        Me.TextBox_bangou7.Name = "TextBox_bangou7"
        Me.TextBox_bangou7.ReadOnly = True
        Me.TextBox_bangou7.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou7.TabIndex = 4644
        Me.TextBox_bangou7.TabStop = False
        Me.TextBox_bangou7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou6
        '
        Me.TextBox_bangou6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou6.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bangou6.Location = New System.Drawing.Point(34, 221)
        Me.TextBox_bangou6.MaxLength = 0
        Me.TextBox_bangou6.Multiline = True
        Me.TextBox_bangou6.Name = "TextBox_bangou6"
        Me.TextBox_bangou6.ReadOnly = True
        Me.TextBox_bangou6.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou6.TabIndex = 4643
        Me.TextBox_bangou6.TabStop = False
        Me.TextBox_bangou6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou5
        '
        Me.TextBox_bangou5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou5.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bangou5.Location = New System.Drawing.Point(34, 200)
        Me.TextBox_bangou5.MaxLength = 0
        Me.TextBox_bangou5.Multiline = True
        Me.TextBox_bangou5.Name = "TextBox_bangou5"
        Me.TextBox_bangou5.ReadOnly = True
        Me.TextBox_bangou5.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou5.TabIndex = 4642
        Me.TextBox_bangou5.TabStop = False
        Me.TextBox_bangou5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou4
        '
        Me.TextBox_bangou4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou4.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bangou4.Location = New System.Drawing.Point(34, 179)
        Me.TextBox_bangou4.MaxLength = 0
        Me.TextBox_bangou4.Multiline = True
        Me.TextBox_bangou4.Name = "TextBox_bangou4"
        Me.TextBox_bangou4.ReadOnly = True
        Me.TextBox_bangou4.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou4.TabIndex = 4641
        Me.TextBox_bangou4.TabStop = False
        Me.TextBox_bangou4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou3
        '
        Me.TextBox_bangou3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou3.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bangou3.Location = New System.Drawing.Point(34, 158)
        Me.TextBox_bangou3.MaxLength = 0
        Me.TextBox_bangou3.Multiline = True
        Me.TextBox_bangou3.Name = "TextBox_bangou3"
        Me.TextBox_bangou3.ReadOnly = True
        Me.TextBox_bangou3.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou3.TabIndex = 4640
        Me.TextBox_bangou3.TabStop = False
        Me.TextBox_bangou3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou2
        '
        Me.TextBox_bangou2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou2.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bangou2.Location = New System.Drawing.Point(34, 137)
        Me.TextBox_bangou2.MaxLength = 0
        Me.TextBox_bangou2.Multiline = True
        Me.TextBox_bangou2.Name = "TextBox_bangou2"
        Me.TextBox_bangou2.ReadOnly = True
        Me.TextBox_bangou2.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou2.TabIndex = 4639
        Me.TextBox_bangou2.TabStop = False
        Me.TextBox_bangou2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou1
        '
        Me.TextBox_bangou1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou1.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bangou1.Location = New System.Drawing.Point(34, 116)
        Me.TextBox_bangou1.MaxLength = 0
        Me.TextBox_bangou1.Multiline = True
        Me.TextBox_bangou1.Name = "TextBox_bangou1"
        Me.TextBox_bangou1.ReadOnly = True
        Me.TextBox_bangou1.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou1.TabIndex = 4638
        Me.TextBox_bangou1.TabStop = False
        Me.TextBox_bangou1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_bangou
        '
        Me.Label_bangou.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_bangou.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_bangou.ForeColor = System.Drawing.Color.Cyan
        Me.Label_bangou.Location = New System.Drawing.Point(34, 95)
        Me.Label_bangou.Name = "Label_bangou"
        Me.Label_bangou.Size = New System.Drawing.Size(45, 21)
        Me.Label_bangou.TabIndex = 4637
        Me.Label_bangou.Text = "番号"
        Me.Label_bangou.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_ue
        '
        Me.Button_ue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_ue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ue.ForeColor = System.Drawing.Color.White
        Me.Button_ue.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_ue.Location = New System.Drawing.Point(779, 584)
        Me.Button_ue.Name = "Button_ue"
        Me.Button_ue.Size = New System.Drawing.Size(111, 25)
        Me.Button_ue.TabIndex = 5198
        Me.Button_ue.Text = "上に移動"
        Me.Button_ue.UseVisualStyleBackColor = False
        '
        'Button_shita
        '
        Me.Button_shita.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_shita.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_shita.ForeColor = System.Drawing.Color.White
        Me.Button_shita.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_shita.Location = New System.Drawing.Point(890, 584)
        Me.Button_shita.Name = "Button_shita"
        Me.Button_shita.Size = New System.Drawing.Size(111, 25)
        Me.Button_shita.TabIndex = 5199
        Me.Button_shita.Text = "下に移動"
        Me.Button_shita.UseVisualStyleBackColor = False
        '
        'Button_youbibetsu_syukei
        '
        Me.Button_youbibetsu_syukei.BackColor = System.Drawing.Color.Fuchsia
        Me.Button_youbibetsu_syukei.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_youbibetsu_syukei.ForeColor = System.Drawing.Color.White
        Me.Button_youbibetsu_syukei.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_youbibetsu_syukei.Location = New System.Drawing.Point(630, 50)
        Me.Button_youbibetsu_syukei.Name = "Button_youbibetsu_syukei"
        Me.Button_youbibetsu_syukei.Size = New System.Drawing.Size(111, 25)
        Me.Button_youbibetsu_syukei.TabIndex = 5200
        Me.Button_youbibetsu_syukei.Text = "曜日別集計"
        Me.Button_youbibetsu_syukei.UseVisualStyleBackColor = False
        '
        'syushi_nyuryoku
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1008, 641)
        Me.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.Controls.Add(Me.Button_youbibetsu_syukei)
        Me.Controls.Add(Me.Button_shita)
        Me.Controls.Add(Me.Button_ue)
        Me.Controls.Add(Me.TextBox_bangou20)
        Me.Controls.Add(Me.TextBox_bangou19)
        Me.Controls.Add(Me.TextBox_bangou18)
        Me.Controls.Add(Me.TextBox_bangou17)
        Me.Controls.Add(Me.TextBox_bangou16)
        Me.Controls.Add(Me.TextBox_bangou15)
        Me.Controls.Add(Me.TextBox_bangou14)
        Me.Controls.Add(Me.TextBox_bangou13)
        Me.Controls.Add(Me.TextBox_bangou12)
        Me.Controls.Add(Me.TextBox_bangou11)
        Me.Controls.Add(Me.TextBox_bangou10)
        Me.Controls.Add(Me.TextBox_bangou9)
        Me.Controls.Add(Me.TextBox_bangou8)
        Me.Controls.Add(Me.TextBox_bangou7)
        Me.Controls.Add(Me.TextBox_bangou6)
        Me.Controls.Add(Me.TextBox_bangou5)
        Me.Controls.Add(Me.TextBox_bangou4)
        Me.Controls.Add(Me.TextBox_bangou3)
        Me.Controls.Add(Me.TextBox_bangou2)
        Me.Controls.Add(Me.TextBox_bangou1)
        Me.Controls.Add(Me.Label_bangou)
        Me.Controls.Add(Me.TextBox_kashidama20)
        Me.Controls.Add(Me.TextBox_kashidama19)
        Me.Controls.Add(Me.TextBox_kashidama18)
        Me.Controls.Add(Me.TextBox_kashidama17)
        Me.Controls.Add(Me.TextBox_kashidama16)
        Me.Controls.Add(Me.TextBox_kashidama15)
        Me.Controls.Add(Me.TextBox_kashidama14)
        Me.Controls.Add(Me.TextBox_kashidama13)
        Me.Controls.Add(Me.TextBox_kashidama12)
        Me.Controls.Add(Me.TextBox_kashidama11)
        Me.Controls.Add(Me.TextBox_kashidama10)
        Me.Controls.Add(Me.TextBox_kashidama9)
        Me.Controls.Add(Me.TextBox_kashidama8)
        Me.Controls.Add(Me.TextBox_kashidama7)
        Me.Controls.Add(Me.TextBox_kashidama6)
        Me.Controls.Add(Me.TextBox_kashidama5)
        Me.Controls.Add(Me.TextBox_kashidama4)
        Me.Controls.Add(Me.TextBox_kashidama3)
        Me.Controls.Add(Me.TextBox_kashidama2)
        Me.Controls.Add(Me.TextBox_kashidama1)
        Me.Controls.Add(Me.Label_kashidama)
        Me.Controls.Add(Me.Button_ruikei_hyouji)
        Me.Controls.Add(Me.Label_fun)
        Me.Controls.Add(Me.PictureBox_haibi20)
        Me.Controls.Add(Me.PictureBox_haibi19)
        Me.Controls.Add(Me.PictureBox_haibi18)
        Me.Controls.Add(Me.PictureBox_haibi17)
        Me.Controls.Add(Me.PictureBox_haibi16)
        Me.Controls.Add(Me.PictureBox_haibi15)
        Me.Controls.Add(Me.PictureBox_haibi14)
        Me.Controls.Add(Me.PictureBox_haibi13)
        Me.Controls.Add(Me.PictureBox_haibi12)
        Me.Controls.Add(Me.PictureBox_haibi11)
        Me.Controls.Add(Me.PictureBox_haibi10)
        Me.Controls.Add(Me.PictureBox_haibi9)
        Me.Controls.Add(Me.PictureBox_haibi8)
        Me.Controls.Add(Me.PictureBox_haibi7)
        Me.Controls.Add(Me.PictureBox_haibi6)
        Me.Controls.Add(Me.PictureBox_haibi5)
        Me.Controls.Add(Me.PictureBox_haibi4)
        Me.Controls.Add(Me.PictureBox_haibi3)
        Me.Controls.Add(Me.PictureBox_haibi2)
        Me.Controls.Add(Me.PictureBox_haibi1)
        Me.Controls.Add(Me.Label_syushikensu2)
        Me.Controls.Add(Me.TextBox_kisyu20)
        Me.Controls.Add(Me.TextBox_kisyu19)
        Me.Controls.Add(Me.TextBox_kisyu18)
        Me.Controls.Add(Me.TextBox_kisyu17)
        Me.Controls.Add(Me.TextBox_kisyu16)
        Me.Controls.Add(Me.TextBox_kisyu15)
        Me.Controls.Add(Me.TextBox_kisyu14)
        Me.Controls.Add(Me.TextBox_kisyu13)
        Me.Controls.Add(Me.TextBox_kisyu12)
        Me.Controls.Add(Me.TextBox_kisyu11)
        Me.Controls.Add(Me.TextBox_kisyu10)
        Me.Controls.Add(Me.TextBox_kisyu9)
        Me.Controls.Add(Me.TextBox_kisyu8)
        Me.Controls.Add(Me.TextBox_kisyu7)
        Me.Controls.Add(Me.TextBox_kisyu6)
        Me.Controls.Add(Me.TextBox_kisyu5)
        Me.Controls.Add(Me.TextBox_kisyu4)
        Me.Controls.Add(Me.TextBox_kisyu3)
        Me.Controls.Add(Me.TextBox_kisyu2)
        Me.Controls.Add(Me.TextBox_kisyu1)
        Me.Controls.Add(Me.TextBox_mise20)
        Me.Controls.Add(Me.TextBox_mise19)
        Me.Controls.Add(Me.TextBox_mise18)
        Me.Controls.Add(Me.TextBox_mise17)
        Me.Controls.Add(Me.TextBox_mise16)
        Me.Controls.Add(Me.TextBox_mise15)
        Me.Controls.Add(Me.TextBox_mise14)
        Me.Controls.Add(Me.TextBox_mise13)
        Me.Controls.Add(Me.TextBox_mise12)
        Me.Controls.Add(Me.TextBox_mise11)
        Me.Controls.Add(Me.TextBox_mise10)
        Me.Controls.Add(Me.TextBox_mise9)
        Me.Controls.Add(Me.TextBox_mise8)
        Me.Controls.Add(Me.TextBox_mise7)
        Me.Controls.Add(Me.TextBox_mise6)
        Me.Controls.Add(Me.TextBox_mise5)
        Me.Controls.Add(Me.TextBox_mise4)
        Me.Controls.Add(Me.TextBox_mise3)
        Me.Controls.Add(Me.TextBox_mise2)
        Me.Controls.Add(Me.TextBox_mise1)
        Me.Controls.Add(Me.TextBox_syushikubun20)
        Me.Controls.Add(Me.TextBox_syushikubun19)
        Me.Controls.Add(Me.TextBox_syushikubun18)
        Me.Controls.Add(Me.TextBox_syushikubun17)
        Me.Controls.Add(Me.TextBox_syushikubun16)
        Me.Controls.Add(Me.TextBox_syushikubun15)
        Me.Controls.Add(Me.TextBox_syushikubun14)
        Me.Controls.Add(Me.TextBox_syushikubun13)
        Me.Controls.Add(Me.TextBox_syushikubun12)
        Me.Controls.Add(Me.TextBox_syushikubun11)
        Me.Controls.Add(Me.TextBox_syushikubun10)
        Me.Controls.Add(Me.TextBox_syushikubun9)
        Me.Controls.Add(Me.TextBox_syushikubun8)
        Me.Controls.Add(Me.TextBox_syushikubun7)
        Me.Controls.Add(Me.TextBox_syushikubun6)
        Me.Controls.Add(Me.TextBox_syushikubun5)
        Me.Controls.Add(Me.TextBox_syushikubun4)
        Me.Controls.Add(Me.TextBox_syushikubun3)
        Me.Controls.Add(Me.TextBox_syushikubun2)
        Me.Controls.Add(Me.textbox_syushikubun1)
        Me.Controls.Add(Me.Button_hibetsu_syukei)
        Me.Controls.Add(Me.Label_syushikensu1)
        Me.Controls.Add(Me.Button_syushi_syukei)
        Me.Controls.Add(Me.TextBox_kisyukubun20)
        Me.Controls.Add(Me.TextBox_kisyukubun19)
        Me.Controls.Add(Me.TextBox_kisyukubun18)
        Me.Controls.Add(Me.TextBox_kisyukubun17)
        Me.Controls.Add(Me.TextBox_kisyukubun16)
        Me.Controls.Add(Me.TextBox_kisyukubun15)
        Me.Controls.Add(Me.TextBox_kisyukubun14)
        Me.Controls.Add(Me.TextBox_kisyukubun13)
        Me.Controls.Add(Me.TextBox_kisyukubun12)
        Me.Controls.Add(Me.TextBox_kisyukubun11)
        Me.Controls.Add(Me.TextBox_kisyukubun10)
        Me.Controls.Add(Me.TextBox_kisyukubun9)
        Me.Controls.Add(Me.TextBox_kisyukubun8)
        Me.Controls.Add(Me.TextBox_kisyukubun7)
        Me.Controls.Add(Me.TextBox_kisyukubun6)
        Me.Controls.Add(Me.TextBox_kisyukubun5)
        Me.Controls.Add(Me.TextBox_kisyukubun4)
        Me.Controls.Add(Me.TextBox_kisyukubun3)
        Me.Controls.Add(Me.TextBox_kisyukubun2)
        Me.Controls.Add(Me.TextBox_kisyukubun1)
        Me.Controls.Add(Me.Button_kisyu)
        Me.Controls.Add(Me.Button_mise)
        Me.Controls.Add(Me.Button_settei)
        Me.Controls.Add(Me.Button_gyousounyu)
        Me.Controls.Add(Me.Button_gyousakujyo)
        Me.Controls.Add(Me.TextBox_hiduke20)
        Me.Controls.Add(Me.TextBox_hiduke19)
        Me.Controls.Add(Me.TextBox_bikou20)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun20)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan20)
        Me.Controls.Add(Me.TextBox_bikou19)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun19)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan19)
        Me.Controls.Add(Me.TextBox_syushi20)
        Me.Controls.Add(Me.TextBox_syushi19)
        Me.Controls.Add(Me.TextBox_syunyu20)
        Me.Controls.Add(Me.TextBox_shisyutsu20)
        Me.Controls.Add(Me.TextBox_daibangou20)
        Me.Controls.Add(Me.TextBox_syunyu19)
        Me.Controls.Add(Me.TextBox_shisyutsu19)
        Me.Controls.Add(Me.TextBox_daibangou19)
        Me.Controls.Add(Me.TextBox_bikou18)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun18)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan18)
        Me.Controls.Add(Me.TextBox_bikou17)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun17)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan17)
        Me.Controls.Add(Me.TextBox_bikou16)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun16)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan16)
        Me.Controls.Add(Me.TextBox_bikou15)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun15)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan15)
        Me.Controls.Add(Me.TextBox_bikou14)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun14)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan14)
        Me.Controls.Add(Me.TextBox_bikou13)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun13)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan13)
        Me.Controls.Add(Me.TextBox_bikou12)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun12)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan12)
        Me.Controls.Add(Me.TextBox_bikou11)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun11)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan11)
        Me.Controls.Add(Me.TextBox_bikou10)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun10)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan10)
        Me.Controls.Add(Me.TextBox_syushi18)
        Me.Controls.Add(Me.TextBox_syushi17)
        Me.Controls.Add(Me.TextBox_syushi16)
        Me.Controls.Add(Me.TextBox_syushi15)
        Me.Controls.Add(Me.TextBox_syushi14)
        Me.Controls.Add(Me.TextBox_syushi13)
        Me.Controls.Add(Me.TextBox_syushi12)
        Me.Controls.Add(Me.TextBox_syunyu18)
        Me.Controls.Add(Me.TextBox_shisyutsu18)
        Me.Controls.Add(Me.TextBox_daibangou18)
        Me.Controls.Add(Me.TextBox_hiduke18)
        Me.Controls.Add(Me.TextBox_syunyu17)
        Me.Controls.Add(Me.TextBox_shisyutsu17)
        Me.Controls.Add(Me.TextBox_daibangou17)
        Me.Controls.Add(Me.TextBox_hiduke17)
        Me.Controls.Add(Me.TextBox_syunyu16)
        Me.Controls.Add(Me.TextBox_shisyutsu16)
        Me.Controls.Add(Me.TextBox_daibangou16)
        Me.Controls.Add(Me.TextBox_hiduke16)
        Me.Controls.Add(Me.TextBox_syunyu15)
        Me.Controls.Add(Me.TextBox_shisyutsu15)
        Me.Controls.Add(Me.TextBox_daibangou15)
        Me.Controls.Add(Me.TextBox_hiduke15)
        Me.Controls.Add(Me.TextBox_syunyu14)
        Me.Controls.Add(Me.TextBox_shisyutsu14)
        Me.Controls.Add(Me.TextBox_daibangou14)
        Me.Controls.Add(Me.TextBox_hiduke14)
        Me.Controls.Add(Me.TextBox_syunyu13)
        Me.Controls.Add(Me.TextBox_shisyutsu13)
        Me.Controls.Add(Me.TextBox_daibangou13)
        Me.Controls.Add(Me.TextBox_hiduke13)
        Me.Controls.Add(Me.TextBox_syunyu12)
        Me.Controls.Add(Me.TextBox_shisyutsu12)
        Me.Controls.Add(Me.TextBox_daibangou12)
        Me.Controls.Add(Me.TextBox_hiduke12)
        Me.Controls.Add(Me.TextBox_syushi11)
        Me.Controls.Add(Me.TextBox_syunyu11)
        Me.Controls.Add(Me.TextBox_shisyutsu11)
        Me.Controls.Add(Me.TextBox_syushi10)
        Me.Controls.Add(Me.TextBox_daibangou11)
        Me.Controls.Add(Me.TextBox_hiduke11)
        Me.Controls.Add(Me.TextBox_syunyu10)
        Me.Controls.Add(Me.TextBox_shisyutsu10)
        Me.Controls.Add(Me.TextBox_daibangou10)
        Me.Controls.Add(Me.TextBox_hiduke10)
        Me.Controls.Add(Me.TextBox_syushi9)
        Me.Controls.Add(Me.TextBox_bikou9)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun9)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan9)
        Me.Controls.Add(Me.TextBox_syushi8)
        Me.Controls.Add(Me.TextBox_bikou8)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun8)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan8)
        Me.Controls.Add(Me.TextBox_syushi7)
        Me.Controls.Add(Me.TextBox_bikou7)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun7)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan7)
        Me.Controls.Add(Me.TextBox_syushi6)
        Me.Controls.Add(Me.TextBox_bikou6)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun6)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan6)
        Me.Controls.Add(Me.TextBox_syushi5)
        Me.Controls.Add(Me.TextBox_bikou5)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun5)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan5)
        Me.Controls.Add(Me.TextBox_syushi4)
        Me.Controls.Add(Me.TextBox_bikou4)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun4)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan4)
        Me.Controls.Add(Me.TextBox_syushi3)
        Me.Controls.Add(Me.TextBox_bikou3)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun3)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan3)
        Me.Controls.Add(Me.TextBox_syunyu9)
        Me.Controls.Add(Me.TextBox_shisyutsu9)
        Me.Controls.Add(Me.TextBox_daibangou9)
        Me.Controls.Add(Me.TextBox_hiduke9)
        Me.Controls.Add(Me.TextBox_syunyu8)
        Me.Controls.Add(Me.TextBox_shisyutsu8)
        Me.Controls.Add(Me.TextBox_daibangou8)
        Me.Controls.Add(Me.TextBox_hiduke8)
        Me.Controls.Add(Me.TextBox_syunyu7)
        Me.Controls.Add(Me.TextBox_shisyutsu7)
        Me.Controls.Add(Me.TextBox_daibangou7)
        Me.Controls.Add(Me.TextBox_hiduke7)
        Me.Controls.Add(Me.TextBox_syunyu6)
        Me.Controls.Add(Me.TextBox_shisyutsu6)
        Me.Controls.Add(Me.TextBox_daibangou6)
        Me.Controls.Add(Me.TextBox_hiduke6)
        Me.Controls.Add(Me.TextBox_syunyu5)
        Me.Controls.Add(Me.TextBox_shisyutsu5)
        Me.Controls.Add(Me.TextBox_daibangou5)
        Me.Controls.Add(Me.TextBox_hiduke5)
        Me.Controls.Add(Me.TextBox_syunyu4)
        Me.Controls.Add(Me.TextBox_shisyutsu4)
        Me.Controls.Add(Me.TextBox_daibangou4)
        Me.Controls.Add(Me.TextBox_hiduke4)
        Me.Controls.Add(Me.TextBox_syunyu3)
        Me.Controls.Add(Me.TextBox_shisyutsu3)
        Me.Controls.Add(Me.TextBox_daibangou3)
        Me.Controls.Add(Me.TextBox_hiduke3)
        Me.Controls.Add(Me.TextBox_syushi2)
        Me.Controls.Add(Me.TextBox_bikou2)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun2)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan2)
        Me.Controls.Add(Me.TextBox_syunyu2)
        Me.Controls.Add(Me.TextBox_shisyutsu2)
        Me.Controls.Add(Me.TextBox_syushi1)
        Me.Controls.Add(Me.TextBox_daibangou2)
        Me.Controls.Add(Me.TextBox_hiduke2)
        Me.Controls.Add(Me.TextBox_bikou1)
        Me.Controls.Add(Me.Label_bikou)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun1)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan1)
        Me.Controls.Add(Me.Label_jikan)
        Me.Controls.Add(Me.TextBox_syunyu1)
        Me.Controls.Add(Me.TextBox_shisyutsu1)
        Me.Controls.Add(Me.TextBox_daibangou1)
        Me.Controls.Add(Me.TextBox_hiduke1)
        Me.Controls.Add(Me.Button_syuryou)
        Me.Controls.Add(Me.Label_msg)
        Me.Controls.Add(Me.Label_syushikubun)
        Me.Controls.Add(Me.VScrollBar_kensu)
        Me.Controls.Add(Me.Label_kisyukubun)
        Me.Controls.Add(Me.Label_syushi)
        Me.Controls.Add(Me.Label_syunyu)
        Me.Controls.Add(Me.Label_shisyutsu)
        Me.Controls.Add(Me.Label_daibangou)
        Me.Controls.Add(Me.Label_kisyu)
        Me.Controls.Add(Me.Label_mise)
        Me.Controls.Add(Me.Label_hiduke)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "syushi_nyuryoku"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "収支入力　パチンコ収支どすえ　VER.1.20"
        CType(Me.PictureBox_haibi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_haibi2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_haibi3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_haibi4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_haibi8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_haibi7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_haibi6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_haibi5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_haibi10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_haibi9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_haibi20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_haibi19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_haibi18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_haibi17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_haibi16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_haibi15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_haibi14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_haibi13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_haibi12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_haibi11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
