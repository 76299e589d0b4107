Partial Class syushi_nyuryoku
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。




    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'TextBox_syushikubun15
        '
        Me.TextBox_syushikubun15.Location = New System.Drawing.Point(179, 410)
        Me.TextBox_syushikubun15.Multiline = True
        Me.TextBox_syushikubun15.Name = "TextBox_syushikubun15"
        Me.TextBox_syushikubun15.ReadOnly = True
        Me.TextBox_syushikubun15.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun15.TabIndex = 4022
        '
        'TextBox_syushikubun14
        '
        Me.TextBox_syushikubun14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun14.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushikubun14.Location = New System.Drawing.Point(179, 389)
        Me.TextBox_syushikubun14.Multiline = True
        Me.TextBox_syushikubun14.Name = "TextBox_syushikubun14"
        Me.TextBox_syushikubun14.ReadOnly = True
        Me.TextBox_syushikubun14.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun14.TabIndex = 4021
        '
        'TextBox_syushikubun13
        '
        Me.TextBox_syushikubun13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun13.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushikubun13.Location = New System.Drawing.Point(179, 368)
        Me.TextBox_syushikubun13.Multiline = True
        Me.TextBox_syushikubun13.Name = "TextBox_syushikubun13"
        Me.TextBox_syushikubun13.ReadOnly = True
        Me.TextBox_syushikubun13.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun13.TabIndex = 4020
        '
        'TextBox_syushikubun12
        '
        Me.TextBox_syushikubun12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun12.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushikubun12.Location = New System.Drawing.Point(179, 347)
        Me.TextBox_syushikubun12.Multiline = True
        Me.TextBox_syushikubun12.Name = "TextBox_syushikubun12"
        Me.TextBox_syushikubun12.ReadOnly = True
        Me.TextBox_syushikubun12.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun12.TabIndex = 4019
        '
        'TextBox_syushikubun11
        '
        Me.TextBox_syushikubun11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun11.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushikubun11.Location = New System.Drawing.Point(179, 326)
        Me.TextBox_syushikubun11.Multiline = True
        Me.TextBox_syushikubun11.Name = "TextBox_syushikubun11"
        Me.TextBox_syushikubun11.ReadOnly = True
        Me.TextBox_syushikubun11.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun11.TabIndex = 4018
        '
        'TextBox_syushikubun10
        '
        Me.TextBox_syushikubun10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun10.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushikubun10.Location = New System.Drawing.Point(179, 305)
        Me.TextBox_syushikubun10.Multiline = True
        Me.TextBox_syushikubun10.Name = "TextBox_syushikubun10"
        Me.TextBox_syushikubun10.ReadOnly = True
        Me.TextBox_syushikubun10.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun10.TabIndex = 4017
        '
        'TextBox_syushikubun9
        '
        Me.TextBox_syushikubun9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun9.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushikubun9.Location = New System.Drawing.Point(179, 284)
        Me.TextBox_syushikubun9.Multiline = True
        Me.TextBox_syushikubun9.Name = "TextBox_syushikubun9"
        Me.TextBox_syushikubun9.ReadOnly = True
        Me.TextBox_syushikubun9.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun9.TabIndex = 4016
        '
        'TextBox_syushikubun8
        '
        Me.TextBox_syushikubun8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun8.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushikubun8.Location = New System.Drawing.Point(179, 263)
        Me.TextBox_syushikubun8.Multiline = True
        Me.TextBox_syushikubun8.Name = "TextBox_syushikubun8"
        Me.TextBox_syushikubun8.ReadOnly = True
        Me.TextBox_syushikubun8.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun8.TabIndex = 4015
        '
        'TextBox_syushikubun7
        '
        Me.TextBox_syushikubun7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun7.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushikubun7.Location = New System.Drawing.Point(179, 242)
        Me.TextBox_syushikubun7.Multiline = True
        Me.TextBox_syushikubun7.Name = "TextBox_syushikubun7"
        Me.TextBox_syushikubun7.ReadOnly = True
        Me.TextBox_syushikubun7.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun7.TabIndex = 4014
        '
        'TextBox_syushikubun6
        '
        Me.TextBox_syushikubun6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun6.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushikubun6.Location = New System.Drawing.Point(179, 221)
        Me.TextBox_syushikubun6.Multiline = True
        Me.TextBox_syushikubun6.Name = "TextBox_syushikubun6"
        Me.TextBox_syushikubun6.ReadOnly = True
        Me.TextBox_syushikubun6.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun6.TabIndex = 4013
        '
        'TextBox_syushikubun5
        '
        Me.TextBox_syushikubun5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun5.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushikubun5.Location = New System.Drawing.Point(179, 200)
        Me.TextBox_syushikubun5.Multiline = True
        Me.TextBox_syushikubun5.Name = "TextBox_syushikubun5"
        Me.TextBox_syushikubun5.ReadOnly = True
        Me.TextBox_syushikubun5.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun5.TabIndex = 4012
        '
        'TextBox_syushikubun4
        '
        Me.TextBox_syushikubun4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun4.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushikubun4.Location = New System.Drawing.Point(179, 179)
        Me.TextBox_syushikubun4.Multiline = True
        Me.TextBox_syushikubun4.Name = "TextBox_syushikubun4"
        Me.TextBox_syushikubun4.ReadOnly = True
        Me.TextBox_syushikubun4.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun4.TabIndex = 4011
        '
        'TextBox_syushikubun3
        '
        Me.TextBox_syushikubun3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun3.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushikubun3.Location = New System.Drawing.Point(179, 158)
        Me.TextBox_syushikubun3.Multiline = True
        Me.TextBox_syushikubun3.Name = "TextBox_syushikubun3"
        Me.TextBox_syushikubun3.ReadOnly = True
        Me.TextBox_syushikubun3.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun3.TabIndex = 4010
        '
        'TextBox_syushikubun2
        '
        Me.TextBox_syushikubun2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun2.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushikubun2.Location = New System.Drawing.Point(179, 137)
        Me.TextBox_syushikubun2.Multiline = True
        Me.TextBox_syushikubun2.Name = "TextBox_syushikubun2"
        Me.TextBox_syushikubun2.ReadOnly = True
        Me.TextBox_syushikubun2.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun2.TabIndex = 4009
        '
        'textbox_syushikubun1
        '
        Me.textbox_syushikubun1.BackColor = System.Drawing.SystemColors.Window
        Me.textbox_syushikubun1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.textbox_syushikubun1.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.textbox_syushikubun1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textbox_syushikubun1.Location = New System.Drawing.Point(179, 116)
        Me.textbox_syushikubun1.Multiline = True
        Me.textbox_syushikubun1.Name = "textbox_syushikubun1"
        Me.textbox_syushikubun1.ReadOnly = True
        Me.textbox_syushikubun1.Size = New System.Drawing.Size(65, 21)
        Me.textbox_syushikubun1.TabIndex = 1005
        '
        'TextBox_mise20
        '
        Me.TextBox_mise20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise20.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_mise20.Location = New System.Drawing.Point(244, 515)
        Me.TextBox_mise20.MaxLength = 100
        Me.TextBox_mise20.Multiline = True
        Me.TextBox_mise20.Name = "TextBox_mise20"
        Me.TextBox_mise20.ReadOnly = True
        Me.TextBox_mise20.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_mise20.TabIndex = 4047
        '
        'TextBox_mise19
        '
        Me.TextBox_mise19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise19.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_mise19.Location = New System.Drawing.Point(244, 494)
        Me.TextBox_mise19.MaxLength = 100
        Me.TextBox_mise19.Multiline = True
        Me.TextBox_mise19.Name = "TextBox_mise19"
        Me.TextBox_mise19.ReadOnly = True
        Me.TextBox_mise19.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_mise19.TabIndex = 4046
        '
        'TextBox_mise18
        '
        Me.TextBox_mise18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise18.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_mise18.Location = New System.Drawing.Point(244, 473)
        Me.TextBox_mise18.MaxLength = 100
        Me.TextBox_mise18.Multiline = True
        Me.TextBox_mise18.Name = "TextBox_mise18"
        Me.TextBox_mise18.ReadOnly = True
        Me.TextBox_mise18.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_mise18.TabIndex = 4045
        '
        'TextBox_mise17
        '
        Me.TextBox_mise17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise17.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_mise17.Location = New System.Drawing.Point(244, 452)
        Me.TextBox_mise17.MaxLength = 100
        Me.TextBox_mise17.Multiline = True
        Me.TextBox_mise17.Name = "TextBox_mise17"
        Me.TextBox_mise17.ReadOnly = True
        Me.TextBox_mise17.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_mise17.TabIndex = 4044
        '
        'TextBox_mise16
        '
        Me.TextBox_mise16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise16.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_mise16.Location = New System.Drawing.Point(244, 431)
        Me.TextBox_mise16.MaxLength = 100
        Me.TextBox_mise16.Multiline = True
        Me.TextBox_mise16.Name = "TextBox_mise16"
        Me.TextBox_mise16.ReadOnly = True
        Me.TextBox_mise16.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_mise16.TabIndex = 4043
        '
        'TextBox_mise15
        '
        Me.TextBox_mise15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise15.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_mise15.Location = New System.Drawing.Point(244, 410)
        Me.TextBox_mise15.MaxLength = 100
        Me.TextBox_mise15.Multiline = True
        Me.TextBox_mise15.Name = "TextBox_mise15"
        Me.TextBox_mise15.ReadOnly = True
        Me.TextBox_mise15.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_mise15.TabIndex = 4042
        '
        'TextBox_mise14
        '
        Me.TextBox_mise14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise14.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_mise14.Location = New System.Drawing.Point(244, 389)
        Me.TextBox_mise14.MaxLength = 100
        Me.TextBox_mise14.Multiline = True
        Me.TextBox_mise14.Name = "TextBox_mise14"
        Me.TextBox_mise14.ReadOnly = True
        Me.TextBox_mise14.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_mise14.TabIndex = 4041
        '
        'TextBox_mise13
        '
        Me.TextBox_mise13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise13.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_mise13.Location = New System.Drawing.Point(244, 368)
        Me.TextBox_mise13.MaxLength = 100
        Me.TextBox_mise13.Multiline = True
        Me.TextBox_mise13.Name = "TextBox_mise13"
        Me.TextBox_mise13.ReadOnly = True
        Me.TextBox_mise13.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_mise13.TabIndex = 4040
        '
        'TextBox_mise12
        '
        Me.TextBox_mise12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise12.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_mise12.Location = New System.Drawing.Point(244, 347)
        Me.TextBox_mise12.MaxLength = 100
        Me.TextBox_mise12.Multiline = True
        Me.TextBox_mise12.Name = "TextBox_mise12"
        Me.TextBox_mise12.ReadOnly = True
        Me.TextBox_mise12.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_mise12.TabIndex = 4039
        '
        'TextBox_mise11
        '
        Me.TextBox_mise11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise11.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_mise11.Location = New System.Drawing.Point(244, 326)
        Me.TextBox_mise11.MaxLength = 100
        Me.TextBox_mise11.Multiline = True
        Me.TextBox_mise11.Name = "TextBox_mise11"
        Me.TextBox_mise11.ReadOnly = True
        Me.TextBox_mise11.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_mise11.TabIndex = 4038
        '
        'TextBox_mise10
        '
        Me.TextBox_mise10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise10.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_mise10.Location = New System.Drawing.Point(244, 305)
        Me.TextBox_mise10.MaxLength = 100
        Me.TextBox_mise10.Multiline = True
        Me.TextBox_mise10.Name = "TextBox_mise10"
        Me.TextBox_mise10.ReadOnly = True
        Me.TextBox_mise10.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_mise10.TabIndex = 4037
        '
        'TextBox_mise9
        '
        Me.TextBox_mise9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise9.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_mise9.Location = New System.Drawing.Point(244, 284)
        Me.TextBox_mise9.MaxLength = 100
        Me.TextBox_mise9.Multiline = True
        Me.TextBox_mise9.Name = "TextBox_mise9"
        Me.TextBox_mise9.ReadOnly = True
        Me.TextBox_mise9.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_mise9.TabIndex = 4036
        '
        'TextBox_mise8
        '
        Me.TextBox_mise8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise8.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_mise8.Location = New System.Drawing.Point(244, 263)
        Me.TextBox_mise8.MaxLength = 100
        Me.TextBox_mise8.Multiline = True
        Me.TextBox_mise8.Name = "TextBox_mise8"
        Me.TextBox_mise8.ReadOnly = True
        Me.TextBox_mise8.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_mise8.TabIndex = 4035
        '
        'TextBox_mise7
        '
        Me.TextBox_mise7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise7.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_mise7.Location = New System.Drawing.Point(244, 242)
        Me.TextBox_mise7.MaxLength = 100
        Me.TextBox_mise7.Multiline = True
        Me.TextBox_mise7.Name = "TextBox_mise7"
        Me.TextBox_mise7.ReadOnly = True
        Me.TextBox_mise7.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_mise7.TabIndex = 4034
        '
        'TextBox_mise6
        '
        Me.TextBox_mise6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise6.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_mise6.Location = New System.Drawing.Point(244, 221)
        Me.TextBox_mise6.MaxLength = 100
        Me.TextBox_mise6.Multiline = True
        Me.TextBox_mise6.Name = "TextBox_mise6"
        Me.TextBox_mise6.ReadOnly = True
        Me.TextBox_mise6.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_mise6.TabIndex = 4033
        '
        'TextBox_mise5
        '
        Me.TextBox_mise5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise5.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_mise5.Location = New System.Drawing.Point(244, 200)
        Me.TextBox_mise5.MaxLength = 100
        Me.TextBox_mise5.Multiline = True
        Me.TextBox_mise5.Name = "TextBox_mise5"
        Me.TextBox_mise5.ReadOnly = True
        Me.TextBox_mise5.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_mise5.TabIndex = 4032
        '
        'TextBox_mise4
        '
        Me.TextBox_mise4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise4.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_mise4.Location = New System.Drawing.Point(244, 179)
        Me.TextBox_mise4.MaxLength = 100
        Me.TextBox_mise4.Multiline = True
        Me.TextBox_mise4.Name = "TextBox_mise4"
        Me.TextBox_mise4.ReadOnly = True
        Me.TextBox_mise4.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_mise4.TabIndex = 4031
        '
        'TextBox_mise3
        '
        Me.TextBox_mise3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise3.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_mise3.Location = New System.Drawing.Point(244, 158)
        Me.TextBox_mise3.MaxLength = 100
        Me.TextBox_mise3.Multiline = True
        Me.TextBox_mise3.Name = "TextBox_mise3"
        Me.TextBox_mise3.ReadOnly = True
        Me.TextBox_mise3.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_mise3.TabIndex = 4030
        '
        'TextBox_mise2
        '
        Me.TextBox_mise2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise2.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_mise2.Location = New System.Drawing.Point(244, 137)
        Me.TextBox_mise2.MaxLength = 100
        Me.TextBox_mise2.Multiline = True
        Me.TextBox_mise2.Name = "TextBox_mise2"
        Me.TextBox_mise2.ReadOnly = True
        Me.TextBox_mise2.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_mise2.TabIndex = 4029
        '
        'TextBox_mise1
        '
        Me.TextBox_mise1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise1.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_mise1.Location = New System.Drawing.Point(244, 116)
        Me.TextBox_mise1.MaxLength = 100
        Me.TextBox_mise1.Multiline = True
        Me.TextBox_mise1.Name = "TextBox_mise1"
        Me.TextBox_mise1.ReadOnly = True
        Me.TextBox_mise1.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_mise1.TabIndex = 1006
        '
        'TextBox_kisyu20
        '
        Me.TextBox_kisyu20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu20.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyu20.Location = New System.Drawing.Point(344, 515)
        Me.TextBox_kisyu20.MaxLength = 100
        Me.TextBox_kisyu20.Multiline = True
        Me.TextBox_kisyu20.Name = "TextBox_kisyu20"
        Me.TextBox_kisyu20.ReadOnly = True
        Me.TextBox_kisyu20.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_kisyu20.TabIndex = 4067
        '
        'TextBox_kisyu19
        '
        Me.TextBox_kisyu19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu19.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyu19.Location = New System.Drawing.Point(344, 494)
        Me.TextBox_kisyu19.MaxLength = 100
        Me.TextBox_kisyu19.Multiline = True
        Me.TextBox_kisyu19.Name = "TextBox_kisyu19"
        Me.TextBox_kisyu19.ReadOnly = True
        Me.TextBox_kisyu19.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_kisyu19.TabIndex = 4066
        '
        'TextBox_kisyu18
        '
        Me.TextBox_kisyu18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu18.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyu18.Location = New System.Drawing.Point(344, 473)
        Me.TextBox_kisyu18.MaxLength = 100
        Me.TextBox_kisyu18.Multiline = True
        Me.TextBox_kisyu18.Name = "TextBox_kisyu18"
        Me.TextBox_kisyu18.ReadOnly = True
        Me.TextBox_kisyu18.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_kisyu18.TabIndex = 4065
        '
        'TextBox_kisyu17
        '
        Me.TextBox_kisyu17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu17.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyu17.Location = New System.Drawing.Point(344, 452)
        Me.TextBox_kisyu17.MaxLength = 100
        Me.TextBox_kisyu17.Multiline = True
        Me.TextBox_kisyu17.Name = "TextBox_kisyu17"
        Me.TextBox_kisyu17.ReadOnly = True
        Me.TextBox_kisyu17.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_kisyu17.TabIndex = 4064
        '
        'TextBox_kisyu16
        '
        Me.TextBox_kisyu16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu16.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyu16.Location = New System.Drawing.Point(344, 431)
        Me.TextBox_kisyu16.MaxLength = 100
        Me.TextBox_kisyu16.Multiline = True
        Me.TextBox_kisyu16.Name = "TextBox_kisyu16"
        Me.TextBox_kisyu16.ReadOnly = True
        Me.TextBox_kisyu16.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_kisyu16.TabIndex = 4063
        '
        'TextBox_kisyu15
        '
        Me.TextBox_kisyu15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu15.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyu15.Location = New System.Drawing.Point(344, 410)
        Me.TextBox_kisyu15.MaxLength = 100
        Me.TextBox_kisyu15.Multiline = True
        Me.TextBox_kisyu15.Name = "TextBox_kisyu15"
        Me.TextBox_kisyu15.ReadOnly = True
        Me.TextBox_kisyu15.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_kisyu15.TabIndex = 4062
        '
        'TextBox_kisyu14
        '
        Me.TextBox_kisyu14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu14.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyu14.Location = New System.Drawing.Point(344, 389)
        Me.TextBox_kisyu14.MaxLength = 100
        Me.TextBox_kisyu14.Multiline = True
        Me.TextBox_kisyu14.Name = "TextBox_kisyu14"
        Me.TextBox_kisyu14.ReadOnly = True
        Me.TextBox_kisyu14.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_kisyu14.TabIndex = 4061
        '
        'TextBox_kisyu13
        '
        Me.TextBox_kisyu13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu13.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyu13.Location = New System.Drawing.Point(344, 368)
        Me.TextBox_kisyu13.MaxLength = 100
        Me.TextBox_kisyu13.Multiline = True
        Me.TextBox_kisyu13.Name = "TextBox_kisyu13"
        Me.TextBox_kisyu13.ReadOnly = True
        Me.TextBox_kisyu13.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_kisyu13.TabIndex = 4060
        '
        'TextBox_kisyu12
        '
        Me.TextBox_kisyu12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu12.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyu12.Location = New System.Drawing.Point(344, 347)
        Me.TextBox_kisyu12.MaxLength = 100
        Me.TextBox_kisyu12.Multiline = True
        Me.TextBox_kisyu12.Name = "TextBox_kisyu12"
        Me.TextBox_kisyu12.ReadOnly = True
        Me.TextBox_kisyu12.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_kisyu12.TabIndex = 4059
        '
        'TextBox_kisyu11
        '
        Me.TextBox_kisyu11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu11.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyu11.Location = New System.Drawing.Point(344, 326)
        Me.TextBox_kisyu11.MaxLength = 100
        Me.TextBox_kisyu11.Multiline = True
        Me.TextBox_kisyu11.Name = "TextBox_kisyu11"
        Me.TextBox_kisyu11.ReadOnly = True
        Me.TextBox_kisyu11.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_kisyu11.TabIndex = 4058
        '
        'TextBox_kisyu10
        '
        Me.TextBox_kisyu10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu10.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyu10.Location = New System.Drawing.Point(344, 305)
        Me.TextBox_kisyu10.MaxLength = 100
        Me.TextBox_kisyu10.Multiline = True
        Me.TextBox_kisyu10.Name = "TextBox_kisyu10"
        Me.TextBox_kisyu10.ReadOnly = True
        Me.TextBox_kisyu10.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_kisyu10.TabIndex = 4057
        '
        'TextBox_kisyu9
        '
        Me.TextBox_kisyu9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu9.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyu9.Location = New System.Drawing.Point(344, 284)
        Me.TextBox_kisyu9.MaxLength = 100
        Me.TextBox_kisyu9.Multiline = True
        Me.TextBox_kisyu9.Name = "TextBox_kisyu9"
        Me.TextBox_kisyu9.ReadOnly = True
        Me.TextBox_kisyu9.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_kisyu9.TabIndex = 4056
        '
        'TextBox_kisyu8
        '
        Me.TextBox_kisyu8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu8.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyu8.Location = New System.Drawing.Point(344, 263)
        Me.TextBox_kisyu8.MaxLength = 100
        Me.TextBox_kisyu8.Multiline = True
        Me.TextBox_kisyu8.Name = "TextBox_kisyu8"
        Me.TextBox_kisyu8.ReadOnly = True
        Me.TextBox_kisyu8.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_kisyu8.TabIndex = 4055
        '
        'TextBox_kisyu7
        '
        Me.TextBox_kisyu7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu7.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyu7.Location = New System.Drawing.Point(344, 242)
        Me.TextBox_kisyu7.MaxLength = 100
        Me.TextBox_kisyu7.Multiline = True
        Me.TextBox_kisyu7.Name = "TextBox_kisyu7"
        Me.TextBox_kisyu7.ReadOnly = True
        Me.TextBox_kisyu7.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_kisyu7.TabIndex = 4054
        '
        'TextBox_kisyu6
        '
        Me.TextBox_kisyu6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu6.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyu6.Location = New System.Drawing.Point(344, 221)
        Me.TextBox_kisyu6.MaxLength = 100
        Me.TextBox_kisyu6.Multiline = True
        Me.TextBox_kisyu6.Name = "TextBox_kisyu6"
        Me.TextBox_kisyu6.ReadOnly = True
        Me.TextBox_kisyu6.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_kisyu6.TabIndex = 4053
        '
        'TextBox_kisyu5
        '
        Me.TextBox_kisyu5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu5.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyu5.Location = New System.Drawing.Point(344, 200)
        Me.TextBox_kisyu5.MaxLength = 100
        Me.TextBox_kisyu5.Multiline = True
        Me.TextBox_kisyu5.Name = "TextBox_kisyu5"
        Me.TextBox_kisyu5.ReadOnly = True
        Me.TextBox_kisyu5.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_kisyu5.TabIndex = 4052
        '
        'TextBox_kisyu4
        '
        Me.TextBox_kisyu4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu4.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyu4.Location = New System.Drawing.Point(344, 179)
        Me.TextBox_kisyu4.MaxLength = 100
        Me.TextBox_kisyu4.Multiline = True
        Me.TextBox_kisyu4.Name = "TextBox_kisyu4"
        Me.TextBox_kisyu4.ReadOnly = True
        Me.TextBox_kisyu4.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_kisyu4.TabIndex = 4051
        '
        'TextBox_kisyu3
        '
        Me.TextBox_kisyu3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu3.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyu3.Location = New System.Drawing.Point(344, 158)
        Me.TextBox_kisyu3.MaxLength = 100
        Me.TextBox_kisyu3.Multiline = True
        Me.TextBox_kisyu3.Name = "TextBox_kisyu3"
        Me.TextBox_kisyu3.ReadOnly = True
        Me.TextBox_kisyu3.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_kisyu3.TabIndex = 4050
        '
        'TextBox_kisyu2
        '
        Me.TextBox_kisyu2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu2.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyu2.Location = New System.Drawing.Point(344, 137)
        Me.TextBox_kisyu2.MaxLength = 100
        Me.TextBox_kisyu2.Multiline = True
        Me.TextBox_kisyu2.Name = "TextBox_kisyu2"
        Me.TextBox_kisyu2.ReadOnly = True
        Me.TextBox_kisyu2.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_kisyu2.TabIndex = 4049
        '
        'TextBox_kisyu1
        '
        Me.TextBox_kisyu1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu1.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kisyu1.Location = New System.Drawing.Point(344, 116)
        Me.TextBox_kisyu1.MaxLength = 100
        Me.TextBox_kisyu1.Multiline = True
        Me.TextBox_kisyu1.Name = "TextBox_kisyu1"
        Me.TextBox_kisyu1.ReadOnly = True
        Me.TextBox_kisyu1.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_kisyu1.TabIndex = 1007
        '
        'Label_syushikensu2
        '
        Me.Label_syushikensu2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label_syushikensu2.BackColor = System.Drawing.SystemColors.Window
        Me.Label_syushikensu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_syushikensu2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_syushikensu2.Location = New System.Drawing.Point(951, 12)
        Me.Label_syushikensu2.Name = "Label_syushikensu2"
        Me.Label_syushikensu2.Size = New System.Drawing.Size(50, 21)
        Me.Label_syushikensu2.TabIndex = 4069
        Me.Label_syushikensu2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox_haibi1
        '
        Me.PictureBox_haibi1.Location = New System.Drawing.Point(12, 116)
        Me.PictureBox_haibi1.Name = "PictureBox_haibi1"
        Me.PictureBox_haibi1.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi1.TabIndex = 4072
        Me.PictureBox_haibi1.TabStop = False
        '
        'PictureBox_haibi2
        '
        Me.PictureBox_haibi2.Location = New System.Drawing.Point(12, 137)
        Me.PictureBox_haibi2.Name = "PictureBox_haibi2"
        Me.PictureBox_haibi2.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi2.TabIndex = 4073
        Me.PictureBox_haibi2.TabStop = False
        '
        'PictureBox_haibi3
        '
        Me.PictureBox_haibi3.Location = New System.Drawing.Point(12, 158)
        Me.PictureBox_haibi3.Name = "PictureBox_haibi3"
        Me.PictureBox_haibi3.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi3.TabIndex = 4074
        Me.PictureBox_haibi3.TabStop = False
        '
        'PictureBox_haibi4
        '
        Me.PictureBox_haibi4.Location = New System.Drawing.Point(12, 179)
        Me.PictureBox_haibi4.Name = "PictureBox_haibi4"
        Me.PictureBox_haibi4.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi4.TabIndex = 4075
        Me.PictureBox_haibi4.TabStop = False
        '
        'PictureBox_haibi8
        '
        Me.PictureBox_haibi8.Location = New System.Drawing.Point(12, 263)
        Me.PictureBox_haibi8.Name = "PictureBox_haibi8"
        Me.PictureBox_haibi8.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi8.TabIndex = 4079
        Me.PictureBox_haibi8.TabStop = False
        '
        'PictureBox_haibi7
        '
        Me.PictureBox_haibi7.Location = New System.Drawing.Point(12, 242)
        Me.PictureBox_haibi7.Name = "PictureBox_haibi7"
        Me.PictureBox_haibi7.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi7.TabIndex = 4078
        Me.PictureBox_haibi7.TabStop = False
        '
        'PictureBox_haibi6
        '
        Me.PictureBox_haibi6.Location = New System.Drawing.Point(12, 221)
        Me.PictureBox_haibi6.Name = "PictureBox_haibi6"
        Me.PictureBox_haibi6.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi6.TabIndex = 4077
        Me.PictureBox_haibi6.TabStop = False
        '
        'PictureBox_haibi5
        '
        Me.PictureBox_haibi5.Location = New System.Drawing.Point(12, 200)
        Me.PictureBox_haibi5.Name = "PictureBox_haibi5"
        Me.PictureBox_haibi5.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi5.TabIndex = 4076
        Me.PictureBox_haibi5.TabStop = False
        '
        'PictureBox_haibi10
        '
        Me.PictureBox_haibi10.Location = New System.Drawing.Point(12, 305)
        Me.PictureBox_haibi10.Name = "PictureBox_haibi10"
        Me.PictureBox_haibi10.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi10.TabIndex = 4081
        Me.PictureBox_haibi10.TabStop = False
        '
        'PictureBox_haibi9
        '
        Me.PictureBox_haibi9.Location = New System.Drawing.Point(12, 284)
        Me.PictureBox_haibi9.Name = "PictureBox_haibi9"
        Me.PictureBox_haibi9.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi9.TabIndex = 4080
        Me.PictureBox_haibi9.TabStop = False
        '
        'PictureBox_haibi20
        '
        Me.PictureBox_haibi20.Location = New System.Drawing.Point(12, 515)
        Me.PictureBox_haibi20.Name = "PictureBox_haibi20"
        Me.PictureBox_haibi20.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi20.TabIndex = 4091
        Me.PictureBox_haibi20.TabStop = False
        '
        'PictureBox_haibi19
        '
        Me.PictureBox_haibi19.Location = New System.Drawing.Point(12, 494)
        Me.PictureBox_haibi19.Name = "PictureBox_haibi19"
        Me.PictureBox_haibi19.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi19.TabIndex = 4090
        Me.PictureBox_haibi19.TabStop = False
        '
        'PictureBox_haibi18
        '
        Me.PictureBox_haibi18.Location = New System.Drawing.Point(12, 473)
        Me.PictureBox_haibi18.Name = "PictureBox_haibi18"
        Me.PictureBox_haibi18.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi18.TabIndex = 4089
        Me.PictureBox_haibi18.TabStop = False
        '
        'PictureBox_haibi17
        '
        Me.PictureBox_haibi17.Location = New System.Drawing.Point(12, 452)
        Me.PictureBox_haibi17.Name = "PictureBox_haibi17"
        Me.PictureBox_haibi17.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi17.TabIndex = 4088
        Me.PictureBox_haibi17.TabStop = False
        '
        'PictureBox_haibi16
        '
        Me.PictureBox_haibi16.Location = New System.Drawing.Point(12, 431)
        Me.PictureBox_haibi16.Name = "PictureBox_haibi16"
        Me.PictureBox_haibi16.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi16.TabIndex = 4087
        Me.PictureBox_haibi16.TabStop = False
        '
        'PictureBox_haibi15
        '
        Me.PictureBox_haibi15.Location = New System.Drawing.Point(12, 410)
        Me.PictureBox_haibi15.Name = "PictureBox_haibi15"
        Me.PictureBox_haibi15.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi15.TabIndex = 4086
        Me.PictureBox_haibi15.TabStop = False
        '
        'PictureBox_haibi14
        '
        Me.PictureBox_haibi14.Location = New System.Drawing.Point(12, 389)
        Me.PictureBox_haibi14.Name = "PictureBox_haibi14"
        Me.PictureBox_haibi14.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi14.TabIndex = 4085
        Me.PictureBox_haibi14.TabStop = False
        '
        'PictureBox_haibi13
        '
        Me.PictureBox_haibi13.Location = New System.Drawing.Point(12, 368)
        Me.PictureBox_haibi13.Name = "PictureBox_haibi13"
        Me.PictureBox_haibi13.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi13.TabIndex = 4084
        Me.PictureBox_haibi13.TabStop = False
        '
        'PictureBox_haibi12
        '
        Me.PictureBox_haibi12.Location = New System.Drawing.Point(12, 347)
        Me.PictureBox_haibi12.Name = "PictureBox_haibi12"
        Me.PictureBox_haibi12.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi12.TabIndex = 4083
        Me.PictureBox_haibi12.TabStop = False
        '
        'PictureBox_haibi11
        '
        Me.PictureBox_haibi11.Location = New System.Drawing.Point(12, 326)
        Me.PictureBox_haibi11.Name = "PictureBox_haibi11"
        Me.PictureBox_haibi11.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox_haibi11.TabIndex = 4082
        Me.PictureBox_haibi11.TabStop = False
        '
        'Label_fun
        '
        Me.Label_fun.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_fun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_fun.ForeColor = System.Drawing.Color.Aqua
        Me.Label_fun.Location = New System.Drawing.Point(819, 95)
        Me.Label_fun.Name = "Label_fun"
        Me.Label_fun.Size = New System.Drawing.Size(30, 21)
        Me.Label_fun.TabIndex = 4092
        Me.Label_fun.Text = "分"
        Me.Label_fun.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_kashidama20
        '
        Me.TextBox_kashidama20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama20.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kashidama20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kashidama20.Location = New System.Drawing.Point(549, 515)
        Me.TextBox_kashidama20.MaxLength = 6
        Me.TextBox_kashidama20.Multiline = True
        Me.TextBox_kashidama20.Name = "TextBox_kashidama20"
        Me.TextBox_kashidama20.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_kashidama20.TabIndex = 4114
        Me.TextBox_kashidama20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kashidama19
        '
        Me.TextBox_kashidama19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama19.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kashidama19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kashidama19.Location = New System.Drawing.Point(549, 494)
        Me.TextBox_kashidama19.MaxLength = 6
        Me.TextBox_kashidama19.Multiline = True
        Me.TextBox_kashidama19.Name = "TextBox_kashidama19"
        Me.TextBox_kashidama19.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_kashidama19.TabIndex = 4113
        Me.TextBox_kashidama19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kashidama18
        '
        Me.TextBox_kashidama18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama18.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kashidama18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kashidama18.Location = New System.Drawing.Point(549, 473)
        Me.TextBox_kashidama18.MaxLength = 6
        Me.TextBox_kashidama18.Multiline = True
        Me.TextBox_kashidama18.Name = "TextBox_kashidama18"
        Me.TextBox_kashidama18.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_kashidama18.TabIndex = 4112
        Me.TextBox_kashidama18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kashidama17
        '
        Me.TextBox_kashidama17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama17.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kashidama17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kashidama17.Location = New System.Drawing.Point(549, 452)
        Me.TextBox_kashidama17.MaxLength = 6
        Me.TextBox_kashidama17.Multiline = True
        Me.TextBox_kashidama17.Name = "TextBox_kashidama17"
        Me.TextBox_kashidama17.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_kashidama17.TabIndex = 4111
        Me.TextBox_kashidama17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kashidama16
        '
        Me.TextBox_kashidama16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama16.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kashidama16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kashidama16.Location = New System.Drawing.Point(549, 431)
        Me.TextBox_kashidama16.MaxLength = 6
        Me.TextBox_kashidama16.Multiline = True
        Me.TextBox_kashidama16.Name = "TextBox_kashidama16"
        Me.TextBox_kashidama16.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_kashidama16.TabIndex = 4110
        Me.TextBox_kashidama16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kashidama15
        '
        Me.TextBox_kashidama15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama15.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kashidama15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kashidama15.Location = New System.Drawing.Point(549, 410)
        Me.TextBox_kashidama15.MaxLength = 6
        Me.TextBox_kashidama15.Multiline = True
        Me.TextBox_kashidama15.Name = "TextBox_kashidama15"
        Me.TextBox_kashidama15.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_kashidama15.TabIndex = 4109
        Me.TextBox_kashidama15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kashidama14
        '
        Me.TextBox_kashidama14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama14.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kashidama14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kashidama14.Location = New System.Drawing.Point(549, 389)
        Me.TextBox_kashidama14.MaxLength = 6
        Me.TextBox_kashidama14.Multiline = True
        Me.TextBox_kashidama14.Name = "TextBox_kashidama14"
        Me.TextBox_kashidama14.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_kashidama14.TabIndex = 4108
        Me.TextBox_kashidama14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kashidama13
        '
        Me.TextBox_kashidama13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama13.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kashidama13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kashidama13.Location = New System.Drawing.Point(549, 368)
        Me.TextBox_kashidama13.MaxLength = 6
        Me.TextBox_kashidama13.Multiline = True
        Me.TextBox_kashidama13.Name = "TextBox_kashidama13"
        Me.TextBox_kashidama13.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_kashidama13.TabIndex = 4107
        Me.TextBox_kashidama13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kashidama12
        '
        Me.TextBox_kashidama12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama12.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kashidama12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kashidama12.Location = New System.Drawing.Point(549, 347)
        Me.TextBox_kashidama12.MaxLength = 6
        Me.TextBox_kashidama12.Multiline = True
        Me.TextBox_kashidama12.Name = "TextBox_kashidama12"
        Me.TextBox_kashidama12.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_kashidama12.TabIndex = 4106
        Me.TextBox_kashidama12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kashidama11
        '
        Me.TextBox_kashidama11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama11.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kashidama11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kashidama11.Location = New System.Drawing.Point(549, 326)
        Me.TextBox_kashidama11.MaxLength = 6
        Me.TextBox_kashidama11.Multiline = True
        Me.TextBox_kashidama11.Name = "TextBox_kashidama11"
        Me.TextBox_kashidama11.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_kashidama11.TabIndex = 4105
        Me.TextBox_kashidama11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kashidama10
        '
        Me.TextBox_kashidama10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama10.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kashidama10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kashidama10.Location = New System.Drawing.Point(549, 305)
        Me.TextBox_kashidama10.MaxLength = 6
        Me.TextBox_kashidama10.Multiline = True
        Me.TextBox_kashidama10.Name = "TextBox_kashidama10"
        Me.TextBox_kashidama10.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_kashidama10.TabIndex = 4104
        Me.TextBox_kashidama10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kashidama9
        '
        Me.TextBox_kashidama9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama9.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kashidama9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kashidama9.Location = New System.Drawing.Point(549, 284)
        Me.TextBox_kashidama9.MaxLength = 6
        Me.TextBox_kashidama9.Multiline = True
        Me.TextBox_kashidama9.Name = "TextBox_kashidama9"
        Me.TextBox_kashidama9.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_kashidama9.TabIndex = 4103
        Me.TextBox_kashidama9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kashidama8
        '
        Me.TextBox_kashidama8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama8.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kashidama8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kashidama8.Location = New System.Drawing.Point(549, 263)
        Me.TextBox_kashidama8.MaxLength = 6
        Me.TextBox_kashidama8.Multiline = True
        Me.TextBox_kashidama8.Name = "TextBox_kashidama8"
        Me.TextBox_kashidama8.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_kashidama8.TabIndex = 4102
        Me.TextBox_kashidama8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kashidama7
        '
        Me.TextBox_kashidama7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama7.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kashidama7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kashidama7.Location = New System.Drawing.Point(549, 242)
        Me.TextBox_kashidama7.MaxLength = 6
        Me.TextBox_kashidama7.Multiline = True
        Me.TextBox_kashidama7.Name = "TextBox_kashidama7"
        Me.TextBox_kashidama7.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_kashidama7.TabIndex = 4101
        Me.TextBox_kashidama7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kashidama6
        '
        Me.TextBox_kashidama6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama6.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kashidama6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kashidama6.Location = New System.Drawing.Point(549, 221)
        Me.TextBox_kashidama6.MaxLength = 6
        Me.TextBox_kashidama6.Multiline = True
        Me.TextBox_kashidama6.Name = "TextBox_kashidama6"
        Me.TextBox_kashidama6.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_kashidama6.TabIndex = 4100
        Me.TextBox_kashidama6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kashidama5
        '
        Me.TextBox_kashidama5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama5.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kashidama5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kashidama5.Location = New System.Drawing.Point(549, 200)
        Me.TextBox_kashidama5.MaxLength = 6
        Me.TextBox_kashidama5.Multiline = True
        Me.TextBox_kashidama5.Name = "TextBox_kashidama5"
        Me.TextBox_kashidama5.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_kashidama5.TabIndex = 4099
        Me.TextBox_kashidama5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kashidama4
        '
        Me.TextBox_kashidama4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama4.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kashidama4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kashidama4.Location = New System.Drawing.Point(549, 179)
        Me.TextBox_kashidama4.MaxLength = 6
        Me.TextBox_kashidama4.Multiline = True
        Me.TextBox_kashidama4.Name = "TextBox_kashidama4"
        Me.TextBox_kashidama4.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_kashidama4.TabIndex = 4098
        Me.TextBox_kashidama4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kashidama3
        '
        Me.TextBox_kashidama3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama3.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kashidama3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kashidama3.Location = New System.Drawing.Point(549, 158)
        Me.TextBox_kashidama3.MaxLength = 6
        Me.TextBox_kashidama3.Multiline = True
        Me.TextBox_kashidama3.Name = "TextBox_kashidama3"
        Me.TextBox_kashidama3.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_kashidama3.TabIndex = 4097
        Me.TextBox_kashidama3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kashidama2
        '
        Me.TextBox_kashidama2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama2.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kashidama2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kashidama2.Location = New System.Drawing.Point(549, 137)
        Me.TextBox_kashidama2.MaxLength = 6
        Me.TextBox_kashidama2.Multiline = True
        Me.TextBox_kashidama2.Name = "TextBox_kashidama2"
        Me.TextBox_kashidama2.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_kashidama2.TabIndex = 4096
        Me.TextBox_kashidama2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kashidama1
        '
        Me.TextBox_kashidama1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama1.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kashidama1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kashidama1.Location = New System.Drawing.Point(549, 116)
        Me.TextBox_kashidama1.MaxLength = 6
        Me.TextBox_kashidama1.Multiline = True
        Me.TextBox_kashidama1.Name = "TextBox_kashidama1"
        Me.TextBox_kashidama1.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_kashidama1.TabIndex = 4094
        Me.TextBox_kashidama1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_kashidama
        '
        Me.Label_kashidama.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_kashidama.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_kashidama.ForeColor = System.Drawing.Color.Aqua
        Me.Label_kashidama.Location = New System.Drawing.Point(549, 95)
        Me.Label_kashidama.Name = "Label_kashidama"
        Me.Label_kashidama.Size = New System.Drawing.Size(50, 21)
        Me.Label_kashidama.TabIndex = 4095
        Me.Label_kashidama.Text = "貸玉"
        Me.Label_kashidama.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.Button_syuryou.TabIndex = 4001
        Me.Button_syuryou.Text = "終了"
        Me.Button_syuryou.UseVisualStyleBackColor = False
        '
        'Button_settei
        '
        Me.Button_settei.BackColor = System.Drawing.Color.Fuchsia
        Me.Button_settei.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_settei.ForeColor = System.Drawing.Color.White
        Me.Button_settei.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_settei.Location = New System.Drawing.Point(123, 12)
        Me.Button_settei.Name = "Button_settei"
        Me.Button_settei.Size = New System.Drawing.Size(111, 25)
        Me.Button_settei.TabIndex = 4002
        Me.Button_settei.Text = "設定"
        Me.Button_settei.UseVisualStyleBackColor = False
        '
        'Button_mise
        '
        Me.Button_mise.BackColor = System.Drawing.Color.Fuchsia
        Me.Button_mise.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_mise.ForeColor = System.Drawing.Color.White
        Me.Button_mise.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_mise.Location = New System.Drawing.Point(234, 12)
        Me.Button_mise.Name = "Button_mise"
        Me.Button_mise.Size = New System.Drawing.Size(111, 25)
        Me.Button_mise.TabIndex = 4003
        Me.Button_mise.Text = "店登録"
        Me.Button_mise.UseVisualStyleBackColor = False
        '
        'Button_kisyu
        '
        Me.Button_kisyu.BackColor = System.Drawing.Color.Fuchsia
        Me.Button_kisyu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_kisyu.ForeColor = System.Drawing.Color.White
        Me.Button_kisyu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_kisyu.Location = New System.Drawing.Point(345, 12)
        Me.Button_kisyu.Name = "Button_kisyu"
        Me.Button_kisyu.Size = New System.Drawing.Size(111, 25)
        Me.Button_kisyu.TabIndex = 4004
        Me.Button_kisyu.Text = "機種登録"
        Me.Button_kisyu.UseVisualStyleBackColor = False
        '
        'Button_syushi_syukei
        '
        Me.Button_syushi_syukei.BackColor = System.Drawing.Color.Fuchsia
    End Sub


End Class
