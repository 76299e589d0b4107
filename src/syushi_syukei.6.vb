' Runs the aggregation form's screen behaviour. The start and end dates are shown as hyphenated
' digits plus a weekday name, with Sunday in red and Saturday in blue. Double-clicking or pressing
' Enter in the date, category or kashidama boxes opens a modal dialog owned by this form. Each
' control also writes a hint to Label_msg and highlights itself in pink while focused. The four
' aggregation buttons check the input, reset the scroll bar, store their kind in syukei_no and run
' that aggregation; the scroll bar's ValueChanged handler later reads syukei_no and
' syukei_hyouji_cnt to redraw the same aggregation with a new row count.
Partial Public Class syushi_syukei
    Inherits System.Windows.Forms.Form

    ' 集計行数＝１がヘッダー行ですから２行目から２０行目まで使えます。

#Region "日付表示"

    ' 開始日付を曜日付きで表示します。日曜は赤、土曜は青で表示します。
    Public Sub start_hiduke_hyouji()
        Dim youbi As String
        Dim youbi_no As Integer
        Dim hiduke_suuchi As Integer
        Try
            ' The date is built as a "#yyyy/MM/dd#" literal string and passed to CDate. An
            ' impossible combination, such as month 2 with day 30, throws here. The Catch then
            ' leaves the weekday empty and youbi_no at 0, so the text is still written but falls
            ' into the Sunday colour case.
            Dim hiduke As Date = CDate("#" & start_nen.ToString("0000") & "/" & start_tsuki.ToString("00") & "/" & start_hi.ToString("00") & "#")
            ' DayOfWeek runs from Sunday = 0 to Saturday = 6, so table_youbi on the input form is
            ' indexed by that number to get the weekday name.
            youbi = My.Forms.syushi_nyuryoku.table_youbi(hiduke.DayOfWeek)
            youbi_no = hiduke.DayOfWeek
        Catch ex As Exception
            youbi = ""
            youbi_no = 0
        End Try
        ' The date is packed into one integer even when CDate failed. Month 3 and day 5 add 305 to
        ' year*10000. The custom format then treats each '-' as a literal, giving year digits
        ' followed by "-03-05 " and then the weekday name.
        hiduke_suuchi = start_nen * 10000 + start_tsuki * 100 + start_hi
        ' Only 0 and 6 get special colours. Every other value resets to WindowText so that a
        ' colour from an earlier call does not stay.
        Select Case youbi_no
            Case 0
                TextBox_start_hiduke.ForeColor = Color.Red
            Case 6
                TextBox_start_hiduke.ForeColor = Color.Blue
            Case Else
                TextBox_start_hiduke.ForeColor = SystemColors.WindowText
        End Select
        TextBox_start_hiduke.Text = hiduke_suuchi.ToString("0000-00-00 ") & youbi
    End Sub

    ' 終了日付を曜日付きで表示します。日曜は赤、土曜は青で表示します。
    Public Sub end_hiduke_hyouji()
        Dim youbi As String
        Dim youbi_no As Integer
        Dim hiduke_suuchi As Integer
        Try
            ' Works like the start date: an invalid end date is caught, leaving an empty weekday
            ' name and the Sunday colour.
            Dim hiduke As Date = CDate("#" & end_nen.ToString("0000") & "/" & end_tsuki.ToString("00") & "/" & end_hi.ToString("00") & "#")
            youbi = My.Forms.syushi_nyuryoku.table_youbi(hiduke.DayOfWeek)
            youbi_no = hiduke.DayOfWeek
        Catch ex As Exception
            youbi = ""
            youbi_no = 0
        End Try
        ' The same packing as for the start date, built from end_nen, end_tsuki and end_hi.
        hiduke_suuchi = end_nen * 10000 + end_tsuki * 100 + end_hi
        Select Case youbi_no
            Case 0
                TextBox_end_hiduke.ForeColor = Color.Red
            Case 6
                TextBox_end_hiduke.ForeColor = Color.Blue
            Case Else
                TextBox_end_hiduke.ForeColor = SystemColors.WindowText
        End Select
        TextBox_end_hiduke.Text = hiduke_suuchi.ToString("0000-00-00 ") & youbi
    End Sub
#End Region

