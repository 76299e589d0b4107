' Filters the record table held by syushi_nyuryoku, groups the remaining records by the numeric
' key in their column 8, and shows per-group and overall totals of two amounts, their difference
' and operating minutes. Load hides syushi_nyuryoku and takes over its position and filter
' settings: date range, category number, kashidama pointer and the conversion checkbox. It also
' maps the numbered text boxes into 1-based arrays of twenty display lines.
' syushi_syukei_misebetsu fills table_syukei through syushi_syukei_keisan, which also keeps
' table_syukei_goukei and graph_max, then reorders the rows by key and hands off to a display
' routine. kingaku_hyouji formats the table row selected by syukei_hyouji_cnt into one display
' line, and kingaku_goukei_hyouji formats the totals; both derive a ratio and a per-hour figure,
' so table_syukei must be filled and syukei_hyouji_cnt set before kingaku_hyouji runs.
Partial Public Class syushi_syukei
    Inherits System.Windows.Forms.Form

    Private Sub syushi_syukei_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' syushi_nyuryoku is hidden here, and this form then opens at the same position and window
        ' state, which are copied from it below.
        syushi_nyuryoku.Visible = False

        'ちらつき防止　Form_Loadイベントの最初で行うといいです
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        Me.Top = syushi_nyuryoku.Top
        Me.Left = syushi_nyuryoku.Left
        Me.WindowState = syushi_nyuryoku.WindowState

        ' ReDim (20) gives indices 0 to 20; index 0 stays empty so that screen line n is element
        ' n, and loops over these arrays run 1 To 20. Each column array below uses the same
        ' layout.
        ReDim textbox_mise(20)
        textbox_mise(1) = TextBox_mise1
        textbox_mise(2) = TextBox_mise2
        textbox_mise(3) = TextBox_mise3
        textbox_mise(4) = TextBox_mise4
        textbox_mise(5) = TextBox_mise5
        textbox_mise(6) = TextBox_mise6
        textbox_mise(7) = TextBox_mise7
        textbox_mise(8) = TextBox_mise8
        textbox_mise(9) = TextBox_mise9
        textbox_mise(10) = TextBox_mise10
        textbox_mise(11) = TextBox_mise11
        textbox_mise(12) = TextBox_mise12
        textbox_mise(13) = TextBox_mise13
        textbox_mise(14) = TextBox_mise14
        textbox_mise(15) = TextBox_mise15
        textbox_mise(16) = TextBox_mise16
        textbox_mise(17) = TextBox_mise17
        textbox_mise(18) = TextBox_mise18
        textbox_mise(19) = TextBox_mise19
        textbox_mise(20) = TextBox_mise20

        ReDim textbox_kisyu(20)
        textbox_kisyu(1) = TextBox_kisyu1
        textbox_kisyu(2) = TextBox_kisyu2
        textbox_kisyu(3) = TextBox_kisyu3
        textbox_kisyu(4) = TextBox_kisyu4
        textbox_kisyu(5) = TextBox_kisyu5
        textbox_kisyu(6) = TextBox_kisyu6
        textbox_kisyu(7) = TextBox_kisyu7
        textbox_kisyu(8) = TextBox_kisyu8
        textbox_kisyu(9) = TextBox_kisyu9
        textbox_kisyu(10) = TextBox_kisyu10
        textbox_kisyu(11) = TextBox_kisyu11
        textbox_kisyu(12) = TextBox_kisyu12
        textbox_kisyu(13) = TextBox_kisyu13
        textbox_kisyu(14) = TextBox_kisyu14
        textbox_kisyu(15) = TextBox_kisyu15
        textbox_kisyu(16) = TextBox_kisyu16
        textbox_kisyu(17) = TextBox_kisyu17
        textbox_kisyu(18) = TextBox_kisyu18
        textbox_kisyu(19) = TextBox_kisyu19
        textbox_kisyu(20) = TextBox_kisyu20

        ReDim textbox_kisyukubun(20)
        textbox_kisyukubun(1) = TextBox_kisyukubun1
        textbox_kisyukubun(2) = TextBox_kisyukubun2
        textbox_kisyukubun(3) = TextBox_kisyukubun3
        textbox_kisyukubun(4) = TextBox_kisyukubun4
        textbox_kisyukubun(5) = TextBox_kisyukubun5
        textbox_kisyukubun(6) = TextBox_kisyukubun6
        textbox_kisyukubun(7) = TextBox_kisyukubun7
        textbox_kisyukubun(8) = TextBox_kisyukubun8
        textbox_kisyukubun(9) = TextBox_kisyukubun9
        textbox_kisyukubun(10) = TextBox_kisyukubun10
        textbox_kisyukubun(11) = TextBox_kisyukubun11
        textbox_kisyukubun(12) = TextBox_kisyukubun12
        textbox_kisyukubun(13) = TextBox_kisyukubun13
        textbox_kisyukubun(14) = TextBox_kisyukubun14
        textbox_kisyukubun(15) = TextBox_kisyukubun15
        textbox_kisyukubun(16) = TextBox_kisyukubun16
        textbox_kisyukubun(17) = TextBox_kisyukubun17
        textbox_kisyukubun(18) = TextBox_kisyukubun18
        textbox_kisyukubun(19) = TextBox_kisyukubun19
        textbox_kisyukubun(20) = TextBox_kisyukubun20

        ReDim textbox_shisyutsu(20)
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

        ' Header fields take tab positions 1001-1005; the grid, buttons, scroll bar and end button
        ' are numbered further below.
        TextBox_start_hiduke.TabIndex = 1001
        TextBox_end_hiduke.TabIndex = 1002
        TextBox_syushikubun.TabIndex = 1003
        TextBox_kashidama.TabIndex = 1004
        CheckBox_genkinkansan.TabIndex = 1005

        Dim count As Integer
        For count = 1 To 20
            ' Row cells get 1000*count*100 + column, e.g. row 1 column 4 is 100004 and row 20
            ' column 9 is 2000009, so tab order runs across a row and then down; textbox_warisu
            ' gets no tab index here. Every row value exceeds 5001, so the buttons, scroll bar and
            ' end button all come before the grid in tab order.
            textbox_mise(count).TabIndex = 1000 * count * 100 + 1
            textbox_kisyu(count).TabIndex = 1000 * count * 100 + 2
            textbox_kisyukubun(count).TabIndex = 1000 * count * 100 + 3
            textbox_shisyutsu(count).TabIndex = 1000 * count * 100 + 4
            textbox_syunyu(count).TabIndex = 1000 * count * 100 + 5
            textbox_syushi(count).TabIndex = 1000 * count * 100 + 6
            textbox_kadoujikan_jikan(count).TabIndex = 1000 * count * 100 + 7
            textbox_kadoujikan_fun(count).TabIndex = 1000 * count * 100 + 8
            textbox_jikyu(count).TabIndex = 1000 * count * 100 + 9

        Next

        Button_misebetsu_syukei.TabIndex = 3001
        Button_kisyubetsu_syukei.TabIndex = 3002
        Button_misekisyubetsu_syukei.TabIndex = 3003
        Button_misekisyukubunbetsu_syukei.TabIndex = 3004

        VScrollBar_syukei.TabIndex = 4001

        Button_syuryou.TabIndex = 5001
        ' The date range is taken over from syushi_nyuryoku, and start_hiduke_hyouji and
        ' end_hiduke_hyouji show it.
        start_nen = syushi_nyuryoku.syushi_syukei_start_nen
        start_tsuki = syushi_nyuryoku.syushi_syukei_start_tsuki
        start_hi = syushi_nyuryoku.syushi_syukei_start_hi
        Call start_hiduke_hyouji()

        end_nen = syushi_nyuryoku.syushi_syukei_end_nen
        end_tsuki = syushi_nyuryoku.syushi_syukei_end_tsuki
        end_hi = syushi_nyuryoku.syushi_syukei_end_hi
        Call end_hiduke_hyouji()

        syushikubun_bangou = syushi_nyuryoku.syushi_syukei_syushikubun_bangou
        ' Category number 0 means no category filter and is shown as 全件. Number 1 is drawn blue, 2
        ' fuchsia and others in the default colour, and the caption is read from table_control at
        ' the number plus 10, so number 2 reads table_control(12).
        If syushikubun_bangou = 0 Then
            TextBox_syushikubun.ForeColor = System.Drawing.SystemColors.WindowText
            TextBox_syushikubun.Text = "全件"
        Else
            Select Case syushikubun_bangou
                Case 1
                    TextBox_syushikubun.ForeColor = System.Drawing.Color.Blue
                Case 2
                    TextBox_syushikubun.ForeColor = System.Drawing.Color.Fuchsia
                Case Else
                    TextBox_syushikubun.ForeColor = System.Drawing.SystemColors.WindowText
            End Select
            TextBox_syushikubun.Text = syushi_nyuryoku.table_control(syushikubun_bangou + 10)
        End If
        ' Pointer 0 means no kashidama filter. Otherwise the table_kashidama entry it points to is
        ' shown, and syushi_syukei_misebetsu compares that same text with each record's column 19.
        kashidama_pointer = syushi_nyuryoku.syushi_syukei_kashidama_pointer
        If kashidama_pointer = 0 Then
            TextBox_kashidama.Text = "全件"
        Else
            TextBox_kashidama.Text = syushi_nyuryoku.table_kashidama(kashidama_pointer)
        End If
        CheckBox_genkinkansan.Checked = syushi_nyuryoku.syushi_syukei_genkinkansan
        Call line_color()

        ' The summary number and all display lines are reset before any aggregation runs, and
        ' focus starts in the start date box.
        syukei_no = 0
        Call hyouji_allclear()
        TextBox_start_hiduke.Select()
    End Sub
    ''' <summary>
    ''' Zeroes rows 1-10000 and columns 1-6 of table_syukei plus the four running totals; index 0 in
    ''' either dimension is not touched.
    ''' </summary>
    Private Sub syukei_table_clear()
        Dim count_okisu As Integer
        Dim count_1 As Integer

        For count_okisu = 1 To 10000
            For count_1 = 1 To 6
                table_syukei(count_okisu, count_1) = 0
            Next
        Next

        For count_1 = 1 To 4
            table_syukei_goukei(count_1) = 0
        Next

    End Sub
    ''' <summary>
    ''' Each record that passes the filters is added to the table_syukei row whose column 1 holds
    ''' its column 8 key, and an unseen key gets a new row. Afterwards the rows are reordered by
    ''' ascending key, the scroll bar is reset and the result is displayed; an empty result also
    ''' raises a message box.
    ''' </summary>
    Private Sub syushi_syukei_misebetsu()
        Label_msg.Text = "店別集計開始"
        ' Refresh paints the message at once, since the loop below runs on the UI thread without
        ' yielding.
        Label_msg.Refresh()

        syukei_cnt = 0
        graph_max = 0

        Dim syukei_iti As Integer
        Dim wrk_syukei_iti As Integer
        Dim count As Integer
        Dim hiduke_tmp As Integer
        Dim syuryou_okisu As Integer
        Dim wrk_syuryou_okisu As Integer

        syukei_iti = 0
        ' wrk_syukei_iti = 1 marks that no row exists yet, so the first matching record creates
        ' row 1 without searching.
        wrk_syukei_iti = 1
        Call syukei_table_clear()
        With syushi_nyuryoku
            For count = 1 To .syushi_kensu_max
                ' Only records whose column 2 evaluates to 0 are counted.
                If Val(.table_syushi(count, 2)) = 0 Then
                    ' The date is packed as year*10000 + month*100 + day so it compares as one
                    ' number, e.g. year 1, month 2, day 3 gives 10203; the range test includes
                    ' both ends.
                    hiduke_tmp = Val(.table_syushi(count, 3)) * 10000 + Val(.table_syushi(count, 4)) * 100 + Val(.table_syushi(count, 5))
                    If hiduke_tmp >= hiduke_start And hiduke_tmp <= hiduke_end Then
                        ' Category 0 or pointer 0 turns that filter off; otherwise column 7 must
                        ' equal the category number and column 19 must equal the selected
                        ' table_kashidama text.
                        If syushikubun_bangou = 0 Or Val(.table_syushi(count, 7)) = syushikubun_bangou Then
                            If kashidama_pointer = 0 Or .table_syushi(count, 19) = .table_kashidama(kashidama_pointer) Then
                                If wrk_syukei_iti = 1 Then
                                    wrk_syukei_iti = 0
                                    syukei_cnt = syukei_cnt + 1
                                    table_syukei(syukei_cnt, 1) = Val(.table_syushi(count, 8))
                                    Call syushi_syukei_keisan(syukei_cnt, count)
                                Else
                                    syukei_iti = 0
                                    ' This is a linear search over the existing rows. On a hit the
                                    ' loop variable is set to syukei_cnt, so the For ends after
                                    ' this pass.
                                    For syuryou_okisu = 1 To syukei_cnt
                                        If table_syukei(syuryou_okisu, 1) = Val(.table_syushi(count, 8)) Then
                                            Call syushi_syukei_keisan(syuryou_okisu, count)
                                            syukei_iti = 1
                                            syuryou_okisu = syukei_cnt
                                        End If
                                    Next
                                    If syukei_iti = 0 Then
                                        syukei_cnt = syukei_cnt + 1
                                        ' Once syukei_cnt_max keys exist, a record with a new key
                                        ' is dropped: the count is pulled back and nothing is
                                        ' added, not even to the totals.
                                        If syukei_cnt <= syukei_cnt_max Then
                                            table_syukei(syukei_cnt, 1) = Val(.table_syushi(count, 8))
                                            Call syushi_syukei_keisan(syukei_cnt, count)
                                        Else
                                            syukei_cnt = syukei_cnt_max
                                        End If
                                    End If

                                End If
                            End If
                        End If
                    End If
                End If
            Next

        End With
        ' The array has 10001 slots (0-10000), and all of them are blanked so that unused entries
        ' sort before the filled ones.
        Dim syukei_sort(10000) As String
        Call syukei_sort_clear(syukei_sort)

        Dim keta_shift As String
        Dim renban As String
        For wrk_syuryou_okisu = 1 To syukei_cnt
            ' The sort text is the group key right-aligned in four characters followed by the row
            ' number in four, e.g. key 7 at row 12 becomes "   7  12". The padding makes string
            ' order match numeric order for keys of up to four digits, and the row number lets
            ' each sorted entry find its row again.
            keta_shift = Strings.Right(Space(4) + Str(table_syukei(wrk_syuryou_okisu, 1)), 4)
            renban = Strings.Right(Space(4) + Str(wrk_syuryou_okisu), 4)
            syukei_sort(wrk_syuryou_okisu) = keta_shift + renban
        Next
        ' Empty strings sort first, so the syukei_cnt filled entries land in the last positions in
        ' ascending key order.
        Call Array.Sort(syukei_sort)

        Dim syukei_hyouji_renban As Integer
        Dim wrk_table_syukei(10000, 6) As Long
        Call wrk_table_syukei_clear(wrk_table_syukei)
        syukei_hyouji_renban = 0
        Dim count_2 As Integer
        ' With syukei_cnt = 3 this reads positions 9998-10000. The trailing four characters give
        ' back the original row, which is copied into the next row of wrk_table_syukei.
        For count = 10000 - syukei_cnt + 1 To 10000
            wrk_syuryou_okisu = Val(Strings.Right(syukei_sort(count), 4))
            syukei_hyouji_renban = syukei_hyouji_renban + 1
            For count_2 = 1 To 6
                wrk_table_syukei(syukei_hyouji_renban, count_2) = table_syukei(wrk_syuryou_okisu, count_2)
            Next
        Next
        ' table_syukei_clear copies the reordered work table back over table_syukei for rows
        ' 1-10000.
        Call table_syukei_clear(table_syukei, wrk_table_syukei)
        syukei_hyouji_cnt = 0

        VScrollBar_syukei.Value = 0
        ' The scroll range is set from the new row count plus 8, and Value is set to 0 first so
        ' the view starts at the top.
        VScrollBar_syukei.Maximum = syukei_cnt + 8

        Label_taisyoukensu2.Text = syukei_cnt.ToString
        Call syushi_syukei_misebetsu_hyouji()
        ' When no record matched, the empty result has already been displayed. The dialog settings
        ' are passed through fields on syushi_nyuryoku, and the 300 by 150 box is centred on this
        ' form, e.g. Left 100 and Width 800 give x = 100 + 400 - 150 = 350.
        If syukei_cnt = 0 Then
            With syushi_nyuryoku
                .msgbox_title = My.Resources.title_msg + "　収支集計"
                .msgbox_msg = "対象の収支データは件数0件です"
                .msgbox_x = Me.Left + Math.Round(Me.Width / 2) - 300 / 2
                .msgbox_y = Me.Top + Math.Round(Me.Height / 2) - 150 / 2
                .msgbox_width = 300
                .msgbox_height = 150
                .msgbox_no = 0
            End With
            Dim form As New msgbox_okonly
            form.ShowDialog(Me)
            form.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Blanks every slot 0-10000, so the array passed in must have at least 10001 elements.
    ''' </summary>
    Private Sub syukei_sort_clear(ByRef syukei_sort() As String)
        Dim count As Integer

        For count = 0 To 10000
            syukei_sort(count) = ""
        Next
    End Sub

    ''' <summary>
    ''' Zeroes rows 1-10000, columns 1-6, so the rows past syukei_cnt copy back as zero.
    ''' </summary>
    Private Sub wrk_table_syukei_clear(ByRef wrk_table_syukei(,) As Long)
        Dim count_okisu As Integer
        Dim count_1 As Integer

        For count_okisu = 1 To 10000
            For count_1 = 1 To 6
                wrk_table_syukei(count_okisu, count_1) = 0
            Next
        Next


    End Sub
    ''' <summary>
    ''' Overwrites rows 1-10000, columns 1-6 of table_syukei with the work table. Because the work
    ''' table was zeroed first, rows beyond the sorted count end up zero.
    ''' </summary>
    Private Sub table_syukei_clear(ByRef table_syukei(,) As Long, ByRef wrk_table_syukei(,) As Long)
        Dim count_okisu As Integer
        Dim count_1 As Integer

        For count_okisu = 1 To 10000
            For count_1 = 1 To 6
                table_syukei(count_okisu, count_1) = wrk_table_syukei(count_okisu, count_1)
            Next
        Next

    End Sub

    ''' <summary>
    ''' Adds record loop_2 into table_syukei row loop_1 and into the overall totals, and raises
    ''' graph_max to the largest absolute value seen in a row's columns 3-5 and totals 1-3. Column 3
    ''' sums record column 17, column 4 sums column 18, column 5 sums their difference and column 6
    ''' sums minutes from columns 15 and 16. Both arguments are only read.
    ''' </summary>
    Private Sub syushi_syukei_keisan(ByRef loop_1 As Integer, ByRef loop_2 As Integer)

        With syushi_nyuryoku
            Dim syushi As Double
            Dim syunyu As Double
            Dim count As Integer

            syushi = Val(.table_syushi(loop_2, 17))
            syunyu = Val(.table_syushi(loop_2, 18))
            ' With conversion on, categories 2 and 3 are multiplied by the column 19 value, e.g.
            ' 1000 with 4 becomes 4000. With it off, category 1 is divided by that value and
            ' rounded to even, e.g. 1000 with 4 gives 250 and 10 with 4 gives 2.
            If CheckBox_genkinkansan.Checked = True Then
                If Val(.table_syushi(loop_2, 7)) = 2 Or Val(.table_syushi(loop_2, 7)) = 3 Then
                    syushi = syushi * Val(.table_syushi(loop_2, 19))
                    syunyu = syunyu * Val(.table_syushi(loop_2, 19))
                End If
            Else
                If Val(.table_syushi(loop_2, 7)) = 1 Then
                    syushi = Math.Round(syushi / Val(.table_syushi(loop_2, 19)))
                    syunyu = Math.Round(syunyu / Val(.table_syushi(loop_2, 19)))
                End If
            End If
            ' The Double amounts are converted to whole numbers when they are stored into the Long
            ' table.
            table_syukei(loop_1, 3) = table_syukei(loop_1, 3) + syushi
            table_syukei(loop_1, 4) = table_syukei(loop_1, 4) + syunyu
            table_syukei(loop_1, 5) = table_syukei(loop_1, 5) + syunyu - syushi
            ' Time is kept in minutes: column 15 counts as hours and column 16 as minutes, so 2
            ' and 15 add 135.
            table_syukei(loop_1, 6) = table_syukei(loop_1, 6) + Val(.table_syushi(loop_2, 15)) * 60 + Val(.table_syushi(loop_2, 16))
            For count = 3 To 5
                If Math.Abs(table_syukei(loop_1, count)) > graph_max Then
                    graph_max = Math.Abs(table_syukei(loop_1, count))
                End If
            Next
            ' Totals slots 1-4 mirror columns 3-6 and are not reset here; syukei_table_clear
            ' resets them.
            table_syukei_goukei(1) = table_syukei_goukei(1) + syushi
            table_syukei_goukei(2) = table_syukei_goukei(2) + syunyu
            table_syukei_goukei(3) = table_syukei_goukei(3) + syunyu - syushi
            table_syukei_goukei(4) = table_syukei_goukei(4) + Val(.table_syushi(loop_2, 15)) * 60 + Val(.table_syushi(loop_2, 16))
            For count = 1 To 3
                If Math.Abs(table_syukei_goukei(count)) > graph_max Then
                    graph_max = Math.Abs(table_syukei_goukei(count))
                End If
            Next

        End With

    End Sub
    ''' <summary>
    ''' Returns one more than the integer part of the rate: 3.2 gives 4, 3.0 also gives 4, and -0.5
    ''' gives 0 because Int rounds down.
    ''' </summary>
    Private Sub rate_keisan(ByRef graph_rate As Integer, ByRef wrk_graph_rate As Double)
        graph_rate = Int(wrk_graph_rate) + 1
    End Sub

    ''' <summary>
    ''' Writes table row syukei_hyouji_cnt into display line loop_syushi, so the caller chooses the
    ''' row through that field. The format #,0 adds thousands separators and drops decimals.
    ''' </summary>
    Private Sub kingaku_hyouji(ByRef loop_syushi As Integer)

        Dim edit_string As String

        edit_string = "#,0"
        textbox_shisyutsu(loop_syushi).Text = table_syukei(syukei_hyouji_cnt, 3).ToString(edit_string)
        textbox_syunyu(loop_syushi).Text = table_syukei(syukei_hyouji_cnt, 4).ToString(edit_string)
        If table_syukei(syukei_hyouji_cnt, 5) < 0 Then
            textbox_syushi(loop_syushi).ForeColor = Color.Red
        Else
            textbox_syushi(loop_syushi).ForeColor = SystemColors.WindowText
        End If
        textbox_syushi(loop_syushi).Text = table_syukei(syukei_hyouji_cnt, 5).ToString(edit_string)

        ' The ratio is column 4 over column 3 times 10, rounded, e.g. 15000 over 10000 gives 15;
        ' it is left blank when column 3 is 0.
        If table_syukei(syukei_hyouji_cnt, 3) = 0 Then
            textbox_warisu(loop_syushi).Text = ""
        Else
            textbox_warisu(loop_syushi).Text = Math.Round(table_syukei(syukei_hyouji_cnt, 4) / table_syukei(syukei_hyouji_cnt, 3) * 10).ToString(edit_string)
        End If

        ' The per-hour figure is column 5 over column 6 minutes times 60, e.g. 3000 over 90
        ' minutes gives 2000. The colour is chosen before the zero-minute test below.
        If Val(Math.Round(table_syukei(syukei_hyouji_cnt, 5) / table_syukei(syukei_hyouji_cnt, 6) * 60)) < 0 Then
            textbox_jikyu(loop_syushi).ForeColor = Color.Red
        Else
            textbox_jikyu(loop_syushi).ForeColor = SystemColors.WindowText
        End If

        If table_syukei(syukei_hyouji_cnt, 6) = 0 Then
            textbox_jikyu(loop_syushi).Text = ""
        Else
            textbox_jikyu(loop_syushi).Text = Math.Round(table_syukei(syukei_hyouji_cnt, 5) / table_syukei(syukei_hyouji_cnt, 6) * 60).ToString(edit_string)
        End If

        ' Minutes are split into whole hours and the remainder, e.g. 135 shows 2 and 15.
        textbox_kadoujikan_jikan(loop_syushi).Text = Math.Floor(table_syukei(syukei_hyouji_cnt, 6) / 60).ToString(edit_string)
        textbox_kadoujikan_fun(loop_syushi).Text = (Math.Floor(table_syukei(syukei_hyouji_cnt, 6)) - Math.Floor(table_syukei(syukei_hyouji_cnt, 6) / 60) * 60).ToString(edit_string)


    End Sub

    ''' <summary>
    ''' Formats the totals the same way kingaku_hyouji formats a row, with slots 1-4 in place of
    ''' columns 3-6.
    ''' </summary>
    Private Sub kingaku_goukei_hyouji()

        Dim edit_string As String

        edit_string = "#,0"
        TextBox_shisyutsu_goukei.Text = table_syukei_goukei(1).ToString(edit_string)
        TextBox_syunyu_goukei.Text = table_syukei_goukei(2).ToString(edit_string)
        If table_syukei_goukei(3) < 0 Then
            TextBox_syushi_goukei.ForeColor = Color.Red
        Else
            TextBox_syushi_goukei.ForeColor = SystemColors.WindowText
        End If
        TextBox_syushi_goukei.Text = table_syukei_goukei(3).ToString(edit_string)
        ' Total minutes are split into hours and the remainder, e.g. 605 shows 10 and 5.
        TextBox_kadoujikan_jikan_goukei.Text = Math.Floor(table_syukei_goukei(4) / 60).ToString(edit_string)
        TextBox_kadoujikan_fun_goukei.Text = (Math.Floor(table_syukei_goukei(4)) - Math.Floor(table_syukei_goukei(4) / 60) * 60).ToString(edit_string)
        If Val(Math.Round(table_syukei_goukei(3) / table_syukei_goukei(4) * 60)) < 0 Then
            TextBox_jikyu_goukei.ForeColor = Color.Red
        Else
            TextBox_jikyu_goukei.ForeColor = SystemColors.WindowText
        End If
        If table_syukei_goukei(4) = 0 Then
            TextBox_jikyu_goukei.Text = ""
        Else
            ' Slot 3 per hour of slot 4 minutes, e.g. -1500 over 120 minutes gives -750, which is
            ' drawn red by the test above.
            TextBox_jikyu_goukei.Text = Math.Round(table_syukei_goukei(3) / table_syukei_goukei(4) * 60).ToString(edit_string)
        End If
        If table_syukei_goukei(1) = 0 Then
            TextBox_warisu_goukei.Text = ""
        Else
            ' Slot 2 over slot 1 times 10, rounded, e.g. 9000 over 12000 gives 7.5, which rounds
            ' to even and shows 8; it is left blank when slot 1 is 0.
            TextBox_warisu_goukei.Text = Math.Round(table_syukei_goukei(2) / table_syukei_goukei(1) * 10).ToString(edit_string)
        End If

    End Sub

End Class
