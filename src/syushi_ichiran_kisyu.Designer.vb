<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class syushi_ichiran_kisyu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(syushi_ichiran_kisyu))
        Me.TextBox_kisyukubun10 = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip_syushi_ichiran_kisyu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TextBox_kisyukubun9 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun8 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun7 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun6 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun5 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun4 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun3 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun2 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun1 = New System.Windows.Forms.TextBox()
        Me.VScrollBar_kensu = New System.Windows.Forms.VScrollBar()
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
        Me.SuspendLayout()
        '
        'TextBox_kisyukubun10
        '
        Me.TextBox_kisyukubun10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun10.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran_kisyu
        Me.TextBox_kisyukubun10.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun10.Location = New System.Drawing.Point(312, 201)
        Me.TextBox_kisyukubun10.MaxLength = 100
        Me.TextBox_kisyukubun10.Multiline = True
        Me.TextBox_kisyukubun10.Name = "TextBox_kisyukubun10"
        Me.TextBox_kisyukubun10.ReadOnly = True
        Me.TextBox_kisyukubun10.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyukubun10.TabIndex = 3127
        Me.TextBox_kisyukubun10.TabStop = False
        '
        'ContextMenuStrip_syushi_ichiran_kisyu
        '
        Me.ContextMenuStrip_syushi_ichiran_kisyu.Name = "ContextMenuStrip_syushi_ichiran_kisyu"
        Me.ContextMenuStrip_syushi_ichiran_kisyu.Size = New System.Drawing.Size(61, 4)
        '
        'TextBox_kisyukubun9
        '
        Me.TextBox_kisyukubun9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun9.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran_kisyu
        Me.TextBox_kisyukubun9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun9.Location = New System.Drawing.Point(312, 180)
        Me.TextBox_kisyukubun9.MaxLength = 100
        Me.TextBox_kisyukubun9.Multiline = True
        Me.TextBox_kisyukubun9.Name = "TextBox_kisyukubun9"
        Me.TextBox_kisyukubun9.ReadOnly = True
        Me.TextBox_kisyukubun9.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyukubun9.TabIndex = 3126
        Me.TextBox_kisyukubun9.TabStop = False
        '
        'TextBox_kisyukubun8
        '
        Me.TextBox_kisyukubun8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun8.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran_kisyu
        Me.TextBox_kisyukubun8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun8.Location = New System.Drawing.Point(312, 159)
        Me.TextBox_kisyukubun8.MaxLength = 100
        Me.TextBox_kisyukubun8.Multiline = True
        Me.TextBox_kisyukubun8.Name = "TextBox_kisyukubun8"
        Me.TextBox_kisyukubun8.ReadOnly = True
        Me.TextBox_kisyukubun8.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyukubun8.TabIndex = 3125
        Me.TextBox_kisyukubun8.TabStop = False
        '
        'TextBox_kisyukubun7
        '
        Me.TextBox_kisyukubun7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun7.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran_kisyu
        Me.TextBox_kisyukubun7.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun7.Location = New System.Drawing.Point(312, 138)
        Me.TextBox_kisyukubun7.MaxLength = 100
        Me.TextBox_kisyukubun7.Multiline = True
        Me.TextBox_kisyukubun7.Name = "TextBox_kisyukubun7"
        Me.TextBox_kisyukubun7.ReadOnly = True
        Me.TextBox_kisyukubun7.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyukubun7.TabIndex = 3124
        Me.TextBox_kisyukubun7.TabStop = False
        '
        'TextBox_kisyukubun6
        '
        Me.TextBox_kisyukubun6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun6.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran_kisyu
        Me.TextBox_kisyukubun6.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun6.Location = New System.Drawing.Point(312, 117)
        Me.TextBox_kisyukubun6.MaxLength = 100
        Me.TextBox_kisyukubun6.Multiline = True
        Me.TextBox_kisyukubun6.Name = "TextBox_kisyukubun6"
        Me.TextBox_kisyukubun6.ReadOnly = True
        Me.TextBox_kisyukubun6.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyukubun6.TabIndex = 3123
        Me.TextBox_kisyukubun6.TabStop = False
        '
        'TextBox_kisyukubun5
        '
        Me.TextBox_kisyukubun5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun5.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran_kisyu
        Me.TextBox_kisyukubun5.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun5.Location = New System.Drawing.Point(312, 96)
        Me.TextBox_kisyukubun5.MaxLength = 100
        Me.TextBox_kisyukubun5.Multiline = True
        Me.TextBox_kisyukubun5.Name = "TextBox_kisyukubun5"
        Me.TextBox_kisyukubun5.ReadOnly = True
        Me.TextBox_kisyukubun5.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyukubun5.TabIndex = 3122
        Me.TextBox_kisyukubun5.TabStop = False
        '
        'TextBox_kisyukubun4
        '
        Me.TextBox_kisyukubun4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun4.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran_kisyu
        Me.TextBox_kisyukubun4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun4.Location = New System.Drawing.Point(312, 75)
        Me.TextBox_kisyukubun4.MaxLength = 100
        Me.TextBox_kisyukubun4.Multiline = True
        Me.TextBox_kisyukubun4.Name = "TextBox_kisyukubun4"
        Me.TextBox_kisyukubun4.ReadOnly = True
        Me.TextBox_kisyukubun4.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyukubun4.TabIndex = 3121
        Me.TextBox_kisyukubun4.TabStop = False
        '
        'TextBox_kisyukubun3
        '
        Me.TextBox_kisyukubun3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun3.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran_kisyu
        Me.TextBox_kisyukubun3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun3.Location = New System.Drawing.Point(312, 54)
        Me.TextBox_kisyukubun3.MaxLength = 100
        Me.TextBox_kisyukubun3.Multiline = True
        Me.TextBox_kisyukubun3.Name = "TextBox_kisyukubun3"
        Me.TextBox_kisyukubun3.ReadOnly = True
        Me.TextBox_kisyukubun3.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyukubun3.TabIndex = 3120
        Me.TextBox_kisyukubun3.TabStop = False
        '
        'TextBox_kisyukubun2
        '
        Me.TextBox_kisyukubun2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun2.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran_kisyu
        Me.TextBox_kisyukubun2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun2.Location = New System.Drawing.Point(312, 33)
        Me.TextBox_kisyukubun2.MaxLength = 100
        Me.TextBox_kisyukubun2.Multiline = True
        Me.TextBox_kisyukubun2.Name = "TextBox_kisyukubun2"
        Me.TextBox_kisyukubun2.ReadOnly = True
        Me.TextBox_kisyukubun2.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyukubun2.TabIndex = 3119
        Me.TextBox_kisyukubun2.TabStop = False
        '
        'TextBox_kisyukubun1
        '
        Me.TextBox_kisyukubun1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun1.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran_kisyu
        Me.TextBox_kisyukubun1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun1.Location = New System.Drawing.Point(312, 12)
        Me.TextBox_kisyukubun1.MaxLength = 100
        Me.TextBox_kisyukubun1.Multiline = True
        Me.TextBox_kisyukubun1.Name = "TextBox_kisyukubun1"
        Me.TextBox_kisyukubun1.ReadOnly = True
        Me.TextBox_kisyukubun1.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyukubun1.TabIndex = 3118
        Me.TextBox_kisyukubun1.TabStop = False
        '
        'VScrollBar_kensu
        '
        Me.VScrollBar_kensu.Location = New System.Drawing.Point(422, 13)
        Me.VScrollBar_kensu.Maximum = 9979
        Me.VScrollBar_kensu.Name = "VScrollBar_kensu"
        Me.VScrollBar_kensu.Size = New System.Drawing.Size(17, 210)
        Me.VScrollBar_kensu.TabIndex = 3117
        Me.VScrollBar_kensu.TabStop = True
        '
        'TextBox_kisyu10
        '
        Me.TextBox_kisyu10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu10.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran_kisyu
        Me.TextBox_kisyu10.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu10.Location = New System.Drawing.Point(12, 201)
        Me.TextBox_kisyu10.MaxLength = 100
        Me.TextBox_kisyu10.Multiline = True
        Me.TextBox_kisyu10.Name = "TextBox_kisyu10"
        Me.TextBox_kisyu10.ReadOnly = True
        Me.TextBox_kisyu10.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_kisyu10.TabIndex = 3116
        '
        'TextBox_kisyu9
        '
        Me.TextBox_kisyu9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu9.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran_kisyu
        Me.TextBox_kisyu9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu9.Location = New System.Drawing.Point(12, 180)
        Me.TextBox_kisyu9.MaxLength = 100
        Me.TextBox_kisyu9.Multiline = True
        Me.TextBox_kisyu9.Name = "TextBox_kisyu9"
        Me.TextBox_kisyu9.ReadOnly = True
        Me.TextBox_kisyu9.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_kisyu9.TabIndex = 3115
        '
        'TextBox_kisyu8
        '
        Me.TextBox_kisyu8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu8.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran_kisyu
        Me.TextBox_kisyu8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu8.Location = New System.Drawing.Point(12, 159)
        Me.TextBox_kisyu8.MaxLength = 100
        Me.TextBox_kisyu8.Multiline = True
        Me.TextBox_kisyu8.Name = "TextBox_kisyu8"
        Me.TextBox_kisyu8.ReadOnly = True
        Me.TextBox_kisyu8.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_kisyu8.TabIndex = 3114
        '
        'TextBox_kisyu7
        '
        Me.TextBox_kisyu7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu7.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran_kisyu
        Me.TextBox_kisyu7.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu7.Location = New System.Drawing.Point(12, 138)
        Me.TextBox_kisyu7.MaxLength = 100
        Me.TextBox_kisyu7.Multiline = True
        Me.TextBox_kisyu7.Name = "TextBox_kisyu7"
        Me.TextBox_kisyu7.ReadOnly = True
        Me.TextBox_kisyu7.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_kisyu7.TabIndex = 3113
        '
        'TextBox_kisyu6
        '
        Me.TextBox_kisyu6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu6.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran_kisyu
        Me.TextBox_kisyu6.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu6.Location = New System.Drawing.Point(12, 117)
        Me.TextBox_kisyu6.MaxLength = 100
        Me.TextBox_kisyu6.Multiline = True
        Me.TextBox_kisyu6.Name = "TextBox_kisyu6"
        Me.TextBox_kisyu6.ReadOnly = True
        Me.TextBox_kisyu6.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_kisyu6.TabIndex = 3112
        '
        'TextBox_kisyu5
        '
        Me.TextBox_kisyu5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu5.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran_kisyu
        Me.TextBox_kisyu5.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu5.Location = New System.Drawing.Point(12, 96)
        Me.TextBox_kisyu5.MaxLength = 100
        Me.TextBox_kisyu5.Multiline = True
        Me.TextBox_kisyu5.Name = "TextBox_kisyu5"
        Me.TextBox_kisyu5.ReadOnly = True
        Me.TextBox_kisyu5.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_kisyu5.TabIndex = 3111
        '
        'TextBox_kisyu4
        '
        Me.TextBox_kisyu4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu4.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran_kisyu
        Me.TextBox_kisyu4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu4.Location = New System.Drawing.Point(12, 75)
        Me.TextBox_kisyu4.MaxLength = 100
        Me.TextBox_kisyu4.Multiline = True
        Me.TextBox_kisyu4.Name = "TextBox_kisyu4"
        Me.TextBox_kisyu4.ReadOnly = True
        Me.TextBox_kisyu4.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_kisyu4.TabIndex = 3110
        '
        'TextBox_kisyu3
        '
        Me.TextBox_kisyu3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu3.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran_kisyu
        Me.TextBox_kisyu3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu3.Location = New System.Drawing.Point(12, 54)
        Me.TextBox_kisyu3.MaxLength = 100
        Me.TextBox_kisyu3.Multiline = True
        Me.TextBox_kisyu3.Name = "TextBox_kisyu3"
        Me.TextBox_kisyu3.ReadOnly = True
        Me.TextBox_kisyu3.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_kisyu3.TabIndex = 3109
        '
        'TextBox_kisyu2
        '
        Me.TextBox_kisyu2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu2.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran_kisyu
        Me.TextBox_kisyu2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu2.Location = New System.Drawing.Point(12, 33)
        Me.TextBox_kisyu2.MaxLength = 100
        Me.TextBox_kisyu2.Multiline = True
        Me.TextBox_kisyu2.Name = "TextBox_kisyu2"
        Me.TextBox_kisyu2.ReadOnly = True
        Me.TextBox_kisyu2.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_kisyu2.TabIndex = 3108
        '
        'TextBox_kisyu1
        '
        Me.TextBox_kisyu1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyu1.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran_kisyu
        Me.TextBox_kisyu1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyu1.Location = New System.Drawing.Point(12, 12)
        Me.TextBox_kisyu1.MaxLength = 100
        Me.TextBox_kisyu1.Multiline = True
        Me.TextBox_kisyu1.Name = "TextBox_kisyu1"
        Me.TextBox_kisyu1.ReadOnly = True
        Me.TextBox_kisyu1.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_kisyu1.TabIndex = 3107
        '
        'syushi_ichiran_kisyu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(454, 231)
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
        Me.Controls.Add(Me.VScrollBar_kensu)
        Me.Controls.Add(Me.TextBox_kisyu10)
        Me.Controls.Add(Me.TextBox_kisyu9)
        Me.Controls.Add(Me.TextBox_kisyu8)
        Me.Controls.Add(Me.TextBox_kisyu7)
        Me.Controls.Add(Me.TextBox_kisyu6)
        Me.Controls.Add(Me.TextBox_kisyu5)
        Me.Controls.Add(Me.TextBox_kisyu4)
        Me.Controls.Add(Me.TextBox_kisyu3)
        Me.Controls.Add(Me.TextBox_kisyu2)
        Me.Controls.Add(Me.TextBox_kisyu1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "syushi_ichiran_kisyu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "機種選択"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox_kisyukubun10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun1 As System.Windows.Forms.TextBox
    Friend WithEvents VScrollBar_kensu As System.Windows.Forms.VScrollBar
    Friend WithEvents TextBox_kisyu10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu1 As System.Windows.Forms.TextBox
    Friend WithEvents ContextMenuStrip_syushi_ichiran_kisyu As System.Windows.Forms.ContextMenuStrip
End Class
