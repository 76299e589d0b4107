' Declares the designer-generated controls and the working fields of a Windows Forms window: text
' boxes, labels, three buttons, a check box and a context menu, plus counters, a date range, a
' mode number and unsized TextBox arrays. The class holds no logic of its own. Being Partial, it
' is merged with every other Partial declaration of syushi_syukei into one class at compile time.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class syushi_syukei
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class attach to these controls' events through Handles
    ''' clauses. Replacing a field's control also moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents TextBox_jikyu1 As System.Windows.Forms.TextBox
    Friend WithEvents Label_jikyu As System.Windows.Forms.Label
    Friend WithEvents Label_graph_max As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip_syushi_syukei As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TextBox_warisu_goukei As System.Windows.Forms.TextBox
    ''' <summary>
    ''' There are twenty numbered boxes, 1 to 20, plus the separate TextBox_warisu_goukei above
    ''' them. These are individual fields, so code cannot loop over them by index.
    ''' </summary>
    Friend WithEvents TextBox_warisu20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_warisu19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_warisu18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_warisu17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_warisu16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_warisu15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_warisu14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_warisu13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_warisu12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_warisu11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_warisu10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_warisu9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_warisu8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_warisu7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_warisu6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_warisu5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_warisu4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_warisu3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_warisu2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_warisu1 As System.Windows.Forms.TextBox
    Friend WithEvents Label_warisu As System.Windows.Forms.Label
    Friend WithEvents TextBox_start_hiduke As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_end_hiduke As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_syushikubun As System.Windows.Forms.TextBox
    Friend WithEvents Button_kisyubetsu_syukei As System.Windows.Forms.Button
    Friend WithEvents Button_misekisyubetsu_syukei As System.Windows.Forms.Button
    Friend WithEvents Button_misekisyukubunbetsu_syukei As System.Windows.Forms.Button
    Friend WithEvents Label_taisyoukensu2 As System.Windows.Forms.Label
    Friend WithEvents Label_fun As System.Windows.Forms.Label
    Friend WithEvents TextBox_kashidama As System.Windows.Forms.TextBox
    Friend WithEvents Label_kashidama As System.Windows.Forms.Label
    Friend WithEvents Label_kingakukansan As System.Windows.Forms.Label
    Friend WithEvents CheckBox_genkinkansan As System.Windows.Forms.CheckBox

    '集計結果用の配列

    'データ検収用のカウンタ
    Dim syukei_cnt As Integer
    ''' <summary>
    ''' A Dim at class level is Private to this class. These Integers start at zero for each new
    ''' instance of the form.
    ''' </summary>
    Dim syukei_hyouji_cnt As Integer
    Dim graph_max As Integer

    'グラフ（終収）用

    '開始日付と終了日付
    Private hiduke_start As Integer
    Private hiduke_end As Integer

    '2009/1/17
    Private syukei_no As Integer


    '2009/2/24
    '全体集計、機種別集計、店舗集計、店舗機種
    Public syushikubun_bangou As Integer     '0なら全体、1なら機種別、2なら店舗集計、3なら店舗機種

    'フォント

    '見出し用ラベル
    Public start_nen As Integer
    ''' <summary>
    ''' These range parts are Public, so code outside the class can read or set them directly. Each
    ''' one starts at zero.
    ''' </summary>
    Public start_tsuki As Integer
    Public start_hi As Integer
    Public end_nen As Integer
    Public end_tsuki As Integer
    Public end_hi As Integer

    '貸玉用カウンタ
    Public kashidama_pointer As Integer

    'テキスト配列
    Dim textbox_mise() As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These arrays are declared without bounds, so each is Nothing until it is assigned or given a
    ''' size with ReDim. Indexing one before that throws a NullReferenceException.
    ''' </summary>
    Dim textbox_kisyu() As System.Windows.Forms.TextBox
    Dim textbox_kisyukubun() As System.Windows.Forms.TextBox
    Dim textbox_shisyutsu() As System.Windows.Forms.TextBox
    Dim textbox_syunyu() As System.Windows.Forms.TextBox
    Dim textbox_syushi() As System.Windows.Forms.TextBox
    Dim textbox_kadoujikan_jikan() As System.Windows.Forms.TextBox
    Dim textbox_kadoujikan_fun() As System.Windows.Forms.TextBox
    Dim textbox_jikyu() As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This array is separate from the twenty TextBox_warisu fields. Its elements refer to those
    ''' controls only if they are assigned to it.
    ''' </summary>
    Dim textbox_warisu() As System.Windows.Forms.TextBox

End Class
