' A Windows Forms form whose fields hold its shared working state: fixed-size two-dimensional
' string tables for totals, probability names, shop and machine masters, plus a separate set of
' date-range and selection settings for each tally view. Every date default comes from one
' timestamp taken when the form is built, so each range starts on day 1 of the current month and
' ends today. The constructor builds the designer controls, and Dispose releases the designer
' components before handing off to the base form.
Partial Public Class syushi_nyuryoku
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。

    ReadOnly flg_debug As Integer = 0
    ReadOnly debug_directry As String = "C:\Users\user\OneDrive\pachinko_data"
    ''' <summary>
    ''' Field initializers run in declaration order, so this must stay above the arrays sized from
    ''' it; the arrays take their size once, at construction, and changing this value later does not
    ''' resize them.
    ''' </summary>
    Public syushi_kensu_max As Integer = 10000                      '集計用テーブルの最大件数を定義
    ''' <summary>
    ''' VB bounds are inclusive upper indexes, so this table has 10001 rows (0 to 10000) and 101
    ''' columns (0 to 100), every cell a String.
    ''' </summary>
    Public table_syushi(syushi_kensu_max, 100) As String            '集計用テーブル定義
    Public kakuritsu_kensu_max As Integer = 10000                    '確率名称最大件数集計用テーブル最大件数を定義
    Public table_kakuritsu(kakuritsu_kensu_max, 100) As String       '確率名称最大件数集計用テーブル定義
    ''' <summary>
    ''' Fixed at 1001 rows by 101 columns, independent of syushi_kensu_max.
    ''' </summary>
    Public table_mise(1000, 100) As String                           '店マスタよみこみ用テーブル定義（検索にもちいる）
    Public table_kisyu(1000, 100) As String                          '機種マスターよみこみよう定義　　（検索に用いる）
    Public table_control(100) As String                              '集計の場合の条件よみこみよう定義
    ''' <summary>
    ''' Upper bound 9 gives ten slots, indexes 0 to 9.
    ''' </summary>
    Public table_youbi(9) As String                                  '閑散/凡/高の区分名称定義
    Public table_kensakujyouken(100) As String                       '検索後条件集計メニュー表示用
    Public kakuritsu_hyouji_pointer As Integer = 1                   '確率名称最大件数集計用テーブル最大件数を定義
    Public mise_hyouji_pointer As Integer = 1                        '店マスタよみこみ最大件数を定義
    Public kisyu_hyouji_pointer As Integer = 1                       '機種マスターよみこみ最大件数を定義
    Public kakuritsu_line_y As Integer = 1                           '確率名称最大件数集計中にY座標用
    Dim input_err_flg As Integer = 0
    ''' <summary>
    ''' Sized from syushi_kensu_max, so it has 10001 entries, matching the row count of
    ''' table_syushi.
    ''' </summary>
    Public table_kashidama(syushi_kensu_max) As String         '重複排除用大番号記録用一覧
    Public table_daibangou2(syushi_kensu_max) As String        '大番号最大数

    Dim syushi_block(syushi_kensu_max) As Integer
    ''' <summary>
    ''' Captured once when the form is created; every date default below reads this single value, so
    ''' all ranges agree even if construction crosses midnight.
    ''' </summary>
    Dim wrk_hiduke As Date = Now

    ''' <summary>
    ''' Start day is fixed to 1 and end day to today, so a form built on day 15 of a month defaults
    ''' to the range day 1 to day 15 of that month.
    ''' </summary>
    Public syushi_syukei_start_nen As Integer = wrk_hiduke.Year
    Public syushi_syukei_start_tsuki As Integer = wrk_hiduke.Month
    Public syushi_syukei_start_hi As Integer = 1
    Public syushi_syukei_end_nen As Integer = wrk_hiduke.Year
    Public syushi_syukei_end_tsuki As Integer = wrk_hiduke.Month
    Public syushi_syukei_end_hi As Integer = wrk_hiduke.Day
    Public syushi_syukei_syushikubun_bangou As Integer = 0
    Public syushi_syukei_kashidama_pointer As Integer = 0                           '貸し玉用の一覧表のポインター数を保存する
    Public syushi_syukei_genkinkansan As Boolean = True

    ''' <summary>
    ''' The list view keeps its own copy of the range and filters, so changing it leaves the tally
    ''' settings untouched; it adds shop, machine, machine-type and machine-number selections, all
    ''' starting at 0.
    ''' </summary>
    Public syushi_ichiran_start_nen As Integer = wrk_hiduke.Year
    Public syushi_ichiran_start_tsuki As Integer = wrk_hiduke.Month
    Public syushi_ichiran_start_hi As Integer = 1
    Public syushi_ichiran_end_nen As Integer = wrk_hiduke.Year
    Public syushi_ichiran_end_tsuki As Integer = wrk_hiduke.Month
    Public syushi_ichiran_end_hi As Integer = wrk_hiduke.Day
    Public syushi_ichiran_syushikubun_bangou As Integer = 0
    Public syushi_ichiran_kashidama_pointer As Integer = 0                          '貸し玉用の一覧表のポインター数を保存する
    Public syushi_ichiran_genkinkansan As Boolean = True
    Public syushi_ichiran_mise_bangou As Integer = 0
    Public syushi_ichiran_kisyu_bangou As Integer = 0
    Public syushi_ichiran_kisyukubun_bangou As Integer = 0
    Public syushi_ichiran_daibangou_bangou As Integer = 0

    ''' <summary>
    ''' Same shape as the list-view settings, kept separately for the per-day tally.
    ''' </summary>
    Public hibetsu_syukei_start_nen As Integer = wrk_hiduke.Year
    Public hibetsu_syukei_start_tsuki As Integer = wrk_hiduke.Month
    Public hibetsu_syukei_start_hi As Integer = 1
    Public hibetsu_syukei_end_nen As Integer = wrk_hiduke.Year
    Public hibetsu_syukei_end_tsuki As Integer = wrk_hiduke.Month
    Public hibetsu_syukei_end_hi As Integer = wrk_hiduke.Day
    Public hibetsu_syukei_syushikubun_bangou As Integer = 0
    Public hibetsu_syukei_kashidama_pointer As Integer = 0                           '貸し玉用の一覧表のポインター数を保存する
    Public hibetsu_syukei_genkinkansan As Boolean = True
    Public hibetsu_syukei_mise_bangou As Integer = 0
    Public hibetsu_syukei_kisyu_bangou As Integer = 0
    Public hibetsu_syukei_kisyukubun_bangou As Integer = 0
    Public hibetsu_syukei_daibangou_bangou As Integer = 0

    ''' <summary>
    ''' Same shape again, kept separately for the per-weekday tally.
    ''' </summary>
    Public youbibetsu_syukei_start_nen As Integer = wrk_hiduke.Year
    Public youbibetsu_syukei_start_tsuki As Integer = wrk_hiduke.Month
    Public youbibetsu_syukei_start_hi As Integer = 1
    Public youbibetsu_syukei_end_nen As Integer = wrk_hiduke.Year
    Public youbibetsu_syukei_end_tsuki As Integer = wrk_hiduke.Month
    Public youbibetsu_syukei_end_hi As Integer = wrk_hiduke.Day
    Public youbibetsu_syukei_syushikubun_bangou As Integer = 0
    Public youbibetsu_syukei_kashidama_pointer As Integer = 0                           '貸し玉用の一覧表のポインター数を保存する
    Public youbibetsu_syukei_genkinkansan As Boolean = True
    Public youbibetsu_syukei_mise_bangou As Integer = 0
    Public youbibetsu_syukei_kisyu_bangou As Integer = 0
    Public youbibetsu_syukei_kisyukubun_bangou As Integer = 0
    Public youbibetsu_syukei_daibangou_bangou As Integer = 0

    ''' <summary>
    ''' The probability tally keeps only a date range and shop, machine and machine-number
    ''' selections, with no category, rental-ball or cash-conversion settings.
    ''' </summary>
    Public kakuritsu_syukei_start_nen As Integer = wrk_hiduke.Year
    Public kakuritsu_syukei_start_tsuki As Integer = wrk_hiduke.Month
    Public kakuritsu_syukei_start_hi As Integer = 1
    Public kakuritsu_syukei_end_nen As Integer = wrk_hiduke.Year
    Public kakuritsu_syukei_end_tsuki As Integer = wrk_hiduke.Month
    Public kakuritsu_syukei_end_hi As Integer = wrk_hiduke.Day
    Public kakuritsu_syukei_mise_bangou As Integer = 0
    Public kakuritsu_syukei_kisyu_bangou As Integer = 0
    Public kakuritsu_syukei_daibangou_bangou As Integer = 0

    Public kakuritsumeisyou_touroku_bangou As Integer = 0

    Public font_10 As New Drawing.Font("ms gothic", 10)
    Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("shift_jis")

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base form is disposed even if disposing components throws;
        ' components is skipped when it is Nothing.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
