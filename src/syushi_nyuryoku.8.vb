' Handles the grid of numbered text boxes that shows a scrolling window onto table_syushi,
' together with the scroll bar, row insert and delete, and the buttons that open other forms. Each
' numbered Enter handler records only its screen row in line_y, and the shared handlers for that
' column use it to find their box and the table row hyouji_pointer + line_y - 1; rows past
' syushi_kensu_max are ignored. The shared Enter handlers set line_x, keep the previous text where
' needed and highlight the box, while Enter or double-click opens a modal picker for the row. The
' Leave handlers store the machine number, rate or note (machine number and rate only after
' validation) and then rerun one fixed recalculation and redraw sequence. A rejected entry sets
' input_err_flg, which keeps the scroll bar from moving, and kashidama_set turns column 19 into a
' sorted list of distinct rates.
Imports System.Math


Partial Public Class syushi_nyuryoku
    Inherits System.Windows.Forms.Form

    'メッセージボックス
    '入力工程表示用
    '貸玉一覧用ポインタ

    '台番号
    Private Sub TextBox_daibangou2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_daibangou2.Enter
        ' The numbered Enter handlers change nothing but line_y. The shared handlers for this
        ' column use it as the index into textbox_daibangou and, with hyouji_pointer, to reach the
        ' matching table row.
        line_y = 2
    End Sub
    Private Sub TextBox_daibangou3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_daibangou3.Enter
        line_y = 3
    End Sub
    Private Sub TextBox_daibangou4_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_daibangou4.Enter
        line_y = 4
    End Sub
    Private Sub TextBox_daibangou5_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_daibangou5.Enter
        line_y = 5
    End Sub
    Private Sub TextBox_daibangou6_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_daibangou6.Enter
        line_y = 6
    End Sub
    Private Sub TextBox_daibangou7_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_daibangou7.Enter
        line_y = 7
    End Sub
    Private Sub TextBox_daibangou8_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_daibangou8.Enter
        line_y = 8
    End Sub
    Private Sub TextBox_daibangou9_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_daibangou9.Enter
        line_y = 9
    End Sub
    Private Sub TextBox_daibangou10_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_daibangou10.Enter
        line_y = 10
    End Sub
    Private Sub TextBox_daibangou11_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_daibangou11.Enter
        line_y = 11
    End Sub
    Private Sub TextBox_daibangou12_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_daibangou12.Enter
        line_y = 12
    End Sub
    Private Sub TextBox_daibangou13_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_daibangou13.Enter
        line_y = 13
    End Sub
    Private Sub TextBox_daibangou14_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_daibangou14.Enter
        line_y = 14
    End Sub
    Private Sub TextBox_daibangou15_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_daibangou15.Enter
        line_y = 15
    End Sub
    Private Sub TextBox_daibangou16_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_daibangou16.Enter
        line_y = 16
    End Sub
    Private Sub TextBox_daibangou17_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_daibangou17.Enter
        line_y = 17
    End Sub
    Private Sub TextBox_daibangou18_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_daibangou18.Enter
        line_y = 18
    End Sub
    Private Sub TextBox_daibangou19_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_daibangou19.Enter
        line_y = 19
    End Sub
    Private Sub TextBox_daibangou20_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_daibangou20.Enter
        line_y = 20
    End Sub
    ''' <summary>
    ''' Uses line_y as the screen row of this box, so line_y must already hold that row when this
    ''' runs.
    ''' </summary>
    Private Sub TextBox_daibangou_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        '入力工程　or > 入り変更した前の入力を退避
        Label_msg.Text = My.Resources.daibangou_msg
        ' line_x records which column of boxes has focus. In this file the machine number is 5,
        ' the rate 6, the hour 9, the minute 10 and the note 11.
        line_x = 5
        ' Saved so a rejected entry can be put back in the box on Leave.
        wrk_input_daibangou = textbox_daibangou(line_y).Text
        ' Both machine-number pointers start again from 0 each time a machine number box gains
        ' focus.
        syushi_ichiran_daibangou_bangou = 0
        hibetsu_syukei_daibangou_bangou = 0
        ' This runs after the previous text was saved. A rejected entry therefore restores the
        ' text the box had before any machine number was copied down from the row above.
        daibangou_syokichi()
        textbox_daibangou(line_y).BackColor = Color.LightPink
    End Sub
    ''' <summary>
    ''' Fills a blank machine number from the row above and redraws the grid. For example, with
    ''' hyouji_pointer 1 and line_y 5, if row 5 holds "" and row 4 holds "12", row 5 becomes "12"
    ''' before the user types anything.
    ''' </summary>
    Private Sub daibangou_syokichi()
        Dim target_line As Integer
        ' Screen row line_y maps to table row hyouji_pointer + line_y - 1, e.g. pointer 41 and
        ' line_y 3 give row 43. Rows past syushi_kensu_max have no table entry and are ignored.
        target_line = hyouji_pointer + line_y - 1
        If target_line > syushi_kensu_max Then
        Else
            ' A blank or zero machine number (Val of "" is 0) is taken from the row above, so
            ' consecutive rows default to the same machine. Row 1 has no row above and is left as
            ' is.
            If Val(table_syushi(target_line, 10)) = 0 AndAlso target_line <> 1 Then
                table_syushi(target_line, 10) = table_syushi(target_line - 1, 10)
            End If
            ' Redraws from table_syushi so that a copied number appears in the box. It runs for
            ' every row inside the table, even when nothing was copied.
            syushi_hyouji()
        End If
    End Sub
    ''' <summary>
    ''' Opens the machine-number picker as a modal dialog owned by this form. The call waits until
    ''' the dialog closes, and the instance is then disposed.
    ''' </summary>
    Private Sub daibangou_show()
        ' Screen rows past the last table row open no dialog.
        If line_y + hyouji_pointer - 1 > syushi_kensu_max Then
        Else
            Dim syushi_nyuryoku_daibangou_instance As New syushi_nyuryoku_daibangou
            syushi_nyuryoku_daibangou_instance.ShowDialog(Me)
            ' Disposed as soon as ShowDialog returns, because a form shown with ShowDialog is
            ' hidden, not disposed, when it closes. Every picker and message box in this file
            ' follows the same create, show and dispose pattern.
            syushi_nyuryoku_daibangou_instance.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' enter_cancel receives the event arguments first. The key is then still checked for a
    ''' carriage return, and only that key opens the picker; other keys reach no case here.
    ''' </summary>
    Private Sub TextBox_daibangou_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' enter keyを無効化
        enter_cancel(e)
        ' CStr turns the key character into a one-character string so it can be matched against
        ' vbCr, the carriage return that the Enter key sends.
        Select Case CStr(e.KeyChar)
            Case vbCr
                daibangou_show()
        End Select

    End Sub
    ''' <summary>
    ''' Double-click opens the same picker as the Enter key, with the same check against
    ''' syushi_kensu_max.
    ''' </summary>
    Private Sub TextBox_daibangou_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        daibangou_show()
    End Sub
    ''' <summary>
    ''' Checks the typed machine number with suji_check and stores it in column 10 of the table row.
    ''' Afterwards it always runs the recalculation and redraw sequence, whether the entry was
    ''' accepted or rejected.
    ''' </summary>
    Private Sub TextBox_daibangou_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target_line As Integer
        target_line = hyouji_pointer + line_y - 1

        If target_line > syushi_kensu_max Then
        Else
            'table_syushiの台番号を入力してください。
            input_err_flg = 0
            Dim check_result As Integer
            Dim megachk_no As String
            megachk_no = textbox_daibangou(line_y).Text
            ' suji_check fills check_result by reference. 0 accepts the text and any other value
            ' rejects it.
            suji_check(megachk_no, check_result)

            If check_result <> 0 Then
                ' The title, text, position and size go into shared fields before the dialog is
                ' created and shown.
                msgbox_title = My.Resources.title_msg + My.Resources.syushi_nyuryoku_title_msg
                msgbox_msg = "台番号を正しく入力してください。" & vbCr & "数値以外入力できません。"

                ' The dialog is 300 wide, so subtracting 150 centres it horizontally on the left
                ' edge of the box.
                msgbox_x = Me.Left + textbox_daibangou(line_y).Location.X - 150
                msgbox_y = Me.Top + textbox_daibangou(line_y).Location.Y
                msgbox_width = 300
                msgbox_height = 150
                Dim msgbox_okonly_instance As New msgbox_okonly
                msgbox_okonly_instance.ShowDialog(Me)
                msgbox_okonly_instance.Dispose()
                ' The box gets its previous text back and regains focus. The table keeps its
                ' previous machine number.
                input_err_flg = 1
                textbox_daibangou(line_y).Text = wrk_input_daibangou
                textbox_daibangou(line_y).Select()
            Else
                ' Stored exactly as typed once suji_check accepts it. Column 10 is the value that
                ' daibangou_syokichi copies down into a blank row below.
                table_syushi(target_line, 10) = textbox_daibangou(line_y).Text
            End If
        End If

        ' Every edit handler runs this same sequence in this order, even after a rejected entry.
        yukou_gyoucheck()
        syushi_keisan()
        syushi_vs_set()
        syushi_kensu_set()
        syushi_block_set()

        syushi_hyouji()
        line_color()
    End Sub
    '時間
    Private Sub TextBox_kadoujikan_jikan1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_jikan1.Enter
        ' The hour column uses the same row mapping. Only line_y is set here.
        line_y = 1
    End Sub
    Private Sub TextBox_kadoujikan_jikan2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_jikan2.Enter
        line_y = 2
    End Sub
    Private Sub TextBox_kadoujikan_jikan3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_jikan3.Enter
        line_y = 3
    End Sub
    Private Sub TextBox_kadoujikan_jikan4_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_jikan4.Enter
        line_y = 4
    End Sub
    Private Sub TextBox_kadoujikan_jikan5_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_jikan5.Enter
        line_y = 5
    End Sub
    Private Sub TextBox_kadoujikan_jikan6_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_jikan6.Enter
        line_y = 6
    End Sub
    Private Sub TextBox_kadoujikan_jikan7_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_jikan7.Enter
        line_y = 7
    End Sub
    Private Sub TextBox_kadoujikan_jikan8_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_jikan8.Enter
        line_y = 8
    End Sub
    Private Sub TextBox_kadoujikan_jikan9_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_jikan9.Enter
        line_y = 9
    End Sub
    Private Sub TextBox_kadoujikan_jikan10_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_jikan10.Enter
        line_y = 10
    End Sub
    Private Sub TextBox_kadoujikan_jikan11_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_jikan11.Enter
        line_y = 11
    End Sub
    Private Sub TextBox_kadoujikan_jikan12_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_jikan12.Enter
        line_y = 12
    End Sub
    Private Sub TextBox_kadoujikan_jikan13_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_jikan13.Enter
        line_y = 13
    End Sub
    Private Sub TextBox_kadoujikan_jikan14_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_jikan14.Enter
        line_y = 14
    End Sub
    Private Sub TextBox_kadoujikan_jikan15_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_jikan15.Enter
        line_y = 15
    End Sub
    Private Sub TextBox_kadoujikan_jikan16_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_jikan16.Enter
        line_y = 16
    End Sub
    Private Sub TextBox_kadoujikan_jikan17_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_jikan17.Enter
        line_y = 17
    End Sub
    Private Sub TextBox_kadoujikan_jikan18_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_jikan18.Enter
        line_y = 18
    End Sub
    Private Sub TextBox_kadoujikan_jikan19_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_jikan19.Enter
        line_y = 19
    End Sub
    Private Sub TextBox_kadoujikan_jikan20_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_jikan20.Enter
        line_y = 20
    End Sub
    Private Sub TextBox_kadoujikan_jikan_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        '入力工程　or > 入り変更した前の入力を退避
        Label_msg.Text = My.Resources.kadoujikan_jikan_msg
        ' Keeps the box text from the moment it gained focus. Unlike the machine-number column,
        ' nothing is copied from the row above and no list pointer is reset.
        line_x = 9
        wrk_input_jikan = textbox_kadoujikan_jikan(line_y).Text
        textbox_kadoujikan_jikan(line_y).BackColor = Color.LightPink
    End Sub
    ''' <summary>
    ''' A carriage return opens the hour picker. No other key is handled here.
    ''' </summary>
    Private Sub TextBox_kadoujikan_jikan_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Select Case CStr(e.KeyChar)
            Case vbCr
                kadoujikan_jikan_show()
        End Select
    End Sub
    Private Sub TextBox_kadoujikan_jikan_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        kadoujikan_jikan_show()
    End Sub
    ''' <summary>
    ''' Rows past syushi_kensu_max open no picker, the same check that every show method in this
    ''' file makes.
    ''' </summary>
    Private Sub kadoujikan_jikan_show()
        If line_y + hyouji_pointer - 1 > syushi_kensu_max Then
        Else
            Dim syushi_nyuryoku_kadoujikan_jikan_instance As New syushi_nyuryoku_kadoujikan_jikan
            syushi_nyuryoku_kadoujikan_jikan_instance.ShowDialog(Me)
            syushi_nyuryoku_kadoujikan_jikan_instance.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' The box text is not read or written here. The handler only reruns the recalculation and
    ''' redraw sequence, so whatever is already in table_syushi is recalculated and shown.
    ''' </summary>
    Private Sub TextBox_kadoujikan_jikan_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        yukou_gyoucheck()
        syushi_keisan()
        syushi_vs_set()
        syushi_kensu_set()
        syushi_block_set()
        syushi_hyouji()
        line_color()
    End Sub
    '分
    Private Sub TextBox_kadoujikan_fun1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_fun1.Enter
        line_y = 1
    End Sub
    Private Sub TextBox_kadoujikan_fun2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_fun2.Enter
        line_y = 2
    End Sub
    Private Sub TextBox_kadoujikan_fun3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_fun3.Enter
        line_y = 3
    End Sub
    Private Sub TextBox_kadoujikan_fun4_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_fun4.Enter
        line_y = 4
    End Sub
    Private Sub TextBox_kadoujikan_fun5_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_fun5.Enter
        line_y = 5
    End Sub
    Private Sub TextBox_kadoujikan_fun6_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_fun6.Enter
        line_y = 6
    End Sub
    Private Sub TextBox_kadoujikan_fun7_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_fun7.Enter
        line_y = 7
    End Sub
    Private Sub TextBox_kadoujikan_fun8_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_fun8.Enter
        line_y = 8
    End Sub
    Private Sub TextBox_kadoujikan_fun9_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_fun9.Enter
        line_y = 9
    End Sub
    Private Sub TextBox_kadoujikan_fun10_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_fun10.Enter
        line_y = 10
    End Sub
    Private Sub TextBox_kadoujikan_fun11_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_fun11.Enter
        line_y = 11
    End Sub
    Private Sub TextBox_kadoujikan_fun12_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_fun12.Enter
        line_y = 12
    End Sub
    Private Sub TextBox_kadoujikan_fun13_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_fun13.Enter
        line_y = 13
    End Sub
    Private Sub TextBox_kadoujikan_fun14_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_fun14.Enter
        line_y = 14
    End Sub
    Private Sub TextBox_kadoujikan_fun15_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_fun15.Enter
        line_y = 15
    End Sub
    Private Sub TextBox_kadoujikan_fun16_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_fun16.Enter
        line_y = 16
    End Sub
    Private Sub TextBox_kadoujikan_fun17_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_fun17.Enter
        line_y = 17
    End Sub
    Private Sub TextBox_kadoujikan_fun18_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_fun18.Enter
        line_y = 18
    End Sub
    Private Sub TextBox_kadoujikan_fun19_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_fun19.Enter
        line_y = 19
    End Sub
    Private Sub TextBox_kadoujikan_fun20_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kadoujikan_fun20.Enter
        line_y = 20
    End Sub
    Private Sub TextBox_kadoujikan_fun_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        '入力工程　or > 入り変更した前の入力を退避
        Label_msg.Text = My.Resources.kadoujikan_fun_msg
        ' The minute column is line_x 10, one past the hour column, and its previous text is kept
        ' in its own field.
        line_x = 10
        wrk_input_fun = textbox_kadoujikan_fun(line_y).Text
        textbox_kadoujikan_fun(line_y).BackColor = Color.LightPink
    End Sub
    Private Sub TextBox_kadoujikan_fun_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Select Case CStr(e.KeyChar)
            Case vbCr
                kadoujikan_fun_show()
        End Select
    End Sub
    Private Sub TextBox_kadoujikan_fun_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        kadoujikan_fun_show()
    End Sub
    Private Sub kadoujikan_fun_show()
        If line_y + hyouji_pointer - 1 > syushi_kensu_max Then
        Else
            Dim syushi_nyuryoku_kadoujikan_fun_instance As New syushi_nyuryoku_kadoujikan_fun
            syushi_nyuryoku_kadoujikan_fun_instance.ShowDialog(Me)
            syushi_nyuryoku_kadoujikan_fun_instance.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' As in the hour column, nothing from the box is written to the table here. Only the
    ''' recalculation and redraw sequence runs.
    ''' </summary>
    Private Sub TextBox_kadoujikan_fun_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        yukou_gyoucheck()
        syushi_keisan()
        syushi_vs_set()
        syushi_kensu_set()
        syushi_block_set()

        syushi_hyouji()
        line_color()
    End Sub
    '備考
    Private Sub bikou_show()
        If line_y + hyouji_pointer - 1 > syushi_kensu_max Then
        Else
            Dim syushi_nyuryoku_bikou_instance As New syushi_nyuryoku_bikou
            syushi_nyuryoku_bikou_instance.ShowDialog(Me)
            syushi_nyuryoku_bikou_instance.Dispose()
        End If
    End Sub
    Private Sub TextBox_bikou1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_bikou1.Enter
        line_y = 1
    End Sub
    Private Sub TextBox_bikou2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_bikou2.Enter
        line_y = 2
    End Sub
    Private Sub TextBox_bikou3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_bikou3.Enter
        line_y = 3
    End Sub
    Private Sub TextBox_bikou4_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_bikou4.Enter
        line_y = 4
    End Sub
    Private Sub TextBox_bikou5_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_bikou5.Enter
        line_y = 5
    End Sub
    Private Sub TextBox_bikou6_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_bikou6.Enter
        line_y = 6
    End Sub
    Private Sub TextBox_bikou7_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_bikou7.Enter
        line_y = 7
    End Sub
    Private Sub TextBox_bikou8_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_bikou8.Enter
        line_y = 8
    End Sub
    Private Sub TextBox_bikou9_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_bikou9.Enter
        line_y = 9
    End Sub
    Private Sub TextBox_bikou10_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_bikou10.Enter
        line_y = 10
    End Sub
    Private Sub TextBox_bikou11_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_bikou11.Enter
        line_y = 11
    End Sub
    Private Sub TextBox_bikou12_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_bikou12.Enter
        line_y = 12
    End Sub
    Private Sub TextBox_bikou13_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_bikou13.Enter
        line_y = 13
    End Sub
    Private Sub TextBox_bikou14_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_bikou14.Enter
        line_y = 14
    End Sub
    Private Sub TextBox_bikou15_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_bikou15.Enter
        line_y = 15
    End Sub
    Private Sub TextBox_bikou16_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_bikou16.Enter
        line_y = 16
    End Sub
    Private Sub TextBox_bikou17_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_bikou17.Enter
        line_y = 17
    End Sub
    Private Sub TextBox_bikou18_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_bikou18.Enter
        line_y = 18
    End Sub
    Private Sub TextBox_bikou19_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_bikou19.Enter
        line_y = 19
    End Sub
    Private Sub TextBox_bikou20_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_bikou20.Enter
        line_y = 20
    End Sub
    Private Sub TextBox_bikou_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        '入力工程　or > 入り変更した前の入力を退避
        Label_msg.Text = My.Resources.bikou_msg
        ' No previous text is kept for notes. The Leave handler stores whatever is typed and has
        ' no rejection path that would need to restore it.
        line_x = 11
        textbox_bikou(line_y).BackColor = Color.LightPink
    End Sub
    Private Sub TextBox_bikou_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' enter keyを無効化
        enter_cancel(e)
        Select Case CStr(e.KeyChar)
            Case vbCr
                bikou_show()
        End Select
    End Sub
    Private Sub TextBox_bikou_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        bikou_show()
    End Sub
    ''' <summary>
    ''' Writes the note to column 31 of the table row and then reruns the recalculation sequence. It
    ''' never touches input_err_flg, so it neither sets nor releases the scroll lock.
    ''' </summary>
    Private Sub TextBox_bikou_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target_line As Integer
        target_line = hyouji_pointer + line_y - 1
        If target_line > syushi_kensu_max Then
        Else
            ' The note is stored as typed, with no check.
            table_syushi(target_line, 31) = textbox_bikou(line_y).Text
        End If
        yukou_gyoucheck()
        syushi_keisan()
        syushi_vs_set()
        syushi_kensu_set()
        syushi_block_set()
        syushi_hyouji()
        line_color()
    End Sub

    ''' <summary>
    ''' Assigning Value raises ValueChanged when the new value differs from the current one. With no
    ''' pending error, that handler sets hyouji_pointer to the same row and redraws.
    ''' </summary>
    Private Sub VScrollBar_kensu_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VScrollBar_kensu.Enter
        ' The bar is 0-based and hyouji_pointer is 1-based, so Value 0 shows table row 1 in screen
        ' row 1.
        VScrollBar_kensu.Value = hyouji_pointer - 1
        ' Shows the scroll-bar help text in the shared message label, as the Enter handler of each
        ' control does for its own text.
        Label_msg.Text = My.Resources.scrollbar_msg
    End Sub
    Private Sub VScrollBar_kensu_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VScrollBar_kensu.ValueChanged
        ' A rejected entry leaves input_err_flg at 1. While it stays 1 the bar is put back to the
        ' current position, so the rows cannot scroll away from the box being corrected. Setting
        ' Value back to its current value raises no further change event.
        If input_err_flg = 0 Then
            If VScrollBar_kensu.Value >= 0 Then
                ' For example, Value 40 sets hyouji_pointer to 41, so screen row 1 shows table row
                ' 41 and screen row 20 shows row 60.
                hyouji_pointer = VScrollBar_kensu.Value + 1
                ' Only the display is refreshed. Scrolling changes no table data, so the
                ' recalculation sequence is not run.
                syushi_hyouji()
            End If
        Else
            VScrollBar_kensu.Value = hyouji_pointer - 1
        End If
    End Sub
    Private Sub VScrollBar_kensu_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VScrollBar_kensu.Leave

    End Sub


    ''' <summary>
    ''' Show opens the form without blocking, through its default instance. This form stays usable
    ''' while it is open, unlike the modal pickers.
    ''' </summary>
    Private Sub Button_hibetsu_syukei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_hibetsu_syukei.Click
        hibetsu_syukei.Show()
    End Sub

    Private Sub Button_hibetsu_syukei_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_hibetsu_syukei.Enter
        ' A fixed description of the button, shown in the message label while the button has
        ' focus.
        Label_msg.Text = "日別集計"

    End Sub

    Private Sub Button_hibetsu_syukei_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_hibetsu_syukei.Leave

    End Sub

    Private Sub Button_youbibetsu_syukei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_youbibetsu_syukei.Click
        youbibetsu_syukei.Show()
    End Sub

    Private Sub Button_youbibetsu_syukei_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_youbibetsu_syukei.Enter
        Label_msg.Text = "曜日別集計"
    End Sub

    Private Sub Button_youbibetsu_syukei_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_youbibetsu_syukei.Leave

    End Sub

    Private Sub Button_kisyu_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_kisyu.Enter
        Label_msg.Text = "機種登録"

    End Sub

    Private Sub Button_kisyu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_kisyu.Click
        kisyu_touroku.Show()

    End Sub

    Private Sub Button_kisyu_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_kisyu.Leave

    End Sub

    Private Sub Button_mise_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mise.Enter
        Label_msg.Text = "店登録"

    End Sub

    Private Sub Button_mise_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mise.Click
        mise_touroku.Show()
    End Sub

    Private Sub Button_mise_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mise.Leave

    End Sub

    Private Sub Button_settei_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_settei.Enter
        Label_msg.Text = "設定"

    End Sub

    Private Sub Button_settei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_settei.Click
        settei.Show()
    End Sub

    Private Sub Button_settei_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_settei.Leave
    End Sub

    Private Sub Button_syuryou_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_syuryou.Enter
        Label_msg.Text = "終了（内容を保存してパチンコ収支どすえを終了します。）"

    End Sub

    Private Sub Button_syuryou_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_syuryou.Click

        ' Closing this form is the only step in this handler. It writes nothing to the table
        ' itself.
        Me.Close()


    End Sub

    Private Sub Button_syuryou_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_syuryou.Leave

    End Sub

    Private Sub Button_syushi_syukei_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_syushi_syukei.Enter
        Label_msg.Text = "収支集計"
    End Sub

    Private Sub Button_syushi_syukei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_syushi_syukei.Click

        syushi_syukei.Show()

    End Sub

    Private Sub Button_syushi_syukei_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_syushi_syukei.Leave


    End Sub


    Private Sub Button_gyousounyu_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_gyousounyu.Enter
        ' The insert click handler replaces this text with resource messages while it runs.
        Label_msg.Text = "行挿入"
    End Sub

    ''' <summary>
    ''' Inserts a blank row at the focused table row and pushes that row and every later row down by
    ''' one. Nothing happens when the focused screen row lies past syushi_kensu_max.
    ''' </summary>
    Private Sub Button_gyousounyu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_gyousounyu.Click

        Dim target_line As Integer
        target_line = hyouji_pointer + line_y - 1
        If target_line > syushi_kensu_max Then
        Else
            Label_msg.Text = My.Resources.gyousounyu_kaishi_msg
            ' Refresh repaints the label now. Without it the message would not show until the
            ' shifting loop finishes and the handler returns.
            Label_msg.Refresh()
            ' Runs from the bottom up so each row is copied before it is overwritten. The old
            ' content of row syushi_kensu_max is overwritten by the row above it and lost. When
            ' target_line equals syushi_kensu_max the loop does not run.
            For i As Integer = syushi_kensu_max To hyouji_pointer + line_y Step -1
                ' Column 1 is never moved. Only columns 2 to 100 shift, so the table must have at
                ' least 101 columns.
                For j As Integer = 2 To 100 'table_syushiの項目を入力してください。
                    ' For example, with syushi_kensu_max 100 and target_line 43, rows 99 down to
                    ' 43 are copied into rows 100 down to 44, and row 43 is then cleared.
                    table_syushi(i, j) = table_syushi(i - 1, j)
                Next j
            Next i
            For j As Integer = 2 To 100 'table_syushiの項目を入力してください。
                ' Cleared only after the shift, because the shift must first copy row target_line
                ' into target_line + 1.
                table_syushi(target_line, j) = ""
            Next j
            ' The new blank row carries the same "1" mark in column 2 as a deleted row, so
            ' kashidama_set skips it.
            table_syushi(target_line, 2) = "1" ' "1" 1=削除
            ' The same recalculation and redraw sequence as the Leave handlers, now applied to the
            ' shifted rows.
            yukou_gyoucheck()
            syushi_keisan()
            syushi_vs_set()
            syushi_kensu_set()
            syushi_block_set()
            syushi_hyouji()
            line_color()

            ' Replaces the start message once the redraw has finished.
            Label_msg.Text = My.Resources.gyousounyu_kanryou_msg
        End If

    End Sub

    Private Sub Button_gyousounyu_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_gyousounyu.Leave

    End Sub

    Private Sub Button_gyousakujyo_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_gyousakujyo.Enter
        Label_msg.Text = "行削除"
    End Sub

    ''' <summary>
    ''' Asks for confirmation and then removes the focused table row by moving every later row up by
    ''' one. The table keeps the same number of rows.
    ''' </summary>
    Private Sub Button_gyousakujyo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_gyousakujyo.Click

        Dim target_line As Integer
        target_line = hyouji_pointer + line_y - 1
        If target_line > syushi_kensu_max Then
        Else

            msgbox_title = My.Resources.title_msg + My.Resources.syushi_nyuryoku_title_msg
            ' ToString(" 0") puts a space before the number, e.g. row 7 gives " 7".
            msgbox_msg = "収支番号" + target_line.ToString(" 0") + My.Resources.gyousakujyo_kakunin_msg

            ' Centres the 300 by 150 dialog on the form, since the offsets are half its width and
            ' height.
            msgbox_x = Me.Left + Round(Me.Width / 2) - 150
            msgbox_y = Me.Top + Round(Me.Height / 2) - 75
            msgbox_width = 300
            msgbox_height = 150
            ' Reset before the dialog so a 1 left from an earlier confirmation cannot trigger a
            ' delete. Only 1 deletes.
            msgbox_no = 0
            ' msgbox_no is read only after this dialog has closed and been disposed.
            Dim msgbox_okcancel_instance As New msgbox_okcancel
            msgbox_okcancel_instance.ShowDialog(Me)
            msgbox_okcancel_instance.Dispose()
            ' Only 1 leads to deletion. 0 and any other value leave the table and the display
            ' unchanged.
            Select Case msgbox_no
                Case 0
                Case 1
                    Label_msg.Text = My.Resources.gyousakujyo_kaishi_msg
                    ' Refresh shows the start message before the row shift begins.
                    Label_msg.Refresh()
                    ' Rows below the deleted one move up one place. The last row is then cleared
                    ' and marked with "1" in column 2, so the table still spans syushi_kensu_max
                    ' rows. When target_line is the last row only the clearing runs.
                    For i As Integer = target_line To syushi_kensu_max - 1
                        For j As Integer = 2 To 100 'table_syushiの項目を入力してください。
                            ' For example, with syushi_kensu_max 100 and target_line 43, rows 44
                            ' to 100 move to rows 43 to 99, and row 100 is then emptied.
                            table_syushi(i, j) = table_syushi(i + 1, j)
                        Next j
                    Next i
                    For j As Integer = 2 To 100 'table_syushiの項目を入力してください。
                        table_syushi(syushi_kensu_max, j) = ""
                    Next j
                    ' Uses the same mark that the insert handler puts on its blank row, so
                    ' kashidama_set also skips this emptied last row.
                    table_syushi(syushi_kensu_max, 2) = "1" ' "1" 1=削除
                    yukou_gyoucheck()
                    syushi_keisan()
                    syushi_vs_set()
                    syushi_kensu_set()
                    syushi_block_set()
                    syushi_hyouji()
                    line_color()
                    ' Replaces the start message after the recalculation and redraw have finished.
                    Label_msg.Text = My.Resources.gyousakujyo_kanryou_msg
            End Select
        End If
    End Sub

    Private Sub Button_gyousakujyo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_gyousakujyo.Leave

    End Sub
    Private Sub Button_ruikei_hyouji_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ruikei_hyouji.Enter
        Label_msg.Text = "収支一覧"

    End Sub

    Private Sub Button_ruikei_hyouji_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ruikei_hyouji.Click
        ' Opens the list form. syushi_ichiran_daibangou_bangou and
        ' syushi_ichiran_kashidama_pointer are reset to 0 whenever a machine-number or rate box
        ' gains focus.
        syushi_ichiran.Show()
    End Sub

    Private Sub Button_ruikei_hyouji_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ruikei_hyouji.Leave
    End Sub

    '貸玉
    Public Sub kashidama_set()
        Dim en_flg As Integer
        Dim wrk_table_kashidama() As Object
        For i As Integer = 1 To syushi_kensu_max
            ' Every slot up to syushi_kensu_max is cleared, so nothing from a longer earlier list
            ' survives past kashidama_kensu. The array must therefore have at least
            ' syushi_kensu_max + 1 slots.
            table_kashidama(i) = ""
        Next
        ' kashidama_kensu counts entries from 1, so table_kashidama(1) holds the first rate. This
        ' method never writes slot 0.
        kashidama_kensu = 0
        ' en_flg stays 1 until the first rate is stored, so that rate is added without searching
        ' the still-empty list.
        en_flg = 1
        For i As Integer = 1 To syushi_kensu_max
            ' The empty branches skip a row whose column 2 is non-zero, whose rate is blank or
            ' whose rate equals 0. Val of "1" is 1, so rows marked by insert or delete never add a
            ' rate.
            If Val(table_syushi(i, 2)) <> 0 Then
            ElseIf table_syushi(i, 19) = "" Then
            ElseIf table_syushi(i, 19) = 0 Then
            ElseIf en_flg = 1 Then

                en_flg = 0
                kashidama_kensu = kashidama_kensu + 1
                ' Stored in the form found in column 19. It is reformatted only in the sort step
                ' below.
                table_kashidama(kashidama_kensu) = table_syushi(i, 19)
            Else
                Dim ok_flg_kashidama As Integer
                ok_flg_kashidama = 1
                ' One match among the stored entries is enough to drop the candidate as a
                ' duplicate.
                For j As Integer = 1 To kashidama_kensu
                    ' The stored string is compared with a number, so "4.000" and "4" count as the
                    ' same rate.
                    If table_kashidama(j) = Val(table_syushi(i, 19)) Then
                        ok_flg_kashidama = 0
                    End If
                Next
                If ok_flg_kashidama = 1 Then
                    en_flg = 0
                    kashidama_kensu = kashidama_kensu + 1
                    table_kashidama(kashidama_kensu) = table_syushi(i, 19)
                End If
            End If
        Next


        ' With no rates found this becomes an empty array, both loops below do nothing, and
        ' table_kashidama stays all blank.
        ReDim wrk_table_kashidama(kashidama_kensu - 1)
        ' Val reads each stored string as a number before it is formatted, so every entry is
        ' turned back into text with one fixed layout.
        For i As Integer = 0 To kashidama_kensu - 1
            ' Padding to two integer digits makes the string sort below match numeric order for
            ' rates under 100. "04.000" sorts before "20.000", but "4.000" would sort after it.
            wrk_table_kashidama(i) = Val(table_kashidama(i + 1)).ToString("00.000")
        Next

        ' Array.Sort on this Object array compares the padded strings as text. For example,
        ' "01.500" comes before "04.000", which comes before "20.000".
        Array.Sort(wrk_table_kashidama)

        For i As Integer = 0 To kashidama_kensu - 1
            ' Written back in the same "0.000" form that column 19 holds, e.g. "04.000" becomes
            ' "4.000".
            table_kashidama(i + 1) = Val(wrk_table_kashidama(i)).ToString("0.000")
        Next
    End Sub


    ''' <summary>
    ''' A carriage return opens the rate picker. This handler sets e.Handled itself instead of
    ''' calling enter_cancel.
    ''' </summary>
    Private Sub textbox_kashidama_keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' enter keyを無効化
        Select Case CStr(e.KeyChar)
            Case vbCr
                kashidama_show()
                ' Marks the key handled so the Enter character is not passed on to the box.
                e.Handled = True
        End Select
    End Sub
    Private Sub textbox_kashidama_doubleclick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        kashidama_show()
    End Sub
    ''' <summary>
    ''' Rows past syushi_kensu_max open no picker and leave the rate list as it was.
    ''' </summary>
    Private Sub kashidama_show()
        If line_y + hyouji_pointer - 1 > syushi_kensu_max Then
        Else
            ' The rate list is rebuilt just before its dialog opens, so it reflects the current
            ' rows.
            kashidama_set()

            Dim syushi_nyuryoku_kashidama_instance As New syushi_nyuryoku_kashidama
            syushi_nyuryoku_kashidama_instance.ShowDialog(Me)
            syushi_nyuryoku_kashidama_instance.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Checks the typed rate in two steps, first with suji_check_syousu and then for a whole-number
    ''' part from 0 to 99. It writes column 19 only when both checks pass, and the recalculation
    ''' sequence runs in every case.
    ''' </summary>
    Private Sub textbox_kashidama_leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target_line As Integer
        target_line = hyouji_pointer + line_y - 1
        If target_line > syushi_kensu_max Then
        Else
            ' Cleared at the start, so only a rejection in this call leaves the scroll lock on.
            input_err_flg = 0

            Dim check_result As Integer
            Dim megachk_no As String
            megachk_no = textbox_kashidama(line_y).Text
            ' check_result comes back by reference. 0 accepts the text and any other value shows
            ' the first message.
            suji_check_syousu(megachk_no, check_result)

            If check_result <> 0 Then
                msgbox_title = My.Resources.title_msg + My.Resources.syushi_nyuryoku_title_msg
                msgbox_msg = "貸玉を正しく入力してください。" & vbCr & "数値以外入力できません。"
                msgbox_x = Me.Left + textbox_kashidama(line_y).Location.X - 150
                msgbox_y = Me.Top + textbox_kashidama(line_y).Location.Y
                msgbox_width = 300
                msgbox_height = 150
                Dim msgbox_okonly_instance As New msgbox_okonly
                msgbox_okonly_instance.ShowDialog(Me)
                msgbox_okonly_instance.Dispose()
                input_err_flg = 1
                ' wrk_input_kashidama was saved when the box gained focus, so the box returns to
                ' the text it held before this edit.
                textbox_kashidama(line_y).Text = wrk_input_kashidama
                textbox_kashidama(line_y).Select()
            Else
                Dim megachk_kashidama As Integer
                ' CInt rounds. 99.4 passes and is stored as "99.400", while 99.6 rounds to 100 and
                ' is rejected.
                megachk_kashidama = CInt(Val(textbox_kashidama(line_y).Text))
                ' For example, 25 gives 25 and is stored as "25.000", while 120 gives 120 and
                ' shows the second message.
                If megachk_kashidama < 0 Or megachk_kashidama > 99 Then
                    msgbox_title = My.Resources.title_msg + My.Resources.syushi_nyuryoku_title_msg
                    msgbox_msg = "貸玉を正しく入力してください。" & vbCr & "整数は0～99以外入力できません。"
                    msgbox_x = Me.Left + textbox_kashidama(line_y).Location.X - 150
                    msgbox_y = Me.Top + textbox_kashidama(line_y).Location.Y
                    msgbox_width = 300
                    msgbox_height = 150
                    Dim msgbox_okonly_instance As New msgbox_okonly
                    msgbox_okonly_instance.ShowDialog(Me)
                    msgbox_okonly_instance.Dispose()
                    input_err_flg = 1
                    textbox_kashidama(line_y).Text = wrk_input_kashidama
                    textbox_kashidama(line_y).Select()
                Else
                    ' Stored with three decimals, e.g. "4" becomes "4.000", the same form
                    ' kashidama_set writes to its list.
                    table_syushi(target_line, 19) = Val(textbox_kashidama(line_y).Text).ToString("0.000")
                End If
            End If
        End If
        ' This runs even after a rejection, once the old text has been put back and focus returned
        ' to the box.
        yukou_gyoucheck()
        syushi_keisan()
        syushi_vs_set()
        syushi_kensu_set()
        syushi_block_set()
        syushi_hyouji()
        line_color()
    End Sub

    Private Sub TextBox_kashidama1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kashidama1.Enter
        ' The rate boxes use the same line_y row mapping as the other columns.
        line_y = 1
    End Sub
    Private Sub TextBox_kashidama2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kashidama2.Enter
        line_y = 2
    End Sub
    Private Sub TextBox_kashidama3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kashidama3.Enter
        line_y = 3
    End Sub
    Private Sub TextBox_kashidama4_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kashidama4.Enter
        line_y = 4
    End Sub
    Private Sub TextBox_kashidama5_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kashidama5.Enter
        line_y = 5
    End Sub
    Private Sub TextBox_kashidama6_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kashidama6.Enter
        line_y = 6
    End Sub
    Private Sub TextBox_kashidama7_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kashidama7.Enter
        line_y = 7
    End Sub
    Private Sub TextBox_kashidama8_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kashidama8.Enter
        line_y = 8
    End Sub
    Private Sub TextBox_kashidama9_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kashidama9.Enter
        line_y = 9
    End Sub
    Private Sub TextBox_kashidama10_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kashidama10.Enter
        line_y = 10
    End Sub
    Private Sub TextBox_kashidama11_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kashidama11.Enter
        line_y = 11
    End Sub
    Private Sub TextBox_kashidama12_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kashidama12.Enter
        line_y = 12
    End Sub
    Private Sub TextBox_kashidama13_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kashidama13.Enter
        line_y = 13
    End Sub
    Private Sub TextBox_kashidama14_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kashidama14.Enter
        line_y = 14
    End Sub
    Private Sub TextBox_kashidama15_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kashidama15.Enter
        line_y = 15
    End Sub
    Private Sub TextBox_kashidama16_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kashidama16.Enter
        line_y = 16
    End Sub
    Private Sub TextBox_kashidama17_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kashidama17.Enter
        line_y = 17
    End Sub
    Private Sub TextBox_kashidama18_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kashidama18.Enter
        line_y = 18
    End Sub
    Private Sub TextBox_kashidama19_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kashidama19.Enter
        line_y = 19
    End Sub
    Private Sub TextBox_kashidama20_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kashidama20.Enter
        line_y = 20
    End Sub
    Private Sub TextBox_kashidama_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        '入力工程　or > 入り変更した前の入力を退避
        Label_msg.Text = My.Resources.kashidama_sentaku_msg
        line_x = 6
        ' Saved before kashidama_syokichi runs, so a rejected rate restores the text the box held
        ' on entry.
        wrk_input_kashidama = textbox_kashidama(line_y).Text
        ' The three rate-list pointers start again from 0 each time a rate box gains focus.
        syushi_ichiran_kashidama_pointer = 0
        hibetsu_syukei_kashidama_pointer = 0
        syushi_syukei_kashidama_pointer = 0
        kashidama_syokichi()
        ' The pink background marks the focused box. Every shared Enter handler in this file sets
        ' it.
        textbox_kashidama(line_y).BackColor = Color.LightPink
    End Sub
End Class
