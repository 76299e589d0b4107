''' <summary>
''' Shows a month grid of 42 text boxes as a pop-up date picker and writes the chosen day back into
''' fields of the youbibetsu_syukei form. Load gathers the boxes into an array, wires their events
''' and calls hiduke_hyouji, which places day 1 at box (weekday of the 1st + 1) and records that
''' offset and the month length in karenda_start_hi and karenda_end_hi. Entering a box stores its
''' grid position in hi_ichi. A click or the Enter key then runs hiduke_hi_sentaku, which turns that
''' position back into a day using the two recorded fields, sets start_hi, asks youbibetsu_syukei to
''' redisplay and closes. The month buttons move start_tsuki and start_nen within 2000/1 to 3000/12
''' and redraw, and Button_saisyou copies a date from a row of syushi_nyuryoku.table_syushi.
''' </summary>
Public Class youbibetsu_syukei_start_hiduke
    ''' <summary>
    ''' Slot 0 is unused; slots 1 to 42 are the grid positions, six rows of seven, in the same order
    ''' as the designer boxes TextBox_hiduke_hi1 to 42.
    ''' </summary>
    Dim textbox_hiduke_hi(42) As System.Windows.Forms.TextBox
    Dim label_youbi() As System.Windows.Forms.Label
    Dim hi_ichi As Integer
    ''' <summary>
    ''' Number of blank cells before day 1, equal to DayOfWeek of the month's first day (Sunday =
    ''' 0), so day d sits in slot d + karenda_start_hi.
    ''' </summary>
    Dim karenda_start_hi As Integer
    ''' <summary>
    ''' Length of the month currently drawn, used with karenda_start_hi to tell day cells from blank
    ''' cells.
    ''' </summary>
    Dim karenda_end_hi As Integer
    ''' <summary>
    ''' Set to 1 only just before the first draw, so the box for the existing start_hi gets focus on
    ''' opening but not on later redraws.
    ''' </summary>
    Dim hiduke_initial_flg As Integer

    Private Sub youbibetsu_syukei_start_hiduke_hiduke_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
    End Sub
    Private Sub youbibetsu_syukei_start_hiduke_hiduke_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        ' Places the pop-up using the owner form's screen position plus the start-date box's
        ' location inside that form.
        Me.Top = youbibetsu_syukei.Top + youbibetsu_syukei.TextBox_start_hiduke.Location.Y
        Me.Left = youbibetsu_syukei.Left + youbibetsu_syukei.TextBox_start_hiduke.Location.X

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

        ' Every box shares these handlers; each box also has its own Enter handler further down
        ' that sets hi_ichi, so both run on Enter.
        For i = 1 To 42
            AddHandler textbox_hiduke_hi(i).Enter, AddressOf Me.TextBox_hiduke_hi_Enter
            AddHandler textbox_hiduke_hi(i).KeyPress, AddressOf Me.TextBox_hiduke_hi_KeyPress
            AddHandler textbox_hiduke_hi(i).KeyDown, AddressOf Me.TextBox_hiduke_hi_keydown
            AddHandler textbox_hiduke_hi(i).Leave, AddressOf Me.TextBox_hiduke_hi_Leave
            AddHandler textbox_hiduke_hi(i).Click, AddressOf Me.TextBox_hiduke_hi_Click
        Next

        ReDim label_youbi(7)
        label_youbi(1) = Label_youbi1
        label_youbi(2) = Label_youbi2
        label_youbi(3) = Label_youbi3
        label_youbi(4) = Label_youbi4
        label_youbi(5) = Label_youbi5
        label_youbi(6) = Label_youbi6
        label_youbi(7) = Label_youbi7

        ' Tab order follows the grid from position 1 to 42, then the month buttons, Button_saisyou
        ' and the year and month boxes.
        For i = 1 To 42
            textbox_hiduke_hi(i).TabIndex = i
        Next
        Button_raigetsu.TabIndex = 43
        Button_sengetsu.TabIndex = 44
        Button_saisyou.TabIndex = 45
        TextBox_hiduke_nen.TabIndex = 46
        TextBox_hiduke_tsuki.TabIndex = 47
        hiduke_initial_flg = 1
        hiduke_hyouji()
    End Sub
    ''' <summary>
    ''' Redraws the grid for youbibetsu_syukei.start_nen and start_tsuki and refreshes
    ''' karenda_start_hi and karenda_end_hi, which hiduke_hi_sentaku relies on, so it must run
    ''' whenever the month changes.
    ''' </summary>
    Private Sub hiduke_hyouji()
        TextBox_hiduke_nen.Text = youbibetsu_syukei.start_nen.ToString("0")
        TextBox_hiduke_tsuki.Text = youbibetsu_syukei.start_tsuki.ToString("0")
        Dim youbi As Integer = 0
        Try
            ' If this date conversion fails, youbi stays 0 and day 1 is drawn in slot 1.
            Dim dt As Date = "#" + TextBox_hiduke_nen.Text + "/" + TextBox_hiduke_tsuki.Text + "/01#"
            youbi = CInt(dt.DayOfWeek)
        Catch
        End Try
        ' All cells start grey and skipped by Tab; only cells that receive a day are made white
        ' and tabbable below.
        For i = 1 To 42
            textbox_hiduke_hi(i).Text = ""
            textbox_hiduke_hi(i).TabStop = False
            textbox_hiduke_hi(i).BackColor = Color.LightGray
        Next
        Dim hi As Integer = 0
        ' Index 0 is a placeholder so the month number indexes its day count directly.
        Dim karendsuj As Integer() = New Integer() {0, 31, 28, 31, 30, 31, 30, 31, 31, 30, 31, 30, 31}
        Dim uru As Integer = 0
        ' Gregorian leap rule: 2024 gives 1, 2100 gives 0 because it divides by 100, and 2000
        ' gives 1 again because it divides by 400.
        If youbibetsu_syukei.start_nen Mod 4 = 0 Then
            uru = 1
            If youbibetsu_syukei.start_nen Mod 100 = 0 Then
                uru = 0
                If youbibetsu_syukei.start_nen Mod 400 = 0 Then
                    uru = 1
                End If
            End If
        End If
        ' Only February takes the extra leap day; other months keep their table value.
        If youbibetsu_syukei.start_tsuki = 2 Then
            karendsuj(2) += uru
        End If

        ' yy and mm are read back from the boxes just filled from start_nen and start_tsuki, so
        ' they hold the same values.
        Dim yy As Integer = CType(Val(TextBox_hiduke_nen.Text), Integer)
        Dim mm As Integer = CType(Val(TextBox_hiduke_tsuki.Text), Integer)

        ' Example: a 31-day month whose 1st is a Wednesday gives youbi 3, so day 1 lands in slot 4
        ' and day 31 in slot 34; the largest possible slot is 6 + 31 = 37, inside the 42 boxes.
        For d = 1 To karendsuj(youbibetsu_syukei.start_tsuki)
            hi += 1
            Dim hi2 As Integer = d + youbi
            textbox_hiduke_hi(hi2).Text = hi.ToString("0")
            textbox_hiduke_hi(hi2).TabStop = True
            textbox_hiduke_hi(hi2).BackColor = Color.White
            ' The cell matching today's date is shown in light blue.
            Dim dte As Date = Now
            If dte.Year = yy And dte.Month = mm And dte.Day = d Then
                textbox_hiduke_hi(hi2).BackColor = Color.LightBlue
            End If
            ' On the first draw only, focus moves to the cell of the date already stored in
            ' start_hi.
            If hiduke_initial_flg = 1 And youbibetsu_syukei.start_nen = yy And youbibetsu_syukei.start_tsuki = mm And youbibetsu_syukei.start_hi = d Then
                hiduke_initial_flg = 0
                textbox_hiduke_hi(hi2).Select()
            End If
        Next
        ' Cleared even when no cell matched, so month-button redraws never move focus.
        hiduke_initial_flg = 0
        karenda_start_hi = youbi
        ' karenda_end_hi equals the month length after the leap-day adjustment.
        karenda_end_hi = karendsuj(mm)
    End Sub

    Private Sub Button_raigetsu_Enter(sender As Object, e As EventArgs) Handles Button_raigetsu.Enter
    End Sub
    ''' <summary>
    ''' Moves one month forward and resets the day to 1; December rolls over to January of the next
    ''' year.
    ''' </summary>
    Private Sub Button_raigetsu_Click(sender As Object, e As EventArgs) Handles Button_raigetsu.Click
        youbibetsu_syukei.start_hi = 1

        youbibetsu_syukei.start_tsuki = youbibetsu_syukei.start_tsuki + 1
        If youbibetsu_syukei.start_tsuki > 12 Then
            youbibetsu_syukei.start_tsuki = 1
            youbibetsu_syukei.start_nen = youbibetsu_syukei.start_nen + 1
            ' Upper limit: from 3000/12 the month becomes 13, rolls to 3001/1, and is clamped back
            ' to 3000/12, so the grid does not change.
            If youbibetsu_syukei.start_nen > 3000 Then
                youbibetsu_syukei.start_nen = 3000
                youbibetsu_syukei.start_tsuki = 12
            End If
        End If

        hiduke_hyouji()
    End Sub
    Private Sub Button_raigetsu_Leave(sender As Object, e As EventArgs) Handles Button_raigetsu.Leave
    End Sub
    Private Sub Button_sengetsu_Enter(sender As Object, e As EventArgs) Handles Button_sengetsu.Enter
    End Sub
    ''' <summary>
    ''' Moves one month back and resets the day to 1; January rolls back to December of the previous
    ''' year.
    ''' </summary>
    Private Sub Button_sengetsu_Click(sender As Object, e As EventArgs) Handles Button_sengetsu.Click
        youbibetsu_syukei.start_hi = 1

        youbibetsu_syukei.start_tsuki = youbibetsu_syukei.start_tsuki - 1
        If youbibetsu_syukei.start_tsuki < 1 Then
            youbibetsu_syukei.start_tsuki = 12
            youbibetsu_syukei.start_nen = youbibetsu_syukei.start_nen - 1
            ' Lower limit: from 2000/1 the result 1999/12 is clamped back to 2000/1.
            If youbibetsu_syukei.start_nen < 2000 Then
                youbibetsu_syukei.start_nen = 2000
                youbibetsu_syukei.start_tsuki = 1
            End If
        End If

        hiduke_hyouji()
    End Sub
    Private Sub Button_sengetsu_Leave(sender As Object, e As EventArgs) Handles Button_sengetsu.Leave
    End Sub

    ''' <summary>
    ''' Turns the grid position in hi_ichi into a day. Example: karenda_start_hi 3 with a 30-day
    ''' month accepts positions 4 to 33, and position 10 gives day 7. Blank cells fail the test and
    ''' leave the form open.
    ''' </summary>
    Private Sub hiduke_hi_sentaku()
        If hi_ichi >= karenda_start_hi + 1 And hi_ichi <= karenda_end_hi + karenda_start_hi Then
            youbibetsu_syukei.start_hi = hi_ichi - karenda_start_hi
            ' The owner form is told to redisplay its start date before this pop-up closes.
            youbibetsu_syukei.start_hiduke_hyouji()
            Me.Close()
        End If
    End Sub
    Private Sub TextBox_hiduke_hi_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Character 13 is the Enter key, which selects the focused cell.
        If e.KeyChar = Chr(13) Then
            hiduke_hi_sentaku()
        End If
    End Sub
    Private Sub TextBox_hiduke_hi_keydown(ByVal sender As Object, ByVal e As KeyEventArgs)
    End Sub
    ''' <summary>
    ''' Clicking a cell gives it focus, so its own Enter handler has already set hi_ichi to that
    ''' cell's position when Click runs.
    ''' </summary>
    Private Sub TextBox_hiduke_hi_Click(sender As Object, e As EventArgs)
        hiduke_hi_sentaku()
    End Sub
    Private Sub TextBox_hiduke_hi_Leave(sender As Object, e As EventArgs)
    End Sub
    Private Sub TextBox_hiduke_hi_Enter(sender As Object, e As EventArgs)
    End Sub
    ''' <summary>
    ''' Each per-cell Enter handler stores that cell's fixed grid position, matching its array
    ''' index, for hiduke_hi_sentaku to read.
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
    ''' Looks for a row in syushi_nyuryoku.table_syushi from 1 to syushi_kensu_max whose column 2
    ''' has numeric value 0 and whose columns 3, 4 and 5 are all non-empty, and takes those as year,
    ''' month and day. Val returns 0 for text that is not numeric, so such a column 2 also matches.
    ''' </summary>
    Private Sub Button_saisyou_Click(sender As Object, e As EventArgs) Handles Button_saisyou.Click
        With syushi_nyuryoku
            For i As Integer = 1 To .syushi_kensu_max
                If Val(.table_syushi(i, 2)) = 0 Then
                    If .table_syushi(i, 3) <> "" Then
                        If .table_syushi(i, 4) <> "" Then
                            If .table_syushi(i, 5) <> "" Then
                                youbibetsu_syukei.start_nen = CType(Val(.table_syushi(i, 3)), Integer)
                                youbibetsu_syukei.start_tsuki = CType(Val(.table_syushi(i, 4)), Integer)
                                youbibetsu_syukei.start_hi = CType(Val(.table_syushi(i, 5)), Integer)
                                youbibetsu_syukei.start_hiduke_hyouji()
                                ' Setting i to the loop limit makes this the last pass, so only
                                ' the first matching row is used; if no row matches, nothing
                                ' changes and the form stays open.
                                i = .syushi_kensu_max
                                Me.Close()
                            End If
                        End If
                    End If
                End If
            Next
        End With
    End Sub
    Private Sub Button_saisyou_Enter(sender As Object, e As EventArgs) Handles Button_saisyou.Enter
    End Sub
    Private Sub Button_saisyou_Leave(sender As Object, e As EventArgs) Handles Button_saisyou.Leave
    End Sub
End Class
