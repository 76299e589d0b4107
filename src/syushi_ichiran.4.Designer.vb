Partial Class syushi_ichiran
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(syushi_ichiran))
        '
        'Label_goukei
        '
        Me.Label_goukei.Name = "Label_goukei"
        Me.Label_goukei.Size = New System.Drawing.Size(70, 21)
        Me.Label_goukei.TabIndex = 4416
        Me.Label_goukei.Text = "合計"
        Me.Label_goukei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_graph
        '
        Me.Button_graph.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_graph.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_graph.ForeColor = System.Drawing.Color.White
        Me.Button_graph.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_graph.Location = New System.Drawing.Point(779, 584)
        Me.Button_graph.Name = "Button_graph"
        Me.Button_graph.Size = New System.Drawing.Size(111, 25)
        Me.Button_graph.TabIndex = 4614
        Me.Button_graph.Text = "グラフ"
        Me.Button_graph.UseVisualStyleBackColor = False
        '
        'Button_syushi
        '
        Me.Button_syushi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_syushi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_syushi.ForeColor = System.Drawing.Color.White
        Me.Button_syushi.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_syushi.Location = New System.Drawing.Point(668, 584)
        Me.Button_syushi.Name = "Button_syushi"
        Me.Button_syushi.Size = New System.Drawing.Size(111, 25)
        Me.Button_syushi.TabIndex = 4615
        Me.Button_syushi.Text = "収支"
        Me.Button_syushi.UseVisualStyleBackColor = False
        '
        'TextBox_bangou20
        '
        Me.TextBox_bangou20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou20.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_bangou20.Location = New System.Drawing.Point(12, 518)
        Me.TextBox_bangou20.MaxLength = 0
        Me.TextBox_bangou20.Multiline = True
        Me.TextBox_bangou20.Name = "TextBox_bangou20"
        Me.TextBox_bangou20.ReadOnly = True
        Me.TextBox_bangou20.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou20.TabIndex = 4636
        Me.TextBox_bangou20.TabStop = False
        Me.TextBox_bangou20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou19
        '
        Me.TextBox_bangou19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou19.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_bangou19.Location = New System.Drawing.Point(12, 497)
        Me.TextBox_bangou19.MaxLength = 0
        Me.TextBox_bangou19.Multiline = True
        Me.TextBox_bangou19.Name = "TextBox_bangou19"
        Me.TextBox_bangou19.ReadOnly = True
        Me.TextBox_bangou19.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou19.TabIndex = 4635
        Me.TextBox_bangou19.TabStop = False
        Me.TextBox_bangou19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou18
        '
        Me.TextBox_bangou18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou18.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_bangou18.Location = New System.Drawing.Point(12, 476)
        Me.TextBox_bangou18.MaxLength = 0
        Me.TextBox_bangou18.Multiline = True
        Me.TextBox_bangou18.Name = "TextBox_bangou18"
        Me.TextBox_bangou18.ReadOnly = True
        Me.TextBox_bangou18.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou18.TabIndex = 4634
        Me.TextBox_bangou18.TabStop = False
        Me.TextBox_bangou18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou17
        '
        Me.TextBox_bangou17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou17.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_bangou17.Location = New System.Drawing.Point(12, 455)
        Me.TextBox_bangou17.MaxLength = 0
        Me.TextBox_bangou17.Multiline = True
        Me.TextBox_bangou17.Name = "TextBox_bangou17"
        Me.TextBox_bangou17.ReadOnly = True
        Me.TextBox_bangou17.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou17.TabIndex = 4633
        Me.TextBox_bangou17.TabStop = False
        Me.TextBox_bangou17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou16
        '
        Me.TextBox_bangou16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou16.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_bangou16.Location = New System.Drawing.Point(12, 434)
        Me.TextBox_bangou16.MaxLength = 0
        Me.TextBox_bangou16.Multiline = True
        Me.TextBox_bangou16.Name = "TextBox_bangou16"
        Me.TextBox_bangou16.ReadOnly = True
        Me.TextBox_bangou16.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou16.TabIndex = 4632
        Me.TextBox_bangou16.TabStop = False
        Me.TextBox_bangou16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou15
        '
        Me.TextBox_bangou15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou15.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_bangou15.Location = New System.Drawing.Point(12, 413)
        Me.TextBox_bangou15.MaxLength = 0
        Me.TextBox_bangou15.Multiline = True
        Me.TextBox_bangou15.Name = "TextBox_bangou15"
        Me.TextBox_bangou15.ReadOnly = True
        Me.TextBox_bangou15.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou15.TabIndex = 4631
        Me.TextBox_bangou15.TabStop = False
        Me.TextBox_bangou15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou14
        '
        Me.TextBox_bangou14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou14.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_bangou14.Location = New System.Drawing.Point(12, 392)
        Me.TextBox_bangou14.MaxLength = 0
        Me.TextBox_bangou14.Multiline = True
        Me.TextBox_bangou14.Name = "TextBox_bangou14"
        Me.TextBox_bangou14.ReadOnly = True
        Me.TextBox_bangou14.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou14.TabIndex = 4630
        Me.TextBox_bangou14.TabStop = False
        Me.TextBox_bangou14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou13
        '
        Me.TextBox_bangou13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou13.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_bangou13.Location = New System.Drawing.Point(12, 371)
        Me.TextBox_bangou13.MaxLength = 0
        Me.TextBox_bangou13.Multiline = True
        Me.TextBox_bangou13.Name = "TextBox_bangou13"
        Me.TextBox_bangou13.ReadOnly = True
        Me.TextBox_bangou13.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou13.TabIndex = 4629
        Me.TextBox_bangou13.TabStop = False
        Me.TextBox_bangou13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou12
        '
        Me.TextBox_bangou12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou12.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_bangou12.Location = New System.Drawing.Point(12, 350)
        Me.TextBox_bangou12.MaxLength = 0
        Me.TextBox_bangou12.Multiline = True
        Me.TextBox_bangou12.Name = "TextBox_bangou12"
        Me.TextBox_bangou12.ReadOnly = True
        Me.TextBox_bangou12.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou12.TabIndex = 4628
        Me.TextBox_bangou12.TabStop = False
        Me.TextBox_bangou12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou11
        '
        Me.TextBox_bangou11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou11.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_bangou11.Location = New System.Drawing.Point(12, 329)
        Me.TextBox_bangou11.MaxLength = 0
        Me.TextBox_bangou11.Multiline = True
        Me.TextBox_bangou11.Name = "TextBox_bangou11"
        Me.TextBox_bangou11.ReadOnly = True
        Me.TextBox_bangou11.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou11.TabIndex = 4627
        Me.TextBox_bangou11.TabStop = False
        Me.TextBox_bangou11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou10
        '
        Me.TextBox_bangou10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou10.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_bangou10.Location = New System.Drawing.Point(12, 308)
        Me.TextBox_bangou10.MaxLength = 0
        Me.TextBox_bangou10.Multiline = True
        Me.TextBox_bangou10.Name = "TextBox_bangou10"
        Me.TextBox_bangou10.ReadOnly = True
        Me.TextBox_bangou10.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou10.TabIndex = 4626
        Me.TextBox_bangou10.TabStop = False
        Me.TextBox_bangou10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou9
        '
        Me.TextBox_bangou9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou9.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_bangou9.Location = New System.Drawing.Point(12, 287)
        Me.TextBox_bangou9.MaxLength = 0
        Me.TextBox_bangou9.Multiline = True
        Me.TextBox_bangou9.Name = "TextBox_bangou9"
        Me.TextBox_bangou9.ReadOnly = True
        Me.TextBox_bangou9.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou9.TabIndex = 4625
        Me.TextBox_bangou9.TabStop = False
        Me.TextBox_bangou9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou8
        '
        Me.TextBox_bangou8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou8.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_bangou8.Location = New System.Drawing.Point(12, 266)
        Me.TextBox_bangou8.MaxLength = 0
        Me.TextBox_bangou8.Multiline = True
        Me.TextBox_bangou8.Name = "TextBox_bangou8"
        Me.TextBox_bangou8.ReadOnly = True
        Me.TextBox_bangou8.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou8.TabIndex = 4624
        Me.TextBox_bangou8.TabStop = False
        Me.TextBox_bangou8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou7
        '
        Me.TextBox_bangou7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou7.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_bangou7.Location = New System.Drawing.Point(12, 245)
        Me.TextBox_bangou7.MaxLength = 0
        Me.TextBox_bangou7.Multiline = True
        Me.TextBox_bangou7.Name = "TextBox_bangou7"
        Me.TextBox_bangou7.ReadOnly = True
        Me.TextBox_bangou7.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou7.TabIndex = 4623
        Me.TextBox_bangou7.TabStop = False
        Me.TextBox_bangou7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou6
        '
        Me.TextBox_bangou6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou6.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_bangou6.Location = New System.Drawing.Point(12, 224)
        Me.TextBox_bangou6.MaxLength = 0
        Me.TextBox_bangou6.Multiline = True
        Me.TextBox_bangou6.Name = "TextBox_bangou6"
        Me.TextBox_bangou6.ReadOnly = True
        Me.TextBox_bangou6.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou6.TabIndex = 4622
        Me.TextBox_bangou6.TabStop = False
        Me.TextBox_bangou6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou5
        '
        Me.TextBox_bangou5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou5.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_bangou5.Location = New System.Drawing.Point(12, 203)
        Me.TextBox_bangou5.MaxLength = 0
        Me.TextBox_bangou5.Multiline = True
        Me.TextBox_bangou5.Name = "TextBox_bangou5"
        Me.TextBox_bangou5.ReadOnly = True
        Me.TextBox_bangou5.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou5.TabIndex = 4621
        Me.TextBox_bangou5.TabStop = False
        Me.TextBox_bangou5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou4
        '
        Me.TextBox_bangou4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou4.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_bangou4.Location = New System.Drawing.Point(12, 182)
        Me.TextBox_bangou4.MaxLength = 0
        Me.TextBox_bangou4.Multiline = True
        Me.TextBox_bangou4.Name = "TextBox_bangou4"
        Me.TextBox_bangou4.ReadOnly = True
        Me.TextBox_bangou4.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou4.TabIndex = 4620
        Me.TextBox_bangou4.TabStop = False
        Me.TextBox_bangou4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou3
        '
        Me.TextBox_bangou3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou3.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_bangou3.Location = New System.Drawing.Point(12, 161)
        Me.TextBox_bangou3.MaxLength = 0
        Me.TextBox_bangou3.Multiline = True
        Me.TextBox_bangou3.Name = "TextBox_bangou3"
        Me.TextBox_bangou3.ReadOnly = True
        Me.TextBox_bangou3.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou3.TabIndex = 4619
        Me.TextBox_bangou3.TabStop = False
        Me.TextBox_bangou3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou2
        '
        Me.TextBox_bangou2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou2.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_bangou2.Location = New System.Drawing.Point(12, 140)
        Me.TextBox_bangou2.MaxLength = 0
        Me.TextBox_bangou2.Multiline = True
        Me.TextBox_bangou2.Name = "TextBox_bangou2"
        Me.TextBox_bangou2.ReadOnly = True
        Me.TextBox_bangou2.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou2.TabIndex = 4618
        Me.TextBox_bangou2.TabStop = False
        Me.TextBox_bangou2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bangou1
        '
        Me.TextBox_bangou1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou1.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_bangou1.Location = New System.Drawing.Point(12, 119)
        Me.TextBox_bangou1.MaxLength = 0
        Me.TextBox_bangou1.Multiline = True
        Me.TextBox_bangou1.Name = "TextBox_bangou1"
        Me.TextBox_bangou1.ReadOnly = True
        Me.TextBox_bangou1.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_bangou1.TabIndex = 4617
        Me.TextBox_bangou1.TabStop = False
        Me.TextBox_bangou1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_bangou
        '
        Me.Label_bangou.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_bangou.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_bangou.ForeColor = System.Drawing.Color.Cyan
        Me.Label_bangou.Location = New System.Drawing.Point(12, 98)
        Me.Label_bangou.Name = "Label_bangou"
        Me.Label_bangou.Size = New System.Drawing.Size(45, 21)
        Me.Label_bangou.TabIndex = 4616
        Me.Label_bangou.Text = "番号"
        Me.Label_bangou.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.ForeColor = System.Drawing.Color.Magenta
        Me.Label1.Location = New System.Drawing.Point(352, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 21)
        Me.Label1.TabIndex = 4637
        Me.Label1.Text = "収支区分"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_syushikubun0
        '
        Me.TextBox_syushikubun0.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun0.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushikubun0.Location = New System.Drawing.Point(422, 48)
        Me.TextBox_syushikubun0.MaxLength = 0
        Me.TextBox_syushikubun0.Multiline = True
        Me.TextBox_syushikubun0.Name = "TextBox_syushikubun0"
        Me.TextBox_syushikubun0.ReadOnly = True
        Me.TextBox_syushikubun0.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_syushikubun0.TabIndex = 4608
        '
        'TextBox_kashidama
        '
        Me.TextBox_kashidama.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kashidama.Location = New System.Drawing.Point(692, 69)
        Me.TextBox_kashidama.MaxLength = 0
        Me.TextBox_kashidama.Multiline = True
        Me.TextBox_kashidama.Name = "TextBox_kashidama"
        Me.TextBox_kashidama.ReadOnly = True
        Me.TextBox_kashidama.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_kashidama.TabIndex = 4609
        Me.TextBox_kashidama.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_kashidama
        '
        Me.Label_kashidama.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_kashidama.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_kashidama.ForeColor = System.Drawing.Color.Magenta
        Me.Label_kashidama.Location = New System.Drawing.Point(622, 69)
        Me.Label_kashidama.Name = "Label_kashidama"
        Me.Label_kashidama.Size = New System.Drawing.Size(70, 21)
        Me.Label_kashidama.TabIndex = 4639
        Me.Label_kashidama.Text = "貸玉"
        Me.Label_kashidama.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.ForeColor = System.Drawing.Color.Magenta
        Me.Label2.Location = New System.Drawing.Point(352, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 21)
        Me.Label2.TabIndex = 4643
        Me.Label2.Text = "機種区分"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.ForeColor = System.Drawing.Color.Magenta
        Me.Label3.Location = New System.Drawing.Point(502, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 21)
        Me.Label3.TabIndex = 4642
        Me.Label3.Text = "台番号"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.ForeColor = System.Drawing.Color.Magenta
        Me.Label4.Location = New System.Drawing.Point(12, 69)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 21)
        Me.Label4.TabIndex = 4641
        Me.Label4.Text = "機種"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.ForeColor = System.Drawing.Color.Magenta
        Me.Label5.Location = New System.Drawing.Point(502, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 21)
        Me.Label5.TabIndex = 4640
        Me.Label5.Text = "店"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_mise0
        '
        Me.TextBox_mise0.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise0.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_mise0.Location = New System.Drawing.Point(572, 48)
        Me.TextBox_mise0.MaxLength = 0
        Me.TextBox_mise0.Multiline = True
        Me.TextBox_mise0.Name = "TextBox_mise0"
        Me.TextBox_mise0.ReadOnly = True
        Me.TextBox_mise0.Size = New System.Drawing.Size(270, 21)
        Me.TextBox_mise0.TabIndex = 4644
        '
        'TextBox_kisyu0
        '
        Me.TextBox_kisyu0.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu0.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyu0.Location = New System.Drawing.Point(82, 69)
        Me.TextBox_kisyu0.MaxLength = 0
        Me.TextBox_kisyu0.Multiline = True
        Me.TextBox_kisyu0.Name = "TextBox_kisyu0"
        Me.TextBox_kisyu0.ReadOnly = True
        Me.TextBox_kisyu0.Size = New System.Drawing.Size(270, 21)
        Me.TextBox_kisyu0.TabIndex = 4645
        '
        'TextBox_kisyukubun0
        '
        Me.TextBox_kisyukubun0.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun0.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyukubun0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox_kisyukubun0.Location = New System.Drawing.Point(422, 69)
        Me.TextBox_kisyukubun0.MaxLength = 0
        Me.TextBox_kisyukubun0.Multiline = True
        Me.TextBox_kisyukubun0.Name = "TextBox_kisyukubun0"
        Me.TextBox_kisyukubun0.ReadOnly = True
        Me.TextBox_kisyukubun0.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kisyukubun0.TabIndex = 4646
        '
        'TextBox_daibangou0
        '
        Me.TextBox_daibangou0.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou0.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_daibangou0.Location = New System.Drawing.Point(572, 69)
        Me.TextBox_daibangou0.MaxLength = 0
        Me.TextBox_daibangou0.Multiline = True
        Me.TextBox_daibangou0.Name = "TextBox_daibangou0"
        Me.TextBox_daibangou0.ReadOnly = True
        Me.TextBox_daibangou0.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_daibangou0.TabIndex = 4647
        Me.TextBox_daibangou0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_kingakukansan
        '
        Me.Label_kingakukansan.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_kingakukansan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_kingakukansan.ForeColor = System.Drawing.Color.Magenta
        Me.Label_kingakukansan.Location = New System.Drawing.Point(742, 69)
        Me.Label_kingakukansan.Name = "Label_kingakukansan"
        Me.Label_kingakukansan.Size = New System.Drawing.Size(70, 21)
        Me.Label_kingakukansan.TabIndex = 4649
        Me.Label_kingakukansan.Text = "現金換算"
        Me.Label_kingakukansan.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_genkinkansan
        '
        Me.CheckBox_genkinkansan.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBox_genkinkansan.ForeColor = System.Drawing.Color.Fuchsia
        Me.CheckBox_genkinkansan.Location = New System.Drawing.Point(818, 69)
        Me.CheckBox_genkinkansan.Name = "CheckBox_genkinkansan"
        Me.CheckBox_genkinkansan.Size = New System.Drawing.Size(15, 21)
        Me.CheckBox_genkinkansan.TabIndex = 4648
        Me.CheckBox_genkinkansan.UseVisualStyleBackColor = False
        '
        'syushi_ichiran
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1008, 641)
        Me.Controls.Add(Me.Label_kingakukansan)
        Me.Controls.Add(Me.CheckBox_genkinkansan)
        Me.Controls.Add(Me.TextBox_daibangou0)
        Me.Controls.Add(Me.TextBox_kisyukubun0)
        Me.Controls.Add(Me.TextBox_kisyu0)
        Me.Controls.Add(Me.TextBox_mise0)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox_kashidama)
        Me.Controls.Add(Me.Label_kashidama)
        Me.Controls.Add(Me.TextBox_syushikubun0)
        Me.Controls.Add(Me.Label1)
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
        Me.Controls.Add(Me.Button_syushi)
        Me.Controls.Add(Me.Button_graph)
        Me.Controls.Add(Me.TextBox_end_hiduke)
        Me.Controls.Add(Me.TextBox_start_hiduke)
        Me.Controls.Add(Me.Label_syuryou_hiduke)
        Me.Controls.Add(Me.Label_kaishi_hiduke)
        Me.Controls.Add(Me.VScrollBar_kensu)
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
        Me.Controls.Add(Me.TextBox_syushikubun1)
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
        Me.Controls.Add(Me.TextBox_daibangou20)
        Me.Controls.Add(Me.TextBox_daibangou19)
        Me.Controls.Add(Me.TextBox_daibangou18)
        Me.Controls.Add(Me.TextBox_daibangou17)
        Me.Controls.Add(Me.TextBox_daibangou16)
        Me.Controls.Add(Me.TextBox_daibangou15)
        Me.Controls.Add(Me.TextBox_daibangou14)
        Me.Controls.Add(Me.TextBox_daibangou13)
        Me.Controls.Add(Me.TextBox_daibangou12)
        Me.Controls.Add(Me.TextBox_daibangou11)
        Me.Controls.Add(Me.TextBox_daibangou10)
        Me.Controls.Add(Me.TextBox_daibangou9)
        Me.Controls.Add(Me.TextBox_daibangou8)
        Me.Controls.Add(Me.TextBox_daibangou7)
        Me.Controls.Add(Me.TextBox_daibangou6)
        Me.Controls.Add(Me.TextBox_daibangou5)
        Me.Controls.Add(Me.TextBox_daibangou4)
        Me.Controls.Add(Me.TextBox_daibangou3)
        Me.Controls.Add(Me.TextBox_daibangou2)
        Me.Controls.Add(Me.TextBox_daibangou1)
        Me.Controls.Add(Me.Label_syushikubun)
        Me.Controls.Add(Me.Label_kisyukubun)
        Me.Controls.Add(Me.Label_daibangou)
        Me.Controls.Add(Me.Label_kisyu)
        Me.Controls.Add(Me.Label_mise)
        Me.Controls.Add(Me.TextBox_ruikeisyushi_goukei)
        Me.Controls.Add(Me.TextBox_ruikeisyushi20)
        Me.Controls.Add(Me.TextBox_ruikeisyushi19)
        Me.Controls.Add(Me.TextBox_ruikeisyushi18)
        Me.Controls.Add(Me.TextBox_ruikeisyushi17)
        Me.Controls.Add(Me.TextBox_ruikeisyushi16)
        Me.Controls.Add(Me.TextBox_ruikeisyushi15)
        Me.Controls.Add(Me.TextBox_ruikeisyushi14)
        Me.Controls.Add(Me.TextBox_ruikeisyushi13)
        Me.Controls.Add(Me.TextBox_ruikeisyushi12)
        Me.Controls.Add(Me.TextBox_ruikeisyushi11)
        Me.Controls.Add(Me.TextBox_ruikeisyushi10)
        Me.Controls.Add(Me.TextBox_ruikeisyushi9)
        Me.Controls.Add(Me.TextBox_ruikeisyushi8)
        Me.Controls.Add(Me.TextBox_ruikeisyushi7)
        Me.Controls.Add(Me.TextBox_ruikeisyushi6)
        Me.Controls.Add(Me.TextBox_ruikeisyushi5)
        Me.Controls.Add(Me.TextBox_ruikeisyushi4)
        Me.Controls.Add(Me.TextBox_ruikeisyushi3)
        Me.Controls.Add(Me.TextBox_ruikeisyushi2)
        Me.Controls.Add(Me.TextBox_ruikeisyushi1)
        Me.Controls.Add(Me.Label_ruikeisyushi)
        Me.Controls.Add(Me.Label_taisyoukensu2)
        Me.Controls.Add(Me.Label_msg)
        Me.Controls.Add(Me.Button_sonota)
        Me.Controls.Add(Me.Label_taisyoukensu1)
        Me.Controls.Add(Me.Label_goukei)
        Me.Controls.Add(Me.TextBox_syushi_goukei)
        Me.Controls.Add(Me.TextBox_syunyu_goukei)
        Me.Controls.Add(Me.TextBox_shisyutsu_goukei)
        Me.Controls.Add(Me.TextBox_syushi20)
        Me.Controls.Add(Me.TextBox_shisyutsu20)
        Me.Controls.Add(Me.TextBox_syushi19)
        Me.Controls.Add(Me.TextBox_syunyu19)
        Me.Controls.Add(Me.TextBox_shisyutsu19)
        Me.Controls.Add(Me.TextBox_syushi18)
        Me.Controls.Add(Me.TextBox_syunyu20)
        Me.Controls.Add(Me.TextBox_syunyu18)
        Me.Controls.Add(Me.TextBox_shisyutsu18)
        Me.Controls.Add(Me.TextBox_syushi17)
        Me.Controls.Add(Me.TextBox_syunyu17)
        Me.Controls.Add(Me.TextBox_shisyutsu17)
        Me.Controls.Add(Me.TextBox_syushi16)
        Me.Controls.Add(Me.TextBox_syunyu16)
        Me.Controls.Add(Me.TextBox_shisyutsu16)
        Me.Controls.Add(Me.TextBox_syushi15)
        Me.Controls.Add(Me.TextBox_syunyu15)
        Me.Controls.Add(Me.TextBox_shisyutsu15)
        Me.Controls.Add(Me.TextBox_syushi14)
        Me.Controls.Add(Me.TextBox_syunyu14)
        Me.Controls.Add(Me.TextBox_shisyutsu14)
        Me.Controls.Add(Me.TextBox_syushi13)
        Me.Controls.Add(Me.TextBox_syunyu13)
        Me.Controls.Add(Me.TextBox_shisyutsu13)
        Me.Controls.Add(Me.TextBox_syushi12)
        Me.Controls.Add(Me.TextBox_syunyu12)
        Me.Controls.Add(Me.TextBox_shisyutsu12)
        Me.Controls.Add(Me.TextBox_syushi11)
        Me.Controls.Add(Me.TextBox_syunyu11)
        Me.Controls.Add(Me.TextBox_shisyutsu11)
        Me.Controls.Add(Me.TextBox_syushi10)
        Me.Controls.Add(Me.TextBox_syunyu10)
        Me.Controls.Add(Me.TextBox_shisyutsu10)
        Me.Controls.Add(Me.TextBox_syushi9)
        Me.Controls.Add(Me.TextBox_syunyu9)
        Me.Controls.Add(Me.TextBox_shisyutsu9)
        Me.Controls.Add(Me.TextBox_syushi8)
        Me.Controls.Add(Me.TextBox_syunyu8)
        Me.Controls.Add(Me.TextBox_shisyutsu8)
        Me.Controls.Add(Me.TextBox_syushi7)
        Me.Controls.Add(Me.TextBox_syunyu7)
        Me.Controls.Add(Me.TextBox_shisyutsu7)
        Me.Controls.Add(Me.TextBox_syushi6)
        Me.Controls.Add(Me.TextBox_syunyu6)
        Me.Controls.Add(Me.TextBox_shisyutsu6)
        Me.Controls.Add(Me.TextBox_syushi5)
        Me.Controls.Add(Me.TextBox_syunyu5)
        Me.Controls.Add(Me.TextBox_shisyutsu5)
        Me.Controls.Add(Me.TextBox_syushi4)
        Me.Controls.Add(Me.TextBox_syunyu4)
        Me.Controls.Add(Me.TextBox_shisyutsu4)
        Me.Controls.Add(Me.TextBox_syushi3)
        Me.Controls.Add(Me.TextBox_syunyu3)
        Me.Controls.Add(Me.TextBox_shisyutsu3)
        Me.Controls.Add(Me.TextBox_syushi2)
        Me.Controls.Add(Me.TextBox_syunyu2)
        Me.Controls.Add(Me.TextBox_shisyutsu2)
        Me.Controls.Add(Me.TextBox_syushi1)
        Me.Controls.Add(Me.TextBox_syunyu1)
        Me.Controls.Add(Me.TextBox_shisyutsu1)
        Me.Controls.Add(Me.Label_syushi)
        Me.Controls.Add(Me.Label_syunyu)
        Me.Controls.Add(Me.Label_shisyutsu)
        Me.Controls.Add(Me.TextBox_hiduke20)
        Me.Controls.Add(Me.TextBox_hiduke19)
        Me.Controls.Add(Me.TextBox_hiduke18)
        Me.Controls.Add(Me.TextBox_hiduke17)
        Me.Controls.Add(Me.TextBox_hiduke16)
        Me.Controls.Add(Me.TextBox_hiduke15)
        Me.Controls.Add(Me.TextBox_hiduke14)
        Me.Controls.Add(Me.TextBox_hiduke13)
        Me.Controls.Add(Me.TextBox_hiduke12)
        Me.Controls.Add(Me.TextBox_hiduke11)
        Me.Controls.Add(Me.TextBox_hiduke10)
        Me.Controls.Add(Me.TextBox_hiduke9)
        Me.Controls.Add(Me.TextBox_hiduke8)
        Me.Controls.Add(Me.TextBox_hiduke7)
        Me.Controls.Add(Me.TextBox_hiduke6)
        Me.Controls.Add(Me.TextBox_hiduke5)
        Me.Controls.Add(Me.TextBox_hiduke4)
        Me.Controls.Add(Me.TextBox_hiduke3)
        Me.Controls.Add(Me.TextBox_hiduke2)
        Me.Controls.Add(Me.TextBox_hiduke1)
        Me.Controls.Add(Me.Label_hiduke)
        Me.Controls.Add(Me.Button_syuryou)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "syushi_ichiran"
        Me.Text = "収支一覧"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
