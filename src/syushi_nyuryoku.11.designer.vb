Partial Class syushi_nyuryoku
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox_syushikubun11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_syushikubun10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_syushikubun9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_syushikubun8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_syushikubun7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_syushikubun6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_syushikubun5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_syushikubun4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_syushikubun3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_syushikubun2 As System.Windows.Forms.TextBox
    Friend WithEvents textbox_syushikubun1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_mise20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_mise19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_mise18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_mise17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_mise16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_mise15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_mise14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_mise13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_mise12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_mise11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_mise10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_mise9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_mise8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_mise7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_mise6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_mise5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_mise4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_mise3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_mise2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_mise1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu10 As System.Windows.Forms.TextBox
End Class
