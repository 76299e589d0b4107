' Edits a grid of 20 kisyu rows while the syushi_nyuryoku form is hidden, then hands control back
' to that form when the user closes it. Load hides syushi_nyuryoku and copies its position and
' window state. It then gathers the four text box columns and the picture boxes into 1-based
' arrays, wires shared handlers to each column and sets a row-by-row tab order. Finally it draws
' the list, count and colours, positions the scroll bar from syushi_nyuryoku.kisyu_hyouji_pointer,
' clears kisyu_input_err_flg and starts Timer_image. On a user close, kisyu_input_err_flg decides
' whether syushi_nyuryoku is redrawn and shown again or the close is cancelled.
Partial Public Class kisyu_touroku

    Inherits System.Windows.Forms.Form
    Private Sub kisyu_touroku_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        '　×ボタン押下時の処理
        If e.CloseReason = CloseReason.UserClosing Then
            ' Moving focus to the end button takes it off any input box, so that box's Leave
            ' handler runs before kisyu_input_err_flg is read below.
            Button_syuryou.Select()
            If kisyu_input_err_flg = 0 Then
                '       終了処理中の表示
                Label_msg.Text = My.Resources.syuryousyoricyu_msg
                ' Refresh paints the message at once, so it is visible while syushi_hyouji runs on
                ' the UI thread.
                Label_msg.Refresh()
                syushi_nyuryoku.syushi_hyouji()
                syushi_nyuryoku.Visible = True
            Else
                ' A nonzero error flag keeps this form open, and syushi_nyuryoku stays hidden.
                e.Cancel = True
            End If
        End If
    End Sub
    '*****************************************************************************************
    '　　機種入力画面読込処理
    '*****************************************************************************************
    Private Sub kisyu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' One counter is reused by every row loop below.
        Dim for_cnt As Integer

        ' syushi_nyuryoku stays hidden until FormClosing makes it visible again.
        syushi_nyuryoku.Visible = False
        ' ResizeRedraw repaints the whole form on resize, and the other three styles together give
        ' double-buffered painting.
        SetStyle(ControlStyles.ResizeRedraw, True)
        SetStyle(ControlStyles.DoubleBuffer, True)
        SetStyle(ControlStyles.UserPaint, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)                          ' スクロールバーのちらつき対策
        ' This form opens over the hidden form with the same position and window state.
        Me.Top = syushi_nyuryoku.Top
        Me.Left = syushi_nyuryoku.Left
        WindowState = syushi_nyuryoku.WindowState

        ' 機種名入力（テキストボックス）配列の作成
        ReDim textbox_kisyu_meisyou(0 To 20)
        ' Index 0 is never filled and stays Nothing, so every loop runs 1 To 20 and row n uses
        ' element n.
        textbox_kisyu_meisyou(1) = TextBox_kisyu_meisyou1
        textbox_kisyu_meisyou(2) = TextBox_kisyu_meisyou2
        textbox_kisyu_meisyou(3) = TextBox_kisyu_meisyou3
        textbox_kisyu_meisyou(4) = TextBox_kisyu_meisyou4
        textbox_kisyu_meisyou(5) = TextBox_kisyu_meisyou5
        textbox_kisyu_meisyou(6) = TextBox_kisyu_meisyou6
        textbox_kisyu_meisyou(7) = TextBox_kisyu_meisyou7
        textbox_kisyu_meisyou(8) = TextBox_kisyu_meisyou8
        textbox_kisyu_meisyou(9) = TextBox_kisyu_meisyou9
        textbox_kisyu_meisyou(10) = TextBox_kisyu_meisyou10
        textbox_kisyu_meisyou(11) = TextBox_kisyu_meisyou11
        textbox_kisyu_meisyou(12) = TextBox_kisyu_meisyou12
        textbox_kisyu_meisyou(13) = TextBox_kisyu_meisyou13
        textbox_kisyu_meisyou(14) = TextBox_kisyu_meisyou14
        textbox_kisyu_meisyou(15) = TextBox_kisyu_meisyou15
        textbox_kisyu_meisyou(16) = TextBox_kisyu_meisyou16
        textbox_kisyu_meisyou(17) = TextBox_kisyu_meisyou17
        textbox_kisyu_meisyou(18) = TextBox_kisyu_meisyou18
        textbox_kisyu_meisyou(19) = TextBox_kisyu_meisyou19
        textbox_kisyu_meisyou(20) = TextBox_kisyu_meisyou20
        ' 機種名入力テキストボックスイベント
        For for_cnt = 1 To 20
            ' All twenty name boxes share one handler per event, so the handlers must work out the
            ' row from sender.
            AddHandler textbox_kisyu_meisyou(for_cnt).Enter, AddressOf TextBox_kisyu_meisyou_Enter
            AddHandler textbox_kisyu_meisyou(for_cnt).KeyPress, AddressOf TextBox_kisyu_meisyou_KeyPress
            AddHandler textbox_kisyu_meisyou(for_cnt).Leave, AddressOf TextBox_kisyu_meisyou_Leave
        Next

        ' 機種番号入力（テキストボックス）配列の作成
        ReDim textbox_kisyu_bangou(0 To 20)
        textbox_kisyu_bangou(1) = TextBox_kisyu_bangou1
        textbox_kisyu_bangou(2) = TextBox_kisyu_bangou2
        textbox_kisyu_bangou(3) = TextBox_kisyu_bangou3
        textbox_kisyu_bangou(4) = TextBox_kisyu_bangou4
        textbox_kisyu_bangou(5) = TextBox_kisyu_bangou5
        textbox_kisyu_bangou(6) = TextBox_kisyu_bangou6
        textbox_kisyu_bangou(7) = TextBox_kisyu_bangou7
        textbox_kisyu_bangou(8) = TextBox_kisyu_bangou8
        textbox_kisyu_bangou(9) = TextBox_kisyu_bangou9
        textbox_kisyu_bangou(10) = TextBox_kisyu_bangou10
        textbox_kisyu_bangou(11) = TextBox_kisyu_bangou11
        textbox_kisyu_bangou(12) = TextBox_kisyu_bangou12
        textbox_kisyu_bangou(13) = TextBox_kisyu_bangou13
        textbox_kisyu_bangou(14) = TextBox_kisyu_bangou14
        textbox_kisyu_bangou(15) = TextBox_kisyu_bangou15
        textbox_kisyu_bangou(16) = TextBox_kisyu_bangou16
        textbox_kisyu_bangou(17) = TextBox_kisyu_bangou17
        textbox_kisyu_bangou(18) = TextBox_kisyu_bangou18
        textbox_kisyu_bangou(19) = TextBox_kisyu_bangou19
        textbox_kisyu_bangou(20) = TextBox_kisyu_bangou20
        For for_cnt = 1 To 20
            ' The number column gets only Enter and Leave, with no KeyPress handler.
            AddHandler textbox_kisyu_bangou(for_cnt).Enter, AddressOf TextBox_kisyu_bangou_Enter
            AddHandler textbox_kisyu_bangou(for_cnt).Leave, AddressOf TextBox_kisyu_bangou_Leave
        Next

        ' 機種区分入力（テキストボックス）配列の作成
        ReDim textbox_kisyukubun(0 To 20)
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
        ' 機種区分入力テキストボックスイベント
        For for_cnt = 1 To 20
            AddHandler textbox_kisyukubun(for_cnt).Enter, AddressOf TextBox_kisyukubun_Enter
            AddHandler textbox_kisyukubun(for_cnt).KeyPress, AddressOf TextBox_kisyukubun_KeyPress
            AddHandler textbox_kisyukubun(for_cnt).Leave, AddressOf TextBox_kisyukubun_Leave
            ' DoubleClick is wired only on the kubun column.
            AddHandler textbox_kisyukubun(for_cnt).DoubleClick, AddressOf TextBox_kisyukubun_DoubleClick
        Next



        ' 機種備考入力（テキストボックス）配列の作成
        ReDim textbox_kisyu_bikou(0 To 20)
        textbox_kisyu_bikou(1) = TextBox_kisyu_bikou1
        textbox_kisyu_bikou(2) = TextBox_kisyu_bikou2
        textbox_kisyu_bikou(3) = TextBox_kisyu_bikou3
        textbox_kisyu_bikou(4) = TextBox_kisyu_bikou4
        textbox_kisyu_bikou(5) = TextBox_kisyu_bikou5
        textbox_kisyu_bikou(6) = TextBox_kisyu_bikou6
        textbox_kisyu_bikou(7) = TextBox_kisyu_bikou7
        textbox_kisyu_bikou(8) = TextBox_kisyu_bikou8
        textbox_kisyu_bikou(9) = TextBox_kisyu_bikou9
        textbox_kisyu_bikou(10) = TextBox_kisyu_bikou10
        textbox_kisyu_bikou(11) = TextBox_kisyu_bikou11
        textbox_kisyu_bikou(12) = TextBox_kisyu_bikou12
        textbox_kisyu_bikou(13) = TextBox_kisyu_bikou13
        textbox_kisyu_bikou(14) = TextBox_kisyu_bikou14
        textbox_kisyu_bikou(15) = TextBox_kisyu_bikou15
        textbox_kisyu_bikou(16) = TextBox_kisyu_bikou16
        textbox_kisyu_bikou(17) = TextBox_kisyu_bikou17
        textbox_kisyu_bikou(18) = TextBox_kisyu_bikou18
        textbox_kisyu_bikou(19) = TextBox_kisyu_bikou19
        textbox_kisyu_bikou(20) = TextBox_kisyu_bikou20
        ' 機種備考入力テキストボックスイベント
        For for_cnt = 1 To 20
            AddHandler textbox_kisyu_bikou(for_cnt).Enter, AddressOf TextBox_kisyu_bikou_Enter
            AddHandler textbox_kisyu_bikou(for_cnt).KeyPress, AddressOf TextBox_kisyu_bikou_KeyPress
            AddHandler textbox_kisyu_bikou(for_cnt).Leave, AddressOf TextBox_kisyu_bikou_Leave
        Next

        ' 台不可（ピクチャーボックス）配列の作成
        ReDim picturebox_haibi(0 To 20)
        ' The picture boxes are only collected into the array here, and no handlers are attached
        ' to them.
        picturebox_haibi(1) = PictureBox_haibi1
        picturebox_haibi(2) = PictureBox_haibi2
        picturebox_haibi(3) = PictureBox_haibi3
        picturebox_haibi(4) = PictureBox_haibi4
        picturebox_haibi(5) = PictureBox_haibi5
        picturebox_haibi(6) = PictureBox_haibi6
        picturebox_haibi(7) = PictureBox_haibi7
        picturebox_haibi(8) = PictureBox_haibi8
        picturebox_haibi(9) = PictureBox_haibi9
        picturebox_haibi(10) = PictureBox_haibi10
        picturebox_haibi(11) = PictureBox_haibi11
        picturebox_haibi(12) = PictureBox_haibi12
        picturebox_haibi(13) = PictureBox_haibi13
        picturebox_haibi(14) = PictureBox_haibi14
        picturebox_haibi(15) = PictureBox_haibi15
        picturebox_haibi(16) = PictureBox_haibi16
        picturebox_haibi(17) = PictureBox_haibi17
        picturebox_haibi(18) = PictureBox_haibi18
        picturebox_haibi(19) = PictureBox_haibi19
        picturebox_haibi(20) = PictureBox_haibi20


        For for_cnt = 1 To 20
            ' Row n takes n*100+1001 to n*100+1004, so Tab moves number, name, kubun, bikou across
            ' a row and then to the next row. For example, row 1 is 1101 to 1104 and row 20 is
            ' 3001 to 3004.
            textbox_kisyu_bangou(for_cnt).TabIndex = for_cnt * 100 + 1001      '機種番号
            textbox_kisyu_meisyou(for_cnt).TabIndex = for_cnt * 100 + 1002     '機種名
            textbox_kisyukubun(for_cnt).TabIndex = for_cnt * 100 + 1003        '機種区分
            textbox_kisyu_bikou(for_cnt).TabIndex = for_cnt * 100 + 1004       '機種備考
        Next
        ' The scroll bar and buttons start at 10001, above the last row's 3004, so they come after
        ' every row in the tab order.
        VScrollBar_syukei.TabIndex = 10001
        Button_sakujyo.TabIndex = 10002
        Button_ue.TabIndex = 10003
        Button_shita.TabIndex = 10004
        Button_syuryou.TabIndex = 10005

        ' line_y is reset to 1 before the display routines below run.
        line_y = 1
        ' 機種一覧表示
        kisyu_hyouji()
        ' 機種件数表示
        kisyu_kensu_hyouji()
        ' 機種一覧表示（色替処理）
        line_color()
        ' Maximum is set before Value, so the value is checked against 989. A pointer of 1 gives
        ' value 0, and a result outside the bar's Minimum to Maximum throws
        ' ArgumentOutOfRangeException.
        VScrollBar_syukei.Maximum = 989
        VScrollBar_syukei.Value = syushi_nyuryoku.kisyu_hyouji_pointer - 1

        ' 入力エラー状態解除
        kisyu_input_err_flg = 0
        ' 台不可画像サイズ処理フラグを初期化
        haibi_brink_flg = 0
        ' The timer fires every 100 ms once loading ends, after haibi_brink_flg has been cleared
        ' above.
        Timer_image.Interval = 100
        Timer_image.Start()

        ' The last Select wins, so focus ends on row 1's name box.
        TextBox_kisyu_meisyou2.Select()
        TextBox_kisyu_meisyou1.Select()


    End Sub
End Class
