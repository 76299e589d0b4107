<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class hibetsu_syukei_end_hiduke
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(hibetsu_syukei_end_hiduke))
        Me.Button_sengetsu = New System.Windows.Forms.Button()
        Me.Button_raigetsu = New System.Windows.Forms.Button()
        Me.Label_tsuki = New System.Windows.Forms.Label()
        Me.TextBox_hiduke_tsuki = New System.Windows.Forms.TextBox()
        Me.Label_nen = New System.Windows.Forms.Label()
        Me.Label_youbi7 = New System.Windows.Forms.Label()
        Me.Label_youbi6 = New System.Windows.Forms.Label()
        Me.Label_youbi5 = New System.Windows.Forms.Label()
        Me.Label_youbi4 = New System.Windows.Forms.Label()
        Me.Label_youbi3 = New System.Windows.Forms.Label()
        Me.Label_youbi2 = New System.Windows.Forms.Label()
        Me.Label_youbi1 = New System.Windows.Forms.Label()
        Me.TextBox_hiduke_nen = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi42 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi41 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi40 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi39 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi38 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi37 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi36 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi35 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi34 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi33 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi32 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi31 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi30 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi29 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi28 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi27 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi26 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi25 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi24 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi23 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi22 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi21 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi20 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi19 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi18 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi17 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi16 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi15 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi14 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi13 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi12 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi11 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi10 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi9 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi8 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi7 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi6 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi5 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi4 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi3 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi2 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke_hi1 = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip_hiduke_syukei_end_hiduke = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Button_saidai = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button_sengetsu
        '
        Me.Button_sengetsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_sengetsu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_sengetsu.ForeColor = System.Drawing.Color.White
        Me.Button_sengetsu.Location = New System.Drawing.Point(48, 224)
        Me.Button_sengetsu.Name = "Button_sengetsu"
        Me.Button_sengetsu.Size = New System.Drawing.Size(111, 25)
        Me.Button_sengetsu.TabIndex = 3168
        Me.Button_sengetsu.Text = "先月"
        Me.Button_sengetsu.UseVisualStyleBackColor = False
        '
        'Button_raigetsu
        '
        Me.Button_raigetsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_raigetsu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_raigetsu.ForeColor = System.Drawing.Color.White
        Me.Button_raigetsu.Location = New System.Drawing.Point(48, 193)
        Me.Button_raigetsu.Name = "Button_raigetsu"
        Me.Button_raigetsu.Size = New System.Drawing.Size(111, 25)
        Me.Button_raigetsu.TabIndex = 3167
        Me.Button_raigetsu.Text = "来月"
        Me.Button_raigetsu.UseVisualStyleBackColor = False
        '
        'Label_tsuki
        '
        Me.Label_tsuki.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_tsuki.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_tsuki.ForeColor = System.Drawing.Color.Aqua
        Me.Label_tsuki.Location = New System.Drawing.Point(75, 12)
        Me.Label_tsuki.Name = "Label_tsuki"
        Me.Label_tsuki.Size = New System.Drawing.Size(21, 21)
        Me.Label_tsuki.TabIndex = 3166
        Me.Label_tsuki.Text = "月"
        Me.Label_tsuki.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_hiduke_tsuki
        '
        Me.TextBox_hiduke_tsuki.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke_tsuki.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_tsuki.Location = New System.Drawing.Point(96, 12)
        Me.TextBox_hiduke_tsuki.Multiline = True
        Me.TextBox_hiduke_tsuki.Name = "TextBox_hiduke_tsuki"
        Me.TextBox_hiduke_tsuki.ReadOnly = True
        Me.TextBox_hiduke_tsuki.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_tsuki.TabIndex = 3165
        Me.TextBox_hiduke_tsuki.TabStop = False
        Me.TextBox_hiduke_tsuki.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_nen
        '
        Me.Label_nen.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_nen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_nen.ForeColor = System.Drawing.Color.Aqua
        Me.Label_nen.Location = New System.Drawing.Point(12, 12)
        Me.Label_nen.Name = "Label_nen"
        Me.Label_nen.Size = New System.Drawing.Size(21, 21)
        Me.Label_nen.TabIndex = 3164
        Me.Label_nen.Text = "年"
        Me.Label_nen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_youbi7
        '
        Me.Label_youbi7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_youbi7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_youbi7.ForeColor = System.Drawing.Color.Blue
        Me.Label_youbi7.Location = New System.Drawing.Point(138, 40)
        Me.Label_youbi7.Name = "Label_youbi7"
        Me.Label_youbi7.Size = New System.Drawing.Size(21, 21)
        Me.Label_youbi7.TabIndex = 3163
        Me.Label_youbi7.Text = "土"
        Me.Label_youbi7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_youbi6
        '
        Me.Label_youbi6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_youbi6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_youbi6.ForeColor = System.Drawing.Color.Aqua
        Me.Label_youbi6.Location = New System.Drawing.Point(117, 40)
        Me.Label_youbi6.Name = "Label_youbi6"
        Me.Label_youbi6.Size = New System.Drawing.Size(21, 21)
        Me.Label_youbi6.TabIndex = 3162
        Me.Label_youbi6.Text = "金"
        Me.Label_youbi6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_youbi5
        '
        Me.Label_youbi5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_youbi5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_youbi5.ForeColor = System.Drawing.Color.Aqua
        Me.Label_youbi5.Location = New System.Drawing.Point(96, 40)
        Me.Label_youbi5.Name = "Label_youbi5"
        Me.Label_youbi5.Size = New System.Drawing.Size(21, 21)
        Me.Label_youbi5.TabIndex = 3161
        Me.Label_youbi5.Text = "木"
        Me.Label_youbi5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_youbi4
        '
        Me.Label_youbi4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_youbi4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_youbi4.ForeColor = System.Drawing.Color.Aqua
        Me.Label_youbi4.Location = New System.Drawing.Point(75, 40)
        Me.Label_youbi4.Name = "Label_youbi4"
        Me.Label_youbi4.Size = New System.Drawing.Size(21, 21)
        Me.Label_youbi4.TabIndex = 3160
        Me.Label_youbi4.Text = "水"
        Me.Label_youbi4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_youbi3
        '
        Me.Label_youbi3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_youbi3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_youbi3.ForeColor = System.Drawing.Color.Aqua
        Me.Label_youbi3.Location = New System.Drawing.Point(54, 40)
        Me.Label_youbi3.Name = "Label_youbi3"
        Me.Label_youbi3.Size = New System.Drawing.Size(21, 21)
        Me.Label_youbi3.TabIndex = 3159
        Me.Label_youbi3.Text = "火"
        Me.Label_youbi3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_youbi2
        '
        Me.Label_youbi2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_youbi2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_youbi2.ForeColor = System.Drawing.Color.Aqua
        Me.Label_youbi2.Location = New System.Drawing.Point(33, 40)
        Me.Label_youbi2.Name = "Label_youbi2"
        Me.Label_youbi2.Size = New System.Drawing.Size(21, 21)
        Me.Label_youbi2.TabIndex = 3158
        Me.Label_youbi2.Text = "月"
        Me.Label_youbi2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_youbi1
        '
        Me.Label_youbi1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_youbi1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_youbi1.ForeColor = System.Drawing.Color.Red
        Me.Label_youbi1.Location = New System.Drawing.Point(12, 40)
        Me.Label_youbi1.Name = "Label_youbi1"
        Me.Label_youbi1.Size = New System.Drawing.Size(21, 21)
        Me.Label_youbi1.TabIndex = 3157
        Me.Label_youbi1.Text = "日"
        Me.Label_youbi1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_hiduke_nen
        '
        Me.TextBox_hiduke_nen.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke_nen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_nen.Location = New System.Drawing.Point(33, 12)
        Me.TextBox_hiduke_nen.Multiline = True
        Me.TextBox_hiduke_nen.Name = "TextBox_hiduke_nen"
        Me.TextBox_hiduke_nen.ReadOnly = True
        Me.TextBox_hiduke_nen.Size = New System.Drawing.Size(42, 21)
        Me.TextBox_hiduke_nen.TabIndex = 3156
        Me.TextBox_hiduke_nen.TabStop = False
        Me.TextBox_hiduke_nen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi42
        '
        Me.TextBox_hiduke_hi42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi42.Location = New System.Drawing.Point(138, 166)
        Me.TextBox_hiduke_hi42.Multiline = True
        Me.TextBox_hiduke_hi42.Name = "TextBox_hiduke_hi42"
        Me.TextBox_hiduke_hi42.ReadOnly = True
        Me.TextBox_hiduke_hi42.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi42.TabIndex = 3155
        Me.TextBox_hiduke_hi42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi41
        '
        Me.TextBox_hiduke_hi41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi41.Location = New System.Drawing.Point(117, 166)
        Me.TextBox_hiduke_hi41.Multiline = True
        Me.TextBox_hiduke_hi41.Name = "TextBox_hiduke_hi41"
        Me.TextBox_hiduke_hi41.ReadOnly = True
        Me.TextBox_hiduke_hi41.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi41.TabIndex = 3154
        Me.TextBox_hiduke_hi41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi40
        '
        Me.TextBox_hiduke_hi40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi40.Location = New System.Drawing.Point(96, 166)
        Me.TextBox_hiduke_hi40.Multiline = True
        Me.TextBox_hiduke_hi40.Name = "TextBox_hiduke_hi40"
        Me.TextBox_hiduke_hi40.ReadOnly = True
        Me.TextBox_hiduke_hi40.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi40.TabIndex = 3153
        Me.TextBox_hiduke_hi40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi39
        '
        Me.TextBox_hiduke_hi39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi39.Location = New System.Drawing.Point(75, 166)
        Me.TextBox_hiduke_hi39.Multiline = True
        Me.TextBox_hiduke_hi39.Name = "TextBox_hiduke_hi39"
        Me.TextBox_hiduke_hi39.ReadOnly = True
        Me.TextBox_hiduke_hi39.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi39.TabIndex = 3152
        Me.TextBox_hiduke_hi39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi38
        '
        Me.TextBox_hiduke_hi38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi38.Location = New System.Drawing.Point(54, 166)
        Me.TextBox_hiduke_hi38.Multiline = True
        Me.TextBox_hiduke_hi38.Name = "TextBox_hiduke_hi38"
        Me.TextBox_hiduke_hi38.ReadOnly = True
        Me.TextBox_hiduke_hi38.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi38.TabIndex = 3151
        Me.TextBox_hiduke_hi38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi37
        '
        Me.TextBox_hiduke_hi37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi37.Location = New System.Drawing.Point(33, 166)
        Me.TextBox_hiduke_hi37.Multiline = True
        Me.TextBox_hiduke_hi37.Name = "TextBox_hiduke_hi37"
        Me.TextBox_hiduke_hi37.ReadOnly = True
        Me.TextBox_hiduke_hi37.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi37.TabIndex = 3150
        Me.TextBox_hiduke_hi37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi36
        '
        Me.TextBox_hiduke_hi36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi36.Location = New System.Drawing.Point(12, 166)
        Me.TextBox_hiduke_hi36.Multiline = True
        Me.TextBox_hiduke_hi36.Name = "TextBox_hiduke_hi36"
        Me.TextBox_hiduke_hi36.ReadOnly = True
        Me.TextBox_hiduke_hi36.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi36.TabIndex = 3149
        Me.TextBox_hiduke_hi36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi35
        '
        Me.TextBox_hiduke_hi35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi35.Location = New System.Drawing.Point(138, 145)
        Me.TextBox_hiduke_hi35.Multiline = True
        Me.TextBox_hiduke_hi35.Name = "TextBox_hiduke_hi35"
        Me.TextBox_hiduke_hi35.ReadOnly = True
        Me.TextBox_hiduke_hi35.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi35.TabIndex = 3148
        Me.TextBox_hiduke_hi35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi34
        '
        Me.TextBox_hiduke_hi34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi34.Location = New System.Drawing.Point(117, 145)
        Me.TextBox_hiduke_hi34.Multiline = True
        Me.TextBox_hiduke_hi34.Name = "TextBox_hiduke_hi34"
        Me.TextBox_hiduke_hi34.ReadOnly = True
        Me.TextBox_hiduke_hi34.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi34.TabIndex = 3147
        Me.TextBox_hiduke_hi34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi33
        '
        Me.TextBox_hiduke_hi33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi33.Location = New System.Drawing.Point(96, 145)
        Me.TextBox_hiduke_hi33.Multiline = True
        Me.TextBox_hiduke_hi33.Name = "TextBox_hiduke_hi33"
        Me.TextBox_hiduke_hi33.ReadOnly = True
        Me.TextBox_hiduke_hi33.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi33.TabIndex = 3146
        Me.TextBox_hiduke_hi33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi32
        '
        Me.TextBox_hiduke_hi32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi32.Location = New System.Drawing.Point(75, 145)
        Me.TextBox_hiduke_hi32.Multiline = True
        Me.TextBox_hiduke_hi32.Name = "TextBox_hiduke_hi32"
        Me.TextBox_hiduke_hi32.ReadOnly = True
        Me.TextBox_hiduke_hi32.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi32.TabIndex = 3145
        Me.TextBox_hiduke_hi32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi31
        '
        Me.TextBox_hiduke_hi31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi31.Location = New System.Drawing.Point(54, 145)
        Me.TextBox_hiduke_hi31.Multiline = True
        Me.TextBox_hiduke_hi31.Name = "TextBox_hiduke_hi31"
        Me.TextBox_hiduke_hi31.ReadOnly = True
        Me.TextBox_hiduke_hi31.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi31.TabIndex = 3144
        Me.TextBox_hiduke_hi31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi30
        '
        Me.TextBox_hiduke_hi30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi30.Location = New System.Drawing.Point(33, 145)
        Me.TextBox_hiduke_hi30.Multiline = True
        Me.TextBox_hiduke_hi30.Name = "TextBox_hiduke_hi30"
        Me.TextBox_hiduke_hi30.ReadOnly = True
        Me.TextBox_hiduke_hi30.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi30.TabIndex = 3143
        Me.TextBox_hiduke_hi30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi29
        '
        Me.TextBox_hiduke_hi29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi29.Location = New System.Drawing.Point(12, 145)
        Me.TextBox_hiduke_hi29.Multiline = True
        Me.TextBox_hiduke_hi29.Name = "TextBox_hiduke_hi29"
        Me.TextBox_hiduke_hi29.ReadOnly = True
        Me.TextBox_hiduke_hi29.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi29.TabIndex = 3142
        Me.TextBox_hiduke_hi29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi28
        '
        Me.TextBox_hiduke_hi28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi28.Location = New System.Drawing.Point(138, 124)
        Me.TextBox_hiduke_hi28.Multiline = True
        Me.TextBox_hiduke_hi28.Name = "TextBox_hiduke_hi28"
        Me.TextBox_hiduke_hi28.ReadOnly = True
        Me.TextBox_hiduke_hi28.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi28.TabIndex = 3141
        Me.TextBox_hiduke_hi28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi27
        '
        Me.TextBox_hiduke_hi27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi27.Location = New System.Drawing.Point(117, 124)
        Me.TextBox_hiduke_hi27.Multiline = True
        Me.TextBox_hiduke_hi27.Name = "TextBox_hiduke_hi27"
        Me.TextBox_hiduke_hi27.ReadOnly = True
        Me.TextBox_hiduke_hi27.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi27.TabIndex = 3140
        Me.TextBox_hiduke_hi27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi26
        '
        Me.TextBox_hiduke_hi26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi26.Location = New System.Drawing.Point(96, 124)
        Me.TextBox_hiduke_hi26.Multiline = True
        Me.TextBox_hiduke_hi26.Name = "TextBox_hiduke_hi26"
        Me.TextBox_hiduke_hi26.ReadOnly = True
        Me.TextBox_hiduke_hi26.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi26.TabIndex = 3139
        Me.TextBox_hiduke_hi26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi25
        '
        Me.TextBox_hiduke_hi25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi25.Location = New System.Drawing.Point(75, 124)
        Me.TextBox_hiduke_hi25.Multiline = True
        Me.TextBox_hiduke_hi25.Name = "TextBox_hiduke_hi25"
        Me.TextBox_hiduke_hi25.ReadOnly = True
        Me.TextBox_hiduke_hi25.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi25.TabIndex = 3138
        Me.TextBox_hiduke_hi25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi24
        '
        Me.TextBox_hiduke_hi24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi24.Location = New System.Drawing.Point(54, 124)
        Me.TextBox_hiduke_hi24.Multiline = True
        Me.TextBox_hiduke_hi24.Name = "TextBox_hiduke_hi24"
        Me.TextBox_hiduke_hi24.ReadOnly = True
        Me.TextBox_hiduke_hi24.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi24.TabIndex = 3137
        Me.TextBox_hiduke_hi24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi23
        '
        Me.TextBox_hiduke_hi23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi23.Location = New System.Drawing.Point(33, 124)
        Me.TextBox_hiduke_hi23.Multiline = True
        Me.TextBox_hiduke_hi23.Name = "TextBox_hiduke_hi23"
        Me.TextBox_hiduke_hi23.ReadOnly = True
        Me.TextBox_hiduke_hi23.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi23.TabIndex = 3136
        Me.TextBox_hiduke_hi23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi22
        '
        Me.TextBox_hiduke_hi22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi22.Location = New System.Drawing.Point(12, 124)
        Me.TextBox_hiduke_hi22.Multiline = True
        Me.TextBox_hiduke_hi22.Name = "TextBox_hiduke_hi22"
        Me.TextBox_hiduke_hi22.ReadOnly = True
        Me.TextBox_hiduke_hi22.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi22.TabIndex = 3135
        Me.TextBox_hiduke_hi22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi21
        '
        Me.TextBox_hiduke_hi21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi21.Location = New System.Drawing.Point(138, 103)
        Me.TextBox_hiduke_hi21.Multiline = True
        Me.TextBox_hiduke_hi21.Name = "TextBox_hiduke_hi21"
        Me.TextBox_hiduke_hi21.ReadOnly = True
        Me.TextBox_hiduke_hi21.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi21.TabIndex = 3134
        Me.TextBox_hiduke_hi21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi20
        '
        Me.TextBox_hiduke_hi20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi20.Location = New System.Drawing.Point(117, 103)
        Me.TextBox_hiduke_hi20.Multiline = True
        Me.TextBox_hiduke_hi20.Name = "TextBox_hiduke_hi20"
        Me.TextBox_hiduke_hi20.ReadOnly = True
        Me.TextBox_hiduke_hi20.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi20.TabIndex = 3133
        Me.TextBox_hiduke_hi20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi19
        '
        Me.TextBox_hiduke_hi19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi19.Location = New System.Drawing.Point(96, 103)
        Me.TextBox_hiduke_hi19.Multiline = True
        Me.TextBox_hiduke_hi19.Name = "TextBox_hiduke_hi19"
        Me.TextBox_hiduke_hi19.ReadOnly = True
        Me.TextBox_hiduke_hi19.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi19.TabIndex = 3132
        Me.TextBox_hiduke_hi19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi18
        '
        Me.TextBox_hiduke_hi18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi18.Location = New System.Drawing.Point(75, 103)
        Me.TextBox_hiduke_hi18.Multiline = True
        Me.TextBox_hiduke_hi18.Name = "TextBox_hiduke_hi18"
        Me.TextBox_hiduke_hi18.ReadOnly = True
        Me.TextBox_hiduke_hi18.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi18.TabIndex = 3131
        Me.TextBox_hiduke_hi18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi17
        '
        Me.TextBox_hiduke_hi17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi17.Location = New System.Drawing.Point(54, 103)
        Me.TextBox_hiduke_hi17.Multiline = True
        Me.TextBox_hiduke_hi17.Name = "TextBox_hiduke_hi17"
        Me.TextBox_hiduke_hi17.ReadOnly = True
        Me.TextBox_hiduke_hi17.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi17.TabIndex = 3130
        Me.TextBox_hiduke_hi17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi16
        '
        Me.TextBox_hiduke_hi16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi16.Location = New System.Drawing.Point(33, 103)
        Me.TextBox_hiduke_hi16.Multiline = True
        Me.TextBox_hiduke_hi16.Name = "TextBox_hiduke_hi16"
        Me.TextBox_hiduke_hi16.ReadOnly = True
        Me.TextBox_hiduke_hi16.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi16.TabIndex = 3129
        Me.TextBox_hiduke_hi16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi15
        '
        Me.TextBox_hiduke_hi15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi15.Location = New System.Drawing.Point(12, 103)
        Me.TextBox_hiduke_hi15.Multiline = True
        Me.TextBox_hiduke_hi15.Name = "TextBox_hiduke_hi15"
        Me.TextBox_hiduke_hi15.ReadOnly = True
        Me.TextBox_hiduke_hi15.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi15.TabIndex = 3128
        Me.TextBox_hiduke_hi15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi14
        '
        Me.TextBox_hiduke_hi14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi14.Location = New System.Drawing.Point(138, 82)
        Me.TextBox_hiduke_hi14.Multiline = True
        Me.TextBox_hiduke_hi14.Name = "TextBox_hiduke_hi14"
        Me.TextBox_hiduke_hi14.ReadOnly = True
        Me.TextBox_hiduke_hi14.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi14.TabIndex = 3127
        Me.TextBox_hiduke_hi14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi13
        '
        Me.TextBox_hiduke_hi13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi13.Location = New System.Drawing.Point(117, 82)
        Me.TextBox_hiduke_hi13.Multiline = True
        Me.TextBox_hiduke_hi13.Name = "TextBox_hiduke_hi13"
        Me.TextBox_hiduke_hi13.ReadOnly = True
        Me.TextBox_hiduke_hi13.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi13.TabIndex = 3126
        Me.TextBox_hiduke_hi13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi12
        '
        Me.TextBox_hiduke_hi12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi12.Location = New System.Drawing.Point(96, 82)
        Me.TextBox_hiduke_hi12.Multiline = True
        Me.TextBox_hiduke_hi12.Name = "TextBox_hiduke_hi12"
        Me.TextBox_hiduke_hi12.ReadOnly = True
        Me.TextBox_hiduke_hi12.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi12.TabIndex = 3125
        Me.TextBox_hiduke_hi12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi11
        '
        Me.TextBox_hiduke_hi11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi11.Location = New System.Drawing.Point(75, 82)
        Me.TextBox_hiduke_hi11.Multiline = True
        Me.TextBox_hiduke_hi11.Name = "TextBox_hiduke_hi11"
        Me.TextBox_hiduke_hi11.ReadOnly = True
        Me.TextBox_hiduke_hi11.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi11.TabIndex = 3124
        Me.TextBox_hiduke_hi11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi10
        '
        Me.TextBox_hiduke_hi10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi10.Location = New System.Drawing.Point(54, 82)
        Me.TextBox_hiduke_hi10.Multiline = True
        Me.TextBox_hiduke_hi10.Name = "TextBox_hiduke_hi10"
        Me.TextBox_hiduke_hi10.ReadOnly = True
        Me.TextBox_hiduke_hi10.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi10.TabIndex = 3123
        Me.TextBox_hiduke_hi10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi9
        '
        Me.TextBox_hiduke_hi9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi9.Location = New System.Drawing.Point(33, 82)
        Me.TextBox_hiduke_hi9.Multiline = True
        Me.TextBox_hiduke_hi9.Name = "TextBox_hiduke_hi9"
        Me.TextBox_hiduke_hi9.ReadOnly = True
        Me.TextBox_hiduke_hi9.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi9.TabIndex = 3122
        Me.TextBox_hiduke_hi9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi8
        '
        Me.TextBox_hiduke_hi8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi8.Location = New System.Drawing.Point(12, 82)
        Me.TextBox_hiduke_hi8.Multiline = True
        Me.TextBox_hiduke_hi8.Name = "TextBox_hiduke_hi8"
        Me.TextBox_hiduke_hi8.ReadOnly = True
        Me.TextBox_hiduke_hi8.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi8.TabIndex = 3121
        Me.TextBox_hiduke_hi8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi7
        '
        Me.TextBox_hiduke_hi7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi7.Location = New System.Drawing.Point(138, 61)
        Me.TextBox_hiduke_hi7.Multiline = True
        Me.TextBox_hiduke_hi7.Name = "TextBox_hiduke_hi7"
        Me.TextBox_hiduke_hi7.ReadOnly = True
        Me.TextBox_hiduke_hi7.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi7.TabIndex = 3120
        Me.TextBox_hiduke_hi7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi6
        '
        Me.TextBox_hiduke_hi6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi6.Location = New System.Drawing.Point(117, 61)
        Me.TextBox_hiduke_hi6.Multiline = True
        Me.TextBox_hiduke_hi6.Name = "TextBox_hiduke_hi6"
        Me.TextBox_hiduke_hi6.ReadOnly = True
        Me.TextBox_hiduke_hi6.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi6.TabIndex = 3119
        Me.TextBox_hiduke_hi6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi5
        '
        Me.TextBox_hiduke_hi5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi5.Location = New System.Drawing.Point(96, 61)
        Me.TextBox_hiduke_hi5.Multiline = True
        Me.TextBox_hiduke_hi5.Name = "TextBox_hiduke_hi5"
        Me.TextBox_hiduke_hi5.ReadOnly = True
        Me.TextBox_hiduke_hi5.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi5.TabIndex = 3118
        Me.TextBox_hiduke_hi5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi4
        '
        Me.TextBox_hiduke_hi4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi4.Location = New System.Drawing.Point(75, 61)
        Me.TextBox_hiduke_hi4.Multiline = True
        Me.TextBox_hiduke_hi4.Name = "TextBox_hiduke_hi4"
        Me.TextBox_hiduke_hi4.ReadOnly = True
        Me.TextBox_hiduke_hi4.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi4.TabIndex = 3117
        Me.TextBox_hiduke_hi4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi3
        '
        Me.TextBox_hiduke_hi3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi3.Location = New System.Drawing.Point(54, 61)
        Me.TextBox_hiduke_hi3.Multiline = True
        Me.TextBox_hiduke_hi3.Name = "TextBox_hiduke_hi3"
        Me.TextBox_hiduke_hi3.ReadOnly = True
        Me.TextBox_hiduke_hi3.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi3.TabIndex = 3116
        Me.TextBox_hiduke_hi3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi2
        '
        Me.TextBox_hiduke_hi2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi2.Location = New System.Drawing.Point(33, 61)
        Me.TextBox_hiduke_hi2.Multiline = True
        Me.TextBox_hiduke_hi2.Name = "TextBox_hiduke_hi2"
        Me.TextBox_hiduke_hi2.ReadOnly = True
        Me.TextBox_hiduke_hi2.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi2.TabIndex = 3115
        Me.TextBox_hiduke_hi2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke_hi1
        '
        Me.TextBox_hiduke_hi1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke_hi1.Location = New System.Drawing.Point(12, 61)
        Me.TextBox_hiduke_hi1.Multiline = True
        Me.TextBox_hiduke_hi1.Name = "TextBox_hiduke_hi1"
        Me.TextBox_hiduke_hi1.ReadOnly = True
        Me.TextBox_hiduke_hi1.Size = New System.Drawing.Size(21, 21)
        Me.TextBox_hiduke_hi1.TabIndex = 3114
        Me.TextBox_hiduke_hi1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ContextMenuStrip_hiduke_syukei_end_hiduke
        '
        Me.ContextMenuStrip_hiduke_syukei_end_hiduke.Name = "ContextMenuStrip_hiduke_syukei_end_hiduke"
        Me.ContextMenuStrip_hiduke_syukei_end_hiduke.Size = New System.Drawing.Size(61, 4)
        '
        'Button_saidai
        '
        Me.Button_saidai.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_saidai.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_saidai.ForeColor = System.Drawing.Color.White
        Me.Button_saidai.Location = New System.Drawing.Point(48, 255)
        Me.Button_saidai.Name = "Button_saidai"
        Me.Button_saidai.Size = New System.Drawing.Size(111, 25)
        Me.Button_saidai.TabIndex = 3169
        Me.Button_saidai.Text = "最大"
        Me.Button_saidai.UseVisualStyleBackColor = False
        '
        'hibetsu_syukei_end_hiduke
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(174, 291)
        Me.Controls.Add(Me.Button_saidai)
        Me.Controls.Add(Me.Button_sengetsu)
        Me.Controls.Add(Me.Button_raigetsu)
        Me.Controls.Add(Me.Label_tsuki)
        Me.Controls.Add(Me.TextBox_hiduke_tsuki)
        Me.Controls.Add(Me.Label_nen)
        Me.Controls.Add(Me.Label_youbi7)
        Me.Controls.Add(Me.Label_youbi6)
        Me.Controls.Add(Me.Label_youbi5)
        Me.Controls.Add(Me.Label_youbi4)
        Me.Controls.Add(Me.Label_youbi3)
        Me.Controls.Add(Me.Label_youbi2)
        Me.Controls.Add(Me.Label_youbi1)
        Me.Controls.Add(Me.TextBox_hiduke_nen)
        Me.Controls.Add(Me.TextBox_hiduke_hi42)
        Me.Controls.Add(Me.TextBox_hiduke_hi41)
        Me.Controls.Add(Me.TextBox_hiduke_hi40)
        Me.Controls.Add(Me.TextBox_hiduke_hi39)
        Me.Controls.Add(Me.TextBox_hiduke_hi38)
        Me.Controls.Add(Me.TextBox_hiduke_hi37)
        Me.Controls.Add(Me.TextBox_hiduke_hi36)
        Me.Controls.Add(Me.TextBox_hiduke_hi35)
        Me.Controls.Add(Me.TextBox_hiduke_hi34)
        Me.Controls.Add(Me.TextBox_hiduke_hi33)
        Me.Controls.Add(Me.TextBox_hiduke_hi32)
        Me.Controls.Add(Me.TextBox_hiduke_hi31)
        Me.Controls.Add(Me.TextBox_hiduke_hi30)
        Me.Controls.Add(Me.TextBox_hiduke_hi29)
        Me.Controls.Add(Me.TextBox_hiduke_hi28)
        Me.Controls.Add(Me.TextBox_hiduke_hi27)
        Me.Controls.Add(Me.TextBox_hiduke_hi26)
        Me.Controls.Add(Me.TextBox_hiduke_hi25)
        Me.Controls.Add(Me.TextBox_hiduke_hi24)
        Me.Controls.Add(Me.TextBox_hiduke_hi23)
        Me.Controls.Add(Me.TextBox_hiduke_hi22)
        Me.Controls.Add(Me.TextBox_hiduke_hi21)
        Me.Controls.Add(Me.TextBox_hiduke_hi20)
        Me.Controls.Add(Me.TextBox_hiduke_hi19)
        Me.Controls.Add(Me.TextBox_hiduke_hi18)
        Me.Controls.Add(Me.TextBox_hiduke_hi17)
        Me.Controls.Add(Me.TextBox_hiduke_hi16)
        Me.Controls.Add(Me.TextBox_hiduke_hi15)
        Me.Controls.Add(Me.TextBox_hiduke_hi14)
        Me.Controls.Add(Me.TextBox_hiduke_hi13)
        Me.Controls.Add(Me.TextBox_hiduke_hi12)
        Me.Controls.Add(Me.TextBox_hiduke_hi11)
        Me.Controls.Add(Me.TextBox_hiduke_hi10)
        Me.Controls.Add(Me.TextBox_hiduke_hi9)
        Me.Controls.Add(Me.TextBox_hiduke_hi8)
        Me.Controls.Add(Me.TextBox_hiduke_hi7)
        Me.Controls.Add(Me.TextBox_hiduke_hi6)
        Me.Controls.Add(Me.TextBox_hiduke_hi5)
        Me.Controls.Add(Me.TextBox_hiduke_hi4)
        Me.Controls.Add(Me.TextBox_hiduke_hi3)
        Me.Controls.Add(Me.TextBox_hiduke_hi2)
        Me.Controls.Add(Me.TextBox_hiduke_hi1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "hibetsu_syukei_end_hiduke"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "終了日付選択"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_sengetsu As System.Windows.Forms.Button
    Friend WithEvents Button_raigetsu As System.Windows.Forms.Button
    Friend WithEvents Label_tsuki As System.Windows.Forms.Label
    Friend WithEvents TextBox_hiduke_tsuki As System.Windows.Forms.TextBox
    Friend WithEvents Label_nen As System.Windows.Forms.Label
    Friend WithEvents Label_youbi7 As System.Windows.Forms.Label
    Friend WithEvents Label_youbi6 As System.Windows.Forms.Label
    Friend WithEvents Label_youbi5 As System.Windows.Forms.Label
    Friend WithEvents Label_youbi4 As System.Windows.Forms.Label
    Friend WithEvents Label_youbi3 As System.Windows.Forms.Label
    Friend WithEvents Label_youbi2 As System.Windows.Forms.Label
    Friend WithEvents Label_youbi1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_hiduke_nen As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke_hi1 As System.Windows.Forms.TextBox
    Friend WithEvents ContextMenuStrip_hiduke_syukei_end_hiduke As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Button_saidai As System.Windows.Forms.Button
End Class
