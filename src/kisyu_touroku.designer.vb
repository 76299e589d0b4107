Partial Class kisyu_touroku
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(kisyu_touroku))
        Me.Label_msg = New System.Windows.Forms.Label()
        Me.ContextMenuStrip_kisyu_touroku = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Button_syuryou = New System.Windows.Forms.Button()
        Me.VScrollBar_syukei = New System.Windows.Forms.VScrollBar()
        Me.TextBox_kisyu_bangou10 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bangou9 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bangou8 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bangou7 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bangou6 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bangou5 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bangou4 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bangou3 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bangou2 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bangou1 = New System.Windows.Forms.TextBox()
        Me.Label_meisyou = New System.Windows.Forms.Label()
        Me.TextBox_kisyu_meisyou10 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_meisyou9 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_meisyou8 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_meisyou7 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_meisyou6 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_meisyou5 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_meisyou4 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_meisyou3 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_meisyou1 = New System.Windows.Forms.TextBox()
        Me.Label_kubun = New System.Windows.Forms.Label()
        Me.TextBox_kisyukubun10 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun9 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun8 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun7 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun6 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun5 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun4 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun3 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun2 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun1 = New System.Windows.Forms.TextBox()
        Me.Label_kisyukensu2 = New System.Windows.Forms.Label()
        Me.Label_kisyukensu1 = New System.Windows.Forms.Label()
        Me.TextBox_kisyu_bikou1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox_kisyu_bikou2 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bikou3 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bikou4 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bikou5 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bikou6 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bikou7 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bikou8 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bikou9 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bikou10 = New System.Windows.Forms.TextBox()
        Me.PictureBox_haibi10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi1 = New System.Windows.Forms.PictureBox()
        Me.Timer_image = New System.Windows.Forms.Timer(Me.components)
        Me.Button_sakujyo = New System.Windows.Forms.Button()
        Me.Label_bangou = New System.Windows.Forms.Label()
        Me.TextBox_kisyu_meisyou2 = New System.Windows.Forms.TextBox()
        Me.Button_shita = New System.Windows.Forms.Button()
        Me.Button_ue = New System.Windows.Forms.Button()
        Me.TextBox_kisyu_bangou20 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bangou19 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bangou18 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bangou17 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bangou16 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bangou15 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bangou14 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bangou13 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bangou12 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bangou11 = New System.Windows.Forms.TextBox()
        Me.PictureBox_haibi20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi11 = New System.Windows.Forms.PictureBox()
        Me.TextBox_kisyu_meisyou12 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_meisyou20 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_meisyou19 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_meisyou18 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_meisyou17 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_meisyou16 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_meisyou15 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_meisyou14 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_meisyou13 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_meisyou11 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun20 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun19 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun18 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun17 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun16 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun15 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun14 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun13 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun12 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun11 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bikou20 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bikou19 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bikou18 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bikou17 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bikou16 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bikou15 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bikou14 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bikou13 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bikou12 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu_bikou11 = New System.Windows.Forms.TextBox()
        CType(Me.PictureBox_haibi10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label_msg
        '
        Me.Label_msg.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_msg.ForeColor = System.Drawing.Color.Yellow
        Me.Label_msg.Location = New System.Drawing.Point(12, 612)
        Me.Label_msg.Name = "Label_msg"
        Me.Label_msg.Size = New System.Drawing.Size(1000, 21)
        Me.Label_msg.TabIndex = 32
        Me.Label_msg.Text = "メッセージ表示"
        Me.Label_msg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ContextMenuStrip_kisyu_touroku
        '
        Me.ContextMenuStrip_kisyu_touroku.Name = "ContextMenuStrip_kisyu_touroku"
        Me.ContextMenuStrip_kisyu_touroku.Size = New System.Drawing.Size(61, 4)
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
        Me.Button_syuryou.TabIndex = 2101
        Me.Button_syuryou.Text = "機種登録終了"
        Me.Button_syuryou.UseVisualStyleBackColor = False
        '
        'VScrollBar_syukei
        '
        Me.VScrollBar_syukei.Location = New System.Drawing.Point(939, 119)
        Me.VScrollBar_syukei.Name = "VScrollBar_syukei"
        Me.VScrollBar_syukei.Size = New System.Drawing.Size(17, 420)
        Me.VScrollBar_syukei.TabIndex = 2001
        Me.VScrollBar_syukei.TabStop = True
        '
        'TextBox_kisyu_bangou10
        '
        Me.TextBox_kisyu_bangou10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu_bangou10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bangou10.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bangou10.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bangou10.Location = New System.Drawing.Point(34, 308)
        Me.TextBox_kisyu_bangou10.MaxLength = 100
        Me.TextBox_kisyu_bangou10.Multiline = True
        Me.TextBox_kisyu_bangou10.Name = "TextBox_kisyu_bangou10"
        Me.TextBox_kisyu_bangou10.ReadOnly = True
        Me.TextBox_kisyu_bangou10.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kisyu_bangou10.TabIndex = 1901
        Me.TextBox_kisyu_bangou10.TabStop = False
        Me.TextBox_kisyu_bangou10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu_bangou9
        '
        Me.TextBox_kisyu_bangou9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu_bangou9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bangou9.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bangou9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bangou9.Location = New System.Drawing.Point(34, 287)
        Me.TextBox_kisyu_bangou9.MaxLength = 100
        Me.TextBox_kisyu_bangou9.Multiline = True
        Me.TextBox_kisyu_bangou9.Name = "TextBox_kisyu_bangou9"
        Me.TextBox_kisyu_bangou9.ReadOnly = True
        Me.TextBox_kisyu_bangou9.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kisyu_bangou9.TabIndex = 1801
        Me.TextBox_kisyu_bangou9.TabStop = False
        Me.TextBox_kisyu_bangou9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu_bangou8
        '
        Me.TextBox_kisyu_bangou8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu_bangou8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bangou8.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bangou8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bangou8.Location = New System.Drawing.Point(34, 266)
        Me.TextBox_kisyu_bangou8.MaxLength = 100
        Me.TextBox_kisyu_bangou8.Multiline = True
        Me.TextBox_kisyu_bangou8.Name = "TextBox_kisyu_bangou8"
        Me.TextBox_kisyu_bangou8.ReadOnly = True
        Me.TextBox_kisyu_bangou8.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kisyu_bangou8.TabIndex = 1701
        Me.TextBox_kisyu_bangou8.TabStop = False
        Me.TextBox_kisyu_bangou8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu_bangou7
        '
        Me.TextBox_kisyu_bangou7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu_bangou7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bangou7.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bangou7.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bangou7.Location = New System.Drawing.Point(34, 245)
        Me.TextBox_kisyu_bangou7.MaxLength = 100
        Me.TextBox_kisyu_bangou7.Multiline = True
        Me.TextBox_kisyu_bangou7.Name = "TextBox_kisyu_bangou7"
        Me.TextBox_kisyu_bangou7.ReadOnly = True
        Me.TextBox_kisyu_bangou7.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kisyu_bangou7.TabIndex = 1601
        Me.TextBox_kisyu_bangou7.TabStop = False
        Me.TextBox_kisyu_bangou7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu_bangou6
        '
        Me.TextBox_kisyu_bangou6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu_bangou6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bangou6.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bangou6.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bangou6.Location = New System.Drawing.Point(34, 224)
        Me.TextBox_kisyu_bangou6.MaxLength = 100
        Me.TextBox_kisyu_bangou6.Multiline = True
        Me.TextBox_kisyu_bangou6.Name = "TextBox_kisyu_bangou6"
        Me.TextBox_kisyu_bangou6.ReadOnly = True
        Me.TextBox_kisyu_bangou6.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kisyu_bangou6.TabIndex = 1501
        Me.TextBox_kisyu_bangou6.TabStop = False
        Me.TextBox_kisyu_bangou6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu_bangou5
        '
        Me.TextBox_kisyu_bangou5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu_bangou5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bangou5.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bangou5.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bangou5.Location = New System.Drawing.Point(34, 203)
        Me.TextBox_kisyu_bangou5.MaxLength = 100
        Me.TextBox_kisyu_bangou5.Multiline = True
        Me.TextBox_kisyu_bangou5.Name = "TextBox_kisyu_bangou5"
        Me.TextBox_kisyu_bangou5.ReadOnly = True
        Me.TextBox_kisyu_bangou5.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kisyu_bangou5.TabIndex = 1401
        Me.TextBox_kisyu_bangou5.TabStop = False
        Me.TextBox_kisyu_bangou5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu_bangou4
        '
        Me.TextBox_kisyu_bangou4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu_bangou4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bangou4.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bangou4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bangou4.Location = New System.Drawing.Point(34, 182)
        Me.TextBox_kisyu_bangou4.MaxLength = 100
        Me.TextBox_kisyu_bangou4.Multiline = True
        Me.TextBox_kisyu_bangou4.Name = "TextBox_kisyu_bangou4"
        Me.TextBox_kisyu_bangou4.ReadOnly = True
        Me.TextBox_kisyu_bangou4.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kisyu_bangou4.TabIndex = 1301
        Me.TextBox_kisyu_bangou4.TabStop = False
        Me.TextBox_kisyu_bangou4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu_bangou3
        '
        Me.TextBox_kisyu_bangou3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu_bangou3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bangou3.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bangou3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bangou3.Location = New System.Drawing.Point(34, 161)
        Me.TextBox_kisyu_bangou3.MaxLength = 100
        Me.TextBox_kisyu_bangou3.Multiline = True
        Me.TextBox_kisyu_bangou3.Name = "TextBox_kisyu_bangou3"
        Me.TextBox_kisyu_bangou3.ReadOnly = True
        Me.TextBox_kisyu_bangou3.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kisyu_bangou3.TabIndex = 1201
        Me.TextBox_kisyu_bangou3.TabStop = False
        Me.TextBox_kisyu_bangou3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu_bangou2
        '
        Me.TextBox_kisyu_bangou2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu_bangou2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bangou2.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bangou2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bangou2.Location = New System.Drawing.Point(34, 140)
        Me.TextBox_kisyu_bangou2.MaxLength = 100
        Me.TextBox_kisyu_bangou2.Multiline = True
        Me.TextBox_kisyu_bangou2.Name = "TextBox_kisyu_bangou2"
        Me.TextBox_kisyu_bangou2.ReadOnly = True
        Me.TextBox_kisyu_bangou2.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kisyu_bangou2.TabIndex = 1101
        Me.TextBox_kisyu_bangou2.TabStop = False
        Me.TextBox_kisyu_bangou2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu_bangou1
        '
        Me.TextBox_kisyu_bangou1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu_bangou1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bangou1.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bangou1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bangou1.Location = New System.Drawing.Point(34, 119)
        Me.TextBox_kisyu_bangou1.MaxLength = 100
        Me.TextBox_kisyu_bangou1.Multiline = True
        Me.TextBox_kisyu_bangou1.Name = "TextBox_kisyu_bangou1"
        Me.TextBox_kisyu_bangou1.ReadOnly = True
        Me.TextBox_kisyu_bangou1.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kisyu_bangou1.TabIndex = 1001
        Me.TextBox_kisyu_bangou1.TabStop = False
        Me.TextBox_kisyu_bangou1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_meisyou
        '
        Me.Label_meisyou.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_meisyou.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_meisyou.ForeColor = System.Drawing.Color.Aqua
        Me.Label_meisyou.Location = New System.Drawing.Point(74, 98)
        Me.Label_meisyou.Name = "Label_meisyou"
        Me.Label_meisyou.Size = New System.Drawing.Size(300, 21)
        Me.Label_meisyou.TabIndex = 1131
        Me.Label_meisyou.Text = "機種名称"
        Me.Label_meisyou.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_kisyu_meisyou10
        '
        Me.TextBox_kisyu_meisyou10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_meisyou10.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_meisyou10.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_meisyou10.Location = New System.Drawing.Point(74, 308)
        Me.TextBox_kisyu_meisyou10.MaxLength = 100
        Me.TextBox_kisyu_meisyou10.Multiline = True
        Me.TextBox_kisyu_meisyou10.Name = "TextBox_kisyu_meisyou10"
        Me.TextBox_kisyu_meisyou10.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_kisyu_meisyou10.TabIndex = 1902
        '
        'TextBox_kisyu_meisyou9
        '
        Me.TextBox_kisyu_meisyou9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_meisyou9.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_meisyou9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_meisyou9.Location = New System.Drawing.Point(74, 287)
        Me.TextBox_kisyu_meisyou9.MaxLength = 100
        Me.TextBox_kisyu_meisyou9.Multiline = True
        Me.TextBox_kisyu_meisyou9.Name = "TextBox_kisyu_meisyou9"
        Me.TextBox_kisyu_meisyou9.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_kisyu_meisyou9.TabIndex = 1802
        '
        'TextBox_kisyu_meisyou8
        '
        Me.TextBox_kisyu_meisyou8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_meisyou8.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_meisyou8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_meisyou8.Location = New System.Drawing.Point(74, 266)
        Me.TextBox_kisyu_meisyou8.MaxLength = 100
        Me.TextBox_kisyu_meisyou8.Multiline = True
        Me.TextBox_kisyu_meisyou8.Name = "TextBox_kisyu_meisyou8"
        Me.TextBox_kisyu_meisyou8.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_kisyu_meisyou8.TabIndex = 1702
        '
        'TextBox_kisyu_meisyou7
        '
        Me.TextBox_kisyu_meisyou7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_meisyou7.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_meisyou7.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_meisyou7.Location = New System.Drawing.Point(74, 245)
        Me.TextBox_kisyu_meisyou7.MaxLength = 100
        Me.TextBox_kisyu_meisyou7.Multiline = True
        Me.TextBox_kisyu_meisyou7.Name = "TextBox_kisyu_meisyou7"
        Me.TextBox_kisyu_meisyou7.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_kisyu_meisyou7.TabIndex = 1602
        '
        'TextBox_kisyu_meisyou6
        '
        Me.TextBox_kisyu_meisyou6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_meisyou6.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_meisyou6.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_meisyou6.Location = New System.Drawing.Point(74, 224)
        Me.TextBox_kisyu_meisyou6.MaxLength = 100
        Me.TextBox_kisyu_meisyou6.Multiline = True
        Me.TextBox_kisyu_meisyou6.Name = "TextBox_kisyu_meisyou6"
        Me.TextBox_kisyu_meisyou6.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_kisyu_meisyou6.TabIndex = 1502
        '
        'TextBox_kisyu_meisyou5
        '
        Me.TextBox_kisyu_meisyou5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_meisyou5.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_meisyou5.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_meisyou5.Location = New System.Drawing.Point(74, 203)
        Me.TextBox_kisyu_meisyou5.MaxLength = 100
        Me.TextBox_kisyu_meisyou5.Multiline = True
        Me.TextBox_kisyu_meisyou5.Name = "TextBox_kisyu_meisyou5"
        Me.TextBox_kisyu_meisyou5.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_kisyu_meisyou5.TabIndex = 1402
        '
        'TextBox_kisyu_meisyou4
        '
        Me.TextBox_kisyu_meisyou4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_meisyou4.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_meisyou4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_meisyou4.Location = New System.Drawing.Point(74, 182)
        Me.TextBox_kisyu_meisyou4.MaxLength = 100
        Me.TextBox_kisyu_meisyou4.Multiline = True
        Me.TextBox_kisyu_meisyou4.Name = "TextBox_kisyu_meisyou4"
        Me.TextBox_kisyu_meisyou4.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_kisyu_meisyou4.TabIndex = 1302
        '
        'TextBox_kisyu_meisyou3
        '
        Me.TextBox_kisyu_meisyou3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_meisyou3.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_meisyou3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_meisyou3.Location = New System.Drawing.Point(74, 161)
        Me.TextBox_kisyu_meisyou3.MaxLength = 100
        Me.TextBox_kisyu_meisyou3.Multiline = True
        Me.TextBox_kisyu_meisyou3.Name = "TextBox_kisyu_meisyou3"
        Me.TextBox_kisyu_meisyou3.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_kisyu_meisyou3.TabIndex = 1202
        '
        'TextBox_kisyu_meisyou1
        '
        Me.TextBox_kisyu_meisyou1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_meisyou1.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_meisyou1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_meisyou1.Location = New System.Drawing.Point(74, 119)
        Me.TextBox_kisyu_meisyou1.MaxLength = 100
        Me.TextBox_kisyu_meisyou1.Multiline = True
        Me.TextBox_kisyu_meisyou1.Name = "TextBox_kisyu_meisyou1"
        Me.TextBox_kisyu_meisyou1.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_kisyu_meisyou1.TabIndex = 1002
        '
        'Label_kubun
        '
        Me.Label_kubun.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_kubun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_kubun.ForeColor = System.Drawing.Color.Aqua
        Me.Label_kubun.Location = New System.Drawing.Point(374, 98)
        Me.Label_kubun.Name = "Label_kubun"
        Me.Label_kubun.Size = New System.Drawing.Size(65, 21)
        Me.Label_kubun.TabIndex = 1154
        Me.Label_kubun.Text = "機種区分"
        Me.Label_kubun.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_kisyukubun10
        '
        Me.TextBox_kisyukubun10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun10.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyukubun10.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun10.Location = New System.Drawing.Point(374, 308)
        Me.TextBox_kisyukubun10.MaxLength = 100
        Me.TextBox_kisyukubun10.Multiline = True
        Me.TextBox_kisyukubun10.Name = "TextBox_kisyukubun10"
        Me.TextBox_kisyukubun10.ReadOnly = True
        Me.TextBox_kisyukubun10.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun10.TabIndex = 1903
        '
        'TextBox_kisyukubun9
        '
        Me.TextBox_kisyukubun9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun9.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyukubun9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun9.Location = New System.Drawing.Point(374, 287)
        Me.TextBox_kisyukubun9.MaxLength = 100
        Me.TextBox_kisyukubun9.Multiline = True
        Me.TextBox_kisyukubun9.Name = "TextBox_kisyukubun9"
        Me.TextBox_kisyukubun9.ReadOnly = True
        Me.TextBox_kisyukubun9.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun9.TabIndex = 1803
        '
        'TextBox_kisyukubun8
        '
        Me.TextBox_kisyukubun8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun8.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyukubun8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun8.Location = New System.Drawing.Point(374, 266)
        Me.TextBox_kisyukubun8.MaxLength = 100
        Me.TextBox_kisyukubun8.Multiline = True
        Me.TextBox_kisyukubun8.Name = "TextBox_kisyukubun8"
        Me.TextBox_kisyukubun8.ReadOnly = True
        Me.TextBox_kisyukubun8.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun8.TabIndex = 1703
        '
        'TextBox_kisyukubun7
        '
        Me.TextBox_kisyukubun7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun7.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyukubun7.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun7.Location = New System.Drawing.Point(374, 245)
        Me.TextBox_kisyukubun7.MaxLength = 100
        Me.TextBox_kisyukubun7.Multiline = True
        Me.TextBox_kisyukubun7.Name = "TextBox_kisyukubun7"
        Me.TextBox_kisyukubun7.ReadOnly = True
        Me.TextBox_kisyukubun7.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun7.TabIndex = 1603
        '
        'TextBox_kisyukubun6
        '
        Me.TextBox_kisyukubun6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun6.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyukubun6.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun6.Location = New System.Drawing.Point(374, 224)
        Me.TextBox_kisyukubun6.MaxLength = 100
        Me.TextBox_kisyukubun6.Multiline = True
        Me.TextBox_kisyukubun6.Name = "TextBox_kisyukubun6"
        Me.TextBox_kisyukubun6.ReadOnly = True
        Me.TextBox_kisyukubun6.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun6.TabIndex = 1503
        '
        'TextBox_kisyukubun5
        '
        Me.TextBox_kisyukubun5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun5.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyukubun5.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun5.Location = New System.Drawing.Point(374, 203)
        Me.TextBox_kisyukubun5.MaxLength = 100
        Me.TextBox_kisyukubun5.Multiline = True
        Me.TextBox_kisyukubun5.Name = "TextBox_kisyukubun5"
        Me.TextBox_kisyukubun5.ReadOnly = True
        Me.TextBox_kisyukubun5.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun5.TabIndex = 1403
        '
        'TextBox_kisyukubun4
        '
        Me.TextBox_kisyukubun4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun4.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyukubun4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun4.Location = New System.Drawing.Point(374, 182)
        Me.TextBox_kisyukubun4.MaxLength = 100
        Me.TextBox_kisyukubun4.Multiline = True
        Me.TextBox_kisyukubun4.Name = "TextBox_kisyukubun4"
        Me.TextBox_kisyukubun4.ReadOnly = True
        Me.TextBox_kisyukubun4.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun4.TabIndex = 1303
        '
        'TextBox_kisyukubun3
        '
        Me.TextBox_kisyukubun3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun3.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyukubun3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun3.Location = New System.Drawing.Point(374, 161)
        Me.TextBox_kisyukubun3.MaxLength = 100
        Me.TextBox_kisyukubun3.Multiline = True
        Me.TextBox_kisyukubun3.Name = "TextBox_kisyukubun3"
        Me.TextBox_kisyukubun3.ReadOnly = True
        Me.TextBox_kisyukubun3.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun3.TabIndex = 1203
        '
        'TextBox_kisyukubun2
        '
        Me.TextBox_kisyukubun2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun2.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyukubun2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun2.Location = New System.Drawing.Point(374, 140)
        Me.TextBox_kisyukubun2.MaxLength = 100
        Me.TextBox_kisyukubun2.Multiline = True
        Me.TextBox_kisyukubun2.Name = "TextBox_kisyukubun2"
        Me.TextBox_kisyukubun2.ReadOnly = True
        Me.TextBox_kisyukubun2.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun2.TabIndex = 1103
        '
        'TextBox_kisyukubun1
        '
        Me.TextBox_kisyukubun1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun1.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyukubun1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun1.Location = New System.Drawing.Point(374, 119)
        Me.TextBox_kisyukubun1.MaxLength = 100
        Me.TextBox_kisyukubun1.Multiline = True
        Me.TextBox_kisyukubun1.Name = "TextBox_kisyukubun1"
        Me.TextBox_kisyukubun1.ReadOnly = True
        Me.TextBox_kisyukubun1.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun1.TabIndex = 1003
        '
        'Label_kisyukensu2
        '
        Me.Label_kisyukensu2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label_kisyukensu2.BackColor = System.Drawing.SystemColors.Window
        Me.Label_kisyukensu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_kisyukensu2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_kisyukensu2.Location = New System.Drawing.Point(906, 12)
        Me.Label_kisyukensu2.Name = "Label_kisyukensu2"
        Me.Label_kisyukensu2.Size = New System.Drawing.Size(50, 21)
        Me.Label_kisyukensu2.TabIndex = 4214
        Me.Label_kisyukensu2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_kisyukensu1
        '
        Me.Label_kisyukensu1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label_kisyukensu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_kisyukensu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_kisyukensu1.ForeColor = System.Drawing.Color.Magenta
        Me.Label_kisyukensu1.Location = New System.Drawing.Point(836, 12)
        Me.Label_kisyukensu1.Name = "Label_kisyukensu1"
        Me.Label_kisyukensu1.Size = New System.Drawing.Size(70, 21)
        Me.Label_kisyukensu1.TabIndex = 4213
        Me.Label_kisyukensu1.Text = "機種件数"
        Me.Label_kisyukensu1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_kisyu_bikou1
        '
        Me.TextBox_kisyu_bikou1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bikou1.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bikou1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bikou1.Location = New System.Drawing.Point(439, 119)
        Me.TextBox_kisyu_bikou1.MaxLength = 100
        Me.TextBox_kisyu_bikou1.Multiline = True
        Me.TextBox_kisyu_bikou1.Name = "TextBox_kisyu_bikou1"
        Me.TextBox_kisyu_bikou1.Size = New System.Drawing.Size(500, 21)
        Me.TextBox_kisyu_bikou1.TabIndex = 4737
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.ForeColor = System.Drawing.Color.Aqua
        Me.Label7.Location = New System.Drawing.Point(439, 98)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(500, 21)
        Me.Label7.TabIndex = 4738
        Me.Label7.Text = "備考"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_kisyu_bikou2
        '
        Me.TextBox_kisyu_bikou2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bikou2.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bikou2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bikou2.Location = New System.Drawing.Point(439, 140)
        Me.TextBox_kisyu_bikou2.MaxLength = 100
        Me.TextBox_kisyu_bikou2.Multiline = True
        Me.TextBox_kisyu_bikou2.Name = "TextBox_kisyu_bikou2"
        Me.TextBox_kisyu_bikou2.Size = New System.Drawing.Size(500, 21)
        Me.TextBox_kisyu_bikou2.TabIndex = 4739
        '
        'TextBox_kisyu_bikou3
        '
        Me.TextBox_kisyu_bikou3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bikou3.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bikou3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bikou3.Location = New System.Drawing.Point(439, 161)
        Me.TextBox_kisyu_bikou3.MaxLength = 100
        Me.TextBox_kisyu_bikou3.Multiline = True
        Me.TextBox_kisyu_bikou3.Name = "TextBox_kisyu_bikou3"
        Me.TextBox_kisyu_bikou3.Size = New System.Drawing.Size(500, 21)
        Me.TextBox_kisyu_bikou3.TabIndex = 4740
        '
        'TextBox_kisyu_bikou4
        '
        Me.TextBox_kisyu_bikou4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bikou4.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bikou4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bikou4.Location = New System.Drawing.Point(439, 182)
        Me.TextBox_kisyu_bikou4.MaxLength = 100
        Me.TextBox_kisyu_bikou4.Multiline = True
        Me.TextBox_kisyu_bikou4.Name = "TextBox_kisyu_bikou4"
        Me.TextBox_kisyu_bikou4.Size = New System.Drawing.Size(500, 21)
        Me.TextBox_kisyu_bikou4.TabIndex = 4741
        '
        'TextBox_kisyu_bikou5
        '
        Me.TextBox_kisyu_bikou5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bikou5.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bikou5.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bikou5.Location = New System.Drawing.Point(439, 203)
        Me.TextBox_kisyu_bikou5.MaxLength = 100
        Me.TextBox_kisyu_bikou5.Multiline = True
        Me.TextBox_kisyu_bikou5.Name = "TextBox_kisyu_bikou5"
        Me.TextBox_kisyu_bikou5.Size = New System.Drawing.Size(500, 21)
        Me.TextBox_kisyu_bikou5.TabIndex = 4742
        '
        'TextBox_kisyu_bikou6
        '
        Me.TextBox_kisyu_bikou6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bikou6.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bikou6.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bikou6.Location = New System.Drawing.Point(439, 224)
        Me.TextBox_kisyu_bikou6.MaxLength = 100
        Me.TextBox_kisyu_bikou6.Multiline = True
        Me.TextBox_kisyu_bikou6.Name = "TextBox_kisyu_bikou6"
        Me.TextBox_kisyu_bikou6.Size = New System.Drawing.Size(500, 21)
        Me.TextBox_kisyu_bikou6.TabIndex = 4743
        '
        'TextBox_kisyu_bikou7
        '
        Me.TextBox_kisyu_bikou7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bikou7.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bikou7.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bikou7.Location = New System.Drawing.Point(439, 245)
        Me.TextBox_kisyu_bikou7.MaxLength = 100
        Me.TextBox_kisyu_bikou7.Multiline = True
        Me.TextBox_kisyu_bikou7.Name = "TextBox_kisyu_bikou7"
        Me.TextBox_kisyu_bikou7.Size = New System.Drawing.Size(500, 21)
        Me.TextBox_kisyu_bikou7.TabIndex = 4744
        '
        'TextBox_kisyu_bikou8
        '
        Me.TextBox_kisyu_bikou8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bikou8.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bikou8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bikou8.Location = New System.Drawing.Point(439, 266)
        Me.TextBox_kisyu_bikou8.MaxLength = 100
        Me.TextBox_kisyu_bikou8.Multiline = True
        Me.TextBox_kisyu_bikou8.Name = "TextBox_kisyu_bikou8"
        Me.TextBox_kisyu_bikou8.Size = New System.Drawing.Size(500, 21)
        Me.TextBox_kisyu_bikou8.TabIndex = 4745
        '
        'TextBox_kisyu_bikou9
        '
        Me.TextBox_kisyu_bikou9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bikou9.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bikou9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bikou9.Location = New System.Drawing.Point(439, 287)
        Me.TextBox_kisyu_bikou9.MaxLength = 100
        Me.TextBox_kisyu_bikou9.Multiline = True
        Me.TextBox_kisyu_bikou9.Name = "TextBox_kisyu_bikou9"
        Me.TextBox_kisyu_bikou9.Size = New System.Drawing.Size(500, 21)
        Me.TextBox_kisyu_bikou9.TabIndex = 4746
        '
        'TextBox_kisyu_bikou10
        '
        Me.TextBox_kisyu_bikou10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bikou10.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bikou10.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bikou10.Location = New System.Drawing.Point(439, 308)
        Me.TextBox_kisyu_bikou10.MaxLength = 100
        Me.TextBox_kisyu_bikou10.Multiline = True
        Me.TextBox_kisyu_bikou10.Name = "TextBox_kisyu_bikou10"
        Me.TextBox_kisyu_bikou10.Size = New System.Drawing.Size(500, 21)
        Me.TextBox_kisyu_bikou10.TabIndex = 4747
        '
        'PictureBox_haibi10
        '
        Me.PictureBox_haibi10.Location = New System.Drawing.Point(12, 308)
        Me.PictureBox_haibi10.Name = "PictureBox_haibi10"
        Me.PictureBox_haibi10.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi10.TabIndex = 4768
        Me.PictureBox_haibi10.TabStop = False
        '
        'PictureBox_haibi9
        '
        Me.PictureBox_haibi9.Location = New System.Drawing.Point(12, 287)
        Me.PictureBox_haibi9.Name = "PictureBox_haibi9"
        Me.PictureBox_haibi9.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi9.TabIndex = 4767
        Me.PictureBox_haibi9.TabStop = False
        '
        'PictureBox_haibi8
        '
        Me.PictureBox_haibi8.Location = New System.Drawing.Point(12, 266)
        Me.PictureBox_haibi8.Name = "PictureBox_haibi8"
        Me.PictureBox_haibi8.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi8.TabIndex = 4766
        Me.PictureBox_haibi8.TabStop = False
        '
        'PictureBox_haibi7
        '
        Me.PictureBox_haibi7.Location = New System.Drawing.Point(12, 245)
        Me.PictureBox_haibi7.Name = "PictureBox_haibi7"
        Me.PictureBox_haibi7.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi7.TabIndex = 4765
        Me.PictureBox_haibi7.TabStop = False
        '
        'PictureBox_haibi6
        '
        Me.PictureBox_haibi6.Location = New System.Drawing.Point(12, 224)
        Me.PictureBox_haibi6.Name = "PictureBox_haibi6"
        Me.PictureBox_haibi6.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi6.TabIndex = 4764
        Me.PictureBox_haibi6.TabStop = False
        '
        'PictureBox_haibi5
        '
        Me.PictureBox_haibi5.Location = New System.Drawing.Point(12, 203)
        Me.PictureBox_haibi5.Name = "PictureBox_haibi5"
        Me.PictureBox_haibi5.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi5.TabIndex = 4763
        Me.PictureBox_haibi5.TabStop = False
        '
        'PictureBox_haibi4
        '
        Me.PictureBox_haibi4.Location = New System.Drawing.Point(12, 182)
        Me.PictureBox_haibi4.Name = "PictureBox_haibi4"
        Me.PictureBox_haibi4.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi4.TabIndex = 4762
        Me.PictureBox_haibi4.TabStop = False
        '
        'PictureBox_haibi3
        '
        Me.PictureBox_haibi3.Location = New System.Drawing.Point(12, 161)
        Me.PictureBox_haibi3.Name = "PictureBox_haibi3"
        Me.PictureBox_haibi3.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi3.TabIndex = 4761
        Me.PictureBox_haibi3.TabStop = False
        '
        'PictureBox_haibi2
        '
        Me.PictureBox_haibi2.Location = New System.Drawing.Point(12, 140)
        Me.PictureBox_haibi2.Name = "PictureBox_haibi2"
        Me.PictureBox_haibi2.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi2.TabIndex = 4760
        Me.PictureBox_haibi2.TabStop = False
        '
        'PictureBox_haibi1
        '
        Me.PictureBox_haibi1.Location = New System.Drawing.Point(12, 119)
        Me.PictureBox_haibi1.Name = "PictureBox_haibi1"
        Me.PictureBox_haibi1.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi1.TabIndex = 4759
        Me.PictureBox_haibi1.TabStop = False
        '
        'Button_sakujyo
        '
        Me.Button_sakujyo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_sakujyo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_sakujyo.ForeColor = System.Drawing.Color.White
        Me.Button_sakujyo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_sakujyo.Location = New System.Drawing.Point(623, 584)
        Me.Button_sakujyo.Name = "Button_sakujyo"
        Me.Button_sakujyo.Size = New System.Drawing.Size(111, 25)
        Me.Button_sakujyo.TabIndex = 4769
        Me.Button_sakujyo.Text = "削除"
        Me.Button_sakujyo.UseVisualStyleBackColor = False
        '
        'Label_bangou
        '
        Me.Label_bangou.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_bangou.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_bangou.ForeColor = System.Drawing.Color.Aqua
        Me.Label_bangou.Location = New System.Drawing.Point(34, 98)
        Me.Label_bangou.Name = "Label_bangou"
        Me.Label_bangou.Size = New System.Drawing.Size(40, 21)
        Me.Label_bangou.TabIndex = 1142
        Me.Label_bangou.Text = "番号"
        Me.Label_bangou.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_kisyu_meisyou2
        '
        Me.TextBox_kisyu_meisyou2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_meisyou2.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_meisyou2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_meisyou2.Location = New System.Drawing.Point(74, 140)
        Me.TextBox_kisyu_meisyou2.MaxLength = 100
        Me.TextBox_kisyu_meisyou2.Multiline = True
        Me.TextBox_kisyu_meisyou2.Name = "TextBox_kisyu_meisyou2"
        Me.TextBox_kisyu_meisyou2.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_kisyu_meisyou2.TabIndex = 4870
        '
        'Button_shita
        '
        Me.Button_shita.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_shita.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_shita.ForeColor = System.Drawing.Color.White
        Me.Button_shita.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_shita.Location = New System.Drawing.Point(845, 584)
        Me.Button_shita.Name = "Button_shita"
        Me.Button_shita.Size = New System.Drawing.Size(111, 25)
        Me.Button_shita.TabIndex = 5041
        Me.Button_shita.Text = "下に移動"
        Me.Button_shita.UseVisualStyleBackColor = False
        '
        'Button_ue
        '
        Me.Button_ue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_ue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ue.ForeColor = System.Drawing.Color.White
        Me.Button_ue.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_ue.Location = New System.Drawing.Point(734, 584)
        Me.Button_ue.Name = "Button_ue"
        Me.Button_ue.Size = New System.Drawing.Size(111, 25)
        Me.Button_ue.TabIndex = 5040
        Me.Button_ue.Text = "上に移動"
        Me.Button_ue.UseVisualStyleBackColor = False
        '
        'TextBox_kisyu_bangou20
        '
        Me.TextBox_kisyu_bangou20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu_bangou20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bangou20.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bangou20.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bangou20.Location = New System.Drawing.Point(34, 518)
        Me.TextBox_kisyu_bangou20.MaxLength = 100
        Me.TextBox_kisyu_bangou20.Multiline = True
        Me.TextBox_kisyu_bangou20.Name = "TextBox_kisyu_bangou20"
        Me.TextBox_kisyu_bangou20.ReadOnly = True
        Me.TextBox_kisyu_bangou20.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kisyu_bangou20.TabIndex = 5051
        Me.TextBox_kisyu_bangou20.TabStop = False
        Me.TextBox_kisyu_bangou20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu_bangou19
        '
        Me.TextBox_kisyu_bangou19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu_bangou19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bangou19.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bangou19.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bangou19.Location = New System.Drawing.Point(34, 497)
        Me.TextBox_kisyu_bangou19.MaxLength = 100
        Me.TextBox_kisyu_bangou19.Multiline = True
        Me.TextBox_kisyu_bangou19.Name = "TextBox_kisyu_bangou19"
        Me.TextBox_kisyu_bangou19.ReadOnly = True
        Me.TextBox_kisyu_bangou19.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kisyu_bangou19.TabIndex = 5050
        Me.TextBox_kisyu_bangou19.TabStop = False
        Me.TextBox_kisyu_bangou19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu_bangou18
        '
        Me.TextBox_kisyu_bangou18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu_bangou18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bangou18.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bangou18.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bangou18.Location = New System.Drawing.Point(34, 476)
        Me.TextBox_kisyu_bangou18.MaxLength = 100
        Me.TextBox_kisyu_bangou18.Multiline = True
        Me.TextBox_kisyu_bangou18.Name = "TextBox_kisyu_bangou18"
        Me.TextBox_kisyu_bangou18.ReadOnly = True
        Me.TextBox_kisyu_bangou18.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kisyu_bangou18.TabIndex = 5049
        Me.TextBox_kisyu_bangou18.TabStop = False
        Me.TextBox_kisyu_bangou18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu_bangou17
        '
        Me.TextBox_kisyu_bangou17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu_bangou17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bangou17.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bangou17.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bangou17.Location = New System.Drawing.Point(34, 455)
        Me.TextBox_kisyu_bangou17.MaxLength = 100
        Me.TextBox_kisyu_bangou17.Multiline = True
        Me.TextBox_kisyu_bangou17.Name = "TextBox_kisyu_bangou17"
        Me.TextBox_kisyu_bangou17.ReadOnly = True
        Me.TextBox_kisyu_bangou17.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kisyu_bangou17.TabIndex = 5048
        Me.TextBox_kisyu_bangou17.TabStop = False
        Me.TextBox_kisyu_bangou17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu_bangou16
        '
        Me.TextBox_kisyu_bangou16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu_bangou16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bangou16.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bangou16.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bangou16.Location = New System.Drawing.Point(34, 434)
        Me.TextBox_kisyu_bangou16.MaxLength = 100
        Me.TextBox_kisyu_bangou16.Multiline = True
        Me.TextBox_kisyu_bangou16.Name = "TextBox_kisyu_bangou16"
        Me.TextBox_kisyu_bangou16.ReadOnly = True
        Me.TextBox_kisyu_bangou16.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kisyu_bangou16.TabIndex = 5047
        Me.TextBox_kisyu_bangou16.TabStop = False
        Me.TextBox_kisyu_bangou16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu_bangou15
        '
        Me.TextBox_kisyu_bangou15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu_bangou15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bangou15.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bangou15.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bangou15.Location = New System.Drawing.Point(34, 413)
        Me.TextBox_kisyu_bangou15.MaxLength = 100
        Me.TextBox_kisyu_bangou15.Multiline = True
        Me.TextBox_kisyu_bangou15.Name = "TextBox_kisyu_bangou15"
        Me.TextBox_kisyu_bangou15.ReadOnly = True
        Me.TextBox_kisyu_bangou15.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kisyu_bangou15.TabIndex = 5046
        Me.TextBox_kisyu_bangou15.TabStop = False
        Me.TextBox_kisyu_bangou15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu_bangou14
        '
        Me.TextBox_kisyu_bangou14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu_bangou14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bangou14.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bangou14.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bangou14.Location = New System.Drawing.Point(34, 392)
        Me.TextBox_kisyu_bangou14.MaxLength = 100
        Me.TextBox_kisyu_bangou14.Multiline = True
        Me.TextBox_kisyu_bangou14.Name = "TextBox_kisyu_bangou14"
        Me.TextBox_kisyu_bangou14.ReadOnly = True
        Me.TextBox_kisyu_bangou14.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kisyu_bangou14.TabIndex = 5045
        Me.TextBox_kisyu_bangou14.TabStop = False
        Me.TextBox_kisyu_bangou14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu_bangou13
        '
        Me.TextBox_kisyu_bangou13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu_bangou13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bangou13.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bangou13.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bangou13.Location = New System.Drawing.Point(34, 371)
        Me.TextBox_kisyu_bangou13.MaxLength = 100
        Me.TextBox_kisyu_bangou13.Multiline = True
        Me.TextBox_kisyu_bangou13.Name = "TextBox_kisyu_bangou13"
        Me.TextBox_kisyu_bangou13.ReadOnly = True
        Me.TextBox_kisyu_bangou13.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kisyu_bangou13.TabIndex = 5044
        Me.TextBox_kisyu_bangou13.TabStop = False
        Me.TextBox_kisyu_bangou13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu_bangou12
        '
        Me.TextBox_kisyu_bangou12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu_bangou12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bangou12.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bangou12.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bangou12.Location = New System.Drawing.Point(34, 350)
        Me.TextBox_kisyu_bangou12.MaxLength = 100
        Me.TextBox_kisyu_bangou12.Multiline = True
        Me.TextBox_kisyu_bangou12.Name = "TextBox_kisyu_bangou12"
        Me.TextBox_kisyu_bangou12.ReadOnly = True
        Me.TextBox_kisyu_bangou12.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kisyu_bangou12.TabIndex = 5043
        Me.TextBox_kisyu_bangou12.TabStop = False
        Me.TextBox_kisyu_bangou12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu_bangou11
        '
        Me.TextBox_kisyu_bangou11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu_bangou11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bangou11.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bangou11.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bangou11.Location = New System.Drawing.Point(34, 329)
        Me.TextBox_kisyu_bangou11.MaxLength = 100
        Me.TextBox_kisyu_bangou11.Multiline = True
        Me.TextBox_kisyu_bangou11.Name = "TextBox_kisyu_bangou11"
        Me.TextBox_kisyu_bangou11.ReadOnly = True
        Me.TextBox_kisyu_bangou11.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kisyu_bangou11.TabIndex = 5042
        Me.TextBox_kisyu_bangou11.TabStop = False
        Me.TextBox_kisyu_bangou11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PictureBox_haibi20
        '
        Me.PictureBox_haibi20.Location = New System.Drawing.Point(12, 518)
        Me.PictureBox_haibi20.Name = "PictureBox_haibi20"
        Me.PictureBox_haibi20.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi20.TabIndex = 5061
        Me.PictureBox_haibi20.TabStop = False
        '
        'PictureBox_haibi19
        '
        Me.PictureBox_haibi19.Location = New System.Drawing.Point(12, 497)
        Me.PictureBox_haibi19.Name = "PictureBox_haibi19"
        Me.PictureBox_haibi19.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi19.TabIndex = 5060
        Me.PictureBox_haibi19.TabStop = False
        '
        'PictureBox_haibi18
        '
        Me.PictureBox_haibi18.Location = New System.Drawing.Point(12, 476)
        Me.PictureBox_haibi18.Name = "PictureBox_haibi18"
        Me.PictureBox_haibi18.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi18.TabIndex = 5059
        Me.PictureBox_haibi18.TabStop = False
        '
        'PictureBox_haibi17
        '
        Me.PictureBox_haibi17.Location = New System.Drawing.Point(12, 455)
        Me.PictureBox_haibi17.Name = "PictureBox_haibi17"
        Me.PictureBox_haibi17.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi17.TabIndex = 5058
        Me.PictureBox_haibi17.TabStop = False
        '
        'PictureBox_haibi16
        '
        Me.PictureBox_haibi16.Location = New System.Drawing.Point(12, 434)
        Me.PictureBox_haibi16.Name = "PictureBox_haibi16"
        Me.PictureBox_haibi16.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi16.TabIndex = 5057
        Me.PictureBox_haibi16.TabStop = False
        '
        'PictureBox_haibi15
        '
        Me.PictureBox_haibi15.Location = New System.Drawing.Point(12, 413)
        Me.PictureBox_haibi15.Name = "PictureBox_haibi15"
        Me.PictureBox_haibi15.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi15.TabIndex = 5056
        Me.PictureBox_haibi15.TabStop = False
        '
        'PictureBox_haibi14
        '
        Me.PictureBox_haibi14.Location = New System.Drawing.Point(12, 392)
        Me.PictureBox_haibi14.Name = "PictureBox_haibi14"
        Me.PictureBox_haibi14.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi14.TabIndex = 5055
        Me.PictureBox_haibi14.TabStop = False
        '
        'PictureBox_haibi13
        '
        Me.PictureBox_haibi13.Location = New System.Drawing.Point(12, 371)
        Me.PictureBox_haibi13.Name = "PictureBox_haibi13"
        Me.PictureBox_haibi13.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi13.TabIndex = 5054
        Me.PictureBox_haibi13.TabStop = False
        '
        'PictureBox_haibi12
        '
        Me.PictureBox_haibi12.Location = New System.Drawing.Point(12, 350)
        Me.PictureBox_haibi12.Name = "PictureBox_haibi12"
        Me.PictureBox_haibi12.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi12.TabIndex = 5053
        Me.PictureBox_haibi12.TabStop = False
        '
        'PictureBox_haibi11
        '
        Me.PictureBox_haibi11.Location = New System.Drawing.Point(12, 329)
        Me.PictureBox_haibi11.Name = "PictureBox_haibi11"
        Me.PictureBox_haibi11.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi11.TabIndex = 5052
        Me.PictureBox_haibi11.TabStop = False
        '
        'TextBox_kisyu_meisyou12
        '
        Me.TextBox_kisyu_meisyou12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_meisyou12.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_meisyou12.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_meisyou12.Location = New System.Drawing.Point(74, 350)
        Me.TextBox_kisyu_meisyou12.MaxLength = 100
        Me.TextBox_kisyu_meisyou12.Multiline = True
        Me.TextBox_kisyu_meisyou12.Name = "TextBox_kisyu_meisyou12"
        Me.TextBox_kisyu_meisyou12.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_kisyu_meisyou12.TabIndex = 5071
        '
        'TextBox_kisyu_meisyou20
        '
        Me.TextBox_kisyu_meisyou20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_meisyou20.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_meisyou20.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_meisyou20.Location = New System.Drawing.Point(74, 518)
        Me.TextBox_kisyu_meisyou20.MaxLength = 100
        Me.TextBox_kisyu_meisyou20.Multiline = True
        Me.TextBox_kisyu_meisyou20.Name = "TextBox_kisyu_meisyou20"
        Me.TextBox_kisyu_meisyou20.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_kisyu_meisyou20.TabIndex = 5070
        '
        'TextBox_kisyu_meisyou19
        '
        Me.TextBox_kisyu_meisyou19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_meisyou19.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_meisyou19.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_meisyou19.Location = New System.Drawing.Point(74, 497)
        Me.TextBox_kisyu_meisyou19.MaxLength = 100
        Me.TextBox_kisyu_meisyou19.Multiline = True
        Me.TextBox_kisyu_meisyou19.Name = "TextBox_kisyu_meisyou19"
        Me.TextBox_kisyu_meisyou19.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_kisyu_meisyou19.TabIndex = 5069
        '
        'TextBox_kisyu_meisyou18
        '
        Me.TextBox_kisyu_meisyou18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_meisyou18.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_meisyou18.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_meisyou18.Location = New System.Drawing.Point(74, 476)
        Me.TextBox_kisyu_meisyou18.MaxLength = 100
        Me.TextBox_kisyu_meisyou18.Multiline = True
        Me.TextBox_kisyu_meisyou18.Name = "TextBox_kisyu_meisyou18"
        Me.TextBox_kisyu_meisyou18.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_kisyu_meisyou18.TabIndex = 5068
        '
        'TextBox_kisyu_meisyou17
        '
        Me.TextBox_kisyu_meisyou17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_meisyou17.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_meisyou17.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_meisyou17.Location = New System.Drawing.Point(74, 455)
        Me.TextBox_kisyu_meisyou17.MaxLength = 100
        Me.TextBox_kisyu_meisyou17.Multiline = True
        Me.TextBox_kisyu_meisyou17.Name = "TextBox_kisyu_meisyou17"
        Me.TextBox_kisyu_meisyou17.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_kisyu_meisyou17.TabIndex = 5067
        '
        'TextBox_kisyu_meisyou16
        '
        Me.TextBox_kisyu_meisyou16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_meisyou16.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_meisyou16.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_meisyou16.Location = New System.Drawing.Point(74, 434)
        Me.TextBox_kisyu_meisyou16.MaxLength = 100
        Me.TextBox_kisyu_meisyou16.Multiline = True
        Me.TextBox_kisyu_meisyou16.Name = "TextBox_kisyu_meisyou16"
        Me.TextBox_kisyu_meisyou16.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_kisyu_meisyou16.TabIndex = 5066
        '
        'TextBox_kisyu_meisyou15
        '
        Me.TextBox_kisyu_meisyou15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_meisyou15.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_meisyou15.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_meisyou15.Location = New System.Drawing.Point(74, 413)
        Me.TextBox_kisyu_meisyou15.MaxLength = 100
        Me.TextBox_kisyu_meisyou15.Multiline = True
        Me.TextBox_kisyu_meisyou15.Name = "TextBox_kisyu_meisyou15"
        Me.TextBox_kisyu_meisyou15.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_kisyu_meisyou15.TabIndex = 5065
        '
        'TextBox_kisyu_meisyou14
        '
        Me.TextBox_kisyu_meisyou14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_meisyou14.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_meisyou14.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_meisyou14.Location = New System.Drawing.Point(74, 392)
        Me.TextBox_kisyu_meisyou14.MaxLength = 100
        Me.TextBox_kisyu_meisyou14.Multiline = True
        Me.TextBox_kisyu_meisyou14.Name = "TextBox_kisyu_meisyou14"
        Me.TextBox_kisyu_meisyou14.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_kisyu_meisyou14.TabIndex = 5064
        '
        'TextBox_kisyu_meisyou13
        '
        Me.TextBox_kisyu_meisyou13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_meisyou13.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_meisyou13.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_meisyou13.Location = New System.Drawing.Point(74, 371)
        Me.TextBox_kisyu_meisyou13.MaxLength = 100
        Me.TextBox_kisyu_meisyou13.Multiline = True
        Me.TextBox_kisyu_meisyou13.Name = "TextBox_kisyu_meisyou13"
        Me.TextBox_kisyu_meisyou13.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_kisyu_meisyou13.TabIndex = 5063
        '
        'TextBox_kisyu_meisyou11
        '
        Me.TextBox_kisyu_meisyou11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_meisyou11.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_meisyou11.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_meisyou11.Location = New System.Drawing.Point(74, 329)
        Me.TextBox_kisyu_meisyou11.MaxLength = 100
        Me.TextBox_kisyu_meisyou11.Multiline = True
        Me.TextBox_kisyu_meisyou11.Name = "TextBox_kisyu_meisyou11"
        Me.TextBox_kisyu_meisyou11.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_kisyu_meisyou11.TabIndex = 5062
        '
        'TextBox_kisyukubun20
        '
        Me.TextBox_kisyukubun20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun20.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyukubun20.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun20.Location = New System.Drawing.Point(374, 518)
        Me.TextBox_kisyukubun20.MaxLength = 100
        Me.TextBox_kisyukubun20.Multiline = True
        Me.TextBox_kisyukubun20.Name = "TextBox_kisyukubun20"
        Me.TextBox_kisyukubun20.ReadOnly = True
        Me.TextBox_kisyukubun20.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun20.TabIndex = 5081
        '
        'TextBox_kisyukubun19
        '
        Me.TextBox_kisyukubun19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun19.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyukubun19.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun19.Location = New System.Drawing.Point(374, 497)
        Me.TextBox_kisyukubun19.MaxLength = 100
        Me.TextBox_kisyukubun19.Multiline = True
        Me.TextBox_kisyukubun19.Name = "TextBox_kisyukubun19"
        Me.TextBox_kisyukubun19.ReadOnly = True
        Me.TextBox_kisyukubun19.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun19.TabIndex = 5080
        '
        'TextBox_kisyukubun18
        '
        Me.TextBox_kisyukubun18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun18.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyukubun18.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun18.Location = New System.Drawing.Point(374, 476)
        Me.TextBox_kisyukubun18.MaxLength = 100
        Me.TextBox_kisyukubun18.Multiline = True
        Me.TextBox_kisyukubun18.Name = "TextBox_kisyukubun18"
        Me.TextBox_kisyukubun18.ReadOnly = True
        Me.TextBox_kisyukubun18.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun18.TabIndex = 5079
        '
        'TextBox_kisyukubun17
        '
        Me.TextBox_kisyukubun17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun17.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyukubun17.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun17.Location = New System.Drawing.Point(374, 455)
        Me.TextBox_kisyukubun17.MaxLength = 100
        Me.TextBox_kisyukubun17.Multiline = True
        Me.TextBox_kisyukubun17.Name = "TextBox_kisyukubun17"
        Me.TextBox_kisyukubun17.ReadOnly = True
        Me.TextBox_kisyukubun17.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun17.TabIndex = 5078
        '
        'TextBox_kisyukubun16
        '
        Me.TextBox_kisyukubun16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun16.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyukubun16.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun16.Location = New System.Drawing.Point(374, 434)
        Me.TextBox_kisyukubun16.MaxLength = 100
        Me.TextBox_kisyukubun16.Multiline = True
        Me.TextBox_kisyukubun16.Name = "TextBox_kisyukubun16"
        Me.TextBox_kisyukubun16.ReadOnly = True
        Me.TextBox_kisyukubun16.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun16.TabIndex = 5077
        '
        'TextBox_kisyukubun15
        '
        Me.TextBox_kisyukubun15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun15.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyukubun15.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun15.Location = New System.Drawing.Point(374, 413)
        Me.TextBox_kisyukubun15.MaxLength = 100
        Me.TextBox_kisyukubun15.Multiline = True
        Me.TextBox_kisyukubun15.Name = "TextBox_kisyukubun15"
        Me.TextBox_kisyukubun15.ReadOnly = True
        Me.TextBox_kisyukubun15.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun15.TabIndex = 5076
        '
        'TextBox_kisyukubun14
        '
        Me.TextBox_kisyukubun14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun14.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyukubun14.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun14.Location = New System.Drawing.Point(374, 392)
        Me.TextBox_kisyukubun14.MaxLength = 100
        Me.TextBox_kisyukubun14.Multiline = True
        Me.TextBox_kisyukubun14.Name = "TextBox_kisyukubun14"
        Me.TextBox_kisyukubun14.ReadOnly = True
        Me.TextBox_kisyukubun14.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun14.TabIndex = 5075
        '
        'TextBox_kisyukubun13
        '
        Me.TextBox_kisyukubun13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun13.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyukubun13.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun13.Location = New System.Drawing.Point(374, 371)
        Me.TextBox_kisyukubun13.MaxLength = 100
        Me.TextBox_kisyukubun13.Multiline = True
        Me.TextBox_kisyukubun13.Name = "TextBox_kisyukubun13"
        Me.TextBox_kisyukubun13.ReadOnly = True
        Me.TextBox_kisyukubun13.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun13.TabIndex = 5074
        '
        'TextBox_kisyukubun12
        '
        Me.TextBox_kisyukubun12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun12.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyukubun12.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun12.Location = New System.Drawing.Point(374, 350)
        Me.TextBox_kisyukubun12.MaxLength = 100
        Me.TextBox_kisyukubun12.Multiline = True
        Me.TextBox_kisyukubun12.Name = "TextBox_kisyukubun12"
        Me.TextBox_kisyukubun12.ReadOnly = True
        Me.TextBox_kisyukubun12.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun12.TabIndex = 5073
        '
        'TextBox_kisyukubun11
        '
        Me.TextBox_kisyukubun11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun11.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyukubun11.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun11.Location = New System.Drawing.Point(374, 329)
        Me.TextBox_kisyukubun11.MaxLength = 100
        Me.TextBox_kisyukubun11.Multiline = True
        Me.TextBox_kisyukubun11.Name = "TextBox_kisyukubun11"
        Me.TextBox_kisyukubun11.ReadOnly = True
        Me.TextBox_kisyukubun11.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun11.TabIndex = 5072
        '
        'TextBox_kisyu_bikou20
        '
        Me.TextBox_kisyu_bikou20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bikou20.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bikou20.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bikou20.Location = New System.Drawing.Point(439, 518)
        Me.TextBox_kisyu_bikou20.MaxLength = 100
        Me.TextBox_kisyu_bikou20.Multiline = True
        Me.TextBox_kisyu_bikou20.Name = "TextBox_kisyu_bikou20"
        Me.TextBox_kisyu_bikou20.Size = New System.Drawing.Size(500, 21)
        Me.TextBox_kisyu_bikou20.TabIndex = 5091
        '
        'TextBox_kisyu_bikou19
        '
        Me.TextBox_kisyu_bikou19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bikou19.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bikou19.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bikou19.Location = New System.Drawing.Point(439, 497)
        Me.TextBox_kisyu_bikou19.MaxLength = 100
        Me.TextBox_kisyu_bikou19.Multiline = True
        Me.TextBox_kisyu_bikou19.Name = "TextBox_kisyu_bikou19"
        Me.TextBox_kisyu_bikou19.Size = New System.Drawing.Size(500, 21)
        Me.TextBox_kisyu_bikou19.TabIndex = 5090
        '
        'TextBox_kisyu_bikou18
        '
        Me.TextBox_kisyu_bikou18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bikou18.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bikou18.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bikou18.Location = New System.Drawing.Point(439, 476)
        Me.TextBox_kisyu_bikou18.MaxLength = 100
        Me.TextBox_kisyu_bikou18.Multiline = True
        Me.TextBox_kisyu_bikou18.Name = "TextBox_kisyu_bikou18"
        Me.TextBox_kisyu_bikou18.Size = New System.Drawing.Size(500, 21)
        Me.TextBox_kisyu_bikou18.TabIndex = 5089
        '
        'TextBox_kisyu_bikou17
        '
        Me.TextBox_kisyu_bikou17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bikou17.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bikou17.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bikou17.Location = New System.Drawing.Point(439, 455)
        Me.TextBox_kisyu_bikou17.MaxLength = 100
        Me.TextBox_kisyu_bikou17.Multiline = True
        Me.TextBox_kisyu_bikou17.Name = "TextBox_kisyu_bikou17"
        Me.TextBox_kisyu_bikou17.Size = New System.Drawing.Size(500, 21)
        Me.TextBox_kisyu_bikou17.TabIndex = 5088
        '
        'TextBox_kisyu_bikou16
        '
        Me.TextBox_kisyu_bikou16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bikou16.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bikou16.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bikou16.Location = New System.Drawing.Point(439, 434)
        Me.TextBox_kisyu_bikou16.MaxLength = 100
        Me.TextBox_kisyu_bikou16.Multiline = True
        Me.TextBox_kisyu_bikou16.Name = "TextBox_kisyu_bikou16"
        Me.TextBox_kisyu_bikou16.Size = New System.Drawing.Size(500, 21)
        Me.TextBox_kisyu_bikou16.TabIndex = 5087
        '
        'TextBox_kisyu_bikou15
        '
        Me.TextBox_kisyu_bikou15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bikou15.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bikou15.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bikou15.Location = New System.Drawing.Point(439, 413)
        Me.TextBox_kisyu_bikou15.MaxLength = 100
        Me.TextBox_kisyu_bikou15.Multiline = True
        Me.TextBox_kisyu_bikou15.Name = "TextBox_kisyu_bikou15"
        Me.TextBox_kisyu_bikou15.Size = New System.Drawing.Size(500, 21)
        Me.TextBox_kisyu_bikou15.TabIndex = 5086
        '
        'TextBox_kisyu_bikou14
        '
        Me.TextBox_kisyu_bikou14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bikou14.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bikou14.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bikou14.Location = New System.Drawing.Point(439, 392)
        Me.TextBox_kisyu_bikou14.MaxLength = 100
        Me.TextBox_kisyu_bikou14.Multiline = True
        Me.TextBox_kisyu_bikou14.Name = "TextBox_kisyu_bikou14"
        Me.TextBox_kisyu_bikou14.Size = New System.Drawing.Size(500, 21)
        Me.TextBox_kisyu_bikou14.TabIndex = 5085
        '
        'TextBox_kisyu_bikou13
        '
        Me.TextBox_kisyu_bikou13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bikou13.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bikou13.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bikou13.Location = New System.Drawing.Point(439, 371)
        Me.TextBox_kisyu_bikou13.MaxLength = 100
        Me.TextBox_kisyu_bikou13.Multiline = True
        Me.TextBox_kisyu_bikou13.Name = "TextBox_kisyu_bikou13"
        Me.TextBox_kisyu_bikou13.Size = New System.Drawing.Size(500, 21)
        Me.TextBox_kisyu_bikou13.TabIndex = 5084
        '
        'TextBox_kisyu_bikou12
        '
        Me.TextBox_kisyu_bikou12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bikou12.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bikou12.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bikou12.Location = New System.Drawing.Point(439, 350)
        Me.TextBox_kisyu_bikou12.MaxLength = 100
        Me.TextBox_kisyu_bikou12.Multiline = True
        Me.TextBox_kisyu_bikou12.Name = "TextBox_kisyu_bikou12"
        Me.TextBox_kisyu_bikou12.Size = New System.Drawing.Size(500, 21)
        Me.TextBox_kisyu_bikou12.TabIndex = 5083
        '
        'TextBox_kisyu_bikou11
        '
        Me.TextBox_kisyu_bikou11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu_bikou11.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.TextBox_kisyu_bikou11.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu_bikou11.Location = New System.Drawing.Point(439, 329)
        Me.TextBox_kisyu_bikou11.MaxLength = 100
        Me.TextBox_kisyu_bikou11.Multiline = True
        Me.TextBox_kisyu_bikou11.Name = "TextBox_kisyu_bikou11"
        Me.TextBox_kisyu_bikou11.Size = New System.Drawing.Size(500, 21)
        Me.TextBox_kisyu_bikou11.TabIndex = 5082
        '
        'kisyu_touroku
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1008, 641)
        Me.ContextMenuStrip = Me.ContextMenuStrip_kisyu_touroku
        Me.Controls.Add(Me.TextBox_kisyu_bikou20)
        Me.Controls.Add(Me.TextBox_kisyu_bikou19)
        Me.Controls.Add(Me.TextBox_kisyu_bikou18)
        Me.Controls.Add(Me.TextBox_kisyu_bikou17)
        Me.Controls.Add(Me.TextBox_kisyu_bikou16)
        Me.Controls.Add(Me.TextBox_kisyu_bikou15)
        Me.Controls.Add(Me.TextBox_kisyu_bikou14)
        Me.Controls.Add(Me.TextBox_kisyu_bikou13)
        Me.Controls.Add(Me.TextBox_kisyu_bikou12)
        Me.Controls.Add(Me.TextBox_kisyu_bikou11)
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
        Me.Controls.Add(Me.TextBox_kisyu_meisyou12)
        Me.Controls.Add(Me.TextBox_kisyu_meisyou20)
        Me.Controls.Add(Me.TextBox_kisyu_meisyou19)
        Me.Controls.Add(Me.TextBox_kisyu_meisyou18)
        Me.Controls.Add(Me.TextBox_kisyu_meisyou17)
        Me.Controls.Add(Me.TextBox_kisyu_meisyou16)
        Me.Controls.Add(Me.TextBox_kisyu_meisyou15)
        Me.Controls.Add(Me.TextBox_kisyu_meisyou14)
        Me.Controls.Add(Me.TextBox_kisyu_meisyou13)
        Me.Controls.Add(Me.TextBox_kisyu_meisyou11)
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
        Me.Controls.Add(Me.TextBox_kisyu_bangou20)
        Me.Controls.Add(Me.TextBox_kisyu_bangou19)
        Me.Controls.Add(Me.TextBox_kisyu_bangou18)
        Me.Controls.Add(Me.TextBox_kisyu_bangou17)
        Me.Controls.Add(Me.TextBox_kisyu_bangou16)
        Me.Controls.Add(Me.TextBox_kisyu_bangou15)
        Me.Controls.Add(Me.TextBox_kisyu_bangou14)
        Me.Controls.Add(Me.TextBox_kisyu_bangou13)
        Me.Controls.Add(Me.TextBox_kisyu_bangou12)
        Me.Controls.Add(Me.TextBox_kisyu_bangou11)
        Me.Controls.Add(Me.Button_shita)
        Me.Controls.Add(Me.Button_ue)
        Me.Controls.Add(Me.TextBox_kisyu_meisyou2)
        Me.Controls.Add(Me.Button_sakujyo)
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
        Me.Controls.Add(Me.TextBox_kisyu_bikou10)
        Me.Controls.Add(Me.TextBox_kisyu_bikou9)
        Me.Controls.Add(Me.TextBox_kisyu_bikou8)
        Me.Controls.Add(Me.TextBox_kisyu_bikou7)
        Me.Controls.Add(Me.TextBox_kisyu_bikou6)
        Me.Controls.Add(Me.TextBox_kisyu_bikou5)
        Me.Controls.Add(Me.TextBox_kisyu_bikou4)
        Me.Controls.Add(Me.TextBox_kisyu_bikou3)
        Me.Controls.Add(Me.TextBox_kisyu_bikou2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox_kisyu_bikou1)
        Me.Controls.Add(Me.Label_kisyukensu2)
        Me.Controls.Add(Me.Label_kisyukensu1)
        Me.Controls.Add(Me.Label_kubun)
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
        Me.Controls.Add(Me.VScrollBar_syukei)
        Me.Controls.Add(Me.Label_bangou)
        Me.Controls.Add(Me.TextBox_kisyu_bangou10)
        Me.Controls.Add(Me.TextBox_kisyu_bangou9)
        Me.Controls.Add(Me.TextBox_kisyu_bangou8)
        Me.Controls.Add(Me.TextBox_kisyu_bangou7)
        Me.Controls.Add(Me.TextBox_kisyu_bangou6)
        Me.Controls.Add(Me.TextBox_kisyu_bangou5)
        Me.Controls.Add(Me.TextBox_kisyu_bangou4)
        Me.Controls.Add(Me.TextBox_kisyu_bangou3)
        Me.Controls.Add(Me.TextBox_kisyu_bangou2)
        Me.Controls.Add(Me.TextBox_kisyu_bangou1)
        Me.Controls.Add(Me.Label_meisyou)
        Me.Controls.Add(Me.TextBox_kisyu_meisyou10)
        Me.Controls.Add(Me.TextBox_kisyu_meisyou9)
        Me.Controls.Add(Me.TextBox_kisyu_meisyou8)
        Me.Controls.Add(Me.TextBox_kisyu_meisyou7)
        Me.Controls.Add(Me.TextBox_kisyu_meisyou6)
        Me.Controls.Add(Me.TextBox_kisyu_meisyou5)
        Me.Controls.Add(Me.TextBox_kisyu_meisyou4)
        Me.Controls.Add(Me.TextBox_kisyu_meisyou3)
        Me.Controls.Add(Me.TextBox_kisyu_meisyou1)
        Me.Controls.Add(Me.Button_syuryou)
        Me.Controls.Add(Me.Label_msg)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "kisyu_touroku"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "機種登録"
        CType(Me.PictureBox_haibi10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_haibi9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_haibi8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_haibi7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_haibi6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_haibi5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_haibi4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_haibi3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_haibi2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_haibi1, System.ComponentModel.ISupportInitialize).EndInit()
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
