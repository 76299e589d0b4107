<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class hibetsu_syukei_kisyukubun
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(hibetsu_syukei_kisyukubun))
        Me.TextBox_kisyukubun9 = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip_hibetsu_syukei_kisyukubun = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TextBox_kisyukubun8 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun7 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun6 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun5 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun4 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun3 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun2 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun1 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun10 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TextBox_kisyukubun9
        '
        Me.TextBox_kisyukubun9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun9.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei_kisyukubun
        Me.TextBox_kisyukubun9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun9.Location = New System.Drawing.Point(12, 180)
        Me.TextBox_kisyukubun9.MaxLength = 100
        Me.TextBox_kisyukubun9.Multiline = True
        Me.TextBox_kisyukubun9.Name = "TextBox_kisyukubun9"
        Me.TextBox_kisyukubun9.ReadOnly = True
        Me.TextBox_kisyukubun9.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyukubun9.TabIndex = 1922
        '
        'ContextMenuStrip_hibetsu_syukei_kisyukubun
        '
        Me.ContextMenuStrip_hibetsu_syukei_kisyukubun.Name = "ContextMenuStrip_hibetsu_syukei_kisyukubun"
        Me.ContextMenuStrip_hibetsu_syukei_kisyukubun.Size = New System.Drawing.Size(61, 4)
        '
        'TextBox_kisyukubun8
        '
        Me.TextBox_kisyukubun8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun8.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei_kisyukubun
        Me.TextBox_kisyukubun8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun8.Location = New System.Drawing.Point(12, 159)
        Me.TextBox_kisyukubun8.MaxLength = 100
        Me.TextBox_kisyukubun8.Multiline = True
        Me.TextBox_kisyukubun8.Name = "TextBox_kisyukubun8"
        Me.TextBox_kisyukubun8.ReadOnly = True
        Me.TextBox_kisyukubun8.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyukubun8.TabIndex = 1921
        '
        'TextBox_kisyukubun7
        '
        Me.TextBox_kisyukubun7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun7.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei_kisyukubun
        Me.TextBox_kisyukubun7.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun7.Location = New System.Drawing.Point(12, 138)
        Me.TextBox_kisyukubun7.MaxLength = 100
        Me.TextBox_kisyukubun7.Multiline = True
        Me.TextBox_kisyukubun7.Name = "TextBox_kisyukubun7"
        Me.TextBox_kisyukubun7.ReadOnly = True
        Me.TextBox_kisyukubun7.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyukubun7.TabIndex = 1920
        '
        'TextBox_kisyukubun6
        '
        Me.TextBox_kisyukubun6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun6.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei_kisyukubun
        Me.TextBox_kisyukubun6.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun6.Location = New System.Drawing.Point(12, 117)
        Me.TextBox_kisyukubun6.MaxLength = 100
        Me.TextBox_kisyukubun6.Multiline = True
        Me.TextBox_kisyukubun6.Name = "TextBox_kisyukubun6"
        Me.TextBox_kisyukubun6.ReadOnly = True
        Me.TextBox_kisyukubun6.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyukubun6.TabIndex = 1919
        '
        'TextBox_kisyukubun5
        '
        Me.TextBox_kisyukubun5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun5.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei_kisyukubun
        Me.TextBox_kisyukubun5.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun5.Location = New System.Drawing.Point(12, 96)
        Me.TextBox_kisyukubun5.MaxLength = 100
        Me.TextBox_kisyukubun5.Multiline = True
        Me.TextBox_kisyukubun5.Name = "TextBox_kisyukubun5"
        Me.TextBox_kisyukubun5.ReadOnly = True
        Me.TextBox_kisyukubun5.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyukubun5.TabIndex = 1918
        '
        'TextBox_kisyukubun4
        '
        Me.TextBox_kisyukubun4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun4.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei_kisyukubun
        Me.TextBox_kisyukubun4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun4.Location = New System.Drawing.Point(12, 75)
        Me.TextBox_kisyukubun4.MaxLength = 100
        Me.TextBox_kisyukubun4.Multiline = True
        Me.TextBox_kisyukubun4.Name = "TextBox_kisyukubun4"
        Me.TextBox_kisyukubun4.ReadOnly = True
        Me.TextBox_kisyukubun4.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyukubun4.TabIndex = 1917
        '
        'TextBox_kisyukubun3
        '
        Me.TextBox_kisyukubun3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun3.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei_kisyukubun
        Me.TextBox_kisyukubun3.ForeColor = System.Drawing.Color.Lime
        Me.TextBox_kisyukubun3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun3.Location = New System.Drawing.Point(12, 54)
        Me.TextBox_kisyukubun3.MaxLength = 100
        Me.TextBox_kisyukubun3.Multiline = True
        Me.TextBox_kisyukubun3.Name = "TextBox_kisyukubun3"
        Me.TextBox_kisyukubun3.ReadOnly = True
        Me.TextBox_kisyukubun3.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyukubun3.TabIndex = 1916
        '
        'TextBox_kisyukubun2
        '
        Me.TextBox_kisyukubun2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun2.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei_kisyukubun
        Me.TextBox_kisyukubun2.ForeColor = System.Drawing.Color.Aqua
        Me.TextBox_kisyukubun2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun2.Location = New System.Drawing.Point(12, 33)
        Me.TextBox_kisyukubun2.MaxLength = 100
        Me.TextBox_kisyukubun2.Multiline = True
        Me.TextBox_kisyukubun2.Name = "TextBox_kisyukubun2"
        Me.TextBox_kisyukubun2.ReadOnly = True
        Me.TextBox_kisyukubun2.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyukubun2.TabIndex = 1915
        '
        'TextBox_kisyukubun1
        '
        Me.TextBox_kisyukubun1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun1.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei_kisyukubun
        Me.TextBox_kisyukubun1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun1.Location = New System.Drawing.Point(12, 12)
        Me.TextBox_kisyukubun1.MaxLength = 100
        Me.TextBox_kisyukubun1.Multiline = True
        Me.TextBox_kisyukubun1.Name = "TextBox_kisyukubun1"
        Me.TextBox_kisyukubun1.ReadOnly = True
        Me.TextBox_kisyukubun1.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyukubun1.TabIndex = 1914
        '
        'TextBox_kisyukubun10
        '
        Me.TextBox_kisyukubun10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kisyukubun10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kisyukubun10.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei_kisyukubun
        Me.TextBox_kisyukubun10.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_kisyukubun10.Location = New System.Drawing.Point(12, 201)
        Me.TextBox_kisyukubun10.MaxLength = 100
        Me.TextBox_kisyukubun10.Multiline = True
        Me.TextBox_kisyukubun10.Name = "TextBox_kisyukubun10"
        Me.TextBox_kisyukubun10.ReadOnly = True
        Me.TextBox_kisyukubun10.Size = New System.Drawing.Size(110, 21)
        Me.TextBox_kisyukubun10.TabIndex = 1923
        '
        'hibetsu_syukei_kisyukubun
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(134, 231)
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
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "hibetsu_syukei_kisyukubun"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "機種区分選択"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBox_kisyukubun9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun10 As System.Windows.Forms.TextBox
    Friend WithEvents ContextMenuStrip_hibetsu_syukei_kisyukubun As System.Windows.Forms.ContextMenuStrip

End Class
