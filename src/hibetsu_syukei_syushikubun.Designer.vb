<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class hibetsu_syukei_syushikubun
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(hibetsu_syukei_syushikubun))
        Me.TextBox_syushikubun9 = New System.Windows.Forms.TextBox
        Me.TextBox_syushikubun8 = New System.Windows.Forms.TextBox
        Me.TextBox_syushikubun7 = New System.Windows.Forms.TextBox
        Me.TextBox_syushikubun6 = New System.Windows.Forms.TextBox
        Me.TextBox_syushikubun5 = New System.Windows.Forms.TextBox
        Me.TextBox_syushikubun4 = New System.Windows.Forms.TextBox
        Me.TextBox_syushikubun3 = New System.Windows.Forms.TextBox
        Me.TextBox_syushikubun2 = New System.Windows.Forms.TextBox
        Me.TextBox_syushikubun1 = New System.Windows.Forms.TextBox
        Me.TextBox_syushikubun10 = New System.Windows.Forms.TextBox
        Me.ContextMenuStrip_hibetsu_syukei_syushikubun = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SuspendLayout()
        '
        'TextBox_syushikubun9
        '
        Me.TextBox_syushikubun9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_syushikubun9.Location = New System.Drawing.Point(12, 180)
        Me.TextBox_syushikubun9.MaxLength = 100
        Me.TextBox_syushikubun9.Multiline = True
        Me.TextBox_syushikubun9.Name = "TextBox_syushikubun9"
        Me.TextBox_syushikubun9.ReadOnly = True
        Me.TextBox_syushikubun9.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_syushikubun9.TabIndex = 3072
        '
        'TextBox_syushikubun8
        '
        Me.TextBox_syushikubun8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_syushikubun8.Location = New System.Drawing.Point(12, 159)
        Me.TextBox_syushikubun8.MaxLength = 100
        Me.TextBox_syushikubun8.Multiline = True
        Me.TextBox_syushikubun8.Name = "TextBox_syushikubun8"
        Me.TextBox_syushikubun8.ReadOnly = True
        Me.TextBox_syushikubun8.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_syushikubun8.TabIndex = 3071
        '
        'TextBox_syushikubun7
        '
        Me.TextBox_syushikubun7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun7.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_syushikubun7.Location = New System.Drawing.Point(12, 138)
        Me.TextBox_syushikubun7.MaxLength = 100
        Me.TextBox_syushikubun7.Multiline = True
        Me.TextBox_syushikubun7.Name = "TextBox_syushikubun7"
        Me.TextBox_syushikubun7.ReadOnly = True
        Me.TextBox_syushikubun7.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_syushikubun7.TabIndex = 3070
        '
        'TextBox_syushikubun6
        '
        Me.TextBox_syushikubun6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun6.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_syushikubun6.Location = New System.Drawing.Point(12, 117)
        Me.TextBox_syushikubun6.MaxLength = 100
        Me.TextBox_syushikubun6.Multiline = True
        Me.TextBox_syushikubun6.Name = "TextBox_syushikubun6"
        Me.TextBox_syushikubun6.ReadOnly = True
        Me.TextBox_syushikubun6.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_syushikubun6.TabIndex = 3069
        '
        'TextBox_syushikubun5
        '
        Me.TextBox_syushikubun5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun5.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_syushikubun5.Location = New System.Drawing.Point(12, 96)
        Me.TextBox_syushikubun5.MaxLength = 100
        Me.TextBox_syushikubun5.Multiline = True
        Me.TextBox_syushikubun5.Name = "TextBox_syushikubun5"
        Me.TextBox_syushikubun5.ReadOnly = True
        Me.TextBox_syushikubun5.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_syushikubun5.TabIndex = 3068
        '
        'TextBox_syushikubun4
        '
        Me.TextBox_syushikubun4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox_syushikubun4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_syushikubun4.Location = New System.Drawing.Point(12, 75)
        Me.TextBox_syushikubun4.MaxLength = 100
        Me.TextBox_syushikubun4.Multiline = True
        Me.TextBox_syushikubun4.Name = "TextBox_syushikubun4"
        Me.TextBox_syushikubun4.ReadOnly = True
        Me.TextBox_syushikubun4.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_syushikubun4.TabIndex = 3067
        '
        'TextBox_syushikubun3
        '
        Me.TextBox_syushikubun3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun3.ForeColor = System.Drawing.Color.Fuchsia
        Me.TextBox_syushikubun3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_syushikubun3.Location = New System.Drawing.Point(12, 54)
        Me.TextBox_syushikubun3.MaxLength = 100
        Me.TextBox_syushikubun3.Multiline = True
        Me.TextBox_syushikubun3.Name = "TextBox_syushikubun3"
        Me.TextBox_syushikubun3.ReadOnly = True
        Me.TextBox_syushikubun3.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_syushikubun3.TabIndex = 3066
        '
        'TextBox_syushikubun2
        '
        Me.TextBox_syushikubun2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun2.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_syushikubun2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_syushikubun2.Location = New System.Drawing.Point(12, 33)
        Me.TextBox_syushikubun2.MaxLength = 100
        Me.TextBox_syushikubun2.Multiline = True
        Me.TextBox_syushikubun2.Name = "TextBox_syushikubun2"
        Me.TextBox_syushikubun2.ReadOnly = True
        Me.TextBox_syushikubun2.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_syushikubun2.TabIndex = 3065
        '
        'TextBox_syushikubun1
        '
        Me.TextBox_syushikubun1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_syushikubun1.Location = New System.Drawing.Point(12, 12)
        Me.TextBox_syushikubun1.MaxLength = 100
        Me.TextBox_syushikubun1.Multiline = True
        Me.TextBox_syushikubun1.Name = "TextBox_syushikubun1"
        Me.TextBox_syushikubun1.ReadOnly = True
        Me.TextBox_syushikubun1.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_syushikubun1.TabIndex = 3064
        '
        'TextBox_syushikubun10
        '
        Me.TextBox_syushikubun10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushikubun10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushikubun10.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_syushikubun10.Location = New System.Drawing.Point(12, 201)
        Me.TextBox_syushikubun10.MaxLength = 100
        Me.TextBox_syushikubun10.Multiline = True
        Me.TextBox_syushikubun10.Name = "TextBox_syushikubun10"
        Me.TextBox_syushikubun10.ReadOnly = True
        Me.TextBox_syushikubun10.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_syushikubun10.TabIndex = 3073
        '
        'ContextMenuStrip_hibetsu_syukei_syushikubun
        '
        Me.ContextMenuStrip_hibetsu_syukei_syushikubun.Name = "ContextMenuStrip_hibetsu_syukei_syushikubun"
        Me.ContextMenuStrip_hibetsu_syukei_syushikubun.Size = New System.Drawing.Size(61, 4)
        '
        'hibetsu_syukei_syushikubun
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(134, 231)
        Me.Controls.Add(Me.TextBox_syushikubun10)
        Me.Controls.Add(Me.TextBox_syushikubun9)
        Me.Controls.Add(Me.TextBox_syushikubun8)
        Me.Controls.Add(Me.TextBox_syushikubun7)
        Me.Controls.Add(Me.TextBox_syushikubun6)
        Me.Controls.Add(Me.TextBox_syushikubun5)
        Me.Controls.Add(Me.TextBox_syushikubun4)
        Me.Controls.Add(Me.TextBox_syushikubun3)
        Me.Controls.Add(Me.TextBox_syushikubun2)
        Me.Controls.Add(Me.TextBox_syushikubun1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "hibetsu_syukei_syushikubun"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "収支区分選択"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox_syushikubun9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_syushikubun8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_syushikubun7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_syushikubun6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_syushikubun5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_syushikubun4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_syushikubun3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_syushikubun2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_syushikubun1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_syushikubun10 As System.Windows.Forms.TextBox
    Friend WithEvents ContextMenuStrip_hibetsu_syukei_syushikubun As System.Windows.Forms.ContextMenuStrip
End Class