#Region "開始日付のテキストボックスクリック処理"

    Private Sub TextBox_start_hiduke_Enter(sender As Object, e As EventArgs) Handles TextBox_start_hiduke.Enter
        ' The hint text comes from project resources. Leave restores only the background, so
        ' Label_msg keeps this text until another control's Enter replaces it.
        Label_msg.Text = My.Resources.kaishihiduke_sentaku_msg
        TextBox_start_hiduke.BackColor = Color.LightPink   ' Enterイベントで色を設定すればよい。
    End Sub

    ' 開始日処理をするためのサブルーチンです。
    Private Sub syushi_syukei_start_hiduke_show()
        ' ShowDialog blocks until the date dialog closes, and a form shown modally is not disposed
        ' on close. The explicit Dispose after it releases the dialog each time.
        Dim syukei_start_form As New syushi_syukei_start_hiduke
        syukei_start_form.ShowDialog(Me)
        syukei_start_form.Dispose()
    End Sub

    ' マウスダブルクリックで起動します。
    Private Sub TextBox_start_hiduke_doubleClick(sender As Object, e As EventArgs) Handles TextBox_start_hiduke.DoubleClick
        syushi_syukei_start_hiduke_show()
    End Sub

    ' Enterキーでも起動します。
    Private Sub TextBox_start_hiduke_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_start_hiduke.KeyPress
        ' vbCr is the character that the Enter key produces in KeyPress, so Enter opens the same
        ' dialog as a double-click.
        If e.KeyChar = vbCr Then
            syushi_syukei_start_hiduke_show()
        End If
    End Sub

    Private Sub TextBox_start_hiduke_Leave(sender As Object, e As EventArgs) Handles TextBox_start_hiduke.Leave
        TextBox_start_hiduke.BackColor = SystemColors.Window
    End Sub
#End Region

#Region "終了日付のテキストボックスクリック処理"

    Private Sub TextBox_end_hiduke_Enter(sender As Object, e As EventArgs) Handles TextBox_end_hiduke.Enter
        Label_msg.Text = My.Resources.syuryouhiduke_sentaku_msg
        TextBox_end_hiduke.BackColor = Color.LightPink
    End Sub

    ' 終了日処理をするためのサブルーチンです。
    Private Sub syushi_syukei_end_hiduke_show()
        ' Same modal pattern as the start date: a new dialog each time, owned by this form, then
        ' disposed after it closes.
        Dim syushi_syukei_end_hiduke_form As New syushi_syukei_end_hiduke

        ' このフォームを親として指定して表示する。
        syushi_syukei_end_hiduke_form.ShowDialog(Me)
        syushi_syukei_end_hiduke_form.Dispose()
    End Sub

    ' マウスダブルクリックで起動指定をする。
    Private Sub TextBox_end_hiduke_doubleClick(sender As Object, e As EventArgs) Handles TextBox_end_hiduke.DoubleClick
        syushi_syukei_end_hiduke_show()
    End Sub

    ' Enterキーでも起動指定をする。
    Private Sub TextBox_end_hiduke_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_end_hiduke.KeyPress
        ' Enter key detection, the same as for the start date box.
        If e.KeyChar = vbCr Then
            syushi_syukei_end_hiduke_show()
        End If
    End Sub

    Private Sub TextBox_end_hiduke_Leave(sender As Object, e As EventArgs) Handles TextBox_end_hiduke.Leave
        TextBox_end_hiduke.BackColor = SystemColors.Window
    End Sub
#End Region

#Region "集計区分のテキストボックスクリック処理"

    Private Sub TextBox_syushikubun_Enter(sender As Object, e As EventArgs) Handles TextBox_syushikubun.Enter
        Label_msg.Text = My.Resources.syushikubun_sentaku_msg
        TextBox_syushikubun.BackColor = Color.LightPink
    End Sub

    ' 集計区分処理をするためのサブルーチンです。
    Private Sub syushi_syukei_syushikubun_show()
        ' The category dialog follows the same create, ShowDialog(Me) and Dispose sequence.
        Dim syushi_syukei_syushikubun_form As New syushi_syukei_syushikubun
        syushi_syukei_syushikubun_form.ShowDialog(Me)
        syushi_syukei_syushikubun_form.Dispose()
    End Sub

    ' Enterキーで起動します。
    Private Sub TextBox_syushikubun_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_syushikubun.KeyPress
        If e.KeyChar = vbCr Then
            syushi_syukei_syushikubun_show()
        End If
    End Sub

    ' マウスダブルクリックで起動します。
    Private Sub TextBox_syushikubun_doubleClick(sender As Object, e As EventArgs) Handles TextBox_syushikubun.DoubleClick
        syushi_syukei_syushikubun_show()
    End Sub

    Private Sub TextBox_syushikubun_Leave(sender As Object, e As EventArgs) Handles TextBox_syushikubun.Leave
        TextBox_syushikubun.BackColor = SystemColors.Window
    End Sub
