Partial Class youbibetsu_syukei
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(youbibetsu_syukei))
        Me.Label_kingakukansan = New System.Windows.Forms.Label()
        Me.CheckBox_genkinkansan = New System.Windows.Forms.CheckBox()
        Me.TextBox_end_hiduke = New System.Windows.Forms.TextBox()
        Me.TextBox_start_hiduke = New System.Windows.Forms.TextBox()
        Me.Label_syuryou_hiduke = New System.Windows.Forms.Label()
        Me.Label_kaishi_hiduke = New System.Windows.Forms.Label()
        Me.TextBox_kashidama = New System.Windows.Forms.TextBox()
        Me.Label_kashidama = New System.Windows.Forms.Label()
        Me.Label_fun = New System.Windows.Forms.Label()
        Me.ContextMenuStrip_hibetsu_syukei = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Button_syukei = New System.Windows.Forms.Button()
        Me.Label_taisyoukensu2 = New System.Windows.Forms.Label()
        Me.TextBox_kisyukubun = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu = New System.Windows.Forms.TextBox()
        Me.TextBox_mise = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou = New System.Windows.Forms.TextBox()
        Me.Label_graph_max = New System.Windows.Forms.Label()
        Me.Label_msg = New System.Windows.Forms.Label()
        Me.Label_kisyukubun = New System.Windows.Forms.Label()
        Me.Label_daibangou = New System.Windows.Forms.Label()
        Me.Label_taisyoukensu1 = New System.Windows.Forms.Label()
        Me.PictureBox_syukei = New System.Windows.Forms.PictureBox()
        Me.Label_graph = New System.Windows.Forms.Label()
        Me.Label_goukei = New System.Windows.Forms.Label()
        Me.TextBox_warisu_goukei = New System.Windows.Forms.TextBox()
        Me.TextBox_warisu7 = New System.Windows.Forms.TextBox()
        Me.TextBox_warisu6 = New System.Windows.Forms.TextBox()
        Me.TextBox_warisu5 = New System.Windows.Forms.TextBox()
        Me.TextBox_warisu4 = New System.Windows.Forms.TextBox()
        Me.TextBox_warisu3 = New System.Windows.Forms.TextBox()
        Me.TextBox_warisu2 = New System.Windows.Forms.TextBox()
        Me.TextBox_warisu1 = New System.Windows.Forms.TextBox()
        Me.Label_warisu = New System.Windows.Forms.Label()
        Me.TextBox_jikyu_goukei = New System.Windows.Forms.TextBox()
        Me.TextBox_jikyu7 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikyu6 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikyu5 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikyu4 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikyu3 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikyu2 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikyu1 = New System.Windows.Forms.TextBox()
        Me.Label_jikyu = New System.Windows.Forms.Label()
        Me.TextBox_kadoujikan_fun_goukei = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan_goukei = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi_goukei = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu_goukei = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu_goukei = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun7 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun6 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun5 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun4 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun3 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun2 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun1 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan7 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan6 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan5 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan4 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan3 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan2 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan1 = New System.Windows.Forms.TextBox()
        Me.Label_jikan = New System.Windows.Forms.Label()
        Me.TextBox_syushi7 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu7 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu7 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi6 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu6 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu6 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi5 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu5 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu5 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi4 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu4 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu4 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi3 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu3 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu3 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi2 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu2 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu2 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi1 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu1 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu1 = New System.Windows.Forms.TextBox()
        Me.Label_syushi = New System.Windows.Forms.Label()
        Me.Label_syunyu = New System.Windows.Forms.Label()
        Me.Label_shisyutsu = New System.Windows.Forms.Label()
        Me.TextBox_youbi7 = New System.Windows.Forms.TextBox()
        Me.TextBox_youbi6 = New System.Windows.Forms.TextBox()
        Me.TextBox_youbi5 = New System.Windows.Forms.TextBox()
        Me.TextBox_youbi4 = New System.Windows.Forms.TextBox()
        Me.TextBox_youbi3 = New System.Windows.Forms.TextBox()
        Me.TextBox_youbi2 = New System.Windows.Forms.TextBox()
        Me.TextBox_youbi1 = New System.Windows.Forms.TextBox()
        Me.Label_youbi = New System.Windows.Forms.Label()
        Me.Label_kisyu = New System.Windows.Forms.Label()
        Me.Label_mise = New System.Windows.Forms.Label()
        Me.Button_syuryou = New System.Windows.Forms.Button()
        Me.Label_syushikubun = New System.Windows.Forms.Label()
        CType(Me.PictureBox_syukei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label_kingakukansan
        '
        Me.Label_kingakukansan.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_kingakukansan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_kingakukansan.ForeColor = System.Drawing.Color.Magenta
        Me.Label_kingakukansan.Location = New System.Drawing.Point(743, 69)
        Me.Label_kingakukansan.Name = "Label_kingakukansan"
        Me.Label_kingakukansan.Size = New System.Drawing.Size(70, 21)
        Me.Label_kingakukansan.TabIndex = 4468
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
        Me.CheckBox_genkinkansan.TabIndex = 4467
        Me.CheckBox_genkinkansan.UseVisualStyleBackColor = False
        '
        'TextBox_end_hiduke
        '
        Me.TextBox_end_hiduke.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_end_hiduke.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_end_hiduke.Location = New System.Drawing.Point(252, 48)
        Me.TextBox_end_hiduke.MaxLength = 0
        Me.TextBox_end_hiduke.Multiline = True
        Me.TextBox_end_hiduke.Name = "TextBox_end_hiduke"
        Me.TextBox_end_hiduke.ReadOnly = True
        Me.TextBox_end_hiduke.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_end_hiduke.TabIndex = 4466
        '
        'TextBox_start_hiduke
        '
        Me.TextBox_start_hiduke.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_start_hiduke.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_start_hiduke.Location = New System.Drawing.Point(82, 48)
        Me.TextBox_start_hiduke.MaxLength = 0
        Me.TextBox_start_hiduke.Multiline = True
        Me.TextBox_start_hiduke.Name = "TextBox_start_hiduke"
        Me.TextBox_start_hiduke.ReadOnly = True
        Me.TextBox_start_hiduke.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_start_hiduke.TabIndex = 4465
        '
        'Label_syuryou_hiduke
        '
        Me.Label_syuryou_hiduke.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_syuryou_hiduke.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_syuryou_hiduke.ForeColor = System.Drawing.Color.Magenta
        Me.Label_syuryou_hiduke.Location = New System.Drawing.Point(182, 48)
        Me.Label_syuryou_hiduke.Name = "Label_syuryou_hiduke"
        Me.Label_syuryou_hiduke.Size = New System.Drawing.Size(70, 21)
        Me.Label_syuryou_hiduke.TabIndex = 4464
        Me.Label_syuryou_hiduke.Text = "終了日付"
        Me.Label_syuryou_hiduke.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_kaishi_hiduke
        '
        Me.Label_kaishi_hiduke.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_kaishi_hiduke.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_kaishi_hiduke.ForeColor = System.Drawing.Color.Magenta
        Me.Label_kaishi_hiduke.Location = New System.Drawing.Point(12, 48)
        Me.Label_kaishi_hiduke.Name = "Label_kaishi_hiduke"
        Me.Label_kaishi_hiduke.Size = New System.Drawing.Size(70, 21)
        Me.Label_kaishi_hiduke.TabIndex = 4463
        Me.Label_kaishi_hiduke.Text = "開始日付"
        Me.Label_kaishi_hiduke.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_kashidama
        '
        Me.TextBox_kashidama.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama.Location = New System.Drawing.Point(692, 69)
        Me.TextBox_kashidama.MaxLength = 0
        Me.TextBox_kashidama.Multiline = True
        Me.TextBox_kashidama.Name = "TextBox_kashidama"
        Me.TextBox_kashidama.ReadOnly = True
        Me.TextBox_kashidama.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_kashidama.TabIndex = 4462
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
        Me.Label_kashidama.TabIndex = 4461
        Me.Label_kashidama.Text = "貸玉"
        Me.Label_kashidama.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_fun
        '
        Me.Label_fun.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_fun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_fun.ForeColor = System.Drawing.Color.Cyan
        Me.Label_fun.Location = New System.Drawing.Point(361, 98)
        Me.Label_fun.Name = "Label_fun"
        Me.Label_fun.Size = New System.Drawing.Size(30, 21)
        Me.Label_fun.TabIndex = 4460
        Me.Label_fun.Text = "分"
        Me.Label_fun.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ContextMenuStrip_hibetsu_syukei
        '
        Me.ContextMenuStrip_hibetsu_syukei.Name = "ContextMenuStrip_hibetsu_syukei"
        Me.ContextMenuStrip_hibetsu_syukei.Size = New System.Drawing.Size(61, 4)
        '
        'Button_syukei
        '
        Me.Button_syukei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_syukei.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_syukei.ForeColor = System.Drawing.Color.White
        Me.Button_syukei.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_syukei.Location = New System.Drawing.Point(622, 584)
        Me.Button_syukei.Name = "Button_syukei"
        Me.Button_syukei.Size = New System.Drawing.Size(111, 25)
        Me.Button_syukei.TabIndex = 4437
        Me.Button_syukei.Text = "集計"
        Me.Button_syukei.UseVisualStyleBackColor = False
        '
        'Label_taisyoukensu2
        '
        Me.Label_taisyoukensu2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label_taisyoukensu2.BackColor = System.Drawing.SystemColors.Window
        Me.Label_taisyoukensu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_taisyoukensu2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_taisyoukensu2.Location = New System.Drawing.Point(679, 12)
        Me.Label_taisyoukensu2.Name = "Label_taisyoukensu2"
        Me.Label_taisyoukensu2.Size = New System.Drawing.Size(50, 21)
        Me.Label_taisyoukensu2.TabIndex = 4436
        Me.Label_taisyoukensu2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.TextBox_kisyukubun.TabIndex = 4435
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
        Me.TextBox_kisyu.TabIndex = 4434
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
        Me.TextBox_mise.TabIndex = 4433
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
        Me.TextBox_syushikubun.TabIndex = 4432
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
        Me.TextBox_daibangou.TabIndex = 4243
        Me.TextBox_daibangou.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_graph_max
        '
        Me.Label_graph_max.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_graph_max.Location = New System.Drawing.Point(628, 290)
        Me.Label_graph_max.Name = "Label_graph_max"
        Me.Label_graph_max.Size = New System.Drawing.Size(105, 19)
        Me.Label_graph_max.TabIndex = 4431
        Me.Label_graph_max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_msg
        '
        Me.Label_msg.ForeColor = System.Drawing.Color.Yellow
        Me.Label_msg.Location = New System.Drawing.Point(9, 612)
        Me.Label_msg.Name = "Label_msg"
        Me.Label_msg.Size = New System.Drawing.Size(841, 19)
        Me.Label_msg.TabIndex = 4430
        '
        'Label_kisyukubun
        '
        Me.Label_kisyukubun.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_kisyukubun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_kisyukubun.ForeColor = System.Drawing.Color.Magenta
        Me.Label_kisyukubun.Location = New System.Drawing.Point(352, 69)
        Me.Label_kisyukubun.Name = "Label_kisyukubun"
        Me.Label_kisyukubun.Size = New System.Drawing.Size(70, 21)
        Me.Label_kisyukubun.TabIndex = 4429
        Me.Label_kisyukubun.Text = "機種区分"
        Me.Label_kisyukubun.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_daibangou
        '
        Me.Label_daibangou.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_daibangou.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_daibangou.ForeColor = System.Drawing.Color.Magenta
        Me.Label_daibangou.Location = New System.Drawing.Point(502, 69)
        Me.Label_daibangou.Name = "Label_daibangou"
        Me.Label_daibangou.Size = New System.Drawing.Size(70, 21)
        Me.Label_daibangou.TabIndex = 4428
        Me.Label_daibangou.Text = "台番号"
        Me.Label_daibangou.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_taisyoukensu1
        '
        Me.Label_taisyoukensu1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label_taisyoukensu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_taisyoukensu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_taisyoukensu1.ForeColor = System.Drawing.Color.Magenta
        Me.Label_taisyoukensu1.Location = New System.Drawing.Point(609, 12)
        Me.Label_taisyoukensu1.Name = "Label_taisyoukensu1"
        Me.Label_taisyoukensu1.Size = New System.Drawing.Size(70, 21)
        Me.Label_taisyoukensu1.TabIndex = 4427
        Me.Label_taisyoukensu1.Text = "対象件数"
        Me.Label_taisyoukensu1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox_syukei
        '
        Me.PictureBox_syukei.BackColor = System.Drawing.Color.White
        Me.PictureBox_syukei.Location = New System.Drawing.Point(529, 119)
        Me.PictureBox_syukei.Name = "PictureBox_syukei"
        Me.PictureBox_syukei.Size = New System.Drawing.Size(200, 168)
        Me.PictureBox_syukei.TabIndex = 4425
        Me.PictureBox_syukei.TabStop = False
        '
        'Label_graph
        '
        Me.Label_graph.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_graph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_graph.ForeColor = System.Drawing.Color.Cyan
        Me.Label_graph.Location = New System.Drawing.Point(529, 98)
        Me.Label_graph.Name = "Label_graph"
        Me.Label_graph.Size = New System.Drawing.Size(200, 21)
        Me.Label_graph.TabIndex = 4424
        Me.Label_graph.Text = "グラフ"
        Me.Label_graph.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_goukei
        '
        Me.Label_goukei.BackColor = System.Drawing.Color.Navy
        Me.Label_goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_goukei.ForeColor = System.Drawing.Color.Cyan
        Me.Label_goukei.Location = New System.Drawing.Point(12, 266)
        Me.Label_goukei.Name = "Label_goukei"
        Me.Label_goukei.Size = New System.Drawing.Size(40, 21)
        Me.Label_goukei.TabIndex = 4423
        Me.Label_goukei.Text = "合計"
        Me.Label_goukei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_warisu_goukei
        '
        Me.TextBox_warisu_goukei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu_goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu_goukei.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_warisu_goukei.Location = New System.Drawing.Point(479, 266)
        Me.TextBox_warisu_goukei.MaxLength = 0
        Me.TextBox_warisu_goukei.Multiline = True
        Me.TextBox_warisu_goukei.Name = "TextBox_warisu_goukei"
        Me.TextBox_warisu_goukei.ReadOnly = True
        Me.TextBox_warisu_goukei.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu_goukei.TabIndex = 4422
        Me.TextBox_warisu_goukei.TabStop = False
        Me.TextBox_warisu_goukei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu7
        '
        Me.TextBox_warisu7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu7.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_warisu7.Location = New System.Drawing.Point(479, 245)
        Me.TextBox_warisu7.MaxLength = 0
        Me.TextBox_warisu7.Multiline = True
        Me.TextBox_warisu7.Name = "TextBox_warisu7"
        Me.TextBox_warisu7.ReadOnly = True
        Me.TextBox_warisu7.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu7.TabIndex = 4408
        Me.TextBox_warisu7.TabStop = False
        Me.TextBox_warisu7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu6
        '
        Me.TextBox_warisu6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu6.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_warisu6.Location = New System.Drawing.Point(479, 224)
        Me.TextBox_warisu6.MaxLength = 0
        Me.TextBox_warisu6.Multiline = True
        Me.TextBox_warisu6.Name = "TextBox_warisu6"
        Me.TextBox_warisu6.ReadOnly = True
        Me.TextBox_warisu6.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu6.TabIndex = 4407
        Me.TextBox_warisu6.TabStop = False
        Me.TextBox_warisu6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu5
        '
        Me.TextBox_warisu5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu5.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_warisu5.Location = New System.Drawing.Point(479, 203)
        Me.TextBox_warisu5.MaxLength = 0
        Me.TextBox_warisu5.Multiline = True
        Me.TextBox_warisu5.Name = "TextBox_warisu5"
        Me.TextBox_warisu5.ReadOnly = True
        Me.TextBox_warisu5.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu5.TabIndex = 4406
        Me.TextBox_warisu5.TabStop = False
        Me.TextBox_warisu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu4
        '
        Me.TextBox_warisu4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu4.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_warisu4.Location = New System.Drawing.Point(479, 182)
        Me.TextBox_warisu4.MaxLength = 0
        Me.TextBox_warisu4.Multiline = True
        Me.TextBox_warisu4.Name = "TextBox_warisu4"
        Me.TextBox_warisu4.ReadOnly = True
        Me.TextBox_warisu4.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu4.TabIndex = 4405
        Me.TextBox_warisu4.TabStop = False
        Me.TextBox_warisu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu3
        '
        Me.TextBox_warisu3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu3.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_warisu3.Location = New System.Drawing.Point(479, 161)
        Me.TextBox_warisu3.MaxLength = 0
        Me.TextBox_warisu3.Multiline = True
        Me.TextBox_warisu3.Name = "TextBox_warisu3"
        Me.TextBox_warisu3.ReadOnly = True
        Me.TextBox_warisu3.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu3.TabIndex = 4404
        Me.TextBox_warisu3.TabStop = False
        Me.TextBox_warisu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu2
        '
        Me.TextBox_warisu2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu2.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_warisu2.Location = New System.Drawing.Point(479, 140)
        Me.TextBox_warisu2.MaxLength = 0
        Me.TextBox_warisu2.Multiline = True
        Me.TextBox_warisu2.Name = "TextBox_warisu2"
        Me.TextBox_warisu2.ReadOnly = True
        Me.TextBox_warisu2.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu2.TabIndex = 4403
        Me.TextBox_warisu2.TabStop = False
        Me.TextBox_warisu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu1
        '
        Me.TextBox_warisu1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu1.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_warisu1.Location = New System.Drawing.Point(479, 119)
        Me.TextBox_warisu1.MaxLength = 0
        Me.TextBox_warisu1.Multiline = True
        Me.TextBox_warisu1.Name = "TextBox_warisu1"
        Me.TextBox_warisu1.ReadOnly = True
        Me.TextBox_warisu1.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu1.TabIndex = 4402
        Me.TextBox_warisu1.TabStop = False
        Me.TextBox_warisu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_warisu
        '
        Me.Label_warisu.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_warisu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_warisu.ForeColor = System.Drawing.Color.Cyan
        Me.Label_warisu.Location = New System.Drawing.Point(479, 98)
        Me.Label_warisu.Name = "Label_warisu"
        Me.Label_warisu.Size = New System.Drawing.Size(50, 21)
        Me.Label_warisu.TabIndex = 4401
        Me.Label_warisu.Text = "割数"
        Me.Label_warisu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_jikyu_goukei
        '
        Me.TextBox_jikyu_goukei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu_goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu_goukei.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_jikyu_goukei.Location = New System.Drawing.Point(391, 266)
        Me.TextBox_jikyu_goukei.MaxLength = 0
        Me.TextBox_jikyu_goukei.Multiline = True
        Me.TextBox_jikyu_goukei.Name = "TextBox_jikyu_goukei"
        Me.TextBox_jikyu_goukei.ReadOnly = True
        Me.TextBox_jikyu_goukei.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu_goukei.TabIndex = 4400
        Me.TextBox_jikyu_goukei.TabStop = False
        Me.TextBox_jikyu_goukei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu7
        '
        Me.TextBox_jikyu7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu7.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_jikyu7.Location = New System.Drawing.Point(391, 245)
        Me.TextBox_jikyu7.MaxLength = 0
        Me.TextBox_jikyu7.Multiline = True
        Me.TextBox_jikyu7.Name = "TextBox_jikyu7"
        Me.TextBox_jikyu7.ReadOnly = True
        Me.TextBox_jikyu7.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu7.TabIndex = 4386
        Me.TextBox_jikyu7.TabStop = False
        Me.TextBox_jikyu7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu6
        '
        Me.TextBox_jikyu6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu6.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_jikyu6.Location = New System.Drawing.Point(391, 224)
        Me.TextBox_jikyu6.MaxLength = 0
        Me.TextBox_jikyu6.Multiline = True
        Me.TextBox_jikyu6.Name = "TextBox_jikyu6"
        Me.TextBox_jikyu6.ReadOnly = True
        Me.TextBox_jikyu6.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu6.TabIndex = 4385
        Me.TextBox_jikyu6.TabStop = False
        Me.TextBox_jikyu6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu5
        '
        Me.TextBox_jikyu5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu5.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_jikyu5.Location = New System.Drawing.Point(391, 203)
        Me.TextBox_jikyu5.MaxLength = 0
        Me.TextBox_jikyu5.Multiline = True
        Me.TextBox_jikyu5.Name = "TextBox_jikyu5"
        Me.TextBox_jikyu5.ReadOnly = True
        Me.TextBox_jikyu5.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu5.TabIndex = 4384
        Me.TextBox_jikyu5.TabStop = False
        Me.TextBox_jikyu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu4
        '
        Me.TextBox_jikyu4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu4.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_jikyu4.Location = New System.Drawing.Point(391, 182)
        Me.TextBox_jikyu4.MaxLength = 0
        Me.TextBox_jikyu4.Multiline = True
        Me.TextBox_jikyu4.Name = "TextBox_jikyu4"
        Me.TextBox_jikyu4.ReadOnly = True
        Me.TextBox_jikyu4.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu4.TabIndex = 4383
        Me.TextBox_jikyu4.TabStop = False
        Me.TextBox_jikyu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu3
        '
        Me.TextBox_jikyu3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu3.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_jikyu3.Location = New System.Drawing.Point(391, 161)
        Me.TextBox_jikyu3.MaxLength = 0
        Me.TextBox_jikyu3.Multiline = True
        Me.TextBox_jikyu3.Name = "TextBox_jikyu3"
        Me.TextBox_jikyu3.ReadOnly = True
        Me.TextBox_jikyu3.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu3.TabIndex = 4382
        Me.TextBox_jikyu3.TabStop = False
        Me.TextBox_jikyu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu2
        '
        Me.TextBox_jikyu2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu2.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_jikyu2.Location = New System.Drawing.Point(391, 140)
        Me.TextBox_jikyu2.MaxLength = 0
        Me.TextBox_jikyu2.Multiline = True
        Me.TextBox_jikyu2.Name = "TextBox_jikyu2"
        Me.TextBox_jikyu2.ReadOnly = True
        Me.TextBox_jikyu2.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu2.TabIndex = 4381
        Me.TextBox_jikyu2.TabStop = False
        Me.TextBox_jikyu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikyu1
        '
        Me.TextBox_jikyu1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikyu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikyu1.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_jikyu1.Location = New System.Drawing.Point(391, 119)
        Me.TextBox_jikyu1.MaxLength = 0
        Me.TextBox_jikyu1.Multiline = True
        Me.TextBox_jikyu1.Name = "TextBox_jikyu1"
        Me.TextBox_jikyu1.ReadOnly = True
        Me.TextBox_jikyu1.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_jikyu1.TabIndex = 4380
        Me.TextBox_jikyu1.TabStop = False
        Me.TextBox_jikyu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_jikyu
        '
        Me.Label_jikyu.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_jikyu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_jikyu.ForeColor = System.Drawing.Color.Cyan
        Me.Label_jikyu.Location = New System.Drawing.Point(391, 98)
        Me.Label_jikyu.Name = "Label_jikyu"
        Me.Label_jikyu.Size = New System.Drawing.Size(88, 21)
        Me.Label_jikyu.TabIndex = 4379
        Me.Label_jikyu.Text = "時給"
        Me.Label_jikyu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_kadoujikan_fun_goukei
        '
        Me.TextBox_kadoujikan_fun_goukei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun_goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun_goukei.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_fun_goukei.Location = New System.Drawing.Point(361, 266)
        Me.TextBox_kadoujikan_fun_goukei.MaxLength = 0
        Me.TextBox_kadoujikan_fun_goukei.Multiline = True
        Me.TextBox_kadoujikan_fun_goukei.Name = "TextBox_kadoujikan_fun_goukei"
        Me.TextBox_kadoujikan_fun_goukei.ReadOnly = True
        Me.TextBox_kadoujikan_fun_goukei.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun_goukei.TabIndex = 4378
        Me.TextBox_kadoujikan_fun_goukei.TabStop = False
        Me.TextBox_kadoujikan_fun_goukei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan_goukei
        '
        Me.TextBox_kadoujikan_jikan_goukei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan_goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan_goukei.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_jikan_goukei.Location = New System.Drawing.Point(316, 266)
        Me.TextBox_kadoujikan_jikan_goukei.MaxLength = 0
        Me.TextBox_kadoujikan_jikan_goukei.Multiline = True
        Me.TextBox_kadoujikan_jikan_goukei.Name = "TextBox_kadoujikan_jikan_goukei"
        Me.TextBox_kadoujikan_jikan_goukei.ReadOnly = True
        Me.TextBox_kadoujikan_jikan_goukei.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan_goukei.TabIndex = 4377
        Me.TextBox_kadoujikan_jikan_goukei.TabStop = False
        Me.TextBox_kadoujikan_jikan_goukei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi_goukei
        '
        Me.TextBox_syushi_goukei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi_goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi_goukei.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syushi_goukei.Location = New System.Drawing.Point(228, 266)
        Me.TextBox_syushi_goukei.MaxLength = 0
        Me.TextBox_syushi_goukei.Multiline = True
        Me.TextBox_syushi_goukei.Name = "TextBox_syushi_goukei"
        Me.TextBox_syushi_goukei.ReadOnly = True
        Me.TextBox_syushi_goukei.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi_goukei.TabIndex = 4376
        Me.TextBox_syushi_goukei.TabStop = False
        Me.TextBox_syushi_goukei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu_goukei
        '
        Me.TextBox_syunyu_goukei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu_goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu_goukei.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syunyu_goukei.Location = New System.Drawing.Point(140, 266)
        Me.TextBox_syunyu_goukei.MaxLength = 0
        Me.TextBox_syunyu_goukei.Multiline = True
        Me.TextBox_syunyu_goukei.Name = "TextBox_syunyu_goukei"
        Me.TextBox_syunyu_goukei.ReadOnly = True
        Me.TextBox_syunyu_goukei.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu_goukei.TabIndex = 4375
        Me.TextBox_syunyu_goukei.TabStop = False
        Me.TextBox_syunyu_goukei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu_goukei
        '
        Me.TextBox_shisyutsu_goukei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu_goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu_goukei.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_shisyutsu_goukei.Location = New System.Drawing.Point(52, 266)
        Me.TextBox_shisyutsu_goukei.MaxLength = 0
        Me.TextBox_shisyutsu_goukei.Multiline = True
        Me.TextBox_shisyutsu_goukei.Name = "TextBox_shisyutsu_goukei"
        Me.TextBox_shisyutsu_goukei.ReadOnly = True
        Me.TextBox_shisyutsu_goukei.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu_goukei.TabIndex = 4374
        Me.TextBox_shisyutsu_goukei.TabStop = False
        Me.TextBox_shisyutsu_goukei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun7
        '
        Me.TextBox_kadoujikan_fun7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun7.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_fun7.Location = New System.Drawing.Point(361, 245)
        Me.TextBox_kadoujikan_fun7.MaxLength = 0
        Me.TextBox_kadoujikan_fun7.Multiline = True
        Me.TextBox_kadoujikan_fun7.Name = "TextBox_kadoujikan_fun7"
        Me.TextBox_kadoujikan_fun7.ReadOnly = True
        Me.TextBox_kadoujikan_fun7.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun7.TabIndex = 4360
        Me.TextBox_kadoujikan_fun7.TabStop = False
        Me.TextBox_kadoujikan_fun7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun6
        '
        Me.TextBox_kadoujikan_fun6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun6.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_fun6.Location = New System.Drawing.Point(361, 224)
        Me.TextBox_kadoujikan_fun6.MaxLength = 0
        Me.TextBox_kadoujikan_fun6.Multiline = True
        Me.TextBox_kadoujikan_fun6.Name = "TextBox_kadoujikan_fun6"
        Me.TextBox_kadoujikan_fun6.ReadOnly = True
        Me.TextBox_kadoujikan_fun6.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun6.TabIndex = 4359
        Me.TextBox_kadoujikan_fun6.TabStop = False
        Me.TextBox_kadoujikan_fun6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun5
        '
        Me.TextBox_kadoujikan_fun5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun5.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_fun5.Location = New System.Drawing.Point(361, 203)
        Me.TextBox_kadoujikan_fun5.MaxLength = 0
        Me.TextBox_kadoujikan_fun5.Multiline = True
        Me.TextBox_kadoujikan_fun5.Name = "TextBox_kadoujikan_fun5"
        Me.TextBox_kadoujikan_fun5.ReadOnly = True
        Me.TextBox_kadoujikan_fun5.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun5.TabIndex = 4358
        Me.TextBox_kadoujikan_fun5.TabStop = False
        Me.TextBox_kadoujikan_fun5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun4
        '
        Me.TextBox_kadoujikan_fun4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun4.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_fun4.Location = New System.Drawing.Point(361, 182)
        Me.TextBox_kadoujikan_fun4.MaxLength = 0
        Me.TextBox_kadoujikan_fun4.Multiline = True
        Me.TextBox_kadoujikan_fun4.Name = "TextBox_kadoujikan_fun4"
        Me.TextBox_kadoujikan_fun4.ReadOnly = True
        Me.TextBox_kadoujikan_fun4.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun4.TabIndex = 4357
        Me.TextBox_kadoujikan_fun4.TabStop = False
        Me.TextBox_kadoujikan_fun4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun3
        '
        Me.TextBox_kadoujikan_fun3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun3.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_fun3.Location = New System.Drawing.Point(361, 161)
        Me.TextBox_kadoujikan_fun3.MaxLength = 0
        Me.TextBox_kadoujikan_fun3.Multiline = True
        Me.TextBox_kadoujikan_fun3.Name = "TextBox_kadoujikan_fun3"
        Me.TextBox_kadoujikan_fun3.ReadOnly = True
        Me.TextBox_kadoujikan_fun3.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun3.TabIndex = 4356
        Me.TextBox_kadoujikan_fun3.TabStop = False
        Me.TextBox_kadoujikan_fun3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun2
        '
        Me.TextBox_kadoujikan_fun2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun2.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_fun2.Location = New System.Drawing.Point(361, 140)
        Me.TextBox_kadoujikan_fun2.MaxLength = 0
        Me.TextBox_kadoujikan_fun2.Multiline = True
        Me.TextBox_kadoujikan_fun2.Name = "TextBox_kadoujikan_fun2"
        Me.TextBox_kadoujikan_fun2.ReadOnly = True
        Me.TextBox_kadoujikan_fun2.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun2.TabIndex = 4355
        Me.TextBox_kadoujikan_fun2.TabStop = False
        Me.TextBox_kadoujikan_fun2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun1
        '
        Me.TextBox_kadoujikan_fun1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun1.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_fun1.Location = New System.Drawing.Point(361, 119)
        Me.TextBox_kadoujikan_fun1.MaxLength = 0
        Me.TextBox_kadoujikan_fun1.Multiline = True
        Me.TextBox_kadoujikan_fun1.Name = "TextBox_kadoujikan_fun1"
        Me.TextBox_kadoujikan_fun1.ReadOnly = True
        Me.TextBox_kadoujikan_fun1.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun1.TabIndex = 4354
        Me.TextBox_kadoujikan_fun1.TabStop = False
        Me.TextBox_kadoujikan_fun1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan7
        '
        Me.TextBox_kadoujikan_jikan7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan7.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_jikan7.Location = New System.Drawing.Point(316, 245)
        Me.TextBox_kadoujikan_jikan7.MaxLength = 0
        Me.TextBox_kadoujikan_jikan7.Multiline = True
        Me.TextBox_kadoujikan_jikan7.Name = "TextBox_kadoujikan_jikan7"
        Me.TextBox_kadoujikan_jikan7.ReadOnly = True
        Me.TextBox_kadoujikan_jikan7.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan7.TabIndex = 4340
        Me.TextBox_kadoujikan_jikan7.TabStop = False
        Me.TextBox_kadoujikan_jikan7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan6
        '
        Me.TextBox_kadoujikan_jikan6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan6.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_jikan6.Location = New System.Drawing.Point(316, 224)
        Me.TextBox_kadoujikan_jikan6.MaxLength = 0
        Me.TextBox_kadoujikan_jikan6.Multiline = True
        Me.TextBox_kadoujikan_jikan6.Name = "TextBox_kadoujikan_jikan6"
        Me.TextBox_kadoujikan_jikan6.ReadOnly = True
        Me.TextBox_kadoujikan_jikan6.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan6.TabIndex = 4339
        Me.TextBox_kadoujikan_jikan6.TabStop = False
        Me.TextBox_kadoujikan_jikan6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan5
        '
        Me.TextBox_kadoujikan_jikan5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan5.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_jikan5.Location = New System.Drawing.Point(316, 203)
        Me.TextBox_kadoujikan_jikan5.MaxLength = 0
        Me.TextBox_kadoujikan_jikan5.Multiline = True
        Me.TextBox_kadoujikan_jikan5.Name = "TextBox_kadoujikan_jikan5"
        Me.TextBox_kadoujikan_jikan5.ReadOnly = True
        Me.TextBox_kadoujikan_jikan5.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan5.TabIndex = 4338
        Me.TextBox_kadoujikan_jikan5.TabStop = False
        Me.TextBox_kadoujikan_jikan5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan4
        '
        Me.TextBox_kadoujikan_jikan4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan4.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_jikan4.Location = New System.Drawing.Point(316, 182)
        Me.TextBox_kadoujikan_jikan4.MaxLength = 0
        Me.TextBox_kadoujikan_jikan4.Multiline = True
        Me.TextBox_kadoujikan_jikan4.Name = "TextBox_kadoujikan_jikan4"
        Me.TextBox_kadoujikan_jikan4.ReadOnly = True
        Me.TextBox_kadoujikan_jikan4.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan4.TabIndex = 4337
        Me.TextBox_kadoujikan_jikan4.TabStop = False
        Me.TextBox_kadoujikan_jikan4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan3
        '
        Me.TextBox_kadoujikan_jikan3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan3.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_jikan3.Location = New System.Drawing.Point(316, 161)
        Me.TextBox_kadoujikan_jikan3.MaxLength = 0
        Me.TextBox_kadoujikan_jikan3.Multiline = True
        Me.TextBox_kadoujikan_jikan3.Name = "TextBox_kadoujikan_jikan3"
        Me.TextBox_kadoujikan_jikan3.ReadOnly = True
        Me.TextBox_kadoujikan_jikan3.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan3.TabIndex = 4336
        Me.TextBox_kadoujikan_jikan3.TabStop = False
        Me.TextBox_kadoujikan_jikan3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan2
        '
        Me.TextBox_kadoujikan_jikan2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan2.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_jikan2.Location = New System.Drawing.Point(316, 140)
        Me.TextBox_kadoujikan_jikan2.MaxLength = 0
        Me.TextBox_kadoujikan_jikan2.Multiline = True
        Me.TextBox_kadoujikan_jikan2.Name = "TextBox_kadoujikan_jikan2"
        Me.TextBox_kadoujikan_jikan2.ReadOnly = True
        Me.TextBox_kadoujikan_jikan2.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan2.TabIndex = 4335
        Me.TextBox_kadoujikan_jikan2.TabStop = False
        Me.TextBox_kadoujikan_jikan2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan1
        '
        Me.TextBox_kadoujikan_jikan1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan1.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_kadoujikan_jikan1.Location = New System.Drawing.Point(316, 119)
        Me.TextBox_kadoujikan_jikan1.MaxLength = 0
        Me.TextBox_kadoujikan_jikan1.Multiline = True
        Me.TextBox_kadoujikan_jikan1.Name = "TextBox_kadoujikan_jikan1"
        Me.TextBox_kadoujikan_jikan1.ReadOnly = True
        Me.TextBox_kadoujikan_jikan1.Size = New System.Drawing.Size(45, 21)
        Me.TextBox_kadoujikan_jikan1.TabIndex = 4334
        Me.TextBox_kadoujikan_jikan1.TabStop = False
        Me.TextBox_kadoujikan_jikan1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_jikan
        '
        Me.Label_jikan.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_jikan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_jikan.ForeColor = System.Drawing.Color.Cyan
        Me.Label_jikan.Location = New System.Drawing.Point(316, 98)
        Me.Label_jikan.Name = "Label_jikan"
        Me.Label_jikan.Size = New System.Drawing.Size(45, 21)
        Me.Label_jikan.TabIndex = 4333
        Me.Label_jikan.Text = "時間"
        Me.Label_jikan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_syushi7
        '
        Me.TextBox_syushi7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi7.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syushi7.Location = New System.Drawing.Point(228, 245)
        Me.TextBox_syushi7.MaxLength = 0
        Me.TextBox_syushi7.Multiline = True
        Me.TextBox_syushi7.Name = "TextBox_syushi7"
        Me.TextBox_syushi7.ReadOnly = True
        Me.TextBox_syushi7.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi7.TabIndex = 4293
        Me.TextBox_syushi7.TabStop = False
        Me.TextBox_syushi7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu7
        '
        Me.TextBox_syunyu7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu7.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syunyu7.Location = New System.Drawing.Point(140, 245)
        Me.TextBox_syunyu7.MaxLength = 0
        Me.TextBox_syunyu7.Multiline = True
        Me.TextBox_syunyu7.Name = "TextBox_syunyu7"
        Me.TextBox_syunyu7.ReadOnly = True
        Me.TextBox_syunyu7.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu7.TabIndex = 4292
        Me.TextBox_syunyu7.TabStop = False
        Me.TextBox_syunyu7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu7
        '
        Me.TextBox_shisyutsu7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu7.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_shisyutsu7.Location = New System.Drawing.Point(52, 245)
        Me.TextBox_shisyutsu7.MaxLength = 0
        Me.TextBox_shisyutsu7.Multiline = True
        Me.TextBox_shisyutsu7.Name = "TextBox_shisyutsu7"
        Me.TextBox_shisyutsu7.ReadOnly = True
        Me.TextBox_shisyutsu7.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu7.TabIndex = 4291
        Me.TextBox_shisyutsu7.TabStop = False
        Me.TextBox_shisyutsu7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi6
        '
        Me.TextBox_syushi6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi6.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syushi6.Location = New System.Drawing.Point(228, 224)
        Me.TextBox_syushi6.MaxLength = 0
        Me.TextBox_syushi6.Multiline = True
        Me.TextBox_syushi6.Name = "TextBox_syushi6"
        Me.TextBox_syushi6.ReadOnly = True
        Me.TextBox_syushi6.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi6.TabIndex = 4290
        Me.TextBox_syushi6.TabStop = False
        Me.TextBox_syushi6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu6
        '
        Me.TextBox_syunyu6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu6.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syunyu6.Location = New System.Drawing.Point(140, 224)
        Me.TextBox_syunyu6.MaxLength = 0
        Me.TextBox_syunyu6.Multiline = True
        Me.TextBox_syunyu6.Name = "TextBox_syunyu6"
        Me.TextBox_syunyu6.ReadOnly = True
        Me.TextBox_syunyu6.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu6.TabIndex = 4289
        Me.TextBox_syunyu6.TabStop = False
        Me.TextBox_syunyu6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu6
        '
        Me.TextBox_shisyutsu6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu6.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_shisyutsu6.Location = New System.Drawing.Point(52, 224)
        Me.TextBox_shisyutsu6.MaxLength = 0
        Me.TextBox_shisyutsu6.Multiline = True
        Me.TextBox_shisyutsu6.Name = "TextBox_shisyutsu6"
        Me.TextBox_shisyutsu6.ReadOnly = True
        Me.TextBox_shisyutsu6.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu6.TabIndex = 4288
        Me.TextBox_shisyutsu6.TabStop = False
        Me.TextBox_shisyutsu6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi5
        '
        Me.TextBox_syushi5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi5.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syushi5.Location = New System.Drawing.Point(228, 203)
        Me.TextBox_syushi5.MaxLength = 0
        Me.TextBox_syushi5.Multiline = True
        Me.TextBox_syushi5.Name = "TextBox_syushi5"
        Me.TextBox_syushi5.ReadOnly = True
        Me.TextBox_syushi5.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi5.TabIndex = 4287
        Me.TextBox_syushi5.TabStop = False
        Me.TextBox_syushi5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu5
        '
        Me.TextBox_syunyu5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu5.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syunyu5.Location = New System.Drawing.Point(140, 203)
        Me.TextBox_syunyu5.MaxLength = 0
        Me.TextBox_syunyu5.Multiline = True
        Me.TextBox_syunyu5.Name = "TextBox_syunyu5"
        Me.TextBox_syunyu5.ReadOnly = True
        Me.TextBox_syunyu5.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu5.TabIndex = 4286
        Me.TextBox_syunyu5.TabStop = False
        Me.TextBox_syunyu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu5
        '
        Me.TextBox_shisyutsu5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu5.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_shisyutsu5.Location = New System.Drawing.Point(52, 203)
        Me.TextBox_shisyutsu5.MaxLength = 0
        Me.TextBox_shisyutsu5.Multiline = True
        Me.TextBox_shisyutsu5.Name = "TextBox_shisyutsu5"
        Me.TextBox_shisyutsu5.ReadOnly = True
        Me.TextBox_shisyutsu5.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu5.TabIndex = 4285
        Me.TextBox_shisyutsu5.TabStop = False
        Me.TextBox_shisyutsu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi4
        '
        Me.TextBox_syushi4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi4.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syushi4.Location = New System.Drawing.Point(228, 182)
        Me.TextBox_syushi4.MaxLength = 0
        Me.TextBox_syushi4.Multiline = True
        Me.TextBox_syushi4.Name = "TextBox_syushi4"
        Me.TextBox_syushi4.ReadOnly = True
        Me.TextBox_syushi4.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi4.TabIndex = 4284
        Me.TextBox_syushi4.TabStop = False
        Me.TextBox_syushi4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu4
        '
        Me.TextBox_syunyu4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu4.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syunyu4.Location = New System.Drawing.Point(140, 182)
        Me.TextBox_syunyu4.MaxLength = 0
        Me.TextBox_syunyu4.Multiline = True
        Me.TextBox_syunyu4.Name = "TextBox_syunyu4"
        Me.TextBox_syunyu4.ReadOnly = True
        Me.TextBox_syunyu4.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu4.TabIndex = 4283
        Me.TextBox_syunyu4.TabStop = False
        Me.TextBox_syunyu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu4
        '
        Me.TextBox_shisyutsu4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu4.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_shisyutsu4.Location = New System.Drawing.Point(52, 182)
        Me.TextBox_shisyutsu4.MaxLength = 0
        Me.TextBox_shisyutsu4.Multiline = True
        Me.TextBox_shisyutsu4.Name = "TextBox_shisyutsu4"
        Me.TextBox_shisyutsu4.ReadOnly = True
        Me.TextBox_shisyutsu4.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu4.TabIndex = 4282
        Me.TextBox_shisyutsu4.TabStop = False
        Me.TextBox_shisyutsu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi3
        '
        Me.TextBox_syushi3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi3.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syushi3.Location = New System.Drawing.Point(228, 161)
        Me.TextBox_syushi3.MaxLength = 0
        Me.TextBox_syushi3.Multiline = True
        Me.TextBox_syushi3.Name = "TextBox_syushi3"
        Me.TextBox_syushi3.ReadOnly = True
        Me.TextBox_syushi3.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi3.TabIndex = 4281
        Me.TextBox_syushi3.TabStop = False
        Me.TextBox_syushi3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu3
        '
        Me.TextBox_syunyu3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu3.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syunyu3.Location = New System.Drawing.Point(140, 161)
        Me.TextBox_syunyu3.MaxLength = 0
        Me.TextBox_syunyu3.Multiline = True
        Me.TextBox_syunyu3.Name = "TextBox_syunyu3"
        Me.TextBox_syunyu3.ReadOnly = True
        Me.TextBox_syunyu3.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu3.TabIndex = 4280
        Me.TextBox_syunyu3.TabStop = False
        Me.TextBox_syunyu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu3
        '
        Me.TextBox_shisyutsu3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu3.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_shisyutsu3.Location = New System.Drawing.Point(52, 161)
        Me.TextBox_shisyutsu3.MaxLength = 0
        Me.TextBox_shisyutsu3.Multiline = True
        Me.TextBox_shisyutsu3.Name = "TextBox_shisyutsu3"
        Me.TextBox_shisyutsu3.ReadOnly = True
        Me.TextBox_shisyutsu3.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu3.TabIndex = 4279
        Me.TextBox_shisyutsu3.TabStop = False
        Me.TextBox_shisyutsu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi2
        '
        Me.TextBox_syushi2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi2.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syushi2.Location = New System.Drawing.Point(228, 140)
        Me.TextBox_syushi2.MaxLength = 0
        Me.TextBox_syushi2.Multiline = True
        Me.TextBox_syushi2.Name = "TextBox_syushi2"
        Me.TextBox_syushi2.ReadOnly = True
        Me.TextBox_syushi2.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi2.TabIndex = 4278
        Me.TextBox_syushi2.TabStop = False
        Me.TextBox_syushi2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu2
        '
        Me.TextBox_syunyu2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu2.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syunyu2.Location = New System.Drawing.Point(140, 140)
        Me.TextBox_syunyu2.MaxLength = 0
        Me.TextBox_syunyu2.Multiline = True
        Me.TextBox_syunyu2.Name = "TextBox_syunyu2"
        Me.TextBox_syunyu2.ReadOnly = True
        Me.TextBox_syunyu2.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu2.TabIndex = 4277
        Me.TextBox_syunyu2.TabStop = False
        Me.TextBox_syunyu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu2
        '
        Me.TextBox_shisyutsu2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu2.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_shisyutsu2.Location = New System.Drawing.Point(52, 140)
        Me.TextBox_shisyutsu2.MaxLength = 0
        Me.TextBox_shisyutsu2.Multiline = True
        Me.TextBox_shisyutsu2.Name = "TextBox_shisyutsu2"
        Me.TextBox_shisyutsu2.ReadOnly = True
        Me.TextBox_shisyutsu2.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu2.TabIndex = 4276
        Me.TextBox_shisyutsu2.TabStop = False
        Me.TextBox_shisyutsu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi1
        '
        Me.TextBox_syushi1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi1.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syushi1.Location = New System.Drawing.Point(228, 119)
        Me.TextBox_syushi1.MaxLength = 0
        Me.TextBox_syushi1.Multiline = True
        Me.TextBox_syushi1.Name = "TextBox_syushi1"
        Me.TextBox_syushi1.ReadOnly = True
        Me.TextBox_syushi1.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi1.TabIndex = 4275
        Me.TextBox_syushi1.TabStop = False
        Me.TextBox_syushi1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu1
        '
        Me.TextBox_syunyu1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu1.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_syunyu1.Location = New System.Drawing.Point(140, 119)
        Me.TextBox_syunyu1.MaxLength = 0
        Me.TextBox_syunyu1.Multiline = True
        Me.TextBox_syunyu1.Name = "TextBox_syunyu1"
        Me.TextBox_syunyu1.ReadOnly = True
        Me.TextBox_syunyu1.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu1.TabIndex = 4274
        Me.TextBox_syunyu1.TabStop = False
        Me.TextBox_syunyu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu1
        '
        Me.TextBox_shisyutsu1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu1.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_shisyutsu1.Location = New System.Drawing.Point(52, 119)
        Me.TextBox_shisyutsu1.MaxLength = 0
        Me.TextBox_shisyutsu1.Multiline = True
        Me.TextBox_shisyutsu1.Name = "TextBox_shisyutsu1"
        Me.TextBox_shisyutsu1.ReadOnly = True
        Me.TextBox_shisyutsu1.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu1.TabIndex = 4273
        Me.TextBox_shisyutsu1.TabStop = False
        Me.TextBox_shisyutsu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_syushi
        '
        Me.Label_syushi.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_syushi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_syushi.ForeColor = System.Drawing.Color.Cyan
        Me.Label_syushi.Location = New System.Drawing.Point(228, 98)
        Me.Label_syushi.Name = "Label_syushi"
        Me.Label_syushi.Size = New System.Drawing.Size(88, 21)
        Me.Label_syushi.TabIndex = 4272
        Me.Label_syushi.Text = "収支"
        Me.Label_syushi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_syunyu
        '
        Me.Label_syunyu.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_syunyu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_syunyu.ForeColor = System.Drawing.Color.Cyan
        Me.Label_syunyu.Location = New System.Drawing.Point(140, 98)
        Me.Label_syunyu.Name = "Label_syunyu"
        Me.Label_syunyu.Size = New System.Drawing.Size(88, 21)
        Me.Label_syunyu.TabIndex = 4271
        Me.Label_syunyu.Text = "回収"
        Me.Label_syunyu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_shisyutsu
        '
        Me.Label_shisyutsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_shisyutsu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_shisyutsu.ForeColor = System.Drawing.Color.Cyan
        Me.Label_shisyutsu.Location = New System.Drawing.Point(52, 98)
        Me.Label_shisyutsu.Name = "Label_shisyutsu"
        Me.Label_shisyutsu.Size = New System.Drawing.Size(88, 21)
        Me.Label_shisyutsu.TabIndex = 4270
        Me.Label_shisyutsu.Text = "投資"
        Me.Label_shisyutsu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_youbi7
        '
        Me.TextBox_youbi7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_youbi7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_youbi7.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_youbi7.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_youbi7.Location = New System.Drawing.Point(12, 245)
        Me.TextBox_youbi7.MaxLength = 0
        Me.TextBox_youbi7.Multiline = True
        Me.TextBox_youbi7.Name = "TextBox_youbi7"
        Me.TextBox_youbi7.ReadOnly = True
        Me.TextBox_youbi7.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_youbi7.TabIndex = 4256
        Me.TextBox_youbi7.TabStop = False
        Me.TextBox_youbi7.Text = "土"
        '
        'TextBox_youbi6
        '
        Me.TextBox_youbi6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_youbi6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_youbi6.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_youbi6.Location = New System.Drawing.Point(12, 224)
        Me.TextBox_youbi6.MaxLength = 0
        Me.TextBox_youbi6.Multiline = True
        Me.TextBox_youbi6.Name = "TextBox_youbi6"
        Me.TextBox_youbi6.ReadOnly = True
        Me.TextBox_youbi6.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_youbi6.TabIndex = 4255
        Me.TextBox_youbi6.TabStop = False
        Me.TextBox_youbi6.Text = "金"
        '
        'TextBox_youbi5
        '
        Me.TextBox_youbi5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_youbi5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_youbi5.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_youbi5.Location = New System.Drawing.Point(12, 203)
        Me.TextBox_youbi5.MaxLength = 0
        Me.TextBox_youbi5.Multiline = True
        Me.TextBox_youbi5.Name = "TextBox_youbi5"
        Me.TextBox_youbi5.ReadOnly = True
        Me.TextBox_youbi5.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_youbi5.TabIndex = 4254
        Me.TextBox_youbi5.TabStop = False
        Me.TextBox_youbi5.Text = "木"
        '
        'TextBox_youbi4
        '
        Me.TextBox_youbi4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_youbi4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_youbi4.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_youbi4.Location = New System.Drawing.Point(12, 182)
        Me.TextBox_youbi4.MaxLength = 0
        Me.TextBox_youbi4.Multiline = True
        Me.TextBox_youbi4.Name = "TextBox_youbi4"
        Me.TextBox_youbi4.ReadOnly = True
        Me.TextBox_youbi4.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_youbi4.TabIndex = 4253
        Me.TextBox_youbi4.TabStop = False
        Me.TextBox_youbi4.Text = "水"
        '
        'TextBox_youbi3
        '
        Me.TextBox_youbi3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_youbi3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_youbi3.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_youbi3.Location = New System.Drawing.Point(12, 161)
        Me.TextBox_youbi3.MaxLength = 0
        Me.TextBox_youbi3.Multiline = True
        Me.TextBox_youbi3.Name = "TextBox_youbi3"
        Me.TextBox_youbi3.ReadOnly = True
        Me.TextBox_youbi3.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_youbi3.TabIndex = 4252
        Me.TextBox_youbi3.TabStop = False
        Me.TextBox_youbi3.Text = "火"
        '
        'TextBox_youbi2
        '
        Me.TextBox_youbi2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_youbi2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_youbi2.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_youbi2.Location = New System.Drawing.Point(12, 140)
        Me.TextBox_youbi2.MaxLength = 0
        Me.TextBox_youbi2.Multiline = True
        Me.TextBox_youbi2.Name = "TextBox_youbi2"
        Me.TextBox_youbi2.ReadOnly = True
        Me.TextBox_youbi2.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_youbi2.TabIndex = 4251
        Me.TextBox_youbi2.TabStop = False
        Me.TextBox_youbi2.Text = "月"
        '
        'TextBox_youbi1
        '
        Me.TextBox_youbi1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_youbi1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_youbi1.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei
        Me.TextBox_youbi1.ForeColor = System.Drawing.Color.Red
        Me.TextBox_youbi1.Location = New System.Drawing.Point(12, 119)
        Me.TextBox_youbi1.MaxLength = 0
        Me.TextBox_youbi1.Multiline = True
        Me.TextBox_youbi1.Name = "TextBox_youbi1"
        Me.TextBox_youbi1.ReadOnly = True
        Me.TextBox_youbi1.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_youbi1.TabIndex = 4250
        Me.TextBox_youbi1.TabStop = False
        Me.TextBox_youbi1.Text = "日"
        '
        'Label_youbi
        '
        Me.Label_youbi.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_youbi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_youbi.ForeColor = System.Drawing.Color.Cyan
        Me.Label_youbi.Location = New System.Drawing.Point(12, 98)
        Me.Label_youbi.Name = "Label_youbi"
        Me.Label_youbi.Size = New System.Drawing.Size(40, 21)
        Me.Label_youbi.TabIndex = 4249
        Me.Label_youbi.Text = "曜日"
        Me.Label_youbi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_kisyu
        '
        Me.Label_kisyu.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_kisyu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_kisyu.ForeColor = System.Drawing.Color.Magenta
        Me.Label_kisyu.Location = New System.Drawing.Point(12, 69)
        Me.Label_kisyu.Name = "Label_kisyu"
        Me.Label_kisyu.Size = New System.Drawing.Size(70, 21)
        Me.Label_kisyu.TabIndex = 4248
        Me.Label_kisyu.Text = "機種"
        Me.Label_kisyu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_mise
        '
        Me.Label_mise.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_mise.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_mise.ForeColor = System.Drawing.Color.Magenta
        Me.Label_mise.Location = New System.Drawing.Point(502, 48)
        Me.Label_mise.Name = "Label_mise"
        Me.Label_mise.Size = New System.Drawing.Size(70, 21)
        Me.Label_mise.TabIndex = 4247
        Me.Label_mise.Text = "店"
        Me.Label_mise.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Button_syuryou.TabIndex = 4245
        Me.Button_syuryou.Text = "曜日別収支終了"
        Me.Button_syuryou.UseVisualStyleBackColor = False
        '
        'Label_syushikubun
        '
        Me.Label_syushikubun.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_syushikubun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_syushikubun.ForeColor = System.Drawing.Color.Magenta
        Me.Label_syushikubun.Location = New System.Drawing.Point(352, 48)
        Me.Label_syushikubun.Name = "Label_syushikubun"
        Me.Label_syushikubun.Size = New System.Drawing.Size(70, 21)
        Me.Label_syushikubun.TabIndex = 4246
        Me.Label_syushikubun.Text = "収支区分"
        Me.Label_syushikubun.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'youbibetsu_syukei
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1008, 641)
        Me.Controls.Add(Me.Label_kingakukansan)
        Me.Controls.Add(Me.CheckBox_genkinkansan)
        Me.Controls.Add(Me.TextBox_end_hiduke)
        Me.Controls.Add(Me.TextBox_start_hiduke)
        Me.Controls.Add(Me.Label_syuryou_hiduke)
        Me.Controls.Add(Me.Label_kaishi_hiduke)
        Me.Controls.Add(Me.TextBox_kashidama)
        Me.Controls.Add(Me.Label_kashidama)
        Me.Controls.Add(Me.Label_fun)
        Me.Controls.Add(Me.Button_syukei)
        Me.Controls.Add(Me.Label_taisyoukensu2)
        Me.Controls.Add(Me.TextBox_kisyukubun)
        Me.Controls.Add(Me.TextBox_kisyu)
        Me.Controls.Add(Me.TextBox_mise)
        Me.Controls.Add(Me.TextBox_syushikubun)
        Me.Controls.Add(Me.TextBox_daibangou)
        Me.Controls.Add(Me.Label_graph_max)
        Me.Controls.Add(Me.Label_msg)
        Me.Controls.Add(Me.Label_kisyukubun)
        Me.Controls.Add(Me.Label_daibangou)
        Me.Controls.Add(Me.Label_taisyoukensu1)
        Me.Controls.Add(Me.PictureBox_syukei)
        Me.Controls.Add(Me.Label_graph)
        Me.Controls.Add(Me.Label_goukei)
        Me.Controls.Add(Me.TextBox_warisu_goukei)
        Me.Controls.Add(Me.TextBox_warisu7)
        Me.Controls.Add(Me.TextBox_warisu6)
        Me.Controls.Add(Me.TextBox_warisu5)
        Me.Controls.Add(Me.TextBox_warisu4)
        Me.Controls.Add(Me.TextBox_warisu3)
        Me.Controls.Add(Me.TextBox_warisu2)
        Me.Controls.Add(Me.TextBox_warisu1)
        Me.Controls.Add(Me.Label_warisu)
        Me.Controls.Add(Me.TextBox_jikyu_goukei)
        Me.Controls.Add(Me.TextBox_jikyu7)
        Me.Controls.Add(Me.TextBox_jikyu6)
        Me.Controls.Add(Me.TextBox_jikyu5)
        Me.Controls.Add(Me.TextBox_jikyu4)
        Me.Controls.Add(Me.TextBox_jikyu3)
        Me.Controls.Add(Me.TextBox_jikyu2)
        Me.Controls.Add(Me.TextBox_jikyu1)
        Me.Controls.Add(Me.Label_jikyu)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun_goukei)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan_goukei)
        Me.Controls.Add(Me.TextBox_syushi_goukei)
        Me.Controls.Add(Me.TextBox_syunyu_goukei)
        Me.Controls.Add(Me.TextBox_shisyutsu_goukei)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun7)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun6)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun5)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun4)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun3)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun2)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun1)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan7)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan6)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan5)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan4)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan3)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan2)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan1)
        Me.Controls.Add(Me.Label_jikan)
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
        Me.Controls.Add(Me.TextBox_youbi7)
        Me.Controls.Add(Me.TextBox_youbi6)
        Me.Controls.Add(Me.TextBox_youbi5)
        Me.Controls.Add(Me.TextBox_youbi4)
        Me.Controls.Add(Me.TextBox_youbi3)
        Me.Controls.Add(Me.TextBox_youbi2)
        Me.Controls.Add(Me.TextBox_youbi1)
        Me.Controls.Add(Me.Label_youbi)
        Me.Controls.Add(Me.Label_kisyu)
        Me.Controls.Add(Me.Label_mise)
        Me.Controls.Add(Me.Button_syuryou)
        Me.Controls.Add(Me.Label_syushikubun)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "youbibetsu_syukei"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "曜日別収支"
        CType(Me.PictureBox_syukei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
