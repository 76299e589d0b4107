Partial Class syushi_nyuryoku
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox_syushi17 As TextBox
    Friend WithEvents TextBox_syushi16 As TextBox
    Friend WithEvents TextBox_syushi15 As TextBox
    Friend WithEvents TextBox_syushi14 As TextBox
    Friend WithEvents TextBox_syushi13 As TextBox
    Friend WithEvents TextBox_syushi12 As TextBox
    Friend WithEvents TextBox_syunyu18 As TextBox
    Friend WithEvents TextBox_shisyutsu18 As TextBox
    Friend WithEvents TextBox_daibangou18 As TextBox
    Friend WithEvents TextBox_hiduke18 As TextBox
    Friend WithEvents TextBox_syunyu17 As TextBox
    Friend WithEvents TextBox_shisyutsu17 As TextBox
    Friend WithEvents TextBox_daibangou17 As TextBox
    Friend WithEvents TextBox_hiduke17 As TextBox
    Friend WithEvents TextBox_syunyu16 As TextBox
    Friend WithEvents TextBox_shisyutsu16 As TextBox
    Friend WithEvents TextBox_daibangou16 As TextBox
    Friend WithEvents TextBox_hiduke16 As TextBox
    Friend WithEvents TextBox_syunyu15 As TextBox
    Friend WithEvents TextBox_shisyutsu15 As TextBox
    Friend WithEvents TextBox_daibangou15 As TextBox
    Friend WithEvents TextBox_hiduke15 As TextBox
    Friend WithEvents TextBox_syunyu14 As TextBox
    Friend WithEvents TextBox_shisyutsu14 As TextBox
    Friend WithEvents TextBox_daibangou14 As TextBox
    Friend WithEvents TextBox_hiduke14 As TextBox
    Friend WithEvents TextBox_syunyu13 As TextBox
    Friend WithEvents TextBox_shisyutsu13 As TextBox
    Friend WithEvents TextBox_daibangou13 As TextBox
    Friend WithEvents TextBox_hiduke13 As TextBox
    Friend WithEvents TextBox_syunyu12 As TextBox
    Friend WithEvents TextBox_shisyutsu12 As TextBox
    Friend WithEvents TextBox_daibangou12 As TextBox
    Friend WithEvents TextBox_hiduke12 As TextBox
    Friend WithEvents TextBox_syushi11 As TextBox
    Friend WithEvents TextBox_syunyu11 As TextBox
    Friend WithEvents TextBox_shisyutsu11 As TextBox
    Friend WithEvents TextBox_syushi10 As TextBox
    Friend WithEvents TextBox_daibangou11 As TextBox
    Friend WithEvents TextBox_hiduke11 As TextBox
    Friend WithEvents TextBox_syunyu10 As TextBox
End Class
