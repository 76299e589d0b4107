''' <summary>
''' A pop-up month calendar for picking the end date shown on the hibetsu_syukei form, opened next
''' to that form's end-date box. Load collects the 42 day boxes into an array, wires shared handlers
''' and calls hiduke_hyouji, which lays out the month held in hibetsu_syukei.end_nen and end_tsuki.
''' Each box's own Enter handler stores its grid position in hi_ichi. A click or the Enter key then
''' runs hiduke_hi_sentaku, which turns that position into a day using karenda_start_hi and
''' karenda_end_hi from the last layout, writes end_hi back and closes. The month buttons step
''' end_tsuki and end_nen within 2000–3000 and redraw; Button_saidai copies a date from
''' syushi_nyuryoku.table_syushi instead.
''' </summary>
Public Class hibetsu_syukei_end_hiduke
    Private Sub hibetsu_syukei_end_hiduke_hiduke_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim Form1_closingCR As CloseReason = e.CloseReason
    End Sub
    ''' <summary>
    ''' Bounds 0 to 42 with slot 0 left empty, so a box's number, its array index, its TabIndex and
    ''' the hi_ichi value its Enter handler sets are all the same number.
    ''' </summary>
    Dim textbox_hiduke_hi() As TextBox = New TextBox(42) {}
    Dim label_youbi() As Label
    ''' <summary>
    ''' hi_ichi is the 1-based grid cell that last got focus. karenda_start_hi is the number of
    ''' blank cells before day 1, and karenda_end_hi is the number of days in the month on screen;
    ''' both are set at the end of hiduke_hyouji.
    ''' </summary>
    Dim hi_ichi, karenda_start_hi, karenda_end_hi As Integer
    ''' <summary>
    ''' Set to 1 only in Load, so that only the first layout moves focus to the stored end day;
    ''' hiduke_hyouji clears it every time.
    ''' </summary>
    Dim hiduke_initial_flg As Integer

    Private Sub hibetsu_syukei_end_hiduke_hiduke_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        ' Windowをデフォルト位置に移動
        Me.Top = hibetsu_syukei.Top + hibetsu_syukei.TextBox_end_hiduke.Location.Y
        Me.Left = hibetsu_syukei.Left + hibetsu_syukei.TextBox_end_hiduke.Location.X


        ' Reallocates the same 0–42 range; the assignments below fill slots 1–42.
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

        Dim i As Integer
        ' Every cell shares these handlers. Its Enter event also runs that cell's own
        ' Handles-bound Enter handler further down, which sets hi_ichi.
        For i = 1 To 42
            AddHandler textbox_hiduke_hi(i).Enter, AddressOf TextBox_hiduke_hi_Enter
            AddHandler textbox_hiduke_hi(i).KeyPress, AddressOf TextBox_hiduke_hi_KeyPress
            AddHandler textbox_hiduke_hi(i).KeyDown, AddressOf TextBox_hiduke_hi_keydown
            AddHandler textbox_hiduke_hi(i).Leave, AddressOf TextBox_hiduke_hi_Leave
            AddHandler textbox_hiduke_hi(i).Click, AddressOf TextBox_hiduke_hi_Click
        Next

        ReDim label_youbi(7)
        label_youbi(1) = Me.Label_youbi1
        label_youbi(2) = Me.Label_youbi2
        label_youbi(3) = Me.Label_youbi3
        label_youbi(4) = Me.Label_youbi4
        label_youbi(5) = Me.Label_youbi5
        label_youbi(6) = Me.Label_youbi6
        label_youbi(7) = Me.Label_youbi7

        ' Tab order follows the grid from 1 to 42, then the three buttons, then the year and month
        ' boxes. hiduke_hyouji turns TabStop off on blank cells, so Tab moves only across real
        ' days.
        For i = 1 To 42
            textbox_hiduke_hi(i).TabIndex = i
        Next

        Button_raigetsu.TabIndex = 43
        Button_sengetsu.TabIndex = 44
        Button_saidai.TabIndex = 45

        TextBox_hiduke_nen.TabIndex = 46
        TextBox_hiduke_tsuki.TabIndex = 47

        ' Must be set before the first hiduke_hyouji call so that call can select the stored end
        ' day.
        hiduke_initial_flg = 1
        Call hiduke_hyouji()

    End Sub

    ''' <summary>
    ''' Lays out the month in end_nen and end_tsuki. Day d goes into cell d + weekday of the 1st,
    ''' where Sunday is 0. Example: a 30-day month whose 1st is a Wednesday (3) fills cells 4 to 33.
    ''' The largest case is a 31-day month starting on Saturday, which reaches cell 6 + 31 = 37, so
    ''' the 42 cells are always enough.
    ''' </summary>
    Private Sub hiduke_hyouji() 'カレンダーの起動時表示
        TextBox_hiduke_nen.Text = hibetsu_syukei.end_nen.ToString("0")
        TextBox_hiduke_tsuki.Text = hibetsu_syukei.end_tsuki.ToString("0")

        Dim start_youbi As Integer = 0
        Dim base_hi As Date

        Try
            ' The "#year/month/01#" string is converted to Date implicitly. If the conversion
            ' throws, the empty Catch leaves start_youbi at 0, and day 1 is placed in cell 1.
            base_hi = "#" & TextBox_hiduke_nen.Text & "/" & TextBox_hiduke_tsuki.Text & "/" & "01" & "#"
            ' DayOfWeek runs from Sunday = 0 to Saturday = 6, which is also the count of leading
            ' blank cells.
            start_youbi = base_hi.DayOfWeek

        Catch
        End Try

        ' Clears every cell to blank, grey and skipped by Tab, so cells left over from a longer or
        ' differently aligned month don't stay visible.
        For i As Integer = 1 To 42
            textbox_hiduke_hi(i).Text = ""
            textbox_hiduke_hi(i).TabStop = False
            textbox_hiduke_hi(i).BackColor = Color.LightGray
        Next

        Dim hi_check As Integer = 0
        ' Index 0 is a placeholder so a month number from 1 to 12 indexes its length directly.
        Dim last_hi() As Integer = New Integer(12) {0, 31, 28, 31, 30, 31, 30, 31, 31, 30, 31, 30, 31}
        Dim tousi As Integer = 0

        ' Gregorian leap rule: 2024 gives 1, 2100 gives 0 (divisible by 100), and 2000 gives 1
        ' (divisible by 400).
        If hibetsu_syukei.end_nen Mod 4 = 0 Then
            tousi = 1
            If hibetsu_syukei.end_nen Mod 100 = 0 Then
                tousi = 0
            End If
            If hibetsu_syukei.end_nen Mod 400 = 0 Then
                tousi = 1
            End If
        End If

        ' Only February gets the extra day, so February 2024 ends on the 29th.
        If hibetsu_syukei.end_tsuki = 2 Then
            last_hi(2) = last_hi(2) + tousi
        End If

        ' Read back from the text boxes filled just above, so these equal end_nen and end_tsuki.
        Dim hyouji_nen As Integer = Val(TextBox_hiduke_nen.Text)
        Dim hyouji_tsuki As Integer = Val(TextBox_hiduke_tsuki.Text)

        ' hi_check goes up in step with syukei_hi, so each cell shows its own day number.
        For syukei_hi = 1 To last_hi(hibetsu_syukei.end_tsuki)
            hi_check = hi_check + 1
            Dim i As Integer = syukei_hi + start_youbi
            textbox_hiduke_hi(i).Text = hi_check.ToString("0")
            textbox_hiduke_hi(i).TabStop = True
            textbox_hiduke_hi(i).BackColor = Color.White

            'パソコンで取得する日付を変数に入れる
            Dim currentDate As Date = Now
            '現在の日付を取得
            If currentDate.Year = hyouji_nen And currentDate.Month = hyouji_tsuki And currentDate.Day = syukei_hi Then
                ' Today's cell is light blue, which overrides the white set above, but only when
                ' the month on screen contains today.
                textbox_hiduke_hi(i).BackColor = Color.LightBlue
            End If

            ' Focus goes to the stored end day only on the first layout after Load. Selecting it
            ' raises its Enter event, which sets hi_ichi, so pressing Enter right away picks that
            ' day.
            If hiduke_initial_flg = 1 And hibetsu_syukei.end_nen = hyouji_nen And hibetsu_syukei.end_tsuki = hyouji_tsuki And hibetsu_syukei.end_hi = syukei_hi Then
                hiduke_initial_flg = 0
                textbox_hiduke_hi(i).Select()
            End If


        Next
        ' Cleared even when no cell matched, for example when end_hi is 31 in a 30-day month.
        ' Later redraws from the month buttons therefore never move focus.
        hiduke_initial_flg = 0
        ' hiduke_hi_sentaku relies on these two values to map a grid cell back to a day.
        karenda_start_hi = start_youbi
        karenda_end_hi = last_hi(hyouji_tsuki)

    End Sub

    Private Sub Button_raigetsu_Enter(sender As Object, e As EventArgs) Handles Button_raigetsu.Enter

    End Sub

    ''' <summary>
    ''' Next month. The day resets to 1, and December wraps to January of the next year. From
    ''' December 3000 the year would become 3001, so it is clamped back to 3000 and month 12, and
    ''' the view does not move.
    ''' </summary>
    Private Sub Button_raigetsu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_raigetsu.Click
        hibetsu_syukei.end_hi = 1
        hibetsu_syukei.end_tsuki = hibetsu_syukei.end_tsuki + 1
        If hibetsu_syukei.end_tsuki > 12 Then
            hibetsu_syukei.end_tsuki = 1
            hibetsu_syukei.end_nen = hibetsu_syukei.end_nen + 1
            If hibetsu_syukei.end_nen > 3000 Then
                hibetsu_syukei.end_nen = 3000
                hibetsu_syukei.end_tsuki = 12
            End If
        End If

        Call hiduke_hyouji()

    End Sub

    Private Sub Button_raigetsu_Leave(sender As Object, e As EventArgs) Handles Button_raigetsu.Leave

    End Sub

    Private Sub Button_sengetsu_Enter(sender As Object, e As EventArgs) Handles Button_sengetsu.Enter

    End Sub

    ''' <summary>
    ''' Previous month, mirroring the button above. From January 2000 the wrap gives 12/1999, which
    ''' is clamped back to 1/2000.
    ''' </summary>
    Private Sub Button_sengetsu_Click(sender As Object, e As EventArgs) Handles Button_sengetsu.Click
        hibetsu_syukei.end_hi = 1

        hibetsu_syukei.end_tsuki = hibetsu_syukei.end_tsuki - 1
        If hibetsu_syukei.end_tsuki < 1 Then
            hibetsu_syukei.end_tsuki = 12
            hibetsu_syukei.end_nen = hibetsu_syukei.end_nen - 1
            If hibetsu_syukei.end_nen < 2000 Then
                hibetsu_syukei.end_nen = 2000
                hibetsu_syukei.end_tsuki = 1
            End If
        End If

        Call hiduke_hyouji()

    End Sub

    Private Sub Button_sengetsu_Leave(sender As Object, e As EventArgs) Handles Button_sengetsu.Leave

    End Sub

    ''' <summary>
    ''' Accepts only cells that hold a day: from start + 1 to start + month length. Example: start 3
    ''' in a 30-day month accepts cells 4 to 33, and cell 10 becomes end_hi 7. For a blank cell
    ''' nothing is written and the form stays open. Otherwise end_hiduke_hyouji is called on the
    ''' parent before Close.
    ''' </summary>
    Private Sub hiduke_hi_sentaku() 'hibetsu_syukeiへの反映
        If hi_ichi >= karenda_start_hi + 1 And hi_ichi <= karenda_end_hi + karenda_start_hi Then
            hibetsu_syukei.end_hi = hi_ichi - karenda_start_hi

            hibetsu_syukei.end_hiduke_hyouji()


            Me.Close()
        End If
    End Sub

    Private Sub TextBox_hiduke_hi_KeyPress(sender As Object, e As KeyPressEventArgs)

        ' vbCr is the Enter key. Other keys are left to the text box.
        If e.KeyChar = vbCr Then
            Call hiduke_hi_sentaku()
        End If
    End Sub

    Private Sub TextBox_hiduke_hi_keydown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub
    ''' <summary>
    ''' When the click moves focus into the cell, Enter fires before Click, so hi_ichi already holds
    ''' this cell's number.
    ''' </summary>
    Private Sub TextBox_hiduke_hi_Click(sender As Object, e As System.EventArgs)
        Call hiduke_hi_sentaku()
    End Sub

    Private Sub TextBox_hiduke_hi_Leave(sender As Object, e As EventArgs)

    End Sub

    Private Sub TextBox_hiduke_hi_Enter(sender As Object, e As EventArgs)
        Call line_color()
    End Sub

    ''' <summary>
    ''' Each cell's handler stores its own fixed grid number. The number must match the cell's array
    ''' index for hiduke_hi_sentaku to compute the right day.
    ''' </summary>
    Private Sub TextBox_hiduke_hi1_Enter(sender As Object, e As System.EventArgs) Handles TextBox_hiduke_hi1.Enter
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
    ''' Scans table_syushi upward from row syushi_kensu_max. The first row whose column 2 is
    ''' numerically 0 and whose columns 3, 4 and 5 are all non-empty supplies the year, month and
    ''' day. If no row matches, nothing changes and the form stays open.
    ''' </summary>
    Private Sub Button_saidai_Click(sender As Object, e As EventArgs) Handles Button_saidai.Click

        With syushi_nyuryoku
            For i = .syushi_kensu_max To 1 Step -1

                ' Val gives 0 for blank or non-numeric text, so a row with an empty column 2
                ' passes this test too.
                If Val(.table_syushi(i, 2)) = 0 Then
                    If .table_syushi(i, 3) <> "" Then
                        If .table_syushi(i, 4) <> "" Then
                            If .table_syushi(i, 5) <> "" Then
                                hibetsu_syukei.end_nen = Val(.table_syushi(i, 3))
                                hibetsu_syukei.end_tsuki = Val(.table_syushi(i, 4))
                                hibetsu_syukei.end_hi = Val(.table_syushi(i, 5))
                                hibetsu_syukei.end_hiduke_hyouji()

                                ' With Step -1, Next lowers i to 0 and the loop ends, so only the
                                ' lowest matching row in the table is used.
                                i = 1

                                Me.Close()
                            End If
                        End If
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
