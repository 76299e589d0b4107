' Declares the fields of a designer-generated Windows Forms form: Friend WithEvents controls,
' private TextBox arrays grouped by the columns their comments name, single labels, picture boxes
' and total boxes, and Public integer fields that other code can read or set.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class syushi_ichiran
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets code in the same assembly reach these controls and lets event
    ''' handlers be attached with Handles clauses.
    ''' </summary>
    Friend WithEvents TextBox_daibangou0 As System.Windows.Forms.TextBox
    Friend WithEvents Label_kingakukansan As System.Windows.Forms.Label
    Friend WithEvents CheckBox_genkinkansan As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' These arrays are declared without bounds, so each stays Nothing until code assigns it with
    ''' ReDim or New; indexing one before that throws NullReferenceException.
    ''' </summary>
    Dim textbox_hiduke() As TextBox
    Dim textbox_syushikubun() As TextBox '収支区分
    Dim textbox_mise() As TextBox '店番号
    Dim textbox_kisyu() As TextBox '機種番号
    Dim textbox_kisyukubun() As TextBox '機種区分
    Dim textbox_daibangou() As TextBox '台番号
    Dim textbox_shisyutsu() As TextBox '支出金額
    Dim textbox_syunyu() As TextBox '収入金額
    Dim textbox_syushi() As TextBox '収支金額
    Dim textbox_ruikeisyushi() As TextBox '区間での累計収支金額
    Dim picturebox_graph_kankin As PictureBox
    Dim picturebox_graph_cyodama As PictureBox
    Dim label_jikyu As Label
    Dim textbox_jikyu() As TextBox
    Dim label_midashi_kashidama As Label
    Dim textbox_meisai_kashidama() As TextBox
    Dim label_kadoujikan_jikan As Label
    Dim textbox_kadoujikan_jikan() As TextBox
    Dim label_kadoujikan_fun As Label
    Dim textbox_kadoujikan_fun() As TextBox
    Dim label_bikou As Label
    Dim textbox_bikou() As TextBox
    Dim textbox_kashidama_goukei As TextBox
    Dim textbox_jikyu_goukei As TextBox
    Dim textbox_kadoujikan_jikan_goukei As TextBox
    Dim textbox_kadoujikan_fun_goukei As TextBox
    Dim textbox_warisu_goukei As TextBox
    Dim label_warisu As Label
    Dim textbox_warisu() As TextBox
    Dim label_rate As Label
    Dim textbox_bangou() As TextBox
    Dim label_graph_kankin As Label
    ''' <summary>
    ''' Public fields, unlike the Dim fields above, are visible to any code holding a reference to
    ''' the form.
    ''' </summary>
    Public syushikubun_bangou As Integer
    Public kashidama_pointer As Integer
    Dim hiduke_start As Integer
    Dim hiduke_end As Integer

    Dim hyouji_pointer As Integer
    Dim line_cnt As Integer
    Dim hyouji_kirikae_no As Integer
    Dim graph_max As Integer

    ''' <summary>
    ''' The start and end bounds are stored as separate year, month and day integers, not as Date
    ''' values.
    ''' </summary>
    Public start_nen As Integer
    Public start_tsuki As Integer
    Public start_hi As Integer
    Public end_nen As Integer
    Public end_tsuki As Integer
    Public end_hi As Integer
    Public mise_bangou As Integer
    Public kisyu_bangou As Integer
    Public kisyukubun_bangou As Integer
    Public daibangou_bangou As Integer

End Class
