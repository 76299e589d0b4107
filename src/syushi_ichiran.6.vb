' Draws the income/expense bar graph, switches the list among three views (収支, グラフ, その他), and
' opens the selection dialogs behind the filter boxes. Each view button runs the same chain:
' syukei_check, then ruikei_syukei, then hyouji_kirikae_clear to hide every view's controls, then
' its own controls are shown and ruikei_hyouji fills the 20 visible rows. The scroll bar only
' moves hyouji_pointer and refreshes those rows. The shared state is table_ruikei,
' table_ruikei_goukei, line_cnt, hyouji_pointer and graph_max, with the graph painted through
' graph_syukei_kankin2 and shown through graph_syukei_kankin1.
Partial Public Class syushi_ichiran
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Paints a 200-pixel-wide chart with its zero axis at x=100. Each 21-pixel row shows one
    ''' record: column 7 as a pink bar growing left from the axis and column 8 as a blue bar growing
    ''' right, both in the upper 9 pixels. Column 9 is a green bar in the lower half. Column 10 is
    ''' an orange line joined row to row, and the totals row is drawn at the bottom.
    ''' </summary>
    Private Sub graph_hyouji()
        Dim pen1 As Pen
        Dim pattern(3) As Single
        Dim loop1, loop2 As Integer
        Dim tmp_maisuu As Integer
        Dim tmp_suti As Integer
        Dim tmp1 As Integer
        Dim tmp2, tmp3, tmp4 As Integer
        Dim tmp5 As Integer
        Dim tmp7, tmp8 As Integer
        '収支グラフ表示----------------------------------------------------------
        graph_syukei_kankin2.Clear(Color.White)
        ' The frame and the centre axis are drawn first, so the guide lines below are laid over
        ' them.
        graph_syukei_kankin2.DrawRectangle(Pens.Blue, 0, 0, Me.picturebox_graph_kankin.Width - 1, Me.picturebox_graph_kankin.Height - 1)
        graph_syukei_kankin2.DrawLine(Pens.Blue, 100, 0, 100, Me.picturebox_graph_kankin.Height - 1)
        pen1 = New Pen(Color.LightBlue, 1)                              'ペンの色と太さ
        pattern(0) = 1                                                  'ペンの幅の指定　1ピクセルを点線パターンの
        pattern(1) = 1                                                  '間隔として使用
        pattern(2) = 1
        pattern(3) = 1
        ' Dash pattern 1,1 gives a one-pixel-on, one-pixel-off dotted line for the 10-pixel guides
        ' drawn next.
        pen1.DashPattern = pattern
        For loop1 = 1 To 21
            graph_syukei_kankin2.DrawLine(pen1, loop1 * 10, 0, loop1 * 10, Me.picturebox_graph_kankin.Height - 1)
        Next
        pen1.Dispose()
        ' Solid guides at x=50, 100 and 150 are drawn over the dotted ones. The one at 100 covers
        ' the axis, which is why the axis is drawn again in blue straight after.
        For loop1 = 1 To 3
            graph_syukei_kankin2.DrawLine(Pens.LightBlue, loop1 * 50, 0, loop1 * 50, Me.picturebox_graph_kankin.Height - 1)
        Next
        graph_syukei_kankin2.DrawLine(Pens.Blue, 100, 0, 100, Me.picturebox_graph_kankin.Height - 1)
        ' Horizontal rules at y=20, 41, 62 and so on mark the bottom pixel of each 21-pixel row
        ' band.
        For loop1 = 1 To 21
            graph_syukei_kankin2.DrawLine(Pens.Blue, 0, loop1 * 21 - 1, 199, loop1 * 21 - 1)
        Next
        ' The frame is redrawn last at width 199 so the guide lines cannot hide its edges.
        graph_syukei_kankin2.DrawRectangle(Pens.Blue, 0, 0, 199, Me.picturebox_graph_kankin.Height - 1)
        ' graph_max takes the largest absolute value in columns 7 to 10 over all line_cnt records,
        ' not only the visible 20, plus the four totals. The scale therefore stays the same while
        ' the user scrolls.
        graph_max = 0
        For loop1 = 1 To line_cnt
            For loop2 = 7 To 10
                If Math.Abs(Val(table_ruikei(loop1, loop2))) > graph_max Then
                    graph_max = Math.Abs(Val(table_ruikei(loop1, loop2)))
                End If
            Next
        Next
        For loop1 = 1 To 4
            If Math.Abs(table_ruikei_goukei(loop1)) > graph_max Then
                graph_max = Math.Abs(table_ruikei_goukei(loop1))
            End If
        Next
        tmp_maisuu = 1
        ' tmp_maisuu is at least 1 and grows by one for every 10000 of graph_max. For example,
        ' graph_max 25000 gives 3, so one pixel stands for 300. Because graph_max is below
        ' tmp_maisuu*10000, no bar built from these values reaches 100 pixels, and none leaves its
        ' half of the chart.
        tmp_maisuu = Int(graph_max / 10000) + 1
        ' Only the 20 records starting at hyouji_pointer are drawn. Rows past line_cnt stay empty,
        ' so a short list leaves blank bands at the bottom.
        For loop1 = 1 To 20
            If hyouji_pointer + loop1 - 1 <= line_cnt Then
                ' The value is divided by 100 and by tmp_maisuu, then rounded when stored in the
                ' Integer. For example, 12345 with tmp_maisuu 2 gives 61.725, which becomes 62
                ' pixels. The bar is placed at 100-tmp1 so that it ends on the axis.
                tmp1 = Val(table_ruikei(hyouji_pointer + loop1 - 1, 7)) / 100 / tmp_maisuu
                ' Row top is (loop1-1)*21, so row 1 starts at y=0 and row 20 at y=399.
                tmp2 = (loop1 * 21) - 21
                graph_syukei_kankin2.FillRectangle(Brushes.LightPink, 0 + (100 - tmp1), 0 + tmp2, tmp1, 9)
                graph_syukei_kankin2.DrawRectangle(Pens.DeepPink, 0 + (100 - tmp1), 0 + tmp2, tmp1, 9)

                ' Column 8 starts at the axis and extends right by its scaled length.
                tmp1 = Val(table_ruikei(hyouji_pointer + loop1 - 1, 8)) / 100 / tmp_maisuu
                tmp2 = (loop1 * 21) - 21
                graph_syukei_kankin2.FillRectangle(Brushes.LightBlue, 0 + (100 + 0), 0 + tmp2, tmp1, 9)
                graph_syukei_kankin2.DrawRectangle(Pens.Blue, 0 + 100, 0 + tmp2, tmp1, 9)

                ' Column 9 can be negative, so its length is the absolute value. The sign then
                ' chooses whether the bar runs right of the axis or ends on it from the left, in
                ' the lower half of the row (y offset 10).
                tmp1 = Math.Abs(Val(table_ruikei(hyouji_pointer + loop1 - 1, 9)) / 100 / tmp_maisuu)
                tmp2 = (loop1 * 21) - 21
                If Val(table_ruikei(hyouji_pointer + loop1 - 1, 9)) >= 0 Then
                    graph_syukei_kankin2.FillRectangle(Brushes.LightGreen, 0 + 100, 0 + 10 + tmp2, tmp1, 9)
                    graph_syukei_kankin2.DrawRectangle(Pens.Green, 0 + 100, 0 + 10 + tmp2, tmp1, 9)
                Else
                    graph_syukei_kankin2.FillRectangle(Brushes.LightGreen, 0 + (100 - tmp1), 0 + 10 + tmp2, tmp1, 9)
                    graph_syukei_kankin2.DrawRectangle(Pens.Green, 0 + (100 - tmp1), 0 + 10 + tmp2, tmp1, 9)
                End If

                ' The orange line's start point defaults to the axis at y=1, which is used only
                ' for record 1, where there is no earlier value.
                tmp7 = 0
                tmp8 = 1
                ' For any other record, the line starts at the previous record's column 10 value
                ' at the top of this row. This holds even for the first visible row when scrolled,
                ' so the line runs on from the off-screen record. For example, a previous value of
                ' 5000 with tmp_maisuu 1 starts at x=150.
                If hyouji_pointer + loop1 - 1 <> 1 Then
                    tmp7 = table_ruikei(hyouji_pointer + loop1 - 1 - 1, 10) / 100 / tmp_maisuu
                    tmp8 = loop1 * 21 - 21
                End If
                ' The line ends at this record's scaled column 10 value on the row's bottom pixel,
                ' so consecutive rows join into one continuous polyline.
                tmp3 = table_ruikei(hyouji_pointer + loop1 - 1, 10) / 100 / tmp_maisuu
                tmp4 = (loop1 * 21) - 1
                graph_syukei_kankin2.DrawLine(Pens.Orange, tmp7 + 100, tmp8, tmp3 + 100, tmp4)
            End If
        Next

        ' The totals row uses the same layout as a record row, placed 21 pixels above the picture
        ' box's bottom edge. Totals 1 and 2 go left and right, and total 3 goes by its sign.
        tmp_suti = table_ruikei_goukei(1) / 100 / tmp_maisuu
        tmp5 = Me.picturebox_graph_kankin.Height - 21
        graph_syukei_kankin2.FillRectangle(Brushes.LightPink, 0 + (100 - tmp_suti), 0 + tmp5, tmp_suti, 9)
        graph_syukei_kankin2.DrawRectangle(Pens.DeepPink, 0 + (100 - tmp_suti), 0 + tmp5, tmp_suti, 9)

        tmp_suti = table_ruikei_goukei(2) / 100 / tmp_maisuu
        tmp5 = Me.picturebox_graph_kankin.Height - 21
        graph_syukei_kankin2.FillRectangle(Brushes.LightBlue, 0 + 100, 0 + tmp5, tmp_suti, 9)
        graph_syukei_kankin2.DrawRectangle(Pens.Blue, 0 + 100, 0 + tmp5, tmp_suti, 9)

        tmp_suti = Math.Abs(table_ruikei_goukei(3) / 100 / tmp_maisuu)
        tmp5 = Me.picturebox_graph_kankin.Height - 21
        If table_ruikei_goukei(3) >= 0 Then
            graph_syukei_kankin2.FillRectangle(Brushes.LightGreen, 0 + 100, 0 + 10 + tmp5, tmp_suti, 9)
            graph_syukei_kankin2.DrawRectangle(Pens.Green, 0 + 100, 0 + 10 + tmp5, tmp_suti, 9)
        Else
            graph_syukei_kankin2.FillRectangle(Brushes.LightGreen, 0 + (100 - tmp_suti), 0 + 10 + tmp5, tmp_suti, 9)
            graph_syukei_kankin2.DrawRectangle(Pens.Green, 0 + (100 - tmp_suti), 0 + 10 + tmp5, tmp_suti, 9)
        End If

        ' label_rate shows the value a full 100-pixel half-width stands for: 100 pixels × 100 ×
        ' tmp_maisuu. For example, tmp_maisuu 3 shows "30,000".
        Me.label_rate.Text = (tmp_maisuu * 10000).ToString("#,0")
        ' The picture box is handed graph_syukei_kankin1, so the drawing done through
        ' graph_syukei_kankin2 becomes visible only through this assignment.
        Me.picturebox_graph_kankin.Image = graph_syukei_kankin1                                   'ピクチャボックス1に出力

    End Sub

    Private Sub VScrollBar_syukei_Enter(sender As Object, e As EventArgs) Handles VScrollBar_kensu.Enter
        Me.Label_msg.Text = My.Resources.scrollbar_msg
    End Sub

    ''' <summary>
    ''' A scroll value of 0 maps to record 1, because hyouji_pointer is 1-based. The visible rows
    ''' are then refilled from that record.
    ''' </summary>
    Private Sub VScrollBar_syukei_ValueChanged(sender As Object, e As EventArgs) Handles VScrollBar_kensu.ValueChanged
        hyouji_pointer = VScrollBar_kensu.Value + 1
        ruikei_hyouji()
    End Sub

    Private Sub VScrollBar_syukei_Leave(sender As Object, e As EventArgs) Handles VScrollBar_kensu.Leave

    End Sub

    Private Sub Button_syuryou_Enter(sender As Object, e As EventArgs) Handles Button_syuryou.Enter
        ' Enter handlers like this only put a hint for the focused control into Label_msg.
        Me.Label_msg.Text = "収支一覧終了（収支入力に戻ります。）"
    End Sub

    Private Sub Button_syuryou_Click(sender As Object, e As EventArgs) Handles Button_syuryou.Click
        Me.Close()
    End Sub

    Private Sub Button_syuryou_Leave(sender As Object, e As EventArgs) Handles Button_syuryou.Leave

    End Sub
    Private Sub textbox_jikyu_enter(sender As Object, e As EventArgs)

    End Sub

    Private Sub textbox_jikyu_keypress(sender As Object, e As KeyPressEventArgs)

    End Sub

    Private Sub textbox_jikyu_leave(sender As Object, e As EventArgs)

    End Sub

    Private Sub textbox_meisai_kashidama_enter(sender As Object, e As EventArgs)

    End Sub

    Private Sub textbox_meisai_kashidama_keypress(sender As Object, e As KeyPressEventArgs)

    End Sub

    Private Sub textbox_meisai_kashidama_leave(sender As Object, e As EventArgs)

    End Sub

    Private Sub textbox_kadoujikan_jikan_enter(sender As Object, e As EventArgs)

    End Sub

    Private Sub textbox_kadoujikan_jikan_keypress(sender As Object, e As KeyPressEventArgs)

    End Sub

    Private Sub textbox_kadoujikan_jikan_leave(sender As Object, e As EventArgs)

    End Sub

    Private Sub textbox_kadoujikan_fun_enter(sender As Object, e As EventArgs)

    End Sub

    Private Sub textbox_kadoujikan_fun_keypress(sender As Object, e As KeyPressEventArgs)

    End Sub

    Private Sub textbox_kadoujikan_fun_leave(sender As Object, e As EventArgs)

    End Sub

    Private Sub textbox_bikou_enter(sender As Object, e As EventArgs)

    End Sub

    Private Sub textbox_bikou_keypress(sender As Object, e As KeyPressEventArgs)

    End Sub

    Private Sub textbox_bikou_leave(sender As Object, e As EventArgs)

    End Sub

    Private Sub textbox_kashidama_goukei_enter(sender As Object, e As EventArgs)

    End Sub

    Private Sub textbox_kashidama_goukei_keypress(sender As Object, e As KeyPressEventArgs)

    End Sub

    Private Sub textbox_kashidama_goukei_leave(sender As Object, e As EventArgs)

    End Sub

    Private Sub textbox_jikyu_goukei_enter(sender As Object, e As EventArgs)

    End Sub

    Private Sub textbox_jikyu_goukei_keypress(sender As Object, e As KeyPressEventArgs)

    End Sub

    Private Sub textbox_jikyu_goukei_leave(sender As Object, e As EventArgs)

    End Sub

    Private Sub textbox_kadoujikan_jikan_goukei_enter(sender As Object, e As EventArgs)

    End Sub

    Private Sub textbox_kadoujikan_jikan_goukei_keypress(sender As Object, e As KeyPressEventArgs)

    End Sub

    Private Sub textbox_kadoujikan_jikan_goukei_leave(sender As Object, e As EventArgs)

    End Sub

    Private Sub textbox_kadoujikan_fun_goukei_enter(sender As Object, e As EventArgs)

    End Sub

    Private Sub textbox_kadoujikan_fun_goukei_keypress(sender As Object, e As KeyPressEventArgs)

    End Sub

    Private Sub textbox_kadoujikan_fun_goukei_leave(sender As Object, e As EventArgs)

    End Sub

    Private Sub textbox_warisu_goukei_enter(sender As Object, e As EventArgs)

    End Sub

    Private Sub textbox_warisu_goukei_keypress(sender As Object, e As KeyPressEventArgs)

    End Sub

    Private Sub textbox_warisu_goukei_leave(sender As Object, e As EventArgs)

    End Sub

    Private Sub textbox_warisu_enter(sender As Object, e As EventArgs)

    End Sub

    Private Sub textbox_warisu_keypress(sender As Object, e As KeyPressEventArgs)

    End Sub

    Private Sub textbox_warisu_leave(sender As Object, e As EventArgs)

    End Sub

    '収支ボタン----------------------------------------------------------------------------
    Private Sub Button_syushi_Enter(sender As Object, e As EventArgs) Handles Button_syushi.Enter
        Me.Label_msg.Text = "収支"
    End Sub

    ''' <summary>
    ''' Shows the income/expense columns: expense, income, balance and running balance for 20 rows,
    ''' plus their totals.
    ''' </summary>
    Private Sub Button_syushi_Click(sender As Object, e As EventArgs) Handles Button_syushi.Click
        Dim tmp_check As Integer


        Me.Label_msg.Text = "収支集計中"
        ' Refresh repaints the status label at once, because the tally below runs on the UI thread
        ' and the label would otherwise not update until it finished.
        Me.Label_msg.Refresh()
        tmp_check = 0
        ' If syukei_check leaves tmp_check nonzero, the view is left unchanged and no tally is
        ' run.
        Call syukei_check(tmp_check)
        If tmp_check <> 0 Then
            Exit Sub
        End If
        Call ruikei_syukei()
        ' Everything is hidden first, so only this view's controls end up visible whichever view
        ' was shown before.
        Call hyouji_kirikae_clear()
        Dim loop1 As Integer
        For loop1 = 1 To 20
            Me.textbox_shisyutsu(loop1).Visible = True
            Me.textbox_syunyu(loop1).Visible = True
            Me.textbox_syushi(loop1).Visible = True
            Me.textbox_ruikeisyushi(loop1).Visible = True
        Next
        Me.Label_shisyutsu.Visible = True
        Me.Label_syunyu.Visible = True
        Me.Label_syushi.Visible = True
        Me.Label_ruikeisyushi.Visible = True
        Me.TextBox_shisyutsu_goukei.Visible = True
        Me.TextBox_syunyu_goukei.Visible = True
        Me.TextBox_syushi_goukei.Visible = True
        Me.TextBox_ruikeisyushi_goukei.Visible = True
        ' Each view moves the scroll bar to fit its own column layout: 984 here, 832 for the
        ' graph, 977 for the other view. hyouji_kirikae_clear resets it to 981.
        Me.VScrollBar_kensu.Left = 984
        Call ruikei_hyouji()
        Me.Label_msg.Text = "収支集計完了"
        Me.Label_msg.Refresh()
        ' The view stays switched even with zero records. The dialog only informs the user after
        ' the empty view is shown.
        If line_cnt = 0 Then

            With syushi_nyuryoku
                ' The message box reads its settings from fields on syushi_nyuryoku, so they are
                ' all set before msgbox_okonly is created.
                .msgbox_title = My.Resources.title_msg & "　収支一覧"
                .msgbox_msg = "対象の収支データは件数0件です。"
                ' These coordinates centre the 300×150 box on this form. For example, Left 100 and
                ' Width 1000 give x = 100 + 500 − 150 = 450.
                .msgbox_x = CType(Me.Left + Math.Round(Me.Width / 2) - 150, Integer)
                .msgbox_y = CType(Me.Top + Math.Round(Me.Height / 2) - 75, Integer)
                .msgbox_width = 300
                .msgbox_height = 150
                .msgbox_no = 0
                Dim msgbox_form1 As New msgbox_okonly
                ' The modal dialog is disposed explicitly, because a form shown with ShowDialog is
                ' not disposed when it closes.
                msgbox_form1.ShowDialog(Me)
                msgbox_form1.Dispose()
            End With
        End If

    End Sub

    Private Sub Button_syushi_Leave(sender As Object, e As EventArgs) Handles Button_syushi.Leave

    End Sub

    'グラフボタン----------------------------------------------------------------
    Private Sub Button_graph_Enter(sender As Object, e As EventArgs) Handles Button_graph.Enter
        Me.Label_msg.Text = "グラフ"
    End Sub

    ''' <summary>
    ''' Shows the graph view: the picture box, its caption and the scale label, alongside the rows
    ''' filled by ruikei_hyouji.
    ''' </summary>
    Private Sub Button_graph_Click(sender As Object, e As EventArgs) Handles Button_graph.Click
        Dim tmp_check As Integer


        Me.Label_msg.Text = "グラフ集計中"
        Me.Label_msg.Refresh()
        tmp_check = 0
        Call syukei_check(tmp_check)
        If tmp_check <> 0 Then
            Exit Sub
        End If
        Call ruikei_syukei()
        Call hyouji_kirikae_clear()
        Me.picturebox_graph_kankin.Visible = True
        Me.label_graph_kankin.Visible = True
        Me.label_rate.Visible = True
        Call ruikei_hyouji()
        ' graph_hyouji runs after ruikei_syukei, because it scales from table_ruikei and
        ' table_ruikei_goukei as they stand.
        Call graph_hyouji()
        ' These four totals are hidden again after the display routines run, so the graph view
        ' ends with them hidden whatever those routines set.
        Me.textbox_kashidama_goukei.Visible = False
        Me.textbox_jikyu_goukei.Visible = False
        Me.textbox_kadoujikan_jikan_goukei.Visible = False
        Me.textbox_kadoujikan_fun_goukei.Visible = False
        Me.VScrollBar_kensu.Left = 832
        Me.Label_msg.Text = "グラフ集計完了"
        Me.Label_msg.Refresh()
        If line_cnt = 0 Then
            With syushi_nyuryoku
                .msgbox_title = My.Resources.title_msg & "　収支一覧"
                .msgbox_msg = "対象の収支データは件数0件です。"
                .msgbox_x = CType(Me.Left + Math.Round(Me.Width / 2) - 150, Integer)
                .msgbox_y = CType(Me.Top + Math.Round(Me.Height / 2) - 75, Integer)
                .msgbox_width = 300
                .msgbox_height = 150
                .msgbox_no = 0
                Dim msgbox_form1 As New msgbox_okonly
                msgbox_form1.ShowDialog(Me)
                msgbox_form1.Dispose()
            End With
        End If

    End Sub

    Private Sub Button_graph_Leave(sender As Object, e As EventArgs) Handles Button_graph.Leave

    End Sub

    'その他ボタン----------------------------------------------------------
    Private Sub Button_sonota_Enter(sender As Object, e As EventArgs) Handles Button_sonota.Enter
        Me.Label_msg.Text = "その他"
    End Sub

    ''' <summary>
    ''' Shows the other view: hourly rate, lent balls, operating hours and minutes, ratio and
    ''' remarks for 20 rows, plus their totals.
    ''' </summary>
    Private Sub Button_sonota_Click(sender As Object, e As EventArgs) Handles Button_sonota.Click
        Dim tmp_check As Integer


        Me.Label_msg.Text = "その他集計中"
        Me.Label_msg.Refresh()
        tmp_check = 0
        Call syukei_check(tmp_check)
        If tmp_check <> 0 Then
            Exit Sub
        End If
        Call ruikei_syukei()
        Call hyouji_kirikae_clear()
        Dim loop1 As Integer
        Me.label_jikyu.Visible = True
        Me.label_midashi_kashidama.Visible = True
        Me.label_kadoujikan_jikan.Visible = True
        Me.label_kadoujikan_fun.Visible = True
        Me.label_warisu.Visible = True
        Me.label_bikou.Visible = True
        For loop1 = 1 To 20
            Me.textbox_jikyu(loop1).Visible = True
            Me.textbox_meisai_kashidama(loop1).Visible = True
            Me.textbox_kadoujikan_jikan(loop1).Visible = True
            Me.textbox_kadoujikan_fun(loop1).Visible = True
            Me.textbox_warisu(loop1).Visible = True
            Me.textbox_bikou(loop1).Visible = True
        Next
        Me.textbox_kashidama_goukei.Visible = True
        Me.textbox_jikyu_goukei.Visible = True
        Me.textbox_kadoujikan_jikan_goukei.Visible = True
        Me.textbox_kadoujikan_fun_goukei.Visible = True
        Me.textbox_warisu_goukei.Visible = True
        Me.VScrollBar_kensu.Left = 977
        ' The rows are filled only after the controls are made visible, the same order the other
        ' two views use.
        Call ruikei_hyouji()
        Me.Label_msg.Text = "その他集計完了"
        Me.Label_msg.Refresh()
        If line_cnt = 0 Then
            With syushi_nyuryoku
                .msgbox_title = My.Resources.title_msg & "　収支一覧"
                .msgbox_msg = "対象の収支データは件数0件です。"
                .msgbox_x = CType(Me.Left + Math.Round(Me.Width / 2) - 150, Integer)
                .msgbox_y = CType(Me.Top + Math.Round(Me.Height / 2) - 75, Integer)
                .msgbox_width = 300
                .msgbox_height = 150
                .msgbox_no = 0
                Dim msgbox_form1 As New msgbox_okonly
                msgbox_form1.ShowDialog(Me)
                msgbox_form1.Dispose()
            End With
        End If

    End Sub

    Private Sub Button_sonota_Leave(sender As Object, e As EventArgs) Handles Button_sonota.Leave

    End Sub

    ' 表示項目クリア 表示切り替え用 
    Private Sub hyouji_kirikae_clear()
        Dim code_loop1 As Integer
        For code_loop1 = 1 To 20
            Me.textbox_shisyutsu(code_loop1).Visible = False
            Me.textbox_syunyu(code_loop1).Visible = False
            Me.textbox_syushi(code_loop1).Visible = False
            Me.textbox_ruikeisyushi(code_loop1).Visible = False
        Next
        Me.Label_shisyutsu.Visible = False
        Me.Label_syunyu.Visible = False
        Me.Label_syushi.Visible = False
        Me.Label_ruikeisyushi.Visible = False
        Me.TextBox_shisyutsu_goukei.Visible = False
        Me.TextBox_syunyu_goukei.Visible = False
        Me.TextBox_syushi_goukei.Visible = False
        Me.TextBox_ruikeisyushi_goukei.Visible = False
        Me.picturebox_graph_kankin.Visible = False
        Me.label_graph_kankin.Visible = False
        Me.label_rate.Visible = False
        Me.label_jikyu.Visible = False
        Me.label_midashi_kashidama.Visible = False
        Me.label_kadoujikan_jikan.Visible = False
        Me.label_kadoujikan_fun.Visible = False
        Me.label_warisu.Visible = False
        Me.label_bikou.Visible = False
        ' The other view's 20-row columns are hidden in the same pass as its headings and totals.
        For code_loop1 = 1 To 20
            Me.textbox_jikyu(code_loop1).Visible = False
            Me.textbox_meisai_kashidama(code_loop1).Visible = False
            Me.textbox_kadoujikan_jikan(code_loop1).Visible = False
            Me.textbox_kadoujikan_fun(code_loop1).Visible = False
            Me.textbox_bikou(code_loop1).Visible = False
            Me.textbox_warisu(code_loop1).Visible = False
        Next
        Me.textbox_kashidama_goukei.Visible = False
        Me.textbox_jikyu_goukei.Visible = False
        Me.textbox_kadoujikan_jikan_goukei.Visible = False
        Me.textbox_kadoujikan_fun_goukei.Visible = False
        Me.textbox_warisu_goukei.Visible = False
        Me.VScrollBar_kensu.Left = 981
    End Sub

    '線を一段ごとに色を変える-------------------------------------------------
    Private Sub line_color()
        Dim code_loop1 As Integer                                                           'ループカウンタ
        For code_loop1 = 2 To 20 Step 2
            textbox_hiduke(code_loop1).BackColor = Color.FromArgb(224, 224, 255)            '薄グレー色設定
            textbox_syushikubun(code_loop1).BackColor = Color.FromArgb(224, 224, 255)       '薄グレー色設定
            textbox_mise(code_loop1).BackColor = Color.FromArgb(224, 224, 255)              '薄グレー色設定
            textbox_kisyu(code_loop1).BackColor = Color.FromArgb(224, 224, 255)             '薄グレー色設定
            textbox_kisyukubun(code_loop1).BackColor = Color.FromArgb(224, 224, 255)        '薄グレー色設定
            textbox_daibangou(code_loop1).BackColor = Color.FromArgb(224, 224, 255)         '薄グレー色設定
            textbox_shisyutsu(code_loop1).BackColor = Color.FromArgb(224, 224, 255)         '薄グレー色設定
            textbox_syunyu(code_loop1).BackColor = Color.FromArgb(224, 224, 255)            '薄グレー色設定
            textbox_syushi(code_loop1).BackColor = Color.FromArgb(224, 224, 255)            '薄グレー色設定
            textbox_kadoujikan_jikan(code_loop1).BackColor = Color.FromArgb(224, 224, 255)  '薄グレー色設定
            textbox_kadoujikan_fun(code_loop1).BackColor = Color.FromArgb(224, 224, 255)    '薄グレー色設定
            textbox_bikou(code_loop1).BackColor = Color.FromArgb(224, 224, 255)             '薄グレー色設定
            textbox_bangou(code_loop1).BackColor = Color.FromArgb(224, 224, 255)            '薄グレー色設定
            textbox_warisu(code_loop1).BackColor = Color.FromArgb(224, 224, 255)            '薄グレー色設定
            textbox_jikyu(code_loop1).BackColor = Color.FromArgb(224, 224, 255)             '薄グレー色設定
            textbox_ruikeisyushi(code_loop1).BackColor = Color.FromArgb(224, 224, 255)      '薄グレー色設定
            textbox_meisai_kashidama(code_loop1).BackColor = Color.FromArgb(224, 224, 255)  '薄グレー色設定

        Next
    End Sub
    '選択画面表示----------------------------------------------------------------
    Private Sub syushi_nyuryoku_kisyu_show()

        ' The selection dialog is modal and owned by this form, then disposed once it returns.
        Dim Win As New syushi_ichiran_kisyu()
        Win.ShowDialog(Me)
        Win.Dispose()

    End Sub
    '機種入力枠でエンターキーを受け付けて選択画面表示----------------------------------------------------------------
    Private Sub TextBox_kisyu_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu0.Enter
        Me.Label_msg.Text = My.Resources.kisyu_sentaku_msg
        ' The focused filter box is highlighted pink. The matching Leave handler sets it back to
        ' the window colour.
        TextBox_kisyu0.BackColor = Color.LightPink
    End Sub

    Private Sub TextBox_kisyu_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_kisyu0.KeyPress

        ' vbCr is the character Enter produces in KeyPress, so pressing Enter opens the selection
        ' dialog, and so does a double-click.
        If e.KeyChar = vbCr Then
            Call syushi_nyuryoku_kisyu_show()
        End If

    End Sub
    '機種入力枠でダブルクリックを受け付けて選択画面表示----------------------------------------------------------------
    Private Sub TextBox_kisyu_DoubleClick(sender As Object, e As EventArgs) Handles TextBox_kisyu0.DoubleClick
        Call syushi_nyuryoku_kisyu_show()
    End Sub

    Private Sub TextBox_kisyu_Leave(sender As Object, e As EventArgs) Handles TextBox_kisyu0.Leave
        TextBox_kisyu0.BackColor = SystemColors.Window
    End Sub
    ' 店画面表示----------------------------------------------------------------
    Private Sub hibetsu_syukei_mise_show()


        ' The same modal show-then-dispose pattern is used for the shop, machine-category and
        ' representative-number dialogs below.
        Dim Win As New syushi_ichiran_mise()        'mise form
        Win.ShowDialog(Me)                                                               '設定       
        Win.Dispose()

    End Sub

    Private Sub TextBox_mise_Enter(sender As Object, e As EventArgs) Handles TextBox_mise0.Enter
        Me.Label_msg.Text = My.Resources.mise_sentaku_msg
        TextBox_mise0.BackColor = Color.LightPink
    End Sub

    Private Sub TextBox_mise_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_mise0.KeyPress

        If e.KeyChar = vbCr Then                                                'enterキーを押された時店選択画面を表示
            Call hibetsu_syukei_mise_show()
        End If
    End Sub

    Private Sub TextBox_mise_DoubleClick(sender As Object, e As EventArgs) Handles TextBox_mise0.DoubleClick
        Call hibetsu_syukei_mise_show()                                         'ダブルクリックされた時店選択画面を表示
    End Sub

    Private Sub TextBox_mise_Leave(sender As Object, e As EventArgs) Handles TextBox_mise0.Leave
        TextBox_mise0.BackColor = SystemColors.Window
    End Sub
    '機種区分画面表示----------------------------------------------------------------
    Private Sub hibetsu_syukei_kisyukubun_show()


        Dim Win As New syushi_ichiran_kisyukubun()
        Win.ShowDialog(Me)                                                               '設定       
        Win.Dispose()

    End Sub

    Private Sub TextBox_kisyukubun_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun0.Enter
        Me.Label_msg.Text = My.Resources.kisyukubun_sentaku_msg
        TextBox_kisyukubun0.BackColor = Color.LightPink
    End Sub

    Private Sub TextBox_kisyukubun_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_kisyukubun0.KeyPress

        If e.KeyChar = vbCr Then
            Call hibetsu_syukei_kisyukubun_show()
        End If
    End Sub

    Private Sub TextBox_kisyukubun_DoubleClick(sender As Object, e As EventArgs) Handles TextBox_kisyukubun0.DoubleClick
        Call hibetsu_syukei_kisyukubun_show()
    End Sub
    Private Sub TextBox_kisyukubun_Leave(sender As Object, e As EventArgs) Handles TextBox_kisyukubun0.Leave
        TextBox_kisyukubun0.BackColor = SystemColors.Window
    End Sub
    '代表機種名画面表示----------------------------------------------------------------
    Private Sub daibangou_show()

        Dim Win As New syushi_ichiran_daibangou()
        Win.ShowDialog(Me)                                                               '設定       
        Win.Dispose()

    End Sub

    Private Sub TextBox_daibangou_Enter(sender As Object, e As EventArgs) Handles TextBox_daibangou0.Enter
        Me.Label_msg.Text = My.Resources.daibangou_sentaku_msg
        TextBox_daibangou0.BackColor = Color.LightPink
    End Sub

    Private Sub TextBox_daibangou_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_daibangou0.KeyPress

        If e.KeyChar = vbCr Then
            Call daibangou_show()
        End If
    End Sub

    Private Sub TextBox_daibangou_DoubleClick(sender As Object, e As EventArgs) Handles TextBox_daibangou0.DoubleClick
        Call daibangou_show()
    End Sub
    Private Sub TextBox_daibangou_Leave(sender As Object, e As EventArgs) Handles TextBox_daibangou0.Leave
        TextBox_daibangou0.BackColor = SystemColors.Window
    End Sub

    Private Sub CheckBox_kimgakukansan_Enter(sender As Object, e As EventArgs) Handles CheckBox_genkinkansan.Enter
        Me.Label_msg.Text = "チェックをすると貯玉を等価で円に換算、チェックをしないと現金を玉数か枚数に換算"
        CheckBox_genkinkansan.BackColor = Color.LightPink
    End Sub

    Private Sub CheckBox_kimgakukansan_Leave(sender As Object, e As EventArgs) Handles CheckBox_genkinkansan.Leave
        ' The checkbox's highlight on leaving is undone by restoring the fixed dark navy
        ' FromArgb(0, 0, 64), not a system colour.
        CheckBox_genkinkansan.BackColor = Color.FromArgb(0, 0, 64)
    End Sub
End Class
