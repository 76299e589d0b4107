' Handles part of a Windows Forms screen that tallies results by weekday. The kisyukubun,
' daibangou and kashidama text boxes and the start and end date boxes each open a modal picker
' dialog on the Enter key or a double-click, turn pink while focused and put a hint into
' Label_msg. The tally button first runs syukei_check, which packs the start and end fields into
' comparable integers and rejects a start after the end, and only then calls
' syushi_syukei_hibetsu. start_hiduke_hyouji and end_hiduke_hyouji redraw the date boxes from the
' stored year, month and day fields, adding a weekday label and a colour.
Option Strict On

Partial Public Class youbibetsu_syukei
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The pink set here lasts only while the box has focus, because the matching Leave handler
    ''' puts back SystemColors.Window; the other inputs follow the same Enter and Leave pairing.
    ''' </summary>
    Private Sub TextBox_kisyukubun_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun.Enter
        ''フォーカスを受け取った時に色を変える
        Label_msg.Text = My.Resources.kisyukubun_sentaku_msg
        TextBox_kisyukubun.BackColor = Color.LightPink
    End Sub
    Private Sub TextBox_kisyukubun_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_kisyukubun.KeyPress
        ''キーを押して対応した処理に飛ぶ
        Select Case e.KeyChar
            ' Only a carriage return opens the dialog; e.Handled is never set, so every other key
            ' reaches the text box as normal.
            Case CChar(vbCr)
                hibetsu_syukei_kisyukubun_show()
        End Select
    End Sub
    Private Sub TextBox_kisyukubun_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun.DoubleClick
        ''ダブルクリックで対応した処理に飛ぶ
        hibetsu_syukei_kisyukubun_show()
    End Sub
    Private Sub TextBox_kisyukubun_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun.Leave
        ''フォーカスを失った時の色
        TextBox_kisyukubun.BackColor = SystemColors.Window
    End Sub

    ''' <summary>
    ''' A new dialog is built on each call, and ShowDialog with Me as owner blocks here until it
    ''' closes. The explicit Dispose is needed because a form shown modally is only hidden, not
    ''' disposed, when it closes.
    ''' </summary>
    Private Sub daibangou_show()
        ''台名候補フォームを表示する
        Dim daibangou As New youbibetsu_syukei_daibangou
        ''台名候補フォームを表示してる間は親をロック
        daibangou.ShowDialog(Me)
        daibangou.Dispose()

    End Sub
    Private Sub TextBox_daibangou_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_daibangou.Enter
        ''フォーカスを受け取った時に色を変える
        Label_msg.Text = My.Resources.daibangou_sentaku_msg
        TextBox_daibangou.BackColor = Color.LightPink
    End Sub
    Private Sub TextBox_daibangou_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_daibangou.KeyPress
        ''キーを押して対応した処理に飛ぶ
        Select Case e.KeyChar
            Case CChar(vbCr)
                daibangou_show()
        End Select
    End Sub
    Private Sub TextBox_daibangou_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_daibangou.DoubleClick
        ''ダブルクリックで対応した処理に飛ぶ
        daibangou_show()
    End Sub
    Private Sub TextBox_daibangou_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_daibangou.Leave
        ''フォーカスを失った時の色
        TextBox_daibangou.BackColor = SystemColors.Window
    End Sub

    Private Sub Button_syuryou_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_syuryou.Enter
        ' Entering this button only changes the hint; the Click handler below is what closes the
        ' form.
        Label_msg.Text = "曜日別集計終了（収支入力に戻ります。）"
    End Sub
    Private Sub Button_syuryou_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_syuryou.Click
        ''終了ボタンが押されたとき
        Me.Close()
    End Sub
    Private Sub Button_syuryou_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_syuryou.Leave
    End Sub

    Private Sub Button_hibetsu_syukei_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_syukei.Enter
        Label_msg.Text = "曜日別集計"

    End Sub
    Private Sub Button_syukei_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_syukei.Click
        ' err_flg starts at 0 and goes ByRef to syukei_check, which sets it to 1 on a bad date
        ' range, so syukeikubun_bangou is set and the tally runs only when the range is accepted.
        Dim err_flg As Integer = 0
        syukei_check(err_flg)
        If err_flg = 0 Then
            syukeikubun_bangou = 1
            syushi_syukei_hibetsu()
        End If
    End Sub
    Private Sub Button_hibetsu_syukei_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_syukei.Leave
    End Sub

    Private Sub TextBox_kashidama_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kashidama.Enter
        ''フォーカスを受け取った時に色を変える
        Label_msg.Text = My.Resources.kashidama_sentaku_msg
        TextBox_kashidama.BackColor = Color.LightPink
    End Sub
    Private Sub TextBox_kashidama_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_kashidama.KeyPress
        ''キーを押して対応した処理に飛ぶ
        Select Case e.KeyChar
            Case CChar(vbCr)
                kashidama_show()
        End Select
    End Sub
    Private Sub TextBox_kashidama_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kashidama.Leave
        ''フォーカスを失った時の色
        TextBox_kashidama.BackColor = SystemColors.Window
    End Sub
    Private Sub TextBox_kashidama_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kashidama.DoubleClick
        ''ダブルクリックで対応した処理に飛ぶ
        kashidama_show()
    End Sub
    Private Sub kashidama_show()
        ''貸玉候補フォームを表示する
        Dim kashidama_sentaku As New youbibetsu_syukei_kashidama
        ''貸玉候補フォームを表示してる間は親をロック
        kashidama_sentaku.ShowDialog(Me)
        kashidama_sentaku.Dispose()
    End Sub

    ''' <summary>
    ''' Tints rows 2, 4 and 6 of the seven text box arrays: syu starts at 2 and steps by 2, and the
    ''' loop ends once syu reaches 8. The Do ... Loop While form always runs the body at least once.
    ''' </summary>
    Private Sub line_color()
        Dim syu As Integer
        ''ライン色を変える
        syu = 2
        Do
            textbox_shisyutsu(syu).BackColor = Color.FromArgb(224, 224, 255)
            textbox_syunyu(syu).BackColor = Color.FromArgb(224, 224, 255)
            textbox_syushi(syu).BackColor = Color.FromArgb(224, 224, 255)
            textbox_kadoujikan_jikan(syu).BackColor = Color.FromArgb(224, 224, 255)
            textbox_kadoujikan_fun(syu).BackColor = Color.FromArgb(224, 224, 255)
            textbox_warisu(syu).BackColor = Color.FromArgb(224, 224, 255)
            textbox_jikyu(syu).BackColor = Color.FromArgb(224, 224, 255)
            syu = syu + 2
        Loop While syu <= 7
    End Sub
    Public Sub start_hiduke_hyouji()
        Dim youbi_y As String
        Dim youbi As Integer
        Dim work3 As Integer
        Dim work4 As DateTime

        Try
            ' Builds a "#yyyy/MM/dd#" date literal from the start fields so that CDate can yield
            ' DayOfWeek, which then indexes syushi_nyuryoku.table_youbi for the weekday label.
            work4 = CDate("#" & start_nen.ToString("0000") & "/" & start_tsuki.ToString("00") & "/" & start_hi.ToString("00") & "#")
            youbi_y = syushi_nyuryoku.table_youbi(work4.DayOfWeek)
            youbi = work4.DayOfWeek
        Catch ex As Exception
            youbi_y = "日"
            youbi = 0
        End Try

        ''文字列に直して０埋め
        work3 = Me.start_nen * 10000 + Me.start_tsuki * 100 + Me.start_hi
        ' The codes follow DayOfWeek, where 0 is Sunday (red) and 6 is Saturday (blue); every
        ' other day uses the default text colour.
        Select Case youbi
            Case 0
                TextBox_start_hiduke.ForeColor = Color.Red
            Case 6
                TextBox_start_hiduke.ForeColor = Color.Blue
            Case Else
                TextBox_start_hiduke.ForeColor = SystemColors.WindowText
        End Select
        TextBox_start_hiduke.Text = work3.ToString("0000-00-00 ") + youbi_y
    End Sub
    ''' <summary>
    ''' Mirrors start_hiduke_hyouji for the end fields and the end box, including the same fallback
    ''' when CDate fails, so a change to one should be made to the other.
    ''' </summary>
    Public Sub end_hiduke_hyouji()
        Dim youbi_y As String
        Dim work3 As Integer
        Dim youbi As Integer
        Dim work4 As DateTime

        Try
            work4 = CDate("#" & end_nen.ToString("0000") & "/" & end_tsuki.ToString("00") & "/" & end_hi.ToString("00") & "#")
            youbi_y = syushi_nyuryoku.table_youbi(work4.DayOfWeek)
            youbi = work4.DayOfWeek
        Catch ex As Exception
            youbi_y = "日"
            youbi = 0
        End Try

        work3 = Me.end_nen * 10000 + Me.end_tsuki * 100 + Me.end_hi
        Select Case youbi
            Case 0
                TextBox_end_hiduke.ForeColor = Color.Red
            Case 6
                TextBox_end_hiduke.ForeColor = Color.Blue
            Case Else
                TextBox_end_hiduke.ForeColor = SystemColors.WindowText
        End Select
        TextBox_end_hiduke.Text = work3.ToString("0000-00-00 ") + youbi_y
    End Sub

    Private Sub TextBox_start_hiduke_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_start_hiduke.Enter
        ''フォーカスを受け取った時に色を変える
        Label_msg.Text = My.Resources.kaishihiduke_sentaku_msg
        TextBox_start_hiduke.BackColor = Color.LightPink
    End Sub
    Private Sub TextBox_start_hiduke_doubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_start_hiduke.DoubleClick
        ''ダブルクリックで対応した処理に飛ぶ
        youbibetsu_syukei_start_hiduke_show()
    End Sub
    Private Sub TextBox_start_hiduke_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_start_hiduke.KeyPress
        ''キーを押して対応した処理に飛ぶ
        Select Case e.KeyChar
            Case CChar(vbCr)
                youbibetsu_syukei_start_hiduke_show()
        End Select
    End Sub
    Private Sub TextBox_start_hiduke_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_start_hiduke.Leave
        ''フォーカスを失った時の色
        TextBox_start_hiduke.BackColor = SystemColors.Window
    End Sub
    ''' <summary>
    ''' Opens the start-date picker modally and disposes it afterwards, following the same pattern
    ''' as daibangou_show.
    ''' </summary>
    Private Sub youbibetsu_syukei_start_hiduke_show()
        ''開始日カレンダーを表示する
        Dim syukei_start As New youbibetsu_syukei_start_hiduke
        ''開始日カレンダーを表示してる間は親をロック
        syukei_start.ShowDialog(Me)
        syukei_start.Dispose()
    End Sub
    ''' <summary>
    ''' Opens the end-date picker modally and disposes it afterwards, the counterpart of the
    ''' start-date picker.
    ''' </summary>
    Private Sub youbibetsu_syukei_end_hiduke_show()
        ''収支入力初期値検索終了日閲覧フォームを表示する
        Dim syukei_end As New youbibetsu_syukei_end_hiduke
        ''検索終了日選択フォームを表示してる間は親をロック
        syukei_end.ShowDialog(Me)
        syukei_end.Dispose()
    End Sub

    Private Sub TextBox_end_hiduke_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_end_hiduke.Enter
        ''フォーカスを受け取った時に色を変える
        Label_msg.Text = My.Resources.syuryouhiduke_sentaku_msg
        TextBox_end_hiduke.BackColor = Color.LightPink
    End Sub
    Private Sub TextBox_end_hiduke_doubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_end_hiduke.DoubleClick
        ''ダブルクリックで対応した処理に飛ぶ
        youbibetsu_syukei_end_hiduke_show()
    End Sub
    Private Sub TextBox_end_hiduke_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_end_hiduke.KeyPress
        Select Case e.KeyChar
            Case CChar(vbCr)
                youbibetsu_syukei_end_hiduke_show()
        End Select
    End Sub
    Private Sub TextBox_end_hiduke_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_end_hiduke.Leave
        ''フォーカスを失った時の色
        TextBox_end_hiduke.BackColor = SystemColors.Window
    End Sub
    ''' <summary>
    ''' With month and day kept below 100, comparing the packed integers gives the same order as
    ''' comparing the dates. For example, year 12, month 3, day 4 gives 120304, which is below
    ''' 121001 for year 12, month 10, day 1.
    ''' </summary>
    Private Sub hiduke_set()
        ''日付を年月日の数値としたものを作って保存
        hiduke_start = start_nen * 10000 + start_tsuki * 100 + start_hi
        hiduke_end = end_nen * 10000 + end_tsuki * 100 + end_hi
    End Sub

    ''' <summary>
    ''' Calls hiduke_set first so that the comparison uses the current fields rather than older
    ''' packed values. Equal start and end dates pass; only a start after the end is rejected.
    ''' </summary>
    Private Sub syukei_check(ByRef err_flg As Integer)
        Dim msg As syushi_nyuryoku

        ''日付を数値としたものをセットする
        hiduke_set()

        '' 開始日、終了日の前後チェック
        If hiduke_start > hiduke_end Then
            ' The title, text, position and size are written to fields of syushi_nyuryoku just
            ' before msgbox_okonly is shown modally.
            msg = syushi_nyuryoku
            msg.msgbox_title = My.Resources.title_msg & "　曜日別集計"
            msg.msgbox_msg = My.Resources.hiduke_daisyouhikaku_check_msg
            ''msgbox表示位置は親の中央あたりになるように
            msg.msgbox_x = Me.Left + 200
            msg.msgbox_y = Me.Top + 200
            msg.msgbox_width = 300
            msg.msgbox_height = 150
            msg.msgbox_no = 0
            Dim msgbox As New msgbox_okonly
            msgbox.ShowDialog(Me)
            msgbox.Dispose()

            ''エラーのときはフォーカスをテキストボックスに戻す
            TextBox_start_hiduke.Select()
            err_flg = 1

        End If
    End Sub
    ''' <summary>
    ''' Unlike the text boxes, the checkbox's Leave handler does not restore SystemColors.Window; it
    ''' restores the dark navy Color.FromArgb(0, 0, 64) instead.
    ''' </summary>
    Private Sub CheckBox_kimgakukansan_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_genkinkansan.Enter
        Label_msg.Text = "チェックをすると貯玉を等価で円に換算、チェックをしないと現金を玉数か枚数に換算"
        CheckBox_genkinkansan.BackColor = Color.LightPink
    End Sub
    Private Sub CheckBox_kimgakukansan_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_genkinkansan.Leave
        CheckBox_genkinkansan.BackColor = Color.FromArgb(0, 0, 64)
    End Sub

End Class
