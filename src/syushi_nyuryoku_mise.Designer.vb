<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class syushi_nyuryoku_mise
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(syushi_nyuryoku_mise))
        Me.TextBox_mise10 = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip_syushi_nyuryoku_mise = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TextBox_mise9 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise8 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise7 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise6 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise5 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise4 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise3 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise2 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise1 = New System.Windows.Forms.TextBox()
        Me.VScrollBar_kensu = New System.Windows.Forms.VScrollBar()
        Me.SuspendLayout()
        '
        'TextBox_mise10
        '
        Me.TextBox_mise10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise10.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku_mise
        Me.TextBox_mise10.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise10.Location = New System.Drawing.Point(12, 201)
        Me.TextBox_mise10.MaxLength = 100
        Me.TextBox_mise10.Multiline = True
        Me.TextBox_mise10.Name = "TextBox_mise10"
        Me.TextBox_mise10.ReadOnly = True
        Me.TextBox_mise10.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_mise10.TabIndex = 1010
        '
        'ContextMenuStrip_syushi_nyuryoku_mise
        '
        Me.ContextMenuStrip_syushi_nyuryoku_mise.Name = "ContextMenuStrip_syushi_nyuryoku_mise"
        Me.ContextMenuStrip_syushi_nyuryoku_mise.Size = New System.Drawing.Size(61, 4)
        '
        'TextBox_mise9
        '
        Me.TextBox_mise9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise9.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku_mise
        Me.TextBox_mise9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise9.Location = New System.Drawing.Point(12, 180)
        Me.TextBox_mise9.MaxLength = 100
        Me.TextBox_mise9.Multiline = True
        Me.TextBox_mise9.Name = "TextBox_mise9"
        Me.TextBox_mise9.ReadOnly = True
        Me.TextBox_mise9.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_mise9.TabIndex = 1009
        '
        'TextBox_mise8
        '
        Me.TextBox_mise8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise8.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku_mise
        Me.TextBox_mise8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise8.Location = New System.Drawing.Point(12, 159)
        Me.TextBox_mise8.MaxLength = 100
        Me.TextBox_mise8.Multiline = True
        Me.TextBox_mise8.Name = "TextBox_mise8"
        Me.TextBox_mise8.ReadOnly = True
        Me.TextBox_mise8.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_mise8.TabIndex = 1008
        '
        'TextBox_mise7
        '
        Me.TextBox_mise7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise7.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku_mise
        Me.TextBox_mise7.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise7.Location = New System.Drawing.Point(12, 138)
        Me.TextBox_mise7.MaxLength = 100
        Me.TextBox_mise7.Multiline = True
        Me.TextBox_mise7.Name = "TextBox_mise7"
        Me.TextBox_mise7.ReadOnly = True
        Me.TextBox_mise7.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_mise7.TabIndex = 1007
        '
        'TextBox_mise6
        '
        Me.TextBox_mise6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise6.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku_mise
        Me.TextBox_mise6.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise6.Location = New System.Drawing.Point(12, 117)
        Me.TextBox_mise6.MaxLength = 100
        Me.TextBox_mise6.Multiline = True
        Me.TextBox_mise6.Name = "TextBox_mise6"
        Me.TextBox_mise6.ReadOnly = True
        Me.TextBox_mise6.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_mise6.TabIndex = 1006
        '
        'TextBox_mise5
        '
        Me.TextBox_mise5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise5.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku_mise
        Me.TextBox_mise5.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise5.Location = New System.Drawing.Point(12, 96)
        Me.TextBox_mise5.MaxLength = 100
        Me.TextBox_mise5.Multiline = True
        Me.TextBox_mise5.Name = "TextBox_mise5"
        Me.TextBox_mise5.ReadOnly = True
        Me.TextBox_mise5.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_mise5.TabIndex = 1005
        '
        'TextBox_mise4
        '
        Me.TextBox_mise4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise4.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku_mise
        Me.TextBox_mise4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise4.Location = New System.Drawing.Point(12, 75)
        Me.TextBox_mise4.MaxLength = 100
        Me.TextBox_mise4.Multiline = True
        Me.TextBox_mise4.Name = "TextBox_mise4"
        Me.TextBox_mise4.ReadOnly = True
        Me.TextBox_mise4.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_mise4.TabIndex = 1004
        '
        'TextBox_mise3
        '
        Me.TextBox_mise3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise3.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku_mise
        Me.TextBox_mise3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise3.Location = New System.Drawing.Point(12, 54)
        Me.TextBox_mise3.MaxLength = 100
        Me.TextBox_mise3.Multiline = True
        Me.TextBox_mise3.Name = "TextBox_mise3"
        Me.TextBox_mise3.ReadOnly = True
        Me.TextBox_mise3.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_mise3.TabIndex = 1003
        '
        'TextBox_mise2
        '
        Me.TextBox_mise2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise2.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku_mise
        Me.TextBox_mise2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise2.Location = New System.Drawing.Point(12, 33)
        Me.TextBox_mise2.MaxLength = 100
        Me.TextBox_mise2.Multiline = True
        Me.TextBox_mise2.Name = "TextBox_mise2"
        Me.TextBox_mise2.ReadOnly = True
        Me.TextBox_mise2.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_mise2.TabIndex = 1002
        '
        'TextBox_mise1
        '
        Me.TextBox_mise1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_mise1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_mise1.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku_mise
        Me.TextBox_mise1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_mise1.Location = New System.Drawing.Point(12, 12)
        Me.TextBox_mise1.MaxLength = 100
        Me.TextBox_mise1.Multiline = True
        Me.TextBox_mise1.Name = "TextBox_mise1"
        Me.TextBox_mise1.ReadOnly = True
        Me.TextBox_mise1.Size = New System.Drawing.Size(300, 21)
        Me.TextBox_mise1.TabIndex = 1001
        '
        'VScrollBar_kensu
        '
        Me.VScrollBar_kensu.Location = New System.Drawing.Point(312, 12)
        Me.VScrollBar_kensu.Maximum = 9979
        Me.VScrollBar_kensu.Name = "VScrollBar_kensu"
        Me.VScrollBar_kensu.Size = New System.Drawing.Size(17, 210)
        Me.VScrollBar_kensu.TabIndex = 1011
        Me.VScrollBar_kensu.TabStop = True
        '
        'syushi_nyuryoku_mise
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(344, 231)
        Me.Controls.Add(Me.VScrollBar_kensu)
        Me.Controls.Add(Me.TextBox_mise10)
        Me.Controls.Add(Me.TextBox_mise9)
        Me.Controls.Add(Me.TextBox_mise8)
        Me.Controls.Add(Me.TextBox_mise7)
        Me.Controls.Add(Me.TextBox_mise6)
        Me.Controls.Add(Me.TextBox_mise5)
        Me.Controls.Add(Me.TextBox_mise4)
        Me.Controls.Add(Me.TextBox_mise3)
        Me.Controls.Add(Me.TextBox_mise2)
        Me.Controls.Add(Me.TextBox_mise1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "syushi_nyuryoku_mise"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "店選択"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox_mise10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_mise9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_mise8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_mise7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_mise6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_mise5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_mise4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_mise3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_mise2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_mise1 As System.Windows.Forms.TextBox
    Friend WithEvents VScrollBar_kensu As System.Windows.Forms.VScrollBar
    Friend WithEvents ContextMenuStrip_syushi_nyuryoku_mise As System.Windows.Forms.ContextMenuStrip
End Class
