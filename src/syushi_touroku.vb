''' <summary>
''' Shows one income and expense record, read-only, from the shared tables of the syushi_nyuryoku
''' form. On load it hides that form and takes over its position and window state. It then clears
''' every text box and fills them from the row selected by that form's line_y and hyouji_pointer.
''' Code numbers in the row become labels through table_control, table_mise and table_kisyu, and
''' colours are set by category and weekday. When the user closes this form, syushi_nyuryoku becomes
''' visible again, so the two forms take turns on screen.
''' </summary>
Public Class syushi_touroku

    Private Sub syushi_touroku_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'ユーザー操作（終了ボタン操作、タスクバーから終了操作）
        If e.CloseReason = CloseReason.UserClosing Then
            syushi_nyuryoku.Visible = True
        End If

    End Sub

    Private Sub syushi_touroku_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        syushi_nyuryoku.Visible = False         '収支入力フォームを見えなくする
        'ウィンドウがサイズ変更された時に強制的に再描画する
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        'ちらつきを抑える
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        ' Copying position and state makes this form appear exactly where the hidden input form
        ' was.
        Me.Top = syushi_nyuryoku.Top
        Me.Left = syushi_nyuryoku.Left
        Me.WindowState = syushi_nyuryoku.WindowState

        ' The large index puts the end button after all lower-numbered controls in tab order.
        Button_syuryou.TabIndex = 10001

        ' The date and balance boxes are filled only under conditions, so clearing first leaves
        ' them blank rather than showing designer text.
        hyouji_clear()
        syushi_hyoji()

    End Sub

    Private Sub hyouji_clear()

        '収支表示のクリア
        TextBox_bangou.Text = ""
        TextBox_hiduke.Text = ""
        TextBox_syushikubun.Text = ""
        TextBox_mise.Text = ""
        TextBox_kisyu.Text = ""
        TextBox_kisyukubun.Text = ""
        TextBox_daibangou.Text = ""
        TextBox_kashidama.Text = ""
        TextBox_shisyutsu.Text = ""
        TextBox_syunyu.Text = ""
        TextBox_syushi.Text = ""
        TextBox_jikan.Text = ""
        TextBox_fun.Text = ""
        TextBox_bikou.Text = ""

    End Sub

    Private Sub syushi_hyoji()

        '------------------------------------------------------------------------------
        '収支表示フォームの表示
        '------------------------------------------------------------------------------

        With syushi_nyuryoku

            ' The selected row is offset from the input form's scroll position: for example,
            ' line_y 5 and hyouji_pointer 3 give row 7.
            Dim gyou As Integer = .line_y + .hyouji_pointer - 1
            Dim seireki As String

            Dim val_ As Double
            Dim str_ As String
            Dim hiduke As String
            Dim hiduke_suuti As Integer
            Dim hiduke_youbi As String
            Dim youbi_iti As Integer

            TextBox_bangou.Text = .table_syushi(gyou, 1)

            ' Columns 3, 4 and 5 hold year, month and day, each zero-padded; a blank cell gives 0,
            ' so the year becomes "0000".
            val_ = Val(.table_syushi(gyou, 3))
            seireki = val_.ToString("0000")

            val_ = Val(.table_syushi(gyou, 4))
            str_ = val_.ToString("00")

            val_ = Val(.table_syushi(gyou, 5))
            hiduke = val_.ToString("00")

            Try
                Dim targetDate As Date
                ' The date is built as a string and converted implicitly to Date; if the
                ' conversion fails, the Catch below leaves no weekday label and index 0.
                targetDate = ("#" & seireki & "/" & str_ & "/" & hiduke & "#")
                hiduke_youbi = .table_youbi(targetDate.DayOfWeek)

                youbi_iti = targetDate.DayOfWeek
            Catch
                hiduke_youbi = ""
                youbi_iti = 0
            End Try
            ' For example, 2024, 01 and 05 give 20240105, which the format below shows as
            ' "2024-01-05 " followed by the weekday label.
            hiduke_suuti = (Val(seireki) * 10000) + (Val(str_) * 100) + Val(hiduke)

            ' DayOfWeek 0 is Sunday and 6 is Saturday; a date that failed conversion also has
            ' index 0 and so shows red.
            Select Case youbi_iti
                Case 0
                    TextBox_hiduke.ForeColor = System.Drawing.Color.Red
                Case 6
                    TextBox_hiduke.ForeColor = System.Drawing.Color.Blue
                Case Else
                    TextBox_hiduke.ForeColor = System.Drawing.SystemColors.WindowText
            End Select
            If hiduke_suuti > 0 Then
                TextBox_hiduke.Text = hiduke_suuti.ToString("0000-00-00 ") & hiduke_youbi
            End If

            val_ = Val(.table_syushi(gyou, 7))
            If val_ = 1 Then
                TextBox_syushikubun.ForeColor = System.Drawing.Color.Blue
            ElseIf val_ = 2 Then
                TextBox_syushikubun.ForeColor = System.Drawing.Color.Fuchsia
            Else
                TextBox_syushikubun.ForeColor = System.Drawing.SystemColors.WindowText
            End If
            ' Category codes are offset by 10 into table_control, so code 1 reads entry 11 and
            ' shows in blue.
            TextBox_syushikubun.Text = .table_control(Val(.table_syushi(gyou, 7)) + 10)
            TextBox_mise.Text = .table_mise(Val(.table_syushi(gyou, 8)), 2)

            TextBox_kisyu.Text = .table_kisyu(Val(.table_syushi(gyou, 9)), 2)
            ' Column 55 of the machine row holds its type, and its label sits in table_control
            ' offset by 20.
            val_ = Val(.table_kisyu(Val(.table_syushi(gyou, 9)), 55))
            If val_ = 1 Then
                TextBox_kisyukubun.ForeColor = System.Drawing.Color.Aqua
            ElseIf val_ = 2 Then
                TextBox_kisyukubun.ForeColor = System.Drawing.Color.Lime
            Else
                TextBox_kisyukubun.ForeColor = System.Drawing.SystemColors.WindowText
            End If
            TextBox_kisyukubun.Text = .table_control(Val(.table_kisyu(Val(.table_syushi(gyou, 9)), 55)) + 20)

            TextBox_daibangou.Text = .table_syushi(gyou, 10)
            TextBox_shisyutsu.Text = .table_syushi(gyou, 17)
            TextBox_syunyu.Text = .table_syushi(gyou, 18)
            TextBox_kashidama.Text = .table_syushi(gyou, 19)

            ' The balance is computed only when column 2 is 0; it is income (column 18) minus
            ' expense (column 17), so 5000 − 12000 = −7000 shows in red.
            If Val(.table_syushi(gyou, 2)) = 0 Then
                Dim val_int As Integer = (Val(.table_syushi(gyou, 18)) - Val(.table_syushi(gyou, 17)))
                If val_int < 0 Then
                    TextBox_syushi.ForeColor = System.Drawing.Color.Red
                Else
                    TextBox_syushi.ForeColor = System.Drawing.SystemColors.WindowText
                End If
                TextBox_syushi.Text = val_int.ToString("0")
            End If


            TextBox_jikan.Text = .table_syushi(gyou, 15)
            TextBox_fun.Text = .table_syushi(gyou, 16)
            TextBox_bikou.Text = .table_syushi(gyou, 31)

        End With

    End Sub

    Private Sub Button_syuryou_Click(sender As Object, e As EventArgs) Handles Button_syuryou.Click
        ' Closing runs the FormClosing handler, which shows the input form again.
        Me.Close()
    End Sub

    Private Sub Button_syuryou_Enter(sender As Object, e As EventArgs) Handles Button_syuryou.Enter
        Label_msg.Text = "収支表示終了"
    End Sub

    Private Sub Button_syuryou_Leave(sender As Object, e As EventArgs) Handles Button_syuryou.Leave

    End Sub

End Class
