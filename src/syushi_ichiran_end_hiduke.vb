''' <summary>
''' Popup calendar for choosing the end date held by syushi_ichiran in end_nen, end_tsuki and
''' end_hi. Load places the form over the parent's end-date box, gathers the 42 day cells into an
''' array numbered 1 to 42, wires their events and calls hiduke_hyouji. hiduke_hyouji lays out one
''' month as a six-week grid, using the weekday of the 1st as an offset. Each cell's own Enter
''' handler records its grid number in hi_ichi, and a click or the Enter key then runs
''' hiduke_hi_sentaku. hiduke_hi_sentaku turns that number back into a day through karenda_start_hi
''' and karenda_end_hi, writes it to the parent, asks the parent to redisplay and closes. The month
''' buttons change the parent's month and year directly and redraw, and Button_saidai takes the date
''' from the last qualifying row of syushi_nyuryoku.table_syushi.
''' </summary>
Public Class syushi_ichiran_end_hiduke
    ''' <summary>
    ''' Day cells of the grid, seven per week over six weeks; slot 0 is left empty so the index
    ''' equals the cell number 1 to 42 that hi_ichi and the layout arithmetic use.
    ''' </summary>
    Private textbox_hiduke_hi(42) As TextBox
    ''' <summary>
    ''' Grid number (1 to 42) of the cell that last received focus, set by the per-cell Enter
    ''' handlers below and read by hiduke_hi_sentaku.
    ''' </summary>
    Private hi_ichi As Integer

    ''' <summary>
    ''' Number of empty cells before day 1, equal to DayOfWeek of the 1st (Sunday gives 0, Saturday
    ''' 6), so day d sits in cell d plus this value.
    ''' </summary>
    Private karenda_start_hi As Integer
    ''' <summary>
    ''' Number of days in the displayed month, leap day included; together with karenda_start_hi it
    ''' bounds which cells hold a real day.
    ''' </summary>
    Private karenda_end_hi As Integer

    ''' <summary>
    ''' Set to 1 by Load so the first drawing moves focus to the cell of the parent's current
    ''' end_hi; hiduke_hyouji clears it so later month changes leave focus alone.
    ''' </summary>
    Private hiduke_initial_flg As Integer

    '=============================================================================================================================
    Private Sub syushi_ichiran_end_hiduke_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim myCloseReason As CloseReason

        myCloseReason = e.CloseReason
    End Sub
    '=============================================================================================================================
    '============================================================
    Private Sub syushi_ichiran_end_hiduke_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim myI As Integer

        'フレッカとちらつき対応
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        ' Places the popup at the parent's position shifted by the location of its end-date text
        ' box, so it opens at that box's spot.
        Me.Top = syushi_ichiran.Top + syushi_ichiran.TextBox_end_hiduke.Location.Y
        Me.Left = syushi_ichiran.Left + syushi_ichiran.TextBox_end_hiduke.Location.X

        ' Rebuilds the array with slots 0 to 42 before slots 1 to 42 are filled; slot 0 stays
        ' Nothing and no loop touches it.
        ReDim textbox_hiduke_hi(42)

        textbox_hiduke_hi(1) = TextBox_hiduke_hi1
        textbox_hiduke_hi(2) = TextBox_hiduke_hi2
        textbox_hiduke_hi(3) = TextBox_hiduke_hi3
        textbox_hiduke_hi(4) = TextBox_hiduke_hi4
        textbox_hiduke_hi(5) = TextBox_hiduke_hi5
        textbox_hiduke_hi(6) = TextBox_hiduke_hi6
        textbox_hiduke_hi(7) = TextBox_hiduke_hi7
        textbox_hiduke_hi(8) = TextBox_hiduke_hi8
        textbox_hiduke_hi(9) = TextBox_hiduke_hi9
        textbox_hiduke_hi(10) = TextBox_hiduke_hi10
        textbox_hiduke_hi(11) = TextBox_hiduke_hi11
        textbox_hiduke_hi(12) = TextBox_hiduke_hi12
        textbox_hiduke_hi(13) = TextBox_hiduke_hi13
        textbox_hiduke_hi(14) = TextBox_hiduke_hi14
        textbox_hiduke_hi(15) = TextBox_hiduke_hi15
        textbox_hiduke_hi(16) = TextBox_hiduke_hi16
        textbox_hiduke_hi(17) = TextBox_hiduke_hi17
        textbox_hiduke_hi(18) = TextBox_hiduke_hi18
        textbox_hiduke_hi(19) = TextBox_hiduke_hi19
        textbox_hiduke_hi(20) = TextBox_hiduke_hi20
        textbox_hiduke_hi(21) = TextBox_hiduke_hi21
        textbox_hiduke_hi(22) = TextBox_hiduke_hi22
        textbox_hiduke_hi(23) = TextBox_hiduke_hi23
        textbox_hiduke_hi(24) = TextBox_hiduke_hi24
        textbox_hiduke_hi(25) = TextBox_hiduke_hi25
        textbox_hiduke_hi(26) = TextBox_hiduke_hi26
        textbox_hiduke_hi(27) = TextBox_hiduke_hi27
        textbox_hiduke_hi(28) = TextBox_hiduke_hi28
        textbox_hiduke_hi(29) = TextBox_hiduke_hi29
        textbox_hiduke_hi(30) = TextBox_hiduke_hi30
        textbox_hiduke_hi(31) = TextBox_hiduke_hi31
        textbox_hiduke_hi(32) = TextBox_hiduke_hi32
        textbox_hiduke_hi(33) = TextBox_hiduke_hi33
        textbox_hiduke_hi(33) = TextBox_hiduke_hi33
        textbox_hiduke_hi(34) = TextBox_hiduke_hi34
        textbox_hiduke_hi(35) = TextBox_hiduke_hi35
        textbox_hiduke_hi(36) = TextBox_hiduke_hi36
        textbox_hiduke_hi(37) = TextBox_hiduke_hi37
        textbox_hiduke_hi(38) = TextBox_hiduke_hi38
        textbox_hiduke_hi(39) = TextBox_hiduke_hi39
        textbox_hiduke_hi(40) = TextBox_hiduke_hi40
        textbox_hiduke_hi(41) = TextBox_hiduke_hi41
        textbox_hiduke_hi(42) = TextBox_hiduke_hi42


        '各テキストボックスへのイベント
        For myI = 1 To 42
            ' Every cell shares these handlers, so which cell fired is known only through hi_ichi,
            ' which the cell-specific Enter handlers declared with Handles further down set.
            AddHandler textbox_hiduke_hi(myI).Enter, AddressOf TextBox_hiduke_hi_Enter
            AddHandler textbox_hiduke_hi(myI).KeyPress, AddressOf TextBox_hiduke_hi_KeyPress
            AddHandler textbox_hiduke_hi(myI).KeyDown, AddressOf TextBox_hiduke_hi_keydown
            AddHandler textbox_hiduke_hi(myI).Leave, AddressOf TextBox_hiduke_hi_Leave

            'クリックイベント
            AddHandler textbox_hiduke_hi(myI).Click, AddressOf TextBox_hiduke_hi_Click
        Next

        'ＴＡＢオーダー
        For myI = 1 To 42
            ' Tab walks the grid left to right, week by week, then reaches the buttons and the
            ' year and month boxes; hiduke_hyouji turns TabStop off on blank cells so only real
            ' days are visited.
            textbox_hiduke_hi(myI).TabIndex = myI
        Next
        Button_raigetsu.TabIndex = 43
        Button_sengetsu.TabIndex = 44
        Button_saidai.TabIndex = 45
        TextBox_hiduke_nen.TabIndex = 46
        TextBox_hiduke_tsuki.TabIndex = 47


        ' Must be set before the first hiduke_hyouji call, which uses it once to focus the current
        ' end day.
        hiduke_initial_flg = 1

        hiduke_hyouji()
    End Sub
    '============================================================
    Private Sub hiduke_hyouji()
        Dim myI As Integer
        Dim myCount As Integer

        Dim my_start_yobi_no As Integer = 0
        Dim myDate As DateTime

        Dim my_yomi() As Integer

        Dim uruu_flg As Integer
        Dim nen_num As Integer
        Dim tsuki_num As Integer
        Dim tyokusetu_flg As Integer

        ' The year and month boxes are refilled from the parent's values on every redraw and then
        ' read back below, so they always show the month being drawn.
        TextBox_hiduke_nen.Text = syushi_ichiran.end_nen.ToString("0")
        TextBox_hiduke_tsuki.Text = syushi_ichiran.end_tsuki.ToString("0")

        '開始月初めの曜日を求める
        Try     '例：2004年2月31日 とすると、ここでエラーが出る
            ' Builds a date string for the 1st of the month and converts it; if the conversion
            ' throws, the empty Catch leaves my_start_yobi_no at 0, so day 1 is drawn in the first
            ' cell.
            myDate = "#" & TextBox_hiduke_nen.Text & "/" & TextBox_hiduke_tsuki.Text & "/01#" '★
            my_start_yobi_no = myDate.DayOfWeek
        Catch
        End Try
        '--------------------------------------
        'データ（table）をテキストボックスに書き込んでいく
        For myI = 1 To 42
            ' Every cell starts blank, grey and skipped by Tab; only cells that receive a day are
            ' switched back on in the loop further down.
            textbox_hiduke_hi(myI).Text = ""
            textbox_hiduke_hi(myI).TabStop = False

            textbox_hiduke_hi(myI).BackColor = Color.LightGray
        Next
        '------------------------------------------------
        myCount = 0
        ' Days per month indexed by month number, with a 0 placeholder at index 0 so my_yomi(12)
        ' is December.
        my_yomi = New Integer() {0, 31, 28, 31, 30, 31, 30, 31, 31, 30, 31, 30, 31}
        uruu_flg = 0
        ' Leap rule: a year divisible by 4 is leap unless it is divisible by 100, except when it
        ' is divisible by 400; 2024 gives 1, 2100 gives 0, and 2000 gives 1 because the 400 test
        ' runs last and overrides the 100 test.
        If syushi_ichiran.end_nen Mod 4 = 0 Then
            uruu_flg = 1                                                                    ' 代入のため = を使う
            If syushi_ichiran.end_nen Mod 100 = 0 Then
                uruu_flg = 0
            End If
            If syushi_ichiran.end_nen Mod 400 = 0 Then
                uruu_flg = 1
            End If
        End If

        ' Only February gains the leap day, making it 29 in leap years.
        If syushi_ichiran.end_tsuki = 2 Then
            my_yomi(2) = my_yomi(2) + uruu_flg
        End If
        ' Same year and month as the parent's values, read back from the boxes; they drive the
        ' today check and karenda_end_hi.
        nen_num = Val(TextBox_hiduke_nen.Text)
        tsuki_num = Val(TextBox_hiduke_tsuki.Text)

        For myI = 1 To my_yomi(syushi_ichiran.end_tsuki)
            myCount = myCount + 1
            ' Cell number for day myI: when the 1st is a Wednesday (offset 3), day 1 lands in cell
            ' 4 and day 31 in cell 34; the largest case, offset 6 with 31 days, reaches cell 37,
            ' within the 42 cells.
            tyokusetu_flg = myI + my_start_yobi_no                                          ' 代入のため = を使う

            textbox_hiduke_hi(tyokusetu_flg).Text = myCount.ToString("0")
            textbox_hiduke_hi(tyokusetu_flg).TabStop = True                                 ' 代入のため = を使う

            textbox_hiduke_hi(tyokusetu_flg).BackColor = Color.White

            '今日の日付であれば
            myDate = Now()

            ' When today's date falls in the shown month, that cell is tinted light blue instead
            ' of white.
            If (myDate.Year = nen_num) AndAlso (myDate.Month = tsuki_num) AndAlso (myDate.Day = myI) Then
                textbox_hiduke_hi(tyokusetu_flg).BackColor = Color.LightBlue
            End If

            ' Only on the first drawing after Load, and only when end_hi matches this day, the
            ' matching cell gets focus.
            If (hiduke_initial_flg = 1) Then
                If (syushi_ichiran.end_nen = nen_num) AndAlso (syushi_ichiran.end_tsuki = tsuki_num) AndAlso (syushi_ichiran.end_hi = myI) Then
                    '★★★★★れんだの始めの仮印★★★★★
                    hiduke_initial_flg = 0
                    ' Select gives this cell focus, so Tab and the Enter key start from the
                    ' current end day.
                    textbox_hiduke_hi(tyokusetu_flg).Select()
                End If
            End If
        Next myI
        ' Cleared even when no cell matched, so the initial focus step never repeats on later
        ' redraws.
        hiduke_initial_flg = 0

        ' Saved for hiduke_hi_sentaku, which maps a cell back to a day using these two values.
        karenda_start_hi = my_start_yobi_no
        karenda_end_hi = my_yomi(tsuki_num)

    End Sub
    '============================================================

    Private Sub Button_raigetsu_Enter(sender As Object, e As EventArgs) Handles Button_raigetsu.Enter


    End Sub
    '============================================================
    Private Sub Button_raigetsu_Click(sender As Object, e As EventArgs) Handles Button_raigetsu.Click

        ' The day is reset to 1, which exists in every month, before the month moves forward.
        syushi_ichiran.end_hi = 1
        syushi_ichiran.end_tsuki = syushi_ichiran.end_tsuki + 1
        ' December rolls over to January of the next year; past 3000 the date is held at December
        ' 3000, so the button then redraws the same month.
        If syushi_ichiran.end_tsuki > 12 Then
            syushi_ichiran.end_tsuki = 1
            syushi_ichiran.end_nen = syushi_ichiran.end_nen + 1
            If syushi_ichiran.end_nen > 3000 Then
                syushi_ichiran.end_nen = 3000
                syushi_ichiran.end_tsuki = 12
            End If
        End If

        ' Redraws from the parent's updated values; no cell is focused because hiduke_initial_flg
        ' is already 0.
        hiduke_hyouji()
    End Sub
    '============================================================

    Private Sub Button_raigetsu_Leave(sender As Object, e As EventArgs) Handles Button_raigetsu.Leave
        'このボタンをフォーカスが離れる時の「仮」操作

    End Sub

    '============================================================
    Private Sub Button_sengetsu_Enter(sender As Object, e As EventArgs) Handles Button_sengetsu.Enter

    End Sub
    '============================================================
    Private Sub Button_sengetsu_Click(sender As Object, e As EventArgs) Handles Button_sengetsu.Click
        ' The day is reset to 1 before the month moves back one.
        syushi_ichiran.end_hi = 1
        syushi_ichiran.end_tsuki = syushi_ichiran.end_tsuki - 1
        ' January rolls back to December of the previous year; below 2000 the date is held at
        ' January 2000, so the button then redraws the same month.
        If syushi_ichiran.end_tsuki < 1 Then
            syushi_ichiran.end_tsuki = 12
            syushi_ichiran.end_nen = syushi_ichiran.end_nen - 1
            If syushi_ichiran.end_nen < 2000 Then
                syushi_ichiran.end_nen = 2000
                syushi_ichiran.end_tsuki = 1
            End If
        End If

        hiduke_hyouji()

    End Sub
    '============================================================
    Private Sub Button_sengetsu_Leave(sender As Object, e As EventArgs) Handles Button_sengetsu.Leave
        'このボタンをフォーカスが離れる時の「仮」操作

    End Sub
    '============================================================
    Private Sub hiduke_hi_sentaku()

        ' Accepts only cells that hold a day: with offset 3 and 30 days, cells 4 to 33 pass and
        ' cell 10 gives end_hi 7, while a blank cell such as 2 or 35 is ignored and the form stays
        ' open.
        If hi_ichi >= karenda_start_hi + 1 And hi_ichi <= karenda_end_hi + karenda_start_hi Then
            syushi_ichiran.end_hi = hi_ichi - karenda_start_hi
            ' The parent redisplays its end date from the new end_hi before this form closes.
            syushi_ichiran.end_hiduke_hyouji()

            Me.Close()
        End If
    End Sub
    '=============================================================================================================================
    Private Sub TextBox_hiduke_hi_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' The Enter key in a cell picks the focused cell's day, the same as a click.
        If e.KeyChar = vbCr Then
            hiduke_hi_sentaku()
        End If

    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi_keydown(sender As Object, e As KeyEventArgs)
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi_Click(sender As Object, e As EventArgs)
        ' A click picks the day for hi_ichi, which the cell's Enter handler sets when the click
        ' gives the cell focus.
        hiduke_hi_sentaku()
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi_Leave(sender As Object, e As EventArgs)
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi_Enter(sender As Object, e As EventArgs)
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi1_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi1.Enter
        ' Each cell has its own Enter handler that stores its fixed grid number, because the
        ' shared handlers wired in Load do not tell cells apart.
        hi_ichi = 1
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi2_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi2.Enter
        hi_ichi = 2
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi3_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi3.Enter
        hi_ichi = 3
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi4_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi4.Enter
        hi_ichi = 4
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi5_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi5.Enter
        hi_ichi = 5
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi6_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi6.Enter
        hi_ichi = 6
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi7_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi7.Enter
        hi_ichi = 7
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi8_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi8.Enter
        hi_ichi = 8
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi9_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi9.Enter
        hi_ichi = 9
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi10_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi10.Enter
        hi_ichi = 10
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi11_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi11.Enter
        hi_ichi = 11
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi12_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi12.Enter
        hi_ichi = 12
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi13_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi13.Enter
        hi_ichi = 13
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi14_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi14.Enter
        hi_ichi = 14
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi15_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi15.Enter
        hi_ichi = 15
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi16_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi16.Enter
        hi_ichi = 16
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi17_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi17.Enter
        hi_ichi = 17
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi18_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi18.Enter
        hi_ichi = 18
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi19_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi19.Enter
        hi_ichi = 19
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi20_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi20.Enter
        hi_ichi = 20
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi21_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi21.Enter
        hi_ichi = 21
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi22_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi22.Enter
        hi_ichi = 22
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi23_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi23.Enter
        hi_ichi = 23
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi24_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi24.Enter
        hi_ichi = 24
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi25_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi25.Enter
        hi_ichi = 25
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi26_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi26.Enter
        hi_ichi = 26
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi27_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi27.Enter
        hi_ichi = 27
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi28_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi28.Enter
        hi_ichi = 28
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi29_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi29.Enter
        hi_ichi = 29
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi30_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi30.Enter
        hi_ichi = 30
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi31_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi31.Enter
        hi_ichi = 31
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi32_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi32.Enter
        hi_ichi = 32
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi33_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi33.Enter
        hi_ichi = 33
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi34_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi34.Enter
        hi_ichi = 34
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi35_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi35.Enter
        hi_ichi = 35
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi36_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi36.Enter
        hi_ichi = 36
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi37_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi37.Enter
        hi_ichi = 37
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi38_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi38.Enter
        hi_ichi = 38
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi39_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi39.Enter
        hi_ichi = 39
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi40_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi40.Enter
        hi_ichi = 40
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi41_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi41.Enter
        hi_ichi = 41
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Sub TextBox_hiduke_hi42_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi42.Enter
        hi_ichi = 42
    End Sub

    '=============================================================================================================================

    Private Sub Button_saidai_Click(sender As Object, e As EventArgs) Handles Button_saidai.Click

        ' Takes the end date from syushi_nyuryoku.table_syushi instead of from the calendar grid.
        With syushi_nyuryoku

            ' Scans rows from syushi_kensu_max down to 1, so the highest-numbered qualifying row
            ' wins; if no row qualifies, nothing changes and the form stays open.
            For myI2 As Integer = .syushi_kensu_max To 1 Step -1

                ' A row qualifies when column 2 evaluates to 0 through Val and columns 3, 4 and 5,
                ' used as year, month and day, are all non-empty.
                If (Val(.table_syushi(myI2, 2)) = 0) AndAlso (.table_syushi(myI2, 3) <> "") AndAlso (.table_syushi(myI2, 4) <> "") AndAlso (.table_syushi(myI2, 5) <> "") Then
                    ' Val turns the stored text into numbers for the parent's end year, month and
                    ' day.
                    syushi_ichiran.end_nen = Val(.table_syushi(myI2, 3))
                    syushi_ichiran.end_tsuki = Val(.table_syushi(myI2, 4))
                    syushi_ichiran.end_hi = Val(.table_syushi(myI2, 5))
                    syushi_ichiran.end_hiduke_hyouji()
                    ' Setting the counter to 1 makes Next step it to 0, below the end value, so
                    ' the scan stops after this row.
                    myI2 = 1

                    ' Close does not leave the method; the loop ends because of the counter change
                    ' above.
                    Me.Close()
                End If
            Next


        End With
    End Sub
    '=============================================================================================================================
    Private Sub Button_saidai_Enter(sender As Object, e As EventArgs) Handles Button_saidai.Enter

    End Sub
    '=============================================================================================================================
    Private Sub Button_saidai_Leave(sender As Object, e As EventArgs) Handles Button_saidai.Leave

    End Sub
    '=============================================================================================================================

End Class
