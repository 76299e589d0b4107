Partial Class syushi_syukei
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label_kaishi_hiduke = New System.Windows.Forms.Label()
        Me.Label_msg = New System.Windows.Forms.Label()
        Me.Label_mise = New System.Windows.Forms.Label()
        Me.Label_kisyu = New System.Windows.Forms.Label()
        Me.Label_shisyutsu = New System.Windows.Forms.Label()
        Me.Label_syunyu = New System.Windows.Forms.Label()
        Me.Label_syushi = New System.Windows.Forms.Label()
        Me.TextBox_mise1 = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip_syushi_syukei = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TextBox_kisyu1 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu1 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu1 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi1 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi2 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu2 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu2 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu2 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise2 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi3 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu3 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu3 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu3 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise3 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi4 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu4 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu4 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu4 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise4 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi5 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu5 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu5 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu5 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise5 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi6 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu6 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu6 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu6 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise6 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi7 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu7 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu7 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu7 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise7 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi8 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu8 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu8 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu8 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise8 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi9 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu9 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu9 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu9 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise9 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi10 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu10 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu10 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu10 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise10 = New System.Windows.Forms.TextBox()
        Me.Label_syushikubun = New System.Windows.Forms.Label()
        Me.TextBox_syushi20 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu20 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu20 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu20 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise20 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi19 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu19 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu19 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu19 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise19 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi18 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu18 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu18 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu18 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise18 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi17 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu17 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu17 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu17 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise17 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi16 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu16 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu16 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu16 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise16 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi15 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu15 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu15 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu15 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise15 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi14 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu14 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu14 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu14 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise14 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi13 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu13 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu13 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu13 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise13 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi12 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu12 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu12 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu12 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise12 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi11 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu11 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu11 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu11 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise11 = New System.Windows.Forms.TextBox()
        Me.VScrollBar_syukei = New System.Windows.Forms.VScrollBar()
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
        Me.Label_kisyukubun = New System.Windows.Forms.Label()
        Me.TextBox_kadoujikan_jikan20 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan19 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan18 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan17 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan16 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan15 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan14 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan13 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan12 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan11 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan10 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan9 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan8 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan7 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan6 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan5 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan4 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan3 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan2 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan1 = New System.Windows.Forms.TextBox()
        Me.Label_jikan = New System.Windows.Forms.Label()
        Me.TextBox_kadoujikan_fun20 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun19 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun18 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun17 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun16 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun15 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun14 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun13 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun12 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun11 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun10 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun9 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun8 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun7 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun6 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun5 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun4 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun3 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun2 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun1 = New System.Windows.Forms.TextBox()
        Me.Label_syuryou_hiduke = New System.Windows.Forms.Label()
        Me.Button_syuryou = New System.Windows.Forms.Button()
        Me.Button_misebetsu_syukei = New System.Windows.Forms.Button()
        Me.Label_graph = New System.Windows.Forms.Label()
        Me.PictureBox_syukei = New System.Windows.Forms.PictureBox()
        Me.TextBox_kadoujikan_fun_goukei = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan_goukei = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi_goukei = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu_goukei = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu_goukei = New System.Windows.Forms.TextBox()
        Me.Label_goukei = New System.Windows.Forms.Label()
        Me.Label_taisyoukensu1 = New System.Windows.Forms.Label()
        Me.TextBox_jikyu_goukei = New System.Windows.Forms.TextBox()
        Me.TextBox_jikyu20 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikyu19 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikyu18 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikyu17 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikyu16 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikyu15 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikyu14 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikyu13 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikyu12 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikyu11 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikyu10 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikyu9 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikyu8 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikyu7 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikyu6 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikyu5 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikyu4 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikyu3 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikyu2 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikyu1 = New System.Windows.Forms.TextBox()
        Me.Label_jikyu = New System.Windows.Forms.Label()
        Me.Label_graph_max = New System.Windows.Forms.Label()
        Me.TextBox_warisu_goukei = New System.Windows.Forms.TextBox()
        Me.TextBox_warisu20 = New System.Windows.Forms.TextBox()
        Me.TextBox_warisu19 = New System.Windows.Forms.TextBox()
        Me.TextBox_warisu18 = New System.Windows.Forms.TextBox()
        Me.TextBox_warisu17 = New System.Windows.Forms.TextBox()
        Me.TextBox_warisu16 = New System.Windows.Forms.TextBox()
        Me.TextBox_warisu15 = New System.Windows.Forms.TextBox()
        Me.TextBox_warisu14 = New System.Windows.Forms.TextBox()
        Me.TextBox_warisu13 = New System.Windows.Forms.TextBox()
        Me.TextBox_warisu12 = New System.Windows.Forms.TextBox()
        Me.TextBox_warisu11 = New System.Windows.Forms.TextBox()
        Me.TextBox_warisu10 = New System.Windows.Forms.TextBox()
        Me.TextBox_warisu9 = New System.Windows.Forms.TextBox()
        Me.TextBox_warisu8 = New System.Windows.Forms.TextBox()
        Me.TextBox_warisu7 = New System.Windows.Forms.TextBox()
        Me.TextBox_warisu6 = New System.Windows.Forms.TextBox()
        Me.TextBox_warisu5 = New System.Windows.Forms.TextBox()
        Me.TextBox_warisu4 = New System.Windows.Forms.TextBox()
        Me.TextBox_warisu3 = New System.Windows.Forms.TextBox()
        Me.TextBox_warisu2 = New System.Windows.Forms.TextBox()
        Me.TextBox_warisu1 = New System.Windows.Forms.TextBox()
        Me.Label_warisu = New System.Windows.Forms.Label()
        Me.TextBox_start_hiduke = New System.Windows.Forms.TextBox()
        Me.TextBox_end_hiduke = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun = New System.Windows.Forms.TextBox()
        Me.Button_kisyubetsu_syukei = New System.Windows.Forms.Button()
        Me.Button_misekisyubetsu_syukei = New System.Windows.Forms.Button()
        Me.Button_misekisyukubunbetsu_syukei = New System.Windows.Forms.Button()
        Me.Label_taisyoukensu2 = New System.Windows.Forms.Label()
        Me.Label_fun = New System.Windows.Forms.Label()
        Me.TextBox_kashidama = New System.Windows.Forms.TextBox()
        Me.Label_kashidama = New System.Windows.Forms.Label()
        Me.Label_kingakukansan = New System.Windows.Forms.Label()
        Me.CheckBox_genkinkansan = New System.Windows.Forms.CheckBox()
        CType(Me.PictureBox_syukei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label_kaishi_hiduke
        '
        Me.Label_kaishi_hiduke.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_kaishi_hiduke.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_kaishi_hiduke.ForeColor = System.Drawing.Color.Magenta
        Me.Label_kaishi_hiduke.Location = New System.Drawing.Point(12, 54)
        Me.Label_kaishi_hiduke.Name = "Label_kaishi_hiduke"
        Me.Label_kaishi_hiduke.Size = New System.Drawing.Size(70, 21)
        Me.Label_kaishi_hiduke.TabIndex = 1
        Me.Label_kaishi_hiduke.Text = "開始日付"
        Me.Label_kaishi_hiduke.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_msg
        '
        Me.Label_msg.ForeColor = System.Drawing.Color.Yellow
        Me.Label_msg.Location = New System.Drawing.Point(9, 612)
        Me.Label_msg.Name = "Label_msg"
        Me.Label_msg.Size = New System.Drawing.Size(970, 13)
        Me.Label_msg.TabIndex = 13
        Me.Label_msg.Text = "メッセージ"
        '
        'Label_mise
        '
        Me.Label_mise.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_mise.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_mise.ForeColor = System.Drawing.Color.Cyan
        Me.Label_mise.Location = New System.Drawing.Point(12, 98)
        Me.Label_mise.Name = "Label_mise"
        Me.Label_mise.Size = New System.Drawing.Size(110, 21)
        Me.Label_mise.TabIndex = 14
        Me.Label_mise.Text = "店"
        Me.Label_mise.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_kisyu
        '
        Me.Label_kisyu.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_kisyu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_kisyu.ForeColor = System.Drawing.Color.Cyan
        Me.Label_kisyu.Location = New System.Drawing.Point(122, 98)
        Me.Label_kisyu.Name = "Label_kisyu"
        Me.Label_kisyu.Size = New System.Drawing.Size(110, 21)
        Me.Label_kisyu.TabIndex = 15
        Me.Label_kisyu.Text = "機種"
        Me.Label_kisyu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_shisyutsu
        '
        Me.Label_shisyutsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_shisyutsu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_shisyutsu.ForeColor = System.Drawing.Color.Cyan
        Me.Label_shisyutsu.Location = New System.Drawing.Point(312, 98)
        Me.Label_shisyutsu.Name = "Label_shisyutsu"
        Me.Label_shisyutsu.Size = New System.Drawing.Size(88, 21)
        Me.Label_shisyutsu.TabIndex = 16
        Me.Label_shisyutsu.Text = "投資"
        Me.Label_shisyutsu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_syunyu
        '
        Me.Label_syunyu.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_syunyu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_syunyu.ForeColor = System.Drawing.Color.Cyan
        Me.Label_syunyu.Location = New System.Drawing.Point(400, 98)
        Me.Label_syunyu.Name = "Label_syunyu"
        Me.Label_syunyu.Size = New System.Drawing.Size(88, 21)
        Me.Label_syunyu.TabIndex = 17
        Me.Label_syunyu.Text = "回収"
        Me.Label_syunyu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_syushi
        '
        Me.Label_syushi.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_syushi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_syushi.ForeColor = System.Drawing.Color.Cyan
        Me.Label_syushi.Location = New System.Drawing.Point(488, 98)
        Me.Label_syushi.Name = "Label_syushi"
        Me.Label_syushi.Size = New System.Drawing.Size(88, 21)
        Me.Label_syushi.TabIndex = 18
        Me.Label_syushi.Text = "収支"
        Me.Label_syushi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_mise1
        '
        Me.TextBox_mise1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise1.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_mise1.Location = New System.Drawing.Point(12, 119)
        Me.TextBox_mise1.MaxLength = 0
        Me.TextBox_mise1.Multiline = True
        Me.TextBox_mise1.Name = "TextBox_mise1"
        Me.TextBox_mise1.ReadOnly = True
        Me.TextBox_mise1.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_mise1.TabIndex = 19
        Me.TextBox_mise1.TabStop = False
        '
        'ContextMenuStrip_syushi_syukei
        '
        Me.ContextMenuStrip_syushi_syukei.Name = "ContextMenuStrip_syushi_syukei"
        Me.ContextMenuStrip_syushi_syukei.Size = New System.Drawing.Size(61, 4)
        '
        'TextBox_kisyu1
        '
        Me.TextBox_kisyu1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu1.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyu1.Location = New System.Drawing.Point(122, 119)
        Me.TextBox_kisyu1.MaxLength = 0
        Me.TextBox_kisyu1.Multiline = True
        Me.TextBox_kisyu1.Name = "TextBox_kisyu1"
        Me.TextBox_kisyu1.ReadOnly = True
        Me.TextBox_kisyu1.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyu1.TabIndex = 20
        Me.TextBox_kisyu1.TabStop = False
        '
        'TextBox_syunyu1
        '
        Me.TextBox_syunyu1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu1.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syunyu1.Location = New System.Drawing.Point(400, 119)
        Me.TextBox_syunyu1.MaxLength = 0
        Me.TextBox_syunyu1.Multiline = True
        Me.TextBox_syunyu1.Name = "TextBox_syunyu1"
        Me.TextBox_syunyu1.ReadOnly = True
        Me.TextBox_syunyu1.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu1.TabIndex = 22
        Me.TextBox_syunyu1.TabStop = False
        Me.TextBox_syunyu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu1
        '
        Me.TextBox_shisyutsu1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu1.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_shisyutsu1.Location = New System.Drawing.Point(312, 119)
        Me.TextBox_shisyutsu1.MaxLength = 0
        Me.TextBox_shisyutsu1.Multiline = True
        Me.TextBox_shisyutsu1.Name = "TextBox_shisyutsu1"
        Me.TextBox_shisyutsu1.ReadOnly = True
        Me.TextBox_shisyutsu1.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu1.TabIndex = 21
        Me.TextBox_shisyutsu1.TabStop = False
        Me.TextBox_shisyutsu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi1
        '
        Me.TextBox_syushi1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi1.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syushi1.Location = New System.Drawing.Point(488, 119)
        Me.TextBox_syushi1.MaxLength = 0
        Me.TextBox_syushi1.Multiline = True
        Me.TextBox_syushi1.Name = "TextBox_syushi1"
        Me.TextBox_syushi1.ReadOnly = True
        Me.TextBox_syushi1.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi1.TabIndex = 23
        Me.TextBox_syushi1.TabStop = False
        Me.TextBox_syushi1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi2
        '
        Me.TextBox_syushi2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi2.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syushi2.Location = New System.Drawing.Point(488, 140)
        Me.TextBox_syushi2.MaxLength = 0
        Me.TextBox_syushi2.Multiline = True
        Me.TextBox_syushi2.Name = "TextBox_syushi2"
        Me.TextBox_syushi2.ReadOnly = True
        Me.TextBox_syushi2.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi2.TabIndex = 28
        Me.TextBox_syushi2.TabStop = False
        Me.TextBox_syushi2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu2
        '
        Me.TextBox_syunyu2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu2.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syunyu2.Location = New System.Drawing.Point(400, 140)
        Me.TextBox_syunyu2.MaxLength = 0
        Me.TextBox_syunyu2.Multiline = True
        Me.TextBox_syunyu2.Name = "TextBox_syunyu2"
        Me.TextBox_syunyu2.ReadOnly = True
        Me.TextBox_syunyu2.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu2.TabIndex = 27
        Me.TextBox_syunyu2.TabStop = False
        Me.TextBox_syunyu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu2
        '
        Me.TextBox_shisyutsu2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu2.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_shisyutsu2.Location = New System.Drawing.Point(312, 140)
        Me.TextBox_shisyutsu2.MaxLength = 0
        Me.TextBox_shisyutsu2.Multiline = True
        Me.TextBox_shisyutsu2.Name = "TextBox_shisyutsu2"
        Me.TextBox_shisyutsu2.ReadOnly = True
        Me.TextBox_shisyutsu2.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu2.TabIndex = 26
        Me.TextBox_shisyutsu2.TabStop = False
        Me.TextBox_shisyutsu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu2
        '
        Me.TextBox_kisyu2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu2.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyu2.Location = New System.Drawing.Point(122, 140)
        Me.TextBox_kisyu2.MaxLength = 0
        Me.TextBox_kisyu2.Multiline = True
        Me.TextBox_kisyu2.Name = "TextBox_kisyu2"
        Me.TextBox_kisyu2.ReadOnly = True
        Me.TextBox_kisyu2.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyu2.TabIndex = 25
        Me.TextBox_kisyu2.TabStop = False
        '
        'TextBox_mise2
        '
        Me.TextBox_mise2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise2.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_mise2.Location = New System.Drawing.Point(12, 140)
        Me.TextBox_mise2.MaxLength = 0
        Me.TextBox_mise2.Multiline = True
        Me.TextBox_mise2.Name = "TextBox_mise2"
        Me.TextBox_mise2.ReadOnly = True
        Me.TextBox_mise2.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_mise2.TabIndex = 24
        Me.TextBox_mise2.TabStop = False
        '
        'TextBox_syushi3
        '
        Me.TextBox_syushi3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi3.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syushi3.Location = New System.Drawing.Point(488, 161)
        Me.TextBox_syushi3.MaxLength = 0
        Me.TextBox_syushi3.Multiline = True
        Me.TextBox_syushi3.Name = "TextBox_syushi3"
        Me.TextBox_syushi3.ReadOnly = True
        Me.TextBox_syushi3.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi3.TabIndex = 33
        Me.TextBox_syushi3.TabStop = False
        Me.TextBox_syushi3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu3
        '
        Me.TextBox_syunyu3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu3.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syunyu3.Location = New System.Drawing.Point(400, 161)
        Me.TextBox_syunyu3.MaxLength = 0
        Me.TextBox_syunyu3.Multiline = True
        Me.TextBox_syunyu3.Name = "TextBox_syunyu3"
        Me.TextBox_syunyu3.ReadOnly = True
        Me.TextBox_syunyu3.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu3.TabIndex = 32
        Me.TextBox_syunyu3.TabStop = False
        Me.TextBox_syunyu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu3
        '
        Me.TextBox_shisyutsu3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu3.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_shisyutsu3.Location = New System.Drawing.Point(312, 161)
        Me.TextBox_shisyutsu3.MaxLength = 0
        Me.TextBox_shisyutsu3.Multiline = True
        Me.TextBox_shisyutsu3.Name = "TextBox_shisyutsu3"
        Me.TextBox_shisyutsu3.ReadOnly = True
        Me.TextBox_shisyutsu3.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu3.TabIndex = 31
        Me.TextBox_shisyutsu3.TabStop = False
        Me.TextBox_shisyutsu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu3
        '
        Me.TextBox_kisyu3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu3.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyu3.Location = New System.Drawing.Point(122, 161)
        Me.TextBox_kisyu3.MaxLength = 0
        Me.TextBox_kisyu3.Multiline = True
        Me.TextBox_kisyu3.Name = "TextBox_kisyu3"
        Me.TextBox_kisyu3.ReadOnly = True
        Me.TextBox_kisyu3.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyu3.TabIndex = 30
        Me.TextBox_kisyu3.TabStop = False
        '
        'TextBox_mise3
        '
        Me.TextBox_mise3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise3.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_mise3.Location = New System.Drawing.Point(12, 161)
        Me.TextBox_mise3.MaxLength = 0
        Me.TextBox_mise3.Multiline = True
        Me.TextBox_mise3.Name = "TextBox_mise3"
        Me.TextBox_mise3.ReadOnly = True
        Me.TextBox_mise3.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_mise3.TabIndex = 29
        Me.TextBox_mise3.TabStop = False
        '
        'TextBox_syushi4
        '
        Me.TextBox_syushi4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi4.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syushi4.Location = New System.Drawing.Point(488, 182)
        Me.TextBox_syushi4.MaxLength = 0
        Me.TextBox_syushi4.Multiline = True
        Me.TextBox_syushi4.Name = "TextBox_syushi4"
        Me.TextBox_syushi4.ReadOnly = True
        Me.TextBox_syushi4.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi4.TabIndex = 38
        Me.TextBox_syushi4.TabStop = False
        Me.TextBox_syushi4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu4
        '
        Me.TextBox_syunyu4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu4.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syunyu4.Location = New System.Drawing.Point(400, 182)
        Me.TextBox_syunyu4.MaxLength = 0
        Me.TextBox_syunyu4.Multiline = True
        Me.TextBox_syunyu4.Name = "TextBox_syunyu4"
        Me.TextBox_syunyu4.ReadOnly = True
        Me.TextBox_syunyu4.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu4.TabIndex = 37
        Me.TextBox_syunyu4.TabStop = False
        Me.TextBox_syunyu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu4
        '
        Me.TextBox_shisyutsu4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu4.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_shisyutsu4.Location = New System.Drawing.Point(312, 182)
        Me.TextBox_shisyutsu4.MaxLength = 0
        Me.TextBox_shisyutsu4.Multiline = True
        Me.TextBox_shisyutsu4.Name = "TextBox_shisyutsu4"
        Me.TextBox_shisyutsu4.ReadOnly = True
        Me.TextBox_shisyutsu4.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu4.TabIndex = 36
        Me.TextBox_shisyutsu4.TabStop = False
        Me.TextBox_shisyutsu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu4
        '
        Me.TextBox_kisyu4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu4.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyu4.Location = New System.Drawing.Point(122, 182)
        Me.TextBox_kisyu4.MaxLength = 0
        Me.TextBox_kisyu4.Multiline = True
        Me.TextBox_kisyu4.Name = "TextBox_kisyu4"
        Me.TextBox_kisyu4.ReadOnly = True
        Me.TextBox_kisyu4.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyu4.TabIndex = 35
        Me.TextBox_kisyu4.TabStop = False
        '
        'TextBox_mise4
        '
        Me.TextBox_mise4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise4.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_mise4.Location = New System.Drawing.Point(12, 182)
        Me.TextBox_mise4.MaxLength = 0
        Me.TextBox_mise4.Multiline = True
        Me.TextBox_mise4.Name = "TextBox_mise4"
        Me.TextBox_mise4.ReadOnly = True
        Me.TextBox_mise4.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_mise4.TabIndex = 34
        Me.TextBox_mise4.TabStop = False
        '
        'TextBox_syushi5
        '
        Me.TextBox_syushi5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi5.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syushi5.Location = New System.Drawing.Point(488, 203)
        Me.TextBox_syushi5.MaxLength = 0
        Me.TextBox_syushi5.Multiline = True
        Me.TextBox_syushi5.Name = "TextBox_syushi5"
        Me.TextBox_syushi5.ReadOnly = True
        Me.TextBox_syushi5.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi5.TabIndex = 43
        Me.TextBox_syushi5.TabStop = False
        Me.TextBox_syushi5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu5
        '
        Me.TextBox_syunyu5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu5.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syunyu5.Location = New System.Drawing.Point(400, 203)
        Me.TextBox_syunyu5.MaxLength = 0
        Me.TextBox_syunyu5.Multiline = True
        Me.TextBox_syunyu5.Name = "TextBox_syunyu5"
        Me.TextBox_syunyu5.ReadOnly = True
        Me.TextBox_syunyu5.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu5.TabIndex = 42
        Me.TextBox_syunyu5.TabStop = False
        Me.TextBox_syunyu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu5
        '
        Me.TextBox_shisyutsu5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu5.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_shisyutsu5.Location = New System.Drawing.Point(312, 203)
        Me.TextBox_shisyutsu5.MaxLength = 0
        Me.TextBox_shisyutsu5.Multiline = True
        Me.TextBox_shisyutsu5.Name = "TextBox_shisyutsu5"
        Me.TextBox_shisyutsu5.ReadOnly = True
        Me.TextBox_shisyutsu5.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu5.TabIndex = 41
        Me.TextBox_shisyutsu5.TabStop = False
        Me.TextBox_shisyutsu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu5
        '
        Me.TextBox_kisyu5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu5.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyu5.Location = New System.Drawing.Point(122, 203)
        Me.TextBox_kisyu5.MaxLength = 0
        Me.TextBox_kisyu5.Multiline = True
        Me.TextBox_kisyu5.Name = "TextBox_kisyu5"
        Me.TextBox_kisyu5.ReadOnly = True
        Me.TextBox_kisyu5.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyu5.TabIndex = 40
        Me.TextBox_kisyu5.TabStop = False
        '
        'TextBox_mise5
        '
        Me.TextBox_mise5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise5.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_mise5.Location = New System.Drawing.Point(12, 203)
        Me.TextBox_mise5.MaxLength = 0
        Me.TextBox_mise5.Multiline = True
        Me.TextBox_mise5.Name = "TextBox_mise5"
        Me.TextBox_mise5.ReadOnly = True
        Me.TextBox_mise5.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_mise5.TabIndex = 39
        Me.TextBox_mise5.TabStop = False
        '
        'TextBox_syushi6
        '
        Me.TextBox_syushi6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi6.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syushi6.Location = New System.Drawing.Point(488, 224)
        Me.TextBox_syushi6.MaxLength = 0
        Me.TextBox_syushi6.Multiline = True
        Me.TextBox_syushi6.Name = "TextBox_syushi6"
        Me.TextBox_syushi6.ReadOnly = True
        Me.TextBox_syushi6.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi6.TabIndex = 48
        Me.TextBox_syushi6.TabStop = False
        Me.TextBox_syushi6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu6
        '
        Me.TextBox_syunyu6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu6.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syunyu6.Location = New System.Drawing.Point(400, 224)
        Me.TextBox_syunyu6.MaxLength = 0
        Me.TextBox_syunyu6.Multiline = True
        Me.TextBox_syunyu6.Name = "TextBox_syunyu6"
        Me.TextBox_syunyu6.ReadOnly = True
        Me.TextBox_syunyu6.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu6.TabIndex = 47
        Me.TextBox_syunyu6.TabStop = False
        Me.TextBox_syunyu6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu6
        '
        Me.TextBox_shisyutsu6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu6.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_shisyutsu6.Location = New System.Drawing.Point(312, 224)
        Me.TextBox_shisyutsu6.MaxLength = 0
        Me.TextBox_shisyutsu6.Multiline = True
        Me.TextBox_shisyutsu6.Name = "TextBox_shisyutsu6"
        Me.TextBox_shisyutsu6.ReadOnly = True
        Me.TextBox_shisyutsu6.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu6.TabIndex = 46
        Me.TextBox_shisyutsu6.TabStop = False
        Me.TextBox_shisyutsu6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu6
        '
        Me.TextBox_kisyu6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu6.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyu6.Location = New System.Drawing.Point(122, 224)
        Me.TextBox_kisyu6.MaxLength = 0
        Me.TextBox_kisyu6.Multiline = True
        Me.TextBox_kisyu6.Name = "TextBox_kisyu6"
        Me.TextBox_kisyu6.ReadOnly = True
        Me.TextBox_kisyu6.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyu6.TabIndex = 45
        Me.TextBox_kisyu6.TabStop = False
        '
        'TextBox_mise6
        '
        Me.TextBox_mise6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise6.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_mise6.Location = New System.Drawing.Point(12, 224)
        Me.TextBox_mise6.MaxLength = 0
        Me.TextBox_mise6.Multiline = True
        Me.TextBox_mise6.Name = "TextBox_mise6"
        Me.TextBox_mise6.ReadOnly = True
        Me.TextBox_mise6.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_mise6.TabIndex = 44
        Me.TextBox_mise6.TabStop = False
        '
        'TextBox_syushi7
        '
        Me.TextBox_syushi7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi7.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syushi7.Location = New System.Drawing.Point(488, 245)
        Me.TextBox_syushi7.MaxLength = 0
        Me.TextBox_syushi7.Multiline = True
        Me.TextBox_syushi7.Name = "TextBox_syushi7"
        Me.TextBox_syushi7.ReadOnly = True
        Me.TextBox_syushi7.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi7.TabIndex = 53
        Me.TextBox_syushi7.TabStop = False
        Me.TextBox_syushi7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu7
        '
        Me.TextBox_syunyu7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu7.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syunyu7.Location = New System.Drawing.Point(400, 245)
        Me.TextBox_syunyu7.MaxLength = 0
        Me.TextBox_syunyu7.Multiline = True
        Me.TextBox_syunyu7.Name = "TextBox_syunyu7"
        Me.TextBox_syunyu7.ReadOnly = True
        Me.TextBox_syunyu7.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu7.TabIndex = 52
        Me.TextBox_syunyu7.TabStop = False
        Me.TextBox_syunyu7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu7
        '
        Me.TextBox_shisyutsu7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu7.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_shisyutsu7.Location = New System.Drawing.Point(312, 245)
        Me.TextBox_shisyutsu7.MaxLength = 0
        Me.TextBox_shisyutsu7.Multiline = True
        Me.TextBox_shisyutsu7.Name = "TextBox_shisyutsu7"
        Me.TextBox_shisyutsu7.ReadOnly = True
        Me.TextBox_shisyutsu7.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu7.TabIndex = 51
        Me.TextBox_shisyutsu7.TabStop = False
        Me.TextBox_shisyutsu7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu7
        '
        Me.TextBox_kisyu7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu7.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyu7.Location = New System.Drawing.Point(122, 245)
        Me.TextBox_kisyu7.MaxLength = 0
        Me.TextBox_kisyu7.Multiline = True
        Me.TextBox_kisyu7.Name = "TextBox_kisyu7"
        Me.TextBox_kisyu7.ReadOnly = True
        Me.TextBox_kisyu7.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyu7.TabIndex = 50
        Me.TextBox_kisyu7.TabStop = False
        '
        'TextBox_mise7
        '
        Me.TextBox_mise7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise7.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_mise7.Location = New System.Drawing.Point(12, 245)
        Me.TextBox_mise7.MaxLength = 0
        Me.TextBox_mise7.Multiline = True
        Me.TextBox_mise7.Name = "TextBox_mise7"
        Me.TextBox_mise7.ReadOnly = True
        Me.TextBox_mise7.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_mise7.TabIndex = 49
        Me.TextBox_mise7.TabStop = False
        '
        'TextBox_syushi8
        '
        Me.TextBox_syushi8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi8.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syushi8.Location = New System.Drawing.Point(488, 266)
        Me.TextBox_syushi8.MaxLength = 0
        Me.TextBox_syushi8.Multiline = True
        Me.TextBox_syushi8.Name = "TextBox_syushi8"
        Me.TextBox_syushi8.ReadOnly = True
        Me.TextBox_syushi8.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi8.TabIndex = 58
        Me.TextBox_syushi8.TabStop = False
        Me.TextBox_syushi8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu8
        '
        Me.TextBox_syunyu8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu8.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syunyu8.Location = New System.Drawing.Point(400, 266)
        Me.TextBox_syunyu8.MaxLength = 0
        Me.TextBox_syunyu8.Multiline = True
        Me.TextBox_syunyu8.Name = "TextBox_syunyu8"
        Me.TextBox_syunyu8.ReadOnly = True
        Me.TextBox_syunyu8.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu8.TabIndex = 57
        Me.TextBox_syunyu8.TabStop = False
        Me.TextBox_syunyu8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu8
        '
        Me.TextBox_shisyutsu8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu8.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_shisyutsu8.Location = New System.Drawing.Point(312, 266)
        Me.TextBox_shisyutsu8.MaxLength = 0
        Me.TextBox_shisyutsu8.Multiline = True
        Me.TextBox_shisyutsu8.Name = "TextBox_shisyutsu8"
        Me.TextBox_shisyutsu8.ReadOnly = True
        Me.TextBox_shisyutsu8.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu8.TabIndex = 56
        Me.TextBox_shisyutsu8.TabStop = False
        Me.TextBox_shisyutsu8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu8
        '
        Me.TextBox_kisyu8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu8.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyu8.Location = New System.Drawing.Point(122, 266)
        Me.TextBox_kisyu8.MaxLength = 0
        Me.TextBox_kisyu8.Multiline = True
        Me.TextBox_kisyu8.Name = "TextBox_kisyu8"
        Me.TextBox_kisyu8.ReadOnly = True
        Me.TextBox_kisyu8.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyu8.TabIndex = 55
        Me.TextBox_kisyu8.TabStop = False
        '
        'TextBox_mise8
        '
        Me.TextBox_mise8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise8.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_mise8.Location = New System.Drawing.Point(12, 266)
        Me.TextBox_mise8.MaxLength = 0
        Me.TextBox_mise8.Multiline = True
        Me.TextBox_mise8.Name = "TextBox_mise8"
        Me.TextBox_mise8.ReadOnly = True
        Me.TextBox_mise8.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_mise8.TabIndex = 54
        Me.TextBox_mise8.TabStop = False
        '
        'TextBox_syushi9
        '
        Me.TextBox_syushi9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi9.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syushi9.Location = New System.Drawing.Point(488, 287)
        Me.TextBox_syushi9.MaxLength = 0
        Me.TextBox_syushi9.Multiline = True
        Me.TextBox_syushi9.Name = "TextBox_syushi9"
        Me.TextBox_syushi9.ReadOnly = True
        Me.TextBox_syushi9.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi9.TabIndex = 63
        Me.TextBox_syushi9.TabStop = False
        Me.TextBox_syushi9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu9
        '
        Me.TextBox_syunyu9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu9.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syunyu9.Location = New System.Drawing.Point(400, 287)
        Me.TextBox_syunyu9.MaxLength = 0
        Me.TextBox_syunyu9.Multiline = True
        Me.TextBox_syunyu9.Name = "TextBox_syunyu9"
        Me.TextBox_syunyu9.ReadOnly = True
        Me.TextBox_syunyu9.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu9.TabIndex = 62
        Me.TextBox_syunyu9.TabStop = False
        Me.TextBox_syunyu9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu9
        '
        Me.TextBox_shisyutsu9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu9.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_shisyutsu9.Location = New System.Drawing.Point(312, 287)
        Me.TextBox_shisyutsu9.MaxLength = 0
        Me.TextBox_shisyutsu9.Multiline = True
        Me.TextBox_shisyutsu9.Name = "TextBox_shisyutsu9"
        Me.TextBox_shisyutsu9.ReadOnly = True
        Me.TextBox_shisyutsu9.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu9.TabIndex = 61
        Me.TextBox_shisyutsu9.TabStop = False
        Me.TextBox_shisyutsu9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu9
        '
        Me.TextBox_kisyu9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu9.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyu9.Location = New System.Drawing.Point(122, 287)
        Me.TextBox_kisyu9.MaxLength = 0
        Me.TextBox_kisyu9.Multiline = True
        Me.TextBox_kisyu9.Name = "TextBox_kisyu9"
        Me.TextBox_kisyu9.ReadOnly = True
        Me.TextBox_kisyu9.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyu9.TabIndex = 60
        Me.TextBox_kisyu9.TabStop = False
        '
        'TextBox_mise9
        '
        Me.TextBox_mise9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise9.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_mise9.Location = New System.Drawing.Point(12, 287)
        Me.TextBox_mise9.MaxLength = 0
        Me.TextBox_mise9.Multiline = True
        Me.TextBox_mise9.Name = "TextBox_mise9"
        Me.TextBox_mise9.ReadOnly = True
        Me.TextBox_mise9.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_mise9.TabIndex = 59
        Me.TextBox_mise9.TabStop = False
        '
        'TextBox_syushi10
        '
        Me.TextBox_syushi10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi10.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syushi10.Location = New System.Drawing.Point(488, 308)
        Me.TextBox_syushi10.MaxLength = 0
        Me.TextBox_syushi10.Multiline = True
        Me.TextBox_syushi10.Name = "TextBox_syushi10"
        Me.TextBox_syushi10.ReadOnly = True
        Me.TextBox_syushi10.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi10.TabIndex = 68
        Me.TextBox_syushi10.TabStop = False
        Me.TextBox_syushi10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu10
        '
        Me.TextBox_syunyu10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu10.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syunyu10.Location = New System.Drawing.Point(400, 308)
        Me.TextBox_syunyu10.MaxLength = 0
        Me.TextBox_syunyu10.Multiline = True
        Me.TextBox_syunyu10.Name = "TextBox_syunyu10"
        Me.TextBox_syunyu10.ReadOnly = True
        Me.TextBox_syunyu10.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu10.TabIndex = 67
        Me.TextBox_syunyu10.TabStop = False
        Me.TextBox_syunyu10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu10
        '
        Me.TextBox_shisyutsu10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu10.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_shisyutsu10.Location = New System.Drawing.Point(312, 308)
        Me.TextBox_shisyutsu10.MaxLength = 0
        Me.TextBox_shisyutsu10.Multiline = True
        Me.TextBox_shisyutsu10.Name = "TextBox_shisyutsu10"
        Me.TextBox_shisyutsu10.ReadOnly = True
        Me.TextBox_shisyutsu10.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu10.TabIndex = 66
        Me.TextBox_shisyutsu10.TabStop = False
        Me.TextBox_shisyutsu10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu10
        '
        Me.TextBox_kisyu10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu10.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kisyu10.Location = New System.Drawing.Point(122, 308)
        Me.TextBox_kisyu10.MaxLength = 0
        Me.TextBox_kisyu10.Multiline = True
        Me.TextBox_kisyu10.Name = "TextBox_kisyu10"
        Me.TextBox_kisyu10.ReadOnly = True
        Me.TextBox_kisyu10.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyu10.TabIndex = 65
        Me.TextBox_kisyu10.TabStop = False
        '
        'TextBox_mise10
        '
        Me.TextBox_mise10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise10.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_mise10.Location = New System.Drawing.Point(12, 308)
        Me.TextBox_mise10.MaxLength = 0
        Me.TextBox_mise10.Multiline = True
        Me.TextBox_mise10.Name = "TextBox_mise10"
        Me.TextBox_mise10.ReadOnly = True
        Me.TextBox_mise10.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_mise10.TabIndex = 64
        Me.TextBox_mise10.TabStop = False
        '
        'Label_syushikubun
        '
        Me.Label_syushikubun.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_syushikubun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_syushikubun.ForeColor = System.Drawing.Color.Magenta
        Me.Label_syushikubun.Location = New System.Drawing.Point(352, 54)
        Me.Label_syushikubun.Name = "Label_syushikubun"
        Me.Label_syushikubun.Size = New System.Drawing.Size(70, 21)
        Me.Label_syushikubun.TabIndex = 70
        Me.Label_syushikubun.Text = "収支区分"
        Me.Label_syushikubun.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_syushi20
        '
        Me.TextBox_syushi20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi20.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syushi20.Location = New System.Drawing.Point(488, 518)
        Me.TextBox_syushi20.MaxLength = 0
        Me.TextBox_syushi20.Multiline = True
        Me.TextBox_syushi20.Name = "TextBox_syushi20"
        Me.TextBox_syushi20.ReadOnly = True
        Me.TextBox_syushi20.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi20.TabIndex = 120
        Me.TextBox_syushi20.TabStop = False
        Me.TextBox_syushi20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu20
        '
        Me.TextBox_syunyu20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu20.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syunyu20.Location = New System.Drawing.Point(400, 518)
        Me.TextBox_syunyu20.MaxLength = 0
        Me.TextBox_syunyu20.Multiline = True
        Me.TextBox_syunyu20.Name = "TextBox_syunyu20"
        Me.TextBox_syunyu20.ReadOnly = True
        Me.TextBox_syunyu20.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu20.TabIndex = 119
        Me.TextBox_syunyu20.TabStop = False
        Me.TextBox_syunyu20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu20
        '
        Me.TextBox_shisyutsu20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu20.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_shisyutsu20.Location = New System.Drawing.Point(312, 518)
        Me.TextBox_shisyutsu20.MaxLength = 0
        Me.TextBox_shisyutsu20.Multiline = True
        Me.TextBox_shisyutsu20.Name = "TextBox_shisyutsu20"
        Me.TextBox_shisyutsu20.ReadOnly = True
        Me.TextBox_shisyutsu20.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu20.TabIndex = 118
        Me.TextBox_shisyutsu20.TabStop = False
        Me.TextBox_shisyutsu20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kisyu20
        '
        Me.TextBox_kisyu20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

End Class
