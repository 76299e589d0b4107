Partial Class mise_touroku
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label_msg As Label
    Friend WithEvents Button_syuryou As Button
    Friend WithEvents ContextMenuStrip_mise_touroku As ContextMenuStrip
    Friend WithEvents TextBox_mise_meisyou1 As TextBox
    Friend WithEvents TextBox_mise_meisyou2 As TextBox
    Friend WithEvents TextBox_mise_meisyou3 As TextBox
    Friend WithEvents TextBox_mise_meisyou6 As TextBox
    Friend WithEvents TextBox_mise_meisyou5 As TextBox
    Friend WithEvents TextBox_mise_meisyou4 As TextBox
    Friend WithEvents TextBox_mise_meisyou9 As TextBox
    Friend WithEvents TextBox_mise_meisyou8 As TextBox
    Friend WithEvents TextBox_mise_meisyou7 As TextBox
    Friend WithEvents TextBox_mise_meisyou10 As TextBox
    Friend WithEvents Label_meisyou As Label
    Friend WithEvents Label_bangou As Label
    Friend WithEvents TextBox_mise_bangou10 As TextBox
    Friend WithEvents TextBox_mise_bangou9 As TextBox
    Friend WithEvents TextBox_mise_bangou8 As TextBox
    Friend WithEvents TextBox_mise_bangou7 As TextBox
    Friend WithEvents TextBox_mise_bangou6 As TextBox
    Friend WithEvents TextBox_mise_bangou5 As TextBox
    Friend WithEvents TextBox_mise_bangou4 As TextBox
    Friend WithEvents TextBox_mise_bangou3 As TextBox
    Friend WithEvents TextBox_mise_bangou2 As TextBox
    Friend WithEvents TextBox_mise_bangou1 As TextBox
    Friend WithEvents VScrollBar_syukei As VScrollBar
    Friend WithEvents Label_misekensu2 As Label
    Friend WithEvents Label_misekensu1 As Label
    Friend WithEvents TextBox_mise_bikou10 As TextBox
    Friend WithEvents TextBox_mise_bikou9 As TextBox
    Friend WithEvents TextBox_mise_bikou8 As TextBox
    Friend WithEvents TextBox_mise_bikou7 As TextBox
    Friend WithEvents TextBox_mise_bikou6 As TextBox
    Friend WithEvents TextBox_mise_bikou5 As TextBox
    Friend WithEvents TextBox_mise_bikou4 As TextBox
    Friend WithEvents TextBox_mise_bikou3 As TextBox
    Friend WithEvents TextBox_mise_bikou2 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TextBox_mise_bikou1 As TextBox
    Friend WithEvents PictureBox_haibi10 As PictureBox
    Friend WithEvents PictureBox_haibi9 As PictureBox
    Friend WithEvents PictureBox_haibi8 As PictureBox
End Class
