<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class syushi_nyuryoku_kadoujikan_fun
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(syushi_nyuryoku_kadoujikan_fun))
        Me.VScrollBar_kensu = New System.Windows.Forms.VScrollBar()
        Me.TextBox_fun10 = New System.Windows.Forms.TextBox()
        Me.TextBox_fun9 = New System.Windows.Forms.TextBox()
        Me.TextBox_fun8 = New System.Windows.Forms.TextBox()
        Me.TextBox_fun7 = New System.Windows.Forms.TextBox()
        Me.TextBox_fun6 = New System.Windows.Forms.TextBox()
        Me.TextBox_fun5 = New System.Windows.Forms.TextBox()
        Me.TextBox_fun4 = New System.Windows.Forms.TextBox()
        Me.TextBox_fun3 = New System.Windows.Forms.TextBox()
        Me.TextBox_fun2 = New System.Windows.Forms.TextBox()
        Me.TextBox_fun1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'VScrollBar_kensu
        '
        Me.VScrollBar_kensu.Location = New System.Drawing.Point(92, 12)
        Me.VScrollBar_kensu.Maximum = 9979
        Me.VScrollBar_kensu.Name = "VScrollBar_kensu"
        Me.VScrollBar_kensu.Size = New System.Drawing.Size(17, 210)
        Me.VScrollBar_kensu.TabIndex = 3117
        Me.VScrollBar_kensu.TabStop = True
        '
        'TextBox_fun10
        '
        Me.TextBox_fun10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_fun10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_fun10.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_fun10.Location = New System.Drawing.Point(12, 201)
        Me.TextBox_fun10.MaxLength = 100
        Me.TextBox_fun10.Multiline = True
        Me.TextBox_fun10.Name = "TextBox_fun10"
        Me.TextBox_fun10.ReadOnly = True
        Me.TextBox_fun10.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_fun10.TabIndex = 3116
        Me.TextBox_fun10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_fun9
        '
        Me.TextBox_fun9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_fun9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_fun9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_fun9.Location = New System.Drawing.Point(12, 180)
        Me.TextBox_fun9.MaxLength = 100
        Me.TextBox_fun9.Multiline = True
        Me.TextBox_fun9.Name = "TextBox_fun9"
        Me.TextBox_fun9.ReadOnly = True
        Me.TextBox_fun9.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_fun9.TabIndex = 3115
        Me.TextBox_fun9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_fun8
        '
        Me.TextBox_fun8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_fun8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_fun8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_fun8.Location = New System.Drawing.Point(12, 159)
        Me.TextBox_fun8.MaxLength = 100
        Me.TextBox_fun8.Multiline = True
        Me.TextBox_fun8.Name = "TextBox_fun8"
        Me.TextBox_fun8.ReadOnly = True
        Me.TextBox_fun8.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_fun8.TabIndex = 3114
        Me.TextBox_fun8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_fun7
        '
        Me.TextBox_fun7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_fun7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_fun7.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_fun7.Location = New System.Drawing.Point(12, 138)
        Me.TextBox_fun7.MaxLength = 100
        Me.TextBox_fun7.Multiline = True
        Me.TextBox_fun7.Name = "TextBox_fun7"
        Me.TextBox_fun7.ReadOnly = True
        Me.TextBox_fun7.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_fun7.TabIndex = 3113
        Me.TextBox_fun7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_fun6
        '
        Me.TextBox_fun6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_fun6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_fun6.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_fun6.Location = New System.Drawing.Point(12, 117)
        Me.TextBox_fun6.MaxLength = 100
        Me.TextBox_fun6.Multiline = True
        Me.TextBox_fun6.Name = "TextBox_fun6"
        Me.TextBox_fun6.ReadOnly = True
        Me.TextBox_fun6.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_fun6.TabIndex = 3112
        Me.TextBox_fun6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_fun5
        '
        Me.TextBox_fun5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_fun5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_fun5.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_fun5.Location = New System.Drawing.Point(12, 96)
        Me.TextBox_fun5.MaxLength = 100
        Me.TextBox_fun5.Multiline = True
        Me.TextBox_fun5.Name = "TextBox_fun5"
        Me.TextBox_fun5.ReadOnly = True
        Me.TextBox_fun5.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_fun5.TabIndex = 3111
        Me.TextBox_fun5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_fun4
        '
        Me.TextBox_fun4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_fun4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_fun4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_fun4.Location = New System.Drawing.Point(12, 75)
        Me.TextBox_fun4.MaxLength = 100
        Me.TextBox_fun4.Multiline = True
        Me.TextBox_fun4.Name = "TextBox_fun4"
        Me.TextBox_fun4.ReadOnly = True
        Me.TextBox_fun4.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_fun4.TabIndex = 3110
        Me.TextBox_fun4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_fun3
        '
        Me.TextBox_fun3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_fun3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_fun3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_fun3.Location = New System.Drawing.Point(12, 54)
        Me.TextBox_fun3.MaxLength = 100
        Me.TextBox_fun3.Multiline = True
        Me.TextBox_fun3.Name = "TextBox_fun3"
        Me.TextBox_fun3.ReadOnly = True
        Me.TextBox_fun3.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_fun3.TabIndex = 3109
        Me.TextBox_fun3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_fun2
        '
        Me.TextBox_fun2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_fun2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_fun2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_fun2.Location = New System.Drawing.Point(12, 33)
        Me.TextBox_fun2.MaxLength = 100
        Me.TextBox_fun2.Multiline = True
        Me.TextBox_fun2.Name = "TextBox_fun2"
        Me.TextBox_fun2.ReadOnly = True
        Me.TextBox_fun2.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_fun2.TabIndex = 3108
        Me.TextBox_fun2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_fun1
        '
        Me.TextBox_fun1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_fun1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_fun1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_fun1.Location = New System.Drawing.Point(12, 12)
        Me.TextBox_fun1.MaxLength = 100
        Me.TextBox_fun1.Multiline = True
        Me.TextBox_fun1.Name = "TextBox_fun1"
        Me.TextBox_fun1.ReadOnly = True
        Me.TextBox_fun1.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_fun1.TabIndex = 3107
        Me.TextBox_fun1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'syushi_nyuryoku_kadoujikan_fun
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(124, 231)
        Me.Controls.Add(Me.VScrollBar_kensu)
        Me.Controls.Add(Me.TextBox_fun10)
        Me.Controls.Add(Me.TextBox_fun9)
        Me.Controls.Add(Me.TextBox_fun8)
        Me.Controls.Add(Me.TextBox_fun7)
        Me.Controls.Add(Me.TextBox_fun6)
        Me.Controls.Add(Me.TextBox_fun5)
        Me.Controls.Add(Me.TextBox_fun4)
        Me.Controls.Add(Me.TextBox_fun3)
        Me.Controls.Add(Me.TextBox_fun2)
        Me.Controls.Add(Me.TextBox_fun1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "syushi_nyuryoku_kadoujikan_fun"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "分選択"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents VScrollBar_kensu As System.Windows.Forms.VScrollBar
    Friend WithEvents TextBox_fun10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_fun9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_fun8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_fun7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_fun6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_fun5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_fun4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_fun3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_fun2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_fun1 As System.Windows.Forms.TextBox
End Class
