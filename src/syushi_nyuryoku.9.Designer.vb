Partial Class syushi_nyuryoku
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox_shisyutsu10 As TextBox
    Friend WithEvents TextBox_daibangou10 As TextBox
    Friend WithEvents TextBox_hiduke10 As TextBox
    Friend WithEvents TextBox_bikou18 As TextBox
    Friend WithEvents TextBox_kadoujikan_fun18 As TextBox
    Friend WithEvents TextBox_kadoujikan_jikan18 As TextBox
    Friend WithEvents TextBox_bikou17 As TextBox
    Friend WithEvents TextBox_kadoujikan_fun17 As TextBox
    Friend WithEvents TextBox_kadoujikan_jikan17 As TextBox
    Friend WithEvents TextBox_bikou16 As TextBox
    Friend WithEvents TextBox_kadoujikan_fun16 As TextBox
    Friend WithEvents TextBox_kadoujikan_jikan16 As TextBox
    Friend WithEvents TextBox_bikou15 As TextBox
    Friend WithEvents TextBox_kadoujikan_fun15 As TextBox
    Friend WithEvents TextBox_kadoujikan_jikan15 As TextBox
    Friend WithEvents TextBox_bikou14 As TextBox
    Friend WithEvents TextBox_kadoujikan_fun14 As TextBox
    Friend WithEvents TextBox_kadoujikan_jikan14 As TextBox
    Friend WithEvents TextBox_bikou13 As TextBox
    Friend WithEvents TextBox_kadoujikan_fun13 As TextBox
    Friend WithEvents TextBox_kadoujikan_jikan13 As TextBox
    Friend WithEvents TextBox_bikou12 As TextBox
    Friend WithEvents TextBox_kadoujikan_fun12 As TextBox
    Friend WithEvents TextBox_kadoujikan_jikan12 As TextBox
    Friend WithEvents TextBox_bikou11 As TextBox
    Friend WithEvents TextBox_kadoujikan_fun11 As TextBox
    Friend WithEvents TextBox_kadoujikan_jikan11 As TextBox
    Friend WithEvents TextBox_bikou10 As TextBox
    Friend WithEvents TextBox_kadoujikan_fun10 As TextBox
    Friend WithEvents TextBox_kadoujikan_jikan10 As TextBox
    Friend WithEvents TextBox_bikou20 As TextBox
    Friend WithEvents TextBox_kadoujikan_fun20 As TextBox
    Friend WithEvents TextBox_kadoujikan_jikan20 As TextBox
    Friend WithEvents TextBox_bikou19 As TextBox
    Friend WithEvents TextBox_kadoujikan_fun19 As TextBox
    Friend WithEvents TextBox_kadoujikan_jikan19 As TextBox
    Friend WithEvents TextBox_syushi20 As TextBox
    Friend WithEvents TextBox_syushi19 As TextBox
    Friend WithEvents TextBox_syunyu20 As TextBox
End Class
