<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class msgbox_okcancel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(msgbox_okcancel))
        Me.Button_cancel = New System.Windows.Forms.Button()
        Me.Button_kakunin = New System.Windows.Forms.Button()
        Me.Label_msg = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button_cancel
        '
        Me.Button_cancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_cancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cancel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_cancel.ForeColor = System.Drawing.Color.White
        Me.Button_cancel.Location = New System.Drawing.Point(161, 74)
        Me.Button_cancel.Name = "Button_cancel"
        Me.Button_cancel.Size = New System.Drawing.Size(111, 25)
        Me.Button_cancel.TabIndex = 1205
        Me.Button_cancel.Text = "ＣＡＮＣＥＬ"
        Me.Button_cancel.UseVisualStyleBackColor = False
        '
        'Button_kakunin
        '
        Me.Button_kakunin.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_kakunin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_kakunin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_kakunin.ForeColor = System.Drawing.Color.White
        Me.Button_kakunin.Location = New System.Drawing.Point(44, 74)
        Me.Button_kakunin.Name = "Button_kakunin"
        Me.Button_kakunin.Size = New System.Drawing.Size(111, 25)
        Me.Button_kakunin.TabIndex = 1206
        Me.Button_kakunin.Text = "ＯＫ"
        Me.Button_kakunin.UseVisualStyleBackColor = False
        '
        'Label_msg
        '
        Me.Label_msg.Location = New System.Drawing.Point(11, 11)
        Me.Label_msg.Name = "Label_msg"
        Me.Label_msg.Size = New System.Drawing.Size(260, 60)
        Me.Label_msg.TabIndex = 1207
        '
        'msgbox_okcancel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(284, 111)
        Me.Controls.Add(Me.Label_msg)
        Me.Controls.Add(Me.Button_kakunin)
        Me.Controls.Add(Me.Button_cancel)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "msgbox_okcancel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button_cancel As System.Windows.Forms.Button
    Friend WithEvents Button_kakunin As System.Windows.Forms.Button
    Friend WithEvents Label_msg As System.Windows.Forms.Label
End Class
