' Declares the controls and shared state of a Windows Forms form as one part of a partial class,
' and the designer attribute marks this part as tool-generated. Control fields are declared
' WithEvents, so handler methods with Handles clauses anywhere in the class can attach to their
' events. Public Integer and String fields let other code read and set the form's counters, modes,
' base date and message-box settings directly. The TextBox and PictureBox arrays group controls so
' they can be addressed by index.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class syushi_nyuryoku
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because this field is WithEvents, assigning a new control to it moves any Handles-clause
    ''' subscriptions to the new instance. The same holds for every control field below.
    ''' </summary>
    Friend WithEvents TextBox_kashidama2 As TextBox
    Friend WithEvents TextBox_kashidama1 As TextBox
    Friend WithEvents Label_kashidama As Label
    Friend WithEvents Button_syuryou As Button
    Friend WithEvents Button_settei As Button
    Friend WithEvents Button_mise As Button
    Friend WithEvents Button_kisyu As Button
    Friend WithEvents Button_syushi_syukei As Button
    Friend WithEvents Button_hibetsu_syukei As Button
    Friend WithEvents Button_ruikei_hyouji As Button
    ''' <summary>
    ''' These are twenty separate TextBox fields, numbered 20 down to 1. As plain fields, they
    ''' cannot be looped over by index unless they are first placed into an array.
    ''' </summary>
    Friend WithEvents TextBox_bangou20 As TextBox
    Friend WithEvents TextBox_bangou19 As TextBox
    Friend WithEvents TextBox_bangou18 As TextBox
    Friend WithEvents TextBox_bangou17 As TextBox
    Friend WithEvents TextBox_bangou16 As TextBox
    Friend WithEvents TextBox_bangou15 As TextBox
    Friend WithEvents TextBox_bangou14 As TextBox
    Friend WithEvents TextBox_bangou13 As TextBox
    Friend WithEvents TextBox_bangou12 As TextBox
    Friend WithEvents TextBox_bangou11 As TextBox
    Friend WithEvents TextBox_bangou10 As TextBox
    Friend WithEvents TextBox_bangou9 As TextBox
    Friend WithEvents TextBox_bangou8 As TextBox
    Friend WithEvents TextBox_bangou7 As TextBox
    Friend WithEvents TextBox_bangou6 As TextBox
    Friend WithEvents TextBox_bangou5 As TextBox
    Friend WithEvents TextBox_bangou4 As TextBox
    Friend WithEvents TextBox_bangou3 As TextBox
    Friend WithEvents TextBox_bangou2 As TextBox
    Friend WithEvents TextBox_bangou1 As TextBox
    Friend WithEvents Label_bangou As Label
    Friend WithEvents Button_ue As Button
    Friend WithEvents Button_shita As Button
    Friend WithEvents Button_youbibetsu_syukei As Button

    Public file_directry As String                      'データファイルフォルダ
    ''' <summary>
    ''' Integer fields start at 0. Counts read before they are set therefore act as empty, and
    ''' syushi_syukei_mode acts as its 0 case.
    ''' </summary>
    Public syushi_kensu_vs As Integer                   '比較用：最大収支件数
    Public kakuritsu_kensu_vs As Integer                '比較用：確立名称最大件数
    Public syushi_kensu As Integer                      '収支件数　画面テーブル用
    Public mise_kensu As Integer                        '店名件数
    Public kisyu_kensu As Integer                       '機種件数
    Public syushi_syukei_mode As Integer                '0：なし　1：各機種別　2：各日別
    Public syushi_syukei_bangou As Integer              '各機種別、各日別　条件変更用
    Public syushi_ichiran_bangou As Integer             '収支情報一覧
    Public hyouji_pointer As Integer                    '画面表示、集計、開始レコードNo
    Public line_y As Integer                            '集計記録一覧のライン選択行
    Public line_x As Integer                            '集計記録一覧カーソル行
    Public kashidama_kensu As Integer                   '貸玉件数
    Public kijyun_nen As Integer                        '集計時の基準年（通算５年目より、年月日を表示）
    Public kijyun_tsuki As Integer                      '集計時の基準月（通算５年目より、年月日を表示）
    Public kijyun_hi As Integer                         '集計時の基準日（通算５年目より、年月日を表示）
    ''' <summary>
    ''' This field is Private, so only this class can change the blink state. It starts at 0 until
    ''' it is first set.
    ''' </summary>
    Private haibi_brink_flg As Integer                  '周期表示、点滅させるため1;点灯　0;消灯
    Public msgbox_msg As String                         '表示メッセージボックスの内容
    Public msgbox_x As Integer                          'msgboxをだす基準画面Ｘ位置
    Public msgbox_y As Integer                          'msgboxをだす基準画面Ｙ位置
    Public msgbox_title As String                       'msgboxタイトル
    Public msgbox_width As Integer                      '表示のメッセージボックス幅
    Public msgbox_height As Integer                     '表示メッセージボックス高さ
    ''' <summary>
    ''' Only the values 0 and 1 are listed for this selector. Any other value falls outside the
    ''' cases named in its comment.
    ''' </summary>
    Public msgbox_no As Integer                         '表示メッセージボックス　0:入力項目チェック用　1:収支情報重複チェック用
    ''' <summary>
    ''' The wrk_input fields keep input as strings, so numeric checks on them must parse the text
    ''' first. String fields start as Nothing, not as an empty string.
    ''' </summary>
    Private wrk_input_shisyutsu As String               '入力チェック用　支出
    Private wrk_input_syunyu As String                  '入力チェック用　収入
    Private wrk_input_jikan As String                   '入力チェック用　時間
    Private wrk_input_fun As String                     '入力チェック用　分
    Private wrk_input_daibangou As String               '入力チェック用　台番号
    Private wrk_input_kashidama As String               '入力チェック用　貸玉
    Public daibangou2_cnt As Integer                    '台番号選択ボックス用テーブル件数
    Public net_err_flg As Integer                       'ネットエラーフラグ　1:ネットエラー
    ''' <summary>
    ''' These arrays are declared without bounds, so each stays Nothing until an array is assigned.
    ''' Indexing one before that throws a NullReferenceException.
    ''' </summary>
    Public textbox_bangou() As TextBox                  '収支情報テキストボックス
    Public textbox_hiduke() As TextBox                  '収支情報テキストボックス
    Public textbox_syushikubun() As TextBox             '収支情報テキストボックス
    Public textbox_mise() As TextBox                    '収支情報テキストボックス
    Public textbox_kisyu() As TextBox                   '収支情報テキストボックス
    Public textbox_kisyukubun() As TextBox              '収支情報テキストボックス
    Public textbox_daibangou() As TextBox               '収支情報テキストボックス
    Public textbox_kashidama() As TextBox               '収支情報テキストボックス
    ''' <summary>
    ''' Unlike the Public arrays around them, these three TextBox arrays are Private, so only this
    ''' class can reach them.
    ''' </summary>
    Private textbox_shisyutsu() As TextBox              '収支情報テキストボックス
    Private textbox_syunyu() As TextBox                 '収支情報テキストボックス
    Private textbox_syushi() As TextBox                 '収支情報テキストボックス
    Public textbox_kadoujikan_jikan() As TextBox        '収支情報テキストボックス
    Public textbox_kadoujikan_fun() As TextBox          '収支情報テキストボックス
    Public textbox_bikou() As TextBox                   '収支情報テキストボックス
    ''' <summary>
    ''' This is the only PictureBox array, and it is Private like the three above. It also stays
    ''' Nothing until an array is assigned.
    ''' </summary>
    Private picturebox_haibi() As PictureBox            '収支情報ピクチャーボックス

End Class
