''' <summary>
''' A month calendar that picks the start date held on the syushi_ichiran form, whose start_nen,
''' start_tsuki and start_hi fields it reads and writes directly. Load collects the 42 day cells
''' into an array, wires shared handlers to them and calls hiduke_hyouji, which fills the cells for
''' the current start_nen/start_tsuki and records the month's offset and length in karenda_start_hi
''' and karenda_end_hi. Each cell's own Enter handler stores its position in hi_ichi, so a later
''' click or Enter key on that cell reaches hiduke_hi_sentaku. That method turns the position into a
''' day of the month, writes it back, calls syushi_ichiran.start_hiduke_hyouji and closes the form.
''' The month buttons step the shared year and month and redraw, and Button_saisyou takes the date
''' from a row of syushi_nyuryoku's table.
''' </summary>
Public Class syushi_ichiran_start_hiduke
    ''' <summary>
    ''' Indexed 1 to 42 by grid position, matching the hi_ichi values the per-cell Enter handlers
    ''' set; slot 0 is never filled.
    ''' </summary>
    Dim textbox_hiduke_hi() As TextBox = New TextBox(42) {}
    Dim label_youbi() As Label
    ''' <summary>
    ''' Grid position (1 to 42) of the cell that last received focus; it is read only by
    ''' hiduke_hi_sentaku.
    ''' </summary>
    Dim hi_ichi As Integer
    ''' <summary>
    ''' Number of blank cells before day 1, taken from DayOfWeek, so day d sits in cell d +
    ''' karenda_start_hi.
    ''' </summary>
    Dim karenda_start_hi As Integer
    Dim karenda_end_hi As Integer
    ''' <summary>
    ''' Set to 1 only in Load, so only the first hiduke_hyouji call after opening moves focus onto
    ''' the current start_hi cell.
    ''' </summary>
    Dim hiduke_initial_flg As Integer

    Private Sub syushi_ichiran_start_hiduke_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Dim CR As CloseReason
        CR = e.CloseReason

    End Sub
    Private Sub syushi_ichiran_start_hiduke_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Double buffering with user painting keeps the form from flickering while 42 cells are
        ' repainted on each month change.
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        ' Uses the parent form's Top/Left plus the start-date textbox's position inside it, so the
        ' calendar opens over that textbox.
        Me.Top = syushi_ichiran.Top + syushi_ichiran.TextBox_start_hiduke.Location.Y
        Me.Left = syushi_ichiran.Left + syushi_ichiran.TextBox_start_hiduke.Location.X
        ' Replaces the array from the field initializer with a fresh one of the same size, so the
        ' cells must be assigned here before any handler runs.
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

        ' Every cell shares these handlers; the per-cell Enter handlers further down, bound
        ' through Handles, still run and are what set hi_ichi.
        For i = 1 To 42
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

        ' Tab order runs through the cells by grid position first, then the three buttons, then
        ' the year and month boxes.
        For i = 1 To 42
            textbox_hiduke_hi(i).TabIndex = i
        Next
        Button_raigetsu.TabIndex = 43
        Button_sengetsu.TabIndex = 44
        Button_saisyou.TabIndex = 45
        TextBox_hiduke_nen.TabIndex = 46
        TextBox_hiduke_tsuki.TabIndex = 47

        hiduke_initial_flg = 1

        ' Runs after hiduke_initial_flg is set, so this first draw can focus the start day.
        hiduke_hyouji()

    End Sub
    ''' <summary>
    ''' Redraws the grid for syushi_ichiran.start_nen/start_tsuki and refreshes karenda_start_hi and
    ''' karenda_end_hi, which hiduke_hi_sentaku depends on, so any change of month must end with a
    ''' call here.
    ''' </summary>
    Private Sub hiduke_hyouji()

        Dim yobi1 As Integer
        Dim hi As Integer
        Dim getumatu() As Integer
        Dim urudosi As Integer
        Dim today_nen As Integer
        Dim today_tsuki As Integer
        Dim date_preview As Date

        TextBox_hiduke_nen.Text = syushi_ichiran.start_nen.ToString("0")
        TextBox_hiduke_tsuki.Text = syushi_ichiran.start_tsuki.ToString("0")

        yobi1 = 0

        Try
            ' DayOfWeek counts Sunday as 0 through Saturday as 6, so if the 1st falls on a
            ' Wednesday yobi1 is 3 and day 1 lands in cell 4; if parsing throws, yobi1 stays 0 and
            ' day 1 goes to cell 1.
            date_preview = CDate(CStr("#") + TextBox_hiduke_nen.Text + CStr("/") + TextBox_hiduke_tsuki.Text + CStr("/01#"))

            yobi1 = date_preview.DayOfWeek
        Catch ex As Exception
        End Try

        ' Every cell starts blank, grey and outside the tab order; only cells holding a day of the
        ' month are turned white and tab-reachable below.
        For i As Integer = 1 To 42
            textbox_hiduke_hi(i).Text = ""
            textbox_hiduke_hi(i).TabStop = False
            textbox_hiduke_hi(i).BackColor = Color.LightGray
        Next

        hi = 0

        ' Index 0 is padding so the month number can index the table directly.
        ReDim getumatu(12)

        getumatu(0) = 0
        getumatu(1) = 31
        getumatu(2) = 28
        getumatu(3) = 31

        getumatu(4) = 30
        getumatu(5) = 31
        getumatu(6) = 30
        getumatu(7) = 31

        getumatu(8) = 31
        getumatu(9) = 30
        getumatu(10) = 31
        getumatu(11) = 30

        getumatu(12) = 31

        ' Gregorian rule: divisible by 4 except centuries, unless divisible by 400, so 2024 and
        ' 2000 give 1 and 1900 gives 0.
        urudosi = 0

        If syushi_ichiran.start_nen Mod 4 = 0 Then
            urudosi = 1

            If syushi_ichiran.start_nen Mod 100 = 0 Then
                urudosi = 0
            End If

            If syushi_ichiran.start_nen Mod 400 = 0 Then
                urudosi = 1
            End If
        End If

        ' Only February gains the extra day, so getumatu(2) becomes 29 in a leap year.
        If syushi_ichiran.start_tsuki = 2 Then
            getumatu(2) = getumatu(2) + urudosi
        End If

        ' Read back from the boxes just filled from start_nen/start_tsuki, so these match the
        ' displayed month.
        today_nen = Val(TextBox_hiduke_nen.Text)
        today_tsuki = Val(TextBox_hiduke_tsuki.Text)

        Dim i1 As Integer = getumatu(syushi_ichiran.start_tsuki)
        For i As Integer = 1 To i1
            hi = hi + 1
            ' Cell index is day plus offset; the largest is 31 + 6 = 37, which stays within the 42
            ' cells.
            Dim index_i As Integer = i + yobi1
            textbox_hiduke_hi(index_i).Text = hi.ToString("0")
            textbox_hiduke_hi(index_i).TabStop = True
            textbox_hiduke_hi(index_i).BackColor = Color.White

            ' A cell turns light blue only when the displayed month is the current month and its
            ' day is today's date.
            Dim d As Date = Now
            If d.Year = today_nen AndAlso d.Month = today_tsuki AndAlso d.Day = i Then
                textbox_hiduke_hi(index_i).BackColor = Color.LightBlue
            End If

            ' Focus goes to the stored start day only on the first draw, and only when start_hi is
            ' a day of the displayed month; clearing the flag stops later draws from moving focus.
            If hiduke_initial_flg = 1 _
              AndAlso syushi_ichiran.start_nen = today_nen _
              AndAlso syushi_ichiran.start_tsuki = today_tsuki _
              AndAlso syushi_ichiran.start_hi = i Then

                hiduke_initial_flg = 0
                textbox_hiduke_hi(index_i).Select()

            End If

        Next
        ' Cleared even when no cell matched, so a later month change never moves focus.
        hiduke_initial_flg = 0
        ' The two values hiduke_hi_sentaku uses to map a grid position back to a day, for example
        ' offset 3 and 30 days accepts cells 4 to 33.
        karenda_start_hi = yobi1
        karenda_end_hi = getumatu(today_tsuki)

    End Sub
    Private Sub Button_raigetsu_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_raigetsu.Enter
    End Sub
    ''' <summary>
    ''' Changes the shared fields on syushi_ichiran at once and resets the day to 1; the grid is
    ''' then redrawn for the new month.
    ''' </summary>
    Private Sub Button_raigetsu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_raigetsu.Click

        syushi_ichiran.start_hi = 1
        syushi_ichiran.start_tsuki = syushi_ichiran.start_tsuki + 1
        ' Going past December wraps to January of the next year.
        If syushi_ichiran.start_tsuki > 12 Then
            syushi_ichiran.start_tsuki = 1
            syushi_ichiran.start_nen = syushi_ichiran.start_nen + 1
            ' Years stop at 3000: stepping forward from December 3000 gives year 3001, which is
            ' pulled back to December 3000, so the calendar stays on that month.
            If syushi_ichiran.start_nen > 3000 Then
                syushi_ichiran.start_nen = 3000
                syushi_ichiran.start_tsuki = 12
            End If
        End If

        hiduke_hyouji()

    End Sub
    Private Sub Button_raigetsu_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_raigetsu.Leave
    End Sub
    Private Sub Button_sengetsu_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_sengetsu.Enter
    End Sub
    ''' <summary>
    ''' Mirror of the forward step: the day resets to 1 and the month goes back one, wrapping to
    ''' December of the previous year.
    ''' </summary>
    Private Sub Button_sengetsu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_sengetsu.Click

        syushi_ichiran.start_hi = 1
        syushi_ichiran.start_tsuki = syushi_ichiran.start_tsuki - 1
        If syushi_ichiran.start_tsuki < 1 Then
            syushi_ichiran.start_tsuki = 12
            syushi_ichiran.start_nen = syushi_ichiran.start_nen - 1
            ' Years stop at 2000: stepping back from January 2000 gives December 1999, which is
            ' reset to January 2000.
            If syushi_ichiran.start_nen < 2000 Then
                syushi_ichiran.start_nen = 2000
                syushi_ichiran.start_tsuki = 1
            End If
        End If

        hiduke_hyouji()

    End Sub
    Private Sub Button_sengetsu_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_sengetsu.Leave
    End Sub
    ''' <summary>
    ''' Accepts hi_ichi only if it falls between the first and last filled cells; a click or Enter
    ''' on a blank cell does nothing and the form stays open.
    ''' </summary>
    Private Sub hiduke_hi_sentaku()

        If hi_ichi >= karenda_start_hi + 1 And hi_ichi <= karenda_end_hi + karenda_start_hi Then
            ' Converts the grid position back to a day, so with an offset of 3, cell 10 gives day
            ' 7.
            syushi_ichiran.start_hi = hi_ichi - karenda_start_hi
            syushi_ichiran.start_hiduke_hyouji()
            Me.Close()

        End If

    End Sub
    ''' <summary>
    ''' Only the Enter key confirms a day; all other keys pass through unchanged.
    ''' </summary>
    Private Sub TextBox_hiduke_hi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        Select Case e.KeyChar
            Case ChrW(Keys.Enter)

                hiduke_hi_sentaku()

        End Select

    End Sub
    Private Sub TextBox_hiduke_hi_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub
    ''' <summary>
    ''' Relies on the cell's Enter event, raised when the click gives it focus, having already set
    ''' hi_ichi to this cell.
    ''' </summary>
    Private Sub TextBox_hiduke_hi_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        hiduke_hi_sentaku()

    End Sub
    Private Sub TextBox_hiduke_hi_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub TextBox_hiduke_hi_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' These 42 handlers each store a fixed grid position; a cell's number here must match its slot
    ''' in textbox_hiduke_hi for hiduke_hi_sentaku to return the right day.
    ''' </summary>
    Private Sub TextBox_hiduke_hi1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi1.Enter
        hi_ichi = 1
    End Sub
    Private Sub TextBox_hiduke_hi2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi2.Enter
        hi_ichi = 2
    End Sub
    Private Sub TextBox_hiduke_hi3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi3.Enter
        hi_ichi = 3
    End Sub
    Private Sub TextBox_hiduke_hi4_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi4.Enter
        hi_ichi = 4
    End Sub
    Private Sub TextBox_hiduke_hi5_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi5.Enter
        hi_ichi = 5
    End Sub
    Private Sub TextBox_hiduke_hi6_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi6.Enter
        hi_ichi = 6
    End Sub
    Private Sub TextBox_hiduke_hi7_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi7.Enter
        hi_ichi = 7
    End Sub
    Private Sub TextBox_hiduke_hi8_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi8.Enter
        hi_ichi = 8
    End Sub
    Private Sub TextBox_hiduke_hi9_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi9.Enter
        hi_ichi = 9
    End Sub
    Private Sub TextBox_hiduke_hi10_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi10.Enter
        hi_ichi = 10
    End Sub
    Private Sub TextBox_hiduke_hi11_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi11.Enter
        hi_ichi = 11
    End Sub
    Private Sub TextBox_hiduke_hi12_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi12.Enter
        hi_ichi = 12
    End Sub
    Private Sub TextBox_hiduke_hi13_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi13.Enter
        hi_ichi = 13
    End Sub
    Private Sub TextBox_hiduke_hi14_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi14.Enter
        hi_ichi = 14
    End Sub
    Private Sub TextBox_hiduke_hi15_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi15.Enter
        hi_ichi = 15
    End Sub
    Private Sub TextBox_hiduke_hi16_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi16.Enter
        hi_ichi = 16
    End Sub
    Private Sub TextBox_hiduke_hi17_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi17.Enter
        hi_ichi = 17
    End Sub
    Private Sub TextBox_hiduke_hi18_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi18.Enter
        hi_ichi = 18
    End Sub
    Private Sub TextBox_hiduke_hi19_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi19.Enter
        hi_ichi = 19
    End Sub
    Private Sub TextBox_hiduke_hi20_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi20.Enter
        hi_ichi = 20
    End Sub
    Private Sub TextBox_hiduke_hi21_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi21.Enter
        hi_ichi = 21
    End Sub
    Private Sub TextBox_hiduke_hi22_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi22.Enter
        hi_ichi = 22
    End Sub
    Private Sub TextBox_hiduke_hi23_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi23.Enter
        hi_ichi = 23
    End Sub
    Private Sub TextBox_hiduke_hi24_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi24.Enter
        hi_ichi = 24
    End Sub
    Private Sub TextBox_hiduke_hi25_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi25.Enter
        hi_ichi = 25
    End Sub
    Private Sub TextBox_hiduke_hi26_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi26.Enter
        hi_ichi = 26
    End Sub
    Private Sub TextBox_hiduke_hi27_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi27.Enter
        hi_ichi = 27
    End Sub
    Private Sub TextBox_hiduke_hi28_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi28.Enter
        hi_ichi = 28
    End Sub
    Private Sub TextBox_hiduke_hi29_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi29.Enter
        hi_ichi = 29
    End Sub
    Private Sub TextBox_hiduke_hi30_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi30.Enter
        hi_ichi = 30
    End Sub
    Private Sub TextBox_hiduke_hi31_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi31.Enter
        hi_ichi = 31
    End Sub
    Private Sub TextBox_hiduke_hi32_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi32.Enter
        hi_ichi = 32
    End Sub
    Private Sub TextBox_hiduke_hi33_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi33.Enter
        hi_ichi = 33
    End Sub
    Private Sub TextBox_hiduke_hi34_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi34.Enter
        hi_ichi = 34
    End Sub
    Private Sub TextBox_hiduke_hi35_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi35.Enter
        hi_ichi = 35
    End Sub
    Private Sub TextBox_hiduke_hi36_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi36.Enter
        hi_ichi = 36
    End Sub
    Private Sub TextBox_hiduke_hi37_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi37.Enter
        hi_ichi = 37
    End Sub
    Private Sub TextBox_hiduke_hi38_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi38.Enter
        hi_ichi = 38
    End Sub
    Private Sub TextBox_hiduke_hi39_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi39.Enter
        hi_ichi = 39
    End Sub
    Private Sub TextBox_hiduke_hi40_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi40.Enter
        hi_ichi = 40
    End Sub
    Private Sub TextBox_hiduke_hi41_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi41.Enter
        hi_ichi = 41
    End Sub
    Private Sub TextBox_hiduke_hi42_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi42.Enter
        hi_ichi = 42
    End Sub
    ''' <summary>
    ''' Scans syushi_nyuryoku.table_syushi from row 1 and takes columns 3, 4 and 5 of the first row
    ''' whose column 2 is 0 and whose three date columns are all non-empty as year, month and day.
    ''' </summary>
    Private Sub Button_saisyou_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_saisyou.Click
        With syushi_nyuryoku
            For i1 As Integer = 1 To .syushi_kensu_max
                ' Val gives 0 for empty or non-numeric text, so such rows also pass this test.
                If Val(.table_syushi(i1, 2)) = 0 Then
                    If .table_syushi(i1, 3) <> "" AndAlso .table_syushi(i1, 4) <> "" AndAlso .table_syushi(i1, 5) <> "" Then
                        syushi_ichiran.start_nen = Val(.table_syushi(i1, 3))
                        syushi_ichiran.start_tsuki = Val(.table_syushi(i1, 4))
                        syushi_ichiran.start_hi = Val(.table_syushi(i1, 5))
                        syushi_ichiran.start_hiduke_hyouji()

                        ' Setting the counter to the limit makes Next step past it, so only the
                        ' first matching row is used.
                        i1 = .syushi_kensu_max

                        ' If no row matches, nothing on syushi_ichiran changes and the form stays
                        ' open.
                        Me.Close()
                    End If
                End If
            Next
        End With

    End Sub
    Private Sub Button_saisyou_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_saisyou.Enter
    End Sub
    Private Sub Button_saisyou_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_saisyou.Leave
    End Sub
End Class
