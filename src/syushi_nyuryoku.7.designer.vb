Partial Class syushi_nyuryoku
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox_shisyutsu8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_daibangou8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_syunyu7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_shisyutsu7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_daibangou7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_syunyu6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_shisyutsu6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_daibangou6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hiduke6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_syushi4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_bikou4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kadoujikan_fun4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kadoujikan_jikan4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_syushi3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_bikou3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kadoujikan_fun3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kadoujikan_jikan3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_syushi8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_bikou8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kadoujikan_fun8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kadoujikan_jikan8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_syushi7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_bikou7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kadoujikan_fun7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kadoujikan_jikan7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_syushi6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_bikou6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kadoujikan_fun6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kadoujikan_jikan6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_syushi5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_bikou5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kadoujikan_fun5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kadoujikan_jikan5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_syushi9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_bikou9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kadoujikan_fun9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kadoujikan_jikan9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_syushi18 As System.Windows.Forms.TextBox
End Class
