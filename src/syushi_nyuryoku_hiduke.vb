''' <summary>
''' Shows a month calendar popup for picking the date of the current row in syushi_nyuryoku, reading
''' and updating that form's kijyun_nen, kijyun_tsuki and kijyun_hi fields. Load places the form
''' beside that row's date box, gathers the 42 day cells into an array and calls hiduke_hyouji to
''' fill them. The month buttons shift the shared year and month, then redraw. Each cell's Enter
''' handler records its index in hi_ichi, and a click or the Enter key then passes that index to
''' hiduke_hi_sentaku. Choosing a day, or copying the previous row's date, writes columns 3 to 5 of
''' table_syushi, refreshes the parent through syushi_hyouji and closes.
''' </summary>
Public Class syushi_nyuryoku_hiduke
    ''' <summary>
    ''' Day cells are indexed 1 to 42. Index 0 stays Nothing, and every loop over the cells starts
    ''' at 1.
    ''' </summary>
    Dim textbox_hiduke_hi(42) As TextBox
    ''' <summary>
    ''' Index of the day cell that last got focus. It is set by the per-cell Enter handlers and read
    ''' by hiduke_hi_sentaku, and stays 0 until a cell is entered.
    ''' </summary>
    Dim hi_ichi As Integer
    ''' <summary>
    ''' Weekday number (0 to 6) of the displayed month's first day, which is also how many leading
    ''' cells hiduke_hyouji left blank.
    ''' </summary>
    Dim karenda_start_hi As Integer
    ''' <summary>
    ''' Day count of the displayed month. Together with karenda_start_hi it bounds which cells hold
    ''' a real day.
    ''' </summary>
    Dim karenda_end_hi As Integer
    ''' <summary>
    ''' Load sets this to 1 so that only the first hiduke_hyouji call focuses the cell of kijyun_hi.
    ''' Every call clears it at the end, so later month changes leave focus alone.
    ''' </summary>
    Dim hiduKe_initial_flg As Integer


    Private Sub syushi_nyuryoku_hiduke_Closing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub


    Private Sub syushi_nyuryoku_hiduke_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Double buffering, with all painting done in WM_PAINT, reduces flicker when the form is
        ' redrawn or resized.
        SetStyle(ControlStyles.ResizeRedraw, True)
        SetStyle(ControlStyles.DoubleBuffer, True)
        SetStyle(ControlStyles.UserPaint, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        ' ポインタ設定
        Dim x As Integer
        ' The vertical anchor row is line_y capped at 12, so any higher row puts the popup at row
        ' 12's height. The horizontal position uses line_y unchanged.
        x = syushi_nyuryoku.line_y
        If syushi_nyuryoku.line_y > 13 - 1 Then
            x = 13 - 1
        End If
        Me.Top = syushi_nyuryoku.Top + syushi_nyuryoku.textbox_hiduke(x).Location.Y
        Me.Left = syushi_nyuryoku.Left + syushi_nyuryoku.textbox_hiduke(syushi_nyuryoku.line_y).Location.X

        ' ReDim without Preserve gives a fresh array of Nothing before the cells are assigned
        ' below.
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
        ' These shared handlers apply to every cell. Enter also fires each cell's own handler
        ' further down, which sets hi_ichi. Because Enter fires before Click, a clicked cell's
        ' index is already current when selection runs.
        For ii = 1 To 42
            AddHandler textbox_hiduke_hi(ii).Enter, AddressOf TextBox_hiduke_hi_Enter
            AddHandler textbox_hiduke_hi(ii).KeyPress, AddressOf TextBox_hiduke_hi_KeyPress
            AddHandler textbox_hiduke_hi(ii).KeyDown, AddressOf TextBox_hiduke_hi_keydown
            AddHandler textbox_hiduke_hi(ii).Leave, AddressOf TextBox_hiduke_hi_Leave
            AddHandler textbox_hiduke_hi(ii).Click, AddressOf TextBox_hiduke_hi_Click
        Next
        ' Tab order follows the cells 1 to 42, then the next-month, previous-month and copy
        ' buttons, then the year and month boxes.
        For ii = 1 To 42
            textbox_hiduke_hi(ii).TabIndex = ii
        Next
        Button_raigetsu.TabIndex = 43
        Button_sengetsu.TabIndex = 44
        Button_zengyou.TabIndex = 45

        TextBox_hiduke_nen.TabIndex = 46
        TextBox_hiduke_tsuki.TabIndex = 47

        ' Lets the first hiduke_hyouji call move focus to the day already stored in kijyun_hi.
        hiduKe_initial_flg = 1

        hiduke_hyouji()
    End Sub
    ''' <summary>
    ''' Rebuilds the grid for kijyun_nen and kijyun_tsuki. It clears all 42 cells, then writes days
    ''' 1 to N into cells youbi+1 to youbi+N, where youbi is the weekday of the 1st with Sunday as
    ''' 0. Example: a 31-day month whose 1st is a Wednesday (youbi 3) fills cells 4 to 34. The
    ''' largest case, youbi 6 plus 31 days, reaches cell 37.
    ''' </summary>
    Private Sub hiduke_hyouji()
        With syushi_nyuryoku
            Me.TextBox_hiduke_nen.Text = .kijyun_nen.ToString("0")
            Me.TextBox_hiduke_tsuki.Text = .kijyun_tsuki.ToString("0")
            Dim youbi As Integer = 0
            Dim dt As DateTime
            ' If the conversion throws, the Catch leaves youbi at 0 and day 1 goes in cell 1.
            Try
                dt = "#" & Me.TextBox_hiduke_nen.Text & "/" & Me.TextBox_hiduke_tsuki.Text & "/01#"
                youbi = dt.DayOfWeek()
            Catch
            End Try
            For ii = 1 To 42
                Me.textbox_hiduke_hi(ii).Text = ""
                ' Cells outside the month stay empty, grey and out of the tab order. The day loop
                ' below turns real days white and tabbable.
                Me.textbox_hiduke_hi(ii).TabStop = False
                Me.textbox_hiduke_hi(ii).BackColor = Color.LightGray
            Next
            Dim ctr As Integer = 0
            ' Index 0 is padding so the month number can index the array directly. February starts
            ' at 28.
            Dim month_day_end() As Integer = {0, 31, 28, 31, 30, 31, 30, 31, 31, 30, 31, 30, 31}
            Dim uru As Integer = 0
            ' The Gregorian leap rule is applied in order, each later test overriding the earlier
            ' one: 2024 gives 1, 1900 gives 0 and 2000 gives 1. Only February gets the extra day,
            ' so February 2024 shows 29 days.
            If .kijyun_nen Mod 4 = 0 Then uru = 1
            If .kijyun_nen Mod 100 = 0 Then uru = 0
            If .kijyun_nen Mod 400 = 0 Then uru = 1
            If .kijyun_tsuki = 2 Then month_day_end(2) = month_day_end(2) + uru
            ' These are read back from the boxes just written, so nen and tsuki equal kijyun_nen
            ' and kijyun_tsuki here.
            Dim nen As Integer = Val(Me.TextBox_hiduke_nen.Text)
            Dim tsuki As Integer = Val(Me.TextBox_hiduke_tsuki.Text)
            For ii = 1 To month_day_end(.kijyun_tsuki)
                ctr = ctr + 1
                Dim iix As Integer = ii + youbi
                Me.textbox_hiduke_hi(iix).Text = ctr.ToString("0")
                Me.textbox_hiduke_hi(iix).TabStop = True
                Me.textbox_hiduke_hi(iix).BackColor = Color.White
                ' If today's date falls in the shown month, its cell is drawn light blue instead
                ' of white.
                Dim zz = Now()
                If zz.Year = nen And zz.Month = tsuki And zz.Day = ii Then
                    Me.textbox_hiduke_hi(iix).BackColor = Color.LightBlue
                End If
                ' This runs only on the first draw after Load. Selecting the stored day fires that
                ' cell's Enter, which sets hi_ichi, and the flag is cleared so it happens once.
                If Me.hiduKe_initial_flg = 1 And .kijyun_nen = nen And .kijyun_tsuki = tsuki And .kijyun_hi = ii Then
                    Me.hiduKe_initial_flg = 0
                    Me.textbox_hiduke_hi(iix).Select()
                End If

            Next

            Me.hiduKe_initial_flg = 0

            ' Saved so hiduke_hi_sentaku can map a cell index back to a day number.
            Me.karenda_start_hi = youbi
            Me.karenda_end_hi = month_day_end(tsuki)

        End With
    End Sub
    Private Sub Button_raigetsu_Enter(sender As Object, e As EventArgs) Handles Button_raigetsu.Enter

    End Sub
    ''' <summary>
    ''' Advances one month and resets the day to 1. December rolls over to January of the next year.
    ''' Past year 3000 the date is held at December 3000, so the button then just redraws the same
    ''' month.
    ''' </summary>
    Private Sub Button_raigetsu_Click(sender As Object, e As EventArgs) Handles Button_raigetsu.Click
        With syushi_nyuryoku
            .kijyun_hi = 1
            .kijyun_tsuki = .kijyun_tsuki + 1
            If .kijyun_tsuki > 12 Then
                .kijyun_tsuki = 1
                .kijyun_nen = .kijyun_nen + 1
                If .kijyun_nen > 3000 Then
                    .kijyun_nen = 3000
                    .kijyun_tsuki = 12
                End If
            End If
            hiduke_hyouji()
        End With

    End Sub
    Private Sub Button_raigetsu_Leave(sender As Object, e As EventArgs) Handles Button_raigetsu.Leave

    End Sub
    Private Sub Button_sengetsu_Enter(sender As Object, e As EventArgs) Handles Button_sengetsu.Enter

    End Sub
    ''' <summary>
    ''' Goes back one month and resets the day to 1. January rolls back to December of the previous
    ''' year. Below year 2000 the date is held at January 2000.
    ''' </summary>
    Private Sub Button_sengetsu_Click(sender As Object, e As EventArgs) Handles Button_sengetsu.Click
        With syushi_nyuryoku
            .kijyun_hi = 1
            .kijyun_tsuki = .kijyun_tsuki - 1
            If .kijyun_tsuki < 1 Then
                .kijyun_tsuki = 12
                .kijyun_nen = .kijyun_nen - 1
                If .kijyun_nen < 2000 Then
                    .kijyun_nen = 2000
                    .kijyun_tsuki = 1
                End If
            End If
            hiduke_hyouji()
        End With

    End Sub
    Private Sub Button_sengetsu_Leave(sender As Object, e As EventArgs) Handles Button_sengetsu.Leave

    End Sub

    ''' <summary>
    ''' Accepts hi_ichi only when it points at a filled cell, from karenda_start_hi+1 to
    ''' karenda_start_hi+karenda_end_hi. A blank cell does nothing and the form stays open. Example:
    ''' with a start of 3 and 30 days, cells 4 to 33 are valid, and cell 10 gives day 7.
    ''' </summary>
    Private Sub hiduke_hi_sentaku()
        With syushi_nyuryoku
            If hi_ichi >= Me.karenda_start_hi + 1 And hi_ichi <= karenda_end_hi + karenda_start_hi Then
                .kijyun_hi = hi_ichi - karenda_start_hi
                ' Table row of the edited line, found as hyouji_pointer plus the screen line
                ' line_y minus one. For example, 5 and 3 give row 7.
                Dim zz As Integer = .hyouji_pointer + .line_y - 1
                ' Stored as zero-padded text: the year as four digits and the month and day as
                ' two, e.g. 2024, 03, 07.
                .table_syushi(zz, 3) = .kijyun_nen.ToString("0000")
                .table_syushi(zz, 4) = .kijyun_tsuki.ToString("00")
                .table_syushi(zz, 5) = .kijyun_hi.ToString("00")
                ' The parent redraws before this form closes, so the new date shows at once.
                .syushi_hyouji()

                Me.Close()
            End If
        End With

    End Sub
    ''' <summary>
    ''' Pressing the Enter key on a day cell picks it, the same as a click.
    ''' </summary>
    Private Sub TextBox_hiduke_hi_KeyPress(sender As Object, e As KeyPressEventArgs)
        If e.KeyChar = vbCr Then
            Call hiduke_hi_sentaku()
        End If
    End Sub
    Private Sub TextBox_hiduke_hi_keydown(sender As Object, e As KeyEventArgs)

    End Sub
    Private Sub TextBox_hiduke_hi_Click(sender As Object, e As EventArgs)

        Call hiduke_hi_sentaku()

    End Sub
    Private Sub TextBox_hiduke_hi_Leave(sender As Object, e As EventArgs)

    End Sub

    Private Sub TextBox_hiduke_hi_Enter(sender As Object, e As EventArgs)

        Call line_color()

    End Sub

    ''' <summary>
    ''' Each of the 42 Enter handlers below records its fixed cell number in hi_ichi. Selection
    ''' relies on this being set before Click or KeyPress runs.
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

    Private Sub TextBox_hiduke_hi42_Enter(sender As Object, e As EventArgs) Handles TextBox_hiduke_hi42.Enter
        hi_ichi = 42
    End Sub

    Private Sub line_color()

    End Sub

    ''' <summary>
    ''' Copies the year, month and day (columns 3 to 5) from the row before the edited one, so row 7
    ''' takes row 6's date. On row 1 there is no previous row, so nothing happens and the form stays
    ''' open.
    ''' </summary>
    Private Sub Button_zengyou_Click(sender As Object, e As EventArgs) Handles Button_zengyou.Click
        With syushi_nyuryoku
            Dim zz As Integer = .hyouji_pointer + .line_y - 1
            If zz <> 1 Then

                .table_syushi(zz, 3) = .table_syushi(zz - 1, 3)
                .table_syushi(zz, 4) = .table_syushi(zz - 1, 4)
                .table_syushi(zz, 5) = .table_syushi(zz - 1, 5)
                .syushi_hyouji()
                Me.Close()

            End If
        End With

    End Sub

    Private Sub Button_zengyou_Enter(sender As Object, e As EventArgs) Handles Button_zengyou.Enter

    End Sub

    Private Sub Button_zengyou_Leave(sender As Object, e As EventArgs) Handles Button_zengyou.Leave

    End Sub
End Class
