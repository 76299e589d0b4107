Partial Class mise_touroku
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mise_touroku))
        Me.Label_msg = New System.Windows.Forms.Label
        Me.Button_syuryou = New System.Windows.Forms.Button
        Me.ContextMenuStrip_mise_touroku = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TextBox_mise_meisyou1 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_meisyou2 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_meisyou3 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_meisyou6 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_meisyou5 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_meisyou4 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_meisyou9 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_meisyou8 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_meisyou7 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_meisyou10 = New System.Windows.Forms.TextBox
        Me.Label_meisyou = New System.Windows.Forms.Label
        Me.Label_bangou = New System.Windows.Forms.Label
        Me.TextBox_mise_bangou10 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bangou9 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bangou8 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bangou7 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bangou6 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bangou5 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bangou4 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bangou3 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bangou2 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bangou1 = New System.Windows.Forms.TextBox
        Me.VScrollBar_syukei = New System.Windows.Forms.VScrollBar
        Me.Label_misekensu2 = New System.Windows.Forms.Label
        Me.Label_misekensu1 = New System.Windows.Forms.Label
        Me.TextBox_mise_bikou10 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bikou9 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bikou8 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bikou7 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bikou6 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bikou5 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bikou4 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bikou3 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bikou2 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox_mise_bikou1 = New System.Windows.Forms.TextBox
        Me.PictureBox_haibi10 = New System.Windows.Forms.PictureBox
        Me.PictureBox_haibi9 = New System.Windows.Forms.PictureBox
        Me.PictureBox_haibi8 = New System.Windows.Forms.PictureBox
        Me.PictureBox_haibi7 = New System.Windows.Forms.PictureBox
        Me.PictureBox_haibi6 = New System.Windows.Forms.PictureBox
        Me.PictureBox_haibi5 = New System.Windows.Forms.PictureBox
        Me.PictureBox_haibi4 = New System.Windows.Forms.PictureBox
        Me.PictureBox_haibi3 = New System.Windows.Forms.PictureBox
        Me.PictureBox_haibi2 = New System.Windows.Forms.PictureBox
        Me.PictureBox_haibi1 = New System.Windows.Forms.PictureBox
        Me.Timer_image = New System.Windows.Forms.Timer(Me.components)
        Me.Button_sakujyo = New System.Windows.Forms.Button
        Me.PictureBox_haibi20 = New System.Windows.Forms.PictureBox
        Me.PictureBox_haibi19 = New System.Windows.Forms.PictureBox
        Me.PictureBox_haibi18 = New System.Windows.Forms.PictureBox
        Me.PictureBox_haibi17 = New System.Windows.Forms.PictureBox
        Me.PictureBox_haibi16 = New System.Windows.Forms.PictureBox
        Me.PictureBox_haibi15 = New System.Windows.Forms.PictureBox
        Me.PictureBox_haibi14 = New System.Windows.Forms.PictureBox
        Me.PictureBox_haibi13 = New System.Windows.Forms.PictureBox
        Me.PictureBox_haibi12 = New System.Windows.Forms.PictureBox
        Me.PictureBox_haibi11 = New System.Windows.Forms.PictureBox
        Me.TextBox_mise_bangou20 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bangou19 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bangou18 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bangou17 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bangou16 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bangou15 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bangou14 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bangou13 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bangou12 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bangou11 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_meisyou20 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_meisyou19 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_meisyou18 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_meisyou17 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_meisyou16 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_meisyou15 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_meisyou14 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_meisyou13 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_meisyou12 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_meisyou11 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bikou20 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bikou19 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bikou18 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bikou17 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bikou16 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bikou15 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bikou14 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bikou13 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bikou12 = New System.Windows.Forms.TextBox
        Me.TextBox_mise_bikou11 = New System.Windows.Forms.TextBox
        Me.Button_ue = New System.Windows.Forms.Button
        Me.Button_shita = New System.Windows.Forms.Button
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
        Me.Label_msg.Size = New System.Drawing.Size(878, 21)
        Me.Label_msg.TabIndex = 32
        Me.Label_msg.Text = "メッセージ表示"
        Me.Label_msg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Button_syuryou.TabIndex = 1201
        Me.Button_syuryou.Text = "店登録終了"
        Me.Button_syuryou.UseVisualStyleBackColor = False
        '
        'ContextMenuStrip_mise_touroku
        '
        Me.ContextMenuStrip_mise_touroku.Name = "ContextMenuStrip_mise_touroku"
        Me.ContextMenuStrip_mise_touroku.Size = New System.Drawing.Size(61, 4)
        '
        'TextBox_mise_meisyou1
        '
        Me.TextBox_mise_meisyou1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_meisyou1.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_meisyou1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_meisyou1.Location = New System.Drawing.Point(74, 119)
        Me.TextBox_mise_meisyou1.MaxLength = 100
        Me.TextBox_mise_meisyou1.Multiline = True
        Me.TextBox_mise_meisyou1.Name = "TextBox_mise_meisyou1"
        Me.TextBox_mise_meisyou1.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_mise_meisyou1.TabIndex = 1000
        '
        'TextBox_mise_meisyou2
        '
        Me.TextBox_mise_meisyou2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_meisyou2.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_meisyou2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_meisyou2.Location = New System.Drawing.Point(74, 140)
        Me.TextBox_mise_meisyou2.MaxLength = 100
        Me.TextBox_mise_meisyou2.Multiline = True
        Me.TextBox_mise_meisyou2.Name = "TextBox_mise_meisyou2"
        Me.TextBox_mise_meisyou2.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_mise_meisyou2.TabIndex = 1004
        '
        'TextBox_mise_meisyou3
        '
        Me.TextBox_mise_meisyou3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_meisyou3.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_meisyou3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_meisyou3.Location = New System.Drawing.Point(74, 161)
        Me.TextBox_mise_meisyou3.MaxLength = 100
        Me.TextBox_mise_meisyou3.Multiline = True
        Me.TextBox_mise_meisyou3.Name = "TextBox_mise_meisyou3"
        Me.TextBox_mise_meisyou3.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_mise_meisyou3.TabIndex = 1006
        '
        'TextBox_mise_meisyou6
        '
        Me.TextBox_mise_meisyou6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_meisyou6.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_meisyou6.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_meisyou6.Location = New System.Drawing.Point(74, 224)
        Me.TextBox_mise_meisyou6.MaxLength = 100
        Me.TextBox_mise_meisyou6.Multiline = True
        Me.TextBox_mise_meisyou6.Name = "TextBox_mise_meisyou6"
        Me.TextBox_mise_meisyou6.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_mise_meisyou6.TabIndex = 1012
        '
        'TextBox_mise_meisyou5
        '
        Me.TextBox_mise_meisyou5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_meisyou5.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_meisyou5.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_meisyou5.Location = New System.Drawing.Point(74, 203)
        Me.TextBox_mise_meisyou5.MaxLength = 100
        Me.TextBox_mise_meisyou5.Multiline = True
        Me.TextBox_mise_meisyou5.Name = "TextBox_mise_meisyou5"
        Me.TextBox_mise_meisyou5.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_mise_meisyou5.TabIndex = 1010
        '
        'TextBox_mise_meisyou4
        '
        Me.TextBox_mise_meisyou4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_meisyou4.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_meisyou4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_meisyou4.Location = New System.Drawing.Point(74, 182)
        Me.TextBox_mise_meisyou4.MaxLength = 100
        Me.TextBox_mise_meisyou4.Multiline = True
        Me.TextBox_mise_meisyou4.Name = "TextBox_mise_meisyou4"
        Me.TextBox_mise_meisyou4.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_mise_meisyou4.TabIndex = 1008
        '
        'TextBox_mise_meisyou9
        '
        Me.TextBox_mise_meisyou9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_meisyou9.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_meisyou9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_meisyou9.Location = New System.Drawing.Point(74, 287)
        Me.TextBox_mise_meisyou9.MaxLength = 100
        Me.TextBox_mise_meisyou9.Multiline = True
        Me.TextBox_mise_meisyou9.Name = "TextBox_mise_meisyou9"
        Me.TextBox_mise_meisyou9.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_mise_meisyou9.TabIndex = 1018
        '
        'TextBox_mise_meisyou8
        '
        Me.TextBox_mise_meisyou8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_meisyou8.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_meisyou8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_meisyou8.Location = New System.Drawing.Point(74, 266)
        Me.TextBox_mise_meisyou8.MaxLength = 100
        Me.TextBox_mise_meisyou8.Multiline = True
        Me.TextBox_mise_meisyou8.Name = "TextBox_mise_meisyou8"
        Me.TextBox_mise_meisyou8.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_mise_meisyou8.TabIndex = 1016
        '
        'TextBox_mise_meisyou7
        '
        Me.TextBox_mise_meisyou7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_meisyou7.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_meisyou7.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_meisyou7.Location = New System.Drawing.Point(74, 245)
        Me.TextBox_mise_meisyou7.MaxLength = 100
        Me.TextBox_mise_meisyou7.Multiline = True
        Me.TextBox_mise_meisyou7.Name = "TextBox_mise_meisyou7"
        Me.TextBox_mise_meisyou7.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_mise_meisyou7.TabIndex = 1014
        '
        'TextBox_mise_meisyou10
        '
        Me.TextBox_mise_meisyou10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_meisyou10.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_meisyou10.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_meisyou10.Location = New System.Drawing.Point(74, 308)
        Me.TextBox_mise_meisyou10.MaxLength = 100
        Me.TextBox_mise_meisyou10.Multiline = True
        Me.TextBox_mise_meisyou10.Name = "TextBox_mise_meisyou10"
        Me.TextBox_mise_meisyou10.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_mise_meisyou10.TabIndex = 1020
        '
        'Label_meisyou
        '
        Me.Label_meisyou.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_meisyou.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_meisyou.ForeColor = System.Drawing.Color.Aqua
        Me.Label_meisyou.Location = New System.Drawing.Point(74, 98)
        Me.Label_meisyou.Name = "Label_meisyou"
        Me.Label_meisyou.Size = New System.Drawing.Size(300, 21)
        Me.Label_meisyou.TabIndex = 1108
        Me.Label_meisyou.Text = "店名称"
        Me.Label_meisyou.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_bangou
        '
        Me.Label_bangou.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_bangou.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_bangou.ForeColor = System.Drawing.Color.Aqua
        Me.Label_bangou.Location = New System.Drawing.Point(34, 98)
        Me.Label_bangou.Name = "Label_bangou"
        Me.Label_bangou.Size = New System.Drawing.Size(40, 21)
        Me.Label_bangou.TabIndex = 1119
        Me.Label_bangou.Text = "番号"
        Me.Label_bangou.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_mise_bangou10
        '
        Me.TextBox_mise_bangou10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise_bangou10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bangou10.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bangou10.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bangou10.Location = New System.Drawing.Point(34, 308)
        Me.TextBox_mise_bangou10.MaxLength = 100
        Me.TextBox_mise_bangou10.Multiline = True
        Me.TextBox_mise_bangou10.Name = "TextBox_mise_bangou10"
        Me.TextBox_mise_bangou10.ReadOnly = True
        Me.TextBox_mise_bangou10.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_mise_bangou10.TabIndex = 1019
        Me.TextBox_mise_bangou10.TabStop = False
        Me.TextBox_mise_bangou10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_mise_bangou9
        '
        Me.TextBox_mise_bangou9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise_bangou9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bangou9.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bangou9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bangou9.Location = New System.Drawing.Point(34, 287)
        Me.TextBox_mise_bangou9.MaxLength = 100
        Me.TextBox_mise_bangou9.Multiline = True
        Me.TextBox_mise_bangou9.Name = "TextBox_mise_bangou9"
        Me.TextBox_mise_bangou9.ReadOnly = True
        Me.TextBox_mise_bangou9.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_mise_bangou9.TabIndex = 1017
        Me.TextBox_mise_bangou9.TabStop = False
        Me.TextBox_mise_bangou9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_mise_bangou8
        '
        Me.TextBox_mise_bangou8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise_bangou8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bangou8.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bangou8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bangou8.Location = New System.Drawing.Point(34, 266)
        Me.TextBox_mise_bangou8.MaxLength = 100
        Me.TextBox_mise_bangou8.Multiline = True
        Me.TextBox_mise_bangou8.Name = "TextBox_mise_bangou8"
        Me.TextBox_mise_bangou8.ReadOnly = True
        Me.TextBox_mise_bangou8.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_mise_bangou8.TabIndex = 1015
        Me.TextBox_mise_bangou8.TabStop = False
        Me.TextBox_mise_bangou8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_mise_bangou7
        '
        Me.TextBox_mise_bangou7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise_bangou7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bangou7.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bangou7.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bangou7.Location = New System.Drawing.Point(34, 245)
        Me.TextBox_mise_bangou7.MaxLength = 100
        Me.TextBox_mise_bangou7.Multiline = True
        Me.TextBox_mise_bangou7.Name = "TextBox_mise_bangou7"
        Me.TextBox_mise_bangou7.ReadOnly = True
        Me.TextBox_mise_bangou7.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_mise_bangou7.TabIndex = 1013
        Me.TextBox_mise_bangou7.TabStop = False
        Me.TextBox_mise_bangou7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_mise_bangou6
        '
        Me.TextBox_mise_bangou6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise_bangou6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bangou6.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bangou6.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bangou6.Location = New System.Drawing.Point(34, 224)
        Me.TextBox_mise_bangou6.MaxLength = 100
        Me.TextBox_mise_bangou6.Multiline = True
        Me.TextBox_mise_bangou6.Name = "TextBox_mise_bangou6"
        Me.TextBox_mise_bangou6.ReadOnly = True
        Me.TextBox_mise_bangou6.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_mise_bangou6.TabIndex = 1011
        Me.TextBox_mise_bangou6.TabStop = False
        Me.TextBox_mise_bangou6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_mise_bangou5
        '
        Me.TextBox_mise_bangou5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise_bangou5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bangou5.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bangou5.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bangou5.Location = New System.Drawing.Point(34, 203)
        Me.TextBox_mise_bangou5.MaxLength = 100
        Me.TextBox_mise_bangou5.Multiline = True
        Me.TextBox_mise_bangou5.Name = "TextBox_mise_bangou5"
        Me.TextBox_mise_bangou5.ReadOnly = True
        Me.TextBox_mise_bangou5.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_mise_bangou5.TabIndex = 1009
        Me.TextBox_mise_bangou5.TabStop = False
        Me.TextBox_mise_bangou5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_mise_bangou4
        '
        Me.TextBox_mise_bangou4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise_bangou4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bangou4.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bangou4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bangou4.Location = New System.Drawing.Point(34, 182)
        Me.TextBox_mise_bangou4.MaxLength = 100
        Me.TextBox_mise_bangou4.Multiline = True
        Me.TextBox_mise_bangou4.Name = "TextBox_mise_bangou4"
        Me.TextBox_mise_bangou4.ReadOnly = True
        Me.TextBox_mise_bangou4.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_mise_bangou4.TabIndex = 1007
        Me.TextBox_mise_bangou4.TabStop = False
        Me.TextBox_mise_bangou4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_mise_bangou3
        '
        Me.TextBox_mise_bangou3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise_bangou3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bangou3.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bangou3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bangou3.Location = New System.Drawing.Point(34, 161)
        Me.TextBox_mise_bangou3.MaxLength = 100
        Me.TextBox_mise_bangou3.Multiline = True
        Me.TextBox_mise_bangou3.Name = "TextBox_mise_bangou3"
        Me.TextBox_mise_bangou3.ReadOnly = True
        Me.TextBox_mise_bangou3.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_mise_bangou3.TabIndex = 1005
        Me.TextBox_mise_bangou3.TabStop = False
        Me.TextBox_mise_bangou3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_mise_bangou2
        '
        Me.TextBox_mise_bangou2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise_bangou2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bangou2.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bangou2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bangou2.Location = New System.Drawing.Point(34, 140)
        Me.TextBox_mise_bangou2.MaxLength = 100
        Me.TextBox_mise_bangou2.Multiline = True
        Me.TextBox_mise_bangou2.Name = "TextBox_mise_bangou2"
        Me.TextBox_mise_bangou2.ReadOnly = True
        Me.TextBox_mise_bangou2.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_mise_bangou2.TabIndex = 1003
        Me.TextBox_mise_bangou2.TabStop = False
        Me.TextBox_mise_bangou2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_mise_bangou1
        '
        Me.TextBox_mise_bangou1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise_bangou1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bangou1.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bangou1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bangou1.Location = New System.Drawing.Point(34, 119)
        Me.TextBox_mise_bangou1.MaxLength = 100
        Me.TextBox_mise_bangou1.Multiline = True
        Me.TextBox_mise_bangou1.Name = "TextBox_mise_bangou1"
        Me.TextBox_mise_bangou1.ReadOnly = True
        Me.TextBox_mise_bangou1.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_mise_bangou1.TabIndex = 1001
        Me.TextBox_mise_bangou1.TabStop = False
        Me.TextBox_mise_bangou1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'VScrollBar_syukei
        '
        Me.VScrollBar_syukei.Location = New System.Drawing.Point(974, 119)
        Me.VScrollBar_syukei.Name = "VScrollBar_syukei"
        Me.VScrollBar_syukei.Size = New System.Drawing.Size(17, 420)
        Me.VScrollBar_syukei.TabIndex = 1021
        Me.VScrollBar_syukei.TabStop = True
        '
        'Label_misekensu2
        '
        Me.Label_misekensu2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label_misekensu2.BackColor = System.Drawing.SystemColors.Window
        Me.Label_misekensu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_misekensu2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_misekensu2.Location = New System.Drawing.Point(951, 12)
        Me.Label_misekensu2.Name = "Label_misekensu2"
        Me.Label_misekensu2.Size = New System.Drawing.Size(50, 21)
        Me.Label_misekensu2.TabIndex = 4212
        Me.Label_misekensu2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_misekensu1
        '
        Me.Label_misekensu1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label_misekensu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_misekensu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_misekensu1.ForeColor = System.Drawing.Color.Magenta
        Me.Label_misekensu1.Location = New System.Drawing.Point(881, 12)
        Me.Label_misekensu1.Name = "Label_misekensu1"
        Me.Label_misekensu1.Size = New System.Drawing.Size(70, 21)
        Me.Label_misekensu1.TabIndex = 4211
        Me.Label_misekensu1.Text = "店件数"
        Me.Label_misekensu1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_mise_bikou10
        '
        Me.TextBox_mise_bikou10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bikou10.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bikou10.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bikou10.Location = New System.Drawing.Point(374, 308)
        Me.TextBox_mise_bikou10.MaxLength = 100
        Me.TextBox_mise_bikou10.Multiline = True
        Me.TextBox_mise_bikou10.Name = "TextBox_mise_bikou10"
        Me.TextBox_mise_bikou10.Size = New System.Drawing.Size(600, 21)
        Me.TextBox_mise_bikou10.TabIndex = 4748
        '
        'TextBox_mise_bikou9
        '
        Me.TextBox_mise_bikou9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bikou9.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bikou9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bikou9.Location = New System.Drawing.Point(374, 287)
        Me.TextBox_mise_bikou9.MaxLength = 100
        Me.TextBox_mise_bikou9.Multiline = True
        Me.TextBox_mise_bikou9.Name = "TextBox_mise_bikou9"
        Me.TextBox_mise_bikou9.Size = New System.Drawing.Size(600, 21)
        Me.TextBox_mise_bikou9.TabIndex = 4747
        '
        'TextBox_mise_bikou8
        '
        Me.TextBox_mise_bikou8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bikou8.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bikou8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bikou8.Location = New System.Drawing.Point(374, 266)
        Me.TextBox_mise_bikou8.MaxLength = 100
        Me.TextBox_mise_bikou8.Multiline = True
        Me.TextBox_mise_bikou8.Name = "TextBox_mise_bikou8"
        Me.TextBox_mise_bikou8.Size = New System.Drawing.Size(600, 21)
        Me.TextBox_mise_bikou8.TabIndex = 4746
        '
        'TextBox_mise_bikou7
        '
        Me.TextBox_mise_bikou7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bikou7.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bikou7.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bikou7.Location = New System.Drawing.Point(374, 245)
        Me.TextBox_mise_bikou7.MaxLength = 100
        Me.TextBox_mise_bikou7.Multiline = True
        Me.TextBox_mise_bikou7.Name = "TextBox_mise_bikou7"
        Me.TextBox_mise_bikou7.Size = New System.Drawing.Size(600, 21)
        Me.TextBox_mise_bikou7.TabIndex = 4745
        '
        'TextBox_mise_bikou6
        '
        Me.TextBox_mise_bikou6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bikou6.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bikou6.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bikou6.Location = New System.Drawing.Point(374, 224)
        Me.TextBox_mise_bikou6.MaxLength = 100
        Me.TextBox_mise_bikou6.Multiline = True
        Me.TextBox_mise_bikou6.Name = "TextBox_mise_bikou6"
        Me.TextBox_mise_bikou6.Size = New System.Drawing.Size(600, 21)
        Me.TextBox_mise_bikou6.TabIndex = 4744
        '
        'TextBox_mise_bikou5
        '
        Me.TextBox_mise_bikou5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bikou5.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bikou5.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bikou5.Location = New System.Drawing.Point(374, 203)
        Me.TextBox_mise_bikou5.MaxLength = 100
        Me.TextBox_mise_bikou5.Multiline = True
        Me.TextBox_mise_bikou5.Name = "TextBox_mise_bikou5"
        Me.TextBox_mise_bikou5.Size = New System.Drawing.Size(600, 21)
        Me.TextBox_mise_bikou5.TabIndex = 4743
        '
        'TextBox_mise_bikou4
        '
        Me.TextBox_mise_bikou4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bikou4.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bikou4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bikou4.Location = New System.Drawing.Point(374, 182)
        Me.TextBox_mise_bikou4.MaxLength = 100
        Me.TextBox_mise_bikou4.Multiline = True
        Me.TextBox_mise_bikou4.Name = "TextBox_mise_bikou4"
        Me.TextBox_mise_bikou4.Size = New System.Drawing.Size(600, 21)
        Me.TextBox_mise_bikou4.TabIndex = 4742
        '
        'TextBox_mise_bikou3
        '
        Me.TextBox_mise_bikou3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bikou3.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bikou3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bikou3.Location = New System.Drawing.Point(374, 161)
        Me.TextBox_mise_bikou3.MaxLength = 100
        Me.TextBox_mise_bikou3.Multiline = True
        Me.TextBox_mise_bikou3.Name = "TextBox_mise_bikou3"
        Me.TextBox_mise_bikou3.Size = New System.Drawing.Size(600, 21)
        Me.TextBox_mise_bikou3.TabIndex = 4741
        '
        'TextBox_mise_bikou2
        '
        Me.TextBox_mise_bikou2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bikou2.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bikou2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bikou2.Location = New System.Drawing.Point(374, 140)
        Me.TextBox_mise_bikou2.MaxLength = 100
        Me.TextBox_mise_bikou2.Multiline = True
        Me.TextBox_mise_bikou2.Name = "TextBox_mise_bikou2"
        Me.TextBox_mise_bikou2.Size = New System.Drawing.Size(600, 21)
        Me.TextBox_mise_bikou2.TabIndex = 4740
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.ForeColor = System.Drawing.Color.Aqua
        Me.Label2.Location = New System.Drawing.Point(374, 98)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(600, 21)
        Me.Label2.TabIndex = 4739
        Me.Label2.Text = "備考"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_mise_bikou1
        '
        Me.TextBox_mise_bikou1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bikou1.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bikou1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bikou1.Location = New System.Drawing.Point(374, 119)
        Me.TextBox_mise_bikou1.MaxLength = 100
        Me.TextBox_mise_bikou1.Multiline = True
        Me.TextBox_mise_bikou1.Name = "TextBox_mise_bikou1"
        Me.TextBox_mise_bikou1.Size = New System.Drawing.Size(600, 21)
        Me.TextBox_mise_bikou1.TabIndex = 4738
        '
        'PictureBox_haibi10
        '
        Me.PictureBox_haibi10.Location = New System.Drawing.Point(12, 308)
        Me.PictureBox_haibi10.Name = "PictureBox_haibi10"
        Me.PictureBox_haibi10.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi10.TabIndex = 4895
        Me.PictureBox_haibi10.TabStop = False
        '
        'PictureBox_haibi9
        '
        Me.PictureBox_haibi9.Location = New System.Drawing.Point(12, 287)
        Me.PictureBox_haibi9.Name = "PictureBox_haibi9"
        Me.PictureBox_haibi9.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi9.TabIndex = 4894
        Me.PictureBox_haibi9.TabStop = False
        '
        'PictureBox_haibi8
        '
        Me.PictureBox_haibi8.Location = New System.Drawing.Point(12, 266)
        Me.PictureBox_haibi8.Name = "PictureBox_haibi8"
        Me.PictureBox_haibi8.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi8.TabIndex = 4893
        Me.PictureBox_haibi8.TabStop = False
        '
        'PictureBox_haibi7
        '
        Me.PictureBox_haibi7.Location = New System.Drawing.Point(12, 245)
        Me.PictureBox_haibi7.Name = "PictureBox_haibi7"
        Me.PictureBox_haibi7.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi7.TabIndex = 4892
        Me.PictureBox_haibi7.TabStop = False
        '
        'PictureBox_haibi6
        '
        Me.PictureBox_haibi6.Location = New System.Drawing.Point(12, 224)
        Me.PictureBox_haibi6.Name = "PictureBox_haibi6"
        Me.PictureBox_haibi6.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi6.TabIndex = 4891
        Me.PictureBox_haibi6.TabStop = False
        '
        'PictureBox_haibi5
        '
        Me.PictureBox_haibi5.Location = New System.Drawing.Point(12, 203)
        Me.PictureBox_haibi5.Name = "PictureBox_haibi5"
        Me.PictureBox_haibi5.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi5.TabIndex = 4890
        Me.PictureBox_haibi5.TabStop = False
        '
        'PictureBox_haibi4
        '
        Me.PictureBox_haibi4.Location = New System.Drawing.Point(12, 182)
        Me.PictureBox_haibi4.Name = "PictureBox_haibi4"
        Me.PictureBox_haibi4.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi4.TabIndex = 4889
        Me.PictureBox_haibi4.TabStop = False
        '
        'PictureBox_haibi3
        '
        Me.PictureBox_haibi3.Location = New System.Drawing.Point(12, 161)
        Me.PictureBox_haibi3.Name = "PictureBox_haibi3"
        Me.PictureBox_haibi3.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi3.TabIndex = 4888
        Me.PictureBox_haibi3.TabStop = False
        '
        'PictureBox_haibi2
        '
        Me.PictureBox_haibi2.Location = New System.Drawing.Point(12, 140)
        Me.PictureBox_haibi2.Name = "PictureBox_haibi2"
        Me.PictureBox_haibi2.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi2.TabIndex = 4887
        Me.PictureBox_haibi2.TabStop = False
        '
        'PictureBox_haibi1
        '
        Me.PictureBox_haibi1.Location = New System.Drawing.Point(12, 119)
        Me.PictureBox_haibi1.Name = "PictureBox_haibi1"
        Me.PictureBox_haibi1.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi1.TabIndex = 4886
        Me.PictureBox_haibi1.TabStop = False
        '
        'Timer_image
        '
        '
        'Button_sakujyo
        '
        Me.Button_sakujyo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_sakujyo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_sakujyo.ForeColor = System.Drawing.Color.White
        Me.Button_sakujyo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_sakujyo.Location = New System.Drawing.Point(668, 584)
        Me.Button_sakujyo.Name = "Button_sakujyo"
        Me.Button_sakujyo.Size = New System.Drawing.Size(111, 25)
        Me.Button_sakujyo.TabIndex = 4897
        Me.Button_sakujyo.Text = "削除"
        Me.Button_sakujyo.UseVisualStyleBackColor = False
        '
        'PictureBox_haibi20
        '
        Me.PictureBox_haibi20.Location = New System.Drawing.Point(12, 518)
        Me.PictureBox_haibi20.Name = "PictureBox_haibi20"
        Me.PictureBox_haibi20.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi20.TabIndex = 5027
        Me.PictureBox_haibi20.TabStop = False
        '
        'PictureBox_haibi19
        '
        Me.PictureBox_haibi19.Location = New System.Drawing.Point(12, 497)
        Me.PictureBox_haibi19.Name = "PictureBox_haibi19"
        Me.PictureBox_haibi19.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi19.TabIndex = 5026
        Me.PictureBox_haibi19.TabStop = False
        '
        'PictureBox_haibi18
        '
        Me.PictureBox_haibi18.Location = New System.Drawing.Point(12, 476)
        Me.PictureBox_haibi18.Name = "PictureBox_haibi18"
        Me.PictureBox_haibi18.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi18.TabIndex = 5025
        Me.PictureBox_haibi18.TabStop = False
        '
        'PictureBox_haibi17
        '
        Me.PictureBox_haibi17.Location = New System.Drawing.Point(12, 455)
        Me.PictureBox_haibi17.Name = "PictureBox_haibi17"
        Me.PictureBox_haibi17.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi17.TabIndex = 5024
        Me.PictureBox_haibi17.TabStop = False
        '
        'PictureBox_haibi16
        '
        Me.PictureBox_haibi16.Location = New System.Drawing.Point(12, 434)
        Me.PictureBox_haibi16.Name = "PictureBox_haibi16"
        Me.PictureBox_haibi16.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi16.TabIndex = 5023
        Me.PictureBox_haibi16.TabStop = False
        '
        'PictureBox_haibi15
        '
        Me.PictureBox_haibi15.Location = New System.Drawing.Point(12, 413)
        Me.PictureBox_haibi15.Name = "PictureBox_haibi15"
        Me.PictureBox_haibi15.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi15.TabIndex = 5022
        Me.PictureBox_haibi15.TabStop = False
        '
        'PictureBox_haibi14
        '
        Me.PictureBox_haibi14.Location = New System.Drawing.Point(12, 392)
        Me.PictureBox_haibi14.Name = "PictureBox_haibi14"
        Me.PictureBox_haibi14.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi14.TabIndex = 5021
        Me.PictureBox_haibi14.TabStop = False
        '
        'PictureBox_haibi13
        '
        Me.PictureBox_haibi13.Location = New System.Drawing.Point(12, 371)
        Me.PictureBox_haibi13.Name = "PictureBox_haibi13"
        Me.PictureBox_haibi13.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi13.TabIndex = 5020
        Me.PictureBox_haibi13.TabStop = False
        '
        'PictureBox_haibi12
        '
        Me.PictureBox_haibi12.Location = New System.Drawing.Point(12, 350)
        Me.PictureBox_haibi12.Name = "PictureBox_haibi12"
        Me.PictureBox_haibi12.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi12.TabIndex = 5019
        Me.PictureBox_haibi12.TabStop = False
        '
        'PictureBox_haibi11
        '
        Me.PictureBox_haibi11.Location = New System.Drawing.Point(12, 329)
        Me.PictureBox_haibi11.Name = "PictureBox_haibi11"
        Me.PictureBox_haibi11.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi11.TabIndex = 5018
        Me.PictureBox_haibi11.TabStop = False
        '
        'TextBox_mise_bangou20
        '
        Me.TextBox_mise_bangou20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise_bangou20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bangou20.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bangou20.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bangou20.Location = New System.Drawing.Point(34, 518)
        Me.TextBox_mise_bangou20.MaxLength = 100
        Me.TextBox_mise_bangou20.Multiline = True
        Me.TextBox_mise_bangou20.Name = "TextBox_mise_bangou20"
        Me.TextBox_mise_bangou20.ReadOnly = True
        Me.TextBox_mise_bangou20.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_mise_bangou20.TabIndex = 5016
        Me.TextBox_mise_bangou20.TabStop = False
        Me.TextBox_mise_bangou20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_mise_bangou19
        '
        Me.TextBox_mise_bangou19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise_bangou19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bangou19.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bangou19.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bangou19.Location = New System.Drawing.Point(34, 497)
        Me.TextBox_mise_bangou19.MaxLength = 100
        Me.TextBox_mise_bangou19.Multiline = True
        Me.TextBox_mise_bangou19.Name = "TextBox_mise_bangou19"
        Me.TextBox_mise_bangou19.ReadOnly = True
        Me.TextBox_mise_bangou19.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_mise_bangou19.TabIndex = 5014
        Me.TextBox_mise_bangou19.TabStop = False
        Me.TextBox_mise_bangou19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_mise_bangou18
        '
        Me.TextBox_mise_bangou18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise_bangou18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bangou18.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bangou18.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bangou18.Location = New System.Drawing.Point(34, 476)
        Me.TextBox_mise_bangou18.MaxLength = 100
        Me.TextBox_mise_bangou18.Multiline = True
        Me.TextBox_mise_bangou18.Name = "TextBox_mise_bangou18"
        Me.TextBox_mise_bangou18.ReadOnly = True
        Me.TextBox_mise_bangou18.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_mise_bangou18.TabIndex = 5012
        Me.TextBox_mise_bangou18.TabStop = False
        Me.TextBox_mise_bangou18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_mise_bangou17
        '
        Me.TextBox_mise_bangou17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise_bangou17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bangou17.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bangou17.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bangou17.Location = New System.Drawing.Point(34, 455)
        Me.TextBox_mise_bangou17.MaxLength = 100
        Me.TextBox_mise_bangou17.Multiline = True
        Me.TextBox_mise_bangou17.Name = "TextBox_mise_bangou17"
        Me.TextBox_mise_bangou17.ReadOnly = True
        Me.TextBox_mise_bangou17.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_mise_bangou17.TabIndex = 5010
        Me.TextBox_mise_bangou17.TabStop = False
        Me.TextBox_mise_bangou17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_mise_bangou16
        '
        Me.TextBox_mise_bangou16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise_bangou16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bangou16.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bangou16.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bangou16.Location = New System.Drawing.Point(34, 434)
        Me.TextBox_mise_bangou16.MaxLength = 100
        Me.TextBox_mise_bangou16.Multiline = True
        Me.TextBox_mise_bangou16.Name = "TextBox_mise_bangou16"
        Me.TextBox_mise_bangou16.ReadOnly = True
        Me.TextBox_mise_bangou16.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_mise_bangou16.TabIndex = 5008
        Me.TextBox_mise_bangou16.TabStop = False
        Me.TextBox_mise_bangou16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_mise_bangou15
        '
        Me.TextBox_mise_bangou15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise_bangou15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bangou15.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bangou15.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bangou15.Location = New System.Drawing.Point(34, 413)
        Me.TextBox_mise_bangou15.MaxLength = 100
        Me.TextBox_mise_bangou15.Multiline = True
        Me.TextBox_mise_bangou15.Name = "TextBox_mise_bangou15"
        Me.TextBox_mise_bangou15.ReadOnly = True
        Me.TextBox_mise_bangou15.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_mise_bangou15.TabIndex = 5006
        Me.TextBox_mise_bangou15.TabStop = False
        Me.TextBox_mise_bangou15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_mise_bangou14
        '
        Me.TextBox_mise_bangou14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise_bangou14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bangou14.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bangou14.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bangou14.Location = New System.Drawing.Point(34, 392)
        Me.TextBox_mise_bangou14.MaxLength = 100
        Me.TextBox_mise_bangou14.Multiline = True
        Me.TextBox_mise_bangou14.Name = "TextBox_mise_bangou14"
        Me.TextBox_mise_bangou14.ReadOnly = True
        Me.TextBox_mise_bangou14.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_mise_bangou14.TabIndex = 5004
        Me.TextBox_mise_bangou14.TabStop = False
        Me.TextBox_mise_bangou14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_mise_bangou13
        '
        Me.TextBox_mise_bangou13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise_bangou13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bangou13.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bangou13.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bangou13.Location = New System.Drawing.Point(34, 371)
        Me.TextBox_mise_bangou13.MaxLength = 100
        Me.TextBox_mise_bangou13.Multiline = True
        Me.TextBox_mise_bangou13.Name = "TextBox_mise_bangou13"
        Me.TextBox_mise_bangou13.ReadOnly = True
        Me.TextBox_mise_bangou13.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_mise_bangou13.TabIndex = 5002
        Me.TextBox_mise_bangou13.TabStop = False
        Me.TextBox_mise_bangou13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_mise_bangou12
        '
        Me.TextBox_mise_bangou12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise_bangou12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bangou12.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bangou12.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bangou12.Location = New System.Drawing.Point(34, 350)
        Me.TextBox_mise_bangou12.MaxLength = 100
        Me.TextBox_mise_bangou12.Multiline = True
        Me.TextBox_mise_bangou12.Name = "TextBox_mise_bangou12"
        Me.TextBox_mise_bangou12.ReadOnly = True
        Me.TextBox_mise_bangou12.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_mise_bangou12.TabIndex = 5000
        Me.TextBox_mise_bangou12.TabStop = False
        Me.TextBox_mise_bangou12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_mise_bangou11
        '
        Me.TextBox_mise_bangou11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise_bangou11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bangou11.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bangou11.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bangou11.Location = New System.Drawing.Point(34, 329)
        Me.TextBox_mise_bangou11.MaxLength = 100
        Me.TextBox_mise_bangou11.Multiline = True
        Me.TextBox_mise_bangou11.Name = "TextBox_mise_bangou11"
        Me.TextBox_mise_bangou11.ReadOnly = True
        Me.TextBox_mise_bangou11.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_mise_bangou11.TabIndex = 4999
        Me.TextBox_mise_bangou11.TabStop = False
        Me.TextBox_mise_bangou11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_mise_meisyou20
        '
        Me.TextBox_mise_meisyou20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_meisyou20.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_meisyou20.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_meisyou20.Location = New System.Drawing.Point(74, 518)
        Me.TextBox_mise_meisyou20.MaxLength = 100
        Me.TextBox_mise_meisyou20.Multiline = True
        Me.TextBox_mise_meisyou20.Name = "TextBox_mise_meisyou20"
        Me.TextBox_mise_meisyou20.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_mise_meisyou20.TabIndex = 5017
        '
        'TextBox_mise_meisyou19
        '
        Me.TextBox_mise_meisyou19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_meisyou19.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_meisyou19.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_meisyou19.Location = New System.Drawing.Point(74, 497)
        Me.TextBox_mise_meisyou19.MaxLength = 100
        Me.TextBox_mise_meisyou19.Multiline = True
        Me.TextBox_mise_meisyou19.Name = "TextBox_mise_meisyou19"
        Me.TextBox_mise_meisyou19.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_mise_meisyou19.TabIndex = 5015
        '
        'TextBox_mise_meisyou18
        '
        Me.TextBox_mise_meisyou18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_meisyou18.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_meisyou18.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_meisyou18.Location = New System.Drawing.Point(74, 476)
        Me.TextBox_mise_meisyou18.MaxLength = 100
        Me.TextBox_mise_meisyou18.Multiline = True
        Me.TextBox_mise_meisyou18.Name = "TextBox_mise_meisyou18"
        Me.TextBox_mise_meisyou18.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_mise_meisyou18.TabIndex = 5013
        '
        'TextBox_mise_meisyou17
        '
        Me.TextBox_mise_meisyou17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_meisyou17.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_meisyou17.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_meisyou17.Location = New System.Drawing.Point(74, 455)
        Me.TextBox_mise_meisyou17.MaxLength = 100
        Me.TextBox_mise_meisyou17.Multiline = True
        Me.TextBox_mise_meisyou17.Name = "TextBox_mise_meisyou17"
        Me.TextBox_mise_meisyou17.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_mise_meisyou17.TabIndex = 5011
        '
        'TextBox_mise_meisyou16
        '
        Me.TextBox_mise_meisyou16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_meisyou16.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_meisyou16.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_meisyou16.Location = New System.Drawing.Point(74, 434)
        Me.TextBox_mise_meisyou16.MaxLength = 100
        Me.TextBox_mise_meisyou16.Multiline = True
        Me.TextBox_mise_meisyou16.Name = "TextBox_mise_meisyou16"
        Me.TextBox_mise_meisyou16.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_mise_meisyou16.TabIndex = 5009
        '
        'TextBox_mise_meisyou15
        '
        Me.TextBox_mise_meisyou15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_meisyou15.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_meisyou15.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_meisyou15.Location = New System.Drawing.Point(74, 413)
        Me.TextBox_mise_meisyou15.MaxLength = 100
        Me.TextBox_mise_meisyou15.Multiline = True
        Me.TextBox_mise_meisyou15.Name = "TextBox_mise_meisyou15"
        Me.TextBox_mise_meisyou15.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_mise_meisyou15.TabIndex = 5007
        '
        'TextBox_mise_meisyou14
        '
        Me.TextBox_mise_meisyou14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_meisyou14.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_meisyou14.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_meisyou14.Location = New System.Drawing.Point(74, 392)
        Me.TextBox_mise_meisyou14.MaxLength = 100
        Me.TextBox_mise_meisyou14.Multiline = True
        Me.TextBox_mise_meisyou14.Name = "TextBox_mise_meisyou14"
        Me.TextBox_mise_meisyou14.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_mise_meisyou14.TabIndex = 5005
        '
        'TextBox_mise_meisyou13
        '
        Me.TextBox_mise_meisyou13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_meisyou13.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_meisyou13.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_meisyou13.Location = New System.Drawing.Point(74, 371)
        Me.TextBox_mise_meisyou13.MaxLength = 100
        Me.TextBox_mise_meisyou13.Multiline = True
        Me.TextBox_mise_meisyou13.Name = "TextBox_mise_meisyou13"
        Me.TextBox_mise_meisyou13.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_mise_meisyou13.TabIndex = 5003
        '
        'TextBox_mise_meisyou12
        '
        Me.TextBox_mise_meisyou12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_meisyou12.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_meisyou12.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_meisyou12.Location = New System.Drawing.Point(74, 350)
        Me.TextBox_mise_meisyou12.MaxLength = 100
        Me.TextBox_mise_meisyou12.Multiline = True
        Me.TextBox_mise_meisyou12.Name = "TextBox_mise_meisyou12"
        Me.TextBox_mise_meisyou12.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_mise_meisyou12.TabIndex = 5001
        '
        'TextBox_mise_meisyou11
        '
        Me.TextBox_mise_meisyou11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_meisyou11.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_meisyou11.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_meisyou11.Location = New System.Drawing.Point(74, 329)
        Me.TextBox_mise_meisyou11.MaxLength = 100
        Me.TextBox_mise_meisyou11.Multiline = True
        Me.TextBox_mise_meisyou11.Name = "TextBox_mise_meisyou11"
        Me.TextBox_mise_meisyou11.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_mise_meisyou11.TabIndex = 4998
        '
        'TextBox_mise_bikou20
        '
        Me.TextBox_mise_bikou20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bikou20.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bikou20.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bikou20.Location = New System.Drawing.Point(374, 518)
        Me.TextBox_mise_bikou20.MaxLength = 100
        Me.TextBox_mise_bikou20.Multiline = True
        Me.TextBox_mise_bikou20.Name = "TextBox_mise_bikou20"
        Me.TextBox_mise_bikou20.Size = New System.Drawing.Size(600, 21)
        Me.TextBox_mise_bikou20.TabIndex = 5037
        '
        'TextBox_mise_bikou19
        '
        Me.TextBox_mise_bikou19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bikou19.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bikou19.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bikou19.Location = New System.Drawing.Point(374, 497)
        Me.TextBox_mise_bikou19.MaxLength = 100
        Me.TextBox_mise_bikou19.Multiline = True
        Me.TextBox_mise_bikou19.Name = "TextBox_mise_bikou19"
        Me.TextBox_mise_bikou19.Size = New System.Drawing.Size(600, 21)
        Me.TextBox_mise_bikou19.TabIndex = 5036
        '
        'TextBox_mise_bikou18
        '
        Me.TextBox_mise_bikou18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bikou18.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bikou18.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bikou18.Location = New System.Drawing.Point(374, 476)
        Me.TextBox_mise_bikou18.MaxLength = 100
        Me.TextBox_mise_bikou18.Multiline = True
        Me.TextBox_mise_bikou18.Name = "TextBox_mise_bikou18"
        Me.TextBox_mise_bikou18.Size = New System.Drawing.Size(600, 21)
        Me.TextBox_mise_bikou18.TabIndex = 5035
        '
        'TextBox_mise_bikou17
        '
        Me.TextBox_mise_bikou17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bikou17.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bikou17.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bikou17.Location = New System.Drawing.Point(374, 455)
        Me.TextBox_mise_bikou17.MaxLength = 100
        Me.TextBox_mise_bikou17.Multiline = True
        Me.TextBox_mise_bikou17.Name = "TextBox_mise_bikou17"
        Me.TextBox_mise_bikou17.Size = New System.Drawing.Size(600, 21)
        Me.TextBox_mise_bikou17.TabIndex = 5034
        '
        'TextBox_mise_bikou16
        '
        Me.TextBox_mise_bikou16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bikou16.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bikou16.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bikou16.Location = New System.Drawing.Point(374, 434)
        Me.TextBox_mise_bikou16.MaxLength = 100
        Me.TextBox_mise_bikou16.Multiline = True
        Me.TextBox_mise_bikou16.Name = "TextBox_mise_bikou16"
        Me.TextBox_mise_bikou16.Size = New System.Drawing.Size(600, 21)
        Me.TextBox_mise_bikou16.TabIndex = 5033
        '
        'TextBox_mise_bikou15
        '
        Me.TextBox_mise_bikou15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bikou15.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bikou15.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bikou15.Location = New System.Drawing.Point(374, 413)
        Me.TextBox_mise_bikou15.MaxLength = 100
        Me.TextBox_mise_bikou15.Multiline = True
        Me.TextBox_mise_bikou15.Name = "TextBox_mise_bikou15"
        Me.TextBox_mise_bikou15.Size = New System.Drawing.Size(600, 21)
        Me.TextBox_mise_bikou15.TabIndex = 5032
        '
        'TextBox_mise_bikou14
        '
        Me.TextBox_mise_bikou14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bikou14.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bikou14.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bikou14.Location = New System.Drawing.Point(374, 392)
        Me.TextBox_mise_bikou14.MaxLength = 100
        Me.TextBox_mise_bikou14.Multiline = True
        Me.TextBox_mise_bikou14.Name = "TextBox_mise_bikou14"
        Me.TextBox_mise_bikou14.Size = New System.Drawing.Size(600, 21)
        Me.TextBox_mise_bikou14.TabIndex = 5031
        '
        'TextBox_mise_bikou13
        '
        Me.TextBox_mise_bikou13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bikou13.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bikou13.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bikou13.Location = New System.Drawing.Point(374, 371)
        Me.TextBox_mise_bikou13.MaxLength = 100
        Me.TextBox_mise_bikou13.Multiline = True
        Me.TextBox_mise_bikou13.Name = "TextBox_mise_bikou13"
        Me.TextBox_mise_bikou13.Size = New System.Drawing.Size(600, 21)
        Me.TextBox_mise_bikou13.TabIndex = 5030
        '
        'TextBox_mise_bikou12
        '
        Me.TextBox_mise_bikou12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bikou12.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bikou12.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bikou12.Location = New System.Drawing.Point(374, 350)
        Me.TextBox_mise_bikou12.MaxLength = 100
        Me.TextBox_mise_bikou12.Multiline = True
        Me.TextBox_mise_bikou12.Name = "TextBox_mise_bikou12"
        Me.TextBox_mise_bikou12.Size = New System.Drawing.Size(600, 21)
        Me.TextBox_mise_bikou12.TabIndex = 5029
        '
        'TextBox_mise_bikou11
        '
        Me.TextBox_mise_bikou11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise_bikou11.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.TextBox_mise_bikou11.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise_bikou11.Location = New System.Drawing.Point(374, 329)
        Me.TextBox_mise_bikou11.MaxLength = 100
        Me.TextBox_mise_bikou11.Multiline = True
        Me.TextBox_mise_bikou11.Name = "TextBox_mise_bikou11"
        Me.TextBox_mise_bikou11.Size = New System.Drawing.Size(600, 21)
        Me.TextBox_mise_bikou11.TabIndex = 5028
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
        Me.Button_ue.TabIndex = 5038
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
        Me.Button_shita.TabIndex = 5039
        Me.Button_shita.Text = "下に移動"
        Me.Button_shita.UseVisualStyleBackColor = False
        '
        'mise_touroku
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1008, 641)
        Me.ContextMenuStrip = Me.ContextMenuStrip_mise_touroku
        Me.Controls.Add(Me.Button_shita)
        Me.Controls.Add(Me.Button_ue)
        Me.Controls.Add(Me.TextBox_mise_bikou20)
        Me.Controls.Add(Me.TextBox_mise_bikou19)
        Me.Controls.Add(Me.TextBox_mise_bikou18)
        Me.Controls.Add(Me.TextBox_mise_bikou17)
        Me.Controls.Add(Me.TextBox_mise_bikou16)
        Me.Controls.Add(Me.TextBox_mise_bikou15)
        Me.Controls.Add(Me.TextBox_mise_bikou14)
        Me.Controls.Add(Me.TextBox_mise_bikou13)
        Me.Controls.Add(Me.TextBox_mise_bikou12)
        Me.Controls.Add(Me.TextBox_mise_bikou11)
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
        Me.Controls.Add(Me.TextBox_mise_bangou20)
        Me.Controls.Add(Me.TextBox_mise_bangou19)
        Me.Controls.Add(Me.TextBox_mise_bangou18)
        Me.Controls.Add(Me.TextBox_mise_bangou17)
        Me.Controls.Add(Me.TextBox_mise_bangou16)
        Me.Controls.Add(Me.TextBox_mise_bangou15)
        Me.Controls.Add(Me.TextBox_mise_bangou14)
        Me.Controls.Add(Me.TextBox_mise_bangou13)
        Me.Controls.Add(Me.TextBox_mise_bangou12)
        Me.Controls.Add(Me.TextBox_mise_bangou11)
        Me.Controls.Add(Me.TextBox_mise_meisyou20)
        Me.Controls.Add(Me.TextBox_mise_meisyou19)
        Me.Controls.Add(Me.TextBox_mise_meisyou18)
        Me.Controls.Add(Me.TextBox_mise_meisyou17)
        Me.Controls.Add(Me.TextBox_mise_meisyou16)
        Me.Controls.Add(Me.TextBox_mise_meisyou15)
        Me.Controls.Add(Me.TextBox_mise_meisyou14)
        Me.Controls.Add(Me.TextBox_mise_meisyou13)
        Me.Controls.Add(Me.TextBox_mise_meisyou12)
        Me.Controls.Add(Me.TextBox_mise_meisyou11)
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
        Me.Controls.Add(Me.TextBox_mise_bikou10)
        Me.Controls.Add(Me.TextBox_mise_bikou9)
        Me.Controls.Add(Me.TextBox_mise_bikou8)
        Me.Controls.Add(Me.TextBox_mise_bikou7)
        Me.Controls.Add(Me.TextBox_mise_bikou6)
        Me.Controls.Add(Me.TextBox_mise_bikou5)
        Me.Controls.Add(Me.TextBox_mise_bikou4)
        Me.Controls.Add(Me.TextBox_mise_bikou3)
        Me.Controls.Add(Me.TextBox_mise_bikou2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox_mise_bikou1)
        Me.Controls.Add(Me.Label_misekensu2)
        Me.Controls.Add(Me.Label_misekensu1)
        Me.Controls.Add(Me.VScrollBar_syukei)
        Me.Controls.Add(Me.Label_bangou)
        Me.Controls.Add(Me.TextBox_mise_bangou10)
        Me.Controls.Add(Me.TextBox_mise_bangou9)
        Me.Controls.Add(Me.TextBox_mise_bangou8)
        Me.Controls.Add(Me.TextBox_mise_bangou7)
        Me.Controls.Add(Me.TextBox_mise_bangou6)
        Me.Controls.Add(Me.TextBox_mise_bangou5)
        Me.Controls.Add(Me.TextBox_mise_bangou4)
        Me.Controls.Add(Me.TextBox_mise_bangou3)
        Me.Controls.Add(Me.TextBox_mise_bangou2)
        Me.Controls.Add(Me.TextBox_mise_bangou1)
        Me.Controls.Add(Me.Label_meisyou)
        Me.Controls.Add(Me.TextBox_mise_meisyou10)
        Me.Controls.Add(Me.TextBox_mise_meisyou9)
        Me.Controls.Add(Me.TextBox_mise_meisyou8)
        Me.Controls.Add(Me.TextBox_mise_meisyou7)
        Me.Controls.Add(Me.TextBox_mise_meisyou6)
        Me.Controls.Add(Me.TextBox_mise_meisyou5)
        Me.Controls.Add(Me.TextBox_mise_meisyou4)
        Me.Controls.Add(Me.TextBox_mise_meisyou3)
        Me.Controls.Add(Me.TextBox_mise_meisyou2)
        Me.Controls.Add(Me.TextBox_mise_meisyou1)
        Me.Controls.Add(Me.Button_syuryou)
        Me.Controls.Add(Me.Label_msg)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.Color.Yellow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "mise_touroku"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "店登録"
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
