Partial Class syushi_ichiran
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TextBox_ruikeisyushi_goukei = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip_syushi_ichiran = New System.Windows.Forms.ContextMenuStrip(Me.components)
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
        Me.Label_ruikeisyushi = New System.Windows.Forms.Label()
        Me.Label_taisyoukensu2 = New System.Windows.Forms.Label()
        Me.Label_msg = New System.Windows.Forms.Label()
        Me.Button_sonota = New System.Windows.Forms.Button()
        Me.Label_taisyoukensu1 = New System.Windows.Forms.Label()
        Me.TextBox_syushi_goukei = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu_goukei = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu_goukei = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi20 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu20 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi19 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu19 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu19 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi18 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu20 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu18 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu18 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi17 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu17 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu17 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi16 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu16 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu16 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi15 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu15 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu15 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi14 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu14 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu14 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi13 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu13 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu13 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi12 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu12 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu12 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi11 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu11 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu11 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi10 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu10 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu10 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi9 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu9 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu9 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi8 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu8 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu8 = New System.Windows.Forms.TextBox()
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
        Me.Label_hiduke = New System.Windows.Forms.Label()
        Me.Button_syuryou = New System.Windows.Forms.Button()
        Me.TextBox_kisyu20 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu19 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu18 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu17 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu16 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu15 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu14 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu13 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu12 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu11 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu10 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu9 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu8 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu7 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu6 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu5 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu4 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu3 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu2 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu1 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise20 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise19 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise18 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise17 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise16 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise15 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise14 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise13 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise12 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise11 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise10 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise9 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise8 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise7 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise6 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise5 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise4 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise3 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise2 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise1 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun20 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun19 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun18 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun17 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun16 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun15 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun14 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun13 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun12 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun11 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun10 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun9 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun8 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun7 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun6 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun5 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun4 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun3 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun2 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun1 = New System.Windows.Forms.TextBox()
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
        Me.TextBox_daibangou20 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou19 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou18 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou17 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou16 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou15 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou14 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou13 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou12 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou11 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou10 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou9 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou8 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou7 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou6 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou5 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou4 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou3 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou2 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou1 = New System.Windows.Forms.TextBox()
        Me.Label_syushikubun = New System.Windows.Forms.Label()
        Me.Label_kisyukubun = New System.Windows.Forms.Label()
        Me.Label_daibangou = New System.Windows.Forms.Label()
        Me.Label_kisyu = New System.Windows.Forms.Label()
        Me.Label_mise = New System.Windows.Forms.Label()
        Me.VScrollBar_kensu = New System.Windows.Forms.VScrollBar()
        Me.TextBox_end_hiduke = New System.Windows.Forms.TextBox()
        Me.TextBox_start_hiduke = New System.Windows.Forms.TextBox()
        Me.Label_syuryou_hiduke = New System.Windows.Forms.Label()
        Me.Label_kaishi_hiduke = New System.Windows.Forms.Label()
        Me.Label_goukei = New System.Windows.Forms.Label()
        Me.Button_graph = New System.Windows.Forms.Button()
        Me.Button_syushi = New System.Windows.Forms.Button()
        Me.TextBox_bangou20 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou19 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou18 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou17 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou16 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou15 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou14 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou13 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou12 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou11 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou10 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou9 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou8 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou7 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou6 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou5 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou4 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou3 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou2 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou1 = New System.Windows.Forms.TextBox()
        Me.Label_bangou = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_syushikubun0 = New System.Windows.Forms.TextBox()
        Me.TextBox_kashidama = New System.Windows.Forms.TextBox()
        Me.Label_kashidama = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox_mise0 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu0 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun0 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou0 = New System.Windows.Forms.TextBox()
        Me.Label_kingakukansan = New System.Windows.Forms.Label()
        Me.CheckBox_genkinkansan = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'TextBox_ruikeisyushi_goukei
        '
        Me.TextBox_ruikeisyushi_goukei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi_goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi_goukei.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_ruikeisyushi_goukei.Location = New System.Drawing.Point(896, 539)
        Me.TextBox_ruikeisyushi_goukei.MaxLength = 0
        Me.TextBox_ruikeisyushi_goukei.Multiline = True
        Me.TextBox_ruikeisyushi_goukei.Name = "TextBox_ruikeisyushi_goukei"
        Me.TextBox_ruikeisyushi_goukei.ReadOnly = True
        Me.TextBox_ruikeisyushi_goukei.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi_goukei.TabIndex = 4453
        Me.TextBox_ruikeisyushi_goukei.TabStop = False
        Me.TextBox_ruikeisyushi_goukei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ContextMenuStrip_syushi_ichiran
        '
        Me.ContextMenuStrip_syushi_ichiran.Name = "ContextMenuStrip_hibetsu_syukei"
        Me.ContextMenuStrip_syushi_ichiran.Size = New System.Drawing.Size(61, 4)
        '
        'TextBox_ruikeisyushi20
        '
        Me.TextBox_ruikeisyushi20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi20.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_ruikeisyushi20.Location = New System.Drawing.Point(896, 518)
        Me.TextBox_ruikeisyushi20.MaxLength = 0
        Me.TextBox_ruikeisyushi20.Multiline = True
        Me.TextBox_ruikeisyushi20.Name = "TextBox_ruikeisyushi20"
        Me.TextBox_ruikeisyushi20.ReadOnly = True
        Me.TextBox_ruikeisyushi20.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi20.TabIndex = 4452
        Me.TextBox_ruikeisyushi20.TabStop = False
        Me.TextBox_ruikeisyushi20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi19
        '
        Me.TextBox_ruikeisyushi19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi19.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_ruikeisyushi19.Location = New System.Drawing.Point(896, 497)
        Me.TextBox_ruikeisyushi19.MaxLength = 0
        Me.TextBox_ruikeisyushi19.Multiline = True
        Me.TextBox_ruikeisyushi19.Name = "TextBox_ruikeisyushi19"
        Me.TextBox_ruikeisyushi19.ReadOnly = True
        Me.TextBox_ruikeisyushi19.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi19.TabIndex = 4451
        Me.TextBox_ruikeisyushi19.TabStop = False
        Me.TextBox_ruikeisyushi19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi18
        '
        Me.TextBox_ruikeisyushi18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi18.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_ruikeisyushi18.Location = New System.Drawing.Point(896, 476)
        Me.TextBox_ruikeisyushi18.MaxLength = 0
        Me.TextBox_ruikeisyushi18.Multiline = True
        Me.TextBox_ruikeisyushi18.Name = "TextBox_ruikeisyushi18"
        Me.TextBox_ruikeisyushi18.ReadOnly = True
        Me.TextBox_ruikeisyushi18.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi18.TabIndex = 4450
        Me.TextBox_ruikeisyushi18.TabStop = False
        Me.TextBox_ruikeisyushi18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi17
        '
        Me.TextBox_ruikeisyushi17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi17.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_ruikeisyushi17.Location = New System.Drawing.Point(896, 455)
        Me.TextBox_ruikeisyushi17.MaxLength = 0
        Me.TextBox_ruikeisyushi17.Multiline = True
        Me.TextBox_ruikeisyushi17.Name = "TextBox_ruikeisyushi17"
        Me.TextBox_ruikeisyushi17.ReadOnly = True
        Me.TextBox_ruikeisyushi17.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi17.TabIndex = 4449
        Me.TextBox_ruikeisyushi17.TabStop = False
        Me.TextBox_ruikeisyushi17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi16
        '
        Me.TextBox_ruikeisyushi16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi16.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_ruikeisyushi16.Location = New System.Drawing.Point(896, 434)
        Me.TextBox_ruikeisyushi16.MaxLength = 0
        Me.TextBox_ruikeisyushi16.Multiline = True
        Me.TextBox_ruikeisyushi16.Name = "TextBox_ruikeisyushi16"
        Me.TextBox_ruikeisyushi16.ReadOnly = True
        Me.TextBox_ruikeisyushi16.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi16.TabIndex = 4448
        Me.TextBox_ruikeisyushi16.TabStop = False
        Me.TextBox_ruikeisyushi16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi15
        '
        Me.TextBox_ruikeisyushi15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi15.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_ruikeisyushi15.Location = New System.Drawing.Point(896, 413)
        Me.TextBox_ruikeisyushi15.MaxLength = 0
        Me.TextBox_ruikeisyushi15.Multiline = True
        Me.TextBox_ruikeisyushi15.Name = "TextBox_ruikeisyushi15"
        Me.TextBox_ruikeisyushi15.ReadOnly = True
        Me.TextBox_ruikeisyushi15.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi15.TabIndex = 4447
        Me.TextBox_ruikeisyushi15.TabStop = False
        Me.TextBox_ruikeisyushi15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi14
        '
        Me.TextBox_ruikeisyushi14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi14.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_ruikeisyushi14.Location = New System.Drawing.Point(896, 392)
        Me.TextBox_ruikeisyushi14.MaxLength = 0
        Me.TextBox_ruikeisyushi14.Multiline = True
        Me.TextBox_ruikeisyushi14.Name = "TextBox_ruikeisyushi14"
        Me.TextBox_ruikeisyushi14.ReadOnly = True
        Me.TextBox_ruikeisyushi14.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi14.TabIndex = 4446
        Me.TextBox_ruikeisyushi14.TabStop = False
        Me.TextBox_ruikeisyushi14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi13
        '
        Me.TextBox_ruikeisyushi13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi13.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_ruikeisyushi13.Location = New System.Drawing.Point(896, 371)
        Me.TextBox_ruikeisyushi13.MaxLength = 0
        Me.TextBox_ruikeisyushi13.Multiline = True
        Me.TextBox_ruikeisyushi13.Name = "TextBox_ruikeisyushi13"
        Me.TextBox_ruikeisyushi13.ReadOnly = True
        Me.TextBox_ruikeisyushi13.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi13.TabIndex = 4445
        Me.TextBox_ruikeisyushi13.TabStop = False
        Me.TextBox_ruikeisyushi13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi12
        '
        Me.TextBox_ruikeisyushi12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi12.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_ruikeisyushi12.Location = New System.Drawing.Point(896, 350)
        Me.TextBox_ruikeisyushi12.MaxLength = 0
        Me.TextBox_ruikeisyushi12.Multiline = True
        Me.TextBox_ruikeisyushi12.Name = "TextBox_ruikeisyushi12"
        Me.TextBox_ruikeisyushi12.ReadOnly = True
        Me.TextBox_ruikeisyushi12.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi12.TabIndex = 4444
        Me.TextBox_ruikeisyushi12.TabStop = False
        Me.TextBox_ruikeisyushi12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi11
        '
        Me.TextBox_ruikeisyushi11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi11.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_ruikeisyushi11.Location = New System.Drawing.Point(896, 329)
        Me.TextBox_ruikeisyushi11.MaxLength = 0
        Me.TextBox_ruikeisyushi11.Multiline = True
        Me.TextBox_ruikeisyushi11.Name = "TextBox_ruikeisyushi11"
        Me.TextBox_ruikeisyushi11.ReadOnly = True
        Me.TextBox_ruikeisyushi11.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi11.TabIndex = 4443
        Me.TextBox_ruikeisyushi11.TabStop = False
        Me.TextBox_ruikeisyushi11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi10
        '
        Me.TextBox_ruikeisyushi10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi10.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_ruikeisyushi10.Location = New System.Drawing.Point(896, 308)
        Me.TextBox_ruikeisyushi10.MaxLength = 0
        Me.TextBox_ruikeisyushi10.Multiline = True
        Me.TextBox_ruikeisyushi10.Name = "TextBox_ruikeisyushi10"
        Me.TextBox_ruikeisyushi10.ReadOnly = True
        Me.TextBox_ruikeisyushi10.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi10.TabIndex = 4442
        Me.TextBox_ruikeisyushi10.TabStop = False
        Me.TextBox_ruikeisyushi10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi9
        '
        Me.TextBox_ruikeisyushi9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi9.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_ruikeisyushi9.Location = New System.Drawing.Point(896, 287)
        Me.TextBox_ruikeisyushi9.MaxLength = 0
        Me.TextBox_ruikeisyushi9.Multiline = True
        Me.TextBox_ruikeisyushi9.Name = "TextBox_ruikeisyushi9"
        Me.TextBox_ruikeisyushi9.ReadOnly = True
        Me.TextBox_ruikeisyushi9.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi9.TabIndex = 4441
        Me.TextBox_ruikeisyushi9.TabStop = False
        Me.TextBox_ruikeisyushi9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi8
        '
        Me.TextBox_ruikeisyushi8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi8.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_ruikeisyushi8.Location = New System.Drawing.Point(896, 266)
        Me.TextBox_ruikeisyushi8.MaxLength = 0
        Me.TextBox_ruikeisyushi8.Multiline = True
        Me.TextBox_ruikeisyushi8.Name = "TextBox_ruikeisyushi8"
        Me.TextBox_ruikeisyushi8.ReadOnly = True
        Me.TextBox_ruikeisyushi8.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi8.TabIndex = 4440
        Me.TextBox_ruikeisyushi8.TabStop = False
        Me.TextBox_ruikeisyushi8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi7
        '
        Me.TextBox_ruikeisyushi7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi7.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_ruikeisyushi7.Location = New System.Drawing.Point(896, 245)
        Me.TextBox_ruikeisyushi7.MaxLength = 0
        Me.TextBox_ruikeisyushi7.Multiline = True
        Me.TextBox_ruikeisyushi7.Name = "TextBox_ruikeisyushi7"
        Me.TextBox_ruikeisyushi7.ReadOnly = True
        Me.TextBox_ruikeisyushi7.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi7.TabIndex = 4439
        Me.TextBox_ruikeisyushi7.TabStop = False
        Me.TextBox_ruikeisyushi7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi6
        '
        Me.TextBox_ruikeisyushi6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi6.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_ruikeisyushi6.Location = New System.Drawing.Point(896, 224)
        Me.TextBox_ruikeisyushi6.MaxLength = 0
        Me.TextBox_ruikeisyushi6.Multiline = True
        Me.TextBox_ruikeisyushi6.Name = "TextBox_ruikeisyushi6"
        Me.TextBox_ruikeisyushi6.ReadOnly = True
        Me.TextBox_ruikeisyushi6.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi6.TabIndex = 4438
        Me.TextBox_ruikeisyushi6.TabStop = False
        Me.TextBox_ruikeisyushi6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi5
        '
        Me.TextBox_ruikeisyushi5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi5.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_ruikeisyushi5.Location = New System.Drawing.Point(896, 203)
        Me.TextBox_ruikeisyushi5.MaxLength = 0
        Me.TextBox_ruikeisyushi5.Multiline = True
        Me.TextBox_ruikeisyushi5.Name = "TextBox_ruikeisyushi5"
        Me.TextBox_ruikeisyushi5.ReadOnly = True
        Me.TextBox_ruikeisyushi5.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi5.TabIndex = 4437
        Me.TextBox_ruikeisyushi5.TabStop = False
        Me.TextBox_ruikeisyushi5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi4
        '
        Me.TextBox_ruikeisyushi4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi4.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_ruikeisyushi4.Location = New System.Drawing.Point(896, 182)
        Me.TextBox_ruikeisyushi4.MaxLength = 0
        Me.TextBox_ruikeisyushi4.Multiline = True
        Me.TextBox_ruikeisyushi4.Name = "TextBox_ruikeisyushi4"
        Me.TextBox_ruikeisyushi4.ReadOnly = True
        Me.TextBox_ruikeisyushi4.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi4.TabIndex = 4436
        Me.TextBox_ruikeisyushi4.TabStop = False
        Me.TextBox_ruikeisyushi4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi3
        '
        Me.TextBox_ruikeisyushi3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi3.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_ruikeisyushi3.Location = New System.Drawing.Point(896, 161)
        Me.TextBox_ruikeisyushi3.MaxLength = 0
        Me.TextBox_ruikeisyushi3.Multiline = True
        Me.TextBox_ruikeisyushi3.Name = "TextBox_ruikeisyushi3"
        Me.TextBox_ruikeisyushi3.ReadOnly = True
        Me.TextBox_ruikeisyushi3.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi3.TabIndex = 4435
        Me.TextBox_ruikeisyushi3.TabStop = False
        Me.TextBox_ruikeisyushi3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi2
        '
        Me.TextBox_ruikeisyushi2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi2.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_ruikeisyushi2.Location = New System.Drawing.Point(896, 140)
        Me.TextBox_ruikeisyushi2.MaxLength = 0
        Me.TextBox_ruikeisyushi2.Multiline = True
        Me.TextBox_ruikeisyushi2.Name = "TextBox_ruikeisyushi2"
        Me.TextBox_ruikeisyushi2.ReadOnly = True
        Me.TextBox_ruikeisyushi2.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi2.TabIndex = 4434
        Me.TextBox_ruikeisyushi2.TabStop = False
        Me.TextBox_ruikeisyushi2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ruikeisyushi1
        '
        Me.TextBox_ruikeisyushi1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_ruikeisyushi1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_ruikeisyushi1.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_ruikeisyushi1.Location = New System.Drawing.Point(896, 119)
        Me.TextBox_ruikeisyushi1.MaxLength = 0
        Me.TextBox_ruikeisyushi1.Multiline = True
        Me.TextBox_ruikeisyushi1.Name = "TextBox_ruikeisyushi1"
        Me.TextBox_ruikeisyushi1.ReadOnly = True
        Me.TextBox_ruikeisyushi1.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_ruikeisyushi1.TabIndex = 4433
        Me.TextBox_ruikeisyushi1.TabStop = False
        Me.TextBox_ruikeisyushi1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_ruikeisyushi
        '
        Me.Label_ruikeisyushi.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_ruikeisyushi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_ruikeisyushi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_ruikeisyushi.ForeColor = System.Drawing.Color.Cyan
        Me.Label_ruikeisyushi.Location = New System.Drawing.Point(896, 98)
        Me.Label_ruikeisyushi.Name = "Label_ruikeisyushi"
        Me.Label_ruikeisyushi.Size = New System.Drawing.Size(88, 21)
        Me.Label_ruikeisyushi.TabIndex = 4432
        Me.Label_ruikeisyushi.Text = "累計収支"
        Me.Label_ruikeisyushi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_taisyoukensu2
        '
        Me.Label_taisyoukensu2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label_taisyoukensu2.BackColor = System.Drawing.SystemColors.Window
        Me.Label_taisyoukensu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_taisyoukensu2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_taisyoukensu2.Location = New System.Drawing.Point(951, 12)
        Me.Label_taisyoukensu2.Name = "Label_taisyoukensu2"
        Me.Label_taisyoukensu2.Size = New System.Drawing.Size(50, 21)
        Me.Label_taisyoukensu2.TabIndex = 4430
        Me.Label_taisyoukensu2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_msg
        '
        Me.Label_msg.ForeColor = System.Drawing.Color.Yellow
        Me.Label_msg.Location = New System.Drawing.Point(9, 612)
        Me.Label_msg.Name = "Label_msg"
        Me.Label_msg.Size = New System.Drawing.Size(841, 19)
        Me.Label_msg.TabIndex = 4423
        '
        'Button_sonota
        '
        Me.Button_sonota.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_sonota.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_sonota.ForeColor = System.Drawing.Color.White
        Me.Button_sonota.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_sonota.Location = New System.Drawing.Point(890, 584)
        Me.Button_sonota.Name = "Button_sonota"
        Me.Button_sonota.Size = New System.Drawing.Size(111, 25)
        Me.Button_sonota.TabIndex = 4236
        Me.Button_sonota.Text = "その他"
        Me.Button_sonota.UseVisualStyleBackColor = False
        '
        'Label_taisyoukensu1
        '
        Me.Label_taisyoukensu1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label_taisyoukensu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_taisyoukensu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_taisyoukensu1.ForeColor = System.Drawing.Color.Magenta
        Me.Label_taisyoukensu1.Location = New System.Drawing.Point(881, 12)
        Me.Label_taisyoukensu1.Name = "Label_taisyoukensu1"
        Me.Label_taisyoukensu1.Size = New System.Drawing.Size(70, 21)
        Me.Label_taisyoukensu1.TabIndex = 4420
        Me.Label_taisyoukensu1.Text = "表示件数"
        Me.Label_taisyoukensu1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_syushi_goukei
        '
        Me.TextBox_syushi_goukei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi_goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi_goukei.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushi_goukei.Location = New System.Drawing.Point(808, 539)
        Me.TextBox_syushi_goukei.MaxLength = 0
        Me.TextBox_syushi_goukei.Multiline = True
        Me.TextBox_syushi_goukei.Name = "TextBox_syushi_goukei"
        Me.TextBox_syushi_goukei.ReadOnly = True
        Me.TextBox_syushi_goukei.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi_goukei.TabIndex = 4369
        Me.TextBox_syushi_goukei.TabStop = False
        Me.TextBox_syushi_goukei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu_goukei
        '
        Me.TextBox_syunyu_goukei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu_goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu_goukei.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syunyu_goukei.Location = New System.Drawing.Point(720, 539)
        Me.TextBox_syunyu_goukei.MaxLength = 0
        Me.TextBox_syunyu_goukei.Multiline = True
        Me.TextBox_syunyu_goukei.Name = "TextBox_syunyu_goukei"
        Me.TextBox_syunyu_goukei.ReadOnly = True
        Me.TextBox_syunyu_goukei.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu_goukei.TabIndex = 4368
        Me.TextBox_syunyu_goukei.TabStop = False
        Me.TextBox_syunyu_goukei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu_goukei
        '
        Me.TextBox_shisyutsu_goukei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu_goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu_goukei.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_shisyutsu_goukei.Location = New System.Drawing.Point(632, 539)
        Me.TextBox_shisyutsu_goukei.MaxLength = 0
        Me.TextBox_shisyutsu_goukei.Multiline = True
        Me.TextBox_shisyutsu_goukei.Name = "TextBox_shisyutsu_goukei"
        Me.TextBox_shisyutsu_goukei.ReadOnly = True
        Me.TextBox_shisyutsu_goukei.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu_goukei.TabIndex = 4367
        Me.TextBox_shisyutsu_goukei.TabStop = False
        Me.TextBox_shisyutsu_goukei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi20
        '
        Me.TextBox_syushi20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi20.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushi20.Location = New System.Drawing.Point(808, 518)
        Me.TextBox_syushi20.MaxLength = 0
        Me.TextBox_syushi20.Multiline = True
        Me.TextBox_syushi20.Name = "TextBox_syushi20"
        Me.TextBox_syushi20.ReadOnly = True
        Me.TextBox_syushi20.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi20.TabIndex = 4325
        Me.TextBox_syushi20.TabStop = False
        Me.TextBox_syushi20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu20
        '
        Me.TextBox_shisyutsu20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu20.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_shisyutsu20.Location = New System.Drawing.Point(632, 518)
        Me.TextBox_shisyutsu20.MaxLength = 0
        Me.TextBox_shisyutsu20.Multiline = True
        Me.TextBox_shisyutsu20.Name = "TextBox_shisyutsu20"
        Me.TextBox_shisyutsu20.ReadOnly = True
        Me.TextBox_shisyutsu20.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu20.TabIndex = 4323
        Me.TextBox_shisyutsu20.TabStop = False
        Me.TextBox_shisyutsu20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi19
        '
        Me.TextBox_syushi19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi19.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushi19.Location = New System.Drawing.Point(808, 497)
        Me.TextBox_syushi19.MaxLength = 0
        Me.TextBox_syushi19.Multiline = True
        Me.TextBox_syushi19.Name = "TextBox_syushi19"
        Me.TextBox_syushi19.ReadOnly = True
        Me.TextBox_syushi19.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi19.TabIndex = 4322
        Me.TextBox_syushi19.TabStop = False
        Me.TextBox_syushi19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu19
        '
        Me.TextBox_syunyu19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu19.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syunyu19.Location = New System.Drawing.Point(720, 497)
        Me.TextBox_syunyu19.MaxLength = 0
        Me.TextBox_syunyu19.Multiline = True
        Me.TextBox_syunyu19.Name = "TextBox_syunyu19"
        Me.TextBox_syunyu19.ReadOnly = True
        Me.TextBox_syunyu19.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu19.TabIndex = 4321
        Me.TextBox_syunyu19.TabStop = False
        Me.TextBox_syunyu19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu19
        '
        Me.TextBox_shisyutsu19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu19.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_shisyutsu19.Location = New System.Drawing.Point(632, 497)
        Me.TextBox_shisyutsu19.MaxLength = 0
        Me.TextBox_shisyutsu19.Multiline = True
        Me.TextBox_shisyutsu19.Name = "TextBox_shisyutsu19"
        Me.TextBox_shisyutsu19.ReadOnly = True
        Me.TextBox_shisyutsu19.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu19.TabIndex = 4320
        Me.TextBox_shisyutsu19.TabStop = False
        Me.TextBox_shisyutsu19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi18
        '
        Me.TextBox_syushi18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi18.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushi18.Location = New System.Drawing.Point(808, 476)
        Me.TextBox_syushi18.MaxLength = 0
        Me.TextBox_syushi18.Multiline = True
        Me.TextBox_syushi18.Name = "TextBox_syushi18"
        Me.TextBox_syushi18.ReadOnly = True
        Me.TextBox_syushi18.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi18.TabIndex = 4319
        Me.TextBox_syushi18.TabStop = False
        Me.TextBox_syushi18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu20
        '
        Me.TextBox_syunyu20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu20.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syunyu20.Location = New System.Drawing.Point(720, 518)
        Me.TextBox_syunyu20.MaxLength = 0
        Me.TextBox_syunyu20.Multiline = True
        Me.TextBox_syunyu20.Name = "TextBox_syunyu20"
        Me.TextBox_syunyu20.ReadOnly = True
        Me.TextBox_syunyu20.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu20.TabIndex = 4324
        Me.TextBox_syunyu20.TabStop = False
        Me.TextBox_syunyu20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu18
        '
        Me.TextBox_syunyu18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu18.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syunyu18.Location = New System.Drawing.Point(720, 476)
        Me.TextBox_syunyu18.MaxLength = 0
        Me.TextBox_syunyu18.Multiline = True
        Me.TextBox_syunyu18.Name = "TextBox_syunyu18"
        Me.TextBox_syunyu18.ReadOnly = True
        Me.TextBox_syunyu18.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu18.TabIndex = 4318
        Me.TextBox_syunyu18.TabStop = False
        Me.TextBox_syunyu18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu18
        '
        Me.TextBox_shisyutsu18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu18.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_shisyutsu18.Location = New System.Drawing.Point(632, 476)
        Me.TextBox_shisyutsu18.MaxLength = 0
        Me.TextBox_shisyutsu18.Multiline = True
        Me.TextBox_shisyutsu18.Name = "TextBox_shisyutsu18"
        Me.TextBox_shisyutsu18.ReadOnly = True
        Me.TextBox_shisyutsu18.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu18.TabIndex = 4317
        Me.TextBox_shisyutsu18.TabStop = False
        Me.TextBox_shisyutsu18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi17
        '
        Me.TextBox_syushi17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi17.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushi17.Location = New System.Drawing.Point(808, 455)
        Me.TextBox_syushi17.MaxLength = 0
        Me.TextBox_syushi17.Multiline = True
        Me.TextBox_syushi17.Name = "TextBox_syushi17"
        Me.TextBox_syushi17.ReadOnly = True
        Me.TextBox_syushi17.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi17.TabIndex = 4316
        Me.TextBox_syushi17.TabStop = False
        Me.TextBox_syushi17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu17
        '
        Me.TextBox_syunyu17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu17.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syunyu17.Location = New System.Drawing.Point(720, 455)
        Me.TextBox_syunyu17.MaxLength = 0
        Me.TextBox_syunyu17.Multiline = True
        Me.TextBox_syunyu17.Name = "TextBox_syunyu17"
        Me.TextBox_syunyu17.ReadOnly = True
        Me.TextBox_syunyu17.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu17.TabIndex = 4315
        Me.TextBox_syunyu17.TabStop = False
        Me.TextBox_syunyu17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu17
        '
        Me.TextBox_shisyutsu17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu17.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_shisyutsu17.Location = New System.Drawing.Point(632, 455)
        Me.TextBox_shisyutsu17.MaxLength = 0
        Me.TextBox_shisyutsu17.Multiline = True
        Me.TextBox_shisyutsu17.Name = "TextBox_shisyutsu17"
        Me.TextBox_shisyutsu17.ReadOnly = True
        Me.TextBox_shisyutsu17.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu17.TabIndex = 4314
        Me.TextBox_shisyutsu17.TabStop = False
        Me.TextBox_shisyutsu17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi16
        '
        Me.TextBox_syushi16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi16.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushi16.Location = New System.Drawing.Point(808, 434)
        Me.TextBox_syushi16.MaxLength = 0
        Me.TextBox_syushi16.Multiline = True
        Me.TextBox_syushi16.Name = "TextBox_syushi16"
        Me.TextBox_syushi16.ReadOnly = True
        Me.TextBox_syushi16.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi16.TabIndex = 4313
        Me.TextBox_syushi16.TabStop = False
        Me.TextBox_syushi16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu16
        '
        Me.TextBox_syunyu16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu16.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syunyu16.Location = New System.Drawing.Point(720, 434)
        Me.TextBox_syunyu16.MaxLength = 0
        Me.TextBox_syunyu16.Multiline = True
        Me.TextBox_syunyu16.Name = "TextBox_syunyu16"
        Me.TextBox_syunyu16.ReadOnly = True
        Me.TextBox_syunyu16.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu16.TabIndex = 4312
        Me.TextBox_syunyu16.TabStop = False
        Me.TextBox_syunyu16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu16
        '
        Me.TextBox_shisyutsu16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu16.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_shisyutsu16.Location = New System.Drawing.Point(632, 434)
        Me.TextBox_shisyutsu16.MaxLength = 0
        Me.TextBox_shisyutsu16.Multiline = True
        Me.TextBox_shisyutsu16.Name = "TextBox_shisyutsu16"
        Me.TextBox_shisyutsu16.ReadOnly = True
        Me.TextBox_shisyutsu16.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu16.TabIndex = 4311
        Me.TextBox_shisyutsu16.TabStop = False
        Me.TextBox_shisyutsu16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi15
        '
        Me.TextBox_syushi15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi15.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushi15.Location = New System.Drawing.Point(808, 413)
        Me.TextBox_syushi15.MaxLength = 0
        Me.TextBox_syushi15.Multiline = True
        Me.TextBox_syushi15.Name = "TextBox_syushi15"
        Me.TextBox_syushi15.ReadOnly = True
        Me.TextBox_syushi15.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi15.TabIndex = 4310
        Me.TextBox_syushi15.TabStop = False
        Me.TextBox_syushi15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu15
        '
        Me.TextBox_syunyu15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu15.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syunyu15.Location = New System.Drawing.Point(720, 413)
        Me.TextBox_syunyu15.MaxLength = 0
        Me.TextBox_syunyu15.Multiline = True
        Me.TextBox_syunyu15.Name = "TextBox_syunyu15"
        Me.TextBox_syunyu15.ReadOnly = True
        Me.TextBox_syunyu15.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu15.TabIndex = 4309
        Me.TextBox_syunyu15.TabStop = False
        Me.TextBox_syunyu15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu15
        '
        Me.TextBox_shisyutsu15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu15.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_shisyutsu15.Location = New System.Drawing.Point(632, 413)
        Me.TextBox_shisyutsu15.MaxLength = 0
        Me.TextBox_shisyutsu15.Multiline = True
        Me.TextBox_shisyutsu15.Name = "TextBox_shisyutsu15"
        Me.TextBox_shisyutsu15.ReadOnly = True
        Me.TextBox_shisyutsu15.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu15.TabIndex = 4308
        Me.TextBox_shisyutsu15.TabStop = False
        Me.TextBox_shisyutsu15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi14
        '
        Me.TextBox_syushi14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi14.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushi14.Location = New System.Drawing.Point(808, 392)
        Me.TextBox_syushi14.MaxLength = 0
        Me.TextBox_syushi14.Multiline = True
        Me.TextBox_syushi14.Name = "TextBox_syushi14"
        Me.TextBox_syushi14.ReadOnly = True
        Me.TextBox_syushi14.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi14.TabIndex = 4307
        Me.TextBox_syushi14.TabStop = False
        Me.TextBox_syushi14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu14
        '
        Me.TextBox_syunyu14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu14.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syunyu14.Location = New System.Drawing.Point(720, 392)
        Me.TextBox_syunyu14.MaxLength = 0
        Me.TextBox_syunyu14.Multiline = True
        Me.TextBox_syunyu14.Name = "TextBox_syunyu14"
        Me.TextBox_syunyu14.ReadOnly = True
        Me.TextBox_syunyu14.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu14.TabIndex = 4306
        Me.TextBox_syunyu14.TabStop = False
        Me.TextBox_syunyu14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu14
        '
        Me.TextBox_shisyutsu14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu14.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_shisyutsu14.Location = New System.Drawing.Point(632, 392)
        Me.TextBox_shisyutsu14.MaxLength = 0
        Me.TextBox_shisyutsu14.Multiline = True
        Me.TextBox_shisyutsu14.Name = "TextBox_shisyutsu14"
        Me.TextBox_shisyutsu14.ReadOnly = True
        Me.TextBox_shisyutsu14.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu14.TabIndex = 4305
        Me.TextBox_shisyutsu14.TabStop = False
        Me.TextBox_shisyutsu14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi13
        '
        Me.TextBox_syushi13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi13.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushi13.Location = New System.Drawing.Point(808, 371)
        Me.TextBox_syushi13.MaxLength = 0
        Me.TextBox_syushi13.Multiline = True
        Me.TextBox_syushi13.Name = "TextBox_syushi13"
        Me.TextBox_syushi13.ReadOnly = True
        Me.TextBox_syushi13.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syushi13.TabIndex = 4304
        Me.TextBox_syushi13.TabStop = False
        Me.TextBox_syushi13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu13
        '
        Me.TextBox_syunyu13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu13.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syunyu13.Location = New System.Drawing.Point(720, 371)
        Me.TextBox_syunyu13.MaxLength = 0
        Me.TextBox_syunyu13.Multiline = True
        Me.TextBox_syunyu13.Name = "TextBox_syunyu13"
        Me.TextBox_syunyu13.ReadOnly = True
        Me.TextBox_syunyu13.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_syunyu13.TabIndex = 4303
        Me.TextBox_syunyu13.TabStop = False
        Me.TextBox_syunyu13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu13
        '
        Me.TextBox_shisyutsu13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu13.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_shisyutsu13.Location = New System.Drawing.Point(632, 371)
        Me.TextBox_shisyutsu13.MaxLength = 0
        Me.TextBox_shisyutsu13.Multiline = True
        Me.TextBox_shisyutsu13.Name = "TextBox_shisyutsu13"
        Me.TextBox_shisyutsu13.ReadOnly = True
        Me.TextBox_shisyutsu13.Size = New System.Drawing.Size(88, 21)
        Me.TextBox_shisyutsu13.TabIndex = 4302
        Me.TextBox_shisyutsu13.TabStop = False
        Me.TextBox_shisyutsu13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi12
        '
        Me.TextBox_syushi12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi12.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
