Partial Class kisyu_touroku
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label_msg As System.Windows.Forms.Label
    Friend WithEvents Button_syuryou As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip_kisyu_touroku As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents VScrollBar_syukei As System.Windows.Forms.VScrollBar
    Friend WithEvents TextBox_kisyu_bangou10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu_bangou9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu_bangou8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu_bangou7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu_bangou6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu_bangou5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu_bangou4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu_bangou3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu_bangou2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu_bangou1 As System.Windows.Forms.TextBox
    Friend WithEvents Label_meisyou As System.Windows.Forms.Label
    Friend WithEvents TextBox_kisyu_meisyou10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu_meisyou9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu_meisyou8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu_meisyou7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu_meisyou6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu_meisyou5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu_meisyou4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu_meisyou3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu_meisyou1 As System.Windows.Forms.TextBox
    Friend WithEvents Label_kubun As System.Windows.Forms.Label
    Friend WithEvents TextBox_kisyukubun10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun1 As System.Windows.Forms.TextBox
    Friend WithEvents Label_kisyukensu2 As System.Windows.Forms.Label
    Friend WithEvents Label_kisyukensu1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_kisyu_bikou1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox_kisyu_bikou2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu_bikou3 As System.Windows.Forms.TextBox
End Class
