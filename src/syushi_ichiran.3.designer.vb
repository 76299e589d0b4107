Partial Class syushi_ichiran
    Inherits System.Windows.Forms.Form

    'メモ:以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.TextBox_mise14.Size = New System.Drawing.Size(145, 21)
        Me.TextBox_mise14.TabIndex = 4533
        Me.TextBox_mise14.TabStop = False
        '
        'TextBox_mise13
        '
        Me.TextBox_mise13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise13.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_mise13.Location = New System.Drawing.Point(222, 371)
        Me.TextBox_mise13.Multiline = True
        Me.TextBox_mise13.Name = "TextBox_mise13"
        Me.TextBox_mise13.ReadOnly = True
        Me.TextBox_mise13.Size = New System.Drawing.Size(145, 21)
        Me.TextBox_mise13.TabIndex = 4532
        Me.TextBox_mise13.TabStop = False
        '
        'TextBox_mise12
        '
        Me.TextBox_mise12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise12.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_mise12.Location = New System.Drawing.Point(222, 350)
        Me.TextBox_mise12.Multiline = True
        Me.TextBox_mise12.Name = "TextBox_mise12"
        Me.TextBox_mise12.ReadOnly = True
        Me.TextBox_mise12.Size = New System.Drawing.Size(145, 21)
        Me.TextBox_mise12.TabIndex = 4531
        Me.TextBox_mise12.TabStop = False
        '
        'TextBox_mise11
        '
        Me.TextBox_mise11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise11.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_mise11.Location = New System.Drawing.Point(222, 329)
        Me.TextBox_mise11.Multiline = True
        Me.TextBox_mise11.Name = "TextBox_mise11"
        Me.TextBox_mise11.ReadOnly = True
        Me.TextBox_mise11.Size = New System.Drawing.Size(145, 21)
        Me.TextBox_mise11.TabIndex = 4530
        Me.TextBox_mise11.TabStop = False
        '
        'TextBox_mise10
        '
        Me.TextBox_mise10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise10.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_mise10.Location = New System.Drawing.Point(222, 308)
        Me.TextBox_mise10.Multiline = True
        Me.TextBox_mise10.Name = "TextBox_mise10"
        Me.TextBox_mise10.ReadOnly = True
        Me.TextBox_mise10.Size = New System.Drawing.Size(145, 21)
        Me.TextBox_mise10.TabIndex = 4529
        Me.TextBox_mise10.TabStop = False
        '
        'TextBox_mise9
        '
        Me.TextBox_mise9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise9.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_mise9.Location = New System.Drawing.Point(222, 287)
        Me.TextBox_mise9.Multiline = True
        Me.TextBox_mise9.Name = "TextBox_mise9"
        Me.TextBox_mise9.ReadOnly = True
        Me.TextBox_mise9.Size = New System.Drawing.Size(145, 21)
        Me.TextBox_mise9.TabIndex = 4528
        Me.TextBox_mise9.TabStop = False
        '
        'TextBox_mise8
        '
        Me.TextBox_mise8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise8.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_mise8.Location = New System.Drawing.Point(222, 266)
        Me.TextBox_mise8.Multiline = True
        Me.TextBox_mise8.Name = "TextBox_mise8"
        Me.TextBox_mise8.ReadOnly = True
        Me.TextBox_mise8.Size = New System.Drawing.Size(145, 21)
        Me.TextBox_mise8.TabIndex = 4527
        Me.TextBox_mise8.TabStop = False
        '
        'TextBox_mise7
        '
        Me.TextBox_mise7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise7.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_mise7.Location = New System.Drawing.Point(222, 245)
        Me.TextBox_mise7.Multiline = True
        Me.TextBox_mise7.Name = "TextBox_mise7"
        Me.TextBox_mise7.ReadOnly = True
        Me.TextBox_mise7.Size = New System.Drawing.Size(145, 21)
        Me.TextBox_mise7.TabIndex = 4526
        Me.TextBox_mise7.TabStop = False
        '
        'TextBox_mise6
        '
        Me.TextBox_mise6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise6.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_mise6.Location = New System.Drawing.Point(222, 224)
        Me.TextBox_mise6.Multiline = True
        Me.TextBox_mise6.Name = "TextBox_mise6"
        Me.TextBox_mise6.ReadOnly = True
        Me.TextBox_mise6.Size = New System.Drawing.Size(145, 21)
        Me.TextBox_mise6.TabIndex = 4525
        Me.TextBox_mise6.TabStop = False
        '
        'TextBox_mise5
        '
        Me.TextBox_mise5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise5.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_mise5.Location = New System.Drawing.Point(222, 203)
        Me.TextBox_mise5.Multiline = True
        Me.TextBox_mise5.Name = "TextBox_mise5"
        Me.TextBox_mise5.ReadOnly = True
        Me.TextBox_mise5.Size = New System.Drawing.Size(145, 21)
        Me.TextBox_mise5.TabIndex = 4524
        Me.TextBox_mise5.TabStop = False
        '
        'TextBox_mise4
        '
        Me.TextBox_mise4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise4.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_mise4.Location = New System.Drawing.Point(222, 182)
        Me.TextBox_mise4.Multiline = True
        Me.TextBox_mise4.Name = "TextBox_mise4"
        Me.TextBox_mise4.ReadOnly = True
        Me.TextBox_mise4.Size = New System.Drawing.Size(145, 21)
        Me.TextBox_mise4.TabIndex = 4523
        Me.TextBox_mise4.TabStop = False
        '
        'TextBox_mise3
        '
        Me.TextBox_mise3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise3.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_mise3.Location = New System.Drawing.Point(222, 161)
        Me.TextBox_mise3.Multiline = True
        Me.TextBox_mise3.Name = "TextBox_mise3"
        Me.TextBox_mise3.ReadOnly = True
        Me.TextBox_mise3.Size = New System.Drawing.Size(145, 21)
        Me.TextBox_mise3.TabIndex = 4522
        Me.TextBox_mise3.TabStop = False
        '
        'TextBox_mise2
        '
        Me.TextBox_mise2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise2.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_mise2.Location = New System.Drawing.Point(222, 140)
        Me.TextBox_mise2.Multiline = True
        Me.TextBox_mise2.Name = "TextBox_mise2"
        Me.TextBox_mise2.ReadOnly = True
        Me.TextBox_mise2.Size = New System.Drawing.Size(145, 21)
        Me.TextBox_mise2.TabIndex = 4521
        Me.TextBox_mise2.TabStop = False
        '
        'TextBox_mise1
        '
        Me.TextBox_mise1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise1.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_mise1.Location = New System.Drawing.Point(222, 119)
        Me.TextBox_mise1.Multiline = True
        Me.TextBox_mise1.Name = "TextBox_mise1"
        Me.TextBox_mise1.ReadOnly = True
        Me.TextBox_mise1.Size = New System.Drawing.Size(145, 21)
        Me.TextBox_mise1.TabIndex = 4455
        Me.TextBox_mise1.TabStop = False
        '
        'TextBox_syushikubun20
        '
        Me.TextBox_syushikubun20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun20.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushikubun20.Location = New System.Drawing.Point(157, 518)
        Me.TextBox_syushikubun20.Multiline = True
        Me.TextBox_syushikubun20.Name = "TextBox_syushikubun20"
        Me.TextBox_syushikubun20.ReadOnly = True
        Me.TextBox_syushikubun20.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun20.TabIndex = 4520
        Me.TextBox_syushikubun20.TabStop = False
        '
        'TextBox_syushikubun19
        '
        Me.TextBox_syushikubun19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun19.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushikubun19.Location = New System.Drawing.Point(157, 497)
        Me.TextBox_syushikubun19.Multiline = True
        Me.TextBox_syushikubun19.Name = "TextBox_syushikubun19"
        Me.TextBox_syushikubun19.ReadOnly = True
        Me.TextBox_syushikubun19.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun19.TabIndex = 4519
        Me.TextBox_syushikubun19.TabStop = False
        '
        'TextBox_syushikubun18
        '
        Me.TextBox_syushikubun18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun18.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushikubun18.Location = New System.Drawing.Point(157, 476)
        Me.TextBox_syushikubun18.Multiline = True
        Me.TextBox_syushikubun18.Name = "TextBox_syushikubun18"
        Me.TextBox_syushikubun18.ReadOnly = True
        Me.TextBox_syushikubun18.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun18.TabIndex = 4518
        Me.TextBox_syushikubun18.TabStop = False
        '
        'TextBox_syushikubun17
        '
        Me.TextBox_syushikubun17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun17.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushikubun17.Location = New System.Drawing.Point(157, 455)
        Me.TextBox_syushikubun17.Multiline = True
        Me.TextBox_syushikubun17.Name = "TextBox_syushikubun17"
        Me.TextBox_syushikubun17.ReadOnly = True
        Me.TextBox_syushikubun17.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun17.TabIndex = 4517
        Me.TextBox_syushikubun17.TabStop = False
        '
        'TextBox_syushikubun16
        '
        Me.TextBox_syushikubun16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun16.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushikubun16.Location = New System.Drawing.Point(157, 434)
        Me.TextBox_syushikubun16.Multiline = True
        Me.TextBox_syushikubun16.Name = "TextBox_syushikubun16"
        Me.TextBox_syushikubun16.ReadOnly = True
        Me.TextBox_syushikubun16.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun16.TabIndex = 4516
        Me.TextBox_syushikubun16.TabStop = False
        '
        'TextBox_syushikubun15
        '
        Me.TextBox_syushikubun15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun15.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushikubun15.Location = New System.Drawing.Point(157, 413)
        Me.TextBox_syushikubun15.Multiline = True
        Me.TextBox_syushikubun15.Name = "TextBox_syushikubun15"
        Me.TextBox_syushikubun15.ReadOnly = True
        Me.TextBox_syushikubun15.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun15.TabIndex = 4515
        Me.TextBox_syushikubun15.TabStop = False
        '
        'TextBox_syushikubun14
        '
        Me.TextBox_syushikubun14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun14.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushikubun14.Location = New System.Drawing.Point(157, 392)
        Me.TextBox_syushikubun14.Multiline = True
        Me.TextBox_syushikubun14.Name = "TextBox_syushikubun14"
        Me.TextBox_syushikubun14.ReadOnly = True
        Me.TextBox_syushikubun14.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun14.TabIndex = 4514
        Me.TextBox_syushikubun14.TabStop = False
        '
        'TextBox_syushikubun13
        '
        Me.TextBox_syushikubun13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun13.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushikubun13.Location = New System.Drawing.Point(157, 371)
        Me.TextBox_syushikubun13.Multiline = True
        Me.TextBox_syushikubun13.Name = "TextBox_syushikubun13"
        Me.TextBox_syushikubun13.ReadOnly = True
        Me.TextBox_syushikubun13.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun13.TabIndex = 4513
        Me.TextBox_syushikubun13.TabStop = False
        '
        'TextBox_syushikubun12
        '
        Me.TextBox_syushikubun12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun12.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushikubun12.Location = New System.Drawing.Point(157, 350)
        Me.TextBox_syushikubun12.Multiline = True
        Me.TextBox_syushikubun12.Name = "TextBox_syushikubun12"
        Me.TextBox_syushikubun12.ReadOnly = True
        Me.TextBox_syushikubun12.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun12.TabIndex = 4512
        Me.TextBox_syushikubun12.TabStop = False
        '
        'TextBox_syushikubun11
        '
        Me.TextBox_syushikubun11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun11.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushikubun11.Location = New System.Drawing.Point(157, 329)
        Me.TextBox_syushikubun11.Multiline = True
        Me.TextBox_syushikubun11.Name = "TextBox_syushikubun11"
        Me.TextBox_syushikubun11.ReadOnly = True
        Me.TextBox_syushikubun11.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun11.TabIndex = 4511
        Me.TextBox_syushikubun11.TabStop = False
        '
        'TextBox_syushikubun10
        '
        Me.TextBox_syushikubun10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun10.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushikubun10.Location = New System.Drawing.Point(157, 308)
        Me.TextBox_syushikubun10.Multiline = True
        Me.TextBox_syushikubun10.Name = "TextBox_syushikubun10"
        Me.TextBox_syushikubun10.ReadOnly = True
        Me.TextBox_syushikubun10.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun10.TabIndex = 4510
        Me.TextBox_syushikubun10.TabStop = False
        '
        'TextBox_syushikubun9
        '
        Me.TextBox_syushikubun9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun9.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushikubun9.Location = New System.Drawing.Point(157, 287)
        Me.TextBox_syushikubun9.Multiline = True
        Me.TextBox_syushikubun9.Name = "TextBox_syushikubun9"
        Me.TextBox_syushikubun9.ReadOnly = True
        Me.TextBox_syushikubun9.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun9.TabIndex = 4509
        Me.TextBox_syushikubun9.TabStop = False
        '
        'TextBox_syushikubun8
        '
        Me.TextBox_syushikubun8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun8.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushikubun8.Location = New System.Drawing.Point(157, 266)
        Me.TextBox_syushikubun8.Multiline = True
        Me.TextBox_syushikubun8.Name = "TextBox_syushikubun8"
        Me.TextBox_syushikubun8.ReadOnly = True
        Me.TextBox_syushikubun8.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun8.TabIndex = 4508
        Me.TextBox_syushikubun8.TabStop = False
        '
        'TextBox_syushikubun7
        '
        Me.TextBox_syushikubun7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun7.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushikubun7.Location = New System.Drawing.Point(157, 245)
        Me.TextBox_syushikubun7.Multiline = True
        Me.TextBox_syushikubun7.Name = "TextBox_syushikubun7"
        Me.TextBox_syushikubun7.ReadOnly = True
        Me.TextBox_syushikubun7.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun7.TabIndex = 4507
        Me.TextBox_syushikubun7.TabStop = False
        '
        'TextBox_syushikubun6
        '
        Me.TextBox_syushikubun6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun6.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushikubun6.Location = New System.Drawing.Point(157, 224)
        Me.TextBox_syushikubun6.Multiline = True
        Me.TextBox_syushikubun6.Name = "TextBox_syushikubun6"
        Me.TextBox_syushikubun6.ReadOnly = True
        Me.TextBox_syushikubun6.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun6.TabIndex = 4506
        Me.TextBox_syushikubun6.TabStop = False
        '
        'TextBox_syushikubun5
        '
        Me.TextBox_syushikubun5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun5.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushikubun5.Location = New System.Drawing.Point(157, 203)
        Me.TextBox_syushikubun5.Multiline = True
        Me.TextBox_syushikubun5.Name = "TextBox_syushikubun5"
        Me.TextBox_syushikubun5.ReadOnly = True
        Me.TextBox_syushikubun5.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun5.TabIndex = 4505
        Me.TextBox_syushikubun5.TabStop = False
        '
        'TextBox_syushikubun4
        '
        Me.TextBox_syushikubun4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun4.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushikubun4.Location = New System.Drawing.Point(157, 182)
        Me.TextBox_syushikubun4.Multiline = True
        Me.TextBox_syushikubun4.Name = "TextBox_syushikubun4"
        Me.TextBox_syushikubun4.ReadOnly = True
        Me.TextBox_syushikubun4.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun4.TabIndex = 4504
        Me.TextBox_syushikubun4.TabStop = False
        '
        'TextBox_syushikubun3
        '
        Me.TextBox_syushikubun3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun3.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushikubun3.Location = New System.Drawing.Point(157, 161)
        Me.TextBox_syushikubun3.Multiline = True
        Me.TextBox_syushikubun3.Name = "TextBox_syushikubun3"
        Me.TextBox_syushikubun3.ReadOnly = True
        Me.TextBox_syushikubun3.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun3.TabIndex = 4503
        Me.TextBox_syushikubun3.TabStop = False
        '
        'TextBox_syushikubun2
        '
        Me.TextBox_syushikubun2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun2.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushikubun2.Location = New System.Drawing.Point(157, 140)
        Me.TextBox_syushikubun2.Multiline = True
        Me.TextBox_syushikubun2.Name = "TextBox_syushikubun2"
        Me.TextBox_syushikubun2.ReadOnly = True
        Me.TextBox_syushikubun2.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun2.TabIndex = 4502
        Me.TextBox_syushikubun2.TabStop = False
        '
        'TextBox_syushikubun1
        '
        Me.TextBox_syushikubun1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun1.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_syushikubun1.Location = New System.Drawing.Point(157, 119)
        Me.TextBox_syushikubun1.Multiline = True
        Me.TextBox_syushikubun1.Name = "TextBox_syushikubun1"
        Me.TextBox_syushikubun1.ReadOnly = True
        Me.TextBox_syushikubun1.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_syushikubun1.TabIndex = 4454
        Me.TextBox_syushikubun1.TabStop = False
        '
        'TextBox_kisyukubun20
        '
        Me.TextBox_kisyukubun20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun20.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyukubun20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun20.Location = New System.Drawing.Point(517, 518)
        Me.TextBox_kisyukubun20.Multiline = True
        Me.TextBox_kisyukubun20.Name = "TextBox_kisyukubun20"
        Me.TextBox_kisyukubun20.ReadOnly = True
        Me.TextBox_kisyukubun20.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun20.TabIndex = 4500
        Me.TextBox_kisyukubun20.TabStop = False
        '
        'TextBox_kisyukubun19
        '
        Me.TextBox_kisyukubun19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun19.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyukubun19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun19.Location = New System.Drawing.Point(517, 497)
        Me.TextBox_kisyukubun19.Multiline = True
        Me.TextBox_kisyukubun19.Name = "TextBox_kisyukubun19"
        Me.TextBox_kisyukubun19.ReadOnly = True
        Me.TextBox_kisyukubun19.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun19.TabIndex = 4498
        Me.TextBox_kisyukubun19.TabStop = False
        '
        'TextBox_kisyukubun18
        '
        Me.TextBox_kisyukubun18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun18.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyukubun18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun18.Location = New System.Drawing.Point(517, 476)
        Me.TextBox_kisyukubun18.Multiline = True
        Me.TextBox_kisyukubun18.Name = "TextBox_kisyukubun18"
        Me.TextBox_kisyukubun18.ReadOnly = True
        Me.TextBox_kisyukubun18.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun18.TabIndex = 4496
        Me.TextBox_kisyukubun18.TabStop = False
        '
        'TextBox_kisyukubun17
        '
        Me.TextBox_kisyukubun17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun17.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyukubun17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun17.Location = New System.Drawing.Point(517, 455)
        Me.TextBox_kisyukubun17.Multiline = True
        Me.TextBox_kisyukubun17.Name = "TextBox_kisyukubun17"
        Me.TextBox_kisyukubun17.ReadOnly = True
        Me.TextBox_kisyukubun17.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun17.TabIndex = 4494
        Me.TextBox_kisyukubun17.TabStop = False
        '
        'TextBox_kisyukubun16
        '
        Me.TextBox_kisyukubun16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun16.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyukubun16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun16.Location = New System.Drawing.Point(517, 434)
        Me.TextBox_kisyukubun16.Multiline = True
        Me.TextBox_kisyukubun16.Name = "TextBox_kisyukubun16"
        Me.TextBox_kisyukubun16.ReadOnly = True
        Me.TextBox_kisyukubun16.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun16.TabIndex = 4492
        Me.TextBox_kisyukubun16.TabStop = False
        '
        'TextBox_kisyukubun15
        '
        Me.TextBox_kisyukubun15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun15.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyukubun15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun15.Location = New System.Drawing.Point(517, 413)
        Me.TextBox_kisyukubun15.Multiline = True
        Me.TextBox_kisyukubun15.Name = "TextBox_kisyukubun15"
        Me.TextBox_kisyukubun15.ReadOnly = True
        Me.TextBox_kisyukubun15.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun15.TabIndex = 4490
        Me.TextBox_kisyukubun15.TabStop = False
        '
        'TextBox_kisyukubun14
        '
        Me.TextBox_kisyukubun14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun14.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyukubun14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun14.Location = New System.Drawing.Point(517, 392)
        Me.TextBox_kisyukubun14.Multiline = True
        Me.TextBox_kisyukubun14.Name = "TextBox_kisyukubun14"
        Me.TextBox_kisyukubun14.ReadOnly = True
        Me.TextBox_kisyukubun14.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun14.TabIndex = 4488
        Me.TextBox_kisyukubun14.TabStop = False
        '
        'TextBox_kisyukubun13
        '
        Me.TextBox_kisyukubun13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun13.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyukubun13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun13.Location = New System.Drawing.Point(517, 371)
        Me.TextBox_kisyukubun13.Multiline = True
        Me.TextBox_kisyukubun13.Name = "TextBox_kisyukubun13"
        Me.TextBox_kisyukubun13.ReadOnly = True
        Me.TextBox_kisyukubun13.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun13.TabIndex = 4486
        Me.TextBox_kisyukubun13.TabStop = False
        '
        'TextBox_kisyukubun12
        '
        Me.TextBox_kisyukubun12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun12.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyukubun12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun12.Location = New System.Drawing.Point(517, 350)
        Me.TextBox_kisyukubun12.Multiline = True
        Me.TextBox_kisyukubun12.Name = "TextBox_kisyukubun12"
        Me.TextBox_kisyukubun12.ReadOnly = True
        Me.TextBox_kisyukubun12.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun12.TabIndex = 4484
        Me.TextBox_kisyukubun12.TabStop = False
        '
        'TextBox_kisyukubun11
        '
        Me.TextBox_kisyukubun11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun11.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyukubun11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun11.Location = New System.Drawing.Point(517, 329)
        Me.TextBox_kisyukubun11.Multiline = True
        Me.TextBox_kisyukubun11.Name = "TextBox_kisyukubun11"
        Me.TextBox_kisyukubun11.ReadOnly = True
        Me.TextBox_kisyukubun11.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun11.TabIndex = 4482
        Me.TextBox_kisyukubun11.TabStop = False
        '
        'TextBox_kisyukubun10
        '
        Me.TextBox_kisyukubun10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun10.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyukubun10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun10.Location = New System.Drawing.Point(517, 308)
        Me.TextBox_kisyukubun10.Multiline = True
        Me.TextBox_kisyukubun10.Name = "TextBox_kisyukubun10"
        Me.TextBox_kisyukubun10.ReadOnly = True
        Me.TextBox_kisyukubun10.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun10.TabIndex = 4480
        Me.TextBox_kisyukubun10.TabStop = False
        '
        'TextBox_kisyukubun9
        '
        Me.TextBox_kisyukubun9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun9.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyukubun9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun9.Location = New System.Drawing.Point(517, 287)
        Me.TextBox_kisyukubun9.Multiline = True
        Me.TextBox_kisyukubun9.Name = "TextBox_kisyukubun9"
        Me.TextBox_kisyukubun9.ReadOnly = True
        Me.TextBox_kisyukubun9.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun9.TabIndex = 4478
        Me.TextBox_kisyukubun9.TabStop = False
        '
        'TextBox_kisyukubun8
        '
        Me.TextBox_kisyukubun8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun8.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyukubun8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun8.Location = New System.Drawing.Point(517, 266)
        Me.TextBox_kisyukubun8.Multiline = True
        Me.TextBox_kisyukubun8.Name = "TextBox_kisyukubun8"
        Me.TextBox_kisyukubun8.ReadOnly = True
        Me.TextBox_kisyukubun8.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun8.TabIndex = 4476
        Me.TextBox_kisyukubun8.TabStop = False
        '
        'TextBox_kisyukubun7
        '
        Me.TextBox_kisyukubun7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun7.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyukubun7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun7.Location = New System.Drawing.Point(517, 245)
        Me.TextBox_kisyukubun7.Multiline = True
        Me.TextBox_kisyukubun7.Name = "TextBox_kisyukubun7"
        Me.TextBox_kisyukubun7.ReadOnly = True
        Me.TextBox_kisyukubun7.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun7.TabIndex = 4474
        Me.TextBox_kisyukubun7.TabStop = False
        '
        'TextBox_kisyukubun6
        '
        Me.TextBox_kisyukubun6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun6.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyukubun6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun6.Location = New System.Drawing.Point(517, 224)
        Me.TextBox_kisyukubun6.Multiline = True
        Me.TextBox_kisyukubun6.Name = "TextBox_kisyukubun6"
        Me.TextBox_kisyukubun6.ReadOnly = True
        Me.TextBox_kisyukubun6.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun6.TabIndex = 4472
        Me.TextBox_kisyukubun6.TabStop = False
        '
        'TextBox_kisyukubun5
        '
        Me.TextBox_kisyukubun5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun5.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyukubun5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun5.Location = New System.Drawing.Point(517, 203)
        Me.TextBox_kisyukubun5.Multiline = True
        Me.TextBox_kisyukubun5.Name = "TextBox_kisyukubun5"
        Me.TextBox_kisyukubun5.ReadOnly = True
        Me.TextBox_kisyukubun5.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun5.TabIndex = 4470
        Me.TextBox_kisyukubun5.TabStop = False
        '
        'TextBox_kisyukubun4
        '
        Me.TextBox_kisyukubun4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun4.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyukubun4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun4.Location = New System.Drawing.Point(517, 182)
        Me.TextBox_kisyukubun4.Multiline = True
        Me.TextBox_kisyukubun4.Name = "TextBox_kisyukubun4"
        Me.TextBox_kisyukubun4.ReadOnly = True
        Me.TextBox_kisyukubun4.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun4.TabIndex = 4468
        Me.TextBox_kisyukubun4.TabStop = False
        '
        'TextBox_kisyukubun3
        '
        Me.TextBox_kisyukubun3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun3.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyukubun3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun3.Location = New System.Drawing.Point(517, 161)
        Me.TextBox_kisyukubun3.Multiline = True
        Me.TextBox_kisyukubun3.Name = "TextBox_kisyukubun3"
        Me.TextBox_kisyukubun3.ReadOnly = True
        Me.TextBox_kisyukubun3.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun3.TabIndex = 4466
        Me.TextBox_kisyukubun3.TabStop = False
        '
        'TextBox_kisyukubun2
        '
        Me.TextBox_kisyukubun2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun2.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyukubun2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun2.Location = New System.Drawing.Point(517, 140)
        Me.TextBox_kisyukubun2.Multiline = True
        Me.TextBox_kisyukubun2.Name = "TextBox_kisyukubun2"
        Me.TextBox_kisyukubun2.ReadOnly = True
        Me.TextBox_kisyukubun2.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun2.TabIndex = 4464
        Me.TextBox_kisyukubun2.TabStop = False
        '
        'TextBox_kisyukubun1
        '
        Me.TextBox_kisyukubun1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun1.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_kisyukubun1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kisyukubun1.Location = New System.Drawing.Point(517, 119)
        Me.TextBox_kisyukubun1.Multiline = True
        Me.TextBox_kisyukubun1.Name = "TextBox_kisyukubun1"
        Me.TextBox_kisyukubun1.ReadOnly = True
        Me.TextBox_kisyukubun1.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_kisyukubun1.TabIndex = 4456
        Me.TextBox_kisyukubun1.TabStop = False
        '
        'TextBox_daibangou20
        '
        Me.TextBox_daibangou20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou20.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_daibangou20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou20.Location = New System.Drawing.Point(582, 518)
        Me.TextBox_daibangou20.MaxLength = 4
        Me.TextBox_daibangou20.Multiline = True
        Me.TextBox_daibangou20.Name = "TextBox_daibangou20"
        Me.TextBox_daibangou20.ReadOnly = True
        Me.TextBox_daibangou20.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_daibangou20.TabIndex = 4501
        Me.TextBox_daibangou20.TabStop = False
        Me.TextBox_daibangou20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou19
        '
        Me.TextBox_daibangou19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou19.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_daibangou19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou19.Location = New System.Drawing.Point(582, 497)
        Me.TextBox_daibangou19.MaxLength = 4
        Me.TextBox_daibangou19.Multiline = True
        Me.TextBox_daibangou19.Name = "TextBox_daibangou19"
        Me.TextBox_daibangou19.ReadOnly = True
        Me.TextBox_daibangou19.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_daibangou19.TabIndex = 4499
        Me.TextBox_daibangou19.TabStop = False
        Me.TextBox_daibangou19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou18
        '
        Me.TextBox_daibangou18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou18.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_daibangou18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou18.Location = New System.Drawing.Point(582, 476)
        Me.TextBox_daibangou18.MaxLength = 4
        Me.TextBox_daibangou18.Multiline = True
        Me.TextBox_daibangou18.Name = "TextBox_daibangou18"
        Me.TextBox_daibangou18.ReadOnly = True
        Me.TextBox_daibangou18.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_daibangou18.TabIndex = 4497
        Me.TextBox_daibangou18.TabStop = False
        Me.TextBox_daibangou18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou17
        '
        Me.TextBox_daibangou17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou17.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_daibangou17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou17.Location = New System.Drawing.Point(582, 455)
        Me.TextBox_daibangou17.MaxLength = 4
        Me.TextBox_daibangou17.Multiline = True
        Me.TextBox_daibangou17.Name = "TextBox_daibangou17"
        Me.TextBox_daibangou17.ReadOnly = True
        Me.TextBox_daibangou17.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_daibangou17.TabIndex = 4495
        Me.TextBox_daibangou17.TabStop = False
        Me.TextBox_daibangou17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou16
        '
        Me.TextBox_daibangou16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou16.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_daibangou16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou16.Location = New System.Drawing.Point(582, 434)
        Me.TextBox_daibangou16.MaxLength = 4
        Me.TextBox_daibangou16.Multiline = True
        Me.TextBox_daibangou16.Name = "TextBox_daibangou16"
        Me.TextBox_daibangou16.ReadOnly = True
        Me.TextBox_daibangou16.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_daibangou16.TabIndex = 4493
        Me.TextBox_daibangou16.TabStop = False
        Me.TextBox_daibangou16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou15
        '
        Me.TextBox_daibangou15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou15.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_daibangou15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou15.Location = New System.Drawing.Point(582, 413)
        Me.TextBox_daibangou15.MaxLength = 4
        Me.TextBox_daibangou15.Multiline = True
        Me.TextBox_daibangou15.Name = "TextBox_daibangou15"
        Me.TextBox_daibangou15.ReadOnly = True
        Me.TextBox_daibangou15.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_daibangou15.TabIndex = 4491
        Me.TextBox_daibangou15.TabStop = False
        Me.TextBox_daibangou15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou14
        '
        Me.TextBox_daibangou14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou14.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_daibangou14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou14.Location = New System.Drawing.Point(582, 392)
        Me.TextBox_daibangou14.MaxLength = 4
        Me.TextBox_daibangou14.Multiline = True
        Me.TextBox_daibangou14.Name = "TextBox_daibangou14"
        Me.TextBox_daibangou14.ReadOnly = True
        Me.TextBox_daibangou14.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_daibangou14.TabIndex = 4489
        Me.TextBox_daibangou14.TabStop = False
        Me.TextBox_daibangou14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou13
        '
        Me.TextBox_daibangou13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou13.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_daibangou13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou13.Location = New System.Drawing.Point(582, 371)
        Me.TextBox_daibangou13.MaxLength = 4
        Me.TextBox_daibangou13.Multiline = True
        Me.TextBox_daibangou13.Name = "TextBox_daibangou13"
        Me.TextBox_daibangou13.ReadOnly = True
        Me.TextBox_daibangou13.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_daibangou13.TabIndex = 4487
        Me.TextBox_daibangou13.TabStop = False
        Me.TextBox_daibangou13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou12
        '
        Me.TextBox_daibangou12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou12.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_daibangou12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou12.Location = New System.Drawing.Point(582, 350)
        Me.TextBox_daibangou12.MaxLength = 4
        Me.TextBox_daibangou12.Multiline = True
        Me.TextBox_daibangou12.Name = "TextBox_daibangou12"
        Me.TextBox_daibangou12.ReadOnly = True
        Me.TextBox_daibangou12.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_daibangou12.TabIndex = 4485
        Me.TextBox_daibangou12.TabStop = False
        Me.TextBox_daibangou12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou11
        '
        Me.TextBox_daibangou11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou11.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_daibangou11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou11.Location = New System.Drawing.Point(582, 329)
        Me.TextBox_daibangou11.MaxLength = 4
        Me.TextBox_daibangou11.Multiline = True
        Me.TextBox_daibangou11.Name = "TextBox_daibangou11"
        Me.TextBox_daibangou11.ReadOnly = True
        Me.TextBox_daibangou11.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_daibangou11.TabIndex = 4483
        Me.TextBox_daibangou11.TabStop = False
        Me.TextBox_daibangou11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou10
        '
        Me.TextBox_daibangou10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou10.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_daibangou10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou10.Location = New System.Drawing.Point(582, 308)
        Me.TextBox_daibangou10.MaxLength = 4
        Me.TextBox_daibangou10.Multiline = True
        Me.TextBox_daibangou10.Name = "TextBox_daibangou10"
        Me.TextBox_daibangou10.ReadOnly = True
        Me.TextBox_daibangou10.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_daibangou10.TabIndex = 4481
        Me.TextBox_daibangou10.TabStop = False
        Me.TextBox_daibangou10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou9
        '
        Me.TextBox_daibangou9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou9.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_daibangou9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou9.Location = New System.Drawing.Point(582, 287)
        Me.TextBox_daibangou9.MaxLength = 4
        Me.TextBox_daibangou9.Multiline = True
        Me.TextBox_daibangou9.Name = "TextBox_daibangou9"
        Me.TextBox_daibangou9.ReadOnly = True
        Me.TextBox_daibangou9.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_daibangou9.TabIndex = 4479
        Me.TextBox_daibangou9.TabStop = False
        Me.TextBox_daibangou9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou8
        '
        Me.TextBox_daibangou8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou8.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_daibangou8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou8.Location = New System.Drawing.Point(582, 266)
        Me.TextBox_daibangou8.MaxLength = 4
        Me.TextBox_daibangou8.Multiline = True
        Me.TextBox_daibangou8.Name = "TextBox_daibangou8"
        Me.TextBox_daibangou8.ReadOnly = True
        Me.TextBox_daibangou8.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_daibangou8.TabIndex = 4477
        Me.TextBox_daibangou8.TabStop = False
        Me.TextBox_daibangou8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou7
        '
        Me.TextBox_daibangou7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou7.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_daibangou7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou7.Location = New System.Drawing.Point(582, 245)
        Me.TextBox_daibangou7.MaxLength = 4
        Me.TextBox_daibangou7.Multiline = True
        Me.TextBox_daibangou7.Name = "TextBox_daibangou7"
        Me.TextBox_daibangou7.ReadOnly = True
        Me.TextBox_daibangou7.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_daibangou7.TabIndex = 4475
        Me.TextBox_daibangou7.TabStop = False
        Me.TextBox_daibangou7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou6
        '
        Me.TextBox_daibangou6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou6.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_daibangou6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou6.Location = New System.Drawing.Point(582, 224)
        Me.TextBox_daibangou6.MaxLength = 4
        Me.TextBox_daibangou6.Multiline = True
        Me.TextBox_daibangou6.Name = "TextBox_daibangou6"
        Me.TextBox_daibangou6.ReadOnly = True
        Me.TextBox_daibangou6.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_daibangou6.TabIndex = 4473
        Me.TextBox_daibangou6.TabStop = False
        Me.TextBox_daibangou6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou5
        '
        Me.TextBox_daibangou5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou5.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_daibangou5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou5.Location = New System.Drawing.Point(582, 203)
        Me.TextBox_daibangou5.MaxLength = 4
        Me.TextBox_daibangou5.Multiline = True
        Me.TextBox_daibangou5.Name = "TextBox_daibangou5"
        Me.TextBox_daibangou5.ReadOnly = True
        Me.TextBox_daibangou5.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_daibangou5.TabIndex = 4471
        Me.TextBox_daibangou5.TabStop = False
        Me.TextBox_daibangou5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou4
        '
        Me.TextBox_daibangou4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou4.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_daibangou4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou4.Location = New System.Drawing.Point(582, 182)
        Me.TextBox_daibangou4.MaxLength = 4
        Me.TextBox_daibangou4.Multiline = True
        Me.TextBox_daibangou4.Name = "TextBox_daibangou4"
        Me.TextBox_daibangou4.ReadOnly = True
        Me.TextBox_daibangou4.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_daibangou4.TabIndex = 4469
        Me.TextBox_daibangou4.TabStop = False
        Me.TextBox_daibangou4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou3
        '
        Me.TextBox_daibangou3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou3.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_daibangou3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou3.Location = New System.Drawing.Point(582, 161)
        Me.TextBox_daibangou3.MaxLength = 4
        Me.TextBox_daibangou3.Multiline = True
        Me.TextBox_daibangou3.Name = "TextBox_daibangou3"
        Me.TextBox_daibangou3.ReadOnly = True
        Me.TextBox_daibangou3.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_daibangou3.TabIndex = 4467
        Me.TextBox_daibangou3.TabStop = False
        Me.TextBox_daibangou3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou2
        '
        Me.TextBox_daibangou2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou2.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_daibangou2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou2.Location = New System.Drawing.Point(582, 140)
        Me.TextBox_daibangou2.MaxLength = 4
        Me.TextBox_daibangou2.Multiline = True
        Me.TextBox_daibangou2.Name = "TextBox_daibangou2"
        Me.TextBox_daibangou2.ReadOnly = True
        Me.TextBox_daibangou2.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_daibangou2.TabIndex = 4465
        Me.TextBox_daibangou2.TabStop = False
        Me.TextBox_daibangou2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou1
        '
        Me.TextBox_daibangou1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou1.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_daibangou1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou1.Location = New System.Drawing.Point(582, 119)
        Me.TextBox_daibangou1.MaxLength = 4
        Me.TextBox_daibangou1.Multiline = True
        Me.TextBox_daibangou1.Name = "TextBox_daibangou1"
        Me.TextBox_daibangou1.ReadOnly = True
        Me.TextBox_daibangou1.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_daibangou1.TabIndex = 4458
        Me.TextBox_daibangou1.TabStop = False
        Me.TextBox_daibangou1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_syushikubun
        '
        Me.Label_syushikubun.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_syushikubun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_syushikubun.ForeColor = System.Drawing.Color.Aqua
        Me.Label_syushikubun.Location = New System.Drawing.Point(157, 98)
        Me.Label_syushikubun.Name = "Label_syushikubun"
        Me.Label_syushikubun.Size = New System.Drawing.Size(65, 21)
        Me.Label_syushikubun.TabIndex = 4463
        Me.Label_syushikubun.Text = "収支区分"
        Me.Label_syushikubun.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_kisyukubun
        '
        Me.Label_kisyukubun.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_kisyukubun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_kisyukubun.ForeColor = System.Drawing.Color.Aqua
        Me.Label_kisyukubun.Location = New System.Drawing.Point(517, 98)
        Me.Label_kisyukubun.Name = "Label_kisyukubun"
        Me.Label_kisyukubun.Size = New System.Drawing.Size(65, 21)
        Me.Label_kisyukubun.TabIndex = 4462
        Me.Label_kisyukubun.Text = "機種区分"
        Me.Label_kisyukubun.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_daibangou
        '
        Me.Label_daibangou.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_daibangou.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_daibangou.ForeColor = System.Drawing.Color.Aqua
        Me.Label_daibangou.Location = New System.Drawing.Point(582, 98)
        Me.Label_daibangou.Name = "Label_daibangou"
        Me.Label_daibangou.Size = New System.Drawing.Size(50, 21)
        Me.Label_daibangou.TabIndex = 4461
        Me.Label_daibangou.Text = "台番"
        Me.Label_daibangou.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_kisyu
        '
        Me.Label_kisyu.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_kisyu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_kisyu.ForeColor = System.Drawing.Color.Aqua
        Me.Label_kisyu.Location = New System.Drawing.Point(367, 98)
        Me.Label_kisyu.Name = "Label_kisyu"
        Me.Label_kisyu.Size = New System.Drawing.Size(150, 21)
        Me.Label_kisyu.TabIndex = 4460
        Me.Label_kisyu.Text = "機種"
        Me.Label_kisyu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_mise
        '
        Me.Label_mise.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_mise.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_mise.ForeColor = System.Drawing.Color.Aqua
        Me.Label_mise.Location = New System.Drawing.Point(222, 98)
        Me.Label_mise.Name = "Label_mise"
        Me.Label_mise.Size = New System.Drawing.Size(145, 21)
        Me.Label_mise.TabIndex = 4459
        Me.Label_mise.Text = "店"
        Me.Label_mise.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VScrollBar_kensu
        '
        Me.VScrollBar_kensu.Location = New System.Drawing.Point(984, 119)
        Me.VScrollBar_kensu.Maximum = 9979
        Me.VScrollBar_kensu.Name = "VScrollBar_kensu"
        Me.VScrollBar_kensu.Size = New System.Drawing.Size(17, 420)
        Me.VScrollBar_kensu.TabIndex = 4580
        Me.VScrollBar_kensu.TabStop = True
        '
        'TextBox_end_hiduke
        '
        Me.TextBox_end_hiduke.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_end_hiduke.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_end_hiduke.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_end_hiduke.Location = New System.Drawing.Point(252, 48)
        Me.TextBox_end_hiduke.MaxLength = 0
        Me.TextBox_end_hiduke.Multiline = True
        Me.TextBox_end_hiduke.Name = "TextBox_end_hiduke"
        Me.TextBox_end_hiduke.ReadOnly = True
        Me.TextBox_end_hiduke.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_end_hiduke.TabIndex = 4607
        '
        'TextBox_start_hiduke
        '
        Me.TextBox_start_hiduke.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_start_hiduke.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_start_hiduke.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran
        Me.TextBox_start_hiduke.Location = New System.Drawing.Point(82, 48)
        Me.TextBox_start_hiduke.MaxLength = 0
        Me.TextBox_start_hiduke.Multiline = True
        Me.TextBox_start_hiduke.Name = "TextBox_start_hiduke"
        Me.TextBox_start_hiduke.ReadOnly = True
        Me.TextBox_start_hiduke.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_start_hiduke.TabIndex = 4606
        '
        'Label_syuryou_hiduke
        '
        Me.Label_syuryou_hiduke.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_syuryou_hiduke.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_syuryou_hiduke.ForeColor = System.Drawing.Color.Magenta
        Me.Label_syuryou_hiduke.Location = New System.Drawing.Point(182, 48)
        Me.Label_syuryou_hiduke.Name = "Label_syuryou_hiduke"
        Me.Label_syuryou_hiduke.Size = New System.Drawing.Size(70, 21)
        Me.Label_syuryou_hiduke.TabIndex = 4605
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
        Me.Label_kaishi_hiduke.TabIndex = 4603
        Me.Label_kaishi_hiduke.Text = "開始日付"
        Me.Label_kaishi_hiduke.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_goukei
        '
        Me.Label_goukei.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_goukei.ForeColor = System.Drawing.Color.Cyan
        Me.Label_goukei.Location = New System.Drawing.Point(562, 539)

    End Sub

End Class
