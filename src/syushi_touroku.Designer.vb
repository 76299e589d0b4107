<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class syushi_touroku
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(syushi_touroku))
        Me.Button_syuryou = New System.Windows.Forms.Button()
        Me.TextBox_bangou = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip_syushi_touroku = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Label_hiduke = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_hiduke = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox_mise = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox_kisyu = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox_kisyukubun = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox_daibangou = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox_kashidama = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox_shisyutsu = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox_syunyu = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox_jikan = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox_fun = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox_bikou = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox_syushi = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label_msg = New System.Windows.Forms.Label()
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
        Me.Button_syuryou.TabIndex = 4002
        Me.Button_syuryou.Text = "収支表示終了"
        Me.Button_syuryou.UseVisualStyleBackColor = False
        '
        'TextBox_bangou
        '
        Me.TextBox_bangou.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bangou.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bangou.ContextMenuStrip = Me.ContextMenuStrip_syushi_touroku
        Me.TextBox_bangou.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_bangou.Location = New System.Drawing.Point(112, 94)
        Me.TextBox_bangou.MaxLength = 4
        Me.TextBox_bangou.Multiline = True
        Me.TextBox_bangou.Name = "TextBox_bangou"
        Me.TextBox_bangou.ReadOnly = True
        Me.TextBox_bangou.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_bangou.TabIndex = 4004
        Me.TextBox_bangou.TabStop = False
        '
        'ContextMenuStrip_syushi_touroku
        '
        Me.ContextMenuStrip_syushi_touroku.Name = "ContextMenuStrip_syushi_touroku"
        Me.ContextMenuStrip_syushi_touroku.Size = New System.Drawing.Size(61, 4)
        '
        'Label_hiduke
        '
        Me.Label_hiduke.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_hiduke.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_hiduke.ForeColor = System.Drawing.Color.Aqua
        Me.Label_hiduke.Location = New System.Drawing.Point(12, 94)
        Me.Label_hiduke.Name = "Label_hiduke"
        Me.Label_hiduke.Size = New System.Drawing.Size(100, 21)
        Me.Label_hiduke.TabIndex = 4003
        Me.Label_hiduke.Text = "番号"
        Me.Label_hiduke.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.ForeColor = System.Drawing.Color.Aqua
        Me.Label1.Location = New System.Drawing.Point(12, 115)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 21)
        Me.Label1.TabIndex = 4005
        Me.Label1.Text = "日付"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_hiduke
        '
        Me.TextBox_hiduke.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke.ContextMenuStrip = Me.ContextMenuStrip_syushi_touroku
        Me.TextBox_hiduke.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_hiduke.Location = New System.Drawing.Point(112, 115)
        Me.TextBox_hiduke.MaxLength = 4
        Me.TextBox_hiduke.Multiline = True
        Me.TextBox_hiduke.Name = "TextBox_hiduke"
        Me.TextBox_hiduke.ReadOnly = True
        Me.TextBox_hiduke.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke.TabIndex = 4006
        Me.TextBox_hiduke.TabStop = False
        '
        'TextBox_syushikubun
        '
        Me.TextBox_syushikubun.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun.ContextMenuStrip = Me.ContextMenuStrip_syushi_touroku
        Me.TextBox_syushikubun.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syushikubun.Location = New System.Drawing.Point(112, 136)
        Me.TextBox_syushikubun.MaxLength = 4
        Me.TextBox_syushikubun.Multiline = True
        Me.TextBox_syushikubun.Name = "TextBox_syushikubun"
        Me.TextBox_syushikubun.ReadOnly = True
        Me.TextBox_syushikubun.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_syushikubun.TabIndex = 4008
        Me.TextBox_syushikubun.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.ForeColor = System.Drawing.Color.Aqua
        Me.Label2.Location = New System.Drawing.Point(12, 136)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 21)
        Me.Label2.TabIndex = 4007
        Me.Label2.Text = "収支区分"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_mise
        '
        Me.TextBox_mise.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise.ContextMenuStrip = Me.ContextMenuStrip_syushi_touroku
        Me.TextBox_mise.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_mise.Location = New System.Drawing.Point(112, 157)
        Me.TextBox_mise.MaxLength = 4
        Me.TextBox_mise.Multiline = True
        Me.TextBox_mise.Name = "TextBox_mise"
        Me.TextBox_mise.ReadOnly = True
        Me.TextBox_mise.Size = New System.Drawing.Size(450, 21)
        Me.TextBox_mise.TabIndex = 4010
        Me.TextBox_mise.TabStop = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.ForeColor = System.Drawing.Color.Aqua
        Me.Label3.Location = New System.Drawing.Point(12, 157)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 21)
        Me.Label3.TabIndex = 4009
        Me.Label3.Text = "店"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_kisyu
        '
        Me.TextBox_kisyu.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu.ContextMenuStrip = Me.ContextMenuStrip_syushi_touroku
        Me.TextBox_kisyu.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyu.Location = New System.Drawing.Point(112, 178)
        Me.TextBox_kisyu.MaxLength = 4
        Me.TextBox_kisyu.Multiline = True
        Me.TextBox_kisyu.Name = "TextBox_kisyu"
        Me.TextBox_kisyu.ReadOnly = True
        Me.TextBox_kisyu.Size = New System.Drawing.Size(450, 21)
        Me.TextBox_kisyu.TabIndex = 4012
        Me.TextBox_kisyu.TabStop = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.ForeColor = System.Drawing.Color.Aqua
        Me.Label4.Location = New System.Drawing.Point(12, 178)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 21)
        Me.Label4.TabIndex = 4011
        Me.Label4.Text = "機種"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_kisyukubun
        '
        Me.TextBox_kisyukubun.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun.ContextMenuStrip = Me.ContextMenuStrip_syushi_touroku
        Me.TextBox_kisyukubun.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun.Location = New System.Drawing.Point(112, 199)
        Me.TextBox_kisyukubun.MaxLength = 4
        Me.TextBox_kisyukubun.Multiline = True
        Me.TextBox_kisyukubun.Name = "TextBox_kisyukubun"
        Me.TextBox_kisyukubun.ReadOnly = True
        Me.TextBox_kisyukubun.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_kisyukubun.TabIndex = 4014
        Me.TextBox_kisyukubun.TabStop = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.ForeColor = System.Drawing.Color.Aqua
        Me.Label5.Location = New System.Drawing.Point(12, 199)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 21)
        Me.Label5.TabIndex = 4013
        Me.Label5.Text = "機種区分"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_daibangou
        '
        Me.TextBox_daibangou.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou.ContextMenuStrip = Me.ContextMenuStrip_syushi_touroku
        Me.TextBox_daibangou.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou.Location = New System.Drawing.Point(112, 220)
        Me.TextBox_daibangou.MaxLength = 4
        Me.TextBox_daibangou.Multiline = True
        Me.TextBox_daibangou.Name = "TextBox_daibangou"
        Me.TextBox_daibangou.ReadOnly = True
        Me.TextBox_daibangou.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_daibangou.TabIndex = 4016
        Me.TextBox_daibangou.TabStop = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.ForeColor = System.Drawing.Color.Aqua
        Me.Label6.Location = New System.Drawing.Point(12, 220)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 21)
        Me.Label6.TabIndex = 4015
        Me.Label6.Text = "台番号"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_kashidama
        '
        Me.TextBox_kashidama.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama.ContextMenuStrip = Me.ContextMenuStrip_syushi_touroku
        Me.TextBox_kashidama.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kashidama.Location = New System.Drawing.Point(112, 241)
        Me.TextBox_kashidama.MaxLength = 4
        Me.TextBox_kashidama.Multiline = True
        Me.TextBox_kashidama.Name = "TextBox_kashidama"
        Me.TextBox_kashidama.ReadOnly = True
        Me.TextBox_kashidama.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_kashidama.TabIndex = 4018
        Me.TextBox_kashidama.TabStop = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.ForeColor = System.Drawing.Color.Aqua
        Me.Label7.Location = New System.Drawing.Point(12, 241)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 21)
        Me.Label7.TabIndex = 4017
        Me.Label7.Text = "貸玉"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_shisyutsu
        '
        Me.TextBox_shisyutsu.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu.ContextMenuStrip = Me.ContextMenuStrip_syushi_touroku
        Me.TextBox_shisyutsu.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_shisyutsu.Location = New System.Drawing.Point(112, 262)
        Me.TextBox_shisyutsu.MaxLength = 4
        Me.TextBox_shisyutsu.Multiline = True
        Me.TextBox_shisyutsu.Name = "TextBox_shisyutsu"
        Me.TextBox_shisyutsu.ReadOnly = True
        Me.TextBox_shisyutsu.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_shisyutsu.TabIndex = 4020
        Me.TextBox_shisyutsu.TabStop = False
        Me.TextBox_shisyutsu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.ForeColor = System.Drawing.Color.Aqua
        Me.Label8.Location = New System.Drawing.Point(12, 262)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 21)
        Me.Label8.TabIndex = 4019
        Me.Label8.Text = "投資"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_syunyu
        '
        Me.TextBox_syunyu.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu.ContextMenuStrip = Me.ContextMenuStrip_syushi_touroku
        Me.TextBox_syunyu.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syunyu.Location = New System.Drawing.Point(112, 283)
        Me.TextBox_syunyu.MaxLength = 4
        Me.TextBox_syunyu.Multiline = True
        Me.TextBox_syunyu.Name = "TextBox_syunyu"
        Me.TextBox_syunyu.ReadOnly = True
        Me.TextBox_syunyu.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_syunyu.TabIndex = 4022
        Me.TextBox_syunyu.TabStop = False
        Me.TextBox_syunyu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.ForeColor = System.Drawing.Color.Aqua
        Me.Label9.Location = New System.Drawing.Point(12, 283)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 21)
        Me.Label9.TabIndex = 4021
        Me.Label9.Text = "回収"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_jikan
        '
        Me.TextBox_jikan.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikan.ContextMenuStrip = Me.ContextMenuStrip_syushi_touroku
        Me.TextBox_jikan.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_jikan.Location = New System.Drawing.Point(112, 325)
        Me.TextBox_jikan.MaxLength = 4
        Me.TextBox_jikan.Multiline = True
        Me.TextBox_jikan.Name = "TextBox_jikan"
        Me.TextBox_jikan.ReadOnly = True
        Me.TextBox_jikan.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_jikan.TabIndex = 4024
        Me.TextBox_jikan.TabStop = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.ForeColor = System.Drawing.Color.Aqua
        Me.Label10.Location = New System.Drawing.Point(12, 325)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 21)
        Me.Label10.TabIndex = 4023
        Me.Label10.Text = "時間"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_fun
        '
        Me.TextBox_fun.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_fun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_fun.ContextMenuStrip = Me.ContextMenuStrip_syushi_touroku
        Me.TextBox_fun.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_fun.Location = New System.Drawing.Point(112, 346)
        Me.TextBox_fun.MaxLength = 4
        Me.TextBox_fun.Multiline = True
        Me.TextBox_fun.Name = "TextBox_fun"
        Me.TextBox_fun.ReadOnly = True
        Me.TextBox_fun.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_fun.TabIndex = 4026
        Me.TextBox_fun.TabStop = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.ForeColor = System.Drawing.Color.Aqua
        Me.Label11.Location = New System.Drawing.Point(12, 346)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 21)
        Me.Label11.TabIndex = 4025
        Me.Label11.Text = "分"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_bikou
        '
        Me.TextBox_bikou.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bikou.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bikou.ContextMenuStrip = Me.ContextMenuStrip_syushi_touroku
        Me.TextBox_bikou.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_bikou.Location = New System.Drawing.Point(112, 367)
        Me.TextBox_bikou.MaxLength = 4
        Me.TextBox_bikou.Multiline = True
        Me.TextBox_bikou.Name = "TextBox_bikou"
        Me.TextBox_bikou.ReadOnly = True
        Me.TextBox_bikou.Size = New System.Drawing.Size(450, 21)
        Me.TextBox_bikou.TabIndex = 4028
        Me.TextBox_bikou.TabStop = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.ForeColor = System.Drawing.Color.Aqua
        Me.Label12.Location = New System.Drawing.Point(12, 367)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 21)
        Me.Label12.TabIndex = 4027
        Me.Label12.Text = "備考"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_syushi
        '
        Me.TextBox_syushi.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi.ContextMenuStrip = Me.ContextMenuStrip_syushi_touroku
        Me.TextBox_syushi.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syushi.Location = New System.Drawing.Point(112, 304)
        Me.TextBox_syushi.MaxLength = 4
        Me.TextBox_syushi.Multiline = True
        Me.TextBox_syushi.Name = "TextBox_syushi"
        Me.TextBox_syushi.ReadOnly = True
        Me.TextBox_syushi.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_syushi.TabIndex = 4030
        Me.TextBox_syushi.TabStop = False
        Me.TextBox_syushi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.ForeColor = System.Drawing.Color.Aqua
        Me.Label13.Location = New System.Drawing.Point(12, 304)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 21)
        Me.Label13.TabIndex = 4029
        Me.Label13.Text = "収支"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_msg
        '
        Me.Label_msg.ForeColor = System.Drawing.Color.Yellow
        Me.Label_msg.Location = New System.Drawing.Point(9, 612)
        Me.Label_msg.Name = "Label_msg"
        Me.Label_msg.Size = New System.Drawing.Size(970, 13)
        Me.Label_msg.TabIndex = 4032
        Me.Label_msg.Text = "メッセージ"
        '
        'syushi_touroku
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1008, 641)
        Me.Controls.Add(Me.Label_msg)
        Me.Controls.Add(Me.TextBox_syushi)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextBox_bikou)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TextBox_fun)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBox_jikan)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBox_syunyu)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox_shisyutsu)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox_kashidama)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox_daibangou)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox_kisyukubun)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox_kisyu)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox_mise)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox_syushikubun)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox_hiduke)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox_bangou)
        Me.Controls.Add(Me.Label_hiduke)
        Me.Controls.Add(Me.Button_syuryou)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "syushi_touroku"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "収支表示"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_syuryou As System.Windows.Forms.Button
    Friend WithEvents TextBox_bangou As System.Windows.Forms.TextBox
    Friend WithEvents Label_hiduke As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_hiduke As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_syushikubun As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_mise As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_kisyu As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox_kisyukubun As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox_daibangou As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox_kashidama As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox_shisyutsu As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox_syunyu As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox_jikan As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox_fun As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox_bikou As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox_syushi As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip_syushi_touroku As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Label_msg As System.Windows.Forms.Label
End Class
