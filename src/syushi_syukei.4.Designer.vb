Partial Class syushi_syukei
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(syushi_syukei))
        Me.TextBox_warisu10.TabStop = False
        Me.TextBox_warisu10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu9
        '
        Me.TextBox_warisu9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu9.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_warisu9.Location = New System.Drawing.Point(739, 287)
        Me.TextBox_warisu9.MaxLength = 0
        Me.TextBox_warisu9.Multiline = True
        Me.TextBox_warisu9.Name = "TextBox_warisu9"
        Me.TextBox_warisu9.ReadOnly = True
        Me.TextBox_warisu9.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu9.TabIndex = 3117
        Me.TextBox_warisu9.TabStop = False
        Me.TextBox_warisu9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu8
        '
        Me.TextBox_warisu8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu8.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_warisu8.Location = New System.Drawing.Point(739, 266)
        Me.TextBox_warisu8.MaxLength = 0
        Me.TextBox_warisu8.Multiline = True
        Me.TextBox_warisu8.Name = "TextBox_warisu8"
        Me.TextBox_warisu8.ReadOnly = True
        Me.TextBox_warisu8.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu8.TabIndex = 3116
        Me.TextBox_warisu8.TabStop = False
        Me.TextBox_warisu8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu7
        '
        Me.TextBox_warisu7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu7.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_warisu7.Location = New System.Drawing.Point(739, 245)
        Me.TextBox_warisu7.MaxLength = 0
        Me.TextBox_warisu7.Multiline = True
        Me.TextBox_warisu7.Name = "TextBox_warisu7"
        Me.TextBox_warisu7.ReadOnly = True
        Me.TextBox_warisu7.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu7.TabIndex = 3115
        Me.TextBox_warisu7.TabStop = False
        Me.TextBox_warisu7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu6
        '
        Me.TextBox_warisu6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu6.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_warisu6.Location = New System.Drawing.Point(739, 224)
        Me.TextBox_warisu6.MaxLength = 0
        Me.TextBox_warisu6.Multiline = True
        Me.TextBox_warisu6.Name = "TextBox_warisu6"
        Me.TextBox_warisu6.ReadOnly = True
        Me.TextBox_warisu6.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu6.TabIndex = 3114
        Me.TextBox_warisu6.TabStop = False
        Me.TextBox_warisu6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu5
        '
        Me.TextBox_warisu5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu5.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_warisu5.Location = New System.Drawing.Point(739, 203)
        Me.TextBox_warisu5.MaxLength = 0
        Me.TextBox_warisu5.Multiline = True
        Me.TextBox_warisu5.Name = "TextBox_warisu5"
        Me.TextBox_warisu5.ReadOnly = True
        Me.TextBox_warisu5.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu5.TabIndex = 3113
        Me.TextBox_warisu5.TabStop = False
        Me.TextBox_warisu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu4
        '
        Me.TextBox_warisu4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu4.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_warisu4.Location = New System.Drawing.Point(739, 182)
        Me.TextBox_warisu4.MaxLength = 0
        Me.TextBox_warisu4.Multiline = True
        Me.TextBox_warisu4.Name = "TextBox_warisu4"
        Me.TextBox_warisu4.ReadOnly = True
        Me.TextBox_warisu4.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu4.TabIndex = 3112
        Me.TextBox_warisu4.TabStop = False
        Me.TextBox_warisu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu3
        '
        Me.TextBox_warisu3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu3.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_warisu3.Location = New System.Drawing.Point(739, 161)
        Me.TextBox_warisu3.MaxLength = 0
        Me.TextBox_warisu3.Multiline = True
        Me.TextBox_warisu3.Name = "TextBox_warisu3"
        Me.TextBox_warisu3.ReadOnly = True
        Me.TextBox_warisu3.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu3.TabIndex = 3111
        Me.TextBox_warisu3.TabStop = False
        Me.TextBox_warisu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu2
        '
        Me.TextBox_warisu2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu2.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_warisu2.Location = New System.Drawing.Point(739, 140)
        Me.TextBox_warisu2.MaxLength = 0
        Me.TextBox_warisu2.Multiline = True
        Me.TextBox_warisu2.Name = "TextBox_warisu2"
        Me.TextBox_warisu2.ReadOnly = True
        Me.TextBox_warisu2.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu2.TabIndex = 3110
        Me.TextBox_warisu2.TabStop = False
        Me.TextBox_warisu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_warisu1
        '
        Me.TextBox_warisu1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_warisu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_warisu1.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_warisu1.Location = New System.Drawing.Point(739, 119)
        Me.TextBox_warisu1.MaxLength = 0
        Me.TextBox_warisu1.Multiline = True
        Me.TextBox_warisu1.Name = "TextBox_warisu1"
        Me.TextBox_warisu1.ReadOnly = True
        Me.TextBox_warisu1.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_warisu1.TabIndex = 3109
        Me.TextBox_warisu1.TabStop = False
        Me.TextBox_warisu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_warisu
        '
        Me.Label_warisu.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_warisu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_warisu.ForeColor = System.Drawing.Color.Cyan
        Me.Label_warisu.Location = New System.Drawing.Point(739, 98)
        Me.Label_warisu.Name = "Label_warisu"
        Me.Label_warisu.Size = New System.Drawing.Size(50, 21)
        Me.Label_warisu.TabIndex = 3108
        Me.Label_warisu.Text = "割数"
        Me.Label_warisu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_start_hiduke
        '
        Me.TextBox_start_hiduke.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_start_hiduke.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_start_hiduke.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_start_hiduke.Location = New System.Drawing.Point(82, 54)
        Me.TextBox_start_hiduke.MaxLength = 0
        Me.TextBox_start_hiduke.Multiline = True
        Me.TextBox_start_hiduke.Name = "TextBox_start_hiduke"
        Me.TextBox_start_hiduke.ReadOnly = True
        Me.TextBox_start_hiduke.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_start_hiduke.TabIndex = 3131
        '
        'TextBox_end_hiduke
        '
        Me.TextBox_end_hiduke.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_end_hiduke.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_end_hiduke.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_end_hiduke.Location = New System.Drawing.Point(252, 54)
        Me.TextBox_end_hiduke.MaxLength = 0
        Me.TextBox_end_hiduke.Multiline = True
        Me.TextBox_end_hiduke.Name = "TextBox_end_hiduke"
        Me.TextBox_end_hiduke.ReadOnly = True
        Me.TextBox_end_hiduke.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_end_hiduke.TabIndex = 3132
        '
        'TextBox_syushikubun
        '
        Me.TextBox_syushikubun.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_syushikubun.Location = New System.Drawing.Point(422, 54)
        Me.TextBox_syushikubun.MaxLength = 0
        Me.TextBox_syushikubun.Multiline = True
        Me.TextBox_syushikubun.Name = "TextBox_syushikubun"
        Me.TextBox_syushikubun.ReadOnly = True
        Me.TextBox_syushikubun.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_syushikubun.TabIndex = 3133
        '
        'Button_kisyubetsu_syukei
        '
        Me.Button_kisyubetsu_syukei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_kisyubetsu_syukei.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_kisyubetsu_syukei.ForeColor = System.Drawing.Color.White
        Me.Button_kisyubetsu_syukei.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_kisyubetsu_syukei.Location = New System.Drawing.Point(673, 584)
        Me.Button_kisyubetsu_syukei.Name = "Button_kisyubetsu_syukei"
        Me.Button_kisyubetsu_syukei.Size = New System.Drawing.Size(111, 25)
        Me.Button_kisyubetsu_syukei.TabIndex = 3134
        Me.Button_kisyubetsu_syukei.Text = "機種別"
        Me.Button_kisyubetsu_syukei.UseVisualStyleBackColor = False
        '
        'Button_misekisyubetsu_syukei
        '
        Me.Button_misekisyubetsu_syukei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_misekisyubetsu_syukei.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_misekisyubetsu_syukei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_misekisyubetsu_syukei.ForeColor = System.Drawing.Color.White
        Me.Button_misekisyubetsu_syukei.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_misekisyubetsu_syukei.Location = New System.Drawing.Point(784, 584)
        Me.Button_misekisyubetsu_syukei.Name = "Button_misekisyubetsu_syukei"
        Me.Button_misekisyubetsu_syukei.Size = New System.Drawing.Size(111, 25)
        Me.Button_misekisyubetsu_syukei.TabIndex = 3135
        Me.Button_misekisyubetsu_syukei.Text = "店機種別"
        Me.Button_misekisyubetsu_syukei.UseVisualStyleBackColor = False
        '
        'Button_misekisyukubunbetsu_syukei
        '
        Me.Button_misekisyukubunbetsu_syukei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_misekisyukubunbetsu_syukei.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_misekisyukubunbetsu_syukei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_misekisyukubunbetsu_syukei.ForeColor = System.Drawing.Color.White
        Me.Button_misekisyukubunbetsu_syukei.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_misekisyukubunbetsu_syukei.Location = New System.Drawing.Point(895, 584)
        Me.Button_misekisyukubunbetsu_syukei.Name = "Button_misekisyukubunbetsu_syukei"
        Me.Button_misekisyukubunbetsu_syukei.Size = New System.Drawing.Size(111, 25)
        Me.Button_misekisyukubunbetsu_syukei.TabIndex = 3136
        Me.Button_misekisyukubunbetsu_syukei.Text = "店機種区分別"
        Me.Button_misekisyukubunbetsu_syukei.UseVisualStyleBackColor = False
        '
        'Label_taisyoukensu2
        '
        Me.Label_taisyoukensu2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label_taisyoukensu2.BackColor = System.Drawing.SystemColors.Window
        Me.Label_taisyoukensu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_taisyoukensu2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_taisyoukensu2.Location = New System.Drawing.Point(956, 12)
        Me.Label_taisyoukensu2.Name = "Label_taisyoukensu2"
        Me.Label_taisyoukensu2.Size = New System.Drawing.Size(50, 21)
        Me.Label_taisyoukensu2.TabIndex = 3137
        Me.Label_taisyoukensu2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_fun
        '
        Me.Label_fun.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_fun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_fun.ForeColor = System.Drawing.Color.Cyan
        Me.Label_fun.Location = New System.Drawing.Point(621, 98)
        Me.Label_fun.Name = "Label_fun"
        Me.Label_fun.Size = New System.Drawing.Size(30, 21)
        Me.Label_fun.TabIndex = 3139
        Me.Label_fun.Text = "分"
        Me.Label_fun.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_kashidama
        '
        Me.TextBox_kashidama.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.TextBox_kashidama.Location = New System.Drawing.Point(572, 54)
        Me.TextBox_kashidama.MaxLength = 0
        Me.TextBox_kashidama.Multiline = True
        Me.TextBox_kashidama.Name = "TextBox_kashidama"
        Me.TextBox_kashidama.ReadOnly = True
        Me.TextBox_kashidama.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_kashidama.TabIndex = 3141
        Me.TextBox_kashidama.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_kashidama
        '
        Me.Label_kashidama.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_kashidama.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_kashidama.ForeColor = System.Drawing.Color.Magenta
        Me.Label_kashidama.Location = New System.Drawing.Point(502, 54)
        Me.Label_kashidama.Name = "Label_kashidama"
        Me.Label_kashidama.Size = New System.Drawing.Size(70, 21)
        Me.Label_kashidama.TabIndex = 3140
        Me.Label_kashidama.Text = "貸玉"
        Me.Label_kashidama.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_kingakukansan
        '
        Me.Label_kingakukansan.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_kingakukansan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_kingakukansan.ForeColor = System.Drawing.Color.Magenta
        Me.Label_kingakukansan.Location = New System.Drawing.Point(622, 54)
        Me.Label_kingakukansan.Name = "Label_kingakukansan"
        Me.Label_kingakukansan.Size = New System.Drawing.Size(70, 21)
        Me.Label_kingakukansan.TabIndex = 4651
        Me.Label_kingakukansan.Text = "現金換算"
        Me.Label_kingakukansan.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_genkinkansan
        '
        Me.CheckBox_genkinkansan.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBox_genkinkansan.ForeColor = System.Drawing.Color.Fuchsia
        Me.CheckBox_genkinkansan.Location = New System.Drawing.Point(698, 54)
        Me.CheckBox_genkinkansan.Name = "CheckBox_genkinkansan"
        Me.CheckBox_genkinkansan.Size = New System.Drawing.Size(15, 21)
        Me.CheckBox_genkinkansan.TabIndex = 4650
        Me.CheckBox_genkinkansan.UseVisualStyleBackColor = False
        '
        'syushi_syukei
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1008, 641)
        Me.ContextMenuStrip = Me.ContextMenuStrip_syushi_syukei
        Me.Controls.Add(Me.Label_kingakukansan)
        Me.Controls.Add(Me.CheckBox_genkinkansan)
        Me.Controls.Add(Me.TextBox_kashidama)
        Me.Controls.Add(Me.Label_kashidama)
        Me.Controls.Add(Me.Label_fun)
        Me.Controls.Add(Me.Label_taisyoukensu2)
        Me.Controls.Add(Me.Button_misekisyukubunbetsu_syukei)
        Me.Controls.Add(Me.Button_misekisyubetsu_syukei)
        Me.Controls.Add(Me.Button_kisyubetsu_syukei)
        Me.Controls.Add(Me.TextBox_syushikubun)
        Me.Controls.Add(Me.TextBox_end_hiduke)
        Me.Controls.Add(Me.TextBox_start_hiduke)
        Me.Controls.Add(Me.TextBox_warisu_goukei)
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
        Me.Controls.Add(Me.Label_warisu)
        Me.Controls.Add(Me.Label_graph_max)
        Me.Controls.Add(Me.TextBox_jikyu_goukei)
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
        Me.Controls.Add(Me.Label_jikyu)
        Me.Controls.Add(Me.Label_taisyoukensu1)
        Me.Controls.Add(Me.Label_goukei)
        Me.Controls.Add(Me.TextBox_kadoujikan_fun_goukei)
        Me.Controls.Add(Me.TextBox_kadoujikan_jikan_goukei)
        Me.Controls.Add(Me.TextBox_syushi_goukei)
        Me.Controls.Add(Me.TextBox_syunyu_goukei)
        Me.Controls.Add(Me.TextBox_shisyutsu_goukei)
        Me.Controls.Add(Me.PictureBox_syukei)
        Me.Controls.Add(Me.Label_graph)
        Me.Controls.Add(Me.Button_misebetsu_syukei)
        Me.Controls.Add(Me.Button_syuryou)
        Me.Controls.Add(Me.Label_syuryou_hiduke)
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
        Me.Controls.Add(Me.Label_jikan)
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
        Me.Controls.Add(Me.Label_kisyukubun)
        Me.Controls.Add(Me.VScrollBar_syukei)
        Me.Controls.Add(Me.TextBox_syushi20)
        Me.Controls.Add(Me.TextBox_syunyu20)
        Me.Controls.Add(Me.TextBox_shisyutsu20)
        Me.Controls.Add(Me.TextBox_kisyu20)
        Me.Controls.Add(Me.TextBox_mise20)
        Me.Controls.Add(Me.TextBox_syushi19)
        Me.Controls.Add(Me.TextBox_syunyu19)
        Me.Controls.Add(Me.TextBox_shisyutsu19)
        Me.Controls.Add(Me.TextBox_kisyu19)
        Me.Controls.Add(Me.TextBox_mise19)
        Me.Controls.Add(Me.TextBox_syushi18)
        Me.Controls.Add(Me.TextBox_syunyu18)
        Me.Controls.Add(Me.TextBox_shisyutsu18)
        Me.Controls.Add(Me.TextBox_kisyu18)
        Me.Controls.Add(Me.TextBox_mise18)
        Me.Controls.Add(Me.TextBox_syushi17)
        Me.Controls.Add(Me.TextBox_syunyu17)
        Me.Controls.Add(Me.TextBox_shisyutsu17)
        Me.Controls.Add(Me.TextBox_kisyu17)
        Me.Controls.Add(Me.TextBox_mise17)
        Me.Controls.Add(Me.TextBox_syushi16)
        Me.Controls.Add(Me.TextBox_syunyu16)
        Me.Controls.Add(Me.TextBox_shisyutsu16)
        Me.Controls.Add(Me.TextBox_kisyu16)
        Me.Controls.Add(Me.TextBox_mise16)
        Me.Controls.Add(Me.TextBox_syushi15)
        Me.Controls.Add(Me.TextBox_syunyu15)
        Me.Controls.Add(Me.TextBox_shisyutsu15)
        Me.Controls.Add(Me.TextBox_kisyu15)
        Me.Controls.Add(Me.TextBox_mise15)
        Me.Controls.Add(Me.TextBox_syushi14)
        Me.Controls.Add(Me.TextBox_syunyu14)
        Me.Controls.Add(Me.TextBox_shisyutsu14)
        Me.Controls.Add(Me.TextBox_kisyu14)
        Me.Controls.Add(Me.TextBox_mise14)
        Me.Controls.Add(Me.TextBox_syushi13)
        Me.Controls.Add(Me.TextBox_syunyu13)
        Me.Controls.Add(Me.TextBox_shisyutsu13)
        Me.Controls.Add(Me.TextBox_kisyu13)
        Me.Controls.Add(Me.TextBox_mise13)
        Me.Controls.Add(Me.TextBox_syushi12)
        Me.Controls.Add(Me.TextBox_syunyu12)
        Me.Controls.Add(Me.TextBox_shisyutsu12)
        Me.Controls.Add(Me.TextBox_kisyu12)
        Me.Controls.Add(Me.TextBox_mise12)
        Me.Controls.Add(Me.TextBox_syushi11)
        Me.Controls.Add(Me.TextBox_syunyu11)
        Me.Controls.Add(Me.TextBox_shisyutsu11)
        Me.Controls.Add(Me.TextBox_kisyu11)
        Me.Controls.Add(Me.TextBox_mise11)
        Me.Controls.Add(Me.Label_syushikubun)
        Me.Controls.Add(Me.TextBox_syushi10)
        Me.Controls.Add(Me.TextBox_syunyu10)
        Me.Controls.Add(Me.TextBox_shisyutsu10)
        Me.Controls.Add(Me.TextBox_kisyu10)
        Me.Controls.Add(Me.TextBox_mise10)
        Me.Controls.Add(Me.TextBox_syushi9)
        Me.Controls.Add(Me.TextBox_syunyu9)
        Me.Controls.Add(Me.TextBox_shisyutsu9)
        Me.Controls.Add(Me.TextBox_kisyu9)
        Me.Controls.Add(Me.TextBox_mise9)
        Me.Controls.Add(Me.TextBox_syushi8)
        Me.Controls.Add(Me.TextBox_syunyu8)
        Me.Controls.Add(Me.TextBox_shisyutsu8)
        Me.Controls.Add(Me.TextBox_kisyu8)
        Me.Controls.Add(Me.TextBox_mise8)
        Me.Controls.Add(Me.TextBox_syushi7)
        Me.Controls.Add(Me.TextBox_syunyu7)
        Me.Controls.Add(Me.TextBox_shisyutsu7)
        Me.Controls.Add(Me.TextBox_kisyu7)
        Me.Controls.Add(Me.TextBox_mise7)
        Me.Controls.Add(Me.TextBox_syushi6)
        Me.Controls.Add(Me.TextBox_syunyu6)
        Me.Controls.Add(Me.TextBox_shisyutsu6)
        Me.Controls.Add(Me.TextBox_kisyu6)
        Me.Controls.Add(Me.TextBox_mise6)
        Me.Controls.Add(Me.TextBox_syushi5)
        Me.Controls.Add(Me.TextBox_syunyu5)
        Me.Controls.Add(Me.TextBox_shisyutsu5)
        Me.Controls.Add(Me.TextBox_kisyu5)
        Me.Controls.Add(Me.TextBox_mise5)
        Me.Controls.Add(Me.TextBox_syushi4)
        Me.Controls.Add(Me.TextBox_syunyu4)
        Me.Controls.Add(Me.TextBox_shisyutsu4)
        Me.Controls.Add(Me.TextBox_kisyu4)
        Me.Controls.Add(Me.TextBox_mise4)
        Me.Controls.Add(Me.TextBox_syushi3)
        Me.Controls.Add(Me.TextBox_syunyu3)
        Me.Controls.Add(Me.TextBox_shisyutsu3)
        Me.Controls.Add(Me.TextBox_kisyu3)
        Me.Controls.Add(Me.TextBox_mise3)
        Me.Controls.Add(Me.TextBox_syushi2)
        Me.Controls.Add(Me.TextBox_syunyu2)
        Me.Controls.Add(Me.TextBox_shisyutsu2)
        Me.Controls.Add(Me.TextBox_kisyu2)
        Me.Controls.Add(Me.TextBox_mise2)
        Me.Controls.Add(Me.TextBox_syushi1)
        Me.Controls.Add(Me.TextBox_syunyu1)
        Me.Controls.Add(Me.TextBox_shisyutsu1)
        Me.Controls.Add(Me.TextBox_kisyu1)
        Me.Controls.Add(Me.TextBox_mise1)
        Me.Controls.Add(Me.Label_syushi)
        Me.Controls.Add(Me.Label_syunyu)
        Me.Controls.Add(Me.Label_shisyutsu)
        Me.Controls.Add(Me.Label_kisyu)
        Me.Controls.Add(Me.Label_mise)
        Me.Controls.Add(Me.Label_msg)
        Me.Controls.Add(Me.Label_kaishi_hiduke)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "syushi_syukei"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "収支集計"
        CType(Me.PictureBox_syukei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
