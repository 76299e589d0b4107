' Filters the records held in syushi_nyuryoku.table_syushi into this form's table_ruikei, with a
' running balance, totals and a per-hour figure, then pages that table into 20 rows of text box
' arrays and sums it in total boxes. The date, category and kashidama text boxes turn pink on
' focus and, on double click or the Enter key, open modal picker dialogs. start_hiduke_hyouji and
' end_hiduke_hyouji format the start_* and end_* fields into the date boxes with a weekday colour.
' hiduke_set turns those same fields into yyyymmdd integers, which ruikei_syukei and syukei_check
' both read. ruikei_syukei must run before ruikei_hyouji because it fills table_ruikei, line_cnt
' and the totals and resets hyouji_pointer to 1.
Partial Public Class syushi_ichiran
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the prompt for this box in Label_msg and marks it pink while focused; the Leave
    ''' handler below puts the normal window colour back.
    ''' </summary>
    Private Sub TextBox_end_hiduke_Enter(sender As Object, e As EventArgs) Handles TextBox_end_hiduke.Enter
        Label_msg.Text = My.Resources.syuryouhiduke_sentaku_msg
        TextBox_end_hiduke.BackColor = Color.LightPink
    End Sub

    Private Sub TextBox_end_hiduke_doubleClick(sender As Object, e As EventArgs) Handles TextBox_end_hiduke.DoubleClick
        syushi_ichiran_end_hiduke_show()
    End Sub

    ''' <summary>
    ''' Only the Enter key opens the dialog; other keys reach the box as usual.
    ''' </summary>
    Private Sub TextBox_end_hiduke_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_end_hiduke.KeyPress
        If e.KeyChar = vbCr Then
            syushi_ichiran_end_hiduke_show()
        End If
    End Sub

    Private Sub TextBox_end_hiduke_Leave(sender As Object, e As EventArgs) Handles TextBox_end_hiduke.Leave
        TextBox_end_hiduke.BackColor = System.Drawing.SystemColors.Window
    End Sub
    Private Sub TextBox_start_hiduke_Enter(sender As Object, e As EventArgs) Handles TextBox_start_hiduke.Enter
        Label_msg.Text = My.Resources.kaishihiduke_sentaku_msg
        TextBox_start_hiduke.BackColor = Color.LightPink
    End Sub

    Private Sub TextBox_start_hiduke_doubleClick(sender As Object, e As EventArgs) Handles TextBox_start_hiduke.DoubleClick
        syushi_ichiran_start_hiduke_show()
    End Sub
    Private Sub TextBox_start_hiduke_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_start_hiduke.KeyPress
        If e.KeyChar = vbCr Then
            syushi_ichiran_start_hiduke_show()
        End If
    End Sub
    Private Sub TextBox_start_hiduke_Leave(sender As Object, e As EventArgs) Handles TextBox_start_hiduke.Leave
        TextBox_start_hiduke.BackColor = System.Drawing.SystemColors.Window
    End Sub

    ''' <summary>
    ''' Builds a "#yyyy/MM/dd#" literal from start_nen, start_tsuki and start_hi and lets CDate
    ''' parse it. A date that does not exist, such as month 13, makes CDate throw; the Catch leaves
    ''' the weekday text empty and the weekday at 0, so the box still shows the number, in red.
    ''' </summary>
    Public Sub start_hiduke_hyouji()
        Dim work_str As String
        Dim work_yobi As Integer
        Dim work_int As Integer

        Try
            Dim date_buf As System.DateTime = CDate("#" & start_nen.ToString("0000") & "/" & start_tsuki.ToString("00") & "/" & start_hi.ToString("00") & "#")
            work_str = syushi_nyuryoku.table_youbi(date_buf.DayOfWeek)
            work_yobi = date_buf.DayOfWeek
        Catch
            work_str = ""
            work_yobi = 0
        End Try
        ' Packs the parts into one yyyymmdd integer, the same form hiduke_set uses. For 12, 3 and
        ' 4 it gives 120304, and the format below pads it to "0012-03-04 ".
        work_int = start_nen * 10000 + start_tsuki * 100 + start_hi

        ' DayOfWeek is 0 for Sunday and 6 for Saturday, so Sundays show red, Saturdays blue and
        ' other days the normal text colour.
        Select Case work_yobi
            Case 0
                Me.TextBox_start_hiduke.ForeColor = System.Drawing.Color.Red
            Case 6
                Me.TextBox_start_hiduke.ForeColor = System.Drawing.Color.Blue
            Case Else
                Me.TextBox_start_hiduke.ForeColor = System.Drawing.SystemColors.WindowText
        End Select

        ' The trailing space in the format string separates the date from the weekday text taken
        ' from table_youbi.
        Me.TextBox_start_hiduke.Text = work_int.ToString("0000-00-00 ") & work_str


    End Sub

    ''' <summary>
    ''' Same steps as start_hiduke_hyouji, but reads end_nen, end_tsuki and end_hi and writes to
    ''' TextBox_end_hiduke.
    ''' </summary>
    Public Sub end_hiduke_hyouji()
        Dim Work_str As String
        Dim work_yobi As Integer
        Dim work_int As Integer

        Try
            Dim date_buf As System.DateTime = CDate("#" & end_nen.ToString("0000") & "/" & end_tsuki.ToString("00") & "/" & end_hi.ToString("00") & "#")
            Work_str = syushi_nyuryoku.table_youbi(date_buf.DayOfWeek)
            work_yobi = date_buf.DayOfWeek
        Catch
            Work_str = ""
            work_yobi = 0
        End Try
        work_int = end_nen * 10000 + end_tsuki * 100 + end_hi

        Select Case work_yobi
            Case 0
                Me.TextBox_end_hiduke.ForeColor = System.Drawing.Color.Red
            Case 6
                Me.TextBox_end_hiduke.ForeColor = System.Drawing.Color.Blue
            Case Else
                Me.TextBox_end_hiduke.ForeColor = System.Drawing.SystemColors.WindowText
        End Select

        Me.TextBox_end_hiduke.Text = work_int.ToString("0000-00-00 ") & Work_str

    End Sub
    ''' <summary>
    ''' Shows the dialog modally with this form as owner and disposes it afterwards, because a form
    ''' closed after ShowDialog is hidden, not disposed.
    ''' </summary>
    Private Sub syushi_ichiran_end_hiduke_show()
        Dim F As syushi_ichiran_end_hiduke

        F = New syushi_ichiran_end_hiduke
        F.ShowDialog(Me)
        F.Dispose()
    End Sub
    Private Sub syushi_ichiran_start_hiduke_show()
        Dim F As syushi_ichiran_start_hiduke

        F = New syushi_ichiran_start_hiduke
        F.ShowDialog(Me)
        F.Dispose()
    End Sub
    ''' <summary>
    ''' Despite its name, this opens the syushi_ichiran_syushikubun dialog; the syushikubun0 box
    ''' calls it on Enter and on double click.
    ''' </summary>
    Private Sub syushi_syukei_syushikubun0_show()
        Dim F As syushi_ichiran_syushikubun

        F = New syushi_ichiran_syushikubun
        F.ShowDialog(Me)
        F.Dispose()

    End Sub

    Private Sub TextBox_syushikubun0_Enter(sender As Object, e As EventArgs) Handles TextBox_syushikubun0.Enter
        Label_msg.Text = My.Resources.syushikubun_sentaku_msg
        TextBox_syushikubun0.BackColor = Color.LightPink
    End Sub

    Private Sub TextBox_syushikubun0_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_syushikubun0.KeyPress
        If e.KeyChar = vbCr Then
            syushi_syukei_syushikubun0_show()
        End If
    End Sub

    Private Sub TextBox_syushikubun0_doubleClick(sender As Object, e As EventArgs) Handles TextBox_syushikubun0.DoubleClick
        syushi_syukei_syushikubun0_show()
    End Sub

    Private Sub TextBox_syushikubun0_Leave(sender As Object, e As EventArgs) Handles TextBox_syushikubun0.Leave
        TextBox_syushikubun0.BackColor = System.Drawing.SystemColors.Window
    End Sub

    Private Sub TextBox_kashidama_Enter(sender As Object, e As EventArgs) Handles TextBox_kashidama.Enter
        Label_msg.Text = My.Resources.kashidama_sentaku_msg
        TextBox_kashidama.BackColor = Color.LightPink
    End Sub

    Private Sub TextBox_kashidama_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_kashidama.KeyPress
        If e.KeyChar = vbCr Then
            kashidama_show()
        End If
    End Sub
    Private Sub TextBox_kashidama_Leave(sender As Object, e As EventArgs) Handles TextBox_kashidama.Leave
        TextBox_kashidama.BackColor = System.Drawing.SystemColors.Window
    End Sub

    Private Sub TextBox_kashidama_DoubleClick(sender As Object, e As EventArgs) Handles TextBox_kashidama.DoubleClick
        kashidama_show()
    End Sub

    Private Sub kashidama_show()
        Dim F As syushi_ichiran_kashidama

        F = New syushi_ichiran_kashidama
        F.ShowDialog(Me)
        F.Dispose()
    End Sub

    ''' <summary>
    ''' Clears table_ruikei and all totals, then walks every source row from 1 to syushi_kensu_max
    ''' and keeps the rows that pass a chain of filters. Each kept row is appended at line_cnt with
    ''' converted amounts, its balance, the running balance and a per-hour figure. Rows are kept in
    ''' source order, so the running balance follows that order.
    ''' </summary>
    Public Sub ruikei_syukei()
        Dim work_ruikei As Long
        Dim i As Integer
        Dim j As Integer

        With syushi_nyuryoku
            For i = 1 To .syushi_kensu_max
                For j = 1 To 19
                    table_ruikei(i, j) = ""
                Next
            Next
            For j = 1 To 4
                table_ruikei_goukei(j) = 0
            Next
            For j = 1 To 2
                table_ruikei_sonota_goukei(j) = 0
            Next

            ' Refreshes hiduke_start and hiduke_end from the current start and end fields before
            ' any row is compared with them.
            hiduke_set()

            line_cnt = 0
            work_ruikei = 0

            For i = 1 To .syushi_kensu_max

                ' Val gives 0 for a blank or non-numeric string, so rows with an empty column 2
                ' pass this test as well.
                If Val(.table_syushi(i, 2)) = 0 Then
                    Dim work_int As Integer

                    ' Rebuilds the row's date as yyyymmdd from columns 3, 4 and 5, so "12", "3"
                    ' and "4" become 120304, comparable with hiduke_start and hiduke_end.
                    work_int = Val(.table_syushi(i, 3)) * 10000 + Val(.table_syushi(i, 4)) * 100 + Val(.table_syushi(i, 5))
                    If work_int >= hiduke_start Then
                        If work_int <= hiduke_end Then

                            ' In each of these filters, a selection number of 0 turns the test
                            ' off, so that filter accepts every row.
                            If syushikubun_bangou = 0 Or syushikubun_bangou = Val(.table_syushi(i, 7)) Then
                                If Val(.table_syushi(i, 8)) = mise_bangou Or mise_bangou = 0 Then
                                    If Val(.table_syushi(i, 9)) = kisyu_bangou Or kisyu_bangou = 0 Then
                                        ' Looks up table_kisyu twice. The row named by column 9
                                        ' gives, in its column 1, another table_kisyu row, and
                                        ' that row's column 55 is compared with kisyukubun_bangou.
                                        If Val(.table_kisyu(.table_kisyu(Val(.table_syushi(i, 9)), 1), 55)) = kisyukubun_bangou Or kisyukubun_bangou = 0 Then

                                            ' Column 10 is compared as a string with the text of
                                            ' TextBox_daibangou0, but the test is switched by
                                            ' daibangou_bangou.
                                            If .table_syushi(i, 10) = TextBox_daibangou0.Text Or daibangou_bangou = 0 Then
                                                ' With kashidama_pointer at 0 every row passes;
                                                ' otherwise column 19 must equal
                                                ' table_kashidama(kashidama_pointer) as a string.
                                                If (kashidama_pointer = 0) Or (.table_syushi(i, 19) = .table_kashidama(kashidama_pointer)) Then
                                                    ' line_cnt is both the count of kept rows and the
                                                    ' 1-based index of the row being written; column 18
                                                    ' keeps the source row's column 1 for the number
                                                    ' box.
                                                    line_cnt = line_cnt + 1
                                                    table_ruikei(line_cnt, 18) = .table_syushi(i, 1)
                                                    Dim work_str As String
                                                    Dim work_yobi As Integer
                                                    Dim buf_shisyutsu As Double
                                                    Dim buf_syunyu As Double
                                                    Dim w_minutes As Long
                                                    Dim w_jikan As Integer  ' 時間 
                                                    Dim w_jikyu As Integer

                                                    ' The same CDate parse as the date boxes; on failure
                                                    ' the weekday text is empty and the stored weekday
                                                    ' is 0.
                                                    Try
                                                        Dim date_buf As System.DateTime = CDate("#" & Val(.table_syushi(i, 3)).ToString("0000") & "/" & Val(.table_syushi(i, 4)).ToString("00") & "/" & Val(.table_syushi(i, 5)).ToString("00") & "#")
                                                        work_str = .table_youbi(date_buf.DayOfWeek)
                                                        work_yobi = date_buf.DayOfWeek
                                                    Catch
                                                        work_str = ""
                                                        work_yobi = 0
                                                    End Try

                                                    buf_shisyutsu = Val(.table_syushi(i, 17))
                                                    buf_syunyu = Val(.table_syushi(i, 18))

                                                    ' When checked, rows whose column 7 is 2 or 3 have
                                                    ' both amounts multiplied by column 19. When
                                                    ' unchecked, rows whose column 7 is 1 are divided by
                                                    ' column 19 and rounded: 1000 with a rate of 4 gives
                                                    ' 250. Math.Round rounds halves to even, so 2.5
                                                    ' becomes 2.
                                                    If CheckBox_genkinkansan.Checked Then
                                                        If Val(.table_syushi(i, 7)) = 2 Or Val(.table_syushi(i, 7)) = 3 Then
                                                            buf_shisyutsu = buf_shisyutsu * Val(.table_syushi(i, 19))
                                                            buf_syunyu = buf_syunyu * Val(.table_syushi(i, 19))
                                                        End If
                                                    Else
                                                        If Val(.table_syushi(i, 7)) = 1 Then
                                                            buf_shisyutsu = buf_shisyutsu / Val(.table_syushi(i, 19))
                                                            buf_shisyutsu = Math.Round(buf_shisyutsu)
                                                            buf_syunyu = buf_syunyu / Val(.table_syushi(i, 19))
                                                            buf_syunyu = Math.Round(buf_syunyu)
                                                        End If
                                                    End If

                                                    ' 行データ作成
                                                    table_ruikei(line_cnt, 1) = work_int.ToString("0000-00-00 ") & work_str
                                                    ' Keeps the weekday number so ruikei_hyouji can
                                                    ' colour the date without parsing it again.
                                                    table_ruikei(line_cnt, 19) = work_yobi.ToString("0")
                                                    table_ruikei(line_cnt, 2) = .table_syushi(i, 7)
                                                    table_ruikei(line_cnt, 3) = .table_syushi(i, 8)
                                                    table_ruikei(line_cnt, 4) = .table_syushi(i, 9)

                                                    ' Column 5 takes column 55 of the table_kisyu row
                                                    ' named by column 9; ruikei_hyouji uses it for the
                                                    ' colour and label of the kisyukubun box.
                                                    table_ruikei(line_cnt, 5) = .table_kisyu(Val(.table_syushi(i, 9)), 55)
                                                    table_ruikei(line_cnt, 6) = .table_syushi(i, 10)
                                                    table_ruikei(line_cnt, 7) = buf_shisyutsu
                                                    table_ruikei(line_cnt, 8) = buf_syunyu
                                                    ' The balance is income minus expense. Rows with
                                                    ' balances 300 and -500 give running values 300 and
                                                    ' -200, and table_ruikei_goukei(4) ends as the last
                                                    ' running value.
                                                    table_ruikei(line_cnt, 9) = buf_syunyu - buf_shisyutsu
                                                    work_ruikei = work_ruikei + buf_syunyu - buf_shisyutsu
                                                    table_ruikei_goukei(1) = table_ruikei_goukei(1) + buf_shisyutsu
                                                    table_ruikei_goukei(2) = table_ruikei_goukei(2) + buf_syunyu
                                                    table_ruikei_goukei(3) = table_ruikei_goukei(3) + buf_syunyu - buf_shisyutsu
                                                    table_ruikei_goukei(4) = work_ruikei
                                                    table_ruikei(line_cnt, 10) = work_ruikei
                                                    table_ruikei(line_cnt, 13) = Val(.table_syushi(i, 19))

                                                    ' w_minutes receives the row balance, and w_jikan
                                                    ' the row's column 15 times 60 plus column 16, so 1
                                                    ' and 30 give 90.
                                                    w_minutes = buf_syunyu - buf_shisyutsu
                                                    w_jikan = Val(.table_syushi(i, 15)) * 60 + Val(.table_syushi(i, 16))

                                                    w_jikyu = 0


                                                    If w_jikan <> 0 Then
                                                        ' The balance per minute times 60, rounded, as on the
                                                        ' other screens: 1000 over 90 minutes gives 667.
                                                        ' Zero minutes leaves 0.
                                                        w_jikyu = Math.Round(w_minutes / w_jikan * 60)
                                                    End If


                                                    table_ruikei(line_cnt, 14) = w_jikyu
                                                    table_ruikei(line_cnt, 15) = Val(.table_syushi(i, 15))
                                                    table_ruikei(line_cnt, 16) = Val(.table_syushi(i, 16))
                                                    ' Column 11 stays empty when the source expense in
                                                    ' column 17 is 0. Otherwise it is the rounded income
                                                    ' over ten times the expense: 3000 and 1000 give
                                                    ' 0.3, which ruikei_hyouji multiplies by 100 to show
                                                    ' 30.
                                                    If Val(.table_syushi(i, 17)) = 0 Then
                                                        table_ruikei(line_cnt, 11) = ""
                                                    Else
                                                        table_ruikei(line_cnt, 11) = Math.Round(buf_syunyu) / (buf_shisyutsu * 10)
                                                    End If
                                                    table_ruikei(line_cnt, 17) = .table_syushi(i, 31)
                                                    ' Hours and minutes are summed separately here;
                                                    ' ruikei_hyouji carries whole hours out of the
                                                    ' minute sum when it shows the totals.
                                                    table_ruikei_sonota_goukei(1) = table_ruikei_sonota_goukei(1) + Val(.table_syushi(i, 15))
                                                    table_ruikei_sonota_goukei(2) = table_ruikei_sonota_goukei(2) + Val(.table_syushi(i, 16))

                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            Next

            ' Shows the count, sets the scroll range from it, and resets both the scroll bar and
            ' hyouji_pointer, so the next ruikei_hyouji starts at the first kept row.
            Label_taisyoukensu2.Text = line_cnt
            VScrollBar_kensu.Maximum = line_cnt + 8
            VScrollBar_kensu.Value = 0
            hyouji_pointer = 1


        End With
    End Sub

    ''' <summary>
    ''' Fills the 20 visible rows from table_ruikei starting at hyouji_pointer: row i shows entry
    ''' hyouji_pointer + i - 1. Rows past line_cnt are blanked, so with hyouji_pointer 15 and
    ''' line_cnt 30, rows 1 to 16 show entries 15 to 30 and rows 17 to 20 are empty. The totals are
    ''' written after the rows.
    ''' </summary>
    Private Sub ruikei_hyouji()
        Dim i, j, K As Integer
        Dim valCy As Double

        With syushi_nyuryoku

            For i = 1 To 20
                If hyouji_pointer + i - 1 <= line_cnt Then
                    textbox_bangou(i).Text = table_ruikei(hyouji_pointer + i - 1, 18)

                    ' The weekday stored by ruikei_syukei picks the colour; a row whose date
                    ' failed to parse has 0 and shows red.
                    valCy = Val(table_ruikei(hyouji_pointer + i - 1, 19))
                    If valCy = 0 Then
                        textbox_hiduke(i).ForeColor = System.Drawing.Color.Red
                    ElseIf valCy = 6 Then
                        textbox_hiduke(i).ForeColor = System.Drawing.Color.Blue
                    Else
                        textbox_hiduke(i).ForeColor = System.Drawing.SystemColors.WindowText
                    End If

                    textbox_hiduke(i).Text = table_ruikei(hyouji_pointer + i - 1, 1)
                    Select Case Val(table_ruikei(hyouji_pointer + i - 1, 2))
                        Case 1
                            textbox_syushikubun(i).ForeColor = System.Drawing.Color.Blue
                        Case 2
                            textbox_syushikubun(i).ForeColor = System.Drawing.Color.Fuchsia
                        Case Else
                            textbox_syushikubun(i).ForeColor = System.Drawing.SystemColors.WindowText
                    End Select
                    ' The category label is read from table_control at the code plus 10, so code 2
                    ' reads entry 12; the kisyukubun label below uses an offset of 20.
                    textbox_syushikubun(i).Text = .table_control(Val(table_ruikei(hyouji_pointer + i - 1, 2)) + 10)
                    textbox_mise(i).Text = .table_mise(Val(table_ruikei(hyouji_pointer + i - 1, 3)), 2)
                    textbox_kisyu(i).Text = .table_kisyu(Val(table_ruikei(hyouji_pointer + i - 1, 4)), 2)
                    Select Case Val(table_ruikei(hyouji_pointer + i - 1, 5))
                        Case 1
                            textbox_kisyukubun(i).ForeColor = System.Drawing.Color.Aqua
                        Case 2
                            textbox_kisyukubun(i).ForeColor = System.Drawing.Color.Lime
                        Case Else
                            textbox_kisyukubun(i).ForeColor = System.Drawing.SystemColors.WindowText
                    End Select
                    textbox_kisyukubun(i).Text = .table_control(Val(table_ruikei(hyouji_pointer + i - 1, 5)) + 20)
                    textbox_daibangou(i).Text = table_ruikei(hyouji_pointer + i - 1, 6)
                    ' "#,0" groups thousands and drops decimals, rounding the value: 1234567.6
                    ' shows as "1,234,568".
                    textbox_shisyutsu(i).Text = Val(table_ruikei(hyouji_pointer + i - 1, 7)).ToString("#,0")
                    textbox_syunyu(i).Text = Val(table_ruikei(hyouji_pointer + i - 1, 8)).ToString("#,0")
                    If Val(table_ruikei(hyouji_pointer + i - 1, 9)) < 0 Then
                        textbox_syushi(i).ForeColor = System.Drawing.Color.Red
                    Else
                        textbox_syushi(i).ForeColor = System.Drawing.SystemColors.WindowText
                    End If
                    textbox_syushi(i).Text = Val(table_ruikei(hyouji_pointer + i - 1, 9)).ToString("#,0")
                    If Val(table_ruikei(hyouji_pointer + i - 1, 10)) < 0 Then
                        textbox_ruikeisyushi(i).ForeColor = System.Drawing.Color.Red
                    Else
                        textbox_ruikeisyushi(i).ForeColor = System.Drawing.SystemColors.WindowText
                    End If
                    textbox_ruikeisyushi(i).Text = Val(table_ruikei(hyouji_pointer + i - 1, 10)).ToString("#,0")

                    ' Column 13 holds the column 19 rate and is shown with three decimals.
                    textbox_meisai_kashidama(i).Text = Val(table_ruikei(hyouji_pointer + i - 1, 13)).ToString("0.000")


                    If Val(table_ruikei(hyouji_pointer + i - 1, 14)) < 0 Then
                        textbox_jikyu(i).ForeColor = System.Drawing.Color.Red
                    Else
                        textbox_jikyu(i).ForeColor = System.Drawing.SystemColors.WindowText
                    End If

                    textbox_jikyu(i).Text = Val(table_ruikei(hyouji_pointer + i - 1, 14)).ToString("#,0")

                    textbox_kadoujikan_jikan(i).Text = Val(table_ruikei(hyouji_pointer + i - 1, 15))
                    textbox_kadoujikan_fun(i).Text = Val(table_ruikei(hyouji_pointer + i - 1, 16))
                    ' An empty column 11 reads as 0 through Val, so rows with no expense show "0"
                    ' here.
                    textbox_warisu(i).Text = (Val(table_ruikei(hyouji_pointer + i - 1, 11)) * 100).ToString("#,0")
                    textbox_bikou(i).Text = table_ruikei(hyouji_pointer + i - 1, 17)

                Else
                    textbox_bangou(i).Text = ""
                    textbox_hiduke(i).Text = ""
                    textbox_syushikubun(i).Text = ""
                    textbox_mise(i).Text = ""
                    textbox_kisyu(i).Text = ""
                    textbox_kisyukubun(i).Text = ""
                    textbox_daibangou(i).Text = ""
                    textbox_shisyutsu(i).Text = ""
                    textbox_syunyu(i).Text = ""
                    textbox_syushi(i).Text = ""
                    textbox_ruikeisyushi(i).Text = ""
                    textbox_meisai_kashidama(i).Text = ""
                    textbox_jikyu(i).Text = ""
                    textbox_kadoujikan_jikan(i).Text = ""
                    textbox_kadoujikan_fun(i).Text = ""
                    textbox_warisu(i).Text = ""
                    textbox_bikou(i).Text = ""

                End If

            Next i
        End With
        TextBox_shisyutsu_goukei.Text = Val(table_ruikei_goukei(1)).ToString("#,0")
        TextBox_syunyu_goukei.Text = Val(table_ruikei_goukei(2)).ToString("#,0")
        If Val(table_ruikei_goukei(3)) < 0 Then
            TextBox_syushi_goukei.ForeColor = System.Drawing.Color.Red
        Else
            TextBox_syushi_goukei.ForeColor = System.Drawing.SystemColors.WindowText
        End If
        TextBox_syushi_goukei.Text = Val(table_ruikei_goukei(3)).ToString("#,0")
        If Val(table_ruikei_goukei(4)) < 0 Then
            TextBox_ruikeisyushi_goukei.ForeColor = System.Drawing.Color.Red
        Else
            TextBox_ruikeisyushi_goukei.ForeColor = System.Drawing.SystemColors.WindowText
        End If
        TextBox_ruikeisyushi_goukei.Text = Val(table_ruikei_goukei(4)).ToString("#,0")

        textbox_kashidama_goukei.Text = ""
        ' Total running minutes: summed hours times 60 plus summed minutes.
        j = Val(table_ruikei_sonota_goukei(1)) * 60 + Val(table_ruikei_sonota_goukei(2))

        ' The colour test runs before the zero test. With j at 0 the division is done in Double,
        ' so it gives an infinity or NaN rather than an exception, and the text is then left
        ' empty.
        If Val(Math.Round(Val(table_ruikei_goukei(3)) / j * 60)) < 0 Then
            textbox_jikyu_goukei.ForeColor = System.Drawing.Color.Red
        Else
            textbox_jikyu_goukei.ForeColor = System.Drawing.SystemColors.WindowText
        End If

        If j = 0 Then
            textbox_jikyu_goukei.Text = ""
        Else
            textbox_jikyu_goukei.Text = (Math.Round(Val(table_ruikei_goukei(3)) / j * 60)).ToString("#,0")
        End If

        ' Moves whole hours out of the minute sum: hour and minute sums of 5 and 130 give j = 2
        ' and K = 10, shown as 7 and 10.
        j = Math.Floor(Val(table_ruikei_sonota_goukei(2)) / 60)
        K = Val(table_ruikei_sonota_goukei(2)) - j * 60
        textbox_kadoujikan_jikan_goukei.Text = j + Val(table_ruikei_sonota_goukei(1))
        textbox_kadoujikan_fun_goukei.Text = K
        ' Income total over expense total, times 10 and rounded: 3000 over 1000 gives 30, the same
        ' scale as the per-row values. It stays empty when the expense total is 0.
        If Val(table_ruikei_goukei(1)) = 0 Then
            textbox_warisu_goukei.Text = ""
        Else
            textbox_warisu_goukei.Text = Math.Round(Val(table_ruikei_goukei(2) / Val(table_ruikei_goukei(1)) * 10)).ToString("#,0")
        End If

        ' The graph is redrawn after the table and totals, each time the page is shown.
        graph_hyouji()

    End Sub

    ''' <summary>
    ''' Builds yyyymmdd integers from the start and end fields so that date ranges compare as plain
    ''' integers.
    ''' </summary>
    Private Sub hiduke_set()

        hiduke_start = start_nen * 10000 + start_tsuki * 100 + start_hi
        hiduke_end = end_nen * 10000 + end_tsuki * 100 + end_hi

    End Sub
    ''' <summary>
    ''' Sets err_flg to 1 only when the start date is after the end date; otherwise it leaves the
    ''' value as it was, so the caller must set it first. The message text, title, size and position
    ''' are passed through syushi_nyuryoku's msgbox_* fields before msgbox_okonly is shown, 200
    ''' pixels in from this form's corner. Focus then returns to the start date box.
    ''' </summary>
    Private Sub syukei_check(ByRef err_flg As Integer)

        With syushi_nyuryoku

            hiduke_set()

            If hiduke_start > hiduke_end Then
                .msgbox_title = My.Resources.title_msg & "　収支一覧"
                .msgbox_msg = My.Resources.hiduke_daisyouhikaku_check_msg
                .msgbox_x = Me.Left + 200
                .msgbox_y = Me.Top + 200
                .msgbox_width = 300
                .msgbox_height = 150
                .msgbox_no = 0
                Dim F As New msgbox_okonly

                F.ShowDialog(Me)
                F.Dispose()
                TextBox_start_hiduke.Select()
                err_flg = 1
            End If
        End With

    End Sub
End Class
