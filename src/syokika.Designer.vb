<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class syokika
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(syokika))
        Me.ContextMenuStrip_syokika = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Label_msg = New System.Windows.Forms.Label()
        Me.Button_syuryou = New System.Windows.Forms.Button()
        Me.Button_yugisya_syokika = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ContextMenuStrip_syokika
        '
        Me.ContextMenuStrip_syokika.Name = "ContextMenuStrip_syokika"
        Me.ContextMenuStrip_syokika.Size = New System.Drawing.Size(61, 4)
        '
        'Label_msg
        '
        Me.Label_msg.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_msg.ForeColor = System.Drawing.Color.Yellow
        Me.Label_msg.Location = New System.Drawing.Point(12, 612)
        Me.Label_msg.Name = "Label_msg"
        Me.Label_msg.Size = New System.Drawing.Size(904, 21)
        Me.Label_msg.TabIndex = 1431
        Me.Label_msg.Text = "メッセージ表示"
        Me.Label_msg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_syuryou
        '
        Me.Button_syuryou.BackColor = System.Drawing.Color.Red
        Me.Button_syuryou.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_syuryou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_syuryou.ForeColor = System.Drawing.Color.White
        Me.Button_syuryou.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_syuryou.Location = New System.Drawing.Point(12, 12)
        Me.Button_syuryou.Name = "Button_syuryou"
        Me.Button_syuryou.Size = New System.Drawing.Size(111, 25)
        Me.Button_syuryou.TabIndex = 1432
        Me.Button_syuryou.Text = "初期化終了"
        Me.Button_syuryou.UseVisualStyleBackColor = False
        '
        'Button_yugisya_syokika
        '
        Me.Button_yugisya_syokika.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_yugisya_syokika.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_yugisya_syokika.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_yugisya_syokika.ForeColor = System.Drawing.Color.White
        Me.Button_yugisya_syokika.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_yugisya_syokika.Location = New System.Drawing.Point(885, 584)
        Me.Button_yugisya_syokika.Name = "Button_yugisya_syokika"
        Me.Button_yugisya_syokika.Size = New System.Drawing.Size(111, 25)
        Me.Button_yugisya_syokika.TabIndex = 1433
        Me.Button_yugisya_syokika.Text = "初期化"
        Me.Button_yugisya_syokika.UseVisualStyleBackColor = False
        '
        'syokika
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1008, 641)
        Me.Controls.Add(Me.Button_yugisya_syokika)
        Me.Controls.Add(Me.Button_syuryou)
        Me.Controls.Add(Me.Label_msg)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "syokika"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "初期化"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label_msg As Label
    Friend WithEvents Button_syuryou As Button
    Friend WithEvents ContextMenuStrip_syokika As ContextMenuStrip
    Friend WithEvents Button_yugisya_syokika As Button
End Class
