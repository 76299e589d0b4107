<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class settei
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(settei))
        Me.ContextMenuStrip_settei = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TextBox_syushikubun3 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun4 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun5 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun6 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun7 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun8 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun9 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun1 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun1 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun9 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun8 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun7 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun6 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun5 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun4 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun3 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun2 = New System.Windows.Forms.TextBox()
        Me.Label_syushikubun = New System.Windows.Forms.Label()
        Me.Label_kisyukubun = New System.Windows.Forms.Label()
        Me.Button_syushikubun_syokichi = New System.Windows.Forms.Button()
        Me.Button_kisyukubun_syokichi = New System.Windows.Forms.Button()
        Me.Label_msg = New System.Windows.Forms.Label()
        Me.Button_syuryou = New System.Windows.Forms.Button()
        Me.TextBox_syushikubun2 = New System.Windows.Forms.TextBox()
        Me.Button_hp = New System.Windows.Forms.Button()
        Me.Button_csv = New System.Windows.Forms.Button()
        Me.Button_syokika = New System.Windows.Forms.Button()
        Me.Button_toiawase = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ContextMenuStrip_settei
        '
        Me.ContextMenuStrip_settei.Name = "ContextMenuStrip_settei"
        Me.ContextMenuStrip_settei.Size = New System.Drawing.Size(61, 4)
        '
        'TextBox_syushikubun3
        '
        Me.TextBox_syushikubun3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun3.ContextMenuStrip = Me.ContextMenuStrip_settei
        Me.TextBox_syushikubun3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox_syushikubun3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_syushikubun3.Location = New System.Drawing.Point(12, 161)
        Me.TextBox_syushikubun3.MaxLength = 100
        Me.TextBox_syushikubun3.Multiline = True
        Me.TextBox_syushikubun3.Name = "TextBox_syushikubun3"
        Me.TextBox_syushikubun3.Size = New System.Drawing.Size(200, 21)
        Me.TextBox_syushikubun3.TabIndex = 1102
        '
        'TextBox_syushikubun4
        '
        Me.TextBox_syushikubun4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun4.ContextMenuStrip = Me.ContextMenuStrip_settei
        Me.TextBox_syushikubun4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_syushikubun4.Location = New System.Drawing.Point(12, 182)
        Me.TextBox_syushikubun4.MaxLength = 100
        Me.TextBox_syushikubun4.Multiline = True
        Me.TextBox_syushikubun4.Name = "TextBox_syushikubun4"
        Me.TextBox_syushikubun4.Size = New System.Drawing.Size(200, 21)
        Me.TextBox_syushikubun4.TabIndex = 1103
        '
        'TextBox_syushikubun5
        '
        Me.TextBox_syushikubun5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun5.ContextMenuStrip = Me.ContextMenuStrip_settei
        Me.TextBox_syushikubun5.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_syushikubun5.Location = New System.Drawing.Point(12, 203)
        Me.TextBox_syushikubun5.MaxLength = 100
        Me.TextBox_syushikubun5.Multiline = True
        Me.TextBox_syushikubun5.Name = "TextBox_syushikubun5"
        Me.TextBox_syushikubun5.Size = New System.Drawing.Size(200, 21)
        Me.TextBox_syushikubun5.TabIndex = 1104
        '
        'TextBox_syushikubun6
        '
        Me.TextBox_syushikubun6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun6.ContextMenuStrip = Me.ContextMenuStrip_settei
        Me.TextBox_syushikubun6.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_syushikubun6.Location = New System.Drawing.Point(12, 224)
        Me.TextBox_syushikubun6.MaxLength = 100
        Me.TextBox_syushikubun6.Multiline = True
        Me.TextBox_syushikubun6.Name = "TextBox_syushikubun6"
        Me.TextBox_syushikubun6.Size = New System.Drawing.Size(200, 21)
        Me.TextBox_syushikubun6.TabIndex = 1105
        '
        'TextBox_syushikubun7
        '
        Me.TextBox_syushikubun7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun7.ContextMenuStrip = Me.ContextMenuStrip_settei
        Me.TextBox_syushikubun7.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_syushikubun7.Location = New System.Drawing.Point(12, 245)
        Me.TextBox_syushikubun7.MaxLength = 100
        Me.TextBox_syushikubun7.Multiline = True
        Me.TextBox_syushikubun7.Name = "TextBox_syushikubun7"
        Me.TextBox_syushikubun7.Size = New System.Drawing.Size(200, 21)
        Me.TextBox_syushikubun7.TabIndex = 1106
        '
        'TextBox_syushikubun8
        '
        Me.TextBox_syushikubun8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun8.ContextMenuStrip = Me.ContextMenuStrip_settei
        Me.TextBox_syushikubun8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_syushikubun8.Location = New System.Drawing.Point(12, 266)
        Me.TextBox_syushikubun8.MaxLength = 100
        Me.TextBox_syushikubun8.Multiline = True
        Me.TextBox_syushikubun8.Name = "TextBox_syushikubun8"
        Me.TextBox_syushikubun8.Size = New System.Drawing.Size(200, 21)
        Me.TextBox_syushikubun8.TabIndex = 1107
        '
        'TextBox_syushikubun9
        '
        Me.TextBox_syushikubun9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun9.ContextMenuStrip = Me.ContextMenuStrip_settei
        Me.TextBox_syushikubun9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_syushikubun9.Location = New System.Drawing.Point(12, 287)
        Me.TextBox_syushikubun9.MaxLength = 100
        Me.TextBox_syushikubun9.Multiline = True
        Me.TextBox_syushikubun9.Name = "TextBox_syushikubun9"
        Me.TextBox_syushikubun9.Size = New System.Drawing.Size(200, 21)
        Me.TextBox_syushikubun9.TabIndex = 1108
        '
        'TextBox_syushikubun1
        '
        Me.TextBox_syushikubun1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun1.ContextMenuStrip = Me.ContextMenuStrip_settei
        Me.TextBox_syushikubun1.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_syushikubun1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_syushikubun1.Location = New System.Drawing.Point(12, 119)
        Me.TextBox_syushikubun1.MaxLength = 100
        Me.TextBox_syushikubun1.Multiline = True
        Me.TextBox_syushikubun1.Name = "TextBox_syushikubun1"
        Me.TextBox_syushikubun1.Size = New System.Drawing.Size(200, 21)
        Me.TextBox_syushikubun1.TabIndex = 1109
        '
        'TextBox_kisyukubun1
        '
        Me.TextBox_kisyukubun1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun1.ContextMenuStrip = Me.ContextMenuStrip_settei
        Me.TextBox_kisyukubun1.ForeColor = System.Drawing.Color.Aqua
        Me.TextBox_kisyukubun1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun1.Location = New System.Drawing.Point(212, 119)
        Me.TextBox_kisyukubun1.MaxLength = 100
        Me.TextBox_kisyukubun1.Multiline = True
        Me.TextBox_kisyukubun1.Name = "TextBox_kisyukubun1"
        Me.TextBox_kisyukubun1.Size = New System.Drawing.Size(200, 21)
        Me.TextBox_kisyukubun1.TabIndex = 1209
        '
        'TextBox_kisyukubun9
        '
        Me.TextBox_kisyukubun9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun9.ContextMenuStrip = Me.ContextMenuStrip_settei
        Me.TextBox_kisyukubun9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun9.Location = New System.Drawing.Point(212, 287)
        Me.TextBox_kisyukubun9.MaxLength = 100
        Me.TextBox_kisyukubun9.Multiline = True
        Me.TextBox_kisyukubun9.Name = "TextBox_kisyukubun9"
        Me.TextBox_kisyukubun9.Size = New System.Drawing.Size(200, 21)
        Me.TextBox_kisyukubun9.TabIndex = 1208
        '
        'TextBox_kisyukubun8
        '
        Me.TextBox_kisyukubun8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun8.ContextMenuStrip = Me.ContextMenuStrip_settei
        Me.TextBox_kisyukubun8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun8.Location = New System.Drawing.Point(212, 266)
        Me.TextBox_kisyukubun8.MaxLength = 100
        Me.TextBox_kisyukubun8.Multiline = True
        Me.TextBox_kisyukubun8.Name = "TextBox_kisyukubun8"
        Me.TextBox_kisyukubun8.Size = New System.Drawing.Size(200, 21)
        Me.TextBox_kisyukubun8.TabIndex = 1207
        '
        'TextBox_kisyukubun7
        '
        Me.TextBox_kisyukubun7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun7.ContextMenuStrip = Me.ContextMenuStrip_settei
        Me.TextBox_kisyukubun7.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun7.Location = New System.Drawing.Point(212, 245)
        Me.TextBox_kisyukubun7.MaxLength = 100
        Me.TextBox_kisyukubun7.Multiline = True
        Me.TextBox_kisyukubun7.Name = "TextBox_kisyukubun7"
        Me.TextBox_kisyukubun7.Size = New System.Drawing.Size(200, 21)
        Me.TextBox_kisyukubun7.TabIndex = 1206
        '
        'TextBox_kisyukubun6
        '
        Me.TextBox_kisyukubun6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun6.ContextMenuStrip = Me.ContextMenuStrip_settei
        Me.TextBox_kisyukubun6.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun6.Location = New System.Drawing.Point(212, 224)
        Me.TextBox_kisyukubun6.MaxLength = 100
        Me.TextBox_kisyukubun6.Multiline = True
        Me.TextBox_kisyukubun6.Name = "TextBox_kisyukubun6"
        Me.TextBox_kisyukubun6.Size = New System.Drawing.Size(200, 21)
        Me.TextBox_kisyukubun6.TabIndex = 1205
        '
        'TextBox_kisyukubun5
        '
        Me.TextBox_kisyukubun5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun5.ContextMenuStrip = Me.ContextMenuStrip_settei
        Me.TextBox_kisyukubun5.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun5.Location = New System.Drawing.Point(212, 203)
        Me.TextBox_kisyukubun5.MaxLength = 100
        Me.TextBox_kisyukubun5.Multiline = True
        Me.TextBox_kisyukubun5.Name = "TextBox_kisyukubun5"
        Me.TextBox_kisyukubun5.Size = New System.Drawing.Size(200, 21)
        Me.TextBox_kisyukubun5.TabIndex = 1204
        '
        'TextBox_kisyukubun4
        '
        Me.TextBox_kisyukubun4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun4.ContextMenuStrip = Me.ContextMenuStrip_settei
        Me.TextBox_kisyukubun4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun4.Location = New System.Drawing.Point(212, 182)
        Me.TextBox_kisyukubun4.MaxLength = 100
        Me.TextBox_kisyukubun4.Multiline = True
        Me.TextBox_kisyukubun4.Name = "TextBox_kisyukubun4"
        Me.TextBox_kisyukubun4.Size = New System.Drawing.Size(200, 21)
        Me.TextBox_kisyukubun4.TabIndex = 1203
        '
        'TextBox_kisyukubun3
        '
        Me.TextBox_kisyukubun3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun3.ContextMenuStrip = Me.ContextMenuStrip_settei
        Me.TextBox_kisyukubun3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun3.Location = New System.Drawing.Point(212, 161)
        Me.TextBox_kisyukubun3.MaxLength = 100
        Me.TextBox_kisyukubun3.Multiline = True
        Me.TextBox_kisyukubun3.Name = "TextBox_kisyukubun3"
        Me.TextBox_kisyukubun3.Size = New System.Drawing.Size(200, 21)
        Me.TextBox_kisyukubun3.TabIndex = 1202
        '
        'TextBox_kisyukubun2
        '
        Me.TextBox_kisyukubun2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun2.ContextMenuStrip = Me.ContextMenuStrip_settei
        Me.TextBox_kisyukubun2.ForeColor = System.Drawing.Color.Lime
        Me.TextBox_kisyukubun2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun2.Location = New System.Drawing.Point(212, 140)
        Me.TextBox_kisyukubun2.MaxLength = 100
        Me.TextBox_kisyukubun2.Multiline = True
        Me.TextBox_kisyukubun2.Name = "TextBox_kisyukubun2"
        Me.TextBox_kisyukubun2.Size = New System.Drawing.Size(200, 21)
        Me.TextBox_kisyukubun2.TabIndex = 1201
        '
        'Label_syushikubun
        '
        Me.Label_syushikubun.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_syushikubun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_syushikubun.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_syushikubun.ForeColor = System.Drawing.Color.Cyan
        Me.Label_syushikubun.Location = New System.Drawing.Point(12, 98)
        Me.Label_syushikubun.Name = "Label_syushikubun"
        Me.Label_syushikubun.Size = New System.Drawing.Size(200, 21)
        Me.Label_syushikubun.TabIndex = 31
        Me.Label_syushikubun.Text = "収支区分"
        Me.Label_syushikubun.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_kisyukubun
        '
        Me.Label_kisyukubun.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_kisyukubun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_kisyukubun.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_kisyukubun.ForeColor = System.Drawing.Color.Cyan
        Me.Label_kisyukubun.Location = New System.Drawing.Point(212, 98)
        Me.Label_kisyukubun.Name = "Label_kisyukubun"
        Me.Label_kisyukubun.Size = New System.Drawing.Size(200, 21)
        Me.Label_kisyukubun.TabIndex = 32
        Me.Label_kisyukubun.Text = "機種区分"
        Me.Label_kisyukubun.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_syushikubun_syokichi
        '
        Me.Button_syushikubun_syokichi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_syushikubun_syokichi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_syushikubun_syokichi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_syushikubun_syokichi.ForeColor = System.Drawing.Color.White
        Me.Button_syushikubun_syokichi.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_syushikubun_syokichi.Location = New System.Drawing.Point(101, 314)
        Me.Button_syushikubun_syokichi.Name = "Button_syushikubun_syokichi"
        Me.Button_syushikubun_syokichi.Size = New System.Drawing.Size(111, 25)
        Me.Button_syushikubun_syokichi.TabIndex = 1111
        Me.Button_syushikubun_syokichi.Text = "初期値"
        Me.Button_syushikubun_syokichi.UseVisualStyleBackColor = False
        '
        'Button_kisyukubun_syokichi
        '
        Me.Button_kisyukubun_syokichi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_kisyukubun_syokichi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_kisyukubun_syokichi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_kisyukubun_syokichi.ForeColor = System.Drawing.Color.White
        Me.Button_kisyukubun_syokichi.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_kisyukubun_syokichi.Location = New System.Drawing.Point(301, 314)
        Me.Button_kisyukubun_syokichi.Name = "Button_kisyukubun_syokichi"
        Me.Button_kisyukubun_syokichi.Size = New System.Drawing.Size(111, 25)
        Me.Button_kisyukubun_syokichi.TabIndex = 1211
        Me.Button_kisyukubun_syokichi.Text = "初期値"
        Me.Button_kisyukubun_syokichi.UseVisualStyleBackColor = False
        '
        'Label_msg
        '
        Me.Label_msg.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_msg.ForeColor = System.Drawing.Color.Yellow
        Me.Label_msg.Location = New System.Drawing.Point(12, 612)
        Me.Label_msg.Name = "Label_msg"
        Me.Label_msg.Size = New System.Drawing.Size(889, 21)
        Me.Label_msg.TabIndex = 1144
        Me.Label_msg.Text = "メッセージ表示"
        Me.Label_msg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_syuryou
        '
        Me.Button_syuryou.BackColor = System.Drawing.Color.Red
        Me.Button_syuryou.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_syuryou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_syuryou.ForeColor = System.Drawing.Color.White
        Me.Button_syuryou.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_syuryou.Location = New System.Drawing.Point(12, 12)
        Me.Button_syuryou.Name = "Button_syuryou"
        Me.Button_syuryou.Size = New System.Drawing.Size(111, 25)
        Me.Button_syuryou.TabIndex = 1401
        Me.Button_syuryou.Text = "設定終了"
        Me.Button_syuryou.UseVisualStyleBackColor = False
        '
        'TextBox_syushikubun2
        '
        Me.TextBox_syushikubun2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun2.ContextMenuStrip = Me.ContextMenuStrip_settei
        Me.TextBox_syushikubun2.ForeColor = System.Drawing.Color.Fuchsia
        Me.TextBox_syushikubun2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_syushikubun2.Location = New System.Drawing.Point(12, 140)
        Me.TextBox_syushikubun2.MaxLength = 100
        Me.TextBox_syushikubun2.Multiline = True
        Me.TextBox_syushikubun2.Name = "TextBox_syushikubun2"
        Me.TextBox_syushikubun2.Size = New System.Drawing.Size(200, 21)
        Me.TextBox_syushikubun2.TabIndex = 1101
        '
        'Button_hp
        '
        Me.Button_hp.BackColor = System.Drawing.Color.Magenta
        Me.Button_hp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_hp.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_hp.ForeColor = System.Drawing.Color.White
        Me.Button_hp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_hp.Location = New System.Drawing.Point(123, 12)
        Me.Button_hp.Name = "Button_hp"
        Me.Button_hp.Size = New System.Drawing.Size(111, 25)
        Me.Button_hp.TabIndex = 1402
        Me.Button_hp.Text = "ホームページ"
        Me.Button_hp.UseVisualStyleBackColor = False
        '
        'Button_csv
        '
        Me.Button_csv.BackColor = System.Drawing.Color.Magenta
        Me.Button_csv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_csv.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_csv.ForeColor = System.Drawing.Color.White
        Me.Button_csv.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_csv.Location = New System.Drawing.Point(234, 12)
        Me.Button_csv.Name = "Button_csv"
        Me.Button_csv.Size = New System.Drawing.Size(111, 25)
        Me.Button_csv.TabIndex = 1403
        Me.Button_csv.Text = "収支CSV出力"
        Me.Button_csv.UseVisualStyleBackColor = False
        '
        'Button_syokika
        '
        Me.Button_syokika.BackColor = System.Drawing.Color.Fuchsia
        Me.Button_syokika.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_syokika.ForeColor = System.Drawing.Color.White
        Me.Button_syokika.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_syokika.Location = New System.Drawing.Point(345, 12)
        Me.Button_syokika.Name = "Button_syokika"
        Me.Button_syokika.Size = New System.Drawing.Size(111, 25)
        Me.Button_syokika.TabIndex = 4069
        Me.Button_syokika.Text = "初期化"
        Me.Button_syokika.UseVisualStyleBackColor = False
        '
        'Button_toiawase
        '
        Me.Button_toiawase.BackColor = System.Drawing.Color.Fuchsia
        Me.Button_toiawase.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_toiawase.ForeColor = System.Drawing.Color.White
        Me.Button_toiawase.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_toiawase.Location = New System.Drawing.Point(456, 12)
        Me.Button_toiawase.Name = "Button_toiawase"
        Me.Button_toiawase.Size = New System.Drawing.Size(111, 25)
        Me.Button_toiawase.TabIndex = 4093
        Me.Button_toiawase.Text = "問い合わせ"
        Me.Button_toiawase.UseVisualStyleBackColor = False
        '
        'settei
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1008, 641)
        Me.ContextMenuStrip = Me.ContextMenuStrip_settei
        Me.Controls.Add(Me.Button_toiawase)
        Me.Controls.Add(Me.Button_syokika)
        Me.Controls.Add(Me.Button_csv)
        Me.Controls.Add(Me.Button_hp)
        Me.Controls.Add(Me.Button_syuryou)
        Me.Controls.Add(Me.Label_msg)
        Me.Controls.Add(Me.Button_kisyukubun_syokichi)
        Me.Controls.Add(Me.Button_syushikubun_syokichi)
        Me.Controls.Add(Me.Label_kisyukubun)
        Me.Controls.Add(Me.Label_syushikubun)
        Me.Controls.Add(Me.TextBox_kisyukubun1)
        Me.Controls.Add(Me.TextBox_kisyukubun9)
        Me.Controls.Add(Me.TextBox_kisyukubun8)
        Me.Controls.Add(Me.TextBox_kisyukubun7)
        Me.Controls.Add(Me.TextBox_kisyukubun6)
        Me.Controls.Add(Me.TextBox_kisyukubun5)
        Me.Controls.Add(Me.TextBox_kisyukubun4)
        Me.Controls.Add(Me.TextBox_kisyukubun3)
        Me.Controls.Add(Me.TextBox_kisyukubun2)
        Me.Controls.Add(Me.TextBox_syushikubun1)
        Me.Controls.Add(Me.TextBox_syushikubun9)
        Me.Controls.Add(Me.TextBox_syushikubun8)
        Me.Controls.Add(Me.TextBox_syushikubun7)
        Me.Controls.Add(Me.TextBox_syushikubun6)
        Me.Controls.Add(Me.TextBox_syushikubun5)
        Me.Controls.Add(Me.TextBox_syushikubun4)
        Me.Controls.Add(Me.TextBox_syushikubun3)
        Me.Controls.Add(Me.TextBox_syushikubun2)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "settei"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "設定"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox_syushikubun3 As TextBox
    Friend WithEvents TextBox_syushikubun4 As TextBox
    Friend WithEvents TextBox_syushikubun5 As TextBox
    Friend WithEvents TextBox_syushikubun6 As TextBox
    Friend WithEvents TextBox_syushikubun7 As TextBox
    Friend WithEvents TextBox_syushikubun8 As TextBox
    Friend WithEvents TextBox_syushikubun9 As TextBox
    Friend WithEvents TextBox_syushikubun1 As TextBox
    Friend WithEvents TextBox_kisyukubun1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun2 As System.Windows.Forms.TextBox
    Friend WithEvents Label_syushikubun As System.Windows.Forms.Label
    Friend WithEvents Label_kisyukubun As System.Windows.Forms.Label
    Friend WithEvents Button_syushikubun_syokichi As System.Windows.Forms.Button
    Friend WithEvents Button_kisyukubun_syokichi As System.Windows.Forms.Button
    Friend WithEvents Label_msg As System.Windows.Forms.Label
    Friend WithEvents Button_syuryou As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip_settei As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TextBox_syushikubun2 As TextBox
    Friend WithEvents Button_hp As System.Windows.Forms.Button
    Friend WithEvents Button_csv As System.Windows.Forms.Button
    Friend WithEvents Button_syokika As Button
    Friend WithEvents Button_toiawase As Button
End Class
