<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class syushi_nyuryoku_kadoujikan_jikan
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(syushi_nyuryoku_kadoujikan_jikan))
        Me.VScrollBar_kensu = New System.Windows.Forms.VScrollBar()
        Me.TextBox_jikan10 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikan9 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikan8 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikan7 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikan6 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikan5 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikan4 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikan3 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikan2 = New System.Windows.Forms.TextBox()
        Me.TextBox_jikan1 = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip_syushi_nyuryoku_kadoujikan_jikan = New System.Windows.Forms.ContextMenuStrip(Me.components)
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
        'TextBox_jikan10
        '
        Me.TextBox_jikan10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikan10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikan10.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_jikan10.Location = New System.Drawing.Point(12, 201)
        Me.TextBox_jikan10.MaxLength = 100
        Me.TextBox_jikan10.Multiline = True
        Me.TextBox_jikan10.Name = "TextBox_jikan10"
        Me.TextBox_jikan10.ReadOnly = True
        Me.TextBox_jikan10.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_jikan10.TabIndex = 3105
        Me.TextBox_jikan10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikan9
        '
        Me.TextBox_jikan9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikan9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikan9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_jikan9.Location = New System.Drawing.Point(12, 180)
        Me.TextBox_jikan9.MaxLength = 100
        Me.TextBox_jikan9.Multiline = True
        Me.TextBox_jikan9.Name = "TextBox_jikan9"
        Me.TextBox_jikan9.ReadOnly = True
        Me.TextBox_jikan9.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_jikan9.TabIndex = 3104
        Me.TextBox_jikan9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikan8
        '
        Me.TextBox_jikan8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikan8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikan8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_jikan8.Location = New System.Drawing.Point(12, 159)
        Me.TextBox_jikan8.MaxLength = 100
        Me.TextBox_jikan8.Multiline = True
        Me.TextBox_jikan8.Name = "TextBox_jikan8"
        Me.TextBox_jikan8.ReadOnly = True
        Me.TextBox_jikan8.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_jikan8.TabIndex = 3103
        Me.TextBox_jikan8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikan7
        '
        Me.TextBox_jikan7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikan7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikan7.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_jikan7.Location = New System.Drawing.Point(12, 138)
        Me.TextBox_jikan7.MaxLength = 100
        Me.TextBox_jikan7.Multiline = True
        Me.TextBox_jikan7.Name = "TextBox_jikan7"
        Me.TextBox_jikan7.ReadOnly = True
        Me.TextBox_jikan7.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_jikan7.TabIndex = 3102
        Me.TextBox_jikan7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikan6
        '
        Me.TextBox_jikan6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikan6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikan6.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_jikan6.Location = New System.Drawing.Point(12, 117)
        Me.TextBox_jikan6.MaxLength = 100
        Me.TextBox_jikan6.Multiline = True
        Me.TextBox_jikan6.Name = "TextBox_jikan6"
        Me.TextBox_jikan6.ReadOnly = True
        Me.TextBox_jikan6.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_jikan6.TabIndex = 3101
        Me.TextBox_jikan6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikan5
        '
        Me.TextBox_jikan5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikan5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikan5.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_jikan5.Location = New System.Drawing.Point(12, 96)
        Me.TextBox_jikan5.MaxLength = 100
        Me.TextBox_jikan5.Multiline = True
        Me.TextBox_jikan5.Name = "TextBox_jikan5"
        Me.TextBox_jikan5.ReadOnly = True
        Me.TextBox_jikan5.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_jikan5.TabIndex = 3100
        Me.TextBox_jikan5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikan4
        '
        Me.TextBox_jikan4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikan4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikan4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_jikan4.Location = New System.Drawing.Point(12, 75)
        Me.TextBox_jikan4.MaxLength = 100
        Me.TextBox_jikan4.Multiline = True
        Me.TextBox_jikan4.Name = "TextBox_jikan4"
        Me.TextBox_jikan4.ReadOnly = True
        Me.TextBox_jikan4.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_jikan4.TabIndex = 3099
        Me.TextBox_jikan4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikan3
        '
        Me.TextBox_jikan3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikan3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikan3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_jikan3.Location = New System.Drawing.Point(12, 54)
        Me.TextBox_jikan3.MaxLength = 100
        Me.TextBox_jikan3.Multiline = True
        Me.TextBox_jikan3.Name = "TextBox_jikan3"
        Me.TextBox_jikan3.ReadOnly = True
        Me.TextBox_jikan3.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_jikan3.TabIndex = 3098
        Me.TextBox_jikan3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikan2
        '
        Me.TextBox_jikan2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikan2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikan2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_jikan2.Location = New System.Drawing.Point(12, 33)
        Me.TextBox_jikan2.MaxLength = 100
        Me.TextBox_jikan2.Multiline = True
        Me.TextBox_jikan2.Name = "TextBox_jikan2"
        Me.TextBox_jikan2.ReadOnly = True
        Me.TextBox_jikan2.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_jikan2.TabIndex = 3097
        Me.TextBox_jikan2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_jikan1
        '
        Me.TextBox_jikan1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_jikan1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_jikan1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_jikan1.Location = New System.Drawing.Point(12, 12)
        Me.TextBox_jikan1.MaxLength = 100
        Me.TextBox_jikan1.Multiline = True
        Me.TextBox_jikan1.Name = "TextBox_jikan1"
        Me.TextBox_jikan1.ReadOnly = True
        Me.TextBox_jikan1.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_jikan1.TabIndex = 3096
        Me.TextBox_jikan1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ContextMenuStrip_syushi_nyuryoku_kadoujikan_jikan
        '
        Me.ContextMenuStrip_syushi_nyuryoku_kadoujikan_jikan.Name = "ContextMenuStrip_kisyu_touroku_atarikubunsyokichi"
        Me.ContextMenuStrip_syushi_nyuryoku_kadoujikan_jikan.Size = New System.Drawing.Size(153, 26)
        '
        'syushi_nyuryoku_kadoujikan_jikan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(124, 231)
        Me.Controls.Add(Me.VScrollBar_kensu)
        Me.Controls.Add(Me.TextBox_jikan10)
        Me.Controls.Add(Me.TextBox_jikan9)
        Me.Controls.Add(Me.TextBox_jikan8)
        Me.Controls.Add(Me.TextBox_jikan7)
        Me.Controls.Add(Me.TextBox_jikan6)
        Me.Controls.Add(Me.TextBox_jikan5)
        Me.Controls.Add(Me.TextBox_jikan4)
        Me.Controls.Add(Me.TextBox_jikan3)
        Me.Controls.Add(Me.TextBox_jikan2)
        Me.Controls.Add(Me.TextBox_jikan1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "syushi_nyuryoku_kadoujikan_jikan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "時間選択"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents VScrollBar_kensu As System.Windows.Forms.VScrollBar
    Friend WithEvents TextBox_jikan10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_jikan9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_jikan8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_jikan7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_jikan6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_jikan5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_jikan4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_jikan3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_jikan2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_jikan1 As System.Windows.Forms.TextBox
    Friend WithEvents ContextMenuStrip_syushi_nyuryoku_kadoujikan_jikan As System.Windows.Forms.ContextMenuStrip
End Class
