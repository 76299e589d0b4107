<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class syushi_ichiran_kashidama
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(syushi_ichiran_kashidama))
        Me.VScrollBar_kensu = New System.Windows.Forms.VScrollBar()
        Me.TextBox_kashidama10 = New System.Windows.Forms.TextBox()
        Me.TextBox_kashidama9 = New System.Windows.Forms.TextBox()
        Me.TextBox_kashidama8 = New System.Windows.Forms.TextBox()
        Me.TextBox_kashidama7 = New System.Windows.Forms.TextBox()
        Me.TextBox_kashidama6 = New System.Windows.Forms.TextBox()
        Me.TextBox_kashidama5 = New System.Windows.Forms.TextBox()
        Me.TextBox_kashidama4 = New System.Windows.Forms.TextBox()
        Me.TextBox_kashidama3 = New System.Windows.Forms.TextBox()
        Me.TextBox_kashidama2 = New System.Windows.Forms.TextBox()
        Me.TextBox_kashidama1 = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip_syushi_ichiran_kashidama = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SuspendLayout()
        '
        'VScrollBar_kensu
        '
        Me.VScrollBar_kensu.Location = New System.Drawing.Point(92, 12)
        Me.VScrollBar_kensu.Maximum = 9979
        Me.VScrollBar_kensu.Name = "VScrollBar_kensu"
        Me.VScrollBar_kensu.Size = New System.Drawing.Size(17, 210)
        Me.VScrollBar_kensu.TabIndex = 3106
        Me.VScrollBar_kensu.TabStop = True
        '
        'TextBox_kashidama10
        '
        Me.TextBox_kashidama10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama10.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran_kashidama
        Me.TextBox_kashidama10.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kashidama10.Location = New System.Drawing.Point(12, 201)
        Me.TextBox_kashidama10.MaxLength = 100
        Me.TextBox_kashidama10.Multiline = True
        Me.TextBox_kashidama10.Name = "TextBox_kashidama10"
        Me.TextBox_kashidama10.ReadOnly = True
        Me.TextBox_kashidama10.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kashidama10.TabIndex = 3105
        Me.TextBox_kashidama10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kashidama9
        '
        Me.TextBox_kashidama9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama9.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran_kashidama
        Me.TextBox_kashidama9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kashidama9.Location = New System.Drawing.Point(12, 180)
        Me.TextBox_kashidama9.MaxLength = 100
        Me.TextBox_kashidama9.Multiline = True
        Me.TextBox_kashidama9.Name = "TextBox_kashidama9"
        Me.TextBox_kashidama9.ReadOnly = True
        Me.TextBox_kashidama9.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kashidama9.TabIndex = 3104
        Me.TextBox_kashidama9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kashidama8
        '
        Me.TextBox_kashidama8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama8.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran_kashidama
        Me.TextBox_kashidama8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kashidama8.Location = New System.Drawing.Point(12, 159)
        Me.TextBox_kashidama8.MaxLength = 100
        Me.TextBox_kashidama8.Multiline = True
        Me.TextBox_kashidama8.Name = "TextBox_kashidama8"
        Me.TextBox_kashidama8.ReadOnly = True
        Me.TextBox_kashidama8.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kashidama8.TabIndex = 3103
        Me.TextBox_kashidama8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kashidama7
        '
        Me.TextBox_kashidama7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama7.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran_kashidama
        Me.TextBox_kashidama7.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kashidama7.Location = New System.Drawing.Point(12, 138)
        Me.TextBox_kashidama7.MaxLength = 100
        Me.TextBox_kashidama7.Multiline = True
        Me.TextBox_kashidama7.Name = "TextBox_kashidama7"
        Me.TextBox_kashidama7.ReadOnly = True
        Me.TextBox_kashidama7.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kashidama7.TabIndex = 3102
        Me.TextBox_kashidama7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kashidama6
        '
        Me.TextBox_kashidama6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama6.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran_kashidama
        Me.TextBox_kashidama6.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kashidama6.Location = New System.Drawing.Point(12, 117)
        Me.TextBox_kashidama6.MaxLength = 100
        Me.TextBox_kashidama6.Multiline = True
        Me.TextBox_kashidama6.Name = "TextBox_kashidama6"
        Me.TextBox_kashidama6.ReadOnly = True
        Me.TextBox_kashidama6.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kashidama6.TabIndex = 3101
        Me.TextBox_kashidama6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kashidama5
        '
        Me.TextBox_kashidama5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama5.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran_kashidama
        Me.TextBox_kashidama5.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kashidama5.Location = New System.Drawing.Point(12, 96)
        Me.TextBox_kashidama5.MaxLength = 100
        Me.TextBox_kashidama5.Multiline = True
        Me.TextBox_kashidama5.Name = "TextBox_kashidama5"
        Me.TextBox_kashidama5.ReadOnly = True
        Me.TextBox_kashidama5.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kashidama5.TabIndex = 3100
        Me.TextBox_kashidama5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kashidama4
        '
        Me.TextBox_kashidama4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama4.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran_kashidama
        Me.TextBox_kashidama4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kashidama4.Location = New System.Drawing.Point(12, 75)
        Me.TextBox_kashidama4.MaxLength = 100
        Me.TextBox_kashidama4.Multiline = True
        Me.TextBox_kashidama4.Name = "TextBox_kashidama4"
        Me.TextBox_kashidama4.ReadOnly = True
        Me.TextBox_kashidama4.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kashidama4.TabIndex = 3099
        Me.TextBox_kashidama4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kashidama3
        '
        Me.TextBox_kashidama3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama3.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran_kashidama
        Me.TextBox_kashidama3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kashidama3.Location = New System.Drawing.Point(12, 54)
        Me.TextBox_kashidama3.MaxLength = 100
        Me.TextBox_kashidama3.Multiline = True
        Me.TextBox_kashidama3.Name = "TextBox_kashidama3"
        Me.TextBox_kashidama3.ReadOnly = True
        Me.TextBox_kashidama3.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kashidama3.TabIndex = 3098
        Me.TextBox_kashidama3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kashidama2
        '
        Me.TextBox_kashidama2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama2.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran_kashidama
        Me.TextBox_kashidama2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kashidama2.Location = New System.Drawing.Point(12, 33)
        Me.TextBox_kashidama2.MaxLength = 100
        Me.TextBox_kashidama2.Multiline = True
        Me.TextBox_kashidama2.Name = "TextBox_kashidama2"
        Me.TextBox_kashidama2.ReadOnly = True
        Me.TextBox_kashidama2.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kashidama2.TabIndex = 3097
        Me.TextBox_kashidama2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kashidama1
        '
        Me.TextBox_kashidama1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kashidama1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kashidama1.ContextMenuStrip = Me.ContextMenuStrip_syushi_ichiran_kashidama
        Me.TextBox_kashidama1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kashidama1.Location = New System.Drawing.Point(12, 12)
        Me.TextBox_kashidama1.MaxLength = 100
        Me.TextBox_kashidama1.Multiline = True
        Me.TextBox_kashidama1.Name = "TextBox_kashidama1"
        Me.TextBox_kashidama1.ReadOnly = True
        Me.TextBox_kashidama1.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_kashidama1.TabIndex = 3096
        Me.TextBox_kashidama1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ContextMenuStrip_syushi_ichiran_kashidama
        '
        Me.ContextMenuStrip_syushi_ichiran_kashidama.Name = "ContextMenuStrip_syushi_ichiran_kashidama"
        Me.ContextMenuStrip_syushi_ichiran_kashidama.Size = New System.Drawing.Size(61, 4)
        '
        'syushi_ichiran_kashidama
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(124, 231)
        Me.Controls.Add(Me.VScrollBar_kensu)
        Me.Controls.Add(Me.TextBox_kashidama10)
        Me.Controls.Add(Me.TextBox_kashidama9)
        Me.Controls.Add(Me.TextBox_kashidama8)
        Me.Controls.Add(Me.TextBox_kashidama7)
        Me.Controls.Add(Me.TextBox_kashidama6)
        Me.Controls.Add(Me.TextBox_kashidama5)
        Me.Controls.Add(Me.TextBox_kashidama4)
        Me.Controls.Add(Me.TextBox_kashidama3)
        Me.Controls.Add(Me.TextBox_kashidama2)
        Me.Controls.Add(Me.TextBox_kashidama1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "syushi_ichiran_kashidama"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "貸玉選択"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents VScrollBar_kensu As VScrollBar
    Friend WithEvents TextBox_kashidama10 As TextBox
    Friend WithEvents TextBox_kashidama9 As TextBox
    Friend WithEvents TextBox_kashidama8 As TextBox
    Friend WithEvents TextBox_kashidama7 As TextBox
    Friend WithEvents TextBox_kashidama6 As TextBox
    Friend WithEvents TextBox_kashidama5 As TextBox
    Friend WithEvents TextBox_kashidama4 As TextBox
    Friend WithEvents TextBox_kashidama3 As TextBox
    Friend WithEvents TextBox_kashidama2 As TextBox
    Friend WithEvents TextBox_kashidama1 As TextBox
    Friend WithEvents ContextMenuStrip_syushi_ichiran_kashidama As ContextMenuStrip
End Class
