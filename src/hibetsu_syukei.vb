' Declares the field side of a Windows Forms window that shows summed balances over a date range,
' marked as designer-generated. It holds the controls as WithEvents fields: twenty numbered
' cumulative-balance text boxes plus a total box, start and end date boxes, a check box and a
' context menu. Public integer fields take the selection numbers and the date range as separate
' year, month and day values. Private TextBox arrays let code reach groups of boxes by index
' instead of by name.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class hibetsu_syukei
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because the controls are WithEvents, handlers bound with Handles clauses follow the field,
    ''' so assigning a new control to it moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents Button_hibetsu_syukei As System.Windows.Forms.Button
    ''' <summary>
    ''' The total box stands apart from the numbered boxes 1 to 20 declared below, so code that
    ''' loops over the numbered boxes does not touch it.
    ''' </summary>
    Friend WithEvents TextBox_ruikeisyushi_goukei As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ruikeisyushi20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ruikeisyushi19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ruikeisyushi18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ruikeisyushi17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ruikeisyushi16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ruikeisyushi15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ruikeisyushi14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ruikeisyushi13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ruikeisyushi12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ruikeisyushi11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ruikeisyushi10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ruikeisyushi9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ruikeisyushi8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ruikeisyushi7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ruikeisyushi6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ruikeisyushi5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ruikeisyushi4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ruikeisyushi3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ruikeisyushi2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ruikeisyushi1 As System.Windows.Forms.TextBox
    Friend WithEvents Label_ruikeisyushi As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip_hibetsu_syukei As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Label_fun As System.Windows.Forms.Label
    Friend WithEvents TextBox_kashidama As System.Windows.Forms.TextBox
    Friend WithEvents Label_kashidama As System.Windows.Forms.Label
    Friend WithEvents TextBox_end_hiduke As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_start_hiduke As System.Windows.Forms.TextBox
    Friend WithEvents Label_syuryou_hiduke As System.Windows.Forms.Label
    Friend WithEvents Label_kaishi_hiduke As System.Windows.Forms.Label
    Friend WithEvents CheckBox_genkinkansan As System.Windows.Forms.CheckBox
    Friend WithEvents Label_kingakukansan As System.Windows.Forms.Label

    ''' <summary>
    ''' Being Long, the total can pass Integer's 2,147,483,647 limit without overflow when many
    ''' per-hole balances are added together.
    ''' </summary>
    Private ruikeisyushi_goukei As Long 'ピンホールの累計収支の合計値

    Private syukei_cnt As Integer 'SQL実行結果の件数（全日付分）
    Private syukei_hyouji_cnt As Integer 'SQL実行結果の数の内、画面に表示されている件数
    Private hiduke_taisyou As Integer 'SQL実行結果の件数（全日付分）

    ''' <summary>
    ''' As an Integer, this starts at 0 until the form's code assigns it.
    ''' </summary>
    Private graph_max As Integer 'グラフ描画最大値

    Private syukeikubun_bangou As Integer 'Me.Tagです。画面の集計区分を表します。1=日付別（ピンホール毎）、2=月別（ピンホール毎）、3=全体

    Public syushikubun_bangou As Integer
    Public mise_bangou As Integer
    Public kisyu_bangou As Integer
    Public kisyukubun_bangou As Integer
    Public daibangou_bangou As Integer
    Public start_nen As Integer
    Public start_tsuki As Integer
    Public start_hi As Integer
    Public end_nen As Integer
    Public end_tsuki As Integer
    Public end_hi As Integer
    ''' <summary>
    ''' An unset Integer field is 0, which matches none of the three listed codes.
    ''' </summary>
    Public kashidama_pointer As Integer '掛玉設定_分池=1、大当たり貸玉数=2、大当たり分池=3
    Private hiduke_start As Integer
    Private hiduke_end As Integer

    ''' <summary>
    ''' Each array is Nothing until it is created or assigned, so indexing it before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Private textbox_shisyutsu() As TextBox 'TextBoxコントロール配列:出玉数
    Private textbox_syunyu() As TextBox 'TextBoxコントロール配列:投入玉数
    Private textbox_syushi() As TextBox 'TextBoxコントロール配列：収支
    Private textbox_kadoujikan_jikan() As TextBox  '稼動時間（時間）
    Private textbox_kadoujikan_fun() As TextBox '稼動時間（分）
    Private textbox_jikyu() As TextBox '時給
    Private textbox_warisu() As TextBox  '割数
    Private textbox_hiduke() As TextBox 'TextBoxコントロール配列：日付
    ''' <summary>
    ''' Presumably the array counterpart of TextBox_ruikeisyushi1 to 20, but the boxes are only
    ''' linked by index if code places them in it.
    ''' </summary>
    Private textbox_ruikeisyushi() As TextBox 'TextBoxコントロール配列：ピンホールの累計収支
End Class
