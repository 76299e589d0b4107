' Aggregates the spending and income records held by syushi_nyuryoku into per-day or per-month
' rows and shows them twenty at a time, both as figures in arrays of text boxes and as a bar graph
' with a totals band. For monthly figures, syushi_syukei_tsukibetsu filters and groups the records
' into table_syukei, sorts the rows by year and month, computes running balances and draws the
' first page. Daily pages are drawn by syushi_syukei_hibetsu_syukei after the daily button starts
' syushi_syukei_hibetsu. Paging rests on the shared cursor syukei_hyouji_cnt: each page drawer
' advances it once per row, and the scroll bar resets it while syukeikubun_bangou picks which
' drawer to rerun. Every drawer clears the graph with graph_line before drawing any bars, and it
' draws the totals after the twenty detail rows.
Partial Public Class hibetsu_syukei
    Inherits System.Windows.Forms.Form

    '金額（支出・収入・支持）関連
    Private Sub kingaku_hyouji(ByRef loop_syushi As Integer)
        ' Fills display row loop_syushi (1 to 20) from table_syukei row syukei_hyouji_cnt, so the
        ' caller must advance the cursor first. Columns 3 to 6 are read as spending, income,
        ' balance and working minutes, and table_ruikeisyushi supplies the running balance for the
        ' same row.
        Dim msg As String

        ' "#,0" groups thousands and drops decimals, so 12345 shows as 12,345.
        msg = "#,0"
        '金額（支出・収入・支持）表示

        '支出表示
        textbox_shisyutsu(loop_syushi).Text = table_syukei(syukei_hyouji_cnt, 3).ToString(msg)
        '収入表示
        textbox_syunyu(loop_syushi).Text = table_syukei(syukei_hyouji_cnt, 4).ToString(msg)
        '支持表示
        If Val(table_syukei(syukei_hyouji_cnt, 5)) < 0 Then
            '赤色表示
            textbox_syushi(loop_syushi).ForeColor = Color.Red
        Else
            '黒色表示
            textbox_syushi(loop_syushi).ForeColor = System.Drawing.SystemColors.WindowText
        End If
        textbox_syushi(loop_syushi).Text = table_syukei(syukei_hyouji_cnt, 5).ToString(msg)
        '累計支持表示
        If Val(table_ruikeisyushi(syukei_hyouji_cnt)) < 0 Then
            '赤色表示
            textbox_ruikeisyushi(loop_syushi).ForeColor = Color.Red
        Else
            '黒色表示
            textbox_ruikeisyushi(loop_syushi).ForeColor = System.Drawing.SystemColors.WindowText
        End If
        textbox_ruikeisyushi(loop_syushi).Text = table_ruikeisyushi(syukei_hyouji_cnt).ToString(msg)

        '割数表示
        If table_syukei(syukei_hyouji_cnt, 3) = 0 Then
            ' Zero spending would make the ratio divide by zero, so the ratio box is left blank.
            textbox_warisu(loop_syushi).Text = ""
        Else
            ' The ratio is income over spending times ten, rounded: spending 10,000 and income
            ' 12,000 give 12.
            textbox_warisu(loop_syushi).Text = Math.Round(((table_syukei(syukei_hyouji_cnt, 4) / table_syukei(syukei_hyouji_cnt, 3)) * 10)).ToString(msg)
        End If

        '時給表示
        If Val(Math.Round((table_syukei(syukei_hyouji_cnt, 5) / table_syukei(syukei_hyouji_cnt, 6) * 60))) < 0 Then
            '赤色表示
            textbox_jikyu(loop_syushi).ForeColor = Color.Red
        Else
            '黒色表示
            textbox_jikyu(loop_syushi).ForeColor = System.Drawing.SystemColors.WindowText
        End If
        ' With zero minutes the hourly figure is left blank, but the colour test above has already
        ' run.
        If table_syukei(syukei_hyouji_cnt, 6) = 0 Then
            textbox_jikyu(loop_syushi).Text = ""
        Else
            ' The hourly figure is balance per minute times 60: a balance of 3,000 over 90 minutes
            ' gives 2,000.
            textbox_jikyu(loop_syushi).Text = Math.Round((table_syukei(syukei_hyouji_cnt, 5) / table_syukei(syukei_hyouji_cnt, 6) * 60)).ToString(msg)
        End If
        '稼働時間表示
        textbox_kadoujikan_jikan(loop_syushi).Text = Math.Floor(Val(table_syukei(syukei_hyouji_cnt, 6)) / 60).ToString(msg)
        ' Splits the minutes column into hours and leftover minutes: 135 minutes shows 2 and 15.
        textbox_kadoujikan_fun(loop_syushi).Text = (Math.Floor(Val(table_syukei(syukei_hyouji_cnt, 6))) - Math.Floor(table_syukei(syukei_hyouji_cnt, 6) / 60) * 60).ToString(msg)
    End Sub

    '金額（支出・収入・支持）合計表示
    Private Sub kingaku_goukei_hyouji()
        ' Fills the totals row from table_syukei_goukei, where index 1 is spending, 2 income, 3
        ' balance and 4 working minutes, and from ruikeisyushi_goukei for the running balance. The
        ' zero guards and formulas match the per-row display.
        Dim msg As String


        msg = "#,0"
        '金額（支出・収入・支持）表示

        '支出表示
        TextBox_shisyutsu_goukei.Text = table_syukei_goukei(1).ToString(msg)
        '収入表示
        TextBox_syunyu_goukei.Text = table_syukei_goukei(2).ToString(msg)
        '支持表示
        If Val(table_syukei_goukei(3)) < 0 Then
            '赤色表示
            TextBox_syushi_goukei.ForeColor = Color.Red
        Else
            '黒色表示
            TextBox_syushi_goukei.ForeColor = System.Drawing.SystemColors.WindowText
        End If
        TextBox_syushi_goukei.Text = table_syukei_goukei(3).ToString(msg)
        '累計支持表示
        If ruikeisyushi_goukei < 0 Then
            '赤色表示
            TextBox_ruikeisyushi_goukei.ForeColor = Color.Red
        Else
            '黒色表示
            TextBox_ruikeisyushi_goukei.ForeColor = System.Drawing.SystemColors.WindowText
        End If
        TextBox_ruikeisyushi_goukei.Text = ruikeisyushi_goukei.ToString(msg)


        '稼働時間表示
        TextBox_kadoujikan_jikan_goukei.Text = Math.Floor(table_syukei_goukei(4) / 60).ToString(msg)
        ' Same split as the rows: 135 total minutes shows 2 hours and 15 minutes.
        TextBox_kadoujikan_fun_goukei.Text = (Math.Floor(table_syukei_goukei(4)) - Math.Floor(table_syukei_goukei(4) / 60) * 60).ToString(msg)
        '時給表示
        If Val(Math.Round((table_syukei_goukei(3) / table_syukei_goukei(4) * 60))) < 0 Then
            '赤色表示
            TextBox_jikyu_goukei.ForeColor = Color.Red
        Else
            '黒色表示
            TextBox_jikyu_goukei.ForeColor = System.Drawing.SystemColors.WindowText
        End If
        If table_syukei_goukei(4) = 0 Then
            TextBox_jikyu_goukei.Text = ""
        Else
            TextBox_jikyu_goukei.Text = Math.Round((table_syukei_goukei(3) / table_syukei_goukei(4) * 60)).ToString(msg)
        End If

        '割数(合計）表示
        If table_syukei_goukei(1) = 0 Then
            TextBox_warisu_goukei.Text = ""
        Else
            ' Zero total spending blanks the box above; otherwise 10,000 spent and 12,000 received
            ' gives 12.
            TextBox_warisu_goukei.Text = Math.Round((table_syukei_goukei(2) / table_syukei_goukei(1) * 10)).ToString(msg)
        End If

    End Sub

    'グラフの部分表示
    Private Sub graph_hyouji(ByRef loop_syushi As Integer, ByRef graph_rate As Integer)
        ' Draws one 21-pixel band for row syukei_hyouji_cnt at band loop_syushi. x = 100 is the
        ' zero axis and each pixel stands for 100 × graph_rate yen. Spending grows left and income
        ' right in the upper half of the band, and the balance sits in the lower half, on the side
        ' of its sign.
        Dim plus_y As Integer
        Dim length As Integer
        Dim x As Integer

        '支出
        length = table_syukei(syukei_hyouji_cnt, 3) / 100 / graph_rate
        ' Example: spending 5,000 at rate 1 gives length 50, so the bar runs from x 50 up to the
        ' axis. Assigning to Integer rounds any fraction.
        x = 100 - (length)
        ' Band n starts at y = 21(n − 1): band 1 at 0 and band 20 at 399.
        plus_y = (loop_syushi * 21) - 21
        graph_syukei2.FillRectangle(Brushes.LightPink, x, 0 + (plus_y), length, (9))
        graph_syukei2.DrawRectangle(Pens.DeepPink, x, 0 + (plus_y), length, (9))
        '収入
        length = Val(table_syukei(syukei_hyouji_cnt, 4)) / 100 / graph_rate
        x = 100
        plus_y = (loop_syushi * 21) - 21
        graph_syukei2.FillRectangle(Brushes.LightBlue, x, 0 + (plus_y), length, (9))
        graph_syukei2.DrawRectangle(Pens.Blue, x, 0 + (plus_y), length, (9))
        '支持
        length = Math.Abs(table_syukei(syukei_hyouji_cnt, 5) / 100 / graph_rate)
        plus_y = (loop_syushi * 21) - 21
        If table_syukei(syukei_hyouji_cnt, 5) >= 0 Then
            '収益がプラス
            '支持
            x = 100
            graph_syukei2.FillRectangle(Brushes.LightGreen, x, 10 + (plus_y), length, (9))
            graph_syukei2.DrawRectangle(Pens.Green, x, 10 + (plus_y), length, (9))
        Else
            '収益がマイナス
            '支持
            x = 100 - (length)
            graph_syukei2.FillRectangle(Brushes.LightGreen, x, 10 + (plus_y), length, (9))
            graph_syukei2.DrawRectangle(Pens.Green, x, 10 + (plus_y), length, (9))
        End If


        '累計支持
        Dim point_x0, point_y0, point_x1, point_y1 As Integer
        ' The running-balance line runs from the previous row's running total at the top of the
        ' band to this row's total at its bottom edge, so consecutive bands join into one
        ' polyline, even across pages. Only the very first data row starts at the axis.
        If syukei_hyouji_cnt = 1 Then
            point_x0 = 0
            point_y0 = 1
        Else
            point_x0 = table_ruikeisyushi(syukei_hyouji_cnt - 1) / 100 / graph_rate
            point_y0 = (loop_syushi * 21) - 21
        End If
        point_x1 = table_ruikeisyushi(syukei_hyouji_cnt) / 100 / graph_rate
        point_y1 = (loop_syushi * 21) - 1
        ' Adding 100 to both ends makes a zero running total land on the axis.
        graph_syukei2.DrawLine(Pens.Orange, point_x0 + 100, point_y0, point_x1 + 100, point_y1)

    End Sub

    'グラフの合計表示
    Private Sub graph_goukei_hyouji(ByRef graph_rate As Integer)
        ' Draws the totals as band 21 at y 420, with the same scale and layout as graph_hyouji but
        ' without a running-balance line.
        Dim plus_y As Integer
        Dim length As Integer
        Dim x As Integer

        '支出
        length = table_syukei_goukei(1) / 100 / graph_rate
        x = 100 - (length)
        ' 21 × 21 − 21 = 420, the top of the band just below the twenty detail bands.
        plus_y = (21 * 21) - 21
        graph_syukei2.FillRectangle(Brushes.LightPink, x, 0 + (plus_y), length, (9))
        graph_syukei2.DrawRectangle(Pens.DeepPink, x, 0 + (plus_y), length, (9))
        '収入
        length = table_syukei_goukei(2) / 100 / graph_rate
        x = 100
        plus_y = (21 * 21) - 21
        graph_syukei2.FillRectangle(Brushes.LightBlue, x, 0 + (plus_y), length, (9))
        graph_syukei2.DrawRectangle(Pens.Blue, x, 0 + (plus_y), length, (9))
        '支持
        length = Math.Abs(table_syukei_goukei(3) / 100 / graph_rate)
        plus_y = (21 * 21) - 21
        If table_syukei_goukei(3) >= 0 Then
            '収益がプラス
            '支持
            x = 100
            graph_syukei2.FillRectangle(Brushes.LightGreen, x, 10 + (plus_y), length, (9))
            graph_syukei2.DrawRectangle(Pens.Green, x, 10 + (plus_y), length, (9))
        Else
            '収益がマイナス
            '支持
            x = 100 - (length)
            graph_syukei2.FillRectangle(Brushes.LightGreen, x, 10 + (plus_y), length, (9))
            graph_syukei2.DrawRectangle(Pens.Green, x, 10 + (plus_y), length, (9))
        End If

    End Sub

    'グライドの罫線
    Private Sub graph_line()
        ' Wipes the graph to white and redraws the grid; every page drawer calls this before
        ' drawing bars, so bars from the previous page vanish.
        Dim i As Integer
        Dim dash As Pen

        graph_syukei2.Clear(Color.White)

        'グラフの罫線
        dash = New Pen(Color.LightBlue, 1)
        ' Four one-unit intervals give a dotted pen for the minor grid, spaced every 10 pixels.
        Dim intervals(3) As Single
        intervals(0) = 1
        intervals(1) = 1
        intervals(2) = 1
        intervals(3) = 1
        dash.DashPattern = intervals
        For i = 1 To 20
            ' Vertical lines reach y 440, the bottom edge of band 21.
            graph_syukei2.DrawLine(dash, i * 10, 0, i * 10, (21 * 21) - 1)
        Next
        dash.Dispose()

        For i = 1 To 3
            ' Solid lines at x 50, 100 and 150 mark the quarter and half points of the 200-pixel
            ' width.
            graph_syukei2.DrawLine(Pens.LightBlue, i * 50, 0, i * 50, (21 * 21) - 1)
        Next

        'グラフ枠
        graph_syukei2.DrawLine(Pens.Blue, 100, 0, 100, 21 * 21 - 1)
        For i = 1 To 20
            ' Horizontal rules at 21n − 1 separate the bands; the last one, at 419, sits just
            ' above the totals band.
            graph_syukei2.DrawLine(Pens.Blue, 0, i * 21 - 1, 199, i * 21 - 1)
        Next
        graph_syukei2.DrawRectangle(Pens.Blue, 0, 0, 199, (21 * 21 - 1))

    End Sub

    '集計（日別)表示
    Private Sub syushi_syukei_hibetsu_syukei()
        ' Draws one page of daily rows that starts after the current syukei_hyouji_cnt, then the
        ' totals and the scale label. Column 1 of table_syukei is read here as a yyyymmdd number.
        Dim msg As String
        Dim syushi_NTH_hibetsu_syukei_cnt As Integer
        Dim graph_rate As Integer
        Dim nen As Integer    '年
        Dim tuki As Integer   '月
        Dim hi As Integer     '日
        Dim youbi As String
        Dim date_youbi As Date
        Dim youbi_bangou As Integer
        Dim syukei_bangou As Integer

        'グラフの罫線作り
        graph_line()

        'グラフのレート作り
        graph_rate = 1
        ' graph_rate starts at 1, and rate_keisan receives graph_max in units of 10,000 yen, which
        ' is the yen value at the graph edge when the rate is 1.
        Call rate_keisan(graph_rate, graph_max / 10000)

        'データーの表示

        For syushi_NTH_hibetsu_syukei_cnt = 1 To 20
            ' The cursor moves on before the range test, so after the loop it sits 20 rows further
            ' on even when the data ran out.
            syukei_hyouji_cnt = syukei_hyouji_cnt + 1
            If syukei_hyouji_cnt <= syukei_cnt Then
                '日付表示
                nen = Val(Mid(table_syukei(syukei_hyouji_cnt, 1), 1, 4))
                tuki = Val(Mid(table_syukei(syukei_hyouji_cnt, 1), 5, 2))
                hi = Val(Mid(table_syukei(syukei_hyouji_cnt, 1), 7, 2))
                Try
                    ' A literal built from an impossible date fails; the catch leaves the weekday
                    ' name blank and its number 0.
                    date_youbi = CDate("#" & nen.ToString("0000") & "/" & tuki.ToString("00") & "/" & hi.ToString("00") & "#")
                    youbi = syushi_nyuryoku.table_youbi(date_youbi.DayOfWeek)
                    youbi_bangou = date_youbi.DayOfWeek
                Catch
                    youbi = ""
                    youbi_bangou = 0
                End Try

                syukei_bangou = nen * 10000 + tuki * 100 + hi
                ' DayOfWeek 0 is Sunday and 6 is Saturday. A failed date also takes the Sunday
                ' colour because its number is 0.
                Select Case youbi_bangou
                    Case 0
                        textbox_hiduke(syushi_NTH_hibetsu_syukei_cnt).ForeColor = Color.Red
                    Case 6
                        textbox_hiduke(syushi_NTH_hibetsu_syukei_cnt).ForeColor = Color.Blue
                    Case Else
                        textbox_hiduke(syushi_NTH_hibetsu_syukei_cnt).ForeColor = System.Drawing.SystemColors.WindowText
                End Select
                ' The custom format places the digits, so 20240315 shows as 2024-03-15 followed by
                ' the weekday name.
                textbox_hiduke(syushi_NTH_hibetsu_syukei_cnt).Text = syukei_bangou.ToString("0000-00-00 ") & youbi

                '金額（支出・収入・支持）表示
                Call kingaku_hyouji(syushi_NTH_hibetsu_syukei_cnt)

                'グラフの部分表示
                Call graph_hyouji(syushi_NTH_hibetsu_syukei_cnt, graph_rate)
            Else
                '範囲外クリア
                Call hyouji_clear(syushi_NTH_hibetsu_syukei_cnt)
            End If
        Next

        'グラフ合計処理
        Call kingaku_goukei_hyouji()

        'グラフ集計処理
        Call graph_goukei_hyouji(graph_rate)

        'グラフレート表示
        msg = "#,0"
        ' The graph edge is 100 pixels × 100 yen × graph_rate, hence the 10,000 × graph_rate
        ' label.
        Label_graph_max.Text = (10000 * (graph_rate)).ToString(msg)

        'グラフ転送
        PictureBox_syukei.Image = graph_syukei1

        Label_msg.Text = "日別集計完了"
        Label_msg.Refresh()
    End Sub

    '集計（月別）表示
    Private Sub syushi_syukei_tsukibetsu()
        ' Rebuilds table_syukei as one row per year and month from every undeleted record that
        ' passes all filters. It then sorts the rows, computes running balances, draws the first
        ' page and reports an empty result in a dialog.
        Dim syushi_syukei_tsukibetsu_cnt As Integer
        Dim row_pointer As Integer
        Dim sw_exist As Integer
        Dim first_time As Integer
        Dim kijun_hiduke As Integer
        Dim kensu As Integer

        Label_msg.Text = "月別集計中"
        Label_msg.Refresh()
        ' The row count and graph_max restart at 0, so rows and the scale from a previous run are
        ' not carried over.
        syukei_cnt = 0
        graph_max = 0

        '集計
        'table_syukei(syukei_cnt, 1)--->年
        'table_syukei(syukei_cnt, 2)--->月
        'table_syukei(syukei_cnt, 3)--->支出（円単位）
        'table_syukei(syukei_cnt, 4)--->収入（円単位）
        'table_syukei(syukei_cnt, 5)--->支持（収入ー支出
        'table_syukei(syukei_cnt, 6)--->実稼働時間（分単位）
        sw_exist = 0
        ' first_time lets the first matching record open row 1 without searching the empty table.
        first_time = 1

        '集計クリア
        Call syukei_table_clear()

        With syushi_nyuryoku
            '収支データー全てをスキャン
            For syushi_syukei_tsukibetsu_cnt = 1 To .syushi_kensu_max
                '削除フラグのチェック
                If Val(.table_syushi(syushi_syukei_tsukibetsu_cnt, 2)) = 0 Then
                    '日付で分岐
                    kijun_hiduke = CInt(Val(.table_syushi(syushi_syukei_tsukibetsu_cnt, 3)) * 10000 + Val(.table_syushi(syushi_syukei_tsukibetsu_cnt, 4)) * 100 + Val(.table_syushi(syushi_syukei_tsukibetsu_cnt, 5)))
                    ' Record columns 3, 4 and 5 combine into a yyyymmdd number (2024, 3 and 15
                    ' give 20240315), which is compared inclusively with hiduke_start and
                    ' hiduke_end.
                    If kijun_hiduke >= hiduke_start And kijun_hiduke <= hiduke_end Then
                    '抽出条件に合っているかどうか
                    If syushikubun_bangou = 0 Or Val(.table_syushi(syushi_syukei_tsukibetsu_cnt, 7)) = syushikubun_bangou Then
                        ' Each filter number of 0 lets every record through; the shop is in column
                        ' 8 and the machine in column 9.
                        If Val(.table_syushi(syushi_syukei_tsukibetsu_cnt, 8)) = mise_bangou Or mise_bangou = 0 Then
                            If Val(.table_syushi(syushi_syukei_tsukibetsu_cnt, 9)) = kisyu_bangou Or kisyu_bangou = 0 Then
                                ' The machine category is looked up indirectly: the record's
                                ' machine number indexes table_kisyu column 1, and that value
                                ' picks the table_kisyu row whose column 55 is compared.
                                If Val(.table_kisyu(.table_kisyu(Val(.table_syushi(syushi_syukei_tsukibetsu_cnt, 9)), 1), 55)) = kisyukubun_bangou Or kisyukubun_bangou = 0 Then
                                    ' When daibangou_bangou is not 0, the stand number in column
                                    ' 10 is compared as text with the text box contents.
                                    If .table_syushi(syushi_syukei_tsukibetsu_cnt, 10) = TextBox_daibangou.Text Or daibangou_bangou = 0 Then
                                        ' kashidama_pointer 0 disables this filter; otherwise
                                        ' column 19 must equal that table_kashidama entry.
                                        If kashidama_pointer = 0 Or .table_kashidama(kashidama_pointer) = .table_syushi(syushi_syukei_tsukibetsu_cnt, 19) Then
                                            If first_time = 1 Then
                                                first_time = 0
                                                syukei_cnt = syukei_cnt + 1
                                                table_syukei(syukei_cnt, 1) = Val(.table_syushi(syushi_syukei_tsukibetsu_cnt, 3))
                                                table_syukei(syukei_cnt, 2) = Val(.table_syushi(syushi_syukei_tsukibetsu_cnt, 4))
                                                Call syushi_syukei_keisan(syukei_cnt, syushi_syukei_tsukibetsu_cnt)
                                            Else
                                                sw_exist = 0
                                                ' Linear search for an existing row with the same
                                                ' year and month.
                                                For row_pointer = 1 To syukei_cnt
                                                    If table_syukei(row_pointer, 1) = Val(.table_syushi(syushi_syukei_tsukibetsu_cnt, 3)) And table_syukei(row_pointer, 2) = Val(.table_syushi(syushi_syukei_tsukibetsu_cnt, 4)) Then
                                                        Call syushi_syukei_keisan(row_pointer, syushi_syukei_tsukibetsu_cnt)
                                                        sw_exist = 1
                                                        ' Setting the loop variable to its last value ends
                                                        ' the For loop after this pass, so each record is
                                                        ' counted into one row only.
                                                        row_pointer = syukei_cnt
                                                    End If
                                                Next
                                                If sw_exist = 0 Then
                                                    syukei_cnt = syukei_cnt + 1
                                                    ' Once syukei_cnt_max is reached, the count is held
                                                    ' at the cap and the record is not added to any row.
                                                    If syukei_cnt <= syukei_cnt_max Then
                                                        table_syukei(syukei_cnt, 1) = Val(.table_syushi(syushi_syukei_tsukibetsu_cnt, 3))
                                                        table_syukei(syukei_cnt, 2) = Val(.table_syushi(syushi_syukei_tsukibetsu_cnt, 4))
                                                        Call syushi_syukei_keisan(syukei_cnt, syushi_syukei_tsukibetsu_cnt)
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
            '集計の集計項目をソート
        End With

        'ソート用の配列を作成
        Dim key(1000) As String
        '集計の集計項目（年と月）をソート用の配列に転送
        Call syukei_sort_clear(key)


        For syushi_syukei_tsukibetsu_cnt = 1 To syukei_cnt

            Dim adv_key1 As String
            Dim mybangou As String
            ' Str puts a leading space on positive numbers and Right keeps four characters, so
            ' year, month and row index each take four space-padded columns. Year 2024, month 3
            ' and row 12 give "2024   3  12", which makes text order follow date order.
            adv_key1 = Strings.Right(Space(4) & Str(table_syukei(syushi_syukei_tsukibetsu_cnt, 1)), 4)
            adv_key1 = adv_key1 & Strings.Right(Space(4) & Str(table_syukei(syushi_syukei_tsukibetsu_cnt, 2)), 4)

            '行番号
            mybangou = Strings.Right(Space(4) & Str(syushi_syukei_tsukibetsu_cnt), 4)
            ' The trailing row index lets each sorted key point back to its unsorted row.
            key(syushi_syukei_tsukibetsu_cnt) = adv_key1 & mybangou
        Next

        'キーをソート
        Array.Sort(key)

        '日付順にならんだtmp_table_syukeiを作成
        Dim tmp_table_syukei(1000, 6) As Long
        Dim point As Integer

        point = 0
        row_pointer = 0
        Call wrk_table_syukei_clear(tmp_table_syukei)
        ' Only the last syukei_cnt slots of the sorted 1,001-slot array are read, so the slots
        ' left unfilled above must sort ahead of every real key.
        For syushi_syukei_tsukibetsu_cnt = 1000 - syukei_cnt + 1 To 1000
            ' The last four characters of the key recover the original row index.
            point = Val(Strings.Right(key(syushi_syukei_tsukibetsu_cnt), 4))

            row_pointer = row_pointer + 1
            ' The bound evaluates to 6, so all six columns of the row are copied.
            For kensu = 1 To (0) + 1 + (2 + 2 + 1)
                tmp_table_syukei(row_pointer, kensu) = table_syukei(point, kensu)
            Next
        Next

        'table_syukei_copy
        Call table_syukei_copy(table_syukei, tmp_table_syukei)

        ' A cursor of 0 makes the first page begin at row 1.
        syukei_hyouji_cnt = 0

        VScrollBar_syukei.Value = 0
        VScrollBar_syukei.Maximum = syukei_cnt + 8

        Label_taisyoukensu2.Text = syukei_cnt.ToString()

        '出力
        'table_syukei(syukei_cnt, 1)--->年
        'table_syukei(syukei_cnt, 2)--->月
        'table_syukei(syukei_cnt, 3)--->支出（円単位）
        'table_syukei(syukei_cnt, 4)--->収入（円単位）
        'table_syukei(syukei_cnt, 5)--->支持（収入ー支出
        'table_syukei(syukei_cnt, 6)--->実稼働時間（分単位）'
        Call ruikeisyushi_keisan()

        ' ruikeisyushi_keisan has already run at this point, which matters because the page drawer
        ' reads table_ruikeisyushi.
        Call syushi_syukei_tsukibetsu_hyouji()
        If syukei_cnt = 0 Then
            With syushi_nyuryoku
                .msgbox_title = My.Resources.title_msg & "　日別集計"
                .msgbox_msg = "対象の収支データは件数0件です"
                ' The box is 300 by 150, so subtracting half of each size centres it on this form.
                .msgbox_x = Me.Left + Math.Round(Me.Width / 2) - 150
                .msgbox_y = Me.Top + Math.Round(Me.Height / 2) - 75
                .msgbox_width = 300
                .msgbox_height = 150
                .msgbox_no = 0
            End With
            Dim msgbox_okonly_form As New msgbox_okonly
            msgbox_okonly_form.ShowDialog(Me)
            msgbox_okonly_form.Dispose()
        End If

    End Sub

    '集計（月別)　表示
    Private Sub syushi_syukei_tsukibetsu_hyouji()
        ' Monthly counterpart of the daily page drawer; here column 1 holds the year and column 2
        ' the month.
        Dim msg As String
        Dim syushi_NTH_tsukibetsu_hyouji_cnt As Integer
        Dim graph_rate As Integer
        Dim tuki As Integer

        'グラフの罫線作り
        graph_line()

        'グラフのレート作り
        graph_rate = 1
        Call rate_keisan(graph_rate, graph_max / 10000)

        'データーの表示

        For syushi_NTH_tsukibetsu_hyouji_cnt = 1 To 20
            syukei_hyouji_cnt = syukei_hyouji_cnt + 1
            If syukei_hyouji_cnt <= syukei_cnt Then
                '日付表示
                tuki = (Val(table_syukei(syukei_hyouji_cnt, 1)) * 100) + Val(table_syukei(syukei_hyouji_cnt, 2))

                textbox_hiduke(syushi_NTH_tsukibetsu_hyouji_cnt).ForeColor = System.Drawing.SystemColors.WindowText
                ' Year × 100 + month, so 2024 and 3 give 202403, shown as 2024-03.
                textbox_hiduke(syushi_NTH_tsukibetsu_hyouji_cnt).Text = tuki.ToString("0000-00")

                '金額（支出・収入・支持）表示
                Call kingaku_hyouji(syushi_NTH_tsukibetsu_hyouji_cnt)

                'グラフの部分表示
                Call graph_hyouji(syushi_NTH_tsukibetsu_hyouji_cnt, graph_rate)
            Else
                '範囲外クリア
                Call hyouji_clear(syushi_NTH_tsukibetsu_hyouji_cnt)
            End If
        Next

        'グラフ合計処理
        Call kingaku_goukei_hyouji()

        'グラフ集計処理
        Call graph_goukei_hyouji(graph_rate)

        ' Redraws the zero axis over the bars just drawn, down to y 441, below the totals band.
        graph_syukei2.DrawLine(Pens.Blue, 100, (0), 100, 441)

        'グラフレート表示
        msg = "#,0"
        Label_graph_max.Text = (10000 * (graph_rate)).ToString(msg)

        'グラフ転送
        PictureBox_syukei.Image = graph_syukei1
        Label_msg.Text = "月別集計完了"
        Label_msg.Refresh()
    End Sub

    '集計（日別)　クリア
    Private Sub hyouji_clear(ByRef loop_syushi As Integer)

        ' Blanks the nine text boxes of one display row; graph bands are left alone because
        ' graph_line clears them.
        textbox_hiduke(loop_syushi).Text = ""
        textbox_shisyutsu(loop_syushi).Text = ""
        textbox_syunyu(loop_syushi).Text = ""
        textbox_syushi(loop_syushi).Text = ""
        textbox_ruikeisyushi(loop_syushi).Text = ""
        textbox_kadoujikan_jikan(loop_syushi).Text = ""
        textbox_kadoujikan_fun(loop_syushi).Text = ""
        textbox_jikyu(loop_syushi).Text = ""
        textbox_warisu(loop_syushi).Text = ""

    End Sub

    '集計（日別)　クリア
    Private Sub hyouji_allclear()
        ' Resets all twenty rows, the totals boxes, the counters and the scroll bar, then shows an
        ' empty grid.
        Dim i As Integer

        '部分クリア
        For i = 1 To 20
            Call hyouji_clear(i)
        Next
        '合計クリア
        TextBox_shisyutsu_goukei.Text = ""
        TextBox_syunyu_goukei.Text = ""
        TextBox_syushi_goukei.Text = ""
        TextBox_kadoujikan_jikan_goukei.Text = ""
        TextBox_kadoujikan_fun_goukei.Text = ""
        TextBox_warisu_goukei.Text = ""
        TextBox_jikyu_goukei.Text = ""

        syukei_cnt = 0
        syukei_hyouji_cnt = 0
        VScrollBar_syukei.Value = 0
        VScrollBar_syukei.Maximum = 0

        Label_taisyoukensu2.Text = syukei_cnt
        Label_graph_max.Text = ""

        'グラフの罫線作り
        graph_line()
        '集計グラフ表示
        PictureBox_syukei.Image = graph_syukei1

    End Sub

    Private Sub VScrollBar_syukei_Enter(sender As Object, e As EventArgs) Handles VScrollBar_syukei.Enter
        Label_msg.Text = My.Resources.scrollbar_msg

    End Sub

    Private Sub VScrollBar_syukei_ValueChanged(sender As Object, e As EventArgs) Handles VScrollBar_syukei.ValueChanged
        ' The scroll position becomes the cursor, so position p shows rows p + 1 to p + 20. Mode 1
        ' redraws daily rows and mode 2 monthly ones; any other value redraws nothing.
        syukei_hyouji_cnt = VScrollBar_syukei.Value

        Select Case syukeikubun_bangou
            Case 1
                Call syushi_syukei_hibetsu_syukei()
            Case 2
                Call syushi_syukei_tsukibetsu_hyouji()
        End Select
    End Sub

    Private Sub VScrollBar_syukei_Leave(sender As Object, e As EventArgs) Handles VScrollBar_syukei.Leave
    End Sub

    '集計収支区分入力
    Private Sub syushikubun_show()
        ' The picker runs modally and is disposed as soon as it closes.
        Dim syushikubun_form As New hibetsu_syukei_syushikubun

        syushikubun_form.ShowDialog(Me)
        syushikubun_form.Dispose()
    End Sub

    Private Sub TextBox_syushikubun_Enter(sender As Object, e As EventArgs) Handles TextBox_syushikubun.Enter
        Label_msg.Text = My.Resources.syushikubun_sentaku_msg
        ' Pink marks the focused filter box, and the Leave handler restores the window colour.
        TextBox_syushikubun.BackColor = Color.LightPink

    End Sub

    Private Sub TextBox_syushikubun_DoubleClick(sender As Object, e As EventArgs) Handles TextBox_syushikubun.DoubleClick
        Call syushikubun_show()

    End Sub

    Private Sub TextBox_syushikubun_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_syushikubun.KeyPress
        ' The Enter key opens the picker, just as a double click does.
        If e.KeyChar = vbCr Then
            Call syushikubun_show()
        End If

    End Sub

    Private Sub TextBox_syushikubun_Leave(sender As Object, e As EventArgs) Handles TextBox_syushikubun.Leave
        TextBox_syushikubun.BackColor = System.Drawing.SystemColors.Window

    End Sub

    '機種入力
    Private Sub hiduke_syukei_kisyu_show()

        ' Same modal pattern as the other pickers: show, then dispose.
        Dim kisyu_form As New hibetsu_syukei_kisyu


        kisyu_form.ShowDialog(Me)
        kisyu_form.Dispose()
    End Sub

    Private Sub TextBox_kisyu_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu.Enter
        Label_msg.Text = My.Resources.kisyu_sentaku_msg
        TextBox_kisyu.BackColor = Color.LightPink

    End Sub

    Private Sub TextBox_kisyu_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_kisyu.KeyPress
        If e.KeyChar = vbCr Then
            Call hiduke_syukei_kisyu_show()
        End If

    End Sub
    Private Sub TextBox_kisyu_DoubleClick(sender As Object, e As EventArgs) Handles TextBox_kisyu.DoubleClick
        Call hiduke_syukei_kisyu_show()
    End Sub


    Private Sub TextBox_kisyu_Leave(sender As Object, e As EventArgs) Handles TextBox_kisyu.Leave
        TextBox_kisyu.BackColor = System.Drawing.SystemColors.Window

    End Sub

    '店入力
    Private Sub hibetsu_syukei_mise_show()

        Dim mise_form As New hibetsu_syukei_mise


        mise_form.ShowDialog(Me)
        mise_form.Dispose()
    End Sub


    Private Sub TextBox_mise_Enter(sender As Object, e As EventArgs) Handles TextBox_mise.Enter
        Label_msg.Text = My.Resources.mise_sentaku_msg
        TextBox_mise.BackColor = Color.LightPink
    End Sub

    Private Sub TextBox_mise_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_mise.KeyPress
        If e.KeyChar = vbCr Then
            Call hibetsu_syukei_mise_show()
        End If
    End Sub

    Private Sub TextBox_mise_DoubleClick(sender As Object, e As EventArgs) Handles TextBox_mise.DoubleClick
        Call hibetsu_syukei_mise_show()
    End Sub

    Private Sub TextBox_mise_Leave(sender As Object, e As EventArgs) Handles TextBox_mise.Leave
        TextBox_mise.BackColor = System.Drawing.SystemColors.Window
    End Sub

    '機種区分入力
    Private Sub hibetsu_syukei_kisyukubun_show()
        Dim kisyukubun_form As New hibetsu_syukei_kisyukubun

        kisyukubun_form.ShowDialog(Me)
        kisyukubun_form.Dispose()

    End Sub

    Private Sub TextBox_kisyukubun_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun.Enter
        Label_msg.Text = My.Resources.kisyukubun_sentaku_msg
        TextBox_kisyukubun.BackColor = Color.LightPink

    End Sub

    Private Sub TextBox_kisyukubun_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_kisyukubun.KeyPress
        If e.KeyChar = vbCr Then
            Call hibetsu_syukei_kisyukubun_show()
        End If
    End Sub

    Private Sub TextBox_kisyukubun_DoubleClick(sender As Object, e As EventArgs) Handles TextBox_kisyukubun.DoubleClick
        Call hibetsu_syukei_kisyukubun_show()

    End Sub

    Private Sub TextBox_kisyukubun_Leave(sender As Object, e As EventArgs) Handles TextBox_kisyukubun.Leave
        TextBox_kisyukubun.BackColor = System.Drawing.SystemColors.Window

    End Sub

    '台番号入力
    Private Sub daibangou_show()
        Dim daibangou_form As New hibetsu_syukei_daibangou

        daibangou_form.ShowDialog(Me)
        daibangou_form.Dispose()
    End Sub

    Private Sub TextBox_daibangou_Enter(sender As Object, e As EventArgs) Handles TextBox_daibangou.Enter
        Label_msg.Text = My.Resources.daibangou_sentaku_msg
        TextBox_daibangou.BackColor = Color.LightPink

    End Sub

    Private Sub TextBox_daibangou_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_daibangou.KeyPress
        If e.KeyChar = vbCr Then
            Call daibangou_show()
        End If
    End Sub

    Private Sub TextBox_daibangou_DoubleClick(sender As Object, e As EventArgs) Handles TextBox_daibangou.DoubleClick
        Call daibangou_show()

    End Sub

    Private Sub TextBox_daibangou_Leave(sender As Object, e As EventArgs) Handles TextBox_daibangou.Leave
        TextBox_daibangou.BackColor = System.Drawing.SystemColors.Window
    End Sub

    '終了

    Private Sub Button_syuryou_Enter(sender As Object, e As EventArgs) Handles Button_syuryou.Enter
        Label_msg.Text = "日別集計終了（収支入力に戻ります。）"

    End Sub

    Private Sub Button_syuryou_Click(sender As Object, e As EventArgs) Handles Button_syuryou.Click
        Me.Close()

    End Sub

    Private Sub Button_syuryou_Leave(sender As Object, e As EventArgs) Handles Button_syuryou.Leave

    End Sub

    '日別集計
    Private Sub Button_hibetsu_syukei_Enter(sender As Object, e As EventArgs) Handles Button_hibetsu_syukei.Enter
        Label_msg.Text = "日別集計"

    End Sub

    Private Sub Button_hibetsu_syukei_Click(sender As Object, e As EventArgs) Handles Button_hibetsu_syukei.Click
        ' syukei_check sets all_zero_sw through its reference argument; only 0 lets the
        ' aggregation run.
        Dim all_zero_sw As Integer

        Call syukei_check(all_zero_sw)

        If all_zero_sw = 0 Then
            ' Value is zeroed before Maximum drops to 0, and the mode number is set before
            ' aggregating, because scroll redraws dispatch on it.
            VScrollBar_syukei.Value = 0
            VScrollBar_syukei.Maximum = 0
            syukeikubun_bangou = 1
            Call syushi_syukei_hibetsu()
        End If
    End Sub

    Private Sub Button_hibetsu_syukei_Leave(sender As Object, e As EventArgs) Handles Button_hibetsu_syukei.Leave

    End Sub

    '月別集計
    Private Sub Button_tsukibetsu_syukei_Enter(sender As Object, e As EventArgs) Handles Button_tsukibetsu_syukei.Enter
        Label_msg.Text = "月別集計"

    End Sub

    Private Sub Button_tsukibetsu_syukei_Click(sender As Object, e As EventArgs) Handles Button_tsukibetsu_syukei.Click
        Dim all_zero_sw As Integer

        Call syukei_check(all_zero_sw)

        If all_zero_sw = 0 Then
            VScrollBar_syukei.Value = 0
            VScrollBar_syukei.Maximum = 0

            ' Mode 2 makes later scroll moves redraw monthly pages.
            syukeikubun_bangou = 2
            Call syushi_syukei_tsukibetsu()
        End If
    End Sub

    Private Sub Button_tsukibetsu_syukei_Leave(sender As Object, e As EventArgs) Handles Button_tsukibetsu_syukei.Leave
    End Sub


    '貸玉
    Private Sub TextBox_kashidama_Enter(sender As Object, e As EventArgs) Handles TextBox_kashidama.Enter
        Label_msg.Text = My.Resources.kashidama_sentaku_msg
        TextBox_kashidama.BackColor = Color.LightPink

    End Sub

    Private Sub TextBox_kashidama_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_kashidama.KeyPress
        If e.KeyChar = vbCr Then
            Call kashidama_show()
        End If

    End Sub

    Private Sub TextBox_kashidama_Leave(sender As Object, e As EventArgs) Handles TextBox_kashidama.Leave
        TextBox_kashidama.BackColor = System.Drawing.SystemColors.Window

    End Sub

    Private Sub TextBox_kashidama_DoubleClick(sender As Object, e As EventArgs) Handles TextBox_kashidama.DoubleClick
        Call kashidama_show()
    End Sub

    Private Sub kashidama_show()
        ' Like the other filter pickers, it opens modally on Enter key or double click and is
        ' disposed once closed.
        Dim kashidama_form As New hibetsu_syukei_kashidama

        kashidama_form.ShowDialog(Me)
        kashidama_form.Dispose()
    End Sub

End Class