#End Region

#Region "スクロールバー"

    ' スクロールバー操作処理である。
    Private Sub VScrollBar_syukei_Enter(sender As Object, e As EventArgs) Handles VScrollBar_syukei.Enter
        Label_msg.Text = My.Resources.scrollbar_msg
    End Sub

    Private Sub VScrollBar_syukei_ValueChanged(sender As Object, e As EventArgs) Handles VScrollBar_syukei.ValueChanged
        ' The scroll bar position is used directly as the number of result rows to display. Row 1
        ' is the header, so the usable rows are 2 to 20.
        syukei_hyouji_cnt = VScrollBar_syukei.Value ' 状態を示すバーの値を集計行数とする。
        ' syukei_no is set only by the four aggregation buttons. Before any button has run, or for
        ' any other value, moving the bar redraws nothing.
        Select Case syukei_no
            Case 1 ' 店集計の行数を変える。
                syushi_syukei_misebetsu_hyouji()
            Case 2 ' 機種集計の行数を変える
                syushi_syukei_kisyubetsu_hyouji()
            Case 3 ' 店機種集計の行数を変える。
                syushi_syukei_misebetsukisyubetsu_hyouji()
            Case 4 ' 店機種区分集計の行数を変える
                syushi_syukei_misebetsukisyukubunbetsu_hyouji()
        End Select
    End Sub

    Private Sub VScrollBar_syukei_Leave(sender As Object, e As EventArgs) Handles VScrollBar_syukei.Leave

    End Sub
#End Region

#Region "集計終了ボタン"

    Private Sub Button_syuryou_Enter(sender As Object, e As EventArgs) Handles Button_syuryou.Enter
        ' Unlike the text boxes, the buttons use fixed strings here rather than resources and
        ' change no colours.
        Label_msg.Text = "収支集計終了（収支入力に戻ります。）"
    End Sub

    ' 終了するボタンのクリック処理です。
    Private Sub Button_syuryou_Click(sender As Object, e As EventArgs) Handles Button_syuryou.Click
        ' Close ends this form; per the hint above, the user is returned to the income and expense
        ' input form.
        Close() ' 自身を閉じる手続き。
    End Sub

    Private Sub Button_syuryou_Leave(sender As Object, e As EventArgs) Handles Button_syuryou.Leave

    End Sub
#End Region

#Region "店別集計ボタン"
    Private Sub Button_misebetsu_syukei_Enter(sender As Object, e As EventArgs) Handles Button_misebetsu_syukei.Enter
        Label_msg.Text = "店別集計"
    End Sub

    ' 店集計の手続きを呼び出す。
    Private Sub Button_misebetsu_syukei_Click(sender As Object, e As EventArgs) Handles Button_misebetsu_syukei.Click
        Dim input As Integer
        ' input starts at 0, so the aggregation runs only if syukei_check leaves it at 0.
        syukei_check(input)
        If input = 0 Then  ' 入力制限なしの時に集計を行う
            ' Value is set to 0 before Maximum is lowered to 0. If Value actually changes,
            ' ValueChanged fires while syukei_no still holds the previous aggregation kind, so the
            ' previous view may redraw with the row count set to 0 before the new kind is stored.
            VScrollBar_syukei.Value = 0 ' まず値をゲロッて。
            VScrollBar_syukei.Maximum = 0 ' 一旦スクロールバーをゲロッて。
            ' Stored before the aggregation runs, so later scroll bar moves redraw this
            ' store-level view.
            syukei_no = 1
            syushi_syukei_misebetsu()
        End If
    End Sub

    Private Sub Button_misebetsu_syukei_Leave(sender As Object, e As EventArgs) Handles Button_misebetsu_syukei.Leave

    End Sub
