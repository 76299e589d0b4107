' Builds a per-day summary of income and spending records held on the syushi_nyuryoku form,
' filtered by the criteria that form saved. On load it hides that form, takes its position, maps
' the numbered grid text boxes into 1-based arrays, sets tab order and shows the saved filter
' values. syushi_syukei_hibetsu then runs the pipeline: clear the work tables, filter the records
' and merge them into one table_syukei row per date via syushi_syukei_keisan, sort the rows by
' date, and compute running balances. table_syukei, the totals, graph_max and syukei_cnt are
' shared form state that each step reads and rewrites in that order.
Partial Public Class hibetsu_syukei
    Inherits Form

    '******************************************************************************************
    '　フォームロード
    '******************************************************************************************
    Private Sub hibetsu_syukei_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The input form is hidden but stays alive, because its Top, Left, WindowState, lookup
        ' tables and saved filter fields are read below and during aggregation.
        syushi_nyuryoku.Visible = False

        ' With UserPaint and AllPaintingInWmPaint also set, background erase is skipped and
        ' painting goes through the buffered path, so resizing (ResizeRedraw) repaints the whole
        ' form without flicker.
        Me.SetStyle(ControlStyles.ResizeRedraw, True)       'ダブルバッファリングを設定
        Me.SetStyle(ControlStyles.DoubleBuffer, True)       'ダブルバッファリングを設定
        Me.SetStyle(ControlStyles.UserPaint, True)          'ダブルバッファリングを設定
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)       'ダブルバッファリングを設定

        'フォームの位置・大きさ設定
        Me.Top = syushi_nyuryoku.Top
        ' Opening at the input form's position and window state makes the switch between the two
        ' forms look like one window.
        Me.Left = syushi_nyuryoku.Left
        Me.WindowState = syushi_nyuryoku.WindowState

        '支出欄テキストボックス用テーブル設定
        ReDim textbox_shisyutsu(20)
        ' ReDim (20) gives indexes 0 to 20, but only 1 to 20 are filled, so index n always means
        ' the control ending in n and index 0 stays Nothing; every loop over these column arrays
        ' must start at 1.
        textbox_shisyutsu(1) = TextBox_shisyutsu1
        textbox_shisyutsu(2) = TextBox_shisyutsu2
        textbox_shisyutsu(3) = TextBox_shisyutsu3
        textbox_shisyutsu(4) = TextBox_shisyutsu4
        textbox_shisyutsu(5) = TextBox_shisyutsu5
        textbox_shisyutsu(6) = TextBox_shisyutsu6
        textbox_shisyutsu(7) = TextBox_shisyutsu7
        textbox_shisyutsu(8) = TextBox_shisyutsu8
        textbox_shisyutsu(9) = TextBox_shisyutsu9
        textbox_shisyutsu(10) = TextBox_shisyutsu10
        textbox_shisyutsu(11) = TextBox_shisyutsu11
        textbox_shisyutsu(12) = TextBox_shisyutsu12
        textbox_shisyutsu(13) = TextBox_shisyutsu13
        textbox_shisyutsu(14) = TextBox_shisyutsu14
        textbox_shisyutsu(15) = TextBox_shisyutsu15
        textbox_shisyutsu(16) = TextBox_shisyutsu16
        textbox_shisyutsu(17) = TextBox_shisyutsu17
        textbox_shisyutsu(18) = TextBox_shisyutsu18
        textbox_shisyutsu(19) = TextBox_shisyutsu19
        textbox_shisyutsu(20) = TextBox_shisyutsu20

        '収入欄テキストボックス用テーブル設定
        ReDim textbox_syunyu(20)
        textbox_syunyu(1) = TextBox_syunyu1
        textbox_syunyu(2) = TextBox_syunyu2
        textbox_syunyu(3) = TextBox_syunyu3
        textbox_syunyu(4) = TextBox_syunyu4
        textbox_syunyu(5) = TextBox_syunyu5
        textbox_syunyu(6) = TextBox_syunyu6
        textbox_syunyu(7) = TextBox_syunyu7
        textbox_syunyu(8) = TextBox_syunyu8
        textbox_syunyu(9) = TextBox_syunyu9
        textbox_syunyu(10) = TextBox_syunyu10
        textbox_syunyu(11) = TextBox_syunyu11
        textbox_syunyu(12) = TextBox_syunyu12
        textbox_syunyu(13) = TextBox_syunyu13
        textbox_syunyu(14) = TextBox_syunyu14
        textbox_syunyu(15) = TextBox_syunyu15
        textbox_syunyu(16) = TextBox_syunyu16
        textbox_syunyu(17) = TextBox_syunyu17
        textbox_syunyu(18) = TextBox_syunyu18
        textbox_syunyu(19) = TextBox_syunyu19
        textbox_syunyu(20) = TextBox_syunyu20

        '収支欄テキストボックス用テーブル設定
        ReDim textbox_syushi(20)
        textbox_syushi(1) = TextBox_syushi1
        textbox_syushi(2) = TextBox_syushi2
        textbox_syushi(3) = TextBox_syushi3
        textbox_syushi(4) = TextBox_syushi4
        textbox_syushi(5) = TextBox_syushi5
        textbox_syushi(6) = TextBox_syushi6
        textbox_syushi(7) = TextBox_syushi7
        textbox_syushi(8) = TextBox_syushi8
        textbox_syushi(9) = TextBox_syushi9
        textbox_syushi(10) = TextBox_syushi10
        textbox_syushi(11) = TextBox_syushi11
        textbox_syushi(12) = TextBox_syushi12
        textbox_syushi(13) = TextBox_syushi13
        textbox_syushi(14) = TextBox_syushi14
        textbox_syushi(15) = TextBox_syushi15
        textbox_syushi(16) = TextBox_syushi16
        textbox_syushi(17) = TextBox_syushi17
        textbox_syushi(18) = TextBox_syushi18
        textbox_syushi(19) = TextBox_syushi19
        textbox_syushi(20) = TextBox_syushi20

        '稼働時間の時欄テキストボックス用テーブル設定
        ReDim textbox_kadoujikan_jikan(20)
        textbox_kadoujikan_jikan(1) = TextBox_kadoujikan_jikan1
        textbox_kadoujikan_jikan(2) = TextBox_kadoujikan_jikan2
        textbox_kadoujikan_jikan(3) = TextBox_kadoujikan_jikan3
        textbox_kadoujikan_jikan(4) = TextBox_kadoujikan_jikan4
        textbox_kadoujikan_jikan(5) = TextBox_kadoujikan_jikan5
        textbox_kadoujikan_jikan(6) = TextBox_kadoujikan_jikan6
        textbox_kadoujikan_jikan(7) = TextBox_kadoujikan_jikan7
        textbox_kadoujikan_jikan(8) = TextBox_kadoujikan_jikan8
        textbox_kadoujikan_jikan(9) = TextBox_kadoujikan_jikan9
        textbox_kadoujikan_jikan(10) = TextBox_kadoujikan_jikan10
        textbox_kadoujikan_jikan(11) = TextBox_kadoujikan_jikan11
        textbox_kadoujikan_jikan(12) = TextBox_kadoujikan_jikan12
        textbox_kadoujikan_jikan(13) = TextBox_kadoujikan_jikan13
        textbox_kadoujikan_jikan(14) = TextBox_kadoujikan_jikan14
        textbox_kadoujikan_jikan(15) = TextBox_kadoujikan_jikan15
        textbox_kadoujikan_jikan(16) = TextBox_kadoujikan_jikan16
        textbox_kadoujikan_jikan(17) = TextBox_kadoujikan_jikan17
        textbox_kadoujikan_jikan(18) = TextBox_kadoujikan_jikan18
        textbox_kadoujikan_jikan(19) = TextBox_kadoujikan_jikan19
        textbox_kadoujikan_jikan(20) = TextBox_kadoujikan_jikan20

        '稼働時間の分欄テキストボックス用テーブル設定
        ReDim textbox_kadoujikan_fun(20)
        textbox_kadoujikan_fun(1) = TextBox_kadoujikan_fun1
        textbox_kadoujikan_fun(2) = TextBox_kadoujikan_fun2
        textbox_kadoujikan_fun(3) = TextBox_kadoujikan_fun3
        textbox_kadoujikan_fun(4) = TextBox_kadoujikan_fun4
        textbox_kadoujikan_fun(5) = TextBox_kadoujikan_fun5
        textbox_kadoujikan_fun(6) = TextBox_kadoujikan_fun6
        textbox_kadoujikan_fun(7) = TextBox_kadoujikan_fun7
        textbox_kadoujikan_fun(8) = TextBox_kadoujikan_fun8
        textbox_kadoujikan_fun(9) = TextBox_kadoujikan_fun9
        textbox_kadoujikan_fun(10) = TextBox_kadoujikan_fun10
        textbox_kadoujikan_fun(11) = TextBox_kadoujikan_fun11
        textbox_kadoujikan_fun(12) = TextBox_kadoujikan_fun12
        textbox_kadoujikan_fun(13) = TextBox_kadoujikan_fun13
        textbox_kadoujikan_fun(14) = TextBox_kadoujikan_fun14
        textbox_kadoujikan_fun(15) = TextBox_kadoujikan_fun15
        textbox_kadoujikan_fun(16) = TextBox_kadoujikan_fun16
        textbox_kadoujikan_fun(17) = TextBox_kadoujikan_fun17
        textbox_kadoujikan_fun(18) = TextBox_kadoujikan_fun18
        textbox_kadoujikan_fun(19) = TextBox_kadoujikan_fun19
        textbox_kadoujikan_fun(20) = TextBox_kadoujikan_fun20

        '時給欄テキストボックス用テーブル設定
        ReDim textbox_jikyu(20)
        textbox_jikyu(1) = TextBox_jikyu1
        textbox_jikyu(2) = TextBox_jikyu2
        textbox_jikyu(3) = TextBox_jikyu3
        textbox_jikyu(4) = TextBox_jikyu4
        textbox_jikyu(5) = TextBox_jikyu5
        textbox_jikyu(6) = TextBox_jikyu6
        textbox_jikyu(7) = TextBox_jikyu7
        textbox_jikyu(8) = TextBox_jikyu8
        textbox_jikyu(9) = TextBox_jikyu9
        textbox_jikyu(10) = TextBox_jikyu10
        textbox_jikyu(11) = TextBox_jikyu11
        textbox_jikyu(12) = TextBox_jikyu12
        textbox_jikyu(13) = TextBox_jikyu13
        textbox_jikyu(14) = TextBox_jikyu14
        textbox_jikyu(15) = TextBox_jikyu15
        textbox_jikyu(16) = TextBox_jikyu16
        textbox_jikyu(17) = TextBox_jikyu17
        textbox_jikyu(18) = TextBox_jikyu18
        textbox_jikyu(19) = TextBox_jikyu19
        textbox_jikyu(20) = TextBox_jikyu20

        '還元率欄テキストボックス用テーブル設定
        ReDim textbox_warisu(20)
        textbox_warisu(1) = TextBox_warisu1
        textbox_warisu(2) = TextBox_warisu2
        textbox_warisu(3) = TextBox_warisu3
        textbox_warisu(4) = TextBox_warisu4
        textbox_warisu(5) = TextBox_warisu5
        textbox_warisu(6) = TextBox_warisu6
        textbox_warisu(7) = TextBox_warisu7
        textbox_warisu(8) = TextBox_warisu8
        textbox_warisu(9) = TextBox_warisu9
        textbox_warisu(10) = TextBox_warisu10
        textbox_warisu(11) = TextBox_warisu11
        textbox_warisu(12) = TextBox_warisu12
        textbox_warisu(13) = TextBox_warisu13
        textbox_warisu(14) = TextBox_warisu14
        textbox_warisu(15) = TextBox_warisu15
        textbox_warisu(16) = TextBox_warisu16
        textbox_warisu(17) = TextBox_warisu17
        textbox_warisu(18) = TextBox_warisu18
        textbox_warisu(19) = TextBox_warisu19
        textbox_warisu(20) = TextBox_warisu20

        '日付欄テキストボックス用テーブル設定
        ReDim textbox_hiduke(20)
        textbox_hiduke(1) = TextBox_hiduke1
        textbox_hiduke(2) = TextBox_hiduke2
        textbox_hiduke(3) = TextBox_hiduke3
        textbox_hiduke(4) = TextBox_hiduke4
        textbox_hiduke(5) = TextBox_hiduke5
        textbox_hiduke(6) = TextBox_hiduke6
        textbox_hiduke(7) = TextBox_hiduke7
        textbox_hiduke(8) = TextBox_hiduke8
        textbox_hiduke(9) = TextBox_hiduke9
        textbox_hiduke(10) = TextBox_hiduke10
        textbox_hiduke(11) = TextBox_hiduke11
        textbox_hiduke(12) = TextBox_hiduke12
        textbox_hiduke(13) = TextBox_hiduke13
        textbox_hiduke(14) = TextBox_hiduke14
        textbox_hiduke(15) = TextBox_hiduke15
        textbox_hiduke(16) = TextBox_hiduke16
        textbox_hiduke(17) = TextBox_hiduke17
        textbox_hiduke(18) = TextBox_hiduke18
        textbox_hiduke(19) = TextBox_hiduke19
        textbox_hiduke(20) = TextBox_hiduke20

        '累計収支欄テキストボックス用テーブル設定
        ReDim textbox_ruikeisyushi(20)
        textbox_ruikeisyushi(1) = TextBox_ruikeisyushi1
        textbox_ruikeisyushi(2) = TextBox_ruikeisyushi2
        textbox_ruikeisyushi(3) = TextBox_ruikeisyushi3
        textbox_ruikeisyushi(4) = TextBox_ruikeisyushi4
        textbox_ruikeisyushi(5) = TextBox_ruikeisyushi5
        textbox_ruikeisyushi(6) = TextBox_ruikeisyushi6
        textbox_ruikeisyushi(7) = TextBox_ruikeisyushi7
        textbox_ruikeisyushi(8) = TextBox_ruikeisyushi8
        textbox_ruikeisyushi(9) = TextBox_ruikeisyushi9
        textbox_ruikeisyushi(10) = TextBox_ruikeisyushi10
        textbox_ruikeisyushi(11) = TextBox_ruikeisyushi11
        textbox_ruikeisyushi(12) = TextBox_ruikeisyushi12
        textbox_ruikeisyushi(13) = TextBox_ruikeisyushi13
        textbox_ruikeisyushi(14) = TextBox_ruikeisyushi14
        textbox_ruikeisyushi(15) = TextBox_ruikeisyushi15
        textbox_ruikeisyushi(16) = TextBox_ruikeisyushi16
        textbox_ruikeisyushi(17) = TextBox_ruikeisyushi17
        textbox_ruikeisyushi(18) = TextBox_ruikeisyushi18
        textbox_ruikeisyushi(19) = TextBox_ruikeisyushi19
        textbox_ruikeisyushi(20) = TextBox_ruikeisyushi20

        '各項目タブインデックス設定
        TextBox_start_hiduke.TabIndex = 1000
        TextBox_end_hiduke.TabIndex = 1001
        TextBox_syushikubun.TabIndex = 1002
        TextBox_mise.TabIndex = 1003
        TextBox_kisyu.TabIndex = 1004
        TextBox_kisyukubun.TabIndex = 1005
        TextBox_daibangou.TabIndex = 1006
        TextBox_kashidama.TabIndex = 1007
        CheckBox_genkinkansan.TabIndex = 1008

        For index = 1 To 20
            ' Each grid row gets a block of 100 tab indexes, so Tab crosses a row before moving
            ' down: row 3 gives date 2301 through warisu 2309, and row 4 starts at 2401. Row 20
            ' ends at 4009, which keeps the grid between the header fields (1000s) and the buttons
            ' (4101 and up).
            textbox_hiduke(index).TabIndex = 2000 + index * 100 + 1
            textbox_shisyutsu(index).TabIndex = 2000 + index * 100 + 2
            textbox_syunyu(index).TabIndex = 2000 + index * 100 + 3
            textbox_syushi(index).TabIndex = 2000 + index * 100 + 4
            textbox_ruikeisyushi(index).TabIndex = 2000 + index * 100 + 5
            textbox_kadoujikan_jikan(index).TabIndex = 2000 + index * 100 + 6
            textbox_kadoujikan_fun(index).TabIndex = 2000 + index * 100 + 7
            textbox_jikyu(index).TabIndex = 2000 + index * 100 + 8
            textbox_warisu(index).TabIndex = 2000 + index * 100 + 9
        Next

        Button_hibetsu_syukei.TabIndex = 4101
        Button_tsukibetsu_syukei.TabIndex = 4102
        VScrollBar_syukei.TabIndex = 4103

        Button_syuryou.TabIndex = 5001

        With syushi_nyuryoku
            ' Slot 0 is overwritten after the table is filled, so a saved daibangou index of 0
            ' shows as "全件" when the field is filled below.
            Call .daibangou_set()
            .table_daibangou2(0) = "全件"
            '貸玉表示用配列
            Call .kashidama_set()

            'テーブルの内容を画面に表示
            start_nen = .hibetsu_syukei_start_nen
            start_tsuki = .hibetsu_syukei_start_tsuki
            start_hi = .hibetsu_syukei_start_hi
            Call start_hiduke_hyouji()

            end_nen = .hibetsu_syukei_end_nen
            end_tsuki = .hibetsu_syukei_end_tsuki
            end_hi = .hibetsu_syukei_end_hi
            Call end_hiduke_hyouji()

            syushikubun_bangou = .hibetsu_syukei_syushikubun_bangou
            ' Only codes 1 and 2 get a colour; 0 ("全件") and any other value fall back to the
            ' normal text colour.
            Select Case syushikubun_bangou
                Case 1
                    TextBox_syushikubun.ForeColor = Color.Blue
                Case 2
                    TextBox_syushikubun.ForeColor = Color.Fuchsia
                Case Else
                    TextBox_syushikubun.ForeColor = SystemColors.WindowText
            End Select
            If syushikubun_bangou = 0 Then
                TextBox_syushikubun.Text = "全件"
            Else
                ' Type labels sit in table_control 10 places after their code, so code 1 reads
                ' table_control(11).
                TextBox_syushikubun.Text = .table_control(syushikubun_bangou + 10)
            End If

            kashidama_pointer = .hibetsu_syukei_kashidama_pointer
            If kashidama_pointer = 0 Then
                TextBox_kashidama.Text = "全件"
            Else
                ' The pointer indexes table_kashidama directly; the same table entry is compared
                ' with each record's column 19 during filtering.
                TextBox_kashidama.Text = .table_kashidama(kashidama_pointer)
            End If
            CheckBox_genkinkansan.Checked = .hibetsu_syukei_genkinkansan

            mise_bangou = .hibetsu_syukei_mise_bangou
            If mise_bangou = 0 Then
                TextBox_mise.Text = "全件"
            Else
                ' Column 2 of table_mise holds the text shown for a shop number; table_kisyu below
                ' uses the same layout.
                TextBox_mise.Text = .table_mise(mise_bangou, 2)
            End If

            kisyu_bangou = .hibetsu_syukei_kisyu_bangou
            If kisyu_bangou = 0 Then
                TextBox_kisyu.Text = "全件"
            Else
                TextBox_kisyu.Text = .table_kisyu(kisyu_bangou, 2)
            End If

            kisyukubun_bangou = .hibetsu_syukei_kisyukubun_bangou
            Select Case kisyukubun_bangou
                Case 1
                    TextBox_kisyukubun.ForeColor = Color.Aqua
                Case 2
                    TextBox_kisyukubun.ForeColor = Color.Lime
                Case Else
                    TextBox_kisyukubun.ForeColor = SystemColors.WindowText
            End Select
            If kisyukubun_bangou = 0 Then
                TextBox_kisyukubun.Text = "全件"
            Else
                ' Machine-type labels sit 20 places after their code, so code 2 reads
                ' table_control(22).
                TextBox_kisyukubun.Text = .table_control(kisyukubun_bangou + 20)
            End If

            daibangou_bangou = .hibetsu_syukei_daibangou_bangou
            ' Index 0 reaches the "全件" entry set above; any other index shows the stored number,
            ' whose text is later compared with record column 10.
            TextBox_daibangou.Text = .table_daibangou2(.hibetsu_syukei_daibangou_bangou)
        End With
        ' Runs after every filter field is filled so the empty grid and row colours are drawn over
        ' a form that already shows the criteria.
        Call hyouji_allclear()          '日別集計の枠を表示
        Call line_color()
        TextBox_start_hiduke.Select()
    End Sub

    '******************************************************************************************
    '　日別集計用変数を初期化
    '******************************************************************************************
    Private Sub syukei_table_clear()
        ' Zeroes rows 1 to 1000, columns 1 to 6 of the day table, the running-balance table, the
        ' four totals and the running sum. It must run before each aggregation, because
        ' syushi_syukei_keisan and ruikeisyushi_keisan add onto whatever these hold.
        Dim loop_1 As Integer
        Dim loop_2 As Integer

        'syukei_copyのクリア
        For loop_1 = 1 To 1000
            ' Row 0 and column 0 are never touched here; the whole form indexes these tables from
            ' 1.
            For loop_2 = 1 To 6
                table_syukei(loop_1, loop_2) = 0
            Next
            table_ruikeisyushi(loop_1) = 0
        Next

        'table_syukei_goukeiのクリア
        For loop_1 = 1 To 4
            table_syukei_goukei(loop_1) = 0
        Next

        ruikeisyushi_goukei = 0

    End Sub

    '******************************************************************************************
    '　対象データの抽出・日別集計
    '******************************************************************************************
    Private Sub syushi_syukei_hibetsu()
        ' Refresh paints the label at once, since the loop below runs on the UI thread and the
        ' form would not repaint until it finishes.
        Label_msg.Text = "日別集計中"
        Call Label_msg.Refresh()

        ' syukei_cnt becomes the number of distinct dates found; graph_max is raised by
        ' syushi_syukei_keisan as cells and totals grow.
        syukei_cnt = 0     '収支集計のカウンター
        graph_max = 0       'グラフ用の最大値
        Dim syukei_flg As Integer
        Dim keisan_flg As Integer
        Dim loop_1 As Integer
        Dim loop_2 As Integer
        Dim kijun_hiduke As Integer
        Dim wrk_hiduke As Long
        Dim syukei_sort() As String
        Dim wrk_table_syukei(,) As Long
        Dim wrk_cnt As Integer
        Dim sort_no As Integer
        Dim hiduke_str As String
        Dim bangou_str As String

        syukei_flg = 0
        ' keisan_flg stays 1 until the first matching record, which creates row 1 directly because
        ' there is nothing to search yet.
        keisan_flg = 1

        'syukei_copyのクリア
        Call syukei_table_clear()

        With syushi_nyuryoku
            '該当したレコードを任意のテーブルに追加する
            For loop_1 = 1 To .syushi_kensu_max
                ' Only records whose column 2 evaluates to 0 are counted; Val returns 0 for blank
                ' or non-numeric text, so those pass as well.
                If Val(.table_syushi(loop_1, 2)) = 0 Then

                    ' Year, month and day become one sortable number: month 4 and day 5 give year
                    ' * 10000 + 405. The start and end bounds are compared inclusively in the same
                    ' form.
                    kijun_hiduke = CInt(Val(.table_syushi(loop_1, 3)) * 10000 + Val(.table_syushi(loop_1, 4)) * 100 + Val(.table_syushi(loop_1, 5)))

                    '日付で分岐
                    If kijun_hiduke >= hiduke_start And kijun_hiduke <= hiduke_end Then
                        '種別分岐
                        If syushikubun_bangou = 0 Or Val(.table_syushi(loop_1, 7)) = syushikubun_bangou Then
                            '店分岐
                            If Val(.table_syushi(loop_1, 8)) = mise_bangou Or mise_bangou = 0 Then
                                '機種分岐
                                If Val(.table_syushi(loop_1, 9)) = kisyu_bangou Or kisyu_bangou = 0 Then
                                    '機種区分分岐
                                    If Val(.table_kisyu(CInt(.table_kisyu(CInt(Val(.table_syushi(loop_1, 9))), 1)), 55)) = kisyukubun_bangou Or kisyukubun_bangou = 0 Then
                                        '台番号分岐
                                        If .table_syushi(loop_1, 10) = TextBox_daibangou.Text Or daibangou_bangou = 0 Then
                                            '貸玉分岐
                                            If kashidama_pointer = 0 Or .table_kashidama(kashidama_pointer) = .table_syushi(loop_1, 19) Then

                                                ' Same value as kijun_hiduke, held as Long so it
                                                ' compares directly with the Long cells of
                                                ' table_syukei.
                                                wrk_hiduke = CLng(Val(.table_syushi(loop_1, 3)) * 10000 + Val(.table_syushi(loop_1, 4)) * 100 + Val(.table_syushi(loop_1, 5)))

                                                ' The first-match path does not check
                                                ' syukei_cnt_max; later new dates do.
                                                If keisan_flg = 1 Then
                                                    keisan_flg = 0
                                                    syukei_cnt = syukei_cnt + 1
                                                    table_syukei(syukei_cnt, 1) = wrk_hiduke
                                                    Call syushi_syukei_keisan(syukei_cnt, loop_1)
                                                Else
                                                    syukei_flg = 0
                                                    ' Linear search of the dates collected so far;
                                                    ' setting loop_2 to syukei_cnt ends the For after
                                                    ' this pass, so a record is added to at most one
                                                    ' row.
                                                    For loop_2 = 1 To syukei_cnt
                                                        If table_syukei(loop_2, 1) = wrk_hiduke Then
                                                            Call syushi_syukei_keisan(loop_2, loop_1)
                                                            syukei_flg = 1
                                                            loop_2 = syukei_cnt
                                                        End If
                                                    Next
                                                    ' A date not yet seen is appended. Once
                                                    ' syukei_cnt_max rows exist, the count is held at
                                                    ' the limit and the record is skipped, so it reaches
                                                    ' neither a day row nor the totals.
                                                    If syukei_flg = 0 Then
                                                        syukei_cnt = syukei_cnt + 1
                                                        If syukei_cnt <= syukei_cnt_max Then
                                                            table_syukei(syukei_cnt, 1) = wrk_hiduke
                                                            Call syushi_syukei_keisan(syukei_cnt, loop_1)
                                                        Else
                                                            syukei_cnt = syukei_cnt_max
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            Next
        End With

        '日付順に整列
        ReDim syukei_sort(1000)
        ' All 1001 slots, slot 0 included, take part in Array.Sort, so every unused slot must hold
        ' the empty string to sort ahead of the real keys.
        Call syukei_sort_clear(syukei_sort)
        For loop_1 = 1 To syukei_cnt
            ' Str adds a leading space, so date 20230405 becomes " 20230405", and Right keeps the
            ' 8 digits, making string order equal date order. Row 3 gives "     3", whose last 4
            ' characters still read back as 3.
            hiduke_str = Strings.Right(Space(4) & Str(table_syukei(loop_1, 1)), 8)
            bangou_str = Strings.Right(Space(4) & Str(loop_1), 8)
            syukei_sort(loop_1) = hiduke_str & bangou_str
        Next
        ' Empty strings sort before any non-empty key, so the syukei_cnt real keys end up in slots
        ' 1001 - syukei_cnt to 1000 in ascending date order. Dates are unique, so the row-number
        ' suffix never decides the order.
        Array.Sort(syukei_sort)

        ReDim wrk_table_syukei(1000, 6)
        wrk_cnt = 0
        Call wrk_table_syukei_clear(wrk_table_syukei)
        ' With 3 dates this reads slots 998, 999 and 1000, the earliest date first.
        For loop_1 = 1000 - syukei_cnt + 1 To 1000
            ' The last four characters of the key recover the row's position before sorting.
            sort_no = CInt(Val(Strings.Right(syukei_sort(loop_1), 4)))
            wrk_cnt = wrk_cnt + 1
            For loop_2 = 1 To 6
                wrk_table_syukei(wrk_cnt, loop_2) = table_syukei(sort_no, loop_2)
            Next
        Next
        ' All 1000 rows are copied back, so rows past syukei_cnt become zero from the cleared work
        ' table.
        Call table_syukei_copy(table_syukei, wrk_table_syukei)

        syukei_hyouji_cnt = 0
        ' The view returns to the first row, and the scroll range grows with the number of dates.
        VScrollBar_syukei.Value = 0
        VScrollBar_syukei.Maximum = syukei_cnt + 8
        Label_taisyoukensu2.Text = syukei_cnt.ToString()

        ' The running balance is built after sorting so it accumulates in date order.
        Call ruikeisyushi_keisan()
        Call syushi_syukei_hibetsu_syukei()

        ' With no matching dates the cleared grid and totals stay, and a notice is shown.
        If syukei_cnt = 0 Then
            With syushi_nyuryoku
                .msgbox_title = My.Resources.title_msg & "　日別集計"
                .msgbox_msg = "対象の収支データは件数0件です。"
                ' 150 and 75 are half the 300 by 150 box, so the box is centred on this form.
                .msgbox_x = CInt(Me.Left + Math.Round(Me.Width / 2) - 150)
                .msgbox_y = CInt(Me.Top + Math.Round(Me.Height / 2) - 75)
                .msgbox_width = 300
                .msgbox_height = 150
                .msgbox_no = 0
            End With
            Dim frm_msgbox As New msgbox_okonly
            ' ShowDialog blocks until the box closes; a form shown modally is not disposed on
            ' close, so it is disposed here.
            frm_msgbox.ShowDialog(Me)
            frm_msgbox.Dispose()
        End If
    End Sub

    '******************************************************************************************
    '　集計後整列前クリア
    '******************************************************************************************
    Private Sub syukei_sort_clear(ByRef syukei_sort() As String)
        Dim loop_1 As Integer

        ' Clears from index 0 because Array.Sort in the caller sorts every element, slot 0
        ' included.
        For loop_1 = 0 To 1000
            syukei_sort(loop_1) = ""
        Next
    End Sub

    '******************************************************************************************
    '　ワークテーブルのクリア
    '******************************************************************************************
    Private Sub wrk_table_syukei_clear(ByRef wrk_table_syukei(,) As Long)
        Dim loop_1 As Integer
        Dim loop_2 As Integer

        ' Clears rows 1 to 1000, columns 1 to 6, the range table_syukei_copy later copies in full.
        For loop_1 = 1 To 1000
            For loop_2 = 1 To 6
                wrk_table_syukei(loop_1, loop_2) = 0
            Next
        Next
    End Sub

    '******************************************************************************************
    '　整列後のテーブルワーク
    '******************************************************************************************
    Private Sub table_syukei_copy(ByRef table_syukei(,) As Long, ByRef wrk_table_syukei(,) As Long)
        Dim loop_1 As Integer
        Dim loop_2 As Integer

        ' Copies the full 1000 rows, not only syukei_cnt, so stale rows left from the unsorted
        ' table are overwritten with zeros.
        For loop_1 = 1 To 1000
            For loop_2 = 1 To 6
                table_syukei(loop_1, loop_2) = wrk_table_syukei(loop_1, loop_2)
            Next
        Next
    End Sub

    '******************************************************************************************
    '　日計・出玉率計算
    '******************************************************************************************
    Private Sub syushi_syukei_keisan(ByRef loop_1 As Integer, ByRef loop_2 As Integer)
        ' loop_1 is the table_syukei row to add into and loop_2 is the record index in
        ' table_syushi; both are passed ByRef but never changed here.
        With syushi_nyuryoku
            Dim wrk_shisyutsu As Double
            Dim wrk_syunyu As Double

            ' Column 17 is the amount spent and column 18 the amount received, before any unit
            ' conversion.
            wrk_shisyutsu = Val(.table_syushi(loop_2, 17))
            wrk_syunyu = Val(.table_syushi(loop_2, 18))

            '金券or両替、金額単位の計算
            If CheckBox_genkinkansan.Checked = True Then
                If Val(.table_syushi(loop_2, 7)) = 2 Or Val(.table_syushi(loop_2, 7)) = 3 Then
                    wrk_shisyutsu = wrk_shisyutsu * Val(.table_syushi(loop_2, 19))
                    wrk_syunyu = wrk_syunyu * Val(.table_syushi(loop_2, 19))
                End If
            ElseIf Val(.table_syushi(loop_2, 7)) = 1 Then
                ' Math.Round on a Double rounds halves to the even number, so 10 / 4 = 2.5 becomes
                ' 2 while 14 / 4 = 3.5 becomes 4.
                wrk_shisyutsu = Math.Round(wrk_shisyutsu / Val(.table_syushi(loop_2, 19)))
                wrk_syunyu = Math.Round(wrk_syunyu / Val(.table_syushi(loop_2, 19)))
            End If

            ' Columns 3 to 5 are the day's spending, income and balance (income minus spending).
            ' The Double sums are converted back into the Long cells on each assignment.
            table_syukei(loop_1, 3) = table_syukei(loop_1, 3) + wrk_shisyutsu
            table_syukei(loop_1, 4) = table_syukei(loop_1, 4) + wrk_syunyu
            table_syukei(loop_1, 5) = table_syukei(loop_1, 5) + wrk_syunyu - wrk_shisyutsu
            ' Column 6 holds worked minutes: 3 hours and 20 minutes from columns 15 and 16 add 3 *
            ' 60 + 20 = 200.
            table_syukei(loop_1, 6) = table_syukei(loop_1, 6) + Val(.table_syushi(loop_2, 15)) * 60 + Val(.table_syushi(loop_2, 16))

            'グラフの最大値(table_syukei)
            For loop_3 = 3 To 5
                If Math.Abs(Val(table_syukei(loop_1, loop_3))) > graph_max Then
                    graph_max = Math.Abs(Val(table_syukei(loop_1, loop_3)))
                End If
            Next

            ' Totals mirror the day columns: 1 spending, 2 income, 3 balance, 4 minutes, summed
            ' over every record added to any row.
            table_syukei_goukei(1) = table_syukei_goukei(1) + wrk_shisyutsu
            table_syukei_goukei(2) = table_syukei_goukei(2) + wrk_syunyu
            table_syukei_goukei(3) = table_syukei_goukei(3) + wrk_syunyu - wrk_shisyutsu
            table_syukei_goukei(4) = table_syukei_goukei(4) + Val(.table_syushi(loop_2, 15)) * 60 + Val(.table_syushi(loop_2, 16))

            'グラフの最大値(table_syukei_goukei)
            For loop_3 = 1 To 3
                ' The totals also raise graph_max, so after the loop it covers the largest single
                ' day and the largest total alike.
                If Math.Abs(table_syukei_goukei(loop_3)) > graph_max Then
                    graph_max = CInt(Math.Abs(table_syukei_goukei(loop_3)))
                End If
            Next
        End With
    End Sub

    '******************************************************************************************
    '　累計収支の計算
    '******************************************************************************************
    Private Sub ruikeisyushi_keisan()
        'table_ruikeisyushiの初期化
        For loop_a = 1 To 1000
            ' Zeroes every slot first so rows left over from a longer earlier result do not show
            ' old balances.
            table_ruikeisyushi(loop_a) = 0
        Next

        ' ruikeisyushi_goukei is not reset here, so this relies on syukei_table_clear having
        ' zeroed it earlier. Day balances 500, -200 and 300 give running values 500, 300 and 600.
        For loop_a = 1 To syukei_cnt
            ruikeisyushi_goukei = ruikeisyushi_goukei + table_syukei(loop_a, 5)
            table_ruikeisyushi(loop_a) = ruikeisyushi_goukei
        Next
    End Sub

    '******************************************************************************************
    '　グラフ用原点計算
    '******************************************************************************************
    Private Sub rate_keisan(ByRef graph_rate As Integer, ByRef wrk_graph_rate As Double)
        ' Int rounds down and 1 is added, so 3.2 and 3.0 both give 4, and -0.5 gives 0.
        graph_rate = Int(wrk_graph_rate) + 1
    End Sub

End Class
