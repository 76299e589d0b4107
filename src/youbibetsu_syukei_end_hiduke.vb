' Shows a month calendar pop-up for picking the end date held on the youbibetsu_syukei form, and
' writes the chosen day back to it. The form reads end_nen and end_tsuki from that form and lays
' the month out across 42 day cells, shifted by the weekday of the 1st. The next-month and
' previous-month buttons change those shared fields and redraw the grid. Each cell's Enter handler
' records its cell number, and a click or the Enter key turns that number into a day, stores it in
' end_hi, refreshes the other form through end_hiduke_hyouji and closes. A further button copies
' the newest qualifying date from syushi_nyuryoku.table_syushi instead.
Imports VB = Microsoft.VisualBasic

Public Class youbibetsu_syukei_end_hiduke
    ''' <summary>
    ''' Day cells indexed 1 to 42 (six rows of seven); index 0 stays empty so the index matches the
    ''' number in each control's name.
    ''' </summary>
    Dim textbox_hiduke_hi(42) As TextBox
    Dim label_youbi() As Label
    ''' <summary>
    ''' Number (1 to 42) of the day cell that last received focus, read by hiduke_hi_sentaku to work
    ''' out the chosen day.
    ''' </summary>
    Dim hi_ichi As Integer
    ''' <summary>
    ''' Weekday offset of the 1st of the shown month (Sunday = 0), so day d sits in cell d + this
    ''' value.
    ''' </summary>
    Dim karenda_start_hi As Integer
    ''' <summary>
    ''' Number of days in the shown month, used with the offset to tell filled cells from blank
    ''' ones.
    ''' </summary>
    Dim karenda_end_hi As Integer
    ''' <summary>
    ''' Set to 1 only by the Load handler, so the first draw puts focus on the day already stored in
    ''' end_hi; hiduke_hyouji clears it, and month changes from the buttons therefore select no
    ''' cell.
    ''' </summary>
    Dim hiduke_initial_flg As Integer

    Private Sub youbibetsu_syukei_end_hiduke_hiduke_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing


    End Sub
    Private Sub youbibetsu_syukei_end_hiduke_hiduke_Load(sender As Object, e As EventArgs) Handles Me.Load


        'Formの描画を、Controlの描画が終わってから行うようにする
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        'ちらつきをなくす
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        ' Opens the pop-up over the end-date box by adding that box's Location to the parent
        ' form's position.
        Me.Top = youbibetsu_syukei.Top + youbibetsu_syukei.TextBox_end_hiduke.Location.Y
        Me.Left = youbibetsu_syukei.Left + youbibetsu_syukei.TextBox_end_hiduke.Location.X

        ReDim textbox_hiduke_hi(42)
        textbox_hiduke_hi(1) = Me.TextBox_hiduke_hi1
        textbox_hiduke_hi(2) = Me.TextBox_hiduke_hi2
        textbox_hiduke_hi(3) = Me.TextBox_hiduke_hi3
        textbox_hiduke_hi(4) = Me.TextBox_hiduke_hi4
        textbox_hiduke_hi(5) = Me.TextBox_hiduke_hi5
        textbox_hiduke_hi(6) = Me.TextBox_hiduke_hi6
        textbox_hiduke_hi(7) = Me.TextBox_hiduke_hi7
        textbox_hiduke_hi(8) = Me.TextBox_hiduke_hi8
        textbox_hiduke_hi(9) = Me.TextBox_hiduke_hi9
        textbox_hiduke_hi(10) = Me.TextBox_hiduke_hi10
        textbox_hiduke_hi(11) = Me.TextBox_hiduke_hi11
        textbox_hiduke_hi(12) = Me.TextBox_hiduke_hi12
        textbox_hiduke_hi(13) = Me.TextBox_hiduke_hi13
        textbox_hiduke_hi(14) = Me.TextBox_hiduke_hi14
        textbox_hiduke_hi(15) = Me.TextBox_hiduke_hi15
        textbox_hiduke_hi(16) = Me.TextBox_hiduke_hi16
        textbox_hiduke_hi(17) = Me.TextBox_hiduke_hi17
        textbox_hiduke_hi(18) = Me.TextBox_hiduke_hi18
        textbox_hiduke_hi(19) = Me.TextBox_hiduke_hi19
        textbox_hiduke_hi(20) = Me.TextBox_hiduke_hi20
        textbox_hiduke_hi(21) = Me.TextBox_hiduke_hi21
        textbox_hiduke_hi(22) = Me.TextBox_hiduke_hi22
        textbox_hiduke_hi(23) = Me.TextBox_hiduke_hi23
        textbox_hiduke_hi(24) = Me.TextBox_hiduke_hi24
        textbox_hiduke_hi(25) = Me.TextBox_hiduke_hi25
        textbox_hiduke_hi(26) = Me.TextBox_hiduke_hi26
        textbox_hiduke_hi(27) = Me.TextBox_hiduke_hi27
        textbox_hiduke_hi(28) = Me.TextBox_hiduke_hi28
        textbox_hiduke_hi(29) = Me.TextBox_hiduke_hi29
        textbox_hiduke_hi(30) = Me.TextBox_hiduke_hi30
        textbox_hiduke_hi(31) = Me.TextBox_hiduke_hi31
        textbox_hiduke_hi(32) = Me.TextBox_hiduke_hi32
        textbox_hiduke_hi(33) = Me.TextBox_hiduke_hi33
        textbox_hiduke_hi(33) = Me.TextBox_hiduke_hi33
        textbox_hiduke_hi(34) = Me.TextBox_hiduke_hi34
        textbox_hiduke_hi(35) = Me.TextBox_hiduke_hi35
        textbox_hiduke_hi(36) = Me.TextBox_hiduke_hi36
        textbox_hiduke_hi(37) = Me.TextBox_hiduke_hi37
        textbox_hiduke_hi(38) = Me.TextBox_hiduke_hi38
        textbox_hiduke_hi(39) = Me.TextBox_hiduke_hi39
        textbox_hiduke_hi(40) = Me.TextBox_hiduke_hi40
        textbox_hiduke_hi(41) = Me.TextBox_hiduke_hi41
        textbox_hiduke_hi(42) = Me.TextBox_hiduke_hi42
        Dim z As Integer
        ' Every cell shares these handlers; Enter also runs the cell's own Handles method below,
        ' which records the cell number.
        For z = 1 To 42
            AddHandler textbox_hiduke_hi(z).Enter, AddressOf TextBox_hiduke_hi_Enter
            AddHandler textbox_hiduke_hi(z).KeyPress, AddressOf TextBox_hiduke_hi_KeyPress
            AddHandler textbox_hiduke_hi(z).KeyDown, AddressOf TextBox_hiduke_hi_keydown
            AddHandler textbox_hiduke_hi(z).Leave, AddressOf TextBox_hiduke_hi_Leave
            AddHandler textbox_hiduke_hi(z).Click, AddressOf TextBox_hiduke_hi_Click
        Next

        ReDim label_youbi(7)
        label_youbi(1) = Me.Label_youbi1
        label_youbi(2) = Me.Label_youbi2
        label_youbi(3) = Me.Label_youbi3
        label_youbi(4) = Me.Label_youbi4
        label_youbi(5) = Me.Label_youbi5
        label_youbi(6) = Me.Label_youbi6
        label_youbi(7) = Me.Label_youbi7

        Dim i As Integer
        ' Tab order follows the grid, then the three buttons, then the year and month boxes;
        ' hiduke_hyouji turns TabStop off on blank cells so Tab skips them.
        For i = 1 To 42
            textbox_hiduke_hi(i).TabIndex = i
        Next

        Button_raigetsu.TabIndex = 43
        Button_sengetsu.TabIndex = 44
        Button_saidai.TabIndex = 45

        TextBox_hiduke_nen.TabIndex = 46
        TextBox_hiduke_tsuki.TabIndex = 47

        ' The flag must be set before the first draw so hiduke_hyouji preselects the stored end
        ' day.
        hiduke_initial_flg = 1
        hiduke_hyouji()


    End Sub
    ''' <summary>
    ''' Redraws the grid for end_nen/end_tsuki: clears all cells, fills the month's days from the
    ''' weekday offset, marks today and stores the offset and length for hiduke_hi_sentaku.
    ''' </summary>
    Private Sub hiduke_hyouji()

        TextBox_hiduke_nen.Text = youbibetsu_syukei.end_nen.ToString("0")
        TextBox_hiduke_tsuki.Text = youbibetsu_syukei.end_tsuki.ToString("0")

        ' DayOfWeek gives Sunday = 0 to Saturday = 6; if the year/month text cannot be converted,
        ' the Catch leaves this at 0 and day 1 lands in cell 1.
        Dim youbi_suu As Integer = 0
        Try
            '年月を日付型に変換し、曜日取得
            Dim day As Date = CDate("#" + TextBox_hiduke_nen.Text + "/" + TextBox_hiduke_tsuki.Text + "/01#")
            youbi_suu = day.DayOfWeek
        Catch
        End Try

        Dim i As Integer
        ' Every cell is reset first so days from a longer or differently shifted month don't
        ' remain on screen.
        For i = 1 To 42
            textbox_hiduke_hi(i).Text = ""
            textbox_hiduke_hi(i).TabStop = False
            textbox_hiduke_hi(i).BackColor = Color.LightGray
        Next

        Dim hi_suu As Integer = 0
        Dim i_tuki_max_hi As Integer()

        ' Entry 0 is a filler so the month number indexes the table directly.
        i_tuki_max_hi = {0, 31, 28, 31, 30, 31, 30, 31, 31, 30, 31, 30, 31}

        Dim uruu_year_flg As Integer = 0
        ' Gregorian rule: 2000 gives 1 (divisible by 400), 2100 gives 0 (divisible by 100 but not
        ' 400), 2024 gives 1.
        If youbibetsu_syukei.end_nen Mod 4 = 0 Then                 '閏年か	 
            uruu_year_flg = 1
            If youbibetsu_syukei.end_nen Mod 100 = 0 Then          '閏年か	
                uruu_year_flg = 0
                If youbibetsu_syukei.end_nen Mod 400 = 0 Then
                    uruu_year_flg = 1
                End If
            End If
        End If
        ' Only February gains the leap day, making it 29 days in a leap year.
        If youbibetsu_syukei.end_tsuki = 2 Then       'オリジナルの月日決定
            i_tuki_max_hi(2) += uruu_year_flg
        End If

        Dim y As Integer = VB.Val(TextBox_hiduke_nen.Text)
        Dim m As Integer = VB.Val(TextBox_hiduke_tsuki.Text)
        ' Worked example: a 31-day month starting on Wednesday has offset 3, so day 1 fills cell 4
        ' and day 31 fills cell 34; a 31-day month starting on Saturday ends in cell 37, still
        ' within the 42 cells.
        For i = 1 To i_tuki_max_hi(youbibetsu_syukei.end_tsuki)
            hi_suu += 1
            textbox_hiduke_hi(i + youbi_suu).Text = hi_suu.ToString("0")
            textbox_hiduke_hi(i + youbi_suu).TabStop = True
            textbox_hiduke_hi(i + youbi_suu).BackColor = Color.White
            ' Today's date is compared against the shown year and month, so the light-blue mark
            ' appears only when the current month is on screen.
            Dim d As Date = Now      '表示している年月のインスタンス
            '本日日付
            If d.Year = y And d.Month = m And d.Day = i Then
                textbox_hiduke_hi(i + youbi_suu).BackColor = Color.LightBlue
            End If
            '修正の場合
            If (hiduke_initial_flg = 1 And youbibetsu_syukei.end_nen = y And youbibetsu_syukei.end_tsuki = m AndAlso youbibetsu_syukei.end_hi = i) Then
                hiduke_initial_flg = 0
                textbox_hiduke_hi(i + youbi_suu).Select()
            End If
        Next
        ' Cleared even when no cell matched, so later redraws never move the focus.
        hiduke_initial_flg = 0

        karenda_start_hi = youbi_suu
        karenda_end_hi = i_tuki_max_hi(m)

    End Sub
    Private Sub Button_raigetsu_Enter(sender As Object, e As EventArgs) Handles Button_raigetsu.Enter

    End Sub
    ''' <summary>
    ''' Moves the view one month forward; end_hi is reset to 1 so the stored day never exceeds the
    ''' new month's length, for example day 31 carried into a 30-day month.
    ''' </summary>
    Private Sub Button_raigetsu_Click(sender As Object, e As EventArgs) Handles Button_raigetsu.Click
        youbibetsu_syukei.end_hi = 1
        youbibetsu_syukei.end_tsuki = youbibetsu_syukei.end_tsuki + 1
        If (youbibetsu_syukei.end_tsuki > 12) Then
            youbibetsu_syukei.end_tsuki = 1
            youbibetsu_syukei.end_nen = youbibetsu_syukei.end_nen + 1
            ' Upper limit: from December 3000 the step would reach January 3001, which is pulled
            ' back to December 3000, so the view stays put.
            If (youbibetsu_syukei.end_nen > 3000) Then
                youbibetsu_syukei.end_nen = 3000
                youbibetsu_syukei.end_tsuki = 12
            End If
        End If
        hiduke_hyouji()

    End Sub
    Private Sub Button_raigetsu_Leave(sender As Object, e As EventArgs) Handles Button_raigetsu.Leave

    End Sub
    Private Sub Button_sengetsu_Enter(sender As Object, e As EventArgs) Handles Button_sengetsu.Enter

    End Sub
    ''' <summary>
    ''' Moves one month back with the same reset of end_hi to 1.
    ''' </summary>
    Private Sub Button_sengetsu_Click(sender As Object, e As EventArgs) Handles Button_sengetsu.Click
        youbibetsu_syukei.end_hi = 1
        youbibetsu_syukei.end_tsuki = youbibetsu_syukei.end_tsuki - 1
        If (youbibetsu_syukei.end_tsuki < 1) Then
            youbibetsu_syukei.end_tsuki = 12
            youbibetsu_syukei.end_nen = youbibetsu_syukei.end_nen - 1
            ' Lower limit: from January 2000 the step would reach December 1999, which becomes
            ' January 2000 again, so the view does not move.
            If (youbibetsu_syukei.end_nen < 2000) Then
                youbibetsu_syukei.end_nen = 2000
                youbibetsu_syukei.end_tsuki = 1
            End If
        End If
        hiduke_hyouji()

    End Sub
    Private Sub Button_sengetsu_Leave(sender As Object, e As EventArgs) Handles Button_sengetsu.Leave

    End Sub
    ''' <summary>
    ''' Accepts the focused cell only when it lies within the filled range (offset + 1 to offset +
    ''' month length); blank cells before and after the month do nothing. Example: offset 3 and cell
    ''' 10 give end_hi = 7.
    ''' </summary>
    Private Sub hiduke_hi_sentaku()
        If hi_ichi >= karenda_start_hi + 1 And hi_ichi <= karenda_end_hi + karenda_start_hi Then
            youbibetsu_syukei.end_hi = hi_ichi - karenda_start_hi
            ' Refreshes the end-date display on the parent form before this pop-up closes.
            youbibetsu_syukei.end_hiduke_hyouji()
            Me.Close()
        End If
    End Sub

    Private Sub TextBox_hiduke_hi_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs)
        ' The Enter key reaches KeyPress as a carriage return, so pressing it on a focused cell
        ' picks that day just as a click does.
        If e.KeyChar = vbCr Then
            hiduke_hi_sentaku()
        End If
    End Sub
    Private Sub TextBox_hiduke_hi_keydown(sender As Object, e As KeyEventArgs)

    End Sub
    ''' <summary>
    ''' Clicking a cell focuses it first, so its Enter handler has already set hi_ichi when this
    ''' runs.
    ''' </summary>
    Private Sub TextBox_hiduke_hi_Click(sender As Object, e As EventArgs)
        hiduke_hi_sentaku()
    End Sub
    Private Sub TextBox_hiduke_hi_Leave(sender As Object, e As EventArgs)

    End Sub
    Private Sub TextBox_hiduke_hi_Enter(sender As Object, e As EventArgs)
        line_color()
    End Sub

    ''' <summary>
    ''' Each cell's own Enter handler stores its fixed cell number; the 42 handlers differ only in
    ''' that number.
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
    ''' Scans table_syushi from the last row (syushi_kensu_max) back to row 1 and takes the first
    ''' row whose eigyo_nitiji value is flag.off and whose year, month and day fields are all
    ''' non-empty. It copies that date into the parent form's end fields and closes the pop-up. If
    ''' no row qualifies, nothing changes and the pop-up stays open.
    ''' </summary>
    Private Sub Button_saidai_Click(sender As Object, e As EventArgs) Handles Button_saidai.Click
        With syushi_nyuryoku
            Dim i As Integer
            For i = .syushi_kensu_max To 1 Step -1
                If VB.Val(.table_syushi(i, syushi.eigyo_nitiji)) = flag.off Then
                    '本日以外
                    If .table_syushi(i, syushi.nen) <> "" And .table_syushi(i, syushi.tuki) <> "" And .table_syushi(i, syushi.hi) <> "" Then
                        youbibetsu_syukei.end_nen = VB.Val(.table_syushi(i, syushi.nen))
                        youbibetsu_syukei.end_tsuki = VB.Val(.table_syushi(i, syushi.tuki))
                        youbibetsu_syukei.end_hi = VB.Val(.table_syushi(i, syushi.hi))
                        youbibetsu_syukei.end_hiduke_hyouji()
                        ' Setting the counter to 1 makes the Step -1 loop finish after this pass,
                        ' because Next lowers it to 0, so only the newest qualifying row is used.
                        i = 1
                        Me.Close()
                    End If
                End If
            Next i
        End With
    End Sub
    Private Sub Button_saidai_Enter(sender As Object, e As EventArgs) Handles Button_saidai.Enter
    End Sub
    Private Sub Button_saidai_Leave(sender As Object, e As EventArgs) Handles Button_saidai.Leave
    End Sub

End Class
