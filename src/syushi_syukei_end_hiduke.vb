''' <summary>
''' A month-grid date picker that lets the user choose the end date held in syushi_syukei (end_nen,
''' end_tsuki, end_hi). On load it places itself over syushi_syukei's end-date text box, collects
''' the 42 day cells into an array and calls hiduke_hyouji, which lays out the month starting from
''' the weekday of the 1st. Each cell's own Enter handler records its grid position in hi_ichi. A
''' click or the Enter key then turns that position back into a day number, writes it to
''' syushi_syukei, asks it to refresh its display and closes the form. The next and previous buttons
''' change the shared month and redraw, while Button_saidai takes a date from a table in
''' syushi_nyuryoku instead.
''' </summary>
Public Class syushi_syukei_end_hiduke
    ''' <summary>
    ''' Day cells are indexed 1 to 42, six weeks of seven days. Element 0 stays empty so the index
    ''' matches both the cell name and the grid position.
    ''' </summary>
    Dim textbox_hiduke_hi(42) As TextBox
    ''' <summary>
    ''' Grid position (1–42) of the cell that last received focus. The per-cell Enter handlers set
    ''' it and hiduke_hi_sentaku reads it.
    ''' </summary>
    Dim hi_ichi As Integer
    ''' <summary>
    ''' Weekday of the 1st (0 = Sunday … 6 = Saturday), which is also the number of blank cells
    ''' before day 1. hiduke_hyouji stores it.
    ''' </summary>
    Dim karenda_start_hi As Integer
    ''' <summary>
    ''' Number of days in the month shown, so valid cells run from karenda_start_hi + 1 to
    ''' karenda_start_hi + karenda_end_hi.
    ''' </summary>
    Dim karenda_end_hi As Integer
    ''' <summary>
    ''' Set to 1 only for the first hiduke_hyouji call after load, so the cell of the stored end_hi
    ''' is selected once. Later redraws see 0.
    ''' </summary>
    Dim hiduke_initial_flg As Integer

    ''' <summary>
    ''' Runs on closing but does no work; the chosen date has already been written to syushi_syukei
    ''' before Me.Close is called.
    ''' </summary>
    Private Sub syushi_syukei_end_hiduke_hiduke_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Private Sub syushi_syukei_end_hiduke_hiduke_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Double-buffered user painting reduces flicker when the 42 cells are recoloured on each
        ' month change.
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        ' Sets the form's top-left corner to syushi_syukei's position plus the offset of its
        ' TextBox_end_hiduke, so the calendar opens over that box.
        Me.Top = syushi_syukei.Top + syushi_syukei.TextBox_end_hiduke.Location.Y
        Me.Left = syushi_syukei.Left + syushi_syukei.TextBox_end_hiduke.Location.X

        ' ReDim creates a fresh array of 43 slots before the designer text boxes are stored by
        ' grid position.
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
        ' Every cell shares these handlers, but only KeyPress and Click act. hi_ichi is set by the
        ' separate per-cell Enter handlers further down.
        For i = 1 To 42
            AddHandler textbox_hiduke_hi(i).Enter, AddressOf TextBox_hiduke_hi_Enter
            AddHandler textbox_hiduke_hi(i).KeyPress, AddressOf TextBox_hiduke_hi_KeyPress
            AddHandler textbox_hiduke_hi(i).KeyDown, AddressOf TextBox_hiduke_hi_keydown
            AddHandler textbox_hiduke_hi(i).Leave, AddressOf TextBox_hiduke_hi_Leave
            AddHandler textbox_hiduke_hi(i).Click, AddressOf TextBox_hiduke_hi_Click
        Next

        'タブインデックス
        For i = 1 To 42
            ' Tab order equals grid position, so Tab walks the days left to right, week by week.
            ' hiduke_hyouji later removes blank cells from tabbing.
            textbox_hiduke_hi(i).TabIndex = i
        Next
        ' The navigation buttons and then the year and month boxes come after the last cell in tab
        ' order.
        Button_raigetsu.TabIndex = 43
        Button_sengetsu.TabIndex = 44
        Button_saidai.TabIndex = 45

        TextBox_hiduke_nen.TabIndex = 46
        TextBox_hiduke_tsuki.TabIndex = 47

        ' Must be set before hiduke_hyouji so the first draw moves focus to the stored end day.
        hiduke_initial_flg = 1

        Call hiduke_hyouji()

    End Sub

    ''' <summary>
    ''' Redraws the grid for syushi_syukei.end_nen and end_tsuki. Every cell is cleared and greyed,
    ''' then day d goes to cell d + the weekday of the 1st and is made white and tabbable. Example:
    ''' a month whose 1st is a Wednesday gives week_number 3, so day 1 lands in cell 4 and day 31 in
    ''' cell 34. The latest possible last cell is 6 + 31 = 37, within the 42 cells.
    ''' </summary>
    Private Sub hiduke_hyouji()

        TextBox_hiduke_nen.Text = syushi_syukei.end_nen.ToString("0") 'スペース+年を表示
        TextBox_hiduke_tsuki.Text = syushi_syukei.end_tsuki.ToString("0") 'スペース+月を表示

        '指定日の曜日を返す
        Dim week_number As Integer = 0
        ' Joins the year and month boxes into a date literal for the 1st. If the conversion
        ' throws, the error is swallowed and week_number stays 0, so day 1 is drawn in cell 1.
        Try
            week_number = CDate("#" & TextBox_hiduke_nen.Text & "/" & TextBox_hiduke_tsuki.Text & "/01#").DayOfWeek
        Catch

        End Try

        '各コントロールの色，可否を設定
        For i = 1 To 42
            ' Resets all 42 cells so that days left over from a longer previous month do not stay
            ' visible.
            textbox_hiduke_hi(i).Text = ""
            textbox_hiduke_hi(i).TabStop = False
            textbox_hiduke_hi(i).BackColor = Color.LightGray
        Next


        '月表示(01)を追加
        Dim hi_kankaku As Integer = 0
        Dim month_day_count As Integer()

        '各月の日数
        ReDim month_day_count(12)
        ' Index 0 is unused so the month number indexes the table directly. February holds 28 here
        ' and gets the leap day added below.
        month_day_count(1) = 31
        month_day_count(2) = 28
        month_day_count(3) = 31
        month_day_count(4) = 30
        month_day_count(5) = 31
        month_day_count(6) = 30
        month_day_count(7) = 31
        month_day_count(8) = 31
        month_day_count(9) = 30
        month_day_count(10) = 31
        month_day_count(11) = 30
        month_day_count(12) = 31
        '閏年カウント
        Dim uruu_nen As Integer = 0
        ' Leap-year rule: a year divisible by 4 is a leap year, unless it is divisible by 100,
        ' except when it is divisible by 400. Example: 2000 gives 1, 2100 gives 0, 2024 gives 1.
        If syushi_syukei.end_nen Mod 4 = 0 Then
            uruu_nen = 1
            If syushi_syukei.end_nen Mod 100 = 0 Then
                uruu_nen = 0
                If syushi_syukei.end_nen Mod 400 = 0 Then
                    uruu_nen = 1
                End If
            End If
        End If
        '当年が閏年ならば
        If syushi_syukei.end_tsuki = 2 Then
            ' Only February receives the extra day, giving 29 cells for a leap February.
            month_day_count(2) = month_day_count(2) + uruu_nen
        End If

        Dim hizuke_nen As Integer
        Dim hizuke_tsuki As Integer

        ' Val reads back the year and month just written from syushi_syukei, so these equal
        ' end_nen and end_tsuki. They are compared with today and with the stored end date.
        hizuke_nen = Val(TextBox_hiduke_nen.Text) 'カレンダー項目
        hizuke_tsuki = Val(TextBox_hiduke_tsuki.Text)

        ' hi_kankaku counts up in step with i, so the text written to each cell is its day number.
        For i = 1 To month_day_count(syushi_syukei.end_tsuki)
            hi_kankaku = hi_kankaku + 1
            Dim loc As Integer
            loc = i + week_number
            textbox_hiduke_hi(loc).Text = hi_kankaku.ToString("0")
            textbox_hiduke_hi(loc).TabStop = True
            textbox_hiduke_hi(loc).BackColor = Color.White

            ' Today's cell is tinted LightBlue, overriding the white set just above. This only
            ' happens when the month shown is the current month.
            Dim j As DateTime = Now
            If j.Year = hizuke_nen Then
                If j.Month = hizuke_tsuki Then
                    If j.Day = i Then
                        textbox_hiduke_hi(loc).BackColor = Color.LightBlue
                    End If
                End If
            End If
            '保守 日付変遷がわかる様に
            If hiduke_initial_flg = 1 Then
                ' On the first draw, the cell of the stored end day is selected so focus starts
                ' there. The flag is cleared at the first match.
                If syushi_syukei.end_nen = hizuke_nen Then
                    If syushi_syukei.end_tsuki = hizuke_tsuki Then
                        If syushi_syukei.end_hi = i Then
                            hiduke_initial_flg = 0
                            textbox_hiduke_hi(loc).Select()
                        End If
                    End If
                End If
            End If

        Next

        ' Cleared even if no cell matched, so later redraws from the month buttons never move
        ' focus.
        hiduke_initial_flg = 0

        ' Saved so hiduke_hi_sentaku can map a grid position back to a day.
        karenda_start_hi = week_number
        karenda_end_hi = month_day_count(hizuke_tsuki)


    End Sub

    Private Sub Button_raigetsu_Enter(sender As Object, e As EventArgs) Handles Button_raigetsu.Enter
    End Sub
    ''' <summary>
    ''' Moves to the next month and resets the day to 1, which keeps the date valid in the new month
    ''' (for example, day 31 in a 30-day month). December wraps to January of the next year, and
    ''' anything past 3000 is clamped. Example: 3000/12 becomes month 13, then 1/3001, then is
    ''' clamped back to 3000/12.
    ''' </summary>
    Private Sub Button_raigetsu_Click(sender As Object, e As EventArgs) Handles Button_raigetsu.Click
        syushi_syukei.end_hi = 1

        syushi_syukei.end_tsuki = syushi_syukei.end_tsuki + 1

        If syushi_syukei.end_tsuki > 12 Then
            syushi_syukei.end_tsuki = 1
            syushi_syukei.end_nen = syushi_syukei.end_nen + 1
            If syushi_syukei.end_nen > 3000 Then
                syushi_syukei.end_nen = 3000
                syushi_syukei.end_tsuki = 12
            End If
        End If

        ' Redraws from the updated shared values. No cell is selected because the initial flag is
        ' already 0.
        Call hiduke_hyouji()

    End Sub
    Private Sub Button_raigetsu_Leave(sender As Object, e As EventArgs) Handles Button_raigetsu.Leave
    End Sub

    Private Sub Button_sengetsu_Enter(sender As Object, e As EventArgs) Handles Button_sengetsu.Enter
    End Sub


    ''' <summary>
    ''' Mirrors the next-month button: previous month, day reset to 1, January wraps to December of
    ''' the previous year, and anything before 2000 is clamped. Example: 2000/1 becomes month 0,
    ''' then 12/1999, then is clamped to 2000/1.
    ''' </summary>
    Private Sub Button_sengetsu_Click(sender As Object, e As EventArgs) Handles Button_sengetsu.Click
        syushi_syukei.end_hi = 1

        syushi_syukei.end_tsuki = syushi_syukei.end_tsuki - 1

        If syushi_syukei.end_tsuki < 1 Then
            syushi_syukei.end_tsuki = 12
            syushi_syukei.end_nen = syushi_syukei.end_nen - 1
            If syushi_syukei.end_nen < 2000 Then
                syushi_syukei.end_nen = 2000
                syushi_syukei.end_tsuki = 1
            End If
        End If

        Call hiduke_hyouji()

    End Sub
    Private Sub Button_sengetsu_Leave(sender As Object, e As EventArgs) Handles Button_sengetsu.Leave
    End Sub

    ''' <summary>
    ''' Converts the focused grid position into a day as hi_ichi − karenda_start_hi. Positions
    ''' outside the drawn days (blank leading or trailing cells) fail the range check, nothing
    ''' happens and the form stays open. Example: with the 1st on a Wednesday (start 3) and a 30-day
    ''' month, cells 4–33 are accepted and cell 10 gives day 7.
    ''' </summary>
    Private Sub hiduke_hi_sentaku()

        '任意の場所→前の画面
        If (hi_ichi >= karenda_start_hi + 1) And (hi_ichi <= (karenda_end_hi + karenda_start_hi)) Then
            syushi_syukei.end_hi = hi_ichi - karenda_start_hi
            ' The caller's display is refreshed before closing so its end-date box shows the new
            ' day.
            syushi_syukei.end_hiduke_hyouji()
            'カレンダーを閉じる
            Me.Close()

        End If

    End Sub
    ''' <summary>
    ''' vbCr is the character the Enter key produces in KeyPress, so Enter confirms the focused cell
    ''' just as a click does.
    ''' </summary>
    Private Sub TextBox_hiduke_hi_KeyPress(sender As Object, e As KeyPressEventArgs)
        'キー処理 Enter→決定によりカレンダーを閉じる
        If e.KeyChar = vbCr Then
            Call hiduke_hi_sentaku()

        End If
    End Sub
    Private Sub TextBox_hiduke_hi_keydown(sender As Object, e As KeyEventArgs)

    End Sub
    ''' <summary>
    ''' Clicking a cell gives it focus first, so its Enter handler has already updated hi_ichi when
    ''' this runs.
    ''' </summary>
    Private Sub TextBox_hiduke_hi_Click(sender As Object, e As EventArgs)
        Call hiduke_hi_sentaku()

    End Sub
    Private Sub TextBox_hiduke_hi_Leave(sender As Object, e As EventArgs)
    End Sub
    Private Sub TextBox_hiduke_hi_Enter(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Each cell's Enter handler stores that cell's fixed grid position. It runs whenever focus
    ''' enters the cell by click, Tab or Select.
    ''' </summary>
    Private Sub TextBox_hiduke_hi1_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi1.Enter
        hi_ichi = 1

    End Sub

    Private Sub TextBox_hiduke_hi2_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi2.Enter
        hi_ichi = 2

    End Sub

    Private Sub TextBox_hiduke_hi3_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi3.Enter
        hi_ichi = 3

    End Sub

    Private Sub TextBox_hiduke_hi4_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi4.Enter
        hi_ichi = 4

    End Sub

    Private Sub TextBox_hiduke_hi5_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi5.Enter
        hi_ichi = 5

    End Sub

    Private Sub TextBox_hiduke_hi6_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi6.Enter
        hi_ichi = 6

    End Sub

    Private Sub TextBox_hiduke_hi7_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi7.Enter
        hi_ichi = 7

    End Sub

    Private Sub TextBox_hiduke_hi8_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi8.Enter
        hi_ichi = 8

    End Sub

    Private Sub TextBox_hiduke_hi9_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi9.Enter
        hi_ichi = 9

    End Sub

    Private Sub TextBox_hiduke_hi10_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi10.Enter
        hi_ichi = 10

    End Sub

    Private Sub TextBox_hiduke_hi11_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi11.Enter
        hi_ichi = 11

    End Sub

    Private Sub TextBox_hiduke_hi12_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi12.Enter
        hi_ichi = 12

    End Sub

    Private Sub TextBox_hiduke_hi13_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi13.Enter
        hi_ichi = 13

    End Sub

    Private Sub TextBox_hiduke_hi14_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi14.Enter
        hi_ichi = 14

    End Sub

    Private Sub TextBox_hiduke_hi15_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi15.Enter
        hi_ichi = 15

    End Sub

    Private Sub TextBox_hiduke_hi16_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi16.Enter
        hi_ichi = 16

    End Sub

    Private Sub TextBox_hiduke_hi17_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi17.Enter
        hi_ichi = 17

    End Sub

    Private Sub TextBox_hiduke_hi18_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi18.Enter
        hi_ichi = 18

    End Sub

    Private Sub TextBox_hiduke_hi19_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi19.Enter
        hi_ichi = 19

    End Sub

    Private Sub TextBox_hiduke_hi20_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi20.Enter
        hi_ichi = 20

    End Sub

    Private Sub TextBox_hiduke_hi21_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi21.Enter
        hi_ichi = 21

    End Sub

    Private Sub TextBox_hiduke_hi22_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi22.Enter
        hi_ichi = 22

    End Sub

    Private Sub TextBox_hiduke_hi23_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi23.Enter
        hi_ichi = 23

    End Sub

    Private Sub TextBox_hiduke_hi24_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi24.Enter
        hi_ichi = 24

    End Sub

    Private Sub TextBox_hiduke_hi25_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi25.Enter
        hi_ichi = 25

    End Sub

    Private Sub TextBox_hiduke_hi26_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi26.Enter
        hi_ichi = 26

    End Sub

    Private Sub TextBox_hiduke_hi27_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi27.Enter
        hi_ichi = 27

    End Sub

    Private Sub TextBox_hiduke_hi28_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi28.Enter
        hi_ichi = 28

    End Sub
    Private Sub TextBox_hiduke_hi29_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi29.Enter
        hi_ichi = 29

    End Sub

    Private Sub TextBox_hiduke_hi30_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi30.Enter
        hi_ichi = 30

    End Sub

    Private Sub TextBox_hiduke_hi31_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi31.Enter
        hi_ichi = 31

    End Sub

    Private Sub TextBox_hiduke_hi32_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi32.Enter
        hi_ichi = 32

    End Sub

    Private Sub TextBox_hiduke_hi33_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi33.Enter
        hi_ichi = 33

    End Sub

    Private Sub TextBox_hiduke_hi34_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi34.Enter
        hi_ichi = 34

    End Sub

    Private Sub TextBox_hiduke_hi35_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi35.Enter
        hi_ichi = 35

    End Sub

    Private Sub TextBox_hiduke_hi36_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi36.Enter
        hi_ichi = 36

    End Sub

    Private Sub TextBox_hiduke_hi37_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi37.Enter
        hi_ichi = 37

    End Sub

    Private Sub TextBox_hiduke_hi38_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi38.Enter
        hi_ichi = 38

    End Sub

    Private Sub TextBox_hiduke_hi39_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi39.Enter
        hi_ichi = 39

    End Sub

    Private Sub TextBox_hiduke_hi40_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi40.Enter
        hi_ichi = 40

    End Sub

    Private Sub TextBox_hiduke_hi41_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi41.Enter
        hi_ichi = 41

    End Sub

    ''' <summary>
    ''' Last cell of the sixth week, so 42 is the largest position hiduke_hi_sentaku can receive.
    ''' </summary>
    Private Sub TextBox_hiduke_hi42_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi42.Enter
        hi_ichi = 42

    End Sub

    ''' <summary>
    ''' Takes the end date from syushi_nyuryoku.table_syushi instead of the grid. Rows are scanned
    ''' from syushi_kensu_max down to 1. The first row found whose column 2 is numerically 0 and
    ''' whose columns 3, 4 and 5 are all non-empty supplies the year, month and day. That date is
    ''' copied to syushi_syukei and shown there, and the form closes. If no row qualifies, nothing
    ''' changes and the form stays open.
    ''' </summary>
    Private Sub Button_saidai_Click(sender As Object, e As EventArgs) Handles Button_saidai.Click
        '作業配列
        With syushi_nyuryoku
            For i = .syushi_kensu_max To 1 Step -1
                ' Val returns 0 for empty or non-numeric text, so such rows also pass this test.
                If Val(.table_syushi(i, 2)) = 0 Then
                    If (.table_syushi(i, 3) <> "") Then
                        If (.table_syushi(i, 4) <> "") Then
                            If (.table_syushi(i, 5) <> "") Then
                                syushi_syukei.end_nen = Val(.table_syushi(i, 3))
                                syushi_syukei.end_tsuki = Val(.table_syushi(i, 4))
                                syushi_syukei.end_hi = Val(.table_syushi(i, 5))
                                syushi_syukei.end_hiduke_hyouji()
                                ' Setting i to 1 ends the loop: Next then steps it to 0, below the
                                ' lower bound, so no earlier row overwrites the date.
                                i = 1
                                Me.Close()
                            End If
                        End If
                    End If
                End If
            Next
        End With
    End Sub

    Private Sub Button_saidai_Enter(sender As Object, e As EventArgs) Handles Button_saidai.Enter

    End Sub

    Private Sub Button_saidai_Leave(sender As Object, e As EventArgs) Handles Button_saidai.Leave

    End Sub

End Class
