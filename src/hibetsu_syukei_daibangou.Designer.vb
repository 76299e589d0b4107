<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class hibetsu_syukei_daibangou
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(hibetsu_syukei_daibangou))
        Me.VScrollBar_kensu = New System.Windows.Forms.VScrollBar()
        Me.TextBox_daibangou10 = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip_hibetsu_syukei_daibangou = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TextBox_daibangou9 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou8 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou7 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou6 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou5 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou4 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou3 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou2 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'VScrollBar_kensu
        '
        Me.VScrollBar_kensu.Location = New System.Drawing.Point(92, 12)
        Me.VScrollBar_kensu.Maximum = 9979
        Me.VScrollBar_kensu.Name = "VScrollBar_kensu"
        Me.VScrollBar_kensu.Size = New System.Drawing.Size(17, 210)
        Me.VScrollBar_kensu.TabIndex = 3095
        Me.VScrollBar_kensu.TabStop = True
        '
        'TextBox_daibangou10
        '
        Me.TextBox_daibangou10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou10.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei_daibangou
        Me.TextBox_daibangou10.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_daibangou10.Location = New System.Drawing.Point(12, 201)
        Me.TextBox_daibangou10.MaxLength = 100
        Me.TextBox_daibangou10.Multiline = True
        Me.TextBox_daibangou10.Name = "TextBox_daibangou10"
        Me.TextBox_daibangou10.ReadOnly = True
        Me.TextBox_daibangou10.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_daibangou10.TabIndex = 3094
        Me.TextBox_daibangou10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ContextMenuStrip_hibetsu_syukei_daibangou
        '
        Me.ContextMenuStrip_hibetsu_syukei_daibangou.Name = "ContextMenuStrip_hibetsu_syukei_daibangou"
        Me.ContextMenuStrip_hibetsu_syukei_daibangou.Size = New System.Drawing.Size(61, 4)
        '
        'TextBox_daibangou9
        '
        Me.TextBox_daibangou9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou9.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei_daibangou
        Me.TextBox_daibangou9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_daibangou9.Location = New System.Drawing.Point(12, 180)
        Me.TextBox_daibangou9.MaxLength = 100
        Me.TextBox_daibangou9.Multiline = True
        Me.TextBox_daibangou9.Name = "TextBox_daibangou9"
        Me.TextBox_daibangou9.ReadOnly = True
        Me.TextBox_daibangou9.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_daibangou9.TabIndex = 3093
        Me.TextBox_daibangou9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou8
        '
        Me.TextBox_daibangou8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou8.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei_daibangou
        Me.TextBox_daibangou8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_daibangou8.Location = New System.Drawing.Point(12, 159)
        Me.TextBox_daibangou8.MaxLength = 100
        Me.TextBox_daibangou8.Multiline = True
        Me.TextBox_daibangou8.Name = "TextBox_daibangou8"
        Me.TextBox_daibangou8.ReadOnly = True
        Me.TextBox_daibangou8.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_daibangou8.TabIndex = 3092
        Me.TextBox_daibangou8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou7
        '
        Me.TextBox_daibangou7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou7.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei_daibangou
        Me.TextBox_daibangou7.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_daibangou7.Location = New System.Drawing.Point(12, 138)
        Me.TextBox_daibangou7.MaxLength = 100
        Me.TextBox_daibangou7.Multiline = True
        Me.TextBox_daibangou7.Name = "TextBox_daibangou7"
        Me.TextBox_daibangou7.ReadOnly = True
        Me.TextBox_daibangou7.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_daibangou7.TabIndex = 3091
        Me.TextBox_daibangou7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou6
        '
        Me.TextBox_daibangou6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou6.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei_daibangou
        Me.TextBox_daibangou6.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_daibangou6.Location = New System.Drawing.Point(12, 117)
        Me.TextBox_daibangou6.MaxLength = 100
        Me.TextBox_daibangou6.Multiline = True
        Me.TextBox_daibangou6.Name = "TextBox_daibangou6"
        Me.TextBox_daibangou6.ReadOnly = True
        Me.TextBox_daibangou6.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_daibangou6.TabIndex = 3090
        Me.TextBox_daibangou6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou5
        '
        Me.TextBox_daibangou5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou5.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei_daibangou
        Me.TextBox_daibangou5.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_daibangou5.Location = New System.Drawing.Point(12, 96)
        Me.TextBox_daibangou5.MaxLength = 100
        Me.TextBox_daibangou5.Multiline = True
        Me.TextBox_daibangou5.Name = "TextBox_daibangou5"
        Me.TextBox_daibangou5.ReadOnly = True
        Me.TextBox_daibangou5.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_daibangou5.TabIndex = 3089
        Me.TextBox_daibangou5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou4
        '
        Me.TextBox_daibangou4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou4.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei_daibangou
        Me.TextBox_daibangou4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_daibangou4.Location = New System.Drawing.Point(12, 75)
        Me.TextBox_daibangou4.MaxLength = 100
        Me.TextBox_daibangou4.Multiline = True
        Me.TextBox_daibangou4.Name = "TextBox_daibangou4"
        Me.TextBox_daibangou4.ReadOnly = True
        Me.TextBox_daibangou4.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_daibangou4.TabIndex = 3088
        Me.TextBox_daibangou4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou3
        '
        Me.TextBox_daibangou3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou3.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei_daibangou
        Me.TextBox_daibangou3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_daibangou3.Location = New System.Drawing.Point(12, 54)
        Me.TextBox_daibangou3.MaxLength = 100
        Me.TextBox_daibangou3.Multiline = True
        Me.TextBox_daibangou3.Name = "TextBox_daibangou3"
        Me.TextBox_daibangou3.ReadOnly = True
        Me.TextBox_daibangou3.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_daibangou3.TabIndex = 3087
        Me.TextBox_daibangou3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou2
        '
        Me.TextBox_daibangou2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou2.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei_daibangou
        Me.TextBox_daibangou2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_daibangou2.Location = New System.Drawing.Point(12, 33)
        Me.TextBox_daibangou2.MaxLength = 100
        Me.TextBox_daibangou2.Multiline = True
        Me.TextBox_daibangou2.Name = "TextBox_daibangou2"
        Me.TextBox_daibangou2.ReadOnly = True
        Me.TextBox_daibangou2.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_daibangou2.TabIndex = 3086
        Me.TextBox_daibangou2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou1
        '
        Me.TextBox_daibangou1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou1.ContextMenuStrip = Me.ContextMenuStrip_hibetsu_syukei_daibangou
        Me.TextBox_daibangou1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_daibangou1.Location = New System.Drawing.Point(12, 12)
        Me.TextBox_daibangou1.MaxLength = 100
        Me.TextBox_daibangou1.Multiline = True
        Me.TextBox_daibangou1.Name = "TextBox_daibangou1"
        Me.TextBox_daibangou1.ReadOnly = True
        Me.TextBox_daibangou1.Size = New System.Drawing.Size(80, 21)
        Me.TextBox_daibangou1.TabIndex = 3085
        Me.TextBox_daibangou1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'hibetsu_syukei_daibangou
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(124, 231)
        Me.Controls.Add(Me.VScrollBar_kensu)
        Me.Controls.Add(Me.TextBox_daibangou10)
        Me.Controls.Add(Me.TextBox_daibangou9)
        Me.Controls.Add(Me.TextBox_daibangou8)
        Me.Controls.Add(Me.TextBox_daibangou7)
        Me.Controls.Add(Me.TextBox_daibangou6)
        Me.Controls.Add(Me.TextBox_daibangou5)
        Me.Controls.Add(Me.TextBox_daibangou4)
        Me.Controls.Add(Me.TextBox_daibangou3)
        Me.Controls.Add(Me.TextBox_daibangou2)
        Me.Controls.Add(Me.TextBox_daibangou1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "hibetsu_syukei_daibangou"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "台番号選択"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents VScrollBar_kensu As System.Windows.Forms.VScrollBar
    Friend WithEvents TextBox_daibangou10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_daibangou9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_daibangou8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_daibangou7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_daibangou6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_daibangou5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_daibangou4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_daibangou3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_daibangou2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_daibangou1 As System.Windows.Forms.TextBox
    Friend WithEvents ContextMenuStrip_hibetsu_syukei_daibangou As System.Windows.Forms.ContextMenuStrip
End Class
