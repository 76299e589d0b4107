' Shows a pop-up month calendar for picking the start date stored in hibetsu_syukei's start_nen,
' start_tsuki and start_hi fields, and writes the chosen date back there. On load, the form binds
' its 42 day boxes into an array and calls hiduke_hyouji, which lays out the month in a
' seven-column grid and records which cells hold real days. Each box's Enter handler records its
' cell number in hi_ichi, and a click or Enter key then calls hiduke_hi_sentaku, which turns that
' cell into a day of the month. The month buttons move the shared date one month and redraw. The
' saisyou button takes its date from syushi_nyuryoku's table instead. Both ways of choosing a date
' call hibetsu_syukei.start_hiduke_hyouji and close the form.
Imports System

Public Class hibetsu_syukei_start_hiduke
    ''' <summary>
    ''' Day cells indexed 1 to 42, which gives six rows of seven; index 0 is never assigned.
    ''' </summary>
    Dim textbox_hiduke_hi(42) As TextBox
    Dim label_youbi() As Label
    ''' <summary>
    ''' 1-based cell number of the day box that last received focus, set by the per-box Enter
    ''' handlers below and read by hiduke_hi_sentaku.
    ''' </summary>
    Dim hi_ichi As Integer
    ''' <summary>
    ''' Number of blank cells before day 1, which is the weekday of the 1st; day d sits in cell d +
    ''' karenda_start_hi.
    ''' </summary>
    Dim karenda_start_hi As Integer
    ''' <summary>
    ''' Number of days in the displayed month; together with karenda_start_hi it bounds the
    ''' selectable cells.
    ''' </summary>
    Dim karenda_end_hi As Integer
    ''' <summary>
    ''' Set to 1 only during the first fill from Load, so that the current start day gets focus
    ''' once; later redraws from the month buttons do not move focus.
    ''' </summary>
    Dim hiduke_initial_flg As Integer

    Private Sub hibetsu_syukei_start_hiduke_hiduke_Closing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Select Case e.CloseReason
            Case CloseReason.FormOwnerClosing

        End Select
    End Sub


    Private Sub hibetsu_syukei_start_hiduke_hiduke_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Double buffering and full repaint on resize, to reduce flicker when the grid is redrawn.
        Me.SetStyle(ControlStyles.DoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or
         ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)

        ' Places the pop-up at the owner form's position, offset by the start-date box's location
        ' within its container.
        Me.Top = hibetsu_syukei.Top + hibetsu_syukei.TextBox_start_hiduke.Location.Y
        Me.Left = hibetsu_syukei.Left + hibetsu_syukei.TextBox_start_hiduke.Location.X

        ' Size 42 gives indices 0 to 42, so the cells can be addressed 1-based like the designer
        ' names.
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

        Dim i As Integer
        For i = 1 To 42
            ' All boxes share one set of handlers; both KeyPress and Click end in
            ' hiduke_hi_sentaku, which reads hi_ichi rather than the sender.
            AddHandler textbox_hiduke_hi(i).Enter, AddressOf TextBox_hiduke_hi_Enter
            AddHandler textbox_hiduke_hi(i).KeyPress, AddressOf TextBox_hiduke_hi_KeyPress
            AddHandler textbox_hiduke_hi(i).KeyDown, AddressOf TextBox_hiduke_hi_keydown
            AddHandler textbox_hiduke_hi(i).Leave, AddressOf TextBox_hiduke_hi_Leave
            AddHandler textbox_hiduke_hi(i).Click, AddressOf TextBox_hiduke_hi_Click
        Next

        ReDim label_youbi(7)
        label_youbi(1) = Label_youbi1
        label_youbi(2) = Label_youbi2
        label_youbi(3) = Label_youbi3
        label_youbi(4) = Label_youbi4
        label_youbi(5) = Label_youbi5
        label_youbi(6) = Label_youbi6
        label_youbi(7) = Label_youbi7

        ' Tab order runs through the day cells in grid order, then the buttons, then the year and
        ' month boxes; blank cells are skipped because hiduke_hyouji clears their TabStop.
        For i = 1 To 42
            textbox_hiduke_hi(i).TabIndex = i
        Next
        Button_raigetsu.TabIndex = 43 '来月
        Button_sengetsu.TabIndex = 44 '先月
        Button_saisyou.TabIndex = 45
        TextBox_hiduke_nen.TabIndex = 46
        TextBox_hiduke_tsuki.TabIndex = 47
        hiduke_initial_flg = 1
        hiduke_hyouji()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid for hibetsu_syukei's current year and month, then stores the grid offset
    ''' and month length that hiduke_hi_sentaku needs, so it must run again after any change to that
    ''' year or month.
    ''' </summary>
    Private Sub hiduke_hyouji()

        TextBox_hiduke_nen.Text = hibetsu_syukei.start_nen.ToString("0")
        TextBox_hiduke_tsuki.Text = hibetsu_syukei.start_tsuki.ToString("0")
        Dim modori As Integer = 0
        Try
            ' DayOfWeek gives 0 for Sunday up to 6 for Saturday, which becomes the count of
            ' leading blank cells. If the conversion throws, modori stays 0 and day 1 lands in the
            ' first cell.
            modori = CDate("#" & TextBox_hiduke_nen.Text & "/" & TextBox_hiduke_tsuki.Text & "/" & "01" & "#").DayOfWeek
        Catch
        End Try
        Dim i As Integer
        ' Every cell first becomes a gray blank without a tab stop; the loop below turns only the
        ' real days white.
        For i = 1 To 42
            textbox_hiduke_hi(i).Text = ""
            textbox_hiduke_hi(i).TabStop = False
            textbox_hiduke_hi(i).BackColor = Color.LightGray
        Next
        Dim j As Integer
        j = 0
        Dim day As Integer()
        ' Days per month, indexed by month number; index 0 is a filler so that month 1 maps to
        ' element 1.
        day = New Integer() {0, 31, 28, 31, 30, 31, 30, 31, 31, 30, 31, 30, 31}
        Dim urusiNen As Integer
        urusiNen = 0
        ' Gregorian leap-year rule: divisible by 4, except centuries, unless divisible by 400.
        ' Worked cases: 2024 gives 1, 2100 gives 0, 2000 gives 1.
        If (hibetsu_syukei.start_nen Mod 4) = 0 Then
            urusiNen = 1
            If (hibetsu_syukei.start_nen Mod 100) = 0 Then
                urusiNen = 0
            End If
            If (hibetsu_syukei.start_nen Mod 400) = 0 Then
                urusiNen = 1
            End If
        End If
        ' February's count is raised only when February is the displayed month, so the table never
        ' serves a wrong value for other months.
        If hibetsu_syukei.start_tsuki = 2 Then
            day(2) = day(2) + urusiNen
        End If

        Dim hit_nen As Integer
        hit_nen = Val(TextBox_hiduke_nen.Text)
        Dim hit_tuki As Integer
        hit_tuki = Val(TextBox_hiduke_tsuki.Text)
        Dim lastDay As Integer = day(hibetsu_syukei.start_tsuki)
        For day_suu As Integer = 1 To lastDay
            j = j + 1
            ' With the largest offset of 6 and 31 days, the last cell used is 37, so the index
            ' stays within 42. Example: a month starting on Wednesday has modori 3, so day 1 goes
            ' to cell 4 and day 31 to cell 34.
            Dim hi_ichi_hyouji As Integer = day_suu + modori
            textbox_hiduke_hi(hi_ichi_hyouji).Text = j.ToString("0")
            textbox_hiduke_hi(hi_ichi_hyouji).TabStop = True
            textbox_hiduke_hi(hi_ichi_hyouji).BackColor = Color.White
            Dim timenow As DateTime
            timenow = Now
            ' Today's cell is highlighted only when the shown year and month match the clock, and
            ' the blue replaces the white set just above.
            If timenow.Year = hit_nen And timenow.Month = hit_tuki And timenow.Day = day_suu Then
                textbox_hiduke_hi(hi_ichi_hyouji).BackColor = Color.LightBlue
            End If
            ' On the first fill, the cell for the stored start day takes focus, so Enter can
            ' confirm it immediately.
            If hiduke_initial_flg = 1 Then
                If hibetsu_syukei.start_nen = hit_nen And
                     hibetsu_syukei.start_tsuki = hit_tuki And
                     hibetsu_syukei.start_hi = day_suu Then
                    hiduke_initial_flg = 0
                    textbox_hiduke_hi(hi_ichi_hyouji).Select()
                End If
            End If
        Next
        ' Cleared even when no cell matched, such as a start day past the month's end, so later
        ' redraws never steal focus.
        hiduke_initial_flg = 0

        ' These two fields define which cells count as real days for hiduke_hi_sentaku.
        karenda_start_hi = modori
        karenda_end_hi = day(hit_tuki)

    End Sub

    Private Sub Button_raigetsu_Enter(sender As Object, e As EventArgs) Handles Button_raigetsu.Enter
    End Sub

    Private Sub Button_raigetsu_Click(sender As Object, e As EventArgs) Handles Button_raigetsu.Click
        ' The day is reset to 1 so that the stored date exists in the new month, since a day such
        ' as 31 may not.
        hibetsu_syukei.start_hi = 1
        hibetsu_syukei.start_tsuki = hibetsu_syukei.start_tsuki + 1
        If hibetsu_syukei.start_tsuki > 12 Then
            hibetsu_syukei.start_tsuki = 1
            hibetsu_syukei.start_nen = hibetsu_syukei.start_nen + 1
            ' Stepping past December 3000 lands back on December 3000, so the year cannot exceed
            ' 3000.
            If hibetsu_syukei.start_nen > 3000 Then
                hibetsu_syukei.start_nen = 3000
                hibetsu_syukei.start_tsuki = 12
            End If
        End If
        hiduke_hyouji()
    End Sub

    Private Sub Button_raigetsu_Leave(sender As Object, e As EventArgs) Handles Button_raigetsu.Leave
    End Sub

    Private Sub Button_sengetsu_Enter(sender As Object, e As EventArgs) Handles Button_sengetsu.Enter

    End Sub

    Private Sub Button_sengetsu_Click(sender As Object, e As EventArgs) Handles Button_sengetsu.Click
        ' Same day reset as for the next-month button, for the same reason.
        hibetsu_syukei.start_hi = 1
        hibetsu_syukei.start_tsuki = hibetsu_syukei.start_tsuki - 1
        If hibetsu_syukei.start_tsuki < 1 Then
            hibetsu_syukei.start_tsuki = 12
            hibetsu_syukei.start_nen = hibetsu_syukei.start_nen - 1
            ' Stepping back from January 2000 gives December 1999, which is clamped back to
            ' January 2000, so 2000 is the earliest month.
            If hibetsu_syukei.start_nen < 2000 Then
                hibetsu_syukei.start_nen = 2000
                hibetsu_syukei.start_tsuki = 1
            End If
        End If
        hiduke_hyouji()
    End Sub

    Private Sub Button_sengetsu_Leave(sender As Object, e As EventArgs) Handles Button_sengetsu.Leave
    End Sub

    ''' <summary>
    ''' Converts the focused cell into a day of the month and commits it. Valid cells run from
    ''' offset+1 to offset+days; for example, with an offset of 3 and 30 days, cells 4 to 33 are
    ''' valid, and cell 10 gives day 7. Blank cells do nothing and leave the form open.
    ''' </summary>
    Private Sub hiduke_hi_sentaku()
        If hi_ichi >= karenda_start_hi + 1 And hi_ichi <= karenda_end_hi + karenda_start_hi Then
            hibetsu_syukei.start_hi = hi_ichi - karenda_start_hi
            ' The owner form is refreshed before this form closes, so it shows the new date at
            ' once.
            hibetsu_syukei.start_hiduke_hyouji()
            Me.Close()
        End If
    End Sub

    Private Sub TextBox_hiduke_hi_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Chr(13) is the carriage return sent by the Enter key.
        If e.KeyChar = Chr(13) Then
            hiduke_hi_sentaku()
        End If
    End Sub

    Private Sub TextBox_hiduke_hi_keydown(sender As Object, e As KeyEventArgs)

    End Sub

    ''' <summary>
    ''' Clicking a box focuses it, so its own Enter handler has already updated hi_ichi before this
    ''' runs.
    ''' </summary>
    Private Sub TextBox_hiduke_hi_Click(sender As Object, e As EventArgs)
        hiduke_hi_sentaku()
    End Sub

    Private Sub TextBox_hiduke_hi_Leave(sender As Object, e As EventArgs)
    End Sub

    Private Sub TextBox_hiduke_hi_Enter(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' The 42 handlers below each hard-code their box's cell number. A new or renumbered box needs
    ''' a matching handler, or hi_ichi keeps the previous cell.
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


    ''' <summary>
    ''' Takes the start date from the first row of syushi_nyuryoku.table_syushi whose column 2
    ''' evaluates to 0 under Val and whose columns 3, 4 and 5, read as year, month and day, are all
    ''' non-empty. An empty column 2 also evaluates to 0 and so also matches. If no row matches,
    ''' nothing changes and the form stays open.
    ''' </summary>
    Private Sub Button_saisyou_Click(sender As Object, e As EventArgs) Handles Button_saisyou.Click
        With syushi_nyuryoku

            Dim kensuumax As Integer = .syushi_kensu_max
            Dim kensuu As Integer

            For kensuu = 1 To kensuumax
                Dim syushi_daisuu_p As Double
                syushi_daisuu_p = Val(.table_syushi(kensuu, 2))
                If syushi_daisuu_p = 0 And
                    .table_syushi(kensuu, 3) <> "" And
                    .table_syushi(kensuu, 4) <> "" And
                    .table_syushi(kensuu, 5) <> "" Then
                    ' Val turns each text cell into a number; the values are stored without
                    ' checking the range or whether the date exists.
                    hibetsu_syukei.start_nen = Val(.table_syushi(kensuu, 3))
                    hibetsu_syukei.start_tsuki = Val(.table_syushi(kensuu, 4))
                    hibetsu_syukei.start_hi = Val(.table_syushi(kensuu, 5))
                    hibetsu_syukei.start_hiduke_hyouji()
                    ' Setting the counter to the maximum makes Next step past it, which ends the
                    ' loop after the first match.
                    kensuu = .syushi_kensu_max
                    Me.Close()
                End If
            Next kensuu

        End With
    End Sub

    Private Sub Button_saisyou_Enter(sender As Object, e As EventArgs) Handles Button_saisyou.Enter
    End Sub

    Private Sub Button_saisyou_Leave(sender As Object, e As EventArgs) Handles Button_saisyou.Leave
    End Sub
End Class
