Partial Class hibetsu_syukei
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(hibetsu_syukei))
        Me.Button_syuryou = New System.Windows.Forms.Button()
        Me.Label_taisyoukensu1 = New System.Windows.Forms.Label()
        Me.Label_taisyoukensu2 = New System.Windows.Forms.Label()
        Me.Label_kaishi_hiduke = New System.Windows.Forms.Label()
        Me.TextBox_start_hiduke = New System.Windows.Forms.TextBox()
        Me.Label_syuryou_hiduke = New System.Windows.Forms.Label()
        Me.TextBox_end_hiduke = New System.Windows.Forms.TextBox()
        Me.Label_syushikubun = New System.Windows.Forms.Label()
        Me.TextBox_syushikubun = New System.Windows.Forms.TextBox()
        Me.Label_mise = New System.Windows.Forms.Label()
        Me.TextBox_mise = New System.Windows.Forms.TextBox()
        Me.Label_kisyu = New System.Windows.Forms.Label()
        Me.TextBox_kisyu = New System.Windows.Forms.TextBox()
        Me.Label_kisyukubun = New System.Windows.Forms.Label()
        Me.TextBox_kisyukubun = New System.Windows.Forms.TextBox()
        Me.Label_daibangou = New System.Windows.Forms.Label()
        Me.TextBox_daibangou = New System.Windows.Forms.TextBox()
        Me.Label_kashidama = New System.Windows.Forms.Label()
        Me.TextBox_kashidama = New System.Windows.Forms.TextBox()
        Me.Label_kingakukansan = New System.Windows.Forms.Label()
        Me.CheckBox_genkinkansan = New System.Windows.Forms.CheckBox()
        Me.ContextMenuStrip_hibetsu_syukei = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Label_hiduke = New System.Windows.Forms.Label()
        Me.TextBox_hiduke20 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke19 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke18 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke17 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke16 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke15 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke14 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke13 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke12 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke11 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke10 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke9 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke8 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke7 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke6 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke5 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke4 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke3 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke2 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke1 = New System.Windows.Forms.TextBox()
        Me.Label_shisyutsu = New System.Windows.Forms.Label()
        Me.TextBox_shisyutsu20 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu19 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu18 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu17 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu16 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu15 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu14 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu13 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu12 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu11 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu10 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu9 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu8 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu7 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu6 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu5 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu4 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu3 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu2 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu1 = New System.Windows.Forms.TextBox()
        Me.Label_syunyu = New System.Windows.Forms.Label()
        Me.TextBox_syunyu20 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu19 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu18 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu17 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu16 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu15 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu14 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu13 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu12 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu11 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu10 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu9 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu8 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu7 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu6 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu5 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu4 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu3 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu2 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu1 = New System.Windows.Forms.TextBox()
        Me.Label_syushi = New System.Windows.Forms.Label()
        Me.TextBox_syushi20 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi19 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi18 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi17 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi16 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi15 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi14 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi13 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi12 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi11 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi10 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi9 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi8 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi7 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi6 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi5 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi4 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi3 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi2 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi1 = New System.Windows.Forms.TextBox()
        Me.Label_ruikeisyushi = New System.Windows.Forms.Label()
        Me.TextBox_ruikeisyushi20 = New System.Windows.Forms.TextBox()
        Me.TextBox_ruikeisyushi19 = New System.Windows.Forms.TextBox()
        Me.TextBox_ruikeisyushi18 = New System.Windows.Forms.TextBox()
        Me.TextBox_ruikeisyushi17 = New System.Windows.Forms.TextBox()
        Me.TextBox_ruikeisyushi16 = New System.Windows.Forms.TextBox()
        Me.TextBox_ruikeisyushi15 = New System.Windows.Forms.TextBox()
        Me.TextBox_ruikeisyushi14 = New System.Windows.Forms.TextBox()
        Me.TextBox_ruikeisyushi13 = New System.Windows.Forms.TextBox()
        Me.TextBox_ruikeisyushi12 = New System.Windows.Forms.TextBox()
        Me.TextBox_ruikeisyushi11 = New System.Windows.Forms.TextBox()
        Me.TextBox_ruikeisyushi10 = New System.Windows.Forms.TextBox()
        Me.TextBox_ruikeisyushi9 = New System.Windows.Forms.TextBox()
        Me.TextBox_ruikeisyushi8 = New System.Windows.Forms.TextBox()
        Me.TextBox_ruikeisyushi7 = New System.Windows.Forms.TextBox()
        Me.TextBox_ruikeisyushi6 = New System.Windows.Forms.TextBox()
        Me.TextBox_ruikeisyushi5 = New System.Windows.Forms.TextBox()
        Me.TextBox_ruikeisyushi4 = New System.Windows.Forms.TextBox()
        Me.TextBox_ruikeisyushi3 = New System.Windows.Forms.TextBox()
        Me.TextBox_ruikeisyushi2 = New System.Windows.Forms.TextBox()
        Me.TextBox_ruikeisyushi1 = New System.Windows.Forms.TextBox()
        Me.Label_jikan = New System.Windows.Forms.Label()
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
        Me.Label_fun = New System.Windows.Forms.Label()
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
        Me.Label_jikyu = New System.Windows.Forms.Label()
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
        Me.Label_warisu = New System.Windows.Forms.Label()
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
        Me.Label_goukei = New System.Windows.Forms.Label()
        Me.TextBox_shisyutsu_goukei = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu_goukei = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi_goukei = New System.Windows.Forms.TextBox()
        Me.TextBox_ruikeisyushi_goukei = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan_goukei = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun_goukei = New System.Windows.Forms.TextBox()
        Me.TextBox_jikyu_goukei = New System.Windows.Forms.TextBox()
        Me.TextBox_warisu_goukei = New System.Windows.Forms.TextBox()
        Me.Label_graph = New System.Windows.Forms.Label()
        Me.PictureBox_syukei = New System.Windows.Forms.PictureBox()
        Me.VScrollBar_syukei = New System.Windows.Forms.VScrollBar()
        Me.Label_graph_max = New System.Windows.Forms.Label()
        Me.Button_hibetsu_syukei = New System.Windows.Forms.Button()
        Me.Button_tsukibetsu_syukei = New System.Windows.Forms.Button()
        Me.Label_msg = New System.Windows.Forms.Label()
        CType(Me.PictureBox_syukei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.Button_syuryou.TabIndex = 5001
        Me.Button_syuryou.Text = "日別集計終了"
        Me.Button_syuryou.UseVisualStyleBackColor = False
        '
        'Label_taisyoukensu1
        '
        Me.Label_taisyoukensu1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label_taisyoukensu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_taisyoukensu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_taisyoukensu1.ForeColor = System.Drawing.Color.Magenta
        Me.Label_taisyoukensu1.Location = New System.Drawing.Point(774, 12)
        Me.Label_taisyoukensu1.Name = "Label_taisyoukensu1"
        Me.Label_taisyoukensu1.Size = New System.Drawing.Size(70, 21)
        Me.Label_taisyoukensu1.TabIndex = 6001
        Me.Label_taisyoukensu1.Text = "対象件数"
        Me.Label_taisyoukensu1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_taisyoukensu2
        '
        Me.Label_taisyoukensu2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label_taisyoukensu2.BackColor = System.Drawing.SystemColors.Window
        Me.Label_taisyoukensu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_taisyoukensu2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_taisyoukensu2.Location = New System.Drawing.Point(844, 12)
        Me.Label_taisyoukensu2.Name = "Label_taisyoukensu2"
        Me.Label_taisyoukensu2.Size = New System.Drawing.Size(50, 21)
        Me.Label_taisyoukensu2.TabIndex = 6002
        Me.Label_taisyoukensu2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_kaishi_hiduke
        '
        Me.Label_kaishi_hiduke.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_kaishi_hiduke.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_kaishi_hiduke.ForeColor = System.Drawing.Color.Magenta
        Me.Label_kaishi_hiduke.Location = New System.Drawing.Point(12, 48)
        Me.Label_kaishi_hiduke.Name = "Label_kaishi_hiduke"
        Me.Label_kaishi_hiduke.Size = New System.Drawing.Size(70, 21)
        Me.Label_kaishi_hiduke.TabIndex = 6003
        Me.Label_kaishi_hiduke.Text = "開始日付"
        Me.Label_kaishi_hiduke.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_start_hiduke
        '
        Me.TextBox_start_hiduke.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_start_hiduke.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_start_hiduke.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_start_hiduke.Location = New System.Drawing.Point(82, 48)
        Me.TextBox_start_hiduke.MaxLength = 0
        Me.TextBox_start_hiduke.Multiline = True
        Me.TextBox_start_hiduke.Name = "TextBox_start_hiduke"
        Me.TextBox_start_hiduke.ReadOnly = True
        Me.TextBox_start_hiduke.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_start_hiduke.TabIndex = 1000
        '
        'Label_syuryou_hiduke
        '
        Me.Label_syuryou_hiduke.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_syuryou_hiduke.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_syuryou_hiduke.ForeColor = System.Drawing.Color.Magenta
        Me.Label_syuryou_hiduke.Location = New System.Drawing.Point(182, 48)
        Me.Label_syuryou_hiduke.Name = "Label_syuryou_hiduke"
        Me.Label_syuryou_hiduke.Size = New System.Drawing.Size(70, 21)
        Me.Label_syuryou_hiduke.TabIndex = 6004
        Me.Label_syuryou_hiduke.Text = "終了日付"
        Me.Label_syuryou_hiduke.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_end_hiduke
        '
        Me.TextBox_end_hiduke.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_end_hiduke.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_end_hiduke.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_end_hiduke.Location = New System.Drawing.Point(252, 48)
        Me.TextBox_end_hiduke.MaxLength = 0
        Me.TextBox_end_hiduke.Multiline = True
        Me.TextBox_end_hiduke.Name = "TextBox_end_hiduke"
        Me.TextBox_end_hiduke.ReadOnly = True
        Me.TextBox_end_hiduke.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_end_hiduke.TabIndex = 1001
        '
        'Label_syushikubun
        '
        Me.Label_syushikubun.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_syushikubun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_syushikubun.ForeColor = System.Drawing.Color.Magenta
        Me.Label_syushikubun.Location = New System.Drawing.Point(352, 48)
        Me.Label_syushikubun.Name = "Label_syushikubun"
        Me.Label_syushikubun.Size = New System.Drawing.Size(70, 21)
        Me.Label_syushikubun.TabIndex = 6005
        Me.Label_syushikubun.Text = "収支区分"
        Me.Label_syushikubun.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_syushikubun
        '
        Me.TextBox_syushikubun.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syushikubun.Location = New System.Drawing.Point(422, 48)
        Me.TextBox_syushikubun.MaxLength = 0
        Me.TextBox_syushikubun.Multiline = True
        Me.TextBox_syushikubun.Name = "TextBox_syushikubun"
        Me.TextBox_syushikubun.ReadOnly = True
        Me.TextBox_syushikubun.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_syushikubun.TabIndex = 1002
        '
        'Label_mise
        '
        Me.Label_mise.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_mise.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_mise.ForeColor = System.Drawing.Color.Magenta
        Me.Label_mise.Location = New System.Drawing.Point(502, 48)
        Me.Label_mise.Name = "Label_mise"
        Me.Label_mise.Size = New System.Drawing.Size(70, 21)
        Me.Label_mise.TabIndex = 6006
        Me.Label_mise.Text = "店"
        Me.Label_mise.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_mise
        '
        Me.TextBox_mise.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_mise.Location = New System.Drawing.Point(572, 48)
        Me.TextBox_mise.MaxLength = 0
        Me.TextBox_mise.Multiline = True
        Me.TextBox_mise.Name = "TextBox_mise"
        Me.TextBox_mise.ReadOnly = True
        Me.TextBox_mise.Size = New System.Drawing.Size(270, 21)
        Me.TextBox_mise.TabIndex = 1003
        '
        'Label_kisyu
        '
        Me.Label_kisyu.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_kisyu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_kisyu.ForeColor = System.Drawing.Color.Magenta
        Me.Label_kisyu.Location = New System.Drawing.Point(12, 69)
        Me.Label_kisyu.Name = "Label_kisyu"
        Me.Label_kisyu.Size = New System.Drawing.Size(70, 21)
        Me.Label_kisyu.TabIndex = 6007
        Me.Label_kisyu.Text = "機種"
        Me.Label_kisyu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_kisyu
        '
        Me.TextBox_kisyu.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kisyu.Location = New System.Drawing.Point(82, 69)
        Me.TextBox_kisyu.MaxLength = 0
        Me.TextBox_kisyu.Multiline = True
        Me.TextBox_kisyu.Name = "TextBox_kisyu"
        Me.TextBox_kisyu.ReadOnly = True
        Me.TextBox_kisyu.Size = New System.Drawing.Size(270, 21)
        Me.TextBox_kisyu.TabIndex = 1004
        '
        'Label_kisyukubun
        '
        Me.Label_kisyukubun.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_kisyukubun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_kisyukubun.ForeColor = System.Drawing.Color.Magenta
        Me.Label_kisyukubun.Location = New System.Drawing.Point(352, 69)
        Me.Label_kisyukubun.Name = "Label_kisyukubun"
        Me.Label_kisyukubun.Size = New System.Drawing.Size(70, 21)
        Me.Label_kisyukubun.TabIndex = 6008
        Me.Label_kisyukubun.Text = "機種区分"
        Me.Label_kisyukubun.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_kisyukubun
        '
        Me.TextBox_kisyukubun.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kisyukubun.Location = New System.Drawing.Point(422, 69)
        Me.TextBox_kisyukubun.MaxLength = 0
        Me.TextBox_kisyukubun.Multiline = True
        Me.TextBox_kisyukubun.Name = "TextBox_kisyukubun"
        Me.TextBox_kisyukubun.ReadOnly = True
        Me.TextBox_kisyukubun.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kisyukubun.TabIndex = 1005
        '
        'Label_daibangou
        '
        Me.Label_daibangou.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_daibangou.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_daibangou.ForeColor = System.Drawing.Color.Magenta
        Me.Label_daibangou.Location = New System.Drawing.Point(502, 69)
        Me.Label_daibangou.Name = "Label_daibangou"
        Me.Label_daibangou.Size = New System.Drawing.Size(70, 21)
        Me.Label_daibangou.TabIndex = 6009
        Me.Label_daibangou.Text = "台番号"
        Me.Label_daibangou.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_daibangou
        '
        Me.TextBox_daibangou.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_daibangou.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou.Location = New System.Drawing.Point(572, 69)
        Me.TextBox_daibangou.MaxLength = 4
        Me.TextBox_daibangou.Multiline = True
        Me.TextBox_daibangou.Name = "TextBox_daibangou"
        Me.TextBox_daibangou.ReadOnly = True
        Me.TextBox_daibangou.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_daibangou.TabIndex = 1006
        Me.TextBox_daibangou.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_kashidama
        '
        Me.Label_kashidama.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_kashidama.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_kashidama.ForeColor = System.Drawing.Color.Magenta
        Me.Label_kashidama.Location = New System.Drawing.Point(622, 69)
        Me.Label_kashidama.Name = "Label_kashidama"
        Me.Label_kashidama.Size = New System.Drawing.Size(70, 21)
        Me.Label_kashidama.TabIndex = 6010
        Me.Label_kashidama.Text = "貸玉"
        Me.Label_kashidama.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_kashidama
        '
        Me.TextBox_kashidama.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kashidama.Location = New System.Drawing.Point(692, 69)
        Me.TextBox_kashidama.MaxLength = 0
        Me.TextBox_kashidama.Multiline = True
        Me.TextBox_kashidama.Name = "TextBox_kashidama"
        Me.TextBox_kashidama.ReadOnly = True
        Me.TextBox_kashidama.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_kashidama.TabIndex = 1007
        Me.TextBox_kashidama.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_kingakukansan
        '
        Me.Label_kingakukansan.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_kingakukansan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_kingakukansan.ForeColor = System.Drawing.Color.Magenta
        Me.Label_kingakukansan.Location = New System.Drawing.Point(743, 69)
        Me.Label_kingakukansan.Name = "Label_kingakukansan"
        Me.Label_kingakukansan.Size = New System.Drawing.Size(70, 21)
        Me.Label_kingakukansan.TabIndex = 6011
        Me.Label_kingakukansan.Text = "現金換算"
        Me.Label_kingakukansan.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_genkinkansan
        '
        Me.CheckBox_genkinkansan.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBox_genkinkansan.ForeColor = System.Drawing.Color.Fuchsia
        Me.CheckBox_genkinkansan.Location = New System.Drawing.Point(819, 69)
        Me.CheckBox_genkinkansan.Name = "CheckBox_genkinkansan"
        Me.CheckBox_genkinkansan.Size = New System.Drawing.Size(15, 21)
        Me.CheckBox_genkinkansan.TabIndex = 1008
        Me.CheckBox_genkinkansan.UseVisualStyleBackColor = False
        '
        'ContextMenuStrip_hibetsu_syukei
        '
        Me.ContextMenuStrip_hibetsu_syukei.Name = "ContextMenuStrip_hibetsu_syukei"
        Me.ContextMenuStrip_hibetsu_syukei.Size = New System.Drawing.Size(61, 4)
        '
        'Label_hiduke
        '
        Me.Label_hiduke.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_hiduke.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_hiduke.ForeColor = System.Drawing.Color.Cyan
        Me.Label_hiduke.Location = New System.Drawing.Point(12, 98)
        Me.Label_hiduke.Name = "Label_hiduke"
        Me.Label_hiduke.Size = New System.Drawing.Size(100, 21)
        Me.Label_hiduke.TabIndex = 6012
        Me.Label_hiduke.Text = "日付"
        Me.Label_hiduke.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_hiduke20
        '
        Me.TextBox_hiduke20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke20.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_hiduke20.Location = New System.Drawing.Point(12, 518)
        Me.TextBox_hiduke20.MaxLength = 0
        Me.TextBox_hiduke20.Multiline = True
        Me.TextBox_hiduke20.Name = "TextBox_hiduke20"
        Me.TextBox_hiduke20.ReadOnly = True
        Me.TextBox_hiduke20.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke20.TabIndex = 4001
        Me.TextBox_hiduke20.TabStop = False
        '
        'TextBox_hiduke19
        '
        Me.TextBox_hiduke19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke19.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_hiduke19.Location = New System.Drawing.Point(12, 497)
        Me.TextBox_hiduke19.MaxLength = 0
        Me.TextBox_hiduke19.Multiline = True
        Me.TextBox_hiduke19.Name = "TextBox_hiduke19"
        Me.TextBox_hiduke19.ReadOnly = True
        Me.TextBox_hiduke19.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke19.TabIndex = 3901
        Me.TextBox_hiduke19.TabStop = False
        '
        'TextBox_hiduke18
        '
        Me.TextBox_hiduke18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke18.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_hiduke18.Location = New System.Drawing.Point(12, 476)
        Me.TextBox_hiduke18.MaxLength = 0
        Me.TextBox_hiduke18.Multiline = True
        Me.TextBox_hiduke18.Name = "TextBox_hiduke18"
        Me.TextBox_hiduke18.ReadOnly = True
        Me.TextBox_hiduke18.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke18.TabIndex = 3801
        Me.TextBox_hiduke18.TabStop = False
        '
        'TextBox_hiduke17
        '
        Me.TextBox_hiduke17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke17.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_hiduke17.Location = New System.Drawing.Point(12, 455)
        Me.TextBox_hiduke17.MaxLength = 0
        Me.TextBox_hiduke17.Multiline = True
        Me.TextBox_hiduke17.Name = "TextBox_hiduke17"
        Me.TextBox_hiduke17.ReadOnly = True
        Me.TextBox_hiduke17.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke17.TabIndex = 3701
        Me.TextBox_hiduke17.TabStop = False
        '
        'TextBox_hiduke16
        '
        Me.TextBox_hiduke16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke16.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_hiduke16.Location = New System.Drawing.Point(12, 434)
        Me.TextBox_hiduke16.MaxLength = 0
        Me.TextBox_hiduke16.Multiline = True
        Me.TextBox_hiduke16.Name = "TextBox_hiduke16"
        Me.TextBox_hiduke16.ReadOnly = True
        Me.TextBox_hiduke16.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke16.TabIndex = 3601
        Me.TextBox_hiduke16.TabStop = False
        '
        'TextBox_hiduke15
        '
        Me.TextBox_hiduke15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke15.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_hiduke15.Location = New System.Drawing.Point(12, 413)
        Me.TextBox_hiduke15.MaxLength = 0
        Me.TextBox_hiduke15.Multiline = True
        Me.TextBox_hiduke15.Name = "TextBox_hiduke15"
        Me.TextBox_hiduke15.ReadOnly = True
        Me.TextBox_hiduke15.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke15.TabIndex = 3501
        Me.TextBox_hiduke15.TabStop = False
        '
        'TextBox_hiduke14
        '
        Me.TextBox_hiduke14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke14.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_hiduke14.Location = New System.Drawing.Point(12, 392)
        Me.TextBox_hiduke14.MaxLength = 0
        Me.TextBox_hiduke14.Multiline = True
        Me.TextBox_hiduke14.Name = "TextBox_hiduke14"
        Me.TextBox_hiduke14.ReadOnly = True
        Me.TextBox_hiduke14.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke14.TabIndex = 3401
        Me.TextBox_hiduke14.TabStop = False
        '
        'TextBox_hiduke13
        '
        Me.TextBox_hiduke13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke13.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_hiduke13.Location = New System.Drawing.Point(12, 371)
        Me.TextBox_hiduke13.MaxLength = 0
        Me.TextBox_hiduke13.Multiline = True
        Me.TextBox_hiduke13.Name = "TextBox_hiduke13"
        Me.TextBox_hiduke13.ReadOnly = True
        Me.TextBox_hiduke13.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke13.TabIndex = 3301
        Me.TextBox_hiduke13.TabStop = False
        '
        'TextBox_hiduke12
        '
        Me.TextBox_hiduke12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke12.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_hiduke12.Location = New System.Drawing.Point(12, 350)
        Me.TextBox_hiduke12.MaxLength = 0
        Me.TextBox_hiduke12.Multiline = True
        Me.TextBox_hiduke12.Name = "TextBox_hiduke12"
        Me.TextBox_hiduke12.ReadOnly = True
        Me.TextBox_hiduke12.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke12.TabIndex = 3201
        Me.TextBox_hiduke12.TabStop = False
        '
        'TextBox_hiduke11
        '
        Me.TextBox_hiduke11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke11.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_hiduke11.Location = New System.Drawing.Point(12, 329)
        Me.TextBox_hiduke11.MaxLength = 0
        Me.TextBox_hiduke11.Multiline = True
        Me.TextBox_hiduke11.Name = "TextBox_hiduke11"
        Me.TextBox_hiduke11.ReadOnly = True
        Me.TextBox_hiduke11.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke11.TabIndex = 3101
        Me.TextBox_hiduke11.TabStop = False
        '
        'TextBox_hiduke10
        '
        Me.TextBox_hiduke10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke10.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_hiduke10.Location = New System.Drawing.Point(12, 308)
        Me.TextBox_hiduke10.MaxLength = 0
        Me.TextBox_hiduke10.Multiline = True
        Me.TextBox_hiduke10.Name = "TextBox_hiduke10"
        Me.TextBox_hiduke10.ReadOnly = True
        Me.TextBox_hiduke10.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke10.TabIndex = 3001
        Me.TextBox_hiduke10.TabStop = False
        '
        'TextBox_hiduke9
        '
        Me.TextBox_hiduke9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke9.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_hiduke9.Location = New System.Drawing.Point(12, 287)
        Me.TextBox_hiduke9.MaxLength = 0
        Me.TextBox_hiduke9.Multiline = True
        Me.TextBox_hiduke9.Name = "TextBox_hiduke9"
        Me.TextBox_hiduke9.ReadOnly = True
        Me.TextBox_hiduke9.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke9.TabIndex = 2901
        Me.TextBox_hiduke9.TabStop = False
        '
        'TextBox_hiduke8
        '
        Me.TextBox_hiduke8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke8.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_hiduke8.Location = New System.Drawing.Point(12, 266)
        Me.TextBox_hiduke8.MaxLength = 0
        Me.TextBox_hiduke8.Multiline = True
        Me.TextBox_hiduke8.Name = "TextBox_hiduke8"
        Me.TextBox_hiduke8.ReadOnly = True
        Me.TextBox_hiduke8.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke8.TabIndex = 2801
        Me.TextBox_hiduke8.TabStop = False
        '
        'TextBox_hiduke7
        '
        Me.TextBox_hiduke7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke7.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_hiduke7.Location = New System.Drawing.Point(12, 245)
        Me.TextBox_hiduke7.MaxLength = 0
        Me.TextBox_hiduke7.Multiline = True
        Me.TextBox_hiduke7.Name = "TextBox_hiduke7"
        Me.TextBox_hiduke7.ReadOnly = True
        Me.TextBox_hiduke7.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke7.TabIndex = 2701
        Me.TextBox_hiduke7.TabStop = False
        '
        'TextBox_hiduke6
        '
        Me.TextBox_hiduke6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke6.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_hiduke6.Location = New System.Drawing.Point(12, 224)
        Me.TextBox_hiduke6.MaxLength = 0
        Me.TextBox_hiduke6.Multiline = True
        Me.TextBox_hiduke6.Name = "TextBox_hiduke6"
        Me.TextBox_hiduke6.ReadOnly = True
        Me.TextBox_hiduke6.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke6.TabIndex = 2601
        Me.TextBox_hiduke6.TabStop = False
        '
        'TextBox_hiduke5
        '
        Me.TextBox_hiduke5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke5.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_hiduke5.Location = New System.Drawing.Point(12, 203)
        Me.TextBox_hiduke5.MaxLength = 0
        Me.TextBox_hiduke5.Multiline = True
        Me.TextBox_hiduke5.Name = "TextBox_hiduke5"
        Me.TextBox_hiduke5.ReadOnly = True
        Me.TextBox_hiduke5.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke5.TabIndex = 2501
        Me.TextBox_hiduke5.TabStop = False
        '
        'TextBox_hiduke4
        '
        Me.TextBox_hiduke4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke4.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_hiduke4.Location = New System.Drawing.Point(12, 182)
        Me.TextBox_hiduke4.MaxLength = 0
        Me.TextBox_hiduke4.Multiline = True
        Me.TextBox_hiduke4.Name = "TextBox_hiduke4"
        Me.TextBox_hiduke4.ReadOnly = True
        Me.TextBox_hiduke4.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke4.TabIndex = 2401
        Me.TextBox_hiduke4.TabStop = False
        '
        'TextBox_hiduke3
        '
        Me.TextBox_hiduke3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke3.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_hiduke3.Location = New System.Drawing.Point(12, 161)
        Me.TextBox_hiduke3.MaxLength = 0
        Me.TextBox_hiduke3.Multiline = True
        Me.TextBox_hiduke3.Name = "TextBox_hiduke3"
        Me.TextBox_hiduke3.ReadOnly = True
        Me.TextBox_hiduke3.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke3.TabIndex = 2301
        Me.TextBox_hiduke3.TabStop = False
        '
        'TextBox_hiduke2
        '
        Me.TextBox_hiduke2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke2.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_hiduke2.Location = New System.Drawing.Point(12, 140)
        Me.TextBox_hiduke2.MaxLength = 0
        Me.TextBox_hiduke2.Multiline = True
        Me.TextBox_hiduke2.Name = "TextBox_hiduke2"
        Me.TextBox_hiduke2.ReadOnly = True
        Me.TextBox_hiduke2.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke2.TabIndex = 2201
        Me.TextBox_hiduke2.TabStop = False
        '
        'TextBox_hiduke1
        '
        Me.TextBox_hiduke1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke1.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_hiduke1.Location = New System.Drawing.Point(12, 119)
        Me.TextBox_hiduke1.MaxLength = 0
        Me.TextBox_hiduke1.Multiline = True
        Me.TextBox_hiduke1.Name = "TextBox_hiduke1"
        Me.TextBox_hiduke1.ReadOnly = True
        Me.TextBox_hiduke1.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke1.TabIndex = 2101
        Me.TextBox_hiduke1.TabStop = False
        '
        'Label_shisyutsu
        '
        Me.Label_shisyutsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_shisyutsu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_shisyutsu.ForeColor = System.Drawing.Color.Cyan
        Me.Label_shisyutsu.Location = New System.Drawing.Point(112, 98)
        Me.Label_shisyutsu.Name = "Label_shisyutsu"
        Me.Label_shisyutsu.Size = New System.Drawing.Size(88, 21)
        Me.Label_shisyutsu.TabIndex = 6013
        Me.Label_shisyutsu.Text = "投資"
        Me.Label_shisyutsu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_shisyutsu20
        '
        Me.TextBox_shisyutsu20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu20.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_shisyutsu20.Location = New System.Drawing.Point(112, 518)
        Me.TextBox_shisyutsu20.MaxLength = 0
        Me.TextBox_shisyutsu20.Multiline = True
        Me.TextBox_shisyutsu20.Name = "TextBox_shisyutsu20"
        Me.TextBox_shisyutsu20.ReadOnly = True
        Me.TextBox_shisyutsu20.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu20.TabIndex = 4002
        Me.TextBox_shisyutsu20.TabStop = False
        Me.TextBox_shisyutsu20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu19
        '
        Me.TextBox_shisyutsu19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu19.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_shisyutsu19.Location = New System.Drawing.Point(112, 497)
        Me.TextBox_shisyutsu19.MaxLength = 0
        Me.TextBox_shisyutsu19.Multiline = True
        Me.TextBox_shisyutsu19.Name = "TextBox_shisyutsu19"
        Me.TextBox_shisyutsu19.ReadOnly = True
        Me.TextBox_shisyutsu19.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu19.TabIndex = 3902
        Me.TextBox_shisyutsu19.TabStop = False
        Me.TextBox_shisyutsu19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu18
        '
        Me.TextBox_shisyutsu18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu18.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_shisyutsu18.Location = New System.Drawing.Point(112, 476)
        Me.TextBox_shisyutsu18.MaxLength = 0
        Me.TextBox_shisyutsu18.Multiline = True
        Me.TextBox_shisyutsu18.Name = "TextBox_shisyutsu18"
        Me.TextBox_shisyutsu18.ReadOnly = True
        Me.TextBox_shisyutsu18.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu18.TabIndex = 3802
        Me.TextBox_shisyutsu18.TabStop = False
        Me.TextBox_shisyutsu18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu17
        '
        Me.TextBox_shisyutsu17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu17.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_shisyutsu17.Location = New System.Drawing.Point(112, 455)
        Me.TextBox_shisyutsu17.MaxLength = 0
        Me.TextBox_shisyutsu17.Multiline = True
        Me.TextBox_shisyutsu17.Name = "TextBox_shisyutsu17"
        Me.TextBox_shisyutsu17.ReadOnly = True
        Me.TextBox_shisyutsu17.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu17.TabIndex = 3702
        Me.TextBox_shisyutsu17.TabStop = False
        Me.TextBox_shisyutsu17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu16
        '
        Me.TextBox_shisyutsu16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu16.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_shisyutsu16.Location = New System.Drawing.Point(112, 434)
        Me.TextBox_shisyutsu16.MaxLength = 0
        Me.TextBox_shisyutsu16.Multiline = True
        Me.TextBox_shisyutsu16.Name = "TextBox_shisyutsu16"
        Me.TextBox_shisyutsu16.ReadOnly = True
        Me.TextBox_shisyutsu16.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu16.TabIndex = 3602
        Me.TextBox_shisyutsu16.TabStop = False
        Me.TextBox_shisyutsu16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu15
        '
        Me.TextBox_shisyutsu15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu15.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_shisyutsu15.Location = New System.Drawing.Point(112, 413)
        Me.TextBox_shisyutsu15.MaxLength = 0
        Me.TextBox_shisyutsu15.Multiline = True
        Me.TextBox_shisyutsu15.Name = "TextBox_shisyutsu15"
        Me.TextBox_shisyutsu15.ReadOnly = True
        Me.TextBox_shisyutsu15.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu15.TabIndex = 3502
        Me.TextBox_shisyutsu15.TabStop = False
        Me.TextBox_shisyutsu15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu14
        '
        Me.TextBox_shisyutsu14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu14.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_shisyutsu14.Location = New System.Drawing.Point(112, 392)
        Me.TextBox_shisyutsu14.MaxLength = 0
        Me.TextBox_shisyutsu14.Multiline = True
        Me.TextBox_shisyutsu14.Name = "TextBox_shisyutsu14"
        Me.TextBox_shisyutsu14.ReadOnly = True
        Me.TextBox_shisyutsu14.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu14.TabIndex = 3402
        Me.TextBox_shisyutsu14.TabStop = False
        Me.TextBox_shisyutsu14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu13
        '
        Me.TextBox_shisyutsu13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu13.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_shisyutsu13.Location = New System.Drawing.Point(112, 371)
        Me.TextBox_shisyutsu13.MaxLength = 0
        Me.TextBox_shisyutsu13.Multiline = True
        Me.TextBox_shisyutsu13.Name = "TextBox_shisyutsu13"
        Me.TextBox_shisyutsu13.ReadOnly = True
        Me.TextBox_shisyutsu13.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu13.TabIndex = 3302
        Me.TextBox_shisyutsu13.TabStop = False
        Me.TextBox_shisyutsu13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu12
        '
        Me.TextBox_shisyutsu12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu12.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_shisyutsu12.Location = New System.Drawing.Point(112, 350)
        Me.TextBox_shisyutsu12.MaxLength = 0
        Me.TextBox_shisyutsu12.Multiline = True
        Me.TextBox_shisyutsu12.Name = "TextBox_shisyutsu12"
        Me.TextBox_shisyutsu12.ReadOnly = True
        Me.TextBox_shisyutsu12.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu12.TabIndex = 3202
        Me.TextBox_shisyutsu12.TabStop = False
        Me.TextBox_shisyutsu12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu11
        '
        Me.TextBox_shisyutsu11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu11.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_shisyutsu11.Location = New System.Drawing.Point(112, 329)
        Me.TextBox_shisyutsu11.MaxLength = 0
        Me.TextBox_shisyutsu11.Multiline = True
        Me.TextBox_shisyutsu11.Name = "TextBox_shisyutsu11"
        Me.TextBox_shisyutsu11.ReadOnly = True
        Me.TextBox_shisyutsu11.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu11.TabIndex = 3102
        Me.TextBox_shisyutsu11.TabStop = False
        Me.TextBox_shisyutsu11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu10
        '
        Me.TextBox_shisyutsu10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu10.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_shisyutsu10.Location = New System.Drawing.Point(112, 308)
        Me.TextBox_shisyutsu10.MaxLength = 0
        Me.TextBox_shisyutsu10.Multiline = True
        Me.TextBox_shisyutsu10.Name = "TextBox_shisyutsu10"
        Me.TextBox_shisyutsu10.ReadOnly = True
        Me.TextBox_shisyutsu10.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu10.TabIndex = 3002
        Me.TextBox_shisyutsu10.TabStop = False
        Me.TextBox_shisyutsu10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu9
        '
        Me.TextBox_shisyutsu9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu9.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_shisyutsu9.Location = New System.Drawing.Point(112, 287)
        Me.TextBox_shisyutsu9.MaxLength = 0
        Me.TextBox_shisyutsu9.Multiline = True
        Me.TextBox_shisyutsu9.Name = "TextBox_shisyutsu9"
        Me.TextBox_shisyutsu9.ReadOnly = True
        Me.TextBox_shisyutsu9.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu9.TabIndex = 2902
        Me.TextBox_shisyutsu9.TabStop = False
        Me.TextBox_shisyutsu9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu8
        '
        Me.TextBox_shisyutsu8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu8.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_shisyutsu8.Location = New System.Drawing.Point(112, 266)
        Me.TextBox_shisyutsu8.MaxLength = 0
        Me.TextBox_shisyutsu8.Multiline = True
        Me.TextBox_shisyutsu8.Name = "TextBox_shisyutsu8"
        Me.TextBox_shisyutsu8.ReadOnly = True
        Me.TextBox_shisyutsu8.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu8.TabIndex = 2802
        Me.TextBox_shisyutsu8.TabStop = False
        Me.TextBox_shisyutsu8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu7
        '
        Me.TextBox_shisyutsu7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu7.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_shisyutsu7.Location = New System.Drawing.Point(112, 245)
        Me.TextBox_shisyutsu7.MaxLength = 0
        Me.TextBox_shisyutsu7.Multiline = True
        Me.TextBox_shisyutsu7.Name = "TextBox_shisyutsu7"
        Me.TextBox_shisyutsu7.ReadOnly = True
        Me.TextBox_shisyutsu7.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu7.TabIndex = 2702
        Me.TextBox_shisyutsu7.TabStop = False
        Me.TextBox_shisyutsu7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu6
        '
        Me.TextBox_shisyutsu6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu6.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_shisyutsu6.Location = New System.Drawing.Point(112, 224)
        Me.TextBox_shisyutsu6.MaxLength = 0
        Me.TextBox_shisyutsu6.Multiline = True
        Me.TextBox_shisyutsu6.Name = "TextBox_shisyutsu6"
        Me.TextBox_shisyutsu6.ReadOnly = True
        Me.TextBox_shisyutsu6.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu6.TabIndex = 2602
        Me.TextBox_shisyutsu6.TabStop = False
        Me.TextBox_shisyutsu6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu5
        '
        Me.TextBox_shisyutsu5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu5.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_shisyutsu5.Location = New System.Drawing.Point(112, 203)
        Me.TextBox_shisyutsu5.MaxLength = 0
        Me.TextBox_shisyutsu5.Multiline = True
        Me.TextBox_shisyutsu5.Name = "TextBox_shisyutsu5"
        Me.TextBox_shisyutsu5.ReadOnly = True
        Me.TextBox_shisyutsu5.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu5.TabIndex = 2502
        Me.TextBox_shisyutsu5.TabStop = False
        Me.TextBox_shisyutsu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu4
        '
        Me.TextBox_shisyutsu4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu4.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_shisyutsu4.Location = New System.Drawing.Point(112, 182)
        Me.TextBox_shisyutsu4.MaxLength = 0
        Me.TextBox_shisyutsu4.Multiline = True
        Me.TextBox_shisyutsu4.Name = "TextBox_shisyutsu4"
        Me.TextBox_shisyutsu4.ReadOnly = True
        Me.TextBox_shisyutsu4.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu4.TabIndex = 2402
        Me.TextBox_shisyutsu4.TabStop = False
        Me.TextBox_shisyutsu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu3
        '
        Me.TextBox_shisyutsu3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu3.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_shisyutsu3.Location = New System.Drawing.Point(112, 161)
        Me.TextBox_shisyutsu3.MaxLength = 0
        Me.TextBox_shisyutsu3.Multiline = True
        Me.TextBox_shisyutsu3.Name = "TextBox_shisyutsu3"
        Me.TextBox_shisyutsu3.ReadOnly = True
        Me.TextBox_shisyutsu3.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu3.TabIndex = 2302
        Me.TextBox_shisyutsu3.TabStop = False
        Me.TextBox_shisyutsu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu2
        '
        Me.TextBox_shisyutsu2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu2.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_shisyutsu2.Location = New System.Drawing.Point(112, 140)
        Me.TextBox_shisyutsu2.MaxLength = 0
        Me.TextBox_shisyutsu2.Multiline = True
        Me.TextBox_shisyutsu2.Name = "TextBox_shisyutsu2"
        Me.TextBox_shisyutsu2.ReadOnly = True
        Me.TextBox_shisyutsu2.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu2.TabIndex = 2202
        Me.TextBox_shisyutsu2.TabStop = False
        Me.TextBox_shisyutsu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu1
        '
        Me.TextBox_shisyutsu1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu1.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_shisyutsu1.Location = New System.Drawing.Point(112, 119)
        Me.TextBox_shisyutsu1.MaxLength = 0
        Me.TextBox_shisyutsu1.Multiline = True
        Me.TextBox_shisyutsu1.Name = "TextBox_shisyutsu1"
        Me.TextBox_shisyutsu1.ReadOnly = True
        Me.TextBox_shisyutsu1.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu1.TabIndex = 2102
        Me.TextBox_shisyutsu1.TabStop = False
        Me.TextBox_shisyutsu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_syunyu
        '
        Me.Label_syunyu.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_syunyu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_syunyu.ForeColor = System.Drawing.Color.Cyan
        Me.Label_syunyu.Location = New System.Drawing.Point(200, 98)
        Me.Label_syunyu.Name = "Label_syunyu"
        Me.Label_syunyu.Size = New System.Drawing.Size(88, 21)
        Me.Label_syunyu.TabIndex = 6014
        Me.Label_syunyu.Text = "回収"
        Me.Label_syunyu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_syunyu20
        '
        Me.TextBox_syunyu20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu20.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syunyu20.Location = New System.Drawing.Point(200, 518)
        Me.TextBox_syunyu20.MaxLength = 0
        Me.TextBox_syunyu20.Multiline = True
        Me.TextBox_syunyu20.Name = "TextBox_syunyu20"
        Me.TextBox_syunyu20.ReadOnly = True
        Me.TextBox_syunyu20.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu20.TabIndex = 4003
        Me.TextBox_syunyu20.TabStop = False
        Me.TextBox_syunyu20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu19
        '
        Me.TextBox_syunyu19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu19.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syunyu19.Location = New System.Drawing.Point(200, 497)
        Me.TextBox_syunyu19.MaxLength = 0
        Me.TextBox_syunyu19.Multiline = True
        Me.TextBox_syunyu19.Name = "TextBox_syunyu19"
        Me.TextBox_syunyu19.ReadOnly = True
        Me.TextBox_syunyu19.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu19.TabIndex = 3903
        Me.TextBox_syunyu19.TabStop = False
        Me.TextBox_syunyu19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu18
        '
        Me.TextBox_syunyu18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu18.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syunyu18.Location = New System.Drawing.Point(200, 476)
        Me.TextBox_syunyu18.MaxLength = 0
        Me.TextBox_syunyu18.Multiline = True
        Me.TextBox_syunyu18.Name = "TextBox_syunyu18"
        Me.TextBox_syunyu18.ReadOnly = True
        Me.TextBox_syunyu18.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu18.TabIndex = 3803
        Me.TextBox_syunyu18.TabStop = False
        Me.TextBox_syunyu18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu17
        '
        Me.TextBox_syunyu17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu17.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syunyu17.Location = New System.Drawing.Point(200, 455)
        Me.TextBox_syunyu17.MaxLength = 0
        Me.TextBox_syunyu17.Multiline = True
        Me.TextBox_syunyu17.Name = "TextBox_syunyu17"
        Me.TextBox_syunyu17.ReadOnly = True
        Me.TextBox_syunyu17.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu17.TabIndex = 3703
        Me.TextBox_syunyu17.TabStop = False
        Me.TextBox_syunyu17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu16
        '
        Me.TextBox_syunyu16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu16.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syunyu16.Location = New System.Drawing.Point(200, 434)
        Me.TextBox_syunyu16.MaxLength = 0
        Me.TextBox_syunyu16.Multiline = True
        Me.TextBox_syunyu16.Name = "TextBox_syunyu16"
        Me.TextBox_syunyu16.ReadOnly = True
        Me.TextBox_syunyu16.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu16.TabIndex = 3603
        Me.TextBox_syunyu16.TabStop = False
        Me.TextBox_syunyu16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu15
        '
        Me.TextBox_syunyu15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu15.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syunyu15.Location = New System.Drawing.Point(200, 413)
        Me.TextBox_syunyu15.MaxLength = 0
        Me.TextBox_syunyu15.Multiline = True
        Me.TextBox_syunyu15.Name = "TextBox_syunyu15"
        Me.TextBox_syunyu15.ReadOnly = True
        Me.TextBox_syunyu15.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu15.TabIndex = 3503
        Me.TextBox_syunyu15.TabStop = False
        Me.TextBox_syunyu15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu14
        '
        Me.TextBox_syunyu14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu14.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syunyu14.Location = New System.Drawing.Point(200, 392)
        Me.TextBox_syunyu14.MaxLength = 0
        Me.TextBox_syunyu14.Multiline = True
        Me.TextBox_syunyu14.Name = "TextBox_syunyu14"
        Me.TextBox_syunyu14.ReadOnly = True
        Me.TextBox_syunyu14.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu14.TabIndex = 3403
        Me.TextBox_syunyu14.TabStop = False
        Me.TextBox_syunyu14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu13
        '
        Me.TextBox_syunyu13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu13.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syunyu13.Location = New System.Drawing.Point(200, 371)
        Me.TextBox_syunyu13.MaxLength = 0
        Me.TextBox_syunyu13.Multiline = True
        Me.TextBox_syunyu13.Name = "TextBox_syunyu13"
        Me.TextBox_syunyu13.ReadOnly = True
        Me.TextBox_syunyu13.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu13.TabIndex = 3303
        Me.TextBox_syunyu13.TabStop = False
        Me.TextBox_syunyu13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu12
        '
        Me.TextBox_syunyu12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu12.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syunyu12.Location = New System.Drawing.Point(200, 350)
        Me.TextBox_syunyu12.MaxLength = 0
        Me.TextBox_syunyu12.Multiline = True
        Me.TextBox_syunyu12.Name = "TextBox_syunyu12"
        Me.TextBox_syunyu12.ReadOnly = True
        Me.TextBox_syunyu12.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu12.TabIndex = 3203
        Me.TextBox_syunyu12.TabStop = False
        Me.TextBox_syunyu12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu11
        '
        Me.TextBox_syunyu11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu11.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syunyu11.Location = New System.Drawing.Point(200, 329)
        Me.TextBox_syunyu11.MaxLength = 0
        Me.TextBox_syunyu11.Multiline = True
        Me.TextBox_syunyu11.Name = "TextBox_syunyu11"
        Me.TextBox_syunyu11.ReadOnly = True
        Me.TextBox_syunyu11.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu11.TabIndex = 3103
        Me.TextBox_syunyu11.TabStop = False
        Me.TextBox_syunyu11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu10
        '
        Me.TextBox_syunyu10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu10.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syunyu10.Location = New System.Drawing.Point(200, 308)
        Me.TextBox_syunyu10.MaxLength = 0
        Me.TextBox_syunyu10.Multiline = True
        Me.TextBox_syunyu10.Name = "TextBox_syunyu10"
        Me.TextBox_syunyu10.ReadOnly = True
        Me.TextBox_syunyu10.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu10.TabIndex = 3003
        Me.TextBox_syunyu10.TabStop = False
        Me.TextBox_syunyu10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu9
        '
        Me.TextBox_syunyu9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu9.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syunyu9.Location = New System.Drawing.Point(200, 287)
        Me.TextBox_syunyu9.MaxLength = 0
        Me.TextBox_syunyu9.Multiline = True
        Me.TextBox_syunyu9.Name = "TextBox_syunyu9"
        Me.TextBox_syunyu9.ReadOnly = True
        Me.TextBox_syunyu9.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu9.TabIndex = 2903
        Me.TextBox_syunyu9.TabStop = False
        Me.TextBox_syunyu9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu8
        '
        Me.TextBox_syunyu8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu8.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syunyu8.Location = New System.Drawing.Point(200, 266)
        Me.TextBox_syunyu8.MaxLength = 0
        Me.TextBox_syunyu8.Multiline = True
        Me.TextBox_syunyu8.Name = "TextBox_syunyu8"
        Me.TextBox_syunyu8.ReadOnly = True
        Me.TextBox_syunyu8.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu8.TabIndex = 2803
        Me.TextBox_syunyu8.TabStop = False
        Me.TextBox_syunyu8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu7
        '
        Me.TextBox_syunyu7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu7.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syunyu7.Location = New System.Drawing.Point(200, 245)
        Me.TextBox_syunyu7.MaxLength = 0
        Me.TextBox_syunyu7.Multiline = True
        Me.TextBox_syunyu7.Name = "TextBox_syunyu7"
        Me.TextBox_syunyu7.ReadOnly = True
        Me.TextBox_syunyu7.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu7.TabIndex = 2703
        Me.TextBox_syunyu7.TabStop = False
        Me.TextBox_syunyu7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu6
        '
        Me.TextBox_syunyu6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu6.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syunyu6.Location = New System.Drawing.Point(200, 224)
        Me.TextBox_syunyu6.MaxLength = 0
        Me.TextBox_syunyu6.Multiline = True
        Me.TextBox_syunyu6.Name = "TextBox_syunyu6"
        Me.TextBox_syunyu6.ReadOnly = True
        Me.TextBox_syunyu6.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu6.TabIndex = 2603
        Me.TextBox_syunyu6.TabStop = False
        Me.TextBox_syunyu6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu5
        '
        Me.TextBox_syunyu5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu5.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syunyu5.Location = New System.Drawing.Point(200, 203)
        Me.TextBox_syunyu5.MaxLength = 0
        Me.TextBox_syunyu5.Multiline = True
        Me.TextBox_syunyu5.Name = "TextBox_syunyu5"
        Me.TextBox_syunyu5.ReadOnly = True
        Me.TextBox_syunyu5.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu5.TabIndex = 2503
        Me.TextBox_syunyu5.TabStop = False
        Me.TextBox_syunyu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu4
        '
        Me.TextBox_syunyu4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu4.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syunyu4.Location = New System.Drawing.Point(200, 182)
        Me.TextBox_syunyu4.MaxLength = 0
        Me.TextBox_syunyu4.Multiline = True
        Me.TextBox_syunyu4.Name = "TextBox_syunyu4"
        Me.TextBox_syunyu4.ReadOnly = True
        Me.TextBox_syunyu4.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu4.TabIndex = 2403
        Me.TextBox_syunyu4.TabStop = False
        Me.TextBox_syunyu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu3
        '
        Me.TextBox_syunyu3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu3.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syunyu3.Location = New System.Drawing.Point(200, 161)
        Me.TextBox_syunyu3.MaxLength = 0
        Me.TextBox_syunyu3.Multiline = True
        Me.TextBox_syunyu3.Name = "TextBox_syunyu3"
        Me.TextBox_syunyu3.ReadOnly = True
        Me.TextBox_syunyu3.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu3.TabIndex = 2303
        Me.TextBox_syunyu3.TabStop = False
        Me.TextBox_syunyu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu2
        '
        Me.TextBox_syunyu2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu2.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syunyu2.Location = New System.Drawing.Point(200, 140)
        Me.TextBox_syunyu2.MaxLength = 0
        Me.TextBox_syunyu2.Multiline = True
        Me.TextBox_syunyu2.Name = "TextBox_syunyu2"
        Me.TextBox_syunyu2.ReadOnly = True
        Me.TextBox_syunyu2.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu2.TabIndex = 2203
        Me.TextBox_syunyu2.TabStop = False
        Me.TextBox_syunyu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu1
        '
        Me.TextBox_syunyu1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu1.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syunyu1.Location = New System.Drawing.Point(200, 119)
        Me.TextBox_syunyu1.MaxLength = 0
        Me.TextBox_syunyu1.Multiline = True
        Me.TextBox_syunyu1.Name = "TextBox_syunyu1"
        Me.TextBox_syunyu1.ReadOnly = True
        Me.TextBox_syunyu1.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu1.TabIndex = 2103
        Me.TextBox_syunyu1.TabStop = False
        Me.TextBox_syunyu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_syushi
        '
        Me.Label_syushi.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_syushi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_syushi.ForeColor = System.Drawing.Color.Cyan
        Me.Label_syushi.Location = New System.Drawing.Point(288, 98)
        Me.Label_syushi.Name = "Label_syushi"
        Me.Label_syushi.Size = New System.Drawing.Size(88, 21)
        Me.Label_syushi.TabIndex = 6015
        Me.Label_syushi.Text = "収支"
        Me.Label_syushi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_syushi20
        '
        Me.TextBox_syushi20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi20.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syushi20.Location = New System.Drawing.Point(288, 518)
        Me.TextBox_syushi20.MaxLength = 0
        Me.TextBox_syushi20.Multiline = True
        Me.TextBox_syushi20.Name = "TextBox_syushi20"
        Me.TextBox_syushi20.ReadOnly = True
        Me.TextBox_syushi20.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi20.TabIndex = 4004
        Me.TextBox_syushi20.TabStop = False
        Me.TextBox_syushi20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi19
        '
        Me.TextBox_syushi19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi19.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syushi19.Location = New System.Drawing.Point(288, 497)
        Me.TextBox_syushi19.MaxLength = 0
        Me.TextBox_syushi19.Multiline = True
        Me.TextBox_syushi19.Name = "TextBox_syushi19"
        Me.TextBox_syushi19.ReadOnly = True
        Me.TextBox_syushi19.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi19.TabIndex = 3904
        Me.TextBox_syushi19.TabStop = False
        Me.TextBox_syushi19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi18
        '
        Me.TextBox_syushi18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi18.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syushi18.Location = New System.Drawing.Point(288, 476)
        Me.TextBox_syushi18.MaxLength = 0
        Me.TextBox_syushi18.Multiline = True
        Me.TextBox_syushi18.Name = "TextBox_syushi18"
        Me.TextBox_syushi18.ReadOnly = True
        Me.TextBox_syushi18.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi18.TabIndex = 3804
        Me.TextBox_syushi18.TabStop = False
        Me.TextBox_syushi18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi17
        '
        Me.TextBox_syushi17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi17.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syushi17.Location = New System.Drawing.Point(288, 455)
        Me.TextBox_syushi17.MaxLength = 0
        Me.TextBox_syushi17.Multiline = True
        Me.TextBox_syushi17.Name = "TextBox_syushi17"
        Me.TextBox_syushi17.ReadOnly = True
        Me.TextBox_syushi17.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi17.TabIndex = 3704
        Me.TextBox_syushi17.TabStop = False
        Me.TextBox_syushi17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi16
        '
        Me.TextBox_syushi16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi16.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syushi16.Location = New System.Drawing.Point(288, 434)
        Me.TextBox_syushi16.MaxLength = 0
        Me.TextBox_syushi16.Multiline = True
        Me.TextBox_syushi16.Name = "TextBox_syushi16"
        Me.TextBox_syushi16.ReadOnly = True
        Me.TextBox_syushi16.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi16.TabIndex = 3604
        Me.TextBox_syushi16.TabStop = False
        Me.TextBox_syushi16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi15
        '
        Me.TextBox_syushi15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi15.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syushi15.Location = New System.Drawing.Point(288, 413)
        Me.TextBox_syushi15.MaxLength = 0
        Me.TextBox_syushi15.Multiline = True
        Me.TextBox_syushi15.Name = "TextBox_syushi15"
        Me.TextBox_syushi15.ReadOnly = True
        Me.TextBox_syushi15.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi15.TabIndex = 3504
        Me.TextBox_syushi15.TabStop = False
        Me.TextBox_syushi15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi14
        '
        Me.TextBox_syushi14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi14.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syushi14.Location = New System.Drawing.Point(288, 392)
        Me.TextBox_syushi14.MaxLength = 0
        Me.TextBox_syushi14.Multiline = True
        Me.TextBox_syushi14.Name = "TextBox_syushi14"
        Me.TextBox_syushi14.ReadOnly = True
        Me.TextBox_syushi14.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi14.TabIndex = 3404
        Me.TextBox_syushi14.TabStop = False
        Me.TextBox_syushi14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi13
        '
        Me.TextBox_syushi13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi13.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syushi13.Location = New System.Drawing.Point(288, 371)
        Me.TextBox_syushi13.MaxLength = 0
        Me.TextBox_syushi13.Multiline = True
        Me.TextBox_syushi13.Name = "TextBox_syushi13"
        Me.TextBox_syushi13.ReadOnly = True
        Me.TextBox_syushi13.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi13.TabIndex = 3304
        Me.TextBox_syushi13.TabStop = False
        Me.TextBox_syushi13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi12
        '
        Me.TextBox_syushi12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi12.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syushi12.Location = New System.Drawing.Point(288, 350)
        Me.TextBox_syushi12.MaxLength = 0
        Me.TextBox_syushi12.Multiline = True
        Me.TextBox_syushi12.Name = "TextBox_syushi12"
        Me.TextBox_syushi12.ReadOnly = True
        Me.TextBox_syushi12.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi12.TabIndex = 3204
        Me.TextBox_syushi12.TabStop = False
        Me.TextBox_syushi12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi11
        '
        Me.TextBox_syushi11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi11.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syushi11.Location = New System.Drawing.Point(288, 329)
        Me.TextBox_syushi11.MaxLength = 0
        Me.TextBox_syushi11.Multiline = True
        Me.TextBox_syushi11.Name = "TextBox_syushi11"
        Me.TextBox_syushi11.ReadOnly = True
        Me.TextBox_syushi11.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi11.TabIndex = 3104
        Me.TextBox_syushi11.TabStop = False
        Me.TextBox_syushi11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi10
        '
        Me.TextBox_syushi10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi10.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syushi10.Location = New System.Drawing.Point(288, 308)
        Me.TextBox_syushi10.MaxLength = 0
        Me.TextBox_syushi10.Multiline = True
        Me.TextBox_syushi10.Name = "TextBox_syushi10"
        Me.TextBox_syushi10.ReadOnly = True
        Me.TextBox_syushi10.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi10.TabIndex = 3004
        Me.TextBox_syushi10.TabStop = False
        Me.TextBox_syushi10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi9
        '
        Me.TextBox_syushi9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi9.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syushi9.Location = New System.Drawing.Point(288, 287)
        Me.TextBox_syushi9.MaxLength = 0
        Me.TextBox_syushi9.Multiline = True
        Me.TextBox_syushi9.Name = "TextBox_syushi9"
        Me.TextBox_syushi9.ReadOnly = True
        Me.TextBox_syushi9.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi9.TabIndex = 2904
        Me.TextBox_syushi9.TabStop = False
        Me.TextBox_syushi9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi8
        '
        Me.TextBox_syushi8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi8.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syushi8.Location = New System.Drawing.Point(288, 266)
        Me.TextBox_syushi8.MaxLength = 0
        Me.TextBox_syushi8.Multiline = True
        Me.TextBox_syushi8.Name = "TextBox_syushi8"
        Me.TextBox_syushi8.ReadOnly = True
        Me.TextBox_syushi8.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi8.TabIndex = 2804
        Me.TextBox_syushi8.TabStop = False
        Me.TextBox_syushi8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi7
        '
        Me.TextBox_syushi7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi7.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syushi7.Location = New System.Drawing.Point(288, 245)
        Me.TextBox_syushi7.MaxLength = 0
        Me.TextBox_syushi7.Multiline = True
        Me.TextBox_syushi7.Name = "TextBox_syushi7"
        Me.TextBox_syushi7.ReadOnly = True
        Me.TextBox_syushi7.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi7.TabIndex = 2704
        Me.TextBox_syushi7.TabStop = False
        Me.TextBox_syushi7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi6
        '
        Me.TextBox_syushi6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi6.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syushi6.Location = New System.Drawing.Point(288, 224)
        Me.TextBox_syushi6.MaxLength = 0
        Me.TextBox_syushi6.Multiline = True
        Me.TextBox_syushi6.Name = "TextBox_syushi6"
        Me.TextBox_syushi6.ReadOnly = True
        Me.TextBox_syushi6.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi6.TabIndex = 2604
        Me.TextBox_syushi6.TabStop = False
        Me.TextBox_syushi6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi5
        '
        Me.TextBox_syushi5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi5.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syushi5.Location = New System.Drawing.Point(288, 203)
        Me.TextBox_syushi5.MaxLength = 0
        Me.TextBox_syushi5.Multiline = True
        Me.TextBox_syushi5.Name = "TextBox_syushi5"
        Me.TextBox_syushi5.ReadOnly = True
        Me.TextBox_syushi5.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi5.TabIndex = 2504
        Me.TextBox_syushi5.TabStop = False
        Me.TextBox_syushi5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi4
        '
        Me.TextBox_syushi4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi4.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syushi4.Location = New System.Drawing.Point(288, 182)
        Me.TextBox_syushi4.MaxLength = 0
        Me.TextBox_syushi4.Multiline = True
        Me.TextBox_syushi4.Name = "TextBox_syushi4"
        Me.TextBox_syushi4.ReadOnly = True
        Me.TextBox_syushi4.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi4.TabIndex = 2404
        Me.TextBox_syushi4.TabStop = False
        Me.TextBox_syushi4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi3
        '
        Me.TextBox_syushi3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi3.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syushi3.Location = New System.Drawing.Point(288, 161)
        Me.TextBox_syushi3.MaxLength = 0
        Me.TextBox_syushi3.Multiline = True
        Me.TextBox_syushi3.Name = "TextBox_syushi3"
        Me.TextBox_syushi3.ReadOnly = True
        Me.TextBox_syushi3.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi3.TabIndex = 2304
        Me.TextBox_syushi3.TabStop = False
        Me.TextBox_syushi3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi2
        '
        Me.TextBox_syushi2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi2.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syushi2.Location = New System.Drawing.Point(288, 140)
        Me.TextBox_syushi2.MaxLength = 0
        Me.TextBox_syushi2.Multiline = True
        Me.TextBox_syushi2.Name = "TextBox_syushi2"
        Me.TextBox_syushi2.ReadOnly = True
        Me.TextBox_syushi2.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi2.TabIndex = 2204
        Me.TextBox_syushi2.TabStop = False
        Me.TextBox_syushi2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi1
        '
        Me.TextBox_syushi1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi1.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syushi1.Location = New System.Drawing.Point(288, 119)
        Me.TextBox_syushi1.MaxLength = 0
        Me.TextBox_syushi1.Multiline = True
        Me.TextBox_syushi1.Name = "TextBox_syushi1"
        Me.TextBox_syushi1.ReadOnly = True
        Me.TextBox_syushi1.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi1.TabIndex = 2104
        Me.TextBox_syushi1.TabStop = False
        Me.TextBox_syushi1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_ruikeisyushi
        '
        Me.Label_ruikeisyushi.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_ruikeisyushi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_ruikeisyushi.ForeColor = System.Drawing.Color.Cyan
        Me.Label_ruikeisyushi.Location = New System.Drawing.Point(376, 98)
        Me.Label_ruikeisyushi.Name = "Label_ruikeisyushi"
        Me.Label_ruikeisyushi.Size = New System.Drawing.Size(88, 21)
        Me.Label_ruikeisyushi.TabIndex = 6016
        Me.Label_ruikeisyushi.Text = "累計収支"
        Me.Label_ruikeisyushi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_ruikeisyushi20
        '
        Me.TextBox_ruikeisyushi20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi20.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_ruikeisyushi20.Location = New System.Drawing.Point(376, 518)
        Me.TextBox_ruikeisyushi20.MaxLength = 0
        Me.TextBox_ruikeisyushi20.Multiline = True
        Me.TextBox_ruikeisyushi20.Name = "TextBox_ruikeisyushi20"
        Me.TextBox_ruikeisyushi20.ReadOnly = True
        Me.TextBox_ruikeisyushi20.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi20.TabIndex = 4005
        Me.TextBox_ruikeisyushi20.TabStop = False
        Me.TextBox_ruikeisyushi20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi19
        '
        Me.TextBox_ruikeisyushi19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi19.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_ruikeisyushi19.Location = New System.Drawing.Point(376, 497)
        Me.TextBox_ruikeisyushi19.MaxLength = 0
        Me.TextBox_ruikeisyushi19.Multiline = True
        Me.TextBox_ruikeisyushi19.Name = "TextBox_ruikeisyushi19"
        Me.TextBox_ruikeisyushi19.ReadOnly = True
        Me.TextBox_ruikeisyushi19.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi19.TabIndex = 3905
        Me.TextBox_ruikeisyushi19.TabStop = False
        Me.TextBox_ruikeisyushi19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi18
        '
        Me.TextBox_ruikeisyushi18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi18.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_ruikeisyushi18.Location = New System.Drawing.Point(376, 476)
        Me.TextBox_ruikeisyushi18.MaxLength = 0
        Me.TextBox_ruikeisyushi18.Multiline = True
        Me.TextBox_ruikeisyushi18.Name = "TextBox_ruikeisyushi18"
        Me.TextBox_ruikeisyushi18.ReadOnly = True
        Me.TextBox_ruikeisyushi18.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi18.TabIndex = 3805
        Me.TextBox_ruikeisyushi18.TabStop = False
        Me.TextBox_ruikeisyushi18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi17
        '
        Me.TextBox_ruikeisyushi17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi17.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_ruikeisyushi17.Location = New System.Drawing.Point(376, 455)
        Me.TextBox_ruikeisyushi17.MaxLength = 0
        Me.TextBox_ruikeisyushi17.Multiline = True
        Me.TextBox_ruikeisyushi17.Name = "TextBox_ruikeisyushi17"
        Me.TextBox_ruikeisyushi17.ReadOnly = True
        Me.TextBox_ruikeisyushi17.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi17.TabIndex = 3705
        Me.TextBox_ruikeisyushi17.TabStop = False
        Me.TextBox_ruikeisyushi17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi16
        '
        Me.TextBox_ruikeisyushi16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi16.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_ruikeisyushi16.Location = New System.Drawing.Point(376, 434)
        Me.TextBox_ruikeisyushi16.MaxLength = 0
        Me.TextBox_ruikeisyushi16.Multiline = True
        Me.TextBox_ruikeisyushi16.Name = "TextBox_ruikeisyushi16"
        Me.TextBox_ruikeisyushi16.ReadOnly = True
        Me.TextBox_ruikeisyushi16.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi16.TabIndex = 3605
        Me.TextBox_ruikeisyushi16.TabStop = False
        Me.TextBox_ruikeisyushi16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi15
        '
        Me.TextBox_ruikeisyushi15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi15.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_ruikeisyushi15.Location = New System.Drawing.Point(376, 413)
        Me.TextBox_ruikeisyushi15.MaxLength = 0
        Me.TextBox_ruikeisyushi15.Multiline = True
        Me.TextBox_ruikeisyushi15.Name = "TextBox_ruikeisyushi15"
        Me.TextBox_ruikeisyushi15.ReadOnly = True
        Me.TextBox_ruikeisyushi15.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi15.TabIndex = 3505
        Me.TextBox_ruikeisyushi15.TabStop = False
        Me.TextBox_ruikeisyushi15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi14
        '
        Me.TextBox_ruikeisyushi14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi14.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_ruikeisyushi14.Location = New System.Drawing.Point(376, 392)
        Me.TextBox_ruikeisyushi14.MaxLength = 0
        Me.TextBox_ruikeisyushi14.Multiline = True
        Me.TextBox_ruikeisyushi14.Name = "TextBox_ruikeisyushi14"
        Me.TextBox_ruikeisyushi14.ReadOnly = True
        Me.TextBox_ruikeisyushi14.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi14.TabIndex = 3405
        Me.TextBox_ruikeisyushi14.TabStop = False
        Me.TextBox_ruikeisyushi14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi13
        '
        Me.TextBox_ruikeisyushi13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi13.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_ruikeisyushi13.Location = New System.Drawing.Point(376, 371)
        Me.TextBox_ruikeisyushi13.MaxLength = 0
        Me.TextBox_ruikeisyushi13.Multiline = True
        Me.TextBox_ruikeisyushi13.Name = "TextBox_ruikeisyushi13"
        Me.TextBox_ruikeisyushi13.ReadOnly = True
        Me.TextBox_ruikeisyushi13.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi13.TabIndex = 3305
        Me.TextBox_ruikeisyushi13.TabStop = False
        Me.TextBox_ruikeisyushi13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi12
        '
        Me.TextBox_ruikeisyushi12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi12.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_ruikeisyushi12.Location = New System.Drawing.Point(376, 350)
        Me.TextBox_ruikeisyushi12.MaxLength = 0
        Me.TextBox_ruikeisyushi12.Multiline = True
        Me.TextBox_ruikeisyushi12.Name = "TextBox_ruikeisyushi12"
        Me.TextBox_ruikeisyushi12.ReadOnly = True
        Me.TextBox_ruikeisyushi12.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi12.TabIndex = 3205
        Me.TextBox_ruikeisyushi12.TabStop = False
        Me.TextBox_ruikeisyushi12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi11
        '
        Me.TextBox_ruikeisyushi11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi11.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_ruikeisyushi11.Location = New System.Drawing.Point(376, 329)
        Me.TextBox_ruikeisyushi11.MaxLength = 0
        Me.TextBox_ruikeisyushi11.Multiline = True
        Me.TextBox_ruikeisyushi11.Name = "TextBox_ruikeisyushi11"
        Me.TextBox_ruikeisyushi11.ReadOnly = True
        Me.TextBox_ruikeisyushi11.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi11.TabIndex = 3105
        Me.TextBox_ruikeisyushi11.TabStop = False
        Me.TextBox_ruikeisyushi11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi10
        '
        Me.TextBox_ruikeisyushi10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi10.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_ruikeisyushi10.Location = New System.Drawing.Point(376, 308)
        Me.TextBox_ruikeisyushi10.MaxLength = 0
        Me.TextBox_ruikeisyushi10.Multiline = True
        Me.TextBox_ruikeisyushi10.Name = "TextBox_ruikeisyushi10"
        Me.TextBox_ruikeisyushi10.ReadOnly = True
        Me.TextBox_ruikeisyushi10.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi10.TabIndex = 3005
        Me.TextBox_ruikeisyushi10.TabStop = False
        Me.TextBox_ruikeisyushi10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi9
        '
        Me.TextBox_ruikeisyushi9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi9.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_ruikeisyushi9.Location = New System.Drawing.Point(376, 287)
        Me.TextBox_ruikeisyushi9.MaxLength = 0
        Me.TextBox_ruikeisyushi9.Multiline = True
        Me.TextBox_ruikeisyushi9.Name = "TextBox_ruikeisyushi9"
        Me.TextBox_ruikeisyushi9.ReadOnly = True
        Me.TextBox_ruikeisyushi9.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi9.TabIndex = 2905
        Me.TextBox_ruikeisyushi9.TabStop = False
        Me.TextBox_ruikeisyushi9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi8
        '
        Me.TextBox_ruikeisyushi8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi8.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_ruikeisyushi8.Location = New System.Drawing.Point(376, 266)
        Me.TextBox_ruikeisyushi8.MaxLength = 0
        Me.TextBox_ruikeisyushi8.Multiline = True
        Me.TextBox_ruikeisyushi8.Name = "TextBox_ruikeisyushi8"
        Me.TextBox_ruikeisyushi8.ReadOnly = True
        Me.TextBox_ruikeisyushi8.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi8.TabIndex = 2805
        Me.TextBox_ruikeisyushi8.TabStop = False
        Me.TextBox_ruikeisyushi8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi7
        '
        Me.TextBox_ruikeisyushi7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi7.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_ruikeisyushi7.Location = New System.Drawing.Point(376, 245)
        Me.TextBox_ruikeisyushi7.MaxLength = 0
        Me.TextBox_ruikeisyushi7.Multiline = True
        Me.TextBox_ruikeisyushi7.Name = "TextBox_ruikeisyushi7"
        Me.TextBox_ruikeisyushi7.ReadOnly = True
        Me.TextBox_ruikeisyushi7.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi7.TabIndex = 2705
        Me.TextBox_ruikeisyushi7.TabStop = False
        Me.TextBox_ruikeisyushi7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi6
        '
        Me.TextBox_ruikeisyushi6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi6.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_ruikeisyushi6.Location = New System.Drawing.Point(376, 224)
        Me.TextBox_ruikeisyushi6.MaxLength = 0
        Me.TextBox_ruikeisyushi6.Multiline = True
        Me.TextBox_ruikeisyushi6.Name = "TextBox_ruikeisyushi6"
        Me.TextBox_ruikeisyushi6.ReadOnly = True
        Me.TextBox_ruikeisyushi6.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi6.TabIndex = 2605
        Me.TextBox_ruikeisyushi6.TabStop = False
        Me.TextBox_ruikeisyushi6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi5
        '
        Me.TextBox_ruikeisyushi5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi5.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_ruikeisyushi5.Location = New System.Drawing.Point(376, 203)
        Me.TextBox_ruikeisyushi5.MaxLength = 0
        Me.TextBox_ruikeisyushi5.Multiline = True
        Me.TextBox_ruikeisyushi5.Name = "TextBox_ruikeisyushi5"
        Me.TextBox_ruikeisyushi5.ReadOnly = True
        Me.TextBox_ruikeisyushi5.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi5.TabIndex = 2505
        Me.TextBox_ruikeisyushi5.TabStop = False
        Me.TextBox_ruikeisyushi5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi4
        '
        Me.TextBox_ruikeisyushi4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi4.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_ruikeisyushi4.Location = New System.Drawing.Point(376, 182)
        Me.TextBox_ruikeisyushi4.MaxLength = 0
        Me.TextBox_ruikeisyushi4.Multiline = True
        Me.TextBox_ruikeisyushi4.Name = "TextBox_ruikeisyushi4"
        Me.TextBox_ruikeisyushi4.ReadOnly = True
        Me.TextBox_ruikeisyushi4.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi4.TabIndex = 2405
        Me.TextBox_ruikeisyushi4.TabStop = False
        Me.TextBox_ruikeisyushi4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi3
        '
        Me.TextBox_ruikeisyushi3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi3.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_ruikeisyushi3.Location = New System.Drawing.Point(376, 161)
        Me.TextBox_ruikeisyushi3.MaxLength = 0
        Me.TextBox_ruikeisyushi3.Multiline = True
        Me.TextBox_ruikeisyushi3.Name = "TextBox_ruikeisyushi3"
        Me.TextBox_ruikeisyushi3.ReadOnly = True
        Me.TextBox_ruikeisyushi3.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi3.TabIndex = 2305
        Me.TextBox_ruikeisyushi3.TabStop = False
        Me.TextBox_ruikeisyushi3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi2
        '
        Me.TextBox_ruikeisyushi2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi2.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_ruikeisyushi2.Location = New System.Drawing.Point(376, 140)
        Me.TextBox_ruikeisyushi2.MaxLength = 0
        Me.TextBox_ruikeisyushi2.Multiline = True
        Me.TextBox_ruikeisyushi2.Name = "TextBox_ruikeisyushi2"
        Me.TextBox_ruikeisyushi2.ReadOnly = True
        Me.TextBox_ruikeisyushi2.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi2.TabIndex = 2205
        Me.TextBox_ruikeisyushi2.TabStop = False
        Me.TextBox_ruikeisyushi2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi1
        '
        Me.TextBox_ruikeisyushi1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi1.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_ruikeisyushi1.Location = New System.Drawing.Point(376, 119)
        Me.TextBox_ruikeisyushi1.MaxLength = 0
        Me.TextBox_ruikeisyushi1.Multiline = True
        Me.TextBox_ruikeisyushi1.Name = "TextBox_ruikeisyushi1"
        Me.TextBox_ruikeisyushi1.ReadOnly = True
        Me.TextBox_ruikeisyushi1.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi1.TabIndex = 2105
        Me.TextBox_ruikeisyushi1.TabStop = False
        Me.TextBox_ruikeisyushi1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_jikan
        '
        Me.Label_jikan.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_jikan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_jikan.ForeColor = System.Drawing.Color.Cyan
        Me.Label_jikan.Location = New System.Drawing.Point(464, 98)
        Me.Label_jikan.Name = "Label_jikan"
        Me.Label_jikan.Size = New System.Drawing.Size(45, 21)
        Me.Label_jikan.TabIndex = 6017
        Me.Label_jikan.Text = "時間"
        Me.Label_jikan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_kadoujikan_jikan20
        '
        Me.TextBox_kadoujikan_jikan20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan20.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_jikan20.Location = New System.Drawing.Point(464, 518)
        Me.TextBox_kadoujikan_jikan20.MaxLength = 0
        Me.TextBox_kadoujikan_jikan20.Multiline = True
        Me.TextBox_kadoujikan_jikan20.Name = "TextBox_kadoujikan_jikan20"
        Me.TextBox_kadoujikan_jikan20.ReadOnly = True
        Me.TextBox_kadoujikan_jikan20.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan20.TabIndex = 4006
        Me.TextBox_kadoujikan_jikan20.TabStop = False
        Me.TextBox_kadoujikan_jikan20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan19
        '
        Me.TextBox_kadoujikan_jikan19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan19.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_jikan19.Location = New System.Drawing.Point(464, 497)
        Me.TextBox_kadoujikan_jikan19.MaxLength = 0
        Me.TextBox_kadoujikan_jikan19.Multiline = True
        Me.TextBox_kadoujikan_jikan19.Name = "TextBox_kadoujikan_jikan19"
        Me.TextBox_kadoujikan_jikan19.ReadOnly = True
        Me.TextBox_kadoujikan_jikan19.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan19.TabIndex = 3906
        Me.TextBox_kadoujikan_jikan19.TabStop = False
        Me.TextBox_kadoujikan_jikan19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan18
        '
        Me.TextBox_kadoujikan_jikan18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan18.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_jikan18.Location = New System.Drawing.Point(464, 476)
        Me.TextBox_kadoujikan_jikan18.MaxLength = 0
        Me.TextBox_kadoujikan_jikan18.Multiline = True
        Me.TextBox_kadoujikan_jikan18.Name = "TextBox_kadoujikan_jikan18"
        Me.TextBox_kadoujikan_jikan18.ReadOnly = True
        Me.TextBox_kadoujikan_jikan18.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan18.TabIndex = 3806
        Me.TextBox_kadoujikan_jikan18.TabStop = False
        Me.TextBox_kadoujikan_jikan18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan17
        '
        Me.TextBox_kadoujikan_jikan17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan17.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_jikan17.Location = New System.Drawing.Point(464, 455)
        Me.TextBox_kadoujikan_jikan17.MaxLength = 0
        Me.TextBox_kadoujikan_jikan17.Multiline = True
        Me.TextBox_kadoujikan_jikan17.Name = "TextBox_kadoujikan_jikan17"
        Me.TextBox_kadoujikan_jikan17.ReadOnly = True
        Me.TextBox_kadoujikan_jikan17.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan17.TabIndex = 3706
        Me.TextBox_kadoujikan_jikan17.TabStop = False
        Me.TextBox_kadoujikan_jikan17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan16
        '
        Me.TextBox_kadoujikan_jikan16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan16.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_jikan16.Location = New System.Drawing.Point(464, 434)
        Me.TextBox_kadoujikan_jikan16.MaxLength = 0
        Me.TextBox_kadoujikan_jikan16.Multiline = True
        Me.TextBox_kadoujikan_jikan16.Name = "TextBox_kadoujikan_jikan16"
        Me.TextBox_kadoujikan_jikan16.ReadOnly = True
        Me.TextBox_kadoujikan_jikan16.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan16.TabIndex = 3606
        Me.TextBox_kadoujikan_jikan16.TabStop = False
        Me.TextBox_kadoujikan_jikan16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan15
        '
        Me.TextBox_kadoujikan_jikan15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan15.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_jikan15.Location = New System.Drawing.Point(464, 413)
        Me.TextBox_kadoujikan_jikan15.MaxLength = 0
        Me.TextBox_kadoujikan_jikan15.Multiline = True
        Me.TextBox_kadoujikan_jikan15.Name = "TextBox_kadoujikan_jikan15"
        Me.TextBox_kadoujikan_jikan15.ReadOnly = True
        Me.TextBox_kadoujikan_jikan15.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan15.TabIndex = 3506
        Me.TextBox_kadoujikan_jikan15.TabStop = False
        Me.TextBox_kadoujikan_jikan15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan14
        '
        Me.TextBox_kadoujikan_jikan14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan14.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_jikan14.Location = New System.Drawing.Point(464, 392)
        Me.TextBox_kadoujikan_jikan14.MaxLength = 0
        Me.TextBox_kadoujikan_jikan14.Multiline = True
        Me.TextBox_kadoujikan_jikan14.Name = "TextBox_kadoujikan_jikan14"
        Me.TextBox_kadoujikan_jikan14.ReadOnly = True
        Me.TextBox_kadoujikan_jikan14.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan14.TabIndex = 3406
        Me.TextBox_kadoujikan_jikan14.TabStop = False
        Me.TextBox_kadoujikan_jikan14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan13
        '
        Me.TextBox_kadoujikan_jikan13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan13.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_jikan13.Location = New System.Drawing.Point(464, 371)
        Me.TextBox_kadoujikan_jikan13.MaxLength = 0
        Me.TextBox_kadoujikan_jikan13.Multiline = True
        Me.TextBox_kadoujikan_jikan13.Name = "TextBox_kadoujikan_jikan13"
        Me.TextBox_kadoujikan_jikan13.ReadOnly = True
        Me.TextBox_kadoujikan_jikan13.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan13.TabIndex = 3306
        Me.TextBox_kadoujikan_jikan13.TabStop = False
        Me.TextBox_kadoujikan_jikan13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan12
        '
        Me.TextBox_kadoujikan_jikan12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan12.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_jikan12.Location = New System.Drawing.Point(464, 350)
        Me.TextBox_kadoujikan_jikan12.MaxLength = 0
        Me.TextBox_kadoujikan_jikan12.Multiline = True
        Me.TextBox_kadoujikan_jikan12.Name = "TextBox_kadoujikan_jikan12"
        Me.TextBox_kadoujikan_jikan12.ReadOnly = True
        Me.TextBox_kadoujikan_jikan12.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan12.TabIndex = 3206
        Me.TextBox_kadoujikan_jikan12.TabStop = False
        Me.TextBox_kadoujikan_jikan12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan11
        '
        Me.TextBox_kadoujikan_jikan11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan11.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_jikan11.Location = New System.Drawing.Point(464, 329)
        Me.TextBox_kadoujikan_jikan11.MaxLength = 0
        Me.TextBox_kadoujikan_jikan11.Multiline = True
        Me.TextBox_kadoujikan_jikan11.Name = "TextBox_kadoujikan_jikan11"
        Me.TextBox_kadoujikan_jikan11.ReadOnly = True
        Me.TextBox_kadoujikan_jikan11.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan11.TabIndex = 3106
        Me.TextBox_kadoujikan_jikan11.TabStop = False
        Me.TextBox_kadoujikan_jikan11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan10
        '
        Me.TextBox_kadoujikan_jikan10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan10.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_jikan10.Location = New System.Drawing.Point(464, 308)
        Me.TextBox_kadoujikan_jikan10.MaxLength = 0
        Me.TextBox_kadoujikan_jikan10.Multiline = True
        Me.TextBox_kadoujikan_jikan10.Name = "TextBox_kadoujikan_jikan10"
        Me.TextBox_kadoujikan_jikan10.ReadOnly = True
        Me.TextBox_kadoujikan_jikan10.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan10.TabIndex = 3006
        Me.TextBox_kadoujikan_jikan10.TabStop = False
        Me.TextBox_kadoujikan_jikan10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan9
        '
        Me.TextBox_kadoujikan_jikan9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan9.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_jikan9.Location = New System.Drawing.Point(464, 287)
        Me.TextBox_kadoujikan_jikan9.MaxLength = 0
        Me.TextBox_kadoujikan_jikan9.Multiline = True
        Me.TextBox_kadoujikan_jikan9.Name = "TextBox_kadoujikan_jikan9"
        Me.TextBox_kadoujikan_jikan9.ReadOnly = True
        Me.TextBox_kadoujikan_jikan9.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan9.TabIndex = 2906
        Me.TextBox_kadoujikan_jikan9.TabStop = False
        Me.TextBox_kadoujikan_jikan9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan8
        '
        Me.TextBox_kadoujikan_jikan8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan8.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_jikan8.Location = New System.Drawing.Point(464, 266)
        Me.TextBox_kadoujikan_jikan8.MaxLength = 0
        Me.TextBox_kadoujikan_jikan8.Multiline = True
        Me.TextBox_kadoujikan_jikan8.Name = "TextBox_kadoujikan_jikan8"
        Me.TextBox_kadoujikan_jikan8.ReadOnly = True
        Me.TextBox_kadoujikan_jikan8.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan8.TabIndex = 2806
        Me.TextBox_kadoujikan_jikan8.TabStop = False
        Me.TextBox_kadoujikan_jikan8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan7
        '
        Me.TextBox_kadoujikan_jikan7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan7.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_jikan7.Location = New System.Drawing.Point(464, 245)
        Me.TextBox_kadoujikan_jikan7.MaxLength = 0
        Me.TextBox_kadoujikan_jikan7.Multiline = True
        Me.TextBox_kadoujikan_jikan7.Name = "TextBox_kadoujikan_jikan7"
        Me.TextBox_kadoujikan_jikan7.ReadOnly = True
        Me.TextBox_kadoujikan_jikan7.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan7.TabIndex = 2706
        Me.TextBox_kadoujikan_jikan7.TabStop = False
        Me.TextBox_kadoujikan_jikan7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan6
        '
        Me.TextBox_kadoujikan_jikan6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan6.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_jikan6.Location = New System.Drawing.Point(464, 224)
        Me.TextBox_kadoujikan_jikan6.MaxLength = 0
        Me.TextBox_kadoujikan_jikan6.Multiline = True
        Me.TextBox_kadoujikan_jikan6.Name = "TextBox_kadoujikan_jikan6"
        Me.TextBox_kadoujikan_jikan6.ReadOnly = True
        Me.TextBox_kadoujikan_jikan6.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan6.TabIndex = 2606
        Me.TextBox_kadoujikan_jikan6.TabStop = False
        Me.TextBox_kadoujikan_jikan6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan5
        '
        Me.TextBox_kadoujikan_jikan5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan5.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_jikan5.Location = New System.Drawing.Point(464, 203)
        Me.TextBox_kadoujikan_jikan5.MaxLength = 0
        Me.TextBox_kadoujikan_jikan5.Multiline = True
        Me.TextBox_kadoujikan_jikan5.Name = "TextBox_kadoujikan_jikan5"
        Me.TextBox_kadoujikan_jikan5.ReadOnly = True
        Me.TextBox_kadoujikan_jikan5.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan5.TabIndex = 2506
        Me.TextBox_kadoujikan_jikan5.TabStop = False
        Me.TextBox_kadoujikan_jikan5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan4
        '
        Me.TextBox_kadoujikan_jikan4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan4.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_jikan4.Location = New System.Drawing.Point(464, 182)
        Me.TextBox_kadoujikan_jikan4.MaxLength = 0
        Me.TextBox_kadoujikan_jikan4.Multiline = True
        Me.TextBox_kadoujikan_jikan4.Name = "TextBox_kadoujikan_jikan4"
        Me.TextBox_kadoujikan_jikan4.ReadOnly = True
        Me.TextBox_kadoujikan_jikan4.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan4.TabIndex = 2406
        Me.TextBox_kadoujikan_jikan4.TabStop = False
        Me.TextBox_kadoujikan_jikan4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan3
        '
        Me.TextBox_kadoujikan_jikan3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan3.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_jikan3.Location = New System.Drawing.Point(464, 161)
        Me.TextBox_kadoujikan_jikan3.MaxLength = 0
        Me.TextBox_kadoujikan_jikan3.Multiline = True
        Me.TextBox_kadoujikan_jikan3.Name = "TextBox_kadoujikan_jikan3"
        Me.TextBox_kadoujikan_jikan3.ReadOnly = True
        Me.TextBox_kadoujikan_jikan3.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan3.TabIndex = 2306
        Me.TextBox_kadoujikan_jikan3.TabStop = False
        Me.TextBox_kadoujikan_jikan3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan2
        '
        Me.TextBox_kadoujikan_jikan2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan2.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_jikan2.Location = New System.Drawing.Point(464, 140)
        Me.TextBox_kadoujikan_jikan2.MaxLength = 0
        Me.TextBox_kadoujikan_jikan2.Multiline = True
        Me.TextBox_kadoujikan_jikan2.Name = "TextBox_kadoujikan_jikan2"
        Me.TextBox_kadoujikan_jikan2.ReadOnly = True
        Me.TextBox_kadoujikan_jikan2.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan2.TabIndex = 2206
        Me.TextBox_kadoujikan_jikan2.TabStop = False
        Me.TextBox_kadoujikan_jikan2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan1
        '
        Me.TextBox_kadoujikan_jikan1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan1.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_jikan1.Location = New System.Drawing.Point(464, 119)
        Me.TextBox_kadoujikan_jikan1.MaxLength = 0
        Me.TextBox_kadoujikan_jikan1.Multiline = True
        Me.TextBox_kadoujikan_jikan1.Name = "TextBox_kadoujikan_jikan1"
        Me.TextBox_kadoujikan_jikan1.ReadOnly = True
        Me.TextBox_kadoujikan_jikan1.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan1.TabIndex = 2106
        Me.TextBox_kadoujikan_jikan1.TabStop = False
        Me.TextBox_kadoujikan_jikan1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_fun
        '
        Me.Label_fun.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_fun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_fun.ForeColor = System.Drawing.Color.Cyan
        Me.Label_fun.Location = New System.Drawing.Point(509, 98)
        Me.Label_fun.Name = "Label_fun"
        Me.Label_fun.Size = New System.Drawing.Size(30, 21)
        Me.Label_fun.TabIndex = 6018
        Me.Label_fun.Text = "分"
        Me.Label_fun.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_kadoujikan_fun20
        '
        Me.TextBox_kadoujikan_fun20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun20.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_fun20.Location = New System.Drawing.Point(509, 518)
        Me.TextBox_kadoujikan_fun20.MaxLength = 0
        Me.TextBox_kadoujikan_fun20.Multiline = True
        Me.TextBox_kadoujikan_fun20.Name = "TextBox_kadoujikan_fun20"
        Me.TextBox_kadoujikan_fun20.ReadOnly = True
        Me.TextBox_kadoujikan_fun20.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun20.TabIndex = 4007
        Me.TextBox_kadoujikan_fun20.TabStop = False
        Me.TextBox_kadoujikan_fun20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun19
        '
        Me.TextBox_kadoujikan_fun19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun19.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_fun19.Location = New System.Drawing.Point(509, 497)
        Me.TextBox_kadoujikan_fun19.MaxLength = 0
        Me.TextBox_kadoujikan_fun19.Multiline = True
        Me.TextBox_kadoujikan_fun19.Name = "TextBox_kadoujikan_fun19"
        Me.TextBox_kadoujikan_fun19.ReadOnly = True
        Me.TextBox_kadoujikan_fun19.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun19.TabIndex = 3907
        Me.TextBox_kadoujikan_fun19.TabStop = False
        Me.TextBox_kadoujikan_fun19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun18
        '
        Me.TextBox_kadoujikan_fun18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun18.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_fun18.Location = New System.Drawing.Point(509, 476)
        Me.TextBox_kadoujikan_fun18.MaxLength = 0
        Me.TextBox_kadoujikan_fun18.Multiline = True
        Me.TextBox_kadoujikan_fun18.Name = "TextBox_kadoujikan_fun18"
        Me.TextBox_kadoujikan_fun18.ReadOnly = True
        Me.TextBox_kadoujikan_fun18.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun18.TabIndex = 3807
        Me.TextBox_kadoujikan_fun18.TabStop = False
        Me.TextBox_kadoujikan_fun18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun17
        '
        Me.TextBox_kadoujikan_fun17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun17.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_fun17.Location = New System.Drawing.Point(509, 455)
        Me.TextBox_kadoujikan_fun17.MaxLength = 0
        Me.TextBox_kadoujikan_fun17.Multiline = True
        Me.TextBox_kadoujikan_fun17.Name = "TextBox_kadoujikan_fun17"
        Me.TextBox_kadoujikan_fun17.ReadOnly = True
        Me.TextBox_kadoujikan_fun17.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun17.TabIndex = 3707
        Me.TextBox_kadoujikan_fun17.TabStop = False
        Me.TextBox_kadoujikan_fun17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun16
        '
        Me.TextBox_kadoujikan_fun16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun16.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_fun16.Location = New System.Drawing.Point(509, 434)
        Me.TextBox_kadoujikan_fun16.MaxLength = 0
        Me.TextBox_kadoujikan_fun16.Multiline = True
        Me.TextBox_kadoujikan_fun16.Name = "TextBox_kadoujikan_fun16"
        Me.TextBox_kadoujikan_fun16.ReadOnly = True
        Me.TextBox_kadoujikan_fun16.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun16.TabIndex = 3607
        Me.TextBox_kadoujikan_fun16.TabStop = False
        Me.TextBox_kadoujikan_fun16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun15
        '
        Me.TextBox_kadoujikan_fun15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun15.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_fun15.Location = New System.Drawing.Point(509, 413)
        Me.TextBox_kadoujikan_fun15.MaxLength = 0
        Me.TextBox_kadoujikan_fun15.Multiline = True
        Me.TextBox_kadoujikan_fun15.Name = "TextBox_kadoujikan_fun15"
        Me.TextBox_kadoujikan_fun15.ReadOnly = True
        Me.TextBox_kadoujikan_fun15.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun15.TabIndex = 3507
        Me.TextBox_kadoujikan_fun15.TabStop = False
        Me.TextBox_kadoujikan_fun15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun14
        '
        Me.TextBox_kadoujikan_fun14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun14.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_fun14.Location = New System.Drawing.Point(509, 392)
        Me.TextBox_kadoujikan_fun14.MaxLength = 0
        Me.TextBox_kadoujikan_fun14.Multiline = True
        Me.TextBox_kadoujikan_fun14.Name = "TextBox_kadoujikan_fun14"
        Me.TextBox_kadoujikan_fun14.ReadOnly = True
        Me.TextBox_kadoujikan_fun14.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun14.TabIndex = 3407
        Me.TextBox_kadoujikan_fun14.TabStop = False
        Me.TextBox_kadoujikan_fun14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun13
        '
        Me.TextBox_kadoujikan_fun13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun13.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_fun13.Location = New System.Drawing.Point(509, 371)
        Me.TextBox_kadoujikan_fun13.MaxLength = 0
        Me.TextBox_kadoujikan_fun13.Multiline = True
        Me.TextBox_kadoujikan_fun13.Name = "TextBox_kadoujikan_fun13"
        Me.TextBox_kadoujikan_fun13.ReadOnly = True
        Me.TextBox_kadoujikan_fun13.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun13.TabIndex = 3307
        Me.TextBox_kadoujikan_fun13.TabStop = False
        Me.TextBox_kadoujikan_fun13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun12
        '
        Me.TextBox_kadoujikan_fun12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun12.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_fun12.Location = New System.Drawing.Point(509, 350)
        Me.TextBox_kadoujikan_fun12.MaxLength = 0
        Me.TextBox_kadoujikan_fun12.Multiline = True
        Me.TextBox_kadoujikan_fun12.Name = "TextBox_kadoujikan_fun12"
        Me.TextBox_kadoujikan_fun12.ReadOnly = True
        Me.TextBox_kadoujikan_fun12.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun12.TabIndex = 3207
        Me.TextBox_kadoujikan_fun12.TabStop = False
        Me.TextBox_kadoujikan_fun12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun11
        '
        Me.TextBox_kadoujikan_fun11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun11.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_fun11.Location = New System.Drawing.Point(509, 329)
        Me.TextBox_kadoujikan_fun11.MaxLength = 0
        Me.TextBox_kadoujikan_fun11.Multiline = True
        Me.TextBox_kadoujikan_fun11.Name = "TextBox_kadoujikan_fun11"
        Me.TextBox_kadoujikan_fun11.ReadOnly = True
        Me.TextBox_kadoujikan_fun11.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun11.TabIndex = 3107
        Me.TextBox_kadoujikan_fun11.TabStop = False
        Me.TextBox_kadoujikan_fun11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun10
        '
        Me.TextBox_kadoujikan_fun10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun10.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_fun10.Location = New System.Drawing.Point(509, 308)
        Me.TextBox_kadoujikan_fun10.MaxLength = 0
        Me.TextBox_kadoujikan_fun10.Multiline = True
        Me.TextBox_kadoujikan_fun10.Name = "TextBox_kadoujikan_fun10"
        Me.TextBox_kadoujikan_fun10.ReadOnly = True
        Me.TextBox_kadoujikan_fun10.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun10.TabIndex = 3007
        Me.TextBox_kadoujikan_fun10.TabStop = False
        Me.TextBox_kadoujikan_fun10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun9
        '
        Me.TextBox_kadoujikan_fun9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun9.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_fun9.Location = New System.Drawing.Point(509, 287)
        Me.TextBox_kadoujikan_fun9.MaxLength = 0
        Me.TextBox_kadoujikan_fun9.Multiline = True
        Me.TextBox_kadoujikan_fun9.Name = "TextBox_kadoujikan_fun9"
        Me.TextBox_kadoujikan_fun9.ReadOnly = True
        Me.TextBox_kadoujikan_fun9.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun9.TabIndex = 2907
        Me.TextBox_kadoujikan_fun9.TabStop = False
        Me.TextBox_kadoujikan_fun9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun8
        '
        Me.TextBox_kadoujikan_fun8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun8.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_fun8.Location = New System.Drawing.Point(509, 266)
        Me.TextBox_kadoujikan_fun8.MaxLength = 0
        Me.TextBox_kadoujikan_fun8.Multiline = True
        Me.TextBox_kadoujikan_fun8.Name = "TextBox_kadoujikan_fun8"
        Me.TextBox_kadoujikan_fun8.ReadOnly = True
        Me.TextBox_kadoujikan_fun8.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun8.TabIndex = 2807
        Me.TextBox_kadoujikan_fun8.TabStop = False
        Me.TextBox_kadoujikan_fun8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun7
        '
        Me.TextBox_kadoujikan_fun7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun7.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_fun7.Location = New System.Drawing.Point(509, 245)
        Me.TextBox_kadoujikan_fun7.MaxLength = 0
        Me.TextBox_kadoujikan_fun7.Multiline = True
        Me.TextBox_kadoujikan_fun7.Name = "TextBox_kadoujikan_fun7"
        Me.TextBox_kadoujikan_fun7.ReadOnly = True
        Me.TextBox_kadoujikan_fun7.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun7.TabIndex = 2707
        Me.TextBox_kadoujikan_fun7.TabStop = False
        Me.TextBox_kadoujikan_fun7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun6
        '
        Me.TextBox_kadoujikan_fun6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun6.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_fun6.Location = New System.Drawing.Point(509, 224)
        Me.TextBox_kadoujikan_fun6.MaxLength = 0
        Me.TextBox_kadoujikan_fun6.Multiline = True
        Me.TextBox_kadoujikan_fun6.Name = "TextBox_kadoujikan_fun6"
        Me.TextBox_kadoujikan_fun6.ReadOnly = True
        Me.TextBox_kadoujikan_fun6.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun6.TabIndex = 2607
        Me.TextBox_kadoujikan_fun6.TabStop = False
        Me.TextBox_kadoujikan_fun6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun5
        '
        Me.TextBox_kadoujikan_fun5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun5.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_fun5.Location = New System.Drawing.Point(509, 203)
        Me.TextBox_kadoujikan_fun5.MaxLength = 0
        Me.TextBox_kadoujikan_fun5.Multiline = True
        Me.TextBox_kadoujikan_fun5.Name = "TextBox_kadoujikan_fun5"
        Me.TextBox_kadoujikan_fun5.ReadOnly = True
        Me.TextBox_kadoujikan_fun5.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun5.TabIndex = 2507
        Me.TextBox_kadoujikan_fun5.TabStop = False
        Me.TextBox_kadoujikan_fun5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun4
        '
        Me.TextBox_kadoujikan_fun4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun4.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_fun4.Location = New System.Drawing.Point(509, 182)
        Me.TextBox_kadoujikan_fun4.MaxLength = 0
        Me.TextBox_kadoujikan_fun4.Multiline = True
        Me.TextBox_kadoujikan_fun4.Name = "TextBox_kadoujikan_fun4"
        Me.TextBox_kadoujikan_fun4.ReadOnly = True
        Me.TextBox_kadoujikan_fun4.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun4.TabIndex = 2407
        Me.TextBox_kadoujikan_fun4.TabStop = False
        Me.TextBox_kadoujikan_fun4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun3
        '
        Me.TextBox_kadoujikan_fun3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun3.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_fun3.Location = New System.Drawing.Point(509, 161)
        Me.TextBox_kadoujikan_fun3.MaxLength = 0
        Me.TextBox_kadoujikan_fun3.Multiline = True
        Me.TextBox_kadoujikan_fun3.Name = "TextBox_kadoujikan_fun3"
        Me.TextBox_kadoujikan_fun3.ReadOnly = True
        Me.TextBox_kadoujikan_fun3.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun3.TabIndex = 2307
        Me.TextBox_kadoujikan_fun3.TabStop = False
        Me.TextBox_kadoujikan_fun3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun2
        '
        Me.TextBox_kadoujikan_fun2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun2.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_fun2.Location = New System.Drawing.Point(509, 140)
        Me.TextBox_kadoujikan_fun2.MaxLength = 0
        Me.TextBox_kadoujikan_fun2.Multiline = True
        Me.TextBox_kadoujikan_fun2.Name = "TextBox_kadoujikan_fun2"
        Me.TextBox_kadoujikan_fun2.ReadOnly = True
        Me.TextBox_kadoujikan_fun2.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun2.TabIndex = 2207
        Me.TextBox_kadoujikan_fun2.TabStop = False
        Me.TextBox_kadoujikan_fun2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun1
        '
        Me.TextBox_kadoujikan_fun1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun1.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_fun1.Location = New System.Drawing.Point(509, 119)
        Me.TextBox_kadoujikan_fun1.MaxLength = 0
        Me.TextBox_kadoujikan_fun1.Multiline = True
        Me.TextBox_kadoujikan_fun1.Name = "TextBox_kadoujikan_fun1"
        Me.TextBox_kadoujikan_fun1.ReadOnly = True
        Me.TextBox_kadoujikan_fun1.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun1.TabIndex = 2107
        Me.TextBox_kadoujikan_fun1.TabStop = False
        Me.TextBox_kadoujikan_fun1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_jikyu
        '
        Me.Label_jikyu.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_jikyu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_jikyu.ForeColor = System.Drawing.Color.Cyan
        Me.Label_jikyu.Location = New System.Drawing.Point(539, 98)
        Me.Label_jikyu.Name = "Label_jikyu"
        Me.Label_jikyu.Size = New System.Drawing.Size(88, 21)
        Me.Label_jikyu.TabIndex = 6019
        Me.Label_jikyu.Text = "時給"
        Me.Label_jikyu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_jikyu20
        '
        Me.TextBox_jikyu20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu20.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_jikyu20.Location = New System.Drawing.Point(539, 518)
        Me.TextBox_jikyu20.MaxLength = 0
        Me.TextBox_jikyu20.Multiline = True
        Me.TextBox_jikyu20.Name = "TextBox_jikyu20"
        Me.TextBox_jikyu20.ReadOnly = True
        Me.TextBox_jikyu20.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu20.TabIndex = 4008
        Me.TextBox_jikyu20.TabStop = False
        Me.TextBox_jikyu20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu19
        '
        Me.TextBox_jikyu19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu19.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_jikyu19.Location = New System.Drawing.Point(539, 497)
        Me.TextBox_jikyu19.MaxLength = 0
        Me.TextBox_jikyu19.Multiline = True
        Me.TextBox_jikyu19.Name = "TextBox_jikyu19"
        Me.TextBox_jikyu19.ReadOnly = True
        Me.TextBox_jikyu19.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu19.TabIndex = 3908
        Me.TextBox_jikyu19.TabStop = False
        Me.TextBox_jikyu19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu18
        '
        Me.TextBox_jikyu18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu18.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_jikyu18.Location = New System.Drawing.Point(539, 476)
        Me.TextBox_jikyu18.MaxLength = 0
        Me.TextBox_jikyu18.Multiline = True
        Me.TextBox_jikyu18.Name = "TextBox_jikyu18"
        Me.TextBox_jikyu18.ReadOnly = True
        Me.TextBox_jikyu18.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu18.TabIndex = 3808
        Me.TextBox_jikyu18.TabStop = False
        Me.TextBox_jikyu18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu17
        '
        Me.TextBox_jikyu17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu17.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_jikyu17.Location = New System.Drawing.Point(539, 455)
        Me.TextBox_jikyu17.MaxLength = 0
        Me.TextBox_jikyu17.Multiline = True
        Me.TextBox_jikyu17.Name = "TextBox_jikyu17"
        Me.TextBox_jikyu17.ReadOnly = True
        Me.TextBox_jikyu17.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu17.TabIndex = 3708
        Me.TextBox_jikyu17.TabStop = False
        Me.TextBox_jikyu17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu16
        '
        Me.TextBox_jikyu16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu16.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_jikyu16.Location = New System.Drawing.Point(539, 434)
        Me.TextBox_jikyu16.MaxLength = 0
        Me.TextBox_jikyu16.Multiline = True
        Me.TextBox_jikyu16.Name = "TextBox_jikyu16"
        Me.TextBox_jikyu16.ReadOnly = True
        Me.TextBox_jikyu16.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu16.TabIndex = 3608
        Me.TextBox_jikyu16.TabStop = False
        Me.TextBox_jikyu16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu15
        '
        Me.TextBox_jikyu15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu15.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_jikyu15.Location = New System.Drawing.Point(539, 413)
        Me.TextBox_jikyu15.MaxLength = 0
        Me.TextBox_jikyu15.Multiline = True
        Me.TextBox_jikyu15.Name = "TextBox_jikyu15"
        Me.TextBox_jikyu15.ReadOnly = True
        Me.TextBox_jikyu15.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu15.TabIndex = 3508
        Me.TextBox_jikyu15.TabStop = False
        Me.TextBox_jikyu15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu14
        '
        Me.TextBox_jikyu14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu14.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_jikyu14.Location = New System.Drawing.Point(539, 392)
        Me.TextBox_jikyu14.MaxLength = 0
        Me.TextBox_jikyu14.Multiline = True
        Me.TextBox_jikyu14.Name = "TextBox_jikyu14"
        Me.TextBox_jikyu14.ReadOnly = True
        Me.TextBox_jikyu14.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu14.TabIndex = 3408
        Me.TextBox_jikyu14.TabStop = False
        Me.TextBox_jikyu14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu13
        '
        Me.TextBox_jikyu13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu13.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_jikyu13.Location = New System.Drawing.Point(539, 371)
        Me.TextBox_jikyu13.MaxLength = 0
        Me.TextBox_jikyu13.Multiline = True
        Me.TextBox_jikyu13.Name = "TextBox_jikyu13"
        Me.TextBox_jikyu13.ReadOnly = True
        Me.TextBox_jikyu13.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu13.TabIndex = 3308
        Me.TextBox_jikyu13.TabStop = False
        Me.TextBox_jikyu13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu12
        '
        Me.TextBox_jikyu12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu12.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_jikyu12.Location = New System.Drawing.Point(539, 350)
        Me.TextBox_jikyu12.MaxLength = 0
        Me.TextBox_jikyu12.Multiline = True
        Me.TextBox_jikyu12.Name = "TextBox_jikyu12"
        Me.TextBox_jikyu12.ReadOnly = True
        Me.TextBox_jikyu12.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu12.TabIndex = 3208
        Me.TextBox_jikyu12.TabStop = False
        Me.TextBox_jikyu12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu11
        '
        Me.TextBox_jikyu11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu11.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_jikyu11.Location = New System.Drawing.Point(539, 329)
        Me.TextBox_jikyu11.MaxLength = 0
        Me.TextBox_jikyu11.Multiline = True
        Me.TextBox_jikyu11.Name = "TextBox_jikyu11"
        Me.TextBox_jikyu11.ReadOnly = True
        Me.TextBox_jikyu11.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu11.TabIndex = 3108
        Me.TextBox_jikyu11.TabStop = False
        Me.TextBox_jikyu11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu10
        '
        Me.TextBox_jikyu10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu10.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_jikyu10.Location = New System.Drawing.Point(539, 308)
        Me.TextBox_jikyu10.MaxLength = 0
        Me.TextBox_jikyu10.Multiline = True
        Me.TextBox_jikyu10.Name = "TextBox_jikyu10"
        Me.TextBox_jikyu10.ReadOnly = True
        Me.TextBox_jikyu10.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu10.TabIndex = 3008
        Me.TextBox_jikyu10.TabStop = False
        Me.TextBox_jikyu10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu9
        '
        Me.TextBox_jikyu9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu9.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_jikyu9.Location = New System.Drawing.Point(539, 287)
        Me.TextBox_jikyu9.MaxLength = 0
        Me.TextBox_jikyu9.Multiline = True
        Me.TextBox_jikyu9.Name = "TextBox_jikyu9"
        Me.TextBox_jikyu9.ReadOnly = True
        Me.TextBox_jikyu9.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu9.TabIndex = 2908
        Me.TextBox_jikyu9.TabStop = False
        Me.TextBox_jikyu9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu8
        '
        Me.TextBox_jikyu8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu8.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_jikyu8.Location = New System.Drawing.Point(539, 266)
        Me.TextBox_jikyu8.MaxLength = 0
        Me.TextBox_jikyu8.Multiline = True
        Me.TextBox_jikyu8.Name = "TextBox_jikyu8"
        Me.TextBox_jikyu8.ReadOnly = True
        Me.TextBox_jikyu8.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu8.TabIndex = 2808
        Me.TextBox_jikyu8.TabStop = False
        Me.TextBox_jikyu8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu7
        '
        Me.TextBox_jikyu7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu7.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_jikyu7.Location = New System.Drawing.Point(539, 245)
        Me.TextBox_jikyu7.MaxLength = 0
        Me.TextBox_jikyu7.Multiline = True
        Me.TextBox_jikyu7.Name = "TextBox_jikyu7"
        Me.TextBox_jikyu7.ReadOnly = True
        Me.TextBox_jikyu7.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu7.TabIndex = 2708
        Me.TextBox_jikyu7.TabStop = False
        Me.TextBox_jikyu7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu6
        '
        Me.TextBox_jikyu6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu6.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_jikyu6.Location = New System.Drawing.Point(539, 224)
        Me.TextBox_jikyu6.MaxLength = 0
        Me.TextBox_jikyu6.Multiline = True
        Me.TextBox_jikyu6.Name = "TextBox_jikyu6"
        Me.TextBox_jikyu6.ReadOnly = True
        Me.TextBox_jikyu6.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu6.TabIndex = 2608
        Me.TextBox_jikyu6.TabStop = False
        Me.TextBox_jikyu6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu5
        '
        Me.TextBox_jikyu5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu5.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_jikyu5.Location = New System.Drawing.Point(539, 203)
        Me.TextBox_jikyu5.MaxLength = 0
        Me.TextBox_jikyu5.Multiline = True
        Me.TextBox_jikyu5.Name = "TextBox_jikyu5"
        Me.TextBox_jikyu5.ReadOnly = True
        Me.TextBox_jikyu5.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu5.TabIndex = 2508
        Me.TextBox_jikyu5.TabStop = False
        Me.TextBox_jikyu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu4
        '
        Me.TextBox_jikyu4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu4.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_jikyu4.Location = New System.Drawing.Point(539, 182)
        Me.TextBox_jikyu4.MaxLength = 0
        Me.TextBox_jikyu4.Multiline = True
        Me.TextBox_jikyu4.Name = "TextBox_jikyu4"
        Me.TextBox_jikyu4.ReadOnly = True
        Me.TextBox_jikyu4.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu4.TabIndex = 2408
        Me.TextBox_jikyu4.TabStop = False
        Me.TextBox_jikyu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu3
        '
        Me.TextBox_jikyu3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu3.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_jikyu3.Location = New System.Drawing.Point(539, 161)
        Me.TextBox_jikyu3.MaxLength = 0
        Me.TextBox_jikyu3.Multiline = True
        Me.TextBox_jikyu3.Name = "TextBox_jikyu3"
        Me.TextBox_jikyu3.ReadOnly = True
        Me.TextBox_jikyu3.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu3.TabIndex = 2308
        Me.TextBox_jikyu3.TabStop = False
        Me.TextBox_jikyu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu2
        '
        Me.TextBox_jikyu2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu2.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_jikyu2.Location = New System.Drawing.Point(539, 140)
        Me.TextBox_jikyu2.MaxLength = 0
        Me.TextBox_jikyu2.Multiline = True
        Me.TextBox_jikyu2.Name = "TextBox_jikyu2"
        Me.TextBox_jikyu2.ReadOnly = True
        Me.TextBox_jikyu2.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu2.TabIndex = 2208
        Me.TextBox_jikyu2.TabStop = False
        Me.TextBox_jikyu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu1
        '
        Me.TextBox_jikyu1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu1.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_jikyu1.Location = New System.Drawing.Point(539, 119)
        Me.TextBox_jikyu1.MaxLength = 0
        Me.TextBox_jikyu1.Multiline = True
        Me.TextBox_jikyu1.Name = "TextBox_jikyu1"
        Me.TextBox_jikyu1.ReadOnly = True
        Me.TextBox_jikyu1.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu1.TabIndex = 2108
        Me.TextBox_jikyu1.TabStop = False
        Me.TextBox_jikyu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_warisu
        '
        Me.Label_warisu.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_warisu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_warisu.ForeColor = System.Drawing.Color.Cyan
        Me.Label_warisu.Location = New System.Drawing.Point(627, 98)
        Me.Label_warisu.Name = "Label_warisu"
        Me.Label_warisu.Size = New System.Drawing.Size(50, 21)
        Me.Label_warisu.TabIndex = 6020
        Me.Label_warisu.Text = "割数"
        Me.Label_warisu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_warisu20
        '
        Me.TextBox_warisu20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu20.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_warisu20.Location = New System.Drawing.Point(627, 518)
        Me.TextBox_warisu20.MaxLength = 0
        Me.TextBox_warisu20.Multiline = True
        Me.TextBox_warisu20.Name = "TextBox_warisu20"
        Me.TextBox_warisu20.ReadOnly = True
        Me.TextBox_warisu20.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu20.TabIndex = 4009
        Me.TextBox_warisu20.TabStop = False
        Me.TextBox_warisu20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu19
        '
        Me.TextBox_warisu19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu19.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_warisu19.Location = New System.Drawing.Point(627, 497)
        Me.TextBox_warisu19.MaxLength = 0
        Me.TextBox_warisu19.Multiline = True
        Me.TextBox_warisu19.Name = "TextBox_warisu19"
        Me.TextBox_warisu19.ReadOnly = True
        Me.TextBox_warisu19.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu19.TabIndex = 3909
        Me.TextBox_warisu19.TabStop = False
        Me.TextBox_warisu19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu18
        '
        Me.TextBox_warisu18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu18.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_warisu18.Location = New System.Drawing.Point(627, 476)
        Me.TextBox_warisu18.MaxLength = 0
        Me.TextBox_warisu18.Multiline = True
        Me.TextBox_warisu18.Name = "TextBox_warisu18"
        Me.TextBox_warisu18.ReadOnly = True
        Me.TextBox_warisu18.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu18.TabIndex = 3809
        Me.TextBox_warisu18.TabStop = False
        Me.TextBox_warisu18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu17
        '
        Me.TextBox_warisu17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu17.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_warisu17.Location = New System.Drawing.Point(627, 455)
        Me.TextBox_warisu17.MaxLength = 0
        Me.TextBox_warisu17.Multiline = True
        Me.TextBox_warisu17.Name = "TextBox_warisu17"
        Me.TextBox_warisu17.ReadOnly = True
        Me.TextBox_warisu17.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu17.TabIndex = 3709
        Me.TextBox_warisu17.TabStop = False
        Me.TextBox_warisu17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu16
        '
        Me.TextBox_warisu16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu16.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_warisu16.Location = New System.Drawing.Point(627, 434)
        Me.TextBox_warisu16.MaxLength = 0
        Me.TextBox_warisu16.Multiline = True
        Me.TextBox_warisu16.Name = "TextBox_warisu16"
        Me.TextBox_warisu16.ReadOnly = True
        Me.TextBox_warisu16.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu16.TabIndex = 3609
        Me.TextBox_warisu16.TabStop = False
        Me.TextBox_warisu16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu15
        '
        Me.TextBox_warisu15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu15.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_warisu15.Location = New System.Drawing.Point(627, 413)
        Me.TextBox_warisu15.MaxLength = 0
        Me.TextBox_warisu15.Multiline = True
        Me.TextBox_warisu15.Name = "TextBox_warisu15"
        Me.TextBox_warisu15.ReadOnly = True
        Me.TextBox_warisu15.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu15.TabIndex = 3509
        Me.TextBox_warisu15.TabStop = False
        Me.TextBox_warisu15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu14
        '
        Me.TextBox_warisu14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu14.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_warisu14.Location = New System.Drawing.Point(627, 392)
        Me.TextBox_warisu14.MaxLength = 0
        Me.TextBox_warisu14.Multiline = True
        Me.TextBox_warisu14.Name = "TextBox_warisu14"
        Me.TextBox_warisu14.ReadOnly = True
        Me.TextBox_warisu14.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu14.TabIndex = 3409
        Me.TextBox_warisu14.TabStop = False
        Me.TextBox_warisu14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu13
        '
        Me.TextBox_warisu13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu13.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_warisu13.Location = New System.Drawing.Point(627, 371)
        Me.TextBox_warisu13.MaxLength = 0
        Me.TextBox_warisu13.Multiline = True
        Me.TextBox_warisu13.Name = "TextBox_warisu13"
        Me.TextBox_warisu13.ReadOnly = True
        Me.TextBox_warisu13.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu13.TabIndex = 3309
        Me.TextBox_warisu13.TabStop = False
        Me.TextBox_warisu13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu12
        '
        Me.TextBox_warisu12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu12.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_warisu12.Location = New System.Drawing.Point(627, 350)
        Me.TextBox_warisu12.MaxLength = 0
        Me.TextBox_warisu12.Multiline = True
        Me.TextBox_warisu12.Name = "TextBox_warisu12"
        Me.TextBox_warisu12.ReadOnly = True
        Me.TextBox_warisu12.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu12.TabIndex = 3209
        Me.TextBox_warisu12.TabStop = False
        Me.TextBox_warisu12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu11
        '
        Me.TextBox_warisu11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu11.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_warisu11.Location = New System.Drawing.Point(627, 329)
        Me.TextBox_warisu11.MaxLength = 0
        Me.TextBox_warisu11.Multiline = True
        Me.TextBox_warisu11.Name = "TextBox_warisu11"
        Me.TextBox_warisu11.ReadOnly = True
        Me.TextBox_warisu11.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu11.TabIndex = 3109
        Me.TextBox_warisu11.TabStop = False
        Me.TextBox_warisu11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu10
        '
        Me.TextBox_warisu10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu10.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_warisu10.Location = New System.Drawing.Point(627, 308)
        Me.TextBox_warisu10.MaxLength = 0
        Me.TextBox_warisu10.Multiline = True
        Me.TextBox_warisu10.Name = "TextBox_warisu10"
        Me.TextBox_warisu10.ReadOnly = True
        Me.TextBox_warisu10.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu10.TabIndex = 3009
        Me.TextBox_warisu10.TabStop = False
        Me.TextBox_warisu10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu9
        '
        Me.TextBox_warisu9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu9.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_warisu9.Location = New System.Drawing.Point(627, 287)
        Me.TextBox_warisu9.MaxLength = 0
        Me.TextBox_warisu9.Multiline = True
        Me.TextBox_warisu9.Name = "TextBox_warisu9"
        Me.TextBox_warisu9.ReadOnly = True
        Me.TextBox_warisu9.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu9.TabIndex = 2909
        Me.TextBox_warisu9.TabStop = False
        Me.TextBox_warisu9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu8
        '
        Me.TextBox_warisu8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu8.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_warisu8.Location = New System.Drawing.Point(627, 266)
        Me.TextBox_warisu8.MaxLength = 0
        Me.TextBox_warisu8.Multiline = True
        Me.TextBox_warisu8.Name = "TextBox_warisu8"
        Me.TextBox_warisu8.ReadOnly = True
        Me.TextBox_warisu8.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu8.TabIndex = 2809
        Me.TextBox_warisu8.TabStop = False
        Me.TextBox_warisu8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu7
        '
        Me.TextBox_warisu7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu7.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_warisu7.Location = New System.Drawing.Point(627, 245)
        Me.TextBox_warisu7.MaxLength = 0
        Me.TextBox_warisu7.Multiline = True
        Me.TextBox_warisu7.Name = "TextBox_warisu7"
        Me.TextBox_warisu7.ReadOnly = True
        Me.TextBox_warisu7.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu7.TabIndex = 2709
        Me.TextBox_warisu7.TabStop = False
        Me.TextBox_warisu7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu6
        '
        Me.TextBox_warisu6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu6.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_warisu6.Location = New System.Drawing.Point(627, 224)
        Me.TextBox_warisu6.MaxLength = 0
        Me.TextBox_warisu6.Multiline = True
        Me.TextBox_warisu6.Name = "TextBox_warisu6"
        Me.TextBox_warisu6.ReadOnly = True
        Me.TextBox_warisu6.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu6.TabIndex = 2609
        Me.TextBox_warisu6.TabStop = False
        Me.TextBox_warisu6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu5
        '
        Me.TextBox_warisu5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu5.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_warisu5.Location = New System.Drawing.Point(627, 203)
        Me.TextBox_warisu5.MaxLength = 0
        Me.TextBox_warisu5.Multiline = True
        Me.TextBox_warisu5.Name = "TextBox_warisu5"
        Me.TextBox_warisu5.ReadOnly = True
        Me.TextBox_warisu5.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu5.TabIndex = 2509
        Me.TextBox_warisu5.TabStop = False
        Me.TextBox_warisu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu4
        '
        Me.TextBox_warisu4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu4.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_warisu4.Location = New System.Drawing.Point(627, 182)
        Me.TextBox_warisu4.MaxLength = 0
        Me.TextBox_warisu4.Multiline = True
        Me.TextBox_warisu4.Name = "TextBox_warisu4"
        Me.TextBox_warisu4.ReadOnly = True
        Me.TextBox_warisu4.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu4.TabIndex = 2409
        Me.TextBox_warisu4.TabStop = False
        Me.TextBox_warisu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu3
        '
        Me.TextBox_warisu3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu3.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_warisu3.Location = New System.Drawing.Point(627, 161)
        Me.TextBox_warisu3.MaxLength = 0
        Me.TextBox_warisu3.Multiline = True
        Me.TextBox_warisu3.Name = "TextBox_warisu3"
        Me.TextBox_warisu3.ReadOnly = True
        Me.TextBox_warisu3.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu3.TabIndex = 2309
        Me.TextBox_warisu3.TabStop = False
        Me.TextBox_warisu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu2
        '
        Me.TextBox_warisu2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu2.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_warisu2.Location = New System.Drawing.Point(627, 140)
        Me.TextBox_warisu2.MaxLength = 0
        Me.TextBox_warisu2.Multiline = True
        Me.TextBox_warisu2.Name = "TextBox_warisu2"
        Me.TextBox_warisu2.ReadOnly = True
        Me.TextBox_warisu2.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu2.TabIndex = 2209
        Me.TextBox_warisu2.TabStop = False
        Me.TextBox_warisu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu1
        '
        Me.TextBox_warisu1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu1.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_warisu1.Location = New System.Drawing.Point(627, 119)
        Me.TextBox_warisu1.MaxLength = 0
        Me.TextBox_warisu1.Multiline = True
        Me.TextBox_warisu1.Name = "TextBox_warisu1"
        Me.TextBox_warisu1.ReadOnly = True
        Me.TextBox_warisu1.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu1.TabIndex = 2109
        Me.TextBox_warisu1.TabStop = False
        Me.TextBox_warisu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_goukei
        '
        Me.Label_goukei.BackColor = System.Drawing.Color.Navy
        Me.Label_goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_goukei.ForeColor = System.Drawing.Color.Cyan
        Me.Label_goukei.Location = New System.Drawing.Point(12, 539)
        Me.Label_goukei.Name = "Label_goukei"
        Me.Label_goukei.Size = New System.Drawing.Size(100, 21)
        Me.Label_goukei.TabIndex = 6021
        Me.Label_goukei.Text = "合計"
        Me.Label_goukei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_shisyutsu_goukei
        '
        Me.TextBox_shisyutsu_goukei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu_goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu_goukei.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_shisyutsu_goukei.Location = New System.Drawing.Point(112, 539)
        Me.TextBox_shisyutsu_goukei.MaxLength = 0
        Me.TextBox_shisyutsu_goukei.Multiline = True
        Me.TextBox_shisyutsu_goukei.Name = "TextBox_shisyutsu_goukei"
        Me.TextBox_shisyutsu_goukei.ReadOnly = True
        Me.TextBox_shisyutsu_goukei.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu_goukei.TabIndex = 4102
        Me.TextBox_shisyutsu_goukei.TabStop = False
        Me.TextBox_shisyutsu_goukei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu_goukei
        '
        Me.TextBox_syunyu_goukei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu_goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu_goukei.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syunyu_goukei.Location = New System.Drawing.Point(200, 539)
        Me.TextBox_syunyu_goukei.MaxLength = 0
        Me.TextBox_syunyu_goukei.Multiline = True
        Me.TextBox_syunyu_goukei.Name = "TextBox_syunyu_goukei"
        Me.TextBox_syunyu_goukei.ReadOnly = True
        Me.TextBox_syunyu_goukei.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu_goukei.TabIndex = 4103
        Me.TextBox_syunyu_goukei.TabStop = False
        Me.TextBox_syunyu_goukei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi_goukei
        '
        Me.TextBox_syushi_goukei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi_goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi_goukei.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syushi_goukei.Location = New System.Drawing.Point(288, 539)
        Me.TextBox_syushi_goukei.MaxLength = 0
        Me.TextBox_syushi_goukei.Multiline = True
        Me.TextBox_syushi_goukei.Name = "TextBox_syushi_goukei"
        Me.TextBox_syushi_goukei.ReadOnly = True
        Me.TextBox_syushi_goukei.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi_goukei.TabIndex = 4104
        Me.TextBox_syushi_goukei.TabStop = False
        Me.TextBox_syushi_goukei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi_goukei
        '
        Me.TextBox_ruikeisyushi_goukei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi_goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi_goukei.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_ruikeisyushi_goukei.Location = New System.Drawing.Point(376, 539)
        Me.TextBox_ruikeisyushi_goukei.MaxLength = 0
        Me.TextBox_ruikeisyushi_goukei.Multiline = True
        Me.TextBox_ruikeisyushi_goukei.Name = "TextBox_ruikeisyushi_goukei"
        Me.TextBox_ruikeisyushi_goukei.ReadOnly = True
        Me.TextBox_ruikeisyushi_goukei.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi_goukei.TabIndex = 4105
        Me.TextBox_ruikeisyushi_goukei.TabStop = False
        Me.TextBox_ruikeisyushi_goukei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan_goukei
        '
        Me.TextBox_kadoujikan_jikan_goukei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan_goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan_goukei.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_jikan_goukei.Location = New System.Drawing.Point(464, 539)
        Me.TextBox_kadoujikan_jikan_goukei.MaxLength = 0
        Me.TextBox_kadoujikan_jikan_goukei.Multiline = True
        Me.TextBox_kadoujikan_jikan_goukei.Name = "TextBox_kadoujikan_jikan_goukei"
        Me.TextBox_kadoujikan_jikan_goukei.ReadOnly = True
        Me.TextBox_kadoujikan_jikan_goukei.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan_goukei.TabIndex = 4106
        Me.TextBox_kadoujikan_jikan_goukei.TabStop = False
        Me.TextBox_kadoujikan_jikan_goukei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun_goukei
        '
        Me.TextBox_kadoujikan_fun_goukei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun_goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun_goukei.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_fun_goukei.Location = New System.Drawing.Point(509, 539)
        Me.TextBox_kadoujikan_fun_goukei.MaxLength = 0
        Me.TextBox_kadoujikan_fun_goukei.Multiline = True
        Me.TextBox_kadoujikan_fun_goukei.Name = "TextBox_kadoujikan_fun_goukei"
        Me.TextBox_kadoujikan_fun_goukei.ReadOnly = True
        Me.TextBox_kadoujikan_fun_goukei.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun_goukei.TabIndex = 4107
        Me.TextBox_kadoujikan_fun_goukei.TabStop = False
        Me.TextBox_kadoujikan_fun_goukei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu_goukei
        '
        Me.TextBox_jikyu_goukei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu_goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu_goukei.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_jikyu_goukei.Location = New System.Drawing.Point(539, 539)
        Me.TextBox_jikyu_goukei.MaxLength = 0
        Me.TextBox_jikyu_goukei.Multiline = True
        Me.TextBox_jikyu_goukei.Name = "TextBox_jikyu_goukei"
        Me.TextBox_jikyu_goukei.ReadOnly = True
        Me.TextBox_jikyu_goukei.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu_goukei.TabIndex = 4108
        Me.TextBox_jikyu_goukei.TabStop = False
        Me.TextBox_jikyu_goukei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu_goukei
        '
        Me.TextBox_warisu_goukei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu_goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu_goukei.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_warisu_goukei.Location = New System.Drawing.Point(627, 539)
        Me.TextBox_warisu_goukei.MaxLength = 0
        Me.TextBox_warisu_goukei.Multiline = True
        Me.TextBox_warisu_goukei.Name = "TextBox_warisu_goukei"
        Me.TextBox_warisu_goukei.ReadOnly = True
        Me.TextBox_warisu_goukei.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu_goukei.TabIndex = 4109
        Me.TextBox_warisu_goukei.TabStop = False
        Me.TextBox_warisu_goukei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_graph
        '
        Me.Label_graph.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_graph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_graph.ForeColor = System.Drawing.Color.Cyan
        Me.Label_graph.Location = New System.Drawing.Point(677, 98)
        Me.Label_graph.Name = "Label_graph"
        Me.Label_graph.Size = New System.Drawing.Size(200, 21)
        Me.Label_graph.TabIndex = 6022
        Me.Label_graph.Text = "グラフ"
        Me.Label_graph.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox_syukei
        '
        Me.PictureBox_syukei.BackColor = System.Drawing.Color.White
        Me.PictureBox_syukei.Location = New System.Drawing.Point(677, 119)
        Me.PictureBox_syukei.Name = "PictureBox_syukei"
        Me.PictureBox_syukei.Size = New System.Drawing.Size(200, 441)
        Me.PictureBox_syukei.TabIndex = 6023
        Me.PictureBox_syukei.TabStop = False
        '
        'VScrollBar_syukei
        '
        Me.VScrollBar_syukei.Location = New System.Drawing.Point(877, 119)
        Me.VScrollBar_syukei.Name = "VScrollBar_syukei"
        Me.VScrollBar_syukei.Size = New System.Drawing.Size(17, 420)
        Me.VScrollBar_syukei.TabIndex = 4003
        Me.VScrollBar_syukei.TabStop = True
        '
        'Label_graph_max
        '
        Me.Label_graph_max.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_graph_max.Location = New System.Drawing.Point(777, 562)
        Me.Label_graph_max.Name = "Label_graph_max"
        Me.Label_graph_max.Size = New System.Drawing.Size(105, 19)
        Me.Label_graph_max.TabIndex = 6024
        Me.Label_graph_max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_hibetsu_syukei
        '
        Me.Button_hibetsu_syukei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_hibetsu_syukei.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_hibetsu_syukei.ForeColor = System.Drawing.Color.White
        Me.Button_hibetsu_syukei.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_hibetsu_syukei.Location = New System.Drawing.Point(672, 584)
        Me.Button_hibetsu_syukei.Name = "Button_hibetsu_syukei"
        Me.Button_hibetsu_syukei.Size = New System.Drawing.Size(111, 25)
        Me.Button_hibetsu_syukei.TabIndex = 4001
        Me.Button_hibetsu_syukei.Text = "日別集計"
        Me.Button_hibetsu_syukei.UseVisualStyleBackColor = False
        '
        'Button_tsukibetsu_syukei
        '
        Me.Button_tsukibetsu_syukei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_tsukibetsu_syukei.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_tsukibetsu_syukei.ForeColor = System.Drawing.Color.White
        Me.Button_tsukibetsu_syukei.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_tsukibetsu_syukei.Location = New System.Drawing.Point(783, 584)
        Me.Button_tsukibetsu_syukei.Name = "Button_tsukibetsu_syukei"
        Me.Button_tsukibetsu_syukei.Size = New System.Drawing.Size(111, 25)
        Me.Button_tsukibetsu_syukei.TabIndex = 4002
        Me.Button_tsukibetsu_syukei.Text = "月別集計"
        Me.Button_tsukibetsu_syukei.UseVisualStyleBackColor = False
        '
        'Label_msg
        '
        Me.Label_msg.ForeColor = System.Drawing.Color.Yellow
        Me.Label_msg.Location = New System.Drawing.Point(9, 612)
        Me.Label_msg.Name = "Label_msg"
        Me.Label_msg.Size = New System.Drawing.Size(885, 19)
        Me.Label_msg.TabIndex = 6025
        '
        'hibetsu_syukei
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1008, 641)
        Me.Controls.Add(Me.Button_syuryou)
        Me.Controls.Add(Me.Label_taisyoukensu1)
        Me.Controls.Add(Me.Label_taisyoukensu2)
        Me.Controls.Add(Me.Label_kaishi_hiduke)
        Me.Controls.Add(Me.TextBox_start_hiduke)
        Me.Controls.Add(Me.Label_syuryou_hiduke)
        Me.Controls.Add(Me.TextBox_end_hiduke)
        Me.Controls.Add(Me.Label_syushikubun)
        Me.Controls.Add(Me.TextBox_syushikubun)
        Me.Controls.Add(Me.Label_mise)
        Me.Controls.Add(Me.TextBox_mise)
        Me.Controls.Add(Me.Label_kisyu)
        Me.Controls.Add(Me.TextBox_kisyu)
        Me.Controls.Add(Me.Label_kisyukubun)
        Me.Controls.Add(Me.TextBox_kisyukubun)
        Me.Controls.Add(Me.Label_daibangou)
        Me.Controls.Add(Me.TextBox_daibangou)
        Me.Controls.Add(Me.Label_kashidama)
        Me.Controls.Add(Me.TextBox_kashidama)
        Me.Controls.Add(Me.Label_kingakukansan)
        Me.Controls.Add(Me.CheckBox_genkinkansan)
        Me.Controls.Add(Me.Label_hiduke)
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
        Me.Controls.Add(Me.Label_shisyutsu)
        Me.Controls.Add(Me.TextBox_shisyutsu20)
        Me.Controls.Add(Me.TextBox_shisyutsu19)
        Me.Controls.Add(Me.TextBox_shisyutsu18)
        Me.Controls.Add(Me.TextBox_shisyutsu17)
        Me.Controls.Add(Me.TextBox_shisyutsu16)
        Me.Controls.Add(Me.TextBox_shisyutsu15)
        Me.Controls.Add(Me.TextBox_shisyutsu14)
        Me.Controls.Add(Me.TextBox_shisyutsu13)
        Me.Controls.Add(Me.TextBox_shisyutsu12)
        Me.Controls.Add(Me.TextBox_shisyutsu11)
        Me.Controls.Add(Me.TextBox_shisyutsu10)
        Me.Controls.Add(Me.TextBox_shisyutsu9)
        Me.Controls.Add(Me.TextBox_shisyutsu8)
        Me.Controls.Add(Me.TextBox_shisyutsu7)
        Me.Controls.Add(Me.TextBox_shisyutsu6)
        Me.Controls.Add(Me.TextBox_shisyutsu5)
        Me.Controls.Add(Me.TextBox_shisyutsu4)
        Me.Controls.Add(Me.TextBox_shisyutsu3)
        Me.Controls.Add(Me.TextBox_shisyutsu2)
        Me.Controls.Add(Me.TextBox_shisyutsu1)
        Me.Controls.Add(Me.Label_syunyu)
        Me.Controls.Add(Me.TextBox_syunyu20)
        Me.Controls.Add(Me.TextBox_syunyu19)
        Me.Controls.Add(Me.TextBox_syunyu18)
        Me.Controls.Add(Me.TextBox_syunyu17)
        Me.Controls.Add(Me.TextBox_syunyu16)
        Me.Controls.Add(Me.TextBox_syunyu15)
        Me.Controls.Add(Me.TextBox_syunyu14)
        Me.Controls.Add(Me.TextBox_syunyu13)
        Me.Controls.Add(Me.TextBox_syunyu12)
        Me.Controls.Add(Me.TextBox_syunyu11)
        Me.Controls.Add(Me.TextBox_syunyu10)
        Me.Controls.Add(Me.TextBox_syunyu9)
        Me.Controls.Add(Me.TextBox_syunyu8)
        Me.Controls.Add(Me.TextBox_syunyu7)
        Me.Controls.Add(Me.TextBox_syunyu6)
        Me.Controls.Add(Me.TextBox_syunyu5)
        Me.Controls.Add(Me.TextBox_syunyu4)
        Me.Controls.Add(Me.TextBox_syunyu3)
        Me.Controls.Add(Me.TextBox_syunyu2)
        Me.Controls.Add(Me.TextBox_syunyu1)
        Me.Controls.Add(Me.Label_syushi)
        Me.Controls.Add(Me.TextBox_syushi20)
        Me.Controls.Add(Me.TextBox_syushi19)
        Me.Controls.Add(Me.TextBox_syushi18)
        Me.Controls.Add(Me.TextBox_syushi17)
        Me.Controls.Add(Me.TextBox_syushi16)
        Me.Controls.Add(Me.TextBox_syushi15)
        Me.Controls.Add(Me.TextBox_syushi14)
        Me.Controls.Add(Me.TextBox_syushi13)
        Me.Controls.Add(Me.TextBox_syushi12)
        Me.Controls.Add(Me.TextBox_syushi11)
        Me.Controls.Add(Me.TextBox_syushi10)
        Me.Controls.Add(Me.TextBox_syushi9)
        Me.Controls.Add(Me.TextBox_syushi8)
        Me.Controls.Add(Me.TextBox_syushi7)
        Me.Controls.Add(Me.TextBox_syushi6)
        Me.Controls.Add(Me.TextBox_syushi5)
        Me.Controls.Add(Me.TextBox_syushi4)
        Me.Controls.Add(Me.TextBox_syushi3)
        Me.Controls.Add(Me.TextBox_syushi2)
        Me.Controls.Add(Me.TextBox_syushi1)
        Me.Controls.Add(Me.Label_ruikeisyushi)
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
        Me.Controls.Add(Me.Label_jikan)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan20)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan19)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan18)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan17)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan16)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan15)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan14)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan13)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan12)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan11)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan10)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan9)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan8)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan7)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan6)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan5)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan4)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan3)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan2)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan1)
        Me.Controls.Add(Me.Label_fun)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun20)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun19)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun18)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun17)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun16)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun15)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun14)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun13)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun12)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun11)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun10)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun9)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun8)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun7)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun6)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun5)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun4)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun3)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun2)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun1)
        Me.Controls.Add(Me.Label_jikyu)
        Me.Controls.Add(Me.TextBox_jikyu20)
        Me.Controls.Add(Me.TextBox_jikyu19)
        Me.Controls.Add(Me.TextBox_jikyu18)
        Me.Controls.Add(Me.TextBox_jikyu17)
        Me.Controls.Add(Me.TextBox_jikyu16)
        Me.Controls.Add(Me.TextBox_jikyu15)
        Me.Controls.Add(Me.TextBox_jikyu14)
        Me.Controls.Add(Me.TextBox_jikyu13)
        Me.Controls.Add(Me.TextBox_jikyu12)
        Me.Controls.Add(Me.TextBox_jikyu11)
        Me.Controls.Add(Me.TextBox_jikyu10)
        Me.Controls.Add(Me.TextBox_jikyu9)
        Me.Controls.Add(Me.TextBox_jikyu8)
        Me.Controls.Add(Me.TextBox_jikyu7)
        Me.Controls.Add(Me.TextBox_jikyu6)
        Me.Controls.Add(Me.TextBox_jikyu5)
        Me.Controls.Add(Me.TextBox_jikyu4)
        Me.Controls.Add(Me.TextBox_jikyu3)
        Me.Controls.Add(Me.TextBox_jikyu2)
        Me.Controls.Add(Me.TextBox_jikyu1)
        Me.Controls.Add(Me.Label_warisu)
        Me.Controls.Add(Me.TextBox_warisu20)
        Me.Controls.Add(Me.TextBox_warisu19)
        Me.Controls.Add(Me.TextBox_warisu18)
        Me.Controls.Add(Me.TextBox_warisu17)
        Me.Controls.Add(Me.TextBox_warisu16)
        Me.Controls.Add(Me.TextBox_warisu15)
        Me.Controls.Add(Me.TextBox_warisu14)
        Me.Controls.Add(Me.TextBox_warisu13)
        Me.Controls.Add(Me.TextBox_warisu12)
        Me.Controls.Add(Me.TextBox_warisu11)
        Me.Controls.Add(Me.TextBox_warisu10)
        Me.Controls.Add(Me.TextBox_warisu9)
        Me.Controls.Add(Me.TextBox_warisu8)
        Me.Controls.Add(Me.TextBox_warisu7)
        Me.Controls.Add(Me.TextBox_warisu6)
        Me.Controls.Add(Me.TextBox_warisu5)
        Me.Controls.Add(Me.TextBox_warisu4)
        Me.Controls.Add(Me.TextBox_warisu3)
        Me.Controls.Add(Me.TextBox_warisu2)
        Me.Controls.Add(Me.TextBox_warisu1)
        Me.Controls.Add(Me.Label_goukei)
        Me.Controls.Add(Me.TextBox_shisyutsu_goukei)
        Me.Controls.Add(Me.TextBox_syunyu_goukei)
        Me.Controls.Add(Me.TextBox_syushi_goukei)
        Me.Controls.Add(Me.TextBox_ruikeisyushi_goukei)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan_goukei)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun_goukei)
        Me.Controls.Add(Me.TextBox_jikyu_goukei)
        Me.Controls.Add(Me.TextBox_warisu_goukei)
        Me.Controls.Add(Me.Label_graph)
        Me.Controls.Add(Me.PictureBox_syukei)
        Me.Controls.Add(Me.VScrollBar_syukei)
        Me.Controls.Add(Me.Label_graph_max)
        Me.Controls.Add(Me.Button_hibetsu_syukei)
        Me.Controls.Add(Me.Button_tsukibetsu_syukei)
        Me.Controls.Add(Me.Label_msg)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "hibetsu_syukei"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "日別集計"
        CType(Me.PictureBox_syukei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
