Partial Class syushi_nyuryoku
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox_shisyutsu20 As TextBox
    Friend WithEvents TextBox_daibangou20 As TextBox
    Friend WithEvents TextBox_syunyu19 As TextBox
    Friend WithEvents TextBox_shisyutsu19 As TextBox
    Friend WithEvents TextBox_daibangou19 As TextBox
    Friend WithEvents TextBox_hiduke20 As TextBox
    Friend WithEvents TextBox_hiduke19 As TextBox
    Friend WithEvents Button_gyousounyu As Button
    Friend WithEvents Button_gyousakujyo As Button
    Friend WithEvents TextBox_kisyukubun20 As TextBox
    Friend WithEvents TextBox_kisyukubun19 As TextBox
    Friend WithEvents TextBox_kisyukubun18 As TextBox
    Friend WithEvents TextBox_kisyukubun17 As TextBox
    Friend WithEvents TextBox_kisyukubun16 As TextBox
    Friend WithEvents TextBox_kisyukubun15 As TextBox
    Friend WithEvents TextBox_kisyukubun14 As TextBox
    Friend WithEvents TextBox_kisyukubun13 As TextBox
    Friend WithEvents TextBox_kisyukubun12 As TextBox
    Friend WithEvents TextBox_kisyukubun11 As TextBox
    Friend WithEvents TextBox_kisyukubun10 As TextBox
    Friend WithEvents TextBox_kisyukubun9 As TextBox
    Friend WithEvents TextBox_kisyukubun8 As TextBox
    Friend WithEvents TextBox_kisyukubun7 As TextBox
    Friend WithEvents TextBox_kisyukubun6 As TextBox
    Friend WithEvents TextBox_kisyukubun5 As TextBox
    Friend WithEvents TextBox_kisyukubun4 As TextBox
    Friend WithEvents TextBox_kisyukubun3 As TextBox
    Friend WithEvents TextBox_kisyukubun2 As TextBox
    Friend WithEvents TextBox_kisyukubun1 As TextBox
    Friend WithEvents Label_syushikensu1 As Label
    Friend WithEvents ContextMenuStrip_syushi_nyuryoku As ContextMenuStrip
    Friend WithEvents TextBox_syushikubun20 As TextBox
    Friend WithEvents TextBox_syushikubun19 As TextBox
    Friend WithEvents TextBox_syushikubun18 As TextBox
    Friend WithEvents TextBox_syushikubun17 As TextBox
    Friend WithEvents TextBox_syushikubun16 As TextBox
    Friend WithEvents TextBox_syushikubun15 As TextBox
    Friend WithEvents TextBox_syushikubun14 As TextBox
    Friend WithEvents TextBox_syushikubun13 As TextBox
    Friend WithEvents TextBox_syushikubun12 As TextBox
End Class
