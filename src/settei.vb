''' <summary>
''' Settings window that stands in for the main syushi_nyuryoku window while it is open: Load hides
''' that window and takes over its position and window state, and a user close redraws it and shows
''' it again. Two columns of nine text boxes edit two lists of category labels kept in
''' syushi_nyuryoku.table_control, slots 11–19 and 21–29. Each box writes its text back to its slot
''' on Leave, and then control_hyouji reloads every box from the table and line_color restores the
''' row striping. The shared field line_y carries the focused row from the numbered Enter handlers
''' to the shared Enter and Leave handlers. Buttons reset either list after a confirmation, export
''' all records to CSV, and open a web page, a mail program or the syokika form.
''' </summary>
Public Class settei
    Private youbi_no As Integer
    ''' <summary>
    ''' Row (1–9) of the box that last received focus, in either column. The numbered Enter handlers
    ''' set it, and the shared Enter and Leave handlers use it to index the box arrays and
    ''' table_control.
    ''' </summary>
    Private line_y As Integer
    ''' <summary>
    ''' Slots 1–9 hold the designer boxes in screen order, so the array index equals the row number
    ''' and line_y; slot 0 stays empty.
    ''' </summary>
    Public textbox_syushikubun As TextBox()
    Public textbox_kisyukubun As TextBox()

    'フォームが閉じられる前に発生するイベント
    Private Sub settei_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Only a close started by the user runs this hand-back. Both the window's close button and
        ' Button_syuryou's Me.Close() report UserClosing.
        If e.CloseReason = CloseReason.UserClosing Then
            ' Moving focus onto the button first fires Leave on any text box being edited, so its
            ' text reaches table_control before the main window redraws from it.
            Button_syuryou.Select()
            Label_msg.Text = My.Resources.syuryousyoricyu_msg
            ' Refresh paints the message at once, because syushi_hyouji runs before the message
            ' loop can repaint this label.
            Label_msg.Refresh()
            syushi_nyuryoku.syushi_hyouji()
            syushi_nyuryoku.Visible = True
        End If
    End Sub
    Private Sub settei_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        syushi_nyuryoku.Visible = False
        ' Double-buffered painting with redraw on resize keeps the form from flickering while it
        ' is resized or repainted.
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.Left = syushi_nyuryoku.Location.X
        Me.Top = syushi_nyuryoku.Location.Y
        Me.WindowState = syushi_nyuryoku.WindowState
        ' ReDim to 9 gives indices 0–9, so rows map straight to 1–9.
        ReDim textbox_syushikubun(9)
        textbox_syushikubun(1) = TextBox_syushikubun1
        textbox_syushikubun(2) = TextBox_syushikubun2
        textbox_syushikubun(3) = TextBox_syushikubun3
        textbox_syushikubun(4) = TextBox_syushikubun4
        textbox_syushikubun(5) = TextBox_syushikubun5
        textbox_syushikubun(6) = TextBox_syushikubun6
        textbox_syushikubun(7) = TextBox_syushikubun7
        textbox_syushikubun(8) = TextBox_syushikubun8
        textbox_syushikubun(9) = TextBox_syushikubun9

        For i = 1 To 9
            ' These shared handlers are added in Load, after the numbered Enter handlers were
            ' bound through Handles, so on Enter they run after line_y is set.
            AddHandler textbox_syushikubun(i).Enter, AddressOf Me.TextBox_syushikubun_Enter
            AddHandler textbox_syushikubun(i).KeyPress, AddressOf Me.TextBox_syushikubun_KeyPress
            AddHandler textbox_syushikubun(i).Leave, AddressOf Me.TextBox_syushikubun_Leave
        Next i
        ReDim textbox_kisyukubun(9)
        textbox_kisyukubun(1) = TextBox_kisyukubun1
        textbox_kisyukubun(2) = TextBox_kisyukubun2
        textbox_kisyukubun(3) = TextBox_kisyukubun3
        textbox_kisyukubun(4) = TextBox_kisyukubun4
        textbox_kisyukubun(5) = TextBox_kisyukubun5
        textbox_kisyukubun(6) = TextBox_kisyukubun6
        textbox_kisyukubun(7) = TextBox_kisyukubun7
        textbox_kisyukubun(8) = TextBox_kisyukubun8
        textbox_kisyukubun(9) = TextBox_kisyukubun9
        For i = 1 To 9
            AddHandler textbox_kisyukubun(i).Enter, AddressOf Me.TextBox_kisyukubun_Enter
            AddHandler textbox_kisyukubun(i).KeyPress, AddressOf Me.TextBox_kisyukubun_KeyPress
            AddHandler textbox_kisyukubun(i).Leave, AddressOf Me.TextBox_kisyukubun_Leave
        Next i

        ' Tab order runs down the first column (1–9), then its reset button (10), down the second
        ' column (11–19), then its reset button (20). The bottom buttons get 10001 and up, so they
        ' always come last.
        For i = 1 To 9
            textbox_syushikubun(i).TabIndex = i
        Next
        Button_syushikubun_syokichi.TabIndex = 10
        For i = 1 To 9
            textbox_kisyukubun(i).TabIndex = 10 + i
        Next
        Button_kisyukubun_syokichi.TabIndex = 20

        Button_syuryou.TabIndex = 10001
        Button_hp.TabIndex = 10002
        Button_csv.TabIndex = 10003
        Button_syokika.TabIndex = 10004
        Button_toiawase.TabIndex = 10005

        Call control_hyouji()
        Call line_color()
        ' Selecting the first box raises its Enter events, which set line_y to 1 and tint that box
        ' pink.
        Call textbox_syushikubun(1).Select()
    End Sub

    ''' <summary>
    ''' Rebuilds both columns from table_control. Row i shows slot 10+i in the first column and slot
    ''' 20+i in the second; for example, row 1 shows 11 and 21, and row 9 shows 19 and 29.
    ''' </summary>
    Sub control_hyouji()
        For i = 1 To 9
            textbox_syushikubun(i).Text = ""
        Next
        For i = 1 To 9
            textbox_kisyukubun(i).Text = ""
        Next
        With syushi_nyuryoku
            For i = 1 To 9
                textbox_syushikubun(i).Text = .table_control(11 + i - 1)
            Next
            For i = 1 To 9
                textbox_kisyukubun(i).Text = .table_control(21 + i - 1)
            Next
        End With
    End Sub


    ''' <summary>
    ''' After an OK/Cancel dialog, writes a header line plus one quoted line per record to the main
    ''' window's csv_write. Every field is wrapped in double quotes and joined with "," between
    ''' fields.
    ''' </summary>
    Private Sub csv_syutsuryoku()
        With syushi_nyuryoku
            .msgbox_title = My.Resources.title_msg & "　設定"
            .msgbox_msg = .file_directry & "フォルダの中に 出力します。" & Chr(13) & "ファイル名は収支.csvです。"
            .msgbox_x = Me.Left + 100
            .msgbox_y = Me.Top + 100
            .msgbox_width = 300
            .msgbox_height = 150
            ' msgbox_no is reset to 0 before the dialog and read back after it. Only the value 1
            ' leads to any output.
            .msgbox_no = 0
            Dim msgbox_okcancel As New msgbox_okcancel
            msgbox_okcancel.ShowDialog(Me)
            msgbox_okcancel.Dispose()
            Select Case .msgbox_no
                Case 1
                    Dim mojihen = Chr(34)
                    Dim kugiri = Chr(34) & "," & Chr(34)
                    ' Index 0 holds the header and indices 1 to syushi_kensu_vs hold the records.
                    ' When syushi_kensu_vs is 0, only the header is written.
                    Dim buf(.syushi_kensu_vs) As String
                    For i = 0 To .syushi_kensu_vs
                        ' New String array elements start as Nothing; they are set to empty text
                        ' before being filled.
                        buf(i) = ""
                    Next i
                    buf(0) = mojihen & "番号" & kugiri & "日付" & kugiri & "収支区分" & kugiri & "店" & kugiri & "機種" & kugiri & "機種区分" & kugiri & "台番号" & kugiri & "貸玉" & kugiri & "支出" & kugiri & "収入" & kugiri & "収支" & kugiri & "時間" & kugiri & "分" & kugiri & "備考" & mojihen
                    For i = 1 To .syushi_kensu_vs
                        Dim youbi_no As Integer = 0
                        Try
                            ' Columns 3, 4 and 5 are joined as year/month/day and converted to a
                            ' weekday number (0 = Sunday … 6 = Saturday), which selects the name
                            ' in table_youbi. A value that cannot be converted falls back to 0.
                            youbi_no = CDate("#" & .table_syushi(i, 3) & "/" & .table_syushi(i, 4) & "/" & .table_syushi(i, 5) & "#").DayOfWeek
                        Catch ex As Exception
                            youbi_no = 0
                        End Try
                        buf(i) = mojihen & .table_syushi(i, 1) & kugiri
                        buf(i) = buf(i) & .table_syushi(i, 3) & "-" & .table_syushi(i, 4) & "-" & .table_syushi(i, 5) & " " & .table_youbi(youbi_no) & kugiri
                        ' Free-text values have each embedded double quote doubled, so a label
                        ' such as a"b is written as "a""b" and stays one CSV field.
                        buf(i) = buf(i) & Replace(.table_control(Val(.table_syushi(i, 7)) + 10), mojihen, mojihen & mojihen) & kugiri
                        buf(i) = buf(i) & Replace(.table_mise(Val(.table_syushi(i, 8)), 2), mojihen, mojihen & mojihen) & kugiri
                        buf(i) = buf(i) & Replace(.table_kisyu(Val(.table_syushi(i, 9)), 2), mojihen, mojihen & mojihen) & kugiri
                        ' The record's column 9 picks a table_kisyu row; that row's column 55
                        ' holds a second-column category number n, whose label is at
                        ' table_control(20 + n).
                        buf(i) = buf(i) & Replace(.table_control(Val(.table_kisyu(Val(.table_syushi(i, 9)), 55)) + 20), mojihen, mojihen & mojihen) & kugiri
                        buf(i) = buf(i) & .table_syushi(i, 10) & kugiri
                        buf(i) = buf(i) & .table_syushi(i, 19) & kugiri
                        buf(i) = buf(i) & .table_syushi(i, 17) & kugiri
                        buf(i) = buf(i) & .table_syushi(i, 18) & kugiri
                        ' The balance is column 18 minus column 17. For example, 1500 − 1000 gives
                        ' Str(500) = " 500": Str adds a leading space to non-negative numbers.
                        buf(i) = buf(i) & Str(Val(.table_syushi(i, 18)) - Val(.table_syushi(i, 17))) & kugiri
                        buf(i) = buf(i) & .table_syushi(i, 15) & kugiri
                        buf(i) = buf(i) & .table_syushi(i, 16) & kugiri
                        buf(i) = buf(i) & Replace(.table_syushi(i, 31), mojihen, mojihen & mojihen) & mojihen
                    Next i
                    .csv_write(buf)

                Case 2
            End Select
        End With

    End Sub

    ''' <summary>
    ''' Asks for confirmation and, on answer 1, puts the defaults back into the first list. The
    ''' boxes are reloaded from the table either way.
    ''' </summary>
    Private Sub Button_syushikubun_syokichi_Click(sender As Object, e As EventArgs) Handles Button_syushikubun_syokichi.Click
        With syushi_nyuryoku
            .msgbox_title = My.Resources.title_msg & "　設定"
            .msgbox_msg = My.Resources.syushikubun_syokichi_msg
            .msgbox_x = Me.Left + 100
            .msgbox_y = Me.Top + 100
            .msgbox_width = 300
            .msgbox_height = 150
            .msgbox_no = 0
            Dim msgbox_okcancel As New msgbox_okcancel
            msgbox_okcancel.ShowDialog(Me)
            msgbox_okcancel.Dispose()
            Select Case .msgbox_no
                Case 1
                    Call syushikubun_initial_set()
                Case 2
            End Select
        End With
        Call control_hyouji()
    End Sub

    ''' <summary>
    ''' Same flow as the first reset button, but for the second list in slots 21–29.
    ''' </summary>
    Private Sub Button_kisyukubun_syokichi_Click(sender As Object, e As EventArgs) Handles Button_kisyukubun_syokichi.Click
        With syushi_nyuryoku
            .msgbox_title = My.Resources.title_msg & "　設定"
            .msgbox_msg = My.Resources.kisyukubun_syokichi_msg
            .msgbox_x = Me.Left + 100
            .msgbox_y = Me.Top + 100
            .msgbox_width = 300
            .msgbox_height = 150
            .msgbox_no = 0
            Dim msgbox_okcancel As New msgbox_okcancel
            msgbox_okcancel.ShowDialog(Me)
            msgbox_okcancel.Dispose()
            Select Case .msgbox_no
                Case 1
                    Call kisyukubun_initial_set()
                Case 2
            End Select
        End With
        Call control_hyouji()
    End Sub
    ''' <summary>
    ''' Blanks all nine slots 11–19, then sets the first two, so rows 3–9 end up empty.
    ''' </summary>
    Private Sub syushikubun_initial_set()
        With syushi_nyuryoku
            For i = 1 To 9
                .table_control(11 + i - 1) = ""
            Next
            .table_control(11) = "現金"
            .table_control(12) = "貯玉"
        End With
    End Sub
    ''' <summary>
    ''' Blanks slots 21–29, then sets 21 and 22, so rows 3–9 of the second list end up empty.
    ''' </summary>
    Private Sub kisyukubun_initial_set()
        With syushi_nyuryoku
            For i = 1 To 9
                .table_control(21 + i - 1) = ""
            Next
            .table_control(21) = "パチンコ"
            .table_control(22) = "スロット"
        End With
    End Sub
    ''' <summary>
    ''' The numbered Enter handlers each record their own row in line_y for the shared Enter and
    ''' Leave handlers.
    ''' </summary>
    Private Sub TextBox_syushikubun1_Enter(sender As Object, e As EventArgs) Handles TextBox_syushikubun1.Enter
        line_y = 1
    End Sub
    Private Sub TextBox_syushikubun2_Enter(sender As Object, e As EventArgs) Handles TextBox_syushikubun2.Enter
        line_y = 2
    End Sub
    Private Sub TextBox_syushikubun3_Enter(sender As Object, e As EventArgs) Handles TextBox_syushikubun3.Enter
        line_y = 3
    End Sub
    Private Sub TextBox_syushikubun4_Enter(sender As Object, e As EventArgs) Handles TextBox_syushikubun4.Enter
        line_y = 4
    End Sub
    Private Sub TextBox_syushikubun5_Enter(sender As Object, e As EventArgs) Handles TextBox_syushikubun5.Enter
        line_y = 5
    End Sub
    Private Sub TextBox_syushikubun6_Enter(sender As Object, e As EventArgs) Handles TextBox_syushikubun6.Enter
        line_y = 6
    End Sub
    Private Sub TextBox_syushikubun7_Enter(sender As Object, e As EventArgs) Handles TextBox_syushikubun7.Enter
        line_y = 7
    End Sub
    Private Sub TextBox_syushikubun8_Enter(sender As Object, e As EventArgs) Handles TextBox_syushikubun8.Enter
        line_y = 8
    End Sub
    Private Sub TextBox_syushikubun9_Enter(sender As Object, e As EventArgs) Handles TextBox_syushikubun9.Enter
        line_y = 9
    End Sub
    Private Sub TextBox_syushikubun_Enter(sender As Object, e As EventArgs)
        Label_msg.Text = My.Resources.syushikubun_msg
        ' The pink marks the row being edited; line_color later replaces it with the stripe colour
        ' when focus leaves.
        textbox_syushikubun(line_y).BackColor = Color.LightPink
    End Sub
    Private Sub TextBox_syushikubun_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Every key press in the first column goes through the main window's enter_cancel, the
        ' same routine the second column uses.
        syushi_nyuryoku.enter_cancel(e)
    End Sub
    Private Sub TextBox_syushikubun_Leave(sender As Object, e As EventArgs)
        ' Focus leaves before the next box's Enter changes line_y, so line_y still names the box
        ' being left. Its text is stored in slot 10 + line_y.
        syushi_nyuryoku.table_control(11 + line_y - 1) = textbox_syushikubun(line_y).Text
        ' Reloading every box from the table and restriping removes the pink from the box just
        ' left.
        Call control_hyouji()
        Call line_color()
    End Sub
    Private Sub TextBox_kisyukubun1_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun1.Enter
        line_y = 1
    End Sub
    Private Sub TextBox_kisyukubun2_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun2.Enter
        line_y = 2
    End Sub
    Private Sub TextBox_kisyukubun3_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun3.Enter
        line_y = 3
    End Sub
    Private Sub TextBox_kisyukubun4_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun4.Enter
        line_y = 4
    End Sub
    Private Sub TextBox_kisyukubun5_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun5.Enter
        line_y = 5
    End Sub
    Private Sub TextBox_kisyukubun6_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun6.Enter
        line_y = 6
    End Sub
    Private Sub TextBox_kisyukubun7_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun7.Enter
        line_y = 7
    End Sub
    Private Sub TextBox_kisyukubun8_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun8.Enter
        line_y = 8
    End Sub
    Private Sub TextBox_kisyukubun9_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun9.Enter
        line_y = 9
    End Sub
    Private Sub TextBox_kisyukubun_Enter(sender As Object, e As EventArgs)
        Label_msg.Text = My.Resources.kisyukubun_msg
        textbox_kisyukubun(line_y).BackColor = Color.LightPink
    End Sub
    Private Sub TextBox_kisyukubun_KeyPress(sender As Object, e As KeyPressEventArgs)
        syushi_nyuryoku.enter_cancel(e)
    End Sub
    Private Sub TextBox_kisyukubun_Leave(sender As Object, e As EventArgs)
        ' Stores into slot 20 + line_y; for example, leaving row 3 writes table_control(23).
        syushi_nyuryoku.table_control(21 + line_y - 1) = textbox_kisyukubun(line_y).Text
        Call control_hyouji()
        Call line_color()
    End Sub

    Private Sub Button_syushikubun_syokichi_Enter(sender As Object, e As EventArgs) Handles Button_syushikubun_syokichi.Enter
        Label_msg.Text = My.Resources.syushikubun_syokichi_msg
    End Sub

    Private Sub Button_syushikubun_syokichi_Leave(sender As Object, e As EventArgs) Handles Button_syushikubun_syokichi.Leave

    End Sub

    Private Sub Button_kisyukubun_syokichi_Enter(sender As Object, e As EventArgs) Handles Button_kisyukubun_syokichi.Enter
        Label_msg.Text = My.Resources.kisyukubun_syokichi_msg
    End Sub
    Private Sub Button_kisyukubun_syokichi_Leave(sender As Object, e As EventArgs) Handles Button_kisyukubun_syokichi.Leave

    End Sub

    Private Sub Button_syuryou_Enter(sender As Object, e As EventArgs) Handles Button_syuryou.Enter
        Label_msg.Text = "設定終了（収支入力に戻ります。）"
    End Sub
    Private Sub Button_syuryou_Click(sender As Object, e As EventArgs) Handles Button_syuryou.Click
        ' Closing here reports UserClosing, so settei_FormClosing hands control back to the main
        ' window.
        Me.Close()
    End Sub


    Private Sub Button_syuryou_Leave(sender As Object, e As EventArgs) Handles Button_syuryou.Leave

    End Sub

    Private Sub Button_hp_Enter(sender As Object, e As EventArgs) Handles Button_hp.Enter
        Label_msg.Text = "ホームページ"
    End Sub

    Private Sub Button_hp_Click(sender As Object, e As EventArgs) Handles Button_hp.Click
        Try
            ' Any exception from launching the default handler is caught and discarded, so a
            ' failed launch leaves the form as it was.
            Process.Start("http://www.homepage.example/")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button_hp_Leave(sender As Object, e As EventArgs) Handles Button_hp.Leave

    End Sub

    Private Sub Button_csv_Enter(sender As Object, e As EventArgs) Handles Button_csv.Enter
        Label_msg.Text = "収支をCSV出力します。エクセルなどカンマ区切りのソフトで読み込めます。"
    End Sub

    Private Sub Button_csv_Click(sender As Object, e As EventArgs) Handles Button_csv.Click
        Call csv_syutsuryoku()
    End Sub

    Private Sub Button_csv_Leave(sender As Object, e As EventArgs) Handles Button_csv.Leave

    End Sub

    Private Sub Button_syokika_Enter(sender As Object, e As EventArgs) Handles Button_syokika.Enter
        Label_msg.Text = "初期化（すべての内容をクリアして初期値に戻します。）"
    End Sub

    Private Sub Button_syokika_Click(sender As Object, e As EventArgs) Handles Button_syokika.Click
        ' Show opens syokika without blocking, so this window stays usable while it is open.
        syokika.Show()
    End Sub

    Private Sub Button_syokika_Leave(sender As Object, e As EventArgs) Handles Button_syokika.Leave

    End Sub

    ''' <summary>
    ''' Stripes both columns: even rows 2, 4, 6 and 8 get a pale blue (224, 224, 255), and odd rows
    ''' 1–9 get the system window colour. This also clears the pink left by an Enter handler.
    ''' </summary>
    Private Sub line_color()
        For y_idx = 2 To 9 Step 2
            For x_idx = 1 To 9
                textbox_syushikubun(y_idx).BackColor = Color.FromArgb(224, 224, 255)
            Next
            For x_idx = 1 To 9
                textbox_kisyukubun(y_idx).BackColor = Color.FromArgb(224, 224, 255)
            Next
        Next
        For y_idx = 1 To 9 Step 2
            For x_idx = 1 To 9
                textbox_syushikubun(y_idx).BackColor = SystemColors.Window
            Next
            For x_idx = 1 To 9
                textbox_kisyukubun(y_idx).BackColor = SystemColors.Window
            Next
        Next
    End Sub

    Private Sub Button_toiawase_Click(sender As Object, e As EventArgs) Handles Button_toiawase.Click
        ' Passes a mailto address to the shell, so the default mail program opens a new message.
        Process.Start("mailto:support@mail.example")
    End Sub

    Private Sub Button_toiawase_Enter(sender As Object, e As EventArgs) Handles Button_toiawase.Enter
        Label_msg.Text = "問い合わせ（このソフトの質問やご意見をメールで送信できます。）"
    End Sub

    Private Sub Button_toiawase_Leave(sender As Object, e As EventArgs) Handles Button_toiawase.Leave

    End Sub

End Class
