<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class syushi_nyuryoku_bikou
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(syushi_nyuryoku_bikou))
        Me.TextBox_bikou1 = New System.Windows.Forms.TextBox()
        Me.Button_kakunin = New System.Windows.Forms.Button()
        Me.ContextMenuStrip_syushi_nyuryoku_bikou = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SuspendLayout()
        '
        'TextBox_bikou1
        '
        Me.TextBox_bikou1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bikou1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bikou1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_bikou1.Location = New System.Drawing.Point(12, 12)
        Me.TextBox_bikou1.MaxLength = 100
        Me.TextBox_bikou1.Multiline = True
        Me.TextBox_bikou1.Name = "TextBox_bikou1"
        Me.TextBox_bikou1.ReadOnly = True
        Me.TextBox_bikou1.Size = New System.Drawing.Size(153, 138)
        Me.TextBox_bikou1.TabIndex = 3073
        Me.TextBox_bikou1.TabStop = False
        '
        'Button_kakunin
        '
        Me.Button_kakunin.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_kakunin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_kakunin.ForeColor = System.Drawing.Color.White
        Me.Button_kakunin.Location = New System.Drawing.Point(54, 156)
        Me.Button_kakunin.Name = "Button_kakunin"
        Me.Button_kakunin.Size = New System.Drawing.Size(111, 25)
        Me.Button_kakunin.TabIndex = 3082
        Me.Button_kakunin.Text = "確認"
        Me.Button_kakunin.UseVisualStyleBackColor = False
        '
        'ContextMenuStrip_syushi_nyuryoku_bikou
        '
        Me.ContextMenuStrip_syushi_nyuryoku_bikou.Name = "ContextMenuStrip_kisyu_touroku_atarikubunsyokichi"
        Me.ContextMenuStrip_syushi_nyuryoku_bikou.Size = New System.Drawing.Size(153, 26)
        '
        'syushi_nyuryoku_bikou
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(174, 191)
        Me.Controls.Add(Me.Button_kakunin)
        Me.Controls.Add(Me.TextBox_bikou1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "syushi_nyuryoku_bikou"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "備考表示"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox_bikou1 As TextBox
    Friend WithEvents Button_kakunin As Button
    Friend WithEvents ContextMenuStrip_syushi_nyuryoku_bikou As ContextMenuStrip
End Class
