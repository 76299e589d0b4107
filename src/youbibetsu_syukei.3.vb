' Aggregates the records held by the form syushi_nyuryoku by day of the week and shows the results
' as seven weekday rows, Sunday through Saturday, plus a grand-total row, with a bar chart beside
' them. On load, the form mirrors the position and window state of syushi_nyuryoku and copies its
' saved filter settings into the header boxes: dates, category, shop, machine, machine class, unit
' number, ball rental and cash conversion. syushi_syukei_hibetsu then filters table_syushi and
' accumulates sums into table_syukei (per weekday) and table_syukei_goukei (totals), tracking
' graph_max. syushi_syukei_hibetsu_syukei turns graph_max into a scale, fills the text boxes and
' draws the bars. The filter boxes open modal picker dialogs on Enter or double-click.
Partial Public Class youbibetsu_syukei
    Inherits Form

    '曜日別集計画面 FORMLOAD
    Private Sub youbibetsu_syukei_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The form syushi_nyuryoku is hidden while this screen is open; its Top, Left and
        ' WindowState are still read below.
        syushi_nyuryoku.Visible = False

        '画面ちらつき改善
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        ' These four styles together make the control paint into an off-screen buffer within
        ' WM_PAINT only, which removes flicker on resize.
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        'メイン画面の位置に合わせて、ウィンドウの初期表示位置を変更する
        Me.Top = syushi_nyuryoku.Top
        Me.Left = syushi_nyuryoku.Left
        'ウィンドウ状態を同じにする
        Me.WindowState = syushi_nyuryoku.WindowState

        ' The same variable serves as the row index 1 to 7 in the tab-order loop below.
        Dim loop_syushi As Integer

        'テキストボックスに項目番号順でアクセスするためテーブルを設定
        ReDim Me.textbox_shisyutsu(7)
        Me.textbox_shisyutsu(1) = Me.TextBox_shisyutsu1
        Me.textbox_shisyutsu(2) = Me.TextBox_shisyutsu2
        Me.textbox_shisyutsu(3) = Me.TextBox_shisyutsu3
        Me.textbox_shisyutsu(4) = Me.TextBox_shisyutsu4
        Me.textbox_shisyutsu(5) = Me.TextBox_shisyutsu5
        Me.textbox_shisyutsu(6) = Me.TextBox_shisyutsu6
        Me.textbox_shisyutsu(7) = Me.TextBox_shisyutsu7
        ReDim Me.textbox_syunyu(7)
        Me.textbox_syunyu(1) = Me.TextBox_syunyu1
        Me.textbox_syunyu(2) = Me.TextBox_syunyu2
        Me.textbox_syunyu(3) = Me.TextBox_syunyu3
        Me.textbox_syunyu(4) = Me.TextBox_syunyu4
        Me.textbox_syunyu(5) = Me.TextBox_syunyu5
        Me.textbox_syunyu(6) = Me.TextBox_syunyu6
        Me.textbox_syunyu(7) = Me.TextBox_syunyu7
        ReDim Me.textbox_syushi(7)
        Me.textbox_syushi(1) = Me.TextBox_syushi1
        Me.textbox_syushi(2) = Me.TextBox_syushi2
        Me.textbox_syushi(3) = Me.TextBox_syushi3
        Me.textbox_syushi(4) = Me.TextBox_syushi4
        Me.textbox_syushi(5) = Me.TextBox_syushi5
        Me.textbox_syushi(6) = Me.TextBox_syushi6
        Me.textbox_syushi(7) = Me.TextBox_syushi7
        ReDim Me.textbox_kadoujikan_jikan(7)
        Me.textbox_kadoujikan_jikan(1) = Me.TextBox_kadoujikan_jikan1
        Me.textbox_kadoujikan_jikan(2) = Me.TextBox_kadoujikan_jikan2
        Me.textbox_kadoujikan_jikan(3) = Me.TextBox_kadoujikan_jikan3
        Me.textbox_kadoujikan_jikan(4) = Me.TextBox_kadoujikan_jikan4
        Me.textbox_kadoujikan_jikan(5) = Me.TextBox_kadoujikan_jikan5
        Me.textbox_kadoujikan_jikan(6) = Me.TextBox_kadoujikan_jikan6
        Me.textbox_kadoujikan_jikan(7) = Me.TextBox_kadoujikan_jikan7
        ReDim Me.textbox_kadoujikan_fun(7)
        Me.textbox_kadoujikan_fun(1) = Me.TextBox_kadoujikan_fun1
        Me.textbox_kadoujikan_fun(2) = Me.TextBox_kadoujikan_fun2
        Me.textbox_kadoujikan_fun(3) = Me.TextBox_kadoujikan_fun3
        Me.textbox_kadoujikan_fun(4) = Me.TextBox_kadoujikan_fun4
        Me.textbox_kadoujikan_fun(5) = Me.TextBox_kadoujikan_fun5
        Me.textbox_kadoujikan_fun(6) = Me.TextBox_kadoujikan_fun6
        Me.textbox_kadoujikan_fun(7) = Me.TextBox_kadoujikan_fun7
        ReDim Me.textbox_jikyu(7)
        Me.textbox_jikyu(1) = Me.TextBox_jikyu1
        Me.textbox_jikyu(2) = Me.TextBox_jikyu2
        Me.textbox_jikyu(3) = Me.TextBox_jikyu3
        Me.textbox_jikyu(4) = Me.TextBox_jikyu4
        Me.textbox_jikyu(5) = Me.TextBox_jikyu5
        Me.textbox_jikyu(6) = Me.TextBox_jikyu6
        Me.textbox_jikyu(7) = Me.TextBox_jikyu7
        ReDim Me.textbox_warisu(7)
        Me.textbox_warisu(1) = Me.TextBox_warisu1
        Me.textbox_warisu(2) = Me.TextBox_warisu2
        Me.textbox_warisu(3) = Me.TextBox_warisu3
        Me.textbox_warisu(4) = Me.TextBox_warisu4
        Me.textbox_warisu(5) = Me.TextBox_warisu5
        Me.textbox_warisu(6) = Me.TextBox_warisu6
        Me.textbox_warisu(7) = Me.TextBox_warisu7
        ReDim Me.textbox_youbi(7)
        Me.textbox_youbi(1) = Me.TextBox_youbi1
        Me.textbox_youbi(2) = Me.TextBox_youbi2
        Me.textbox_youbi(3) = Me.TextBox_youbi3
        Me.textbox_youbi(4) = Me.TextBox_youbi4
        Me.textbox_youbi(5) = Me.TextBox_youbi5
        Me.textbox_youbi(6) = Me.TextBox_youbi6
        Me.textbox_youbi(7) = Me.TextBox_youbi7

        'タブインデックスの設定
        Me.TextBox_start_hiduke.TabIndex = 1000
        Me.TextBox_end_hiduke.TabIndex = 1001
        Me.TextBox_syushikubun.TabIndex = 1002
        Me.TextBox_mise.TabIndex = 1003
        Me.TextBox_kisyu.TabIndex = 1004
        Me.TextBox_kisyukubun.TabIndex = 1005
        Me.TextBox_daibangou.TabIndex = 1006
        Me.TextBox_kashidama.TabIndex = 1007
        Me.CheckBox_genkinkansan.TabIndex = 1008

        ' Row n gets 2000 + n*100 + 1 … 9, skipping 5; for example row 3 gets 2301 to 2309. This
        ' keeps tabbing left to right within a row and top to bottom between rows, and stays below
        ' the buttons at 4001 and 5001.
        For loop_syushi = 1 To 7
            Me.textbox_youbi(loop_syushi).TabIndex = 2000 + (loop_syushi * 100) + 1
            Me.textbox_shisyutsu(loop_syushi).TabIndex = 2000 + (loop_syushi * 100) + 2
            Me.textbox_syunyu(loop_syushi).TabIndex = 2000 + (loop_syushi * 100) + 3
            Me.textbox_syushi(loop_syushi).TabIndex = 2000 + (loop_syushi * 100) + 4
            Me.textbox_kadoujikan_jikan(loop_syushi).TabIndex = 2000 + (loop_syushi * 100) + 6
            Me.textbox_kadoujikan_fun(loop_syushi).TabIndex = 2000 + (loop_syushi * 100) + 7
            Me.textbox_jikyu(loop_syushi).TabIndex = 2000 + (loop_syushi * 100) + 8
            Me.textbox_warisu(loop_syushi).TabIndex = 2000 + (loop_syushi * 100) + 9
        Next
        Me.Button_syukei.TabIndex = 4001
        Me.Button_syuryou.TabIndex = 5001

        With syushi_nyuryoku

            '台番号表示用配列
            .daibangou_set()
            ' Slot 0 is overwritten with the "all" label so that a stored unit number of 0
            ' displays as "all" at the end of this block.
            .table_daibangou2(0) = "全件"
            '貸玉表示用配列
            .kashidama_set()

            '日付
            Me.start_nen = .youbibetsu_syukei_start_nen
            Me.start_tsuki = .youbibetsu_syukei_start_tsuki
            Me.start_hi = .youbibetsu_syukei_start_hi
            ' Each date part is copied into this form's fields before its display routine is
            ' called, because that routine reads those fields.
            Call start_hiduke_hyouji()
            Me.end_nen = .youbibetsu_syukei_end_nen
            Me.end_tsuki = .youbibetsu_syukei_end_tsuki
            Me.end_hi = .youbibetsu_syukei_end_hi
            Call end_hiduke_hyouji()
            '種別
            Me.syushikubun_bangou = .youbibetsu_syukei_syushikubun_bangou
            ' The text color marks the category: 1 is blue, 2 is fuchsia and anything else uses
            ' the default text color.
            Select Case Me.syushikubun_bangou
                Case Is = 1
                    Me.TextBox_syushikubun.ForeColor = Color.Blue
                Case Is = 2
                    Me.TextBox_syushikubun.ForeColor = Color.Fuchsia
                Case Else
                    Me.TextBox_syushikubun.ForeColor = SystemColors.WindowText
            End Select
            If Me.syushikubun_bangou = 0 Then
                Me.TextBox_syushikubun.Text = "全件"
            Else
                ' Category labels live in table_control at offset 10, so category 1 reads
                ' table_control(11). Machine classes use offset 20 below.
                Me.TextBox_syushikubun.Text = .table_control(Me.syushikubun_bangou + 10)
            End If
            '貸玉
            Me.kashidama_pointer = .youbibetsu_syukei_kashidama_pointer
            If Me.kashidama_pointer = 0 Then
                Me.TextBox_kashidama.Text = "全件"
            Else
                ' A nonzero pointer is used both for display here and, in syushi_syukei_hibetsu,
                ' as the table_kashidama value that a record's column 19 must equal.
                Me.TextBox_kashidama.Text = .table_kashidama(Me.kashidama_pointer)
            End If
            '現金換算
            Me.CheckBox_genkinkansan.Checked = .youbibetsu_syukei_genkinkansan
            '店
            Me.mise_bangou = .youbibetsu_syukei_mise_bangou
            If Me.mise_bangou = 0 Then
                Me.TextBox_mise.Text = "全件"
            Else
                ' Column 2 of table_mise and of table_kisyu supplies the displayed name for a
                ' nonzero number; 0 means no filter and shows "all".
                Me.TextBox_mise.Text = .table_mise(Me.mise_bangou, 2)
            End If
            '機種
            Me.kisyu_bangou = .youbibetsu_syukei_kisyu_bangou
            If Me.kisyu_bangou = 0 Then
                Me.TextBox_kisyu.Text = "全件"
            Else
                Me.TextBox_kisyu.Text = .table_kisyu(Me.kisyu_bangou, 2)
            End If
            '機種区分
            Me.kisyukubun_bangou = .youbibetsu_syukei_kisyukubun_bangou
            Select Case Me.kisyukubun_bangou
                Case Is = 1
                    Me.TextBox_kisyukubun.ForeColor = Color.Aqua
                Case Is = 2
                    Me.TextBox_kisyukubun.ForeColor = Color.Lime
                Case Else
                    Me.TextBox_kisyukubun.ForeColor = SystemColors.WindowText
            End Select
            If Me.kisyukubun_bangou = 0 Then
                Me.TextBox_kisyukubun.Text = "全件"
            Else
                Me.TextBox_kisyukubun.Text = .table_control(Me.kisyukubun_bangou + 20)
            End If
            '台番号
            Me.daibangou_bangou = .youbibetsu_syukei_daibangou_bangou
            ' Unlike the other filters, the box text is taken straight from table_daibangou2, and
            ' syushi_syukei_hibetsu compares records against this text rather than against the
            ' number.
            Me.TextBox_daibangou.Text = .table_daibangou2(.youbibetsu_syukei_daibangou_bangou)
        End With

        ' The result boxes are emptied and a blank grid is drawn, so nothing from an earlier
        ' aggregation is shown before the user runs one.
        Call hyouji_allclear()    '集計結果

        Call line_color()

        ' Focus starts on the start-date box, which has the lowest tab index.
        Me.TextBox_start_hiduke.Select()

    End Sub

    '日付別集計
    Private Sub syushi_syukei_hibetsu()

        Dim loop_syushi, loop_goukei, loop_max, loop_end As Integer
        Dim hiduke_youbi As String
        Dim hiduke_wrk As Date
        Dim hiduke_number As Integer
        Dim syushi_youen_wrk As Double
        Dim gouki_youen_wrk As Double

        '集計中表示
        Me.Label_msg.Text = "集計中"
        ' The label is repainted at once because the loop below runs on the UI thread and would
        ' otherwise delay painting until it finished.
        Me.Label_msg.Refresh()

        '集計件数初期化
        Me.syukei_cnt = 0
        'グラフの最大値を保存する変数の初期化
        Me.graph_max = 0

        '集計テーブル初期化
        For loop_syushi = 1 To 7
            For loop_goukei = 1 To 6
                Me.table_syukei(loop_syushi, loop_goukei) = 0
            Next
        Next
        For loop_goukei = 1 To 4
            Me.table_syukei_goukei(loop_goukei) = 0
        Next

        With syushi_nyuryoku
            ' Records are read from 1 to syushi_kensu_max inclusive; a maximum of 0 runs no passes
            ' and leaves every sum at zero.
            loop_max = .syushi_kensu_max

            For loop_syushi = 1 To loop_max
                ' Only records whose column 2 evaluates to 0 are aggregated.
                If Val(.table_syushi(loop_syushi, 2)) = 0 Then
                    ' Year, month and day are packed into a yyyymmdd integer, so comparing it with
                    ' hiduke_start and hiduke_end follows calendar order. For example, month 12
                    ' day 31 packs to ...1231, which is less than the next year's ...0101.
                    hiduke_number = Val(.table_syushi(loop_syushi, 3)) * 10000 + Val(.table_syushi(loop_syushi, 4)) * 100 + Val(.table_syushi(loop_syushi, 5))
                    ' A record passes only when every filter matches; a filter number of 0
                    ' disables that filter. The machine class comes indirectly: the record's
                    ' machine number picks a table_kisyu row, whose column 1 picks another row,
                    ' whose column 55 holds the class.
                    If hiduke_number >= Me.hiduke_start _
                    AndAlso hiduke_number <= Me.hiduke_end _
                    AndAlso (Me.syushikubun_bangou = 0 Or Val(.table_syushi(loop_syushi, 7)) = Me.syushikubun_bangou) _
                    AndAlso (Val(.table_syushi(loop_syushi, 8)) = Me.mise_bangou Or Me.mise_bangou = 0) _
                    AndAlso (Val(.table_syushi(loop_syushi, 9)) = Me.kisyu_bangou Or Me.kisyu_bangou = 0) _
                    AndAlso (Val(.table_kisyu(.table_kisyu(Val(.table_syushi(loop_syushi, 9)), 1), 55)) = Me.kisyukubun_bangou Or Me.kisyukubun_bangou = 0) _
                    AndAlso (.table_syushi(loop_syushi, 10) = TextBox_daibangou.Text Or Me.daibangou_bangou = 0) _
                    AndAlso (Me.kashidama_pointer = 0 Or .table_kashidama(Me.kashidama_pointer) = .table_syushi(loop_syushi, 19)) Then
                        '集計件数インクリメント
                        Me.syukei_cnt += 1
                        ' From here hiduke_number is reused as the weekday index. DayOfWeek runs
                        ' from Sunday = 0 to Saturday = 6, and the +1 below maps that to rows 1 to
                        ' 7.
                        Try
                            hiduke_wrk = CDate("#" & Val(.table_syushi(loop_syushi, 3)).ToString("0000") & "/" & Val(.table_syushi(loop_syushi, 4)).ToString("00") & "/" & Val(.table_syushi(loop_syushi, 5)).ToString("00") & "#")
                            hiduke_youbi = .table_youbi(hiduke_wrk.DayOfWeek)
                            hiduke_number = hiduke_wrk.DayOfWeek
                        Catch
                            hiduke_number = 0
                        End Try
                        hiduke_number += 1

                        ' Column 17 holds the spending amount and column 18 the income amount,
                        ' before any unit conversion.
                        syushi_youen_wrk = Val(.table_syushi(loop_syushi, 17))
                        gouki_youen_wrk = Val(.table_syushi(loop_syushi, 18))
                        '現金換算
                        If Me.CheckBox_genkinkansan.Checked = True Then
                            If Val(.table_syushi(loop_syushi, 7)) = 2 Or Val(.table_syushi(loop_syushi, 7)) = 3 Then
                                syushi_youen_wrk *= Val(.table_syushi(loop_syushi, 19))
                                gouki_youen_wrk *= Val(.table_syushi(loop_syushi, 19))
                            End If
                        Else
                            ' When unchecked, category 1 is divided by the rate and rounded
                            ' instead. For example, 1000 at rate 4 becomes 250. Math.Round rounds
                            ' halves to even, so 2.5 becomes 2.
                            If Val(.table_syushi(loop_syushi, 7)) = 1 Then
                                syushi_youen_wrk /= Val(.table_syushi(loop_syushi, 19))
                                syushi_youen_wrk = Math.Round(syushi_youen_wrk)
                                gouki_youen_wrk /= Val(.table_syushi(loop_syushi, 19))
                                gouki_youen_wrk = Math.Round(gouki_youen_wrk)
                            End If
                        End If

                        '収支から収入と支出の円数を計算（収支の収支区分により）
                        Me.table_syukei(hiduke_number, 3) += syushi_youen_wrk
                        Me.table_syukei(hiduke_number, 4) += gouki_youen_wrk
                        Me.table_syukei(hiduke_number, 5) = Me.table_syukei(hiduke_number, 5) + gouki_youen_wrk - syushi_youen_wrk
                        Me.table_syukei(hiduke_number, 6) = Me.table_syukei(hiduke_number, 6) + Val(.table_syushi(loop_syushi, 15)) * 60 + Val(.table_syushi(loop_syushi, 16))

                        '収支を加算後に、最大が何であるかを調べる。
                        For loop_end = 3 To 5
                            If Math.Abs(Val(Me.table_syukei(hiduke_number, loop_end))) > Me.graph_max Then
                                Me.graph_max = Math.Abs(Val(Me.table_syukei(hiduke_number, loop_end)))
                            End If
                        Next

                        ' The totals mirror the row sums: 1 is spending, 2 is income, 3 is balance
                        ' and 4 is minutes.
                        Me.table_syukei_goukei(1) += syushi_youen_wrk
                        Me.table_syukei_goukei(2) += gouki_youen_wrk
                        Me.table_syukei_goukei(3) = Me.table_syukei_goukei(3) + gouki_youen_wrk - syushi_youen_wrk
                        Me.table_syukei_goukei(4) = Me.table_syukei_goukei(4) + Val(.table_syushi(loop_syushi, 15)) * 60 + Val(.table_syushi(loop_syushi, 16))

                        '収支を加算後に、最大が何であるかを調べる。
                        For loop_end = 1 To 3
                            If Math.Abs(Me.table_syukei_goukei(loop_end)) > Me.graph_max Then
                                Me.graph_max = Math.Abs(Me.table_syukei_goukei(loop_end))
                            End If
                        Next
                    End If
                End If
            Next

        End With

        ' The count is displayed before the results are drawn, so it also shows 0 when nothing
        ' matched.
        Me.Label_taisyoukensu2.Text = Me.syukei_cnt.ToString()

        ' This draws the grid, fills the rows and bars, or clears them when the count is 0. The
        ' zero-count message below therefore appears over an already-reset screen.
        Call syushi_syukei_hibetsu_syukei() '日付別へ集計

        If Me.syukei_cnt = 0 Then
            With syushi_nyuryoku
                .msgbox_title = My.Resources.Resources.title_msg & "　曜日別集計"
                .msgbox_msg = "対象の収支データは件数0件です。"
                ' The 300 × 150 message box is centered on this form. Its left edge is the form's
                ' center minus half its width (150), and its top is the form's center minus half
                ' its height (75).
                .msgbox_x = Me.Left + Math.Round(Me.Width / 2) - 150
                .msgbox_y = Me.Top + Math.Round(Me.Height / 2) - 75
                .msgbox_width = 300
                .msgbox_height = 150
                .msgbox_no = 0
            End With
            ' The dialog is modal with this form as owner, and it is disposed as soon as it
            ' closes.
            Dim msgbox_okonly As New msgbox_okonly
            msgbox_okonly.ShowDialog(Me)
            msgbox_okonly.Dispose()
        End If

    End Sub

    'コール時のレート計算
    Private Sub rate_keisan(ByRef graph_rate As Integer, ByRef wrk_graph_rate As Double)
        ' The scale is the whole number of ten-thousands, plus one, so the largest bar always fits
        ' within 100 px. For example, 3.5 gives 4 and 2.0 gives 3. A graph_max of 0 gives 1, so
        ' the divisor in the bar routines is never zero.
        graph_rate = Int(wrk_graph_rate) + 1
    End Sub

    '金額系の表示（曜日別）
    Private Sub kingaku_hyouji(ByRef loop_syushi As Integer)

        Dim wrk_msg As String

        ' "#,0" shows integers with thousands separators and no decimals.
        wrk_msg = "#,0"

        '支出
        Me.textbox_shisyutsu(loop_syushi).Text = Me.table_syukei(loop_syushi, 3).ToString(wrk_msg)
        '収入
        Me.textbox_syunyu(loop_syushi).Text = Me.table_syukei(loop_syushi, 4).ToString(wrk_msg)
        '収支
        If Val(Me.table_syukei(loop_syushi, 5)) < 0 Then
            Me.textbox_syushi(loop_syushi).ForeColor = Color.Red
        Else
            Me.textbox_syushi(loop_syushi).ForeColor = SystemColors.WindowText
        End If
        Me.textbox_syushi(loop_syushi).Text = Me.table_syukei(loop_syushi, 5).ToString(wrk_msg)
        'エラー 除数が０です
        If Me.table_syukei(loop_syushi, 3) = 0 Then
            Me.textbox_warisu(loop_syushi).Text = ""
        Else
            '割数 収入 / 支出 * 10
            Me.textbox_warisu(loop_syushi).Text = Math.Round(Me.table_syukei(loop_syushi, 4) / Me.table_syukei(loop_syushi, 3) * 10).ToString(wrk_msg)
        End If
        '時給 (収入 - 支出) / 稼働時間(分) * 60
        If Val(Math.Round(Me.table_syukei(loop_syushi, 5) / Me.table_syukei(loop_syushi, 6) * 60)) < 0 Then
            Me.textbox_jikyu(loop_syushi).ForeColor = Color.Red
        Else
            Me.textbox_jikyu(loop_syushi).ForeColor = SystemColors.WindowText
        End If
        'エラー 除数が０です
        If Me.table_syukei(loop_syushi, 6) = 0 Then
            Me.textbox_jikyu(loop_syushi).Text = ""
        Else
            Me.textbox_jikyu(loop_syushi).Text = Math.Round(Me.table_syukei(loop_syushi, 5) / Me.table_syukei(loop_syushi, 6) * 60).ToString(wrk_msg)
        End If
        '稼働時間(時間)
        Me.textbox_kadoujikan_jikan(loop_syushi).Text = Int(Val(Me.table_syukei(loop_syushi, 6)) / 60).ToString(wrk_msg)
        '稼働時間(分)
        Me.textbox_kadoujikan_fun(loop_syushi).Text = (Int(Val(Me.table_syukei(loop_syushi, 6))) - Int(Me.table_syukei(loop_syushi, 6) / 60) * 60).ToString(wrk_msg)

    End Sub

    '金額系の表示（総計）
    Private Sub kingaku_goukei_hyouji()

        Dim wrk_msg As String

        wrk_msg = "#,0"

        '支出
        Me.TextBox_shisyutsu_goukei.Text = Me.table_syukei_goukei(1).ToString(wrk_msg)
        '収入
        Me.TextBox_syunyu_goukei.Text = Me.table_syukei_goukei(2).ToString(wrk_msg)
        '収支
        If Val(Me.table_syukei_goukei(3)) < 0 Then
            Me.TextBox_syushi_goukei.ForeColor = Color.Red
        Else
            Me.TextBox_syushi_goukei.ForeColor = SystemColors.WindowText
        End If
        Me.TextBox_syushi_goukei.Text = Me.table_syukei_goukei(3).ToString(wrk_msg)
        '稼働時間(時間)
        Me.TextBox_kadoujikan_jikan_goukei.Text = Int(Me.table_syukei_goukei(4) / 60).ToString(wrk_msg)
        '稼働時間(分)
        Me.TextBox_kadoujikan_fun_goukei.Text = (Int(Me.table_syukei_goukei(4)) - Int(Me.table_syukei_goukei(4) / 60) * 60).ToString(wrk_msg)
        '時給 (収入 - 支出) / 稼働時間(分) * 60
        If Val(Math.Round(Me.table_syukei_goukei(3) / Me.table_syukei_goukei(4) * 60)) < 0 Then
            Me.TextBox_jikyu_goukei.ForeColor = Color.Red
        Else
            Me.TextBox_jikyu_goukei.ForeColor = SystemColors.WindowText
        End If
        'エラー 除数が０です
        If Me.table_syukei_goukei(4) = 0 Then
            Me.TextBox_jikyu_goukei.Text = ""
        Else
            Me.TextBox_jikyu_goukei.Text = Math.Round(Me.table_syukei_goukei(3) / Me.table_syukei_goukei(4) * 60).ToString(wrk_msg)
        End If
        'エラー 除数が０です
        If Me.table_syukei_goukei(1) = 0 Then
            Me.TextBox_warisu_goukei.Text = ""
        Else
            Me.TextBox_warisu_goukei.Text = Math.Round(Me.table_syukei_goukei(2) / Me.table_syukei_goukei(1) * 10).ToString(wrk_msg)
        End If

    End Sub

    '収支グラフ表示（曜日別）
    Private Sub graph_hyouji(ByRef loop_syushi As Integer, ByRef graph_rate As Integer)

        Dim wrk_length As Integer
        Dim wrk_location As Integer

        '支出
        wrk_length = Me.table_syukei(loop_syushi, 3) / 100 / graph_rate
        ' Each weekday band is 21 px tall, starting at y = (n−1)*21. Spending and income share the
        ' upper 9 px strip, and the balance uses the strip 10 px lower.
        wrk_location = loop_syushi * 21 - 21

        'loop_syushi番目の支出グラフ　中心の点に対して左方向へ
        graph_syukei2.FillRectangle(Brushes.LightPink, 100 - wrk_length, 0 + wrk_location, wrk_length, 9)
        graph_syukei2.DrawRectangle(Pens.DeepPink, 100 - wrk_length, 0 + wrk_location, wrk_length, 9)

        '収入
        wrk_length = Val(Me.table_syukei(loop_syushi, 4)) / 100 / graph_rate
        wrk_location = loop_syushi * 21 - 21
        'loop_syushi番目の収入グラフ 中心の点に対して右方向へ
        graph_syukei2.FillRectangle(Brushes.LightBlue, 100, 0 + wrk_location, wrk_length, 9)
        graph_syukei2.DrawRectangle(Pens.Blue, 100, 0 + wrk_location, wrk_length, 9)

        '収支
        wrk_length = Math.Abs(Me.table_syukei(loop_syushi, 5) / 100 / graph_rate)
        wrk_location = loop_syushi * 21 - 21
        If Me.table_syukei(loop_syushi, 5) >= 0 Then
            'loop_syushi番目の収支グラフ 中心の点に対して右方向へ
            graph_syukei2.FillRectangle(Brushes.LightGreen, 100, 10 + wrk_location, wrk_length, 9)
            graph_syukei2.DrawRectangle(Pens.Green, 100, 10 + wrk_location, wrk_length, 9)
        Else
            'loop_syushi番目の収支グラフ 中心の点に対して左方向へ
            graph_syukei2.FillRectangle(Brushes.LightGreen, 100 - wrk_length, 10 + wrk_location, wrk_length, 9)
            graph_syukei2.DrawRectangle(Pens.Green, 100 - wrk_length, 10 + wrk_location, wrk_length, 9)
        End If

    End Sub

    '収支グラフ表示（総計分）
    Private Sub graph_goukei_hyouji(ByRef graph_rate As Integer)

        Dim wrk_length As Integer
        Dim wrk_location As Integer


        '支出
        wrk_length = Me.table_syukei_goukei(1) / 100 / graph_rate
        ' 7 * 21 = 147 puts the totals in the eighth band, below the last separator that
        ' graph_line draws at y = 146.
        wrk_location = 7 * 21

        '総計の支出グラフ　中心の点に対して左方向へ
        graph_syukei2.FillRectangle(Brushes.LightPink, 100 - wrk_length, 0 + wrk_location, wrk_length, 9)
        graph_syukei2.DrawRectangle(Pens.DeepPink, 100 - wrk_length, 0 + wrk_location, wrk_length, 9)

        '収入
        wrk_length = Me.table_syukei_goukei(2) / 100 / graph_rate
        wrk_location = 7 * 21
        '総計の収入グラフ 中心の点に対して右方向へ
        graph_syukei2.FillRectangle(Brushes.LightBlue, 100, 0 + wrk_location, wrk_length, 9)
        graph_syukei2.DrawRectangle(Pens.Blue, 100, 0 + wrk_location, wrk_length, 9)

        '収支
        wrk_length = Math.Abs(Me.table_syukei_goukei(3) / 100 / graph_rate)
        wrk_location = 7 * 21
        If Me.table_syukei_goukei(3) >= 0 Then
            '総計の収支グラフ 中心の点に対して右方向へ
            graph_syukei2.FillRectangle(Brushes.LightGreen, 100, 10 + wrk_location, wrk_length, 9)
            graph_syukei2.DrawRectangle(Pens.Green, 100, 10 + wrk_location, wrk_length, 9)
        Else
            '総計の収支グラフ 中心の点に対して左方向へ
            graph_syukei2.FillRectangle(Brushes.LightGreen, 100 - wrk_length, 10 + wrk_location, wrk_length, 9)
            graph_syukei2.DrawRectangle(Pens.Green, 100 - wrk_length, 10 + wrk_location, wrk_length, 9)
        End If

    End Sub

    '曜日別　収支グラフの罫線表示
    Private Sub graph_line()

        ' Clearing to white first wipes any bars from an earlier aggregation, because every bar
        ' routine draws on top of this grid.
        graph_syukei2.Clear(Color.White)
        Dim pen1 As Pen = New Pen(Color.LightBlue, 1)
        ' A dash pattern of {1, 1} gives alternating 1-unit dashes and gaps, which makes the 10 px
        ' grid lines dotted.
        Dim float1() As Single = {1, 1, 1, 1}
        pen1.DashPattern = float1

        Dim loop_line As Integer

        ' The dotted lines fall at x = 10 … 200. Each 10 px step equals graph_rate × 1,000 in
        ' amount.
        For loop_line = 1 To 20
            graph_syukei2.DrawLine(pen1, loop_line * 10, 0, loop_line * 10, 167) '10刻みで線を引く
        Next
        pen1.Dispose()

        ' The solid lines fall at 50, 100 and 150, marking half and full scale on each side of the
        ' center.
        For loop_line = 1 To 3
            graph_syukei2.DrawLine(Pens.LightBlue, loop_line * 50, 0, loop_line * 50, 167) '50刻みで線を引く
        Next

        graph_syukei2.DrawLine(Pens.Blue, 100, 0, 100, 167) '中心に線を引く

        ' The separators are drawn at y = 20, 41, … 146, one above each band start at multiples of
        ' 21.
        For loop_line = 1 To 7
            '各行の区切り線
            graph_syukei2.DrawLine(Pens.Blue, 0, loop_line * 21 - 1, 199, loop_line * 21 - 1)
        Next

        ' The frame is 199 × 167, which holds eight 21 px bands: seven weekdays and the total.
        graph_syukei2.DrawRectangle(Pens.Blue, 0, 0, 199, 167) '各項目の枠線

    End Sub

    '日付別　曜日別集計処理
    Private Sub syushi_syukei_hibetsu_syukei()

        Dim loop_syushi As Integer
        Dim graph_rate As Integer
        Dim msg As String

        'グラフ表示領域初期化
        Call graph_line()

        ' This starting value is replaced by rate_keisan on the next line.
        graph_rate = 1
        '万円単位のグラフの最大を計算 graph_maxは、実数での金額の最大である。
        Call rate_keisan(graph_rate, Me.graph_max / 10000)

        ' With no matches, the boxes are cleared, but the total bars below are still drawn with
        ' zero-length bars.
        If Me.syukei_cnt = 0 Then
            Call hyouji_allclear() '集計結果の表示を初期化

        Else

            '1行目から7行目までの表示
            For loop_syushi = 1 To 7
                Call kingaku_hyouji(loop_syushi)
                Call graph_hyouji(loop_syushi, graph_rate)
            Next

            Call kingaku_goukei_hyouji()
        End If

        Call graph_goukei_hyouji(graph_rate)

        msg = "#,0"
        ' The label shows the amount that a full 100 px bar stands for. For example, scale 4 shows
        ' 40,000.
        Me.Label_graph_max.Text = (graph_rate * 10000).ToString(msg)
        ' The picture box image is reassigned after drawing so that it displays the newly drawn
        ' chart.
        Me.PictureBox_syukei.Image = Me.graph_syukei1
        Me.Label_msg.Text = "集計完了"
        Me.Label_msg.Refresh()

    End Sub

    '集計結果の初期化
    Private Sub hyouji_clear(ByRef loop_syushi As Integer)

        Me.textbox_shisyutsu(loop_syushi).Text = ""
        Me.textbox_syunyu(loop_syushi).Text = ""
        Me.textbox_syushi(loop_syushi).Text = ""
        Me.textbox_kadoujikan_jikan(loop_syushi).Text = ""
        Me.textbox_kadoujikan_fun(loop_syushi).Text = ""
        Me.textbox_jikyu(loop_syushi).Text = ""
        Me.textbox_warisu(loop_syushi).Text = ""

    End Sub

    '集計結果の初期化
    Private Sub hyouji_allclear()

        Dim loop_syushi As Integer

        For loop_syushi = 1 To 7
            Call hyouji_clear(loop_syushi)
        Next

        Me.TextBox_shisyutsu_goukei.Text = ""
        Me.TextBox_syunyu_goukei.Text = ""
        Me.TextBox_syushi_goukei.Text = ""
        Me.TextBox_kadoujikan_jikan_goukei.Text = ""
        Me.TextBox_kadoujikan_fun_goukei.Text = ""
        Me.TextBox_warisu_goukei.Text = ""
        Me.TextBox_jikyu_goukei.Text = ""
        ' The count is also reset here, so clearing leaves the count label at 0 along with the
        ' boxes.
        Me.syukei_cnt = 0
        Me.Label_taisyoukensu2.Text = syukei_cnt

        '最大ｻｲｽﾞ用ラベル
        Me.Label_graph_max.Text = ""
        'グラフ初期化
        Call graph_line()
        Me.PictureBox_syukei.Image = Me.graph_syukei1

    End Sub

    '集計種別User Control表示
    Private Sub syushikubun_show()

        ' Each picker is a new modal dialog owned by this form and disposed right after it closes.
        ' The same pattern is used for machine, shop and machine class.
        Dim wrk_youbibetsu_syukei_syushikubun As New youbibetsu_syukei_syushikubun
        wrk_youbibetsu_syukei_syushikubun.ShowDialog(Me)
        wrk_youbibetsu_syukei_syushikubun.Dispose()

    End Sub

    '集計種別
    Private Sub TextBox_syushikubun_Enter(sender As Object, e As EventArgs) Handles TextBox_syushikubun.Enter

        ' Entering a filter box shows its prompt in the message label and tints the box pink; the
        ' Leave handler restores the normal window color.
        Me.Label_msg.Text = My.Resources.Resources.syushikubun_sentaku_msg
        Me.TextBox_syushikubun.BackColor = Color.LightPink


    End Sub

    Private Sub TextBox_syushikubun_DoubleClick(sender As Object, e As EventArgs) Handles TextBox_syushikubun.DoubleClick

        Call syushikubun_show()

    End Sub

    Private Sub TextBox_syushikubun_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_syushikubun.KeyPress

        '押されたキーが Enter だったら
        If e.KeyChar = vbCr Then

            Call syushikubun_show()

        End If

    End Sub

    Private Sub TextBox_syushikubun_Leave(sender As Object, e As EventArgs) Handles TextBox_syushikubun.Leave

        Me.TextBox_syushikubun.BackColor = SystemColors.Window

    End Sub

    '機種User Control 表示
    Private Sub hiduke_syukei_kisyu_show()

        Dim wrk_youbibetsu_syukei_kisyu As New youbibetsu_syukei_kisyu
        wrk_youbibetsu_syukei_kisyu.ShowDialog(Me)
        wrk_youbibetsu_syukei_kisyu.Dispose()

    End Sub

    '機種
    Private Sub TextBox_kisyu_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu.Enter

        Me.Label_msg.Text = My.Resources.Resources.kisyu_sentaku_msg
        Me.TextBox_kisyu.BackColor = Color.LightPink

    End Sub

    Private Sub TextBox_kisyu_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_kisyu.KeyPress

        '押されたキーが Enter だったら
        If e.KeyChar = vbCr Then

            Call hiduke_syukei_kisyu_show()

        End If

    End Sub

    Private Sub TextBox_kisyu_DoubleClick(sender As Object, e As EventArgs) Handles TextBox_kisyu.DoubleClick

        Call hiduke_syukei_kisyu_show()

    End Sub

    Private Sub TextBox_kisyu_Leave(sender As Object, e As EventArgs) Handles TextBox_kisyu.Leave

        Me.TextBox_kisyu.BackColor = SystemColors.Window

    End Sub

    '店User Control 表示
    Private Sub hibetsu_syukei_mise_show()

        Dim wrk_youbibetsu_syukei_mise As New youbibetsu_syukei_mise
        wrk_youbibetsu_syukei_mise.ShowDialog(Me)
        wrk_youbibetsu_syukei_mise.Dispose()

    End Sub

    '店
    Private Sub TextBox_mise_Enter(sender As Object, e As EventArgs) Handles TextBox_mise.Enter

        Me.Label_msg.Text = My.Resources.Resources.mise_sentaku_msg
        Me.TextBox_mise.BackColor = Color.LightPink

    End Sub

    Private Sub TextBox_mise_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_mise.KeyPress

        '押されたキーが Enter だったら
        If e.KeyChar = vbCr Then

            Call hibetsu_syukei_mise_show()

        End If

    End Sub

    Private Sub TextBox_mise_DoubleClick(sender As Object, e As EventArgs) Handles TextBox_mise.DoubleClick

        Call hibetsu_syukei_mise_show()

    End Sub

    Private Sub TextBox_mise_Leave(sender As Object, e As EventArgs) Handles TextBox_mise.Leave

        Me.TextBox_mise.BackColor = SystemColors.Window

    End Sub

    '機種区分 User Control 表示
    Private Sub hibetsu_syukei_kisyukubun_show()

        Dim wrk_youbibetsu_syukei_kisyukubun As New youbibetsu_syukei_kisyukubun
        wrk_youbibetsu_syukei_kisyukubun.ShowDialog(Me)
        wrk_youbibetsu_syukei_kisyukubun.Dispose()

    End Sub


End Class