#End Region

#Region "機種別集計ボタン"

    Private Sub Button_kisyubetsu_syukei_Enter(sender As Object, e As EventArgs) Handles Button_kisyubetsu_syukei.Enter
        Label_msg.Text = "機種別集計"
    End Sub

    ' 機種別集計の手続きを呼び出す。
    Private Sub Button_kisyubetsu_syukei_Click(sender As Object, e As EventArgs) Handles Button_kisyubetsu_syukei.Click
        Dim input As Integer
        ' The same check-then-reset sequence as the store button; syukei_no 2 selects the
        ' machine-type redraw in ValueChanged.
        syukei_check(input)
        If input = 0 Then
            VScrollBar_syukei.Value = 0 ' まず値をゲロッテ。
            VScrollBar_syukei.Maximum = 0 ' 一旦スクロールバーをゲロッテ。
            syukei_no = 2
            Call syushi_syukei_kisyubetsu()
        End If
    End Sub

    Private Sub Button_kisyubetsu_syukei_Leave(sender As Object, e As EventArgs) Handles Button_kisyubetsu_syukei.Leave

    End Sub
#End Region

#Region "店機種別ボタン"

    Private Sub Button_misekisyubetsu_syukei_Enter(sender As Object, e As EventArgs) Handles Button_misekisyubetsu_syukei.Enter
        Label_msg.Text = "店機種別集計"
    End Sub

    ' 店機種別集計の手続きを呼び出す。クリックイベントは色を付ける必要なし。
    Private Sub Button_misekisyubetsu_syukei_Click(sender As Object, e As EventArgs) Handles Button_misekisyubetsu_syukei.Click
        Dim input As Integer
        ' syukei_no 3 makes scroll bar moves redraw the store-by-machine view.
        syukei_check(input)
        If input = 0 Then
            VScrollBar_syukei.Value = 0 ' まず値をゲロッテ。
            VScrollBar_syukei.Maximum = 0 ' 一旦スクロールバーをゲロッテ。
            syukei_no = 3 ' 集計項目を控えて
            Call syushi_syukei_misebetsukisyubetsu()
        End If
    End Sub

    Private Sub Button_misekisyubetsu_syukei_Leave(sender As Object, e As EventArgs) Handles Button_misekisyubetsu_syukei.Leave

    End Sub
#End Region

#Region "店機種区分別ボタン"

    Private Sub Button_misekisyukubunbetsu_syukei_Enter(sender As Object, e As EventArgs) Handles Button_misekisyukubunbetsu_syukei.Enter
        Label_msg.Text = "店機種区分別集計"
    End Sub


    ' 店機種区分別集計の手続きを呼び出す。クリックイベントは色を付ける必要なし
    Private Sub Button_misekisyukubunbetsu_syukei_Click(sender As Object, e As EventArgs) Handles Button_misekisyukubunbetsu_syukei.Click
        Dim input As Integer
        ' syukei_no 4 maps to the store, machine and category redraw in ValueChanged.
        syukei_check(input)
        If input = 0 Then
            VScrollBar_syukei.Value = 0 ' まず値をゲロッテ。
            VScrollBar_syukei.Maximum = 0 ' 一旦スクロールバーをゲロッテ。
            syukei_no = 4
            Call syushi_syukei_misebetsukisyukubunbetsu()
        End If
    End Sub

    Private Sub Button_misekisyukubunbetsu_syukei_Leave(sender As Object, e As EventArgs) Handles Button_misekisyukubunbetsu_syukei.Leave

    End Sub
#End Region

