' Groups the records of syushi_nyuryoku.table_syushi by store, by machine, by store and machine,
' or by store and machine category, then shows 20 groups per page as text rows and as a bar chart.
' Each aggregation routine filters the records by status, date range, income/expense category and
' kashidama. It accumulates each group through syushi_syukei_keisan, sorts the groups using
' fixed-width string keys, and calls its matching _hyouji routine. The display routines share
' syukei_hyouji_cnt with the paging: it must hold the index just before the first row to show, and
' each display call advances it by 20. Every display routine begins with graph_line, which wipes
' graph_syukei2, so the bars are always drawn over a fresh grid.
Partial Public Class syushi_syukei
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws one row's bars inside a 21 px band. Expense grows left from the centre line at x=100
    ''' and income grows right. The balance sits on the lower 9 px strip and goes right when it is
    ''' non-negative, left when it is negative. Width is amount/100/graph_rate, so 100 px (half the
    ''' chart) stands for graph_rate*10000; for example, 15000 with graph_rate 2 gives 75 px. It
    ''' reads the table_syukei row at syukei_hyouji_cnt, so the caller must set that index first.
    ''' </summary>
    Private Sub graph_hyouji(ByRef loop_syushi As Integer, ByRef graph_rate As Integer)
        Dim graph_width As Integer
        Dim graph_top As Integer
        '出金グラフ表示 
        graph_width = table_syukei(syukei_hyouji_cnt, 3) / 100 / graph_rate
        ' Row 1 starts at y=0, row 2 at 21, and row 20 at 399, which leaves y=420 free for the
        ' total row.
        graph_top = (loop_syushi - 1) * 21
        graph_syukei2.FillRectangle(Brushes.LightPink, 100 - graph_width, 0 + graph_top, graph_width, 9)
        graph_syukei2.DrawRectangle(Pens.DeepPink, 100 - graph_width, 0 + graph_top, graph_width, 9)
        '入金グラフ表示 
        graph_width = table_syukei(syukei_hyouji_cnt, 4) / 100 / graph_rate
        graph_top = (loop_syushi - 1) * 21
        graph_syukei2.FillRectangle(Brushes.LightBlue, 100, 0 + graph_top, graph_width, 9)
        graph_syukei2.DrawRectangle(Pens.Blue, 100, 0 + graph_top, graph_width, 9)
        '収支グラフ表示
        graph_width = Math.Abs(table_syukei(syukei_hyouji_cnt, 5) / 100 / graph_rate)
        graph_top = (loop_syushi - 1) * 21
        If table_syukei(syukei_hyouji_cnt, 5) >= 0 Then
            graph_syukei2.FillRectangle(Brushes.LightGreen, 100, 10 + graph_top, graph_width, 9)
            graph_syukei2.DrawRectangle(Pens.Green, 100, 10 + graph_top, graph_width, 9)
        Else
            ' For a negative balance the bar starts width pixels left of centre, so its right edge
            ' lands on x=100.
            graph_syukei2.FillRectangle(Brushes.LightGreen, 100 - graph_width, 10 + graph_top, graph_width, 9)
            graph_syukei2.DrawRectangle(Pens.Green, 100 - graph_width, 10 + graph_top, graph_width, 9)
        End If
    End Sub
    ''' <summary>
    ''' Draws the same three bars as graph_hyouji, but for the totals in table_syukei_goukei (1
    ''' expense, 2 income, 3 balance). They go in a fixed 21st band at y=420, below the 20 page
    ''' rows.
    ''' </summary>
    Private Sub graph_goukei_hyouji(ByRef graph_rate As Integer)
        Dim graph_width As Integer
        Dim graph_top As Integer
        '出金グラフ表示 
        graph_width = table_syukei_goukei(1) / 100 / graph_rate
        graph_top = 420
        graph_syukei2.FillRectangle(Brushes.LightPink, 100 - graph_width, 0 + graph_top, graph_width, 9)
        graph_syukei2.DrawRectangle(Pens.DeepPink, 100 - graph_width, 0 + graph_top, graph_width, 9)
        '入金グラフ表示 
        graph_width = table_syukei_goukei(2) / 100 / graph_rate
        graph_top = 420
        graph_syukei2.FillRectangle(Brushes.LightBlue, 100, 0 + graph_top, graph_width, 9)
        graph_syukei2.DrawRectangle(Pens.Blue, 100, 0 + graph_top, graph_width, 9)
        '収支グラフ表示
        graph_width = Math.Abs(table_syukei_goukei(3) / 100 / graph_rate)
        graph_top = 420
        If table_syukei_goukei(3) >= 0 Then
            graph_syukei2.FillRectangle(Brushes.LightGreen, 100, 10 + graph_top, graph_width, 9)
            graph_syukei2.DrawRectangle(Pens.Green, 100, 10 + graph_top, graph_width, 9)
        Else
            graph_syukei2.FillRectangle(Brushes.LightGreen, 100 - graph_width, 10 + graph_top, graph_width, 9)
            graph_syukei2.DrawRectangle(Pens.Green, 100 - graph_width, 10 + graph_top, graph_width, 9)
        End If
    End Sub
    ''' <summary>
    ''' Clears the chart to white and draws the grid: dotted lines every 10 px, light blue lines at
    ''' 50, 100 and 150, a blue centre axis at 100, a blue separator under each of the 20 bands, and
    ''' a 199x440 border. It must run before any bars, because Clear wipes everything already drawn.
    ''' </summary>
    Private Sub graph_line()
        Dim dot_pen As New Pen(Color.LightBlue, 1)
        Dim x As Integer
        ' One unit on and one unit off, which gives a dotted line.
        Dim dotted As Single() = {1, 1, 1, 1}

        dot_pen.DashPattern = dotted
        graph_syukei2.Clear(Color.White)
        For x = 1 To 20
            graph_syukei2.DrawLine(dot_pen, x * 10, 0, x * 10, 440)
        Next

        For x = 1 To 3
            graph_syukei2.DrawLine(Pens.LightBlue, x * 50, 0, x * 50, 440)
        Next

        graph_syukei2.DrawLine(Pens.Blue, 100, 0, 100, 440)
        For x = 1 To 20
            ' x*21-1 yields y=20, 41, ... 419, the last pixel of each band, just below the balance
            ' bar that ends at offset 19.
            graph_syukei2.DrawLine(Pens.Blue, 0, x * 21 - 1, 199, x * 21 - 1)
        Next
        graph_syukei2.DrawRectangle(Pens.Blue, 0, 0, 199, 440)
        ' This pen is created locally, so it is disposed here; the shared Pens and Brushes are not
        ' disposed.
        dot_pen.Dispose()
    End Sub


    'データ店別集計処理    
    Private Sub syushi_syukei_misebetsu_hyouji()
        ' Shows one page of store groups: the store name, blank machine columns, amounts through
        ' kingaku_hyouji, and bars through graph_hyouji, followed by the total row.
        Dim loop_syushi As Integer
        Dim max_kensu As Integer
        Dim estimate_rate As Double

        graph_line()
        ' graph_max / 10000 expresses the largest amount in units of 10000, the amount one scale
        ' step covers; rate_keisan receives this value with max_kensu starting at 1.
        estimate_rate = graph_max / 10000
        max_kensu = 1
        ' Whatever max_kensu holds after this call is the divisor for every bar. Times 10000, it
        ' is also the value printed as the half-chart label.
        Call rate_keisan(max_kensu, estimate_rate)
        For loop_syushi = 1 To 20
            ' The counter is incremented before use, so a start value of 0 shows groups 1 to 20.
            ' After the loop it has advanced by 20, even past syukei_cnt.
            syukei_hyouji_cnt = syukei_hyouji_cnt + 1
            If (syukei_hyouji_cnt <= syukei_cnt) Then
                ' Column 1 of the group is the store number, used as the row index into
                ' table_mise; column 2 of that row is displayed.
                textbox_mise(loop_syushi).Text = syushi_nyuryoku.table_mise(table_syukei(syukei_hyouji_cnt, 1), 2)
                textbox_kisyu(loop_syushi).Text = ""
                textbox_kisyukubun(loop_syushi).Text = ""
                Call kingaku_hyouji(loop_syushi)
                Call graph_hyouji(loop_syushi, max_kensu)
            Else
                ' Rows past the last group are blanked, so a short final page keeps no stale
                ' values.
                Call hyouji_clear(loop_syushi)
            End If
        Next
        Call kingaku_goukei_hyouji()
        Call graph_goukei_hyouji(max_kensu)
        ' The centre axis is redrawn after the bars, which paint over it, and this time it runs
        ' one pixel further, to 441.
        graph_syukei2.DrawLine(Pens.Blue, 100, 0, 100, 441)

        Dim fmt As String = "#,0"
        ' For example, max_kensu 3 prints "30,000", the amount that fills one half of the chart.
        Label_graph_max.Text = (max_kensu * 10000).ToString(fmt)
        ' Reassigning the image makes the picture box show the finished drawing.
        PictureBox_syukei.Image = graph_syukei1
        Label_msg.Text = "店別集計完了"
        ' Refresh repaints the label at once instead of waiting for the message loop.
        Label_msg.Refresh()
    End Sub
    'データ機種別集計処理    
    Private Sub syushi_syukei_kisyubetsu()
        ' Groups the records by machine number (column 9) into table_syukei and sorts the groups
        ' by that number. It then resets paging and shows the first page; if no group results, it
        ' also raises a notice dialog.
        Dim loop_syushi As Integer
        Dim loop_syukei As Integer
        Dim loop_cnt As Integer
        Dim sort_tbl() As String
        Dim set_tbl1 As String
        Dim set_tbl2 As String
        Dim wrk_cnt As Integer
        Dim wrk_tbl(,) As Long
        Dim data_cnt As Integer

        Label_msg.Text = "機種別集計開始"
        ' Refreshing here makes the start message visible before the long record loop runs.
        Label_msg.Refresh()
        ' The counters and graph_max start from zero, and syukei_table_clear then empties the
        ' group table.
        syukei_cnt = 0
        graph_max = 0
        wrk_cnt = 0

        ' Here loop_syukei serves as a first-record flag: 1 means no group exists yet, so the
        ' first match opens group 1 without a search.
        loop_syukei = 1

        Call syukei_table_clear()
        With syushi_nyuryoku
            For loop_syushi = 1 To .syushi_kensu_max
                ' Only records whose column 2 evaluates to 0 are counted.
                If Val(.table_syushi(loop_syushi, 2)) = 0 Then
                    ' Columns 3-5 combine as year*10000+month*100+day, so a plain integer
                    ' comparison with hiduke_start and hiduke_end follows calendar order.
                    data_cnt = Val(.table_syushi(loop_syushi, 3)) * 10000 + Val(.table_syushi(loop_syushi, 4)) * 100 + Val(.table_syushi(loop_syushi, 5))
                    If (data_cnt >= hiduke_start) And (data_cnt <= hiduke_end) Then
                        ' A syushikubun_bangou of 0 accepts every category; any other value must
                        ' match column 7.
                        If (syushikubun_bangou = 0) Or (Val(.table_syushi(loop_syushi, 7)) = syushikubun_bangou) Then
                            ' In the same way, kashidama_pointer 0 accepts all records; otherwise
                            ' column 19 must equal the selected table_kashidama entry.
                            If (kashidama_pointer = 0) Or (.table_syushi(loop_syushi, 19) = .table_kashidama(kashidama_pointer)) Then
                                If loop_syukei = 1 Then
                                    loop_syukei = 0
                                    syukei_cnt = syukei_cnt + 1
                                    table_syukei(syukei_cnt, 2) = Val((.table_syushi(loop_syushi, 9)))
                                    ' syushi_syukei_keisan receives the group row and the record
                                    ' index; every amount in a group arrives through this call.
                                    Call syushi_syukei_keisan(syukei_cnt, loop_syushi)
                                Else
                                    wrk_cnt = 0
                                    ' A linear search over the existing groups; a group with the
                                    ' same machine number absorbs the record.
                                    For loop_cnt = 1 To syukei_cnt
                                        If table_syukei(loop_cnt, 2) = Val(.table_syushi(loop_syushi, 9)) Then
                                            Call syushi_syukei_keisan(loop_cnt, loop_syushi)
                                            wrk_cnt = 1
                                            ' Setting the loop variable to its limit ends the For
                                            ' after this pass, so at most one group takes the
                                            ' record.
                                            loop_cnt = syukei_cnt
                                        End If
                                    Next
                                    ' When no group matched, a new group is opened as long as room
                                    ' remains under syukei_cnt_max.
                                    If wrk_cnt = 0 Then
                                        syukei_cnt = syukei_cnt + 1
                                        If syukei_cnt <= syukei_cnt_max Then
                                            table_syukei(syukei_cnt, 2) = Val(.table_syushi(loop_syushi, 9))
                                            Call syushi_syukei_keisan(syukei_cnt, loop_syushi)
                                        Else
                                            ' At the limit, the count is pinned to syukei_cnt_max
                                            ' and the record is left out of every group.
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
        ' The sort slots run from 0 to 10000; syukei_sort_clear fills them before the keys go into
        ' slots 1..syukei_cnt.
        ReDim sort_tbl(10000)
        Call syukei_sort_clear(sort_tbl)

        For loop_syushi = 1 To syukei_cnt
            ' Each key is the machine number right-aligned in 4 characters, followed by the group
            ' index in 4. For example, machine 12 in group 3 gives "  12   3", so string order
            ' follows numeric order and the index survives the sort.
            set_tbl1 = Strings.Right(Space(4) & Str(table_syukei(loop_syushi, 2)), 4)
            set_tbl2 = Strings.Right(Space(4) & Str(loop_syushi), 4)
            sort_tbl(loop_syushi) = set_tbl1 & set_tbl2
        Next

        ' After sorting, the keys are read from the top end of the array, which relies on the
        ' entries left by syukei_sort_clear sorting ahead of them.
        Array.Sort(sort_tbl)
        ReDim wrk_tbl(10000, 6)
        wrk_cnt = 0

        Call wrk_table_syukei_clear(wrk_tbl)
        ' The last syukei_cnt slots hold the sorted keys in ascending order; for three groups
        ' these are slots 9998-10000.
        For loop_syushi = 10000 - syukei_cnt + 1 To 10000
            ' The trailing 4 characters give back the group's original row in table_syukei.
            loop_cnt = Val(Strings.Right(sort_tbl(loop_syushi), 4))
            wrk_cnt = wrk_cnt + 1
            For loop_syukei = 1 To 6
                ' All six columns are copied, so each group's amounts move together with its key.
                wrk_tbl(wrk_cnt, loop_syukei) = table_syukei(loop_cnt, loop_syukei)
            Next
        Next

        ' table_syukei_clear receives both tables; the display below then reads table_syukei from
        ' row 1.
        Call table_syukei_clear(table_syukei, wrk_tbl)
        ' Setting this to 0 makes the first display call start at group 1, with the scroll bar
        ' back at the top and its range sized by the group count.
        syukei_hyouji_cnt = 0
        VScrollBar_syukei.Value = 0
        VScrollBar_syukei.Maximum = syukei_cnt + 8
        Label_taisyoukensu2.Text = syukei_cnt.ToString()
        ' The display runs even when there are no groups, so the rows are blanked and the empty
        ' grid is drawn before the notice appears.
        Call syushi_syukei_kisyubetsu_hyouji()
        If syukei_cnt = 0 Then
            With syushi_nyuryoku
                ' These syushi_nyuryoku fields are filled before msgbox_okonly is shown. x and y
                ' centre the 300x150 box on this form by subtracting half its width (150) and half
                ' its height (75) from the form's centre.
                .msgbox_title = My.Resources.title_msg & "　収支集計"
                .msgbox_msg = "対象の収支データは件数0件です"
                .msgbox_x = (Me.Left + Math.Round(Me.Width / 2)) - 150
                .msgbox_y = (Me.Top + Math.Round(Me.Height / 2)) - 75
                .msgbox_width = 300
                .msgbox_height = 150
                .msgbox_no = 0
            End With
            Dim msgbox_dialog As New msgbox_okonly
            msgbox_dialog.ShowDialog(Me)
            ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
            ' explicitly here.
            msgbox_dialog.Dispose()
        End If

    End Sub

    'データ機種別集計処理    
    Private Sub syushi_syukei_kisyubetsu_hyouji()
        ' Shows one page of machine groups: the machine name, a category colour and label, then
        ' amounts and bars, with the store column left blank.
        Dim loop_syushi As Integer
        Dim max_kensu As Integer
        Dim estimate_rate As Double

        graph_line()
        estimate_rate = graph_max / 10000
        max_kensu = 1
        Call rate_keisan(max_kensu, estimate_rate)

        With syushi_nyuryoku
            For loop_syushi = 1 To 20
                syukei_hyouji_cnt = syukei_hyouji_cnt + 1
                If (syukei_hyouji_cnt <= syukei_cnt) Then
                    textbox_mise(loop_syushi).Text = ""
                    ' Group column 2 is the machine number, used as the row index into
                    ' table_kisyu; column 2 of that row is displayed.
                    textbox_kisyu(loop_syushi).Text = .table_kisyu(table_syukei(syukei_hyouji_cnt, 2), 2)
                    ' The category is column 55 of the table_kisyu row named by column 1 of the
                    ' machine's own row. A category of 1 colours the text aqua, 2 lime, and
                    ' anything else the system text colour.
                    Select Case (Val(.table_kisyu(.table_kisyu(table_syukei(syukei_hyouji_cnt, 2), 1), 55)))
                        Case 1
                            textbox_kisyukubun(loop_syushi).ForeColor = Color.Aqua
                        Case 2
                            textbox_kisyukubun(loop_syushi).ForeColor = Color.Lime
                        Case Else
                            textbox_kisyukubun(loop_syushi).ForeColor = SystemColors.WindowText
                    End Select

                    ' The label is the table_control entry at category + 20; for example, category
                    ' 2 reads table_control(22).
                    textbox_kisyukubun(loop_syushi).Text = .table_control(Val(.table_kisyu(.table_kisyu(table_syukei(syukei_hyouji_cnt, 2), 1), 55)) + 20)
                    Call kingaku_hyouji(loop_syushi)
                    Call graph_hyouji(loop_syushi, max_kensu)
                Else
                    Call hyouji_clear(loop_syushi)
                End If
            Next
        End With
        Call kingaku_goukei_hyouji()
        Call graph_goukei_hyouji(max_kensu)
        graph_syukei2.DrawLine(Pens.Blue, 100, 0, 100, 441)

        Dim fmt As String = "#,0"
        Label_graph_max.Text = (max_kensu * 10000).ToString(fmt)
        PictureBox_syukei.Image = graph_syukei1
        Label_msg.Text = "機種別集計完了"
        Label_msg.Refresh()
    End Sub

    'データ店別機種別集計処理    
    Private Sub syushi_syukei_misebetsukisyubetsu()
        ' Groups the records by the pair of store (column 8) and machine (column 9). Filtering,
        ' the group cap, sorting and paging work as in the machine grouping.
        Dim loop_syushi As Integer
        Dim loop_syukei As Integer
        Dim loop_cnt As Integer
        Dim sort_tbl() As String
        Dim set_tbl1 As String
        Dim set_tbl2 As String
        Dim set_tbl3 As String
        Dim wrk_cnt As Integer
        Dim wrk_tbl(,) As Long
        Dim data_cnt As Integer

        Label_msg.Text = "店別機種別集計開始"
        Label_msg.Refresh()
        syukei_cnt = 0
        graph_max = 0
        wrk_cnt = 0

        loop_syukei = 1

        Call syukei_table_clear()
        With syushi_nyuryoku
            For loop_syushi = 1 To .syushi_kensu_max
                If Val(.table_syushi(loop_syushi, 2)) = 0 Then
                    data_cnt = Val(.table_syushi(loop_syushi, 3)) * 10000 + Val(.table_syushi(loop_syushi, 4)) * 100 + Val(.table_syushi(loop_syushi, 5))
                    If (data_cnt >= hiduke_start) And (data_cnt <= hiduke_end) Then
                        If (syushikubun_bangou = 0) Or (Val(.table_syushi(loop_syushi, 7)) = syushikubun_bangou) Then
                            If (kashidama_pointer = 0) Or (.table_syushi(loop_syushi, 19) = .table_kashidama(kashidama_pointer)) Then
                                If loop_syukei = 1 Then
                                    loop_syukei = 0
                                    syukei_cnt = syukei_cnt + 1
                                    table_syukei(syukei_cnt, 1) = Val(.table_syushi(loop_syushi, 8))
                                    table_syukei(syukei_cnt, 2) = Val((.table_syushi(loop_syushi, 9)))
                                    Call syushi_syukei_keisan(syukei_cnt, loop_syushi)
                                Else
                                    wrk_cnt = 0
                                    For loop_cnt = 1 To syukei_cnt
                                        ' Both store and machine must match; AndAlso skips the
                                        ' machine test when the store already differs.
                                        If table_syukei(loop_cnt, 1) = Val(.table_syushi(loop_syushi, 8)) AndAlso table_syukei(loop_cnt, 2) = Val(.table_syushi(loop_syushi, 9)) Then
                                            Call syushi_syukei_keisan(loop_cnt, loop_syushi)
                                            wrk_cnt = 1
                                            loop_cnt = syukei_cnt
                                        End If
                                    Next
                                    If wrk_cnt = 0 Then
                                        syukei_cnt = syukei_cnt + 1
                                        If syukei_cnt <= syukei_cnt_max Then
                                            table_syukei(syukei_cnt, 1) = Val(.table_syushi(loop_syushi, 8))
                                            table_syukei(syukei_cnt, 2) = Val(.table_syushi(loop_syushi, 9))
                                            Call syushi_syukei_keisan(syukei_cnt, loop_syushi)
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
        ReDim sort_tbl(10000)
        Call syukei_sort_clear(sort_tbl)

        For loop_syushi = 1 To syukei_cnt
            ' The key is the store, the machine and the group index, 4 characters each, so groups
            ' sort by store first and then by machine within a store. For example, store 5,
            ' machine 12, group 1 gives "   5  12   1".
            set_tbl1 = Strings.Right(Space(4) & Str(table_syukei(loop_syushi, 1)), 4)
            set_tbl2 = Strings.Right(Space(4) & Str(table_syukei(loop_syushi, 2)), 4)
            set_tbl3 = Strings.Right(Space(4) & Str(loop_syushi), 4)
            sort_tbl(loop_syushi) = set_tbl1 & set_tbl2 & set_tbl3
        Next

        Array.Sort(sort_tbl)
        ReDim wrk_tbl(10000, 6)
        wrk_cnt = 0

        Call wrk_table_syukei_clear(wrk_tbl)
        For loop_syushi = 10000 - syukei_cnt + 1 To 10000
            loop_cnt = Val(Strings.Right(sort_tbl(loop_syushi), 4))
            wrk_cnt = wrk_cnt + 1
            For loop_syukei = 1 To 6
                wrk_tbl(wrk_cnt, loop_syukei) = table_syukei(loop_cnt, loop_syukei)
            Next
        Next

        Call table_syukei_clear(table_syukei, wrk_tbl)
        syukei_hyouji_cnt = 0
        VScrollBar_syukei.Value = 0
        VScrollBar_syukei.Maximum = syukei_cnt + 8
        Label_taisyoukensu2.Text = syukei_cnt.ToString()
        ' Paging was reset just above, so this shows groups 1 to 20.
        Call syushi_syukei_misebetsukisyubetsu_hyouji()
        If syukei_cnt = 0 Then
            With syushi_nyuryoku
                .msgbox_title = My.Resources.title_msg & "　収支集計"
                .msgbox_msg = "対象の収支データは件数0件です"
                .msgbox_x = (Me.Left + Math.Round(Me.Width / 2)) - 150
                .msgbox_y = (Me.Top + Math.Round(Me.Height / 2)) - 75
                .msgbox_width = 300
                .msgbox_height = 150
                .msgbox_no = 0
            End With
            Dim msgbox_dialog As New msgbox_okonly
            msgbox_dialog.ShowDialog(Me)
            msgbox_dialog.Dispose()
        End If

    End Sub
    'データ集計処理表示(店別機種別)    
    Private Sub syushi_syukei_misebetsukisyubetsu_hyouji()
        ' Shows one page of store-and-machine groups. It fills both the store and machine columns,
        ' and it takes the category the same way as the machine view.
        Dim loop_syushi As Integer
        Dim max_kensu As Integer
        Dim estimate_rate As Double

        graph_line()
        estimate_rate = graph_max / 10000
        max_kensu = 1
        Call rate_keisan(max_kensu, estimate_rate)
        With syushi_nyuryoku
            For loop_syushi = 1 To 20
                syukei_hyouji_cnt = syukei_hyouji_cnt + 1
                If (syukei_hyouji_cnt <= syukei_cnt) Then
                    textbox_mise(loop_syushi).Text = .table_mise(table_syukei(syukei_hyouji_cnt, 1), 2)
                    textbox_kisyu(loop_syushi).Text = .table_kisyu(table_syukei(syukei_hyouji_cnt, 2), 2)
                    Select Case (Val(.table_kisyu(.table_kisyu(table_syukei(syukei_hyouji_cnt, 2), 1), 55)))
                        Case 1
                            textbox_kisyukubun(loop_syushi).ForeColor = Color.Aqua
                        Case 2
                            textbox_kisyukubun(loop_syushi).ForeColor = Color.Lime
                        Case Else
                            textbox_kisyukubun(loop_syushi).ForeColor = SystemColors.WindowText
                    End Select
                    textbox_kisyukubun(loop_syushi).Text = .table_control(Val(.table_kisyu(.table_kisyu(table_syukei(syukei_hyouji_cnt, 2), 1), 55)) + 20)
                    Call kingaku_hyouji(loop_syushi)
                    Call graph_hyouji(loop_syushi, max_kensu)
                Else
                    Call hyouji_clear(loop_syushi)
                End If
            Next
        End With
        Call kingaku_goukei_hyouji()
        Call graph_goukei_hyouji(max_kensu)
        graph_syukei2.DrawLine(Pens.Blue, 100, 0, 100, 441)

        Dim fmt As String = "#,0"
        Label_graph_max.Text = (max_kensu * 10000).ToString(fmt)
        PictureBox_syukei.Image = graph_syukei1
        Label_msg.Text = "店別機種別集計完了"
        Label_msg.Refresh()
    End Sub
    'データ機店別機種区分別集計処理    
    Private Sub syushi_syukei_misebetsukisyukubunbetsu()
        ' Groups the records by store (column 8) and by machine category, which is column 55 of
        ' table_kisyu at the record's machine number.
        Dim loop_syushi As Integer
        Dim loop_syukei As Integer
        Dim loop_cnt As Integer
        Dim sort_tbl() As String
        Dim set_tbl1 As String
        Dim set_tbl2 As String
        Dim set_tbl3 As String
        Dim wrk_cnt As Integer
        Dim wrk_tbl(,) As Long
        Dim data_cnt As Integer

        Label_msg.Text = "店別機種区分別集計開始"
        Label_msg.Refresh()
        syukei_cnt = 0
        graph_max = 0
        wrk_cnt = 0

        loop_syukei = 1

        Call syukei_table_clear()
        With syushi_nyuryoku
            For loop_syushi = 1 To .syushi_kensu_max
                If Val(.table_syushi(loop_syushi, 2)) = 0 Then
                    data_cnt = Val(.table_syushi(loop_syushi, 3)) * 10000 + Val(.table_syushi(loop_syushi, 4)) * 100 + Val(.table_syushi(loop_syushi, 5))
                    If (data_cnt >= hiduke_start) And (data_cnt <= hiduke_end) Then
                        If (syushikubun_bangou = 0) Or (Val(.table_syushi(loop_syushi, 7)) = syushikubun_bangou) Then
                            If (kashidama_pointer = 0) Or (.table_syushi(loop_syushi, 19) = .table_kashidama(kashidama_pointer)) Then
                                If loop_syukei = 1 Then
                                    loop_syukei = 0
                                    syukei_cnt = syukei_cnt + 1
                                    table_syukei(syukei_cnt, 1) = Val(.table_syushi(loop_syushi, 8))
                                    ' The category is read directly from the machine's own row,
                                    ' column 55, and stored in group column 2 in place of a
                                    ' machine number.
                                    table_syukei(syukei_cnt, 2) = Val(.table_kisyu(Val(.table_syushi(loop_syushi, 9)), 55))
                                    Call syushi_syukei_keisan(syukei_cnt, loop_syushi)
                                Else
                                    wrk_cnt = 0
                                    For loop_cnt = 1 To syukei_cnt
                                        ' A group matches only when both the store and the
                                        ' category are equal.
                                        If table_syukei(loop_cnt, 1) = Val(.table_syushi(loop_syushi, 8)) AndAlso table_syukei(loop_cnt, 2) = Val(.table_kisyu(Val(.table_syushi(loop_syushi, 9)), 55)) Then
                                            Call syushi_syukei_keisan(loop_cnt, loop_syushi)
                                            wrk_cnt = 1
                                            loop_cnt = syukei_cnt
                                        End If
                                    Next
                                    If wrk_cnt = 0 Then
                                        syukei_cnt = syukei_cnt + 1
                                        If syukei_cnt <= syukei_cnt_max Then
                                            table_syukei(syukei_cnt, 1) = Val(.table_syushi(loop_syushi, 8))
                                            table_syukei(syukei_cnt, 2) = Val(.table_kisyu(Val(.table_syushi(loop_syushi, 9)), 55))
                                            Call syushi_syukei_keisan(syukei_cnt, loop_syushi)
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
        ReDim sort_tbl(10000)
        Call syukei_sort_clear(sort_tbl)

        For loop_syushi = 1 To syukei_cnt
            ' The sort key is store, category and group index, 4 characters each, so categories
            ' are ordered within each store.
            set_tbl1 = Strings.Right(Space(4) & Str(table_syukei(loop_syushi, 1)), 4)
            set_tbl2 = Strings.Right(Space(4) & Str(table_syukei(loop_syushi, 2)), 4)
            set_tbl3 = Strings.Right(Space(4) & Str(loop_syushi), 4)
            sort_tbl(loop_syushi) = set_tbl1 & set_tbl2 & set_tbl3
        Next

        Array.Sort(sort_tbl)
        ReDim wrk_tbl(10000, 6)
        wrk_cnt = 0

        Call wrk_table_syukei_clear(wrk_tbl)
        For loop_syushi = 10000 - syukei_cnt + 1 To 10000
            loop_cnt = Val(Strings.Right(sort_tbl(loop_syushi), 4))
            wrk_cnt = wrk_cnt + 1
            For loop_syukei = 1 To 6
                wrk_tbl(wrk_cnt, loop_syukei) = table_syukei(loop_cnt, loop_syukei)
            Next
        Next

        Call table_syukei_clear(table_syukei, wrk_tbl)
        syukei_hyouji_cnt = 0
        VScrollBar_syukei.Value = 0
        VScrollBar_syukei.Maximum = syukei_cnt + 8
        Label_taisyoukensu2.Text = syukei_cnt.ToString()
        Call syushi_syukei_misebetsukisyukubunbetsu_hyouji()
        If syukei_cnt = 0 Then
            With syushi_nyuryoku
                .msgbox_title = My.Resources.title_msg & "　収支集計"
                .msgbox_msg = "対象の収支データは件数0件です"
                .msgbox_x = (Me.Left + Math.Round(Me.Width / 2)) - 150
                .msgbox_y = (Me.Top + Math.Round(Me.Height / 2)) - 75
                .msgbox_width = 300
                .msgbox_height = 150
                .msgbox_no = 0
            End With
            Dim msgbox_dialog As New msgbox_okonly
            msgbox_dialog.ShowDialog(Me)
            msgbox_dialog.Dispose()
        End If

    End Sub
    'データ集計処理表示(店別機種区分別)    
    Private Sub syushi_syukei_misebetsukisyukubunbetsu_hyouji()
        ' Shows one page of store-and-category groups. The machine column stays blank, and the
        ' category held in group column 2 drives the colour and the label directly.
        Dim loop_syushi As Integer
        Dim max_kensu As Integer
        Dim estimate_rate As Double

        graph_line()
        estimate_rate = graph_max / 10000
        max_kensu = 1
        Call rate_keisan(max_kensu, estimate_rate)
        For loop_syushi = 1 To 20
            syukei_hyouji_cnt = syukei_hyouji_cnt + 1
            If (syukei_hyouji_cnt <= syukei_cnt) Then
                textbox_mise(loop_syushi).Text = syushi_nyuryoku.table_mise(table_syukei(syukei_hyouji_cnt, 1), 2)
                textbox_kisyu(loop_syushi).Text = ""
                ' This uses the same colour mapping as the other views (1 aqua, 2 lime), but reads
                ' the category straight from the group with no table_kisyu lookup.
                Select Case (table_syukei(syukei_hyouji_cnt, 2))
                    Case 1
                        textbox_kisyukubun(loop_syushi).ForeColor = Color.Aqua
                    Case 2
                        textbox_kisyukubun(loop_syushi).ForeColor = Color.Lime
                    Case Else
                        textbox_kisyukubun(loop_syushi).ForeColor = SystemColors.WindowText
                End Select

                ' For example, category 1 shows table_control(21).
                textbox_kisyukubun(loop_syushi).Text = syushi_nyuryoku.table_control(table_syukei(syukei_hyouji_cnt, 2) + 20)
                Call kingaku_hyouji(loop_syushi)
                Call graph_hyouji(loop_syushi, max_kensu)
            Else
                Call hyouji_clear(loop_syushi)
            End If
        Next
        Call kingaku_goukei_hyouji()
        Call graph_goukei_hyouji(max_kensu)
        graph_syukei2.DrawLine(Pens.Blue, 100, 0, 100, 441)

        Dim fmt As String = "#,0"
        Label_graph_max.Text = (max_kensu * 10000).ToString(fmt)
        PictureBox_syukei.Image = graph_syukei1
        Label_msg.Text = "店別機種区分別集計完了"
        Label_msg.Refresh()
    End Sub
    'データ集計処理表示クリア    
    Private Sub hyouji_clear(ByRef loop_syushi As Integer)
        ' Blanks all ten text boxes of one display row; the chart is left untouched.
        textbox_mise(loop_syushi).Text = ""
        textbox_kisyu(loop_syushi).Text = ""
        textbox_kisyukubun(loop_syushi).Text = ""
        textbox_shisyutsu(loop_syushi).Text = ""
        textbox_syunyu(loop_syushi).Text = ""
        textbox_syushi(loop_syushi).Text = ""
        textbox_kadoujikan_jikan(loop_syushi).Text = ""
        textbox_kadoujikan_fun(loop_syushi).Text = ""
        textbox_jikyu(loop_syushi).Text = ""
        textbox_warisu(loop_syushi).Text = ""
    End Sub
    '日付文字列 yyyymmdd 型をセット    
    Private Sub hiduke_set()

        ' Combines the chosen start and end parts into yyyymmdd-style integers, the same form the
        ' aggregation loops build from each record.
        hiduke_start = start_nen * 10000 + start_tsuki * 100 + start_hi
        hiduke_end = end_nen * 10000 + end_tsuki * 100 + end_hi
    End Sub
    '集計処理〜表示時のエラーチェック() 
    Private Sub syukei_check(ByRef err_flg As Integer)

        '日付の大小チェック
        Call hiduke_set()
        ' The bounds are recomputed first. When the start is after the end, this shows a notice,
        ' moves focus to the start date box and sets err_flg to 1. err_flg is only ever set to 1
        ' here, so the caller must pass it in as 0.
        If hiduke_start > hiduke_end Then
            With syushi_nyuryoku
                .msgbox_title = My.Resources.title_msg & My.Resources.syushisyukei_title_msg
                .msgbox_msg = My.Resources.hiduke_daisyouhikaku_check_msg
                ' This dialog is placed 200 px right of and below the form's corner rather than
                ' centred on the form.
                .msgbox_x = Me.Left + 200
                .msgbox_y = Me.Top + 200
                .msgbox_width = 300
                .msgbox_height = 150
                .msgbox_no = 0
            End With
            Dim msgbox_dialog As New msgbox_okonly
            msgbox_dialog.ShowDialog(Me)
            msgbox_dialog.Dispose()
            TextBox_start_hiduke.Select()
            err_flg = 1
        End If
    End Sub
    '表示領域クリア
    Private Sub hyouji_allclear()
        ' Resets the display to empty: all 20 rows and the total boxes are blanked, the counts and
        ' paging are zeroed, the scroll range becomes 0, and a bare grid is drawn and shown.
        Dim loop_syushi As Integer

        For loop_syushi = 1 To 20
            Call hyouji_clear(loop_syushi)
        Next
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
        ' This shows 0, because syukei_cnt was just cleared.
        Label_taisyoukensu2.Text = syukei_cnt
        Label_graph_max.Text = ""
        Call graph_line()
        PictureBox_syukei.Image = graph_syukei1
    End Sub

End Class
