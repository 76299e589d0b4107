''' <summary>
''' Shows a pop-up month calendar for picking the start date that is held on the syushi_syukei form.
''' Load gathers the 42 day boxes into an array, places the pop-up over that form's start-date box
''' and calls hiduke_hyouji, which lays out the month given by syushi_syukei.start_nen and
''' start_tsuki. The month buttons change those shared fields and redraw. Each cell's Enter handler
''' records its grid position in hi_ichi, and a click or the Enter key then turns that position into
''' a day through hiduke_hi_sentaku, writes it back and closes the form. Button_saisyou instead
''' copies a date from a row of syushi_nyuryoku.table_syushi.
''' </summary>
Public Class syushi_syukei_start_hiduke
    ''' <summary>
    ''' The day cells of a 6-week by 7-day grid, indexed 1 to 42. Index 0 is never filled, so loops
    ''' run from 1 to 42.
    ''' </summary>
    Dim textbox_hiduke_hi() As TextBox = New TextBox(42) {}
    ''' <summary>
    ''' The weekday header labels, indexed 1 to 7. Load fills them, but nothing else in this class
    ''' reads them.
    ''' </summary>
    Dim label_youbi() As Label
    ''' <summary>
    ''' The grid position (1 to 42) of the day cell that last received focus. The per-cell Enter
    ''' handlers set it, and hiduke_hi_sentaku converts it to a day of the month.
    ''' </summary>
    Dim hi_ichi As Integer
    ''' <summary>
    ''' The DayOfWeek of the 1st of the shown month, 0 to 6. Day 1 sits at grid position
    ''' karenda_start_hi + 1.
    ''' </summary>
    Dim karenda_start_hi As Integer
    ''' <summary>
    ''' The number of days in the shown month. Together with karenda_start_hi it bounds which grid
    ''' positions hold real days.
    ''' </summary>
    Dim karenda_end_hi As Integer
    ''' <summary>
    ''' Set to 1 on load so that only the first layout moves focus to the current start day. Later
    ''' redraws after a month change leave focus alone.
    ''' </summary>
    Dim hiduke_initial_flg As Integer
    Private Sub syushi_syukei_start_hiduke_hiduke_Closing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    ''' <summary>
    ''' Wires the grid and tab order, then draws the first month. The syushi_syukei fields must
    ''' already hold a valid year, month and day, because hiduke_hyouji indexes arrays by the month.
    ''' </summary>
    Private Sub syushi_syukei_start_hiduke_hiduke_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        ' These styles turn on double-buffered, user-painted drawing, which limits flicker when
        ' the form resizes or repaints.
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        ' The position is the owner form's top-left corner plus the start-date box's location
        ' inside it, so the pop-up opens where that box appears.
        Me.Top = syushi_syukei.Top + syushi_syukei.TextBox_start_hiduke.Location.Y
        Me.Left = syushi_syukei.Left + syushi_syukei.TextBox_start_hiduke.Location.X
        ' The ReDim gives a fresh 43-slot array, and slots 1 to 42 are then bound to the designer
        ' text boxes in grid order.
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
        ' The Enter handler attached here does nothing. The position tracking comes from the
        ' separate TextBox_hiduke_hiN_Enter methods, which bind through Handles clauses.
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
        ' Grid positions 1 to 42 take tab indexes 1 to 42, and the buttons and year/month boxes
        ' follow from 43 to 47. Blank cells are later taken out of the tab order through TabStop.
        For i = 1 To 42
            textbox_hiduke_hi(i).TabIndex = i
        Next i
        Button_raigetsu.TabIndex = 43
        Button_sengetsu.TabIndex = 44
        Button_saisyou.TabIndex = 45
        TextBox_hiduke_nen.TabIndex = 46
        TextBox_hiduke_tsuki.TabIndex = 47
        ' The flag is raised just before the first draw, so that this draw puts focus on the
        ' current start day.
        hiduke_initial_flg = 1
        hiduke_hyouji()
    End Sub
    ''' <summary>
    ''' Redraws the grid for syushi_syukei.start_nen and start_tsuki. It shows the year and month,
    ''' clears every cell to grey and out of the tab order, then places days 1 to N from the weekday
    ''' of the 1st. Real days turn white, and today's date turns light blue. The two karenda_ fields
    ''' are stored so that hiduke_hi_sentaku can map a cell back to a day.
    ''' </summary>
    Private Sub hiduke_hyouji()
        Dim i As Integer
        Dim j As Integer
        Dim d_date As Date
        Dim d_week As Integer
        Dim hi As Integer
        Dim m_maxday(12) As Integer
        Dim leap As Integer
        Dim ww_nen As Integer
        Dim ww_tsuki As Integer
        ' If the date conversion below fails, d_week stays 0, and day 1 then lands in cell 1.
        d_week = 0
        TextBox_hiduke_nen.Text = syushi_syukei.start_nen.ToString("0")
        TextBox_hiduke_tsuki.Text = syushi_syukei.start_tsuki.ToString("0")
        Try
            d_date = CDate("#" + TextBox_hiduke_nen.Text + "/" + TextBox_hiduke_tsuki.Text + "/01#")
            d_week = d_date.DayOfWeek
        Catch
        End Try
        ' Every cell is reset first, so that days left over from a longer month don't remain
        ' visible after moving to a shorter one.
        For i = 1 To 42
            textbox_hiduke_hi(i).Text = ""
            textbox_hiduke_hi(i).TabStop = False
            textbox_hiduke_hi(i).BackColor = Color.LightGray
        Next
        hi = 0
        m_maxday(0) = 0
        m_maxday(1) = 31
        m_maxday(2) = 28
        m_maxday(3) = 31
        m_maxday(4) = 30
        m_maxday(5) = 31
        m_maxday(6) = 30
        m_maxday(7) = 31
        m_maxday(8) = 31
        m_maxday(9) = 30
        m_maxday(10) = 31
        m_maxday(11) = 30
        m_maxday(12) = 31
        ' This is the Gregorian leap rule: divisible by 4, except centuries, unless divisible by
        ' 400. So 2024 and 2000 get leap = 1, and 2100 gets 0.
        leap = 0
        If syushi_syukei.start_nen Mod 4 = 0 Then
            leap = 1
            If syushi_syukei.start_nen Mod 100 = 0 Then
                leap = 0
                If syushi_syukei.start_nen Mod 400 = 0 Then
                    leap = 1
                End If
            End If
        End If
        ' Only February gets the extra day. For example, February 2024 gives m_maxday(2) = 28 + 1
        ' = 29.
        If syushi_syukei.start_tsuki = 2 Then
            m_maxday(2) = m_maxday(2) + leap
        End If
        ' The year and month are read back from the text boxes just filled, which gives the values
        ' that the today check and the initial-selection check use.
        ww_nen = Val(TextBox_hiduke_nen.Text)
        ww_tsuki = Val(TextBox_hiduke_tsuki.Text)
        ' Day j is placed at grid position j + d_week. For example, if the 1st falls on a
        ' Wednesday, d_week = 3, so day 1 goes to cell 4 and day 31 goes to cell 34. The largest
        ' position is 31 + 6 = 37, which is within the 42 cells.
        For j = 1 To m_maxday(syushi_syukei.start_tsuki)
            hi = hi + 1
            i = j + d_week
            textbox_hiduke_hi(i).Text = hi.ToString("0")
            textbox_hiduke_hi(i).TabStop = True
            textbox_hiduke_hi(i).BackColor = Color.White
            ' The current time is read on each pass, and a cell turns light blue only when year,
            ' month and day all match today.
            Dim d_now As Date = Now
            If d_now.Year = ww_nen AndAlso d_now.Month = ww_tsuki AndAlso d_now.Day = j Then
                textbox_hiduke_hi(i).BackColor = Color.LightBlue
            End If
            ' The start day is selected only on the first draw after load. Clearing the flag right
            ' away means a later match in the same loop cannot select again.
            If hiduke_initial_flg = 1 AndAlso syushi_syukei.start_nen = ww_nen AndAlso syushi_syukei.start_tsuki = ww_tsuki AndAlso syushi_syukei.start_hi = j Then
                hiduke_initial_flg = 0
                textbox_hiduke_hi(i).Select()
            End If
        Next
        ' The flag is cleared even when no cell matched, so month navigation never moves the
        ' focus.
        hiduke_initial_flg = 0
        karenda_start_hi = d_week
        karenda_end_hi = m_maxday(ww_tsuki)
    End Sub

    Private Sub Button_raigetsu_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_raigetsu.Enter
    End Sub

    ''' <summary>
    ''' Moves to the next month and resets the day to 1. December rolls over to January of the next
    ''' year, capped at December 3000. For example, December 3000 becomes month 1 of 3001, which is
    ''' then pulled back to 3000/12.
    ''' </summary>
    Private Sub Button_raigetsu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_raigetsu.Click
        syushi_syukei.start_hi = 1
        syushi_syukei.start_tsuki = syushi_syukei.start_tsuki + 1
        If syushi_syukei.start_tsuki > 12 Then
            syushi_syukei.start_tsuki = 1
            syushi_syukei.start_nen = syushi_syukei.start_nen + 1
            If syushi_syukei.start_nen > 3000 Then
                syushi_syukei.start_nen = 3000
                syushi_syukei.start_tsuki = 12
            End If
        End If
        hiduke_hyouji()
    End Sub

    Private Sub Button_raigetsu_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_raigetsu.Leave
    End Sub

    Private Sub Button_sengetsu_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_sengetsu.Enter
    End Sub

    ''' <summary>
    ''' Moves to the previous month and resets the day to 1. January rolls back to December of the
    ''' prior year, floored at January 2000. For example, January 2000 becomes 1999/12, which is
    ''' pulled back to 2000/1.
    ''' </summary>
    Private Sub Button_sengetsu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_sengetsu.Click
        syushi_syukei.start_hi = 1
        syushi_syukei.start_tsuki = syushi_syukei.start_tsuki - 1
        If syushi_syukei.start_tsuki < 1 Then
            syushi_syukei.start_tsuki = 12
            syushi_syukei.start_nen = syushi_syukei.start_nen - 1
            If syushi_syukei.start_nen < 2000 Then
                syushi_syukei.start_nen = 2000
                syushi_syukei.start_tsuki = 1
            End If
        End If
        hiduke_hyouji()
    End Sub

    Private Sub Button_sengetsu_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_sengetsu.Leave
    End Sub
    ''' <summary>
    ''' Turns the focused grid position into a day and hands it back. The owner form then updates
    ''' its start-date display, and this pop-up closes. Positions outside the month's days are
    ''' ignored, so grey cells do nothing.
    ''' </summary>
    Private Sub hiduke_hi_sentaku()
        ' The valid positions run from karenda_start_hi + 1 to karenda_start_hi + karenda_end_hi.
        ' With the 1st on a Wednesday (3) in a 30-day month, that is cells 4 to 33, and cell 10
        ' gives day 10 − 3 = 7.
        If hi_ichi >= karenda_start_hi + 1 And hi_ichi <= karenda_end_hi + karenda_start_hi Then
            syushi_syukei.start_hi = hi_ichi - karenda_start_hi
            syushi_syukei.start_hiduke_hyouji()
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Pressing the Enter key (vbCr) in a day cell selects it, the same as a click, using the
    ''' hi_ichi set when that cell got focus.
    ''' </summary>
    Private Sub TextBox_hiduke_hi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = vbCr Then
            hiduke_hi_sentaku()
            Exit Sub
        End If
    End Sub
    Private Sub TextBox_hiduke_hi_keydown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub
    ''' <summary>
    ''' Clicking a cell focuses it first, so its Enter handler has already updated hi_ichi when the
    ''' selection runs.
    ''' </summary>
    Private Sub TextBox_hiduke_hi_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        hiduke_hi_sentaku()
    End Sub
    Private Sub TextBox_hiduke_hi_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub TextBox_hiduke_hi_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Each of these 42 handlers records its own fixed grid position. The number in each method
    ''' must match the cell it handles, or a selection maps to the wrong day.
    ''' </summary>
    Private Sub TextBox_hiduke_hi1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi1.Enter
        hi_ichi = 1
    End Sub
    Private Sub TextBox_hiduke_hi2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi2.Enter
        hi_ichi = 2
    End Sub
    Private Sub TextBox_hiduke_hi3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi3.Enter
        hi_ichi = 3
    End Sub
    Private Sub TextBox_hiduke_hi4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi4.Enter
        hi_ichi = 4
    End Sub
    Private Sub TextBox_hiduke_hi5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi5.Enter
        hi_ichi = 5
    End Sub
    Private Sub TextBox_hiduke_hi6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi6.Enter
        hi_ichi = 6
    End Sub
    Private Sub TextBox_hiduke_hi7_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi7.Enter
        hi_ichi = 7
    End Sub
    Private Sub TextBox_hiduke_hi8_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi8.Enter
        hi_ichi = 8
    End Sub
    Private Sub TextBox_hiduke_hi9_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi9.Enter
        hi_ichi = 9
    End Sub
    Private Sub TextBox_hiduke_hi10_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi10.Enter
        hi_ichi = 10
    End Sub
    Private Sub TextBox_hiduke_hi11_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi11.Enter
        hi_ichi = 11
    End Sub
    Private Sub TextBox_hiduke_hi12_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi12.Enter
        hi_ichi = 12
    End Sub
    Private Sub TextBox_hiduke_hi13_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi13.Enter
        hi_ichi = 13
    End Sub
    Private Sub TextBox_hiduke_hi14_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi14.Enter
        hi_ichi = 14
    End Sub
    Private Sub TextBox_hiduke_hi15_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi15.Enter
        hi_ichi = 15
    End Sub
    Private Sub TextBox_hiduke_hi16_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi16.Enter
        hi_ichi = 16
    End Sub
    Private Sub TextBox_hiduke_hi17_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi17.Enter
        hi_ichi = 17
    End Sub
    Private Sub TextBox_hiduke_hi18_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi18.Enter
        hi_ichi = 18
    End Sub
    Private Sub TextBox_hiduke_hi19_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi19.Enter
        hi_ichi = 19
    End Sub
    Private Sub TextBox_hiduke_hi20_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi20.Enter
        hi_ichi = 20
    End Sub
    Private Sub TextBox_hiduke_hi21_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi21.Enter
        hi_ichi = 21
    End Sub
    Private Sub TextBox_hiduke_hi22_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi22.Enter
        hi_ichi = 22
    End Sub
    Private Sub TextBox_hiduke_hi23_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi23.Enter
        hi_ichi = 23
    End Sub
    Private Sub TextBox_hiduke_hi24_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi24.Enter
        hi_ichi = 24
    End Sub
    Private Sub TextBox_hiduke_hi25_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi25.Enter
        hi_ichi = 25
    End Sub
    Private Sub TextBox_hiduke_hi26_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi26.Enter
        hi_ichi = 26
    End Sub
    Private Sub TextBox_hiduke_hi27_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi27.Enter
        hi_ichi = 27
    End Sub
    Private Sub TextBox_hiduke_hi28_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi28.Enter
        hi_ichi = 28
    End Sub
    Private Sub TextBox_hiduke_hi29_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi29.Enter
        hi_ichi = 29
    End Sub
    Private Sub TextBox_hiduke_hi30_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi30.Enter
        hi_ichi = 30
    End Sub
    Private Sub TextBox_hiduke_hi31_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi31.Enter
        hi_ichi = 31
    End Sub
    Private Sub TextBox_hiduke_hi32_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi32.Enter
        hi_ichi = 32
    End Sub
    Private Sub TextBox_hiduke_hi33_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi33.Enter
        hi_ichi = 33
    End Sub
    Private Sub TextBox_hiduke_hi34_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi34.Enter
        hi_ichi = 34
    End Sub
    Private Sub TextBox_hiduke_hi35_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi35.Enter
        hi_ichi = 35
    End Sub
    Private Sub TextBox_hiduke_hi36_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi36.Enter
        hi_ichi = 36
    End Sub
    Private Sub TextBox_hiduke_hi37_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi37.Enter
        hi_ichi = 37
    End Sub
    Private Sub TextBox_hiduke_hi38_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi38.Enter
        hi_ichi = 38
    End Sub
    Private Sub TextBox_hiduke_hi39_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi39.Enter
        hi_ichi = 39
    End Sub
    Private Sub TextBox_hiduke_hi40_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi40.Enter
        hi_ichi = 40
    End Sub
    Private Sub TextBox_hiduke_hi41_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi41.Enter
        hi_ichi = 41
    End Sub
    Private Sub TextBox_hiduke_hi42_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke_hi42.Enter
        hi_ichi = 42
    End Sub


    ''' <summary>
    ''' Copies the date from the first row of syushi_nyuryoku.table_syushi whose column 2 is
    ''' numerically 0 and whose columns 3 to 5 (year, month, day) are all non-empty. It then
    ''' refreshes the owner form and closes. If no row qualifies, nothing changes and the pop-up
    ''' stays open.
    ''' </summary>
    Private Sub Button_saisyou_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_saisyou.Click
        Dim i As Integer
        With syushi_nyuryoku
            For i = 1 To .syushi_kensu_max
                ' Val turns an empty or non-numeric column 2 into 0, so such rows also pass this
                ' first test.
                If Val(.table_syushi(i, 2)) = 0 AndAlso .table_syushi(i, 3) <> "" AndAlso .table_syushi(i, 4) <> "" AndAlso .table_syushi(i, 5) <> "" Then
                    syushi_syukei.start_nen = Val(.table_syushi(i, 3))
                    syushi_syukei.start_tsuki = Val(.table_syushi(i, 4))
                    syushi_syukei.start_hi = Val(.table_syushi(i, 5))
                    syushi_syukei.start_hiduke_hyouji()
                    ' Setting i to the loop limit ends the For loop after this pass, so only the
                    ' first qualifying row is used.
                    i = .syushi_kensu_max
                    Me.Close()
                End If
            Next
        End With
    End Sub

    Private Sub Button_saisyou_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_saisyou.Enter

    End Sub

    Private Sub Button_saisyou_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_saisyou.Leave

    End Sub
End Class