#Region "貸玉数テキストボックスクリック処理"

    Private Sub TextBox_kashidama_Enter(sender As Object, e As EventArgs) Handles TextBox_kashidama.Enter
        ' The kashidama box follows the same Enter and Leave highlight pattern as the date and
        ' category boxes.
        Label_msg.Text = My.Resources.kashidama_sentaku_msg
        TextBox_kashidama.BackColor = Color.LightPink
    End Sub


    ' 貸玉数処理をするためのサブルーチンです。
    Private Sub kashidama_show()
        ' 貸玉の一覧を今の収支データから作り直してから表示する。
        syushi_nyuryoku.kashidama_set()
        ' The dialog is created only after kashidama_set has rebuilt the list from the current
        ' data, so it shows up-to-date choices. It is disposed after ShowDialog returns.
        Dim syukei_kashidama_form As New syushi_syukei_kashidama

        ' このフォームを親として指定して表示する。
        syukei_kashidama_form.ShowDialog(Me)
        syukei_kashidama_form.Dispose()
    End Sub

    ' Enterキーで起動します。
    Private Sub TextBox_kashidama_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_kashidama.KeyPress
        ' Enter key path to the same dialog that a double-click opens.
        If e.KeyChar = vbCr Then
            kashidama_show()
        End If
    End Sub

    Private Sub TextBox_kashidama_Leave(sender As Object, e As EventArgs) Handles TextBox_kashidama.Leave
        TextBox_kashidama.BackColor = SystemColors.Window
    End Sub

    ' マウスダブルクリックで起動します。
    Private Sub TextBox_kashidama_DoubleClick(sender As Object, e As EventArgs) Handles TextBox_kashidama.DoubleClick
        kashidama_show()
    End Sub
#End Region

#Region "行の色を交互に変える"

    ' 行の背景色を交互に変えるためのメソッドです。
    Private Sub line_color()
        Dim sukei_hyouji_cnt_2 As Integer
        ' Steps 2, 4 … 20 reach ten rows, skipping header row 1 and every odd row. Each per-column
        ' textbox array must therefore have elements up to index 20. Only even rows are coloured,
        ' and odd rows are not reset here.
        For sukei_hyouji_cnt_2 = 2 To 20 Step 2 ' 偶数行が背景色を変える行です。
            ' (224, 224, 255) is a pale blue-violet, applied to every result column of the row so
            ' that the whole line reads as one band.
            textbox_mise(sukei_hyouji_cnt_2).BackColor = Color.FromArgb(224, 224, 255)
            textbox_kisyu(sukei_hyouji_cnt_2).BackColor = Color.FromArgb(224, 224, 255)
            textbox_kisyukubun(sukei_hyouji_cnt_2).BackColor = Color.FromArgb(224, 224, 255)
            textbox_shisyutsu(sukei_hyouji_cnt_2).BackColor = Color.FromArgb(224, 224, 255)
            textbox_syunyu(sukei_hyouji_cnt_2).BackColor = Color.FromArgb(224, 224, 255)
            textbox_syushi(sukei_hyouji_cnt_2).BackColor = Color.FromArgb(224, 224, 255)
            textbox_kadoujikan_jikan(sukei_hyouji_cnt_2).BackColor = Color.FromArgb(224, 224, 255)
            textbox_kadoujikan_fun(sukei_hyouji_cnt_2).BackColor = Color.FromArgb(224, 224, 255)
            textbox_jikyu(sukei_hyouji_cnt_2).BackColor = Color.FromArgb(224, 224, 255)
            textbox_warisu(sukei_hyouji_cnt_2).BackColor = Color.FromArgb(224, 224, 255) ' 集計割数
        Next sukei_hyouji_cnt_2
    End Sub
#End Region

#Region "現金貯玉換算チェックボックス"
    Private Sub CheckBox_kimgakukansan_Enter(sender As Object, e As EventArgs) Handles CheckBox_genkinkansan.Enter
        ' The checked state converts savings balls to yen at an equal rate. Unchecked converts
        ' cash into a ball or token count, and this hint text tells the user so.
        Label_msg.Text = "チェックをすると貯玉を等価で円に換算、チェックをしないと現金を玉数か枚数に換算"
        ' The pink focus highlight matches the text boxes, but Leave restores the check box's own
        ' dark background rather than SystemColors.Window.
        CheckBox_genkinkansan.BackColor = Color.LightPink
    End Sub

    Private Sub CheckBox_kimgakukansan_Leave(sender As Object, e As EventArgs) Handles CheckBox_genkinkansan.Leave
        CheckBox_genkinkansan.BackColor = Color.FromArgb(&H0, &H0, &H40) ' 濃紺の背景色を指定した。
    End Sub
#End Region

End Class
