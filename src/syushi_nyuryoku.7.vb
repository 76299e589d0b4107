' Runs a twenty-row entry grid for income and expense records, mapping each visible row onto a row
' of the shared table_syushi array. Each column has twenty per-row Enter handlers that only record
' the focused row in line_y. One shared set of handlers per column then reads line_y, sets line_x
' to a column code, shows a hint in Label_msg and paints the box pink. The table row is computed
' as hyouji_pointer + line_y - 1, and each method here that reads or writes the table first
' returns when that row exceeds syushi_kensu_max. Pressing Enter or double-clicking in the date,
' category, store or model columns opens a modal picker. Leaving an editable column runs a fixed
' recalculation and redraw chain that ends in line_color.
Partial Public Class syushi_nyuryoku
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Per-row Enter handler for the row-number box of display row 12. Like every numbered Enter
    ''' handler in this class, it only stores the display row (1 to 20) in line_y. The shared column
    ''' handlers and the table-row arithmetic use line_y instead of their sender to find the focused
    ''' cell.
    ''' </summary>
    Private Sub textbox_bangou12_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_bangou12.Enter
        line_y = 12
    End Sub

    Private Sub textbox_bangou13_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_bangou13.Enter
        line_y = 13
    End Sub

    Private Sub textbox_bangou14_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_bangou14.Enter
        line_y = 14
    End Sub

    Private Sub textbox_bangou15_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_bangou15.Enter
        line_y = 15
    End Sub

    Private Sub textbox_bangou16_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_bangou16.Enter
        line_y = 16
    End Sub

    Private Sub textbox_bangou17_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_bangou17.Enter
        line_y = 17
    End Sub

    Private Sub textbox_bangou18_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_bangou18.Enter
        line_y = 18
    End Sub

    Private Sub textbox_bangou19_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_bangou19.Enter
        line_y = 19
    End Sub

    Private Sub textbox_bangou20_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_bangou20.Enter
        line_y = 20
    End Sub

    ''' <summary>
    ''' Shared Enter logic for the row-number column. It indexes textbox_bangou by line_y, not by
    ''' sender, so it relies on the per-row handler for the focused box having already stored the
    ''' row. line_x = 12 tags the active column for other code that reads line_x. The pink
    ''' background marks the active cell, and the Leave handler calls line_color afterwards.
    ''' </summary>
    Private Sub textbox_bangou_enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Label_msg.Text = "収支番号表示　DoubleClick（Enter）で収支表示"
        line_x = 12
        textbox_bangou(line_y).BackColor = Color.LightPink

    End Sub

    ''' <summary>
    ''' Only the Enter key (vbCr) opens syushi_touroku_show. e.Handled is never set, so every other
    ''' key, and Enter itself, still reaches the text box.
    ''' </summary>
    Private Sub textbox_bangou_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = vbCr Then
            syushi_touroku_show()
        End If
    End Sub

    ''' <summary>
    ''' A double click takes the same route as pressing Enter, so both gestures open the same screen
    ''' for the focused row.
    ''' </summary>
    Private Sub TextBox_bangou_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        syushi_touroku_show()

    End Sub

    ''' <summary>
    ''' The row-number column writes nothing to the table, so Leave skips the recalculation chain
    ''' that the editable columns run and only calls line_color.
    ''' </summary>
    Private Sub TextBox_bangou_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        line_color()
    End Sub

    ''' <summary>
    ''' Opens the date picker for the focused row. It first copies that row's year, month and day
    ''' (table columns 3, 4 and 5) into the shared kijyun_* fields, so they hold this row's date
    ''' while the dialog is open. Val turns an empty cell into 0.
    ''' </summary>
    Private Sub hiduke_show()
        Dim wrk1 As Integer
        ' Display row to table row: with hyouji_pointer 41 and line_y 3 this gives 43. If
        ' syushi_kensu_max is 42, the method returns without touching kijyun_* or opening the
        ' dialog.
        wrk1 = line_y + hyouji_pointer - 1
        If wrk1 > syushi_kensu_max Then
            Exit Sub
        End If
        kijyun_nen = Val(table_syushi(wrk1, 3))
        kijyun_tsuki = Val(table_syushi(wrk1, 4))
        kijyun_hi = Val(table_syushi(wrk1, 5))

        ' ShowDialog(Me) blocks this handler until the picker closes, with this form as owner. A
        ' form shown modally is not disposed when it closes, so Dispose releases it here.
        Dim myForm1 As New syushi_nyuryoku_hiduke() '新しいインスタンスを作成する
        myForm1.ShowDialog(Me)
        myForm1.Dispose()

    End Sub
    ''' <summary>
    ''' Fills in today's date when the focused row's date is incomplete. If any one of year, month
    ''' or day reads as 0 through Val (empty, "0", or text that does not start with a number), all
    ''' three cells are replaced, not just the missing part. The kijyun_* fields are also set to
    ''' today's values.
    ''' </summary>
    Private Sub textbox_hiduke_set()
        '基準日付が未セットなら現在の日付をセット
        Dim wrk1 As Integer = hyouji_pointer + line_y - 1
        If wrk1 > syushi_kensu_max Then
            Exit Sub
        End If
        Dim wrk_nen As Integer
        Dim wrk_tsuki As Integer
        Dim wrk_hi As Integer
        wrk_nen = Val(table_syushi(wrk1, 3))
        wrk_tsuki = Val(table_syushi(wrk1, 4))
        wrk_hi = Val(table_syushi(wrk1, 5))
        ' Or (not OrElse) evaluates all three comparisons. That is harmless here, since they are
        ' plain integer tests on values already read.
        If (wrk_nen = 0 Or wrk_tsuki = 0 Or wrk_hi = 0) Then
            Dim wrk_date As System.DateTime = Now
            kijyun_nen = wrk_date.Year
            kijyun_tsuki = wrk_date.Month
            kijyun_hi = wrk_date.Day
            If (kijyun_nen > 0 Or kijyun_tsuki > 0 Or kijyun_hi > 0) Then
                ' The "0000" and "00" formats zero-pad, so month 7 is stored as "07" and day 3 as
                ' "03". This keeps the stored date parts at a fixed width.
                table_syushi(wrk1, 3) = kijyun_nen.ToString("0000")
                table_syushi(wrk1, 4) = kijyun_tsuki.ToString("00")
                table_syushi(wrk1, 5) = kijyun_hi.ToString("00")
            Else
                table_syushi(wrk1, 3) = ""
                table_syushi(wrk1, 4) = ""
                table_syushi(wrk1, 5) = ""
            End If
            ' The grid is redrawn only when the date was just filled in. A row with a complete
            ' date leaves both the table and the screen unchanged.
            syushi_hyouji()

        End If
    End Sub
    ''' <summary>
    ''' Per-row Enter handler for the date column. It stores display row 1 so the shared date
    ''' handlers act on this row.
    ''' </summary>
    Private Sub TextBox_hiduke1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke1.Enter
        line_y = 1

    End Sub

    Private Sub TextBox_hiduke2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke2.Enter
        line_y = 2

    End Sub

    Private Sub TextBox_hiduke3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke3.Enter
        line_y = 3

    End Sub

    Private Sub TextBox_hiduke4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke4.Enter
        line_y = 4

    End Sub

    Private Sub TextBox_hiduke5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke5.Enter
        line_y = 5

    End Sub

    Private Sub TextBox_hiduke6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke6.Enter
        line_y = 6

    End Sub

    Private Sub TextBox_hiduke7_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke7.Enter
        line_y = 7

    End Sub

    Private Sub TextBox_hiduke8_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke8.Enter
        line_y = 8

    End Sub

    Private Sub TextBox_hiduke9_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke9.Enter
        line_y = 9

    End Sub

    Private Sub TextBox_hiduke10_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke10.Enter
        line_y = 10

    End Sub

    Private Sub TextBox_hiduke11_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke11.Enter
        line_y = 11

    End Sub

    Private Sub TextBox_hiduke12_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke12.Enter
        line_y = 12

    End Sub

    Private Sub TextBox_hiduke13_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke13.Enter
        line_y = 13

    End Sub

    Private Sub TextBox_hiduke14_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke14.Enter
        line_y = 14

    End Sub

    Private Sub TextBox_hiduke15_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke15.Enter
        line_y = 15

    End Sub

    Private Sub TextBox_hiduke16_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke16.Enter
        line_y = 16

    End Sub

    Private Sub TextBox_hiduke17_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke17.Enter
        line_y = 17

    End Sub

    Private Sub TextBox_hiduke18_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke18.Enter
        line_y = 18

    End Sub

    Private Sub TextBox_hiduke19_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke19.Enter
        line_y = 19

    End Sub

    Private Sub TextBox_hiduke20_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_hiduke20.Enter
        line_y = 20

    End Sub


    ''' <summary>
    ''' Shared Enter logic for the date column, with line_x = 1. textbox_hiduke_set runs before the
    ''' highlight. Focusing a row with an incomplete date therefore stores today's date and redraws
    ''' through syushi_hyouji straight away, before any picker is opened. The pink is applied after
    ''' that redraw.
    ''' </summary>
    Private Sub textbox_hiduke_enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Label_msg.Text = My.Resources.hiduke_msg
        line_x = 1
        textbox_hiduke_set()

        textbox_hiduke(line_y).BackColor = Color.LightPink

    End Sub

    ''' <summary>
    ''' Enter opens the date picker. As in the other columns, e.Handled is left unset.
    ''' </summary>
    Private Sub TextBox_hiduke_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = vbCr Then
            hiduke_show()
        End If
    End Sub


    ''' <summary>
    ''' A double click opens the same picker as the Enter key.
    ''' </summary>
    Private Sub TextBox_hiduke_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        hiduke_show()

    End Sub

    ''' <summary>
    ''' The date column has no store step of its own on Leave, unlike the amount columns. Within
    ''' this class, dates reach table_syushi only through textbox_hiduke_set. The seven calls below
    ''' appear in the same order in every editable column's Leave handler, so a change to the
    ''' sequence has to be repeated in each of them for the columns to stay consistent.
    ''' </summary>
    Private Sub TextBox_hiduke_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        yukou_gyoucheck()
        syushi_keisan()
        syushi_vs_set()
        syushi_kensu_set()
        syushi_block_set()
        syushi_hyouji()
        line_color()
    End Sub

    ''' <summary>
    ''' Opens the category picker for the focused row. The only check before opening is the
    ''' syushi_kensu_max bound. Unlike hiduke_show, no row values are copied into shared fields
    ''' first.
    ''' </summary>
    Private Sub syushikubun_show()
        Dim wrk1 As Integer
        wrk1 = line_y + hyouji_pointer - 1
        If wrk1 > syushi_kensu_max Then
            Exit Sub
        End If
        ' Modal and owned by this form. The dialog is disposed once ShowDialog returns.
        Dim myForm1 As New syushi_nyuryoku_syushikubun() '新しいインスタンスを作成する
        myForm1.ShowDialog(Me)
        myForm1.Dispose()
    End Sub
    ''' <summary>
    ''' Defaults the category (table column 7) of the focused row to the value in the row above. A
    ''' cell that reads as 0 through Val counts as unset. Example: row 5 is empty and row 4 holds
    ''' "3", so row 5 becomes "3". The raw string is copied, so an empty cell above stays empty.
    ''' </summary>
    Private Sub syushikubun_syokichi()
        Dim wrk_row As Integer = hyouji_pointer + line_y - 1
        If wrk_row > syushi_kensu_max Then
            Exit Sub
        End If
        If Val(table_syushi(wrk_row, 7)) = 0 Then
            ' Table row 1 has no row above it, so an unset category there is left as it is.
            If wrk_row <> 1 Then
                table_syushi(wrk_row, 7) = table_syushi(wrk_row - 1, 7)
            End If

        End If

        ' The grid is redrawn even when nothing was copied, so entering this column always
        ' refreshes the display for in-range rows.
        syushi_hyouji()
    End Sub
    ''' <summary>
    ''' Per-row Enter handler for the category column, storing display row 1.
    ''' </summary>
    Private Sub textbox_syushikubun1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textbox_syushikubun1.Enter
        line_y = 1
    End Sub
    Private Sub textbox_syushikubun2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun2.Enter
        line_y = 2
    End Sub
    Private Sub textbox_syushikubun3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun3.Enter
        line_y = 3
    End Sub
    Private Sub textbox_syushikubun4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun4.Enter
        line_y = 4
    End Sub
    Private Sub textbox_syushikubun5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun5.Enter
        line_y = 5
    End Sub
    Private Sub textbox_syushikubun6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun6.Enter
        line_y = 6
    End Sub
    Private Sub textbox_syushikubun7_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun7.Enter
        line_y = 7
    End Sub
    Private Sub textbox_syushikubun8_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun8.Enter
        line_y = 8
    End Sub
    Private Sub textbox_syushikubun9_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun9.Enter
        line_y = 9
    End Sub
    Private Sub textbox_syushikubun10_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun10.Enter
        line_y = 10
    End Sub
    Private Sub textbox_syushikubun11_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun11.Enter
        line_y = 11
    End Sub
    Private Sub textbox_syushikubun12_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun12.Enter
        line_y = 12
    End Sub
    Private Sub textbox_syushikubun13_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun13.Enter
        line_y = 13
    End Sub
    Private Sub textbox_syushikubun14_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun14.Enter
        line_y = 14
    End Sub
    Private Sub textbox_syushikubun15_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun15.Enter
        line_y = 15
    End Sub
    Private Sub textbox_syushikubun16_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun16.Enter
        line_y = 16
    End Sub
    Private Sub textbox_syushikubun17_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun17.Enter
        line_y = 17
    End Sub
    Private Sub textbox_syushikubun18_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun18.Enter
        line_y = 18
    End Sub
    Private Sub textbox_syushikubun19_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun19.Enter
        line_y = 19
    End Sub
    Private Sub textbox_syushikubun20_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun20.Enter
        line_y = 20
    End Sub
    ''' <summary>
    ''' Shared Enter logic for the category column, with line_x = 2. The row-above default is
    ''' applied and redrawn before the cell is painted pink, so the user sees the inherited value as
    ''' soon as the cell gains focus.
    ''' </summary>
    Private Sub textbox_syushikubun_enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Label_msg.Text = My.Resources.syushikubun_sentaku_msg
        line_x = 2
        syushikubun_syokichi()
        textbox_syushikubun(line_y).BackColor = Color.LightPink

    End Sub

    ''' <summary>
    ''' Enter opens the category picker for the row in line_y.
    ''' </summary>
    Private Sub textbox_syushikubun_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = vbCr Then
            syushikubun_show()
        End If
    End Sub
    ''' <summary>
    ''' A double click opens the same category picker.
    ''' </summary>
    Private Sub textbox_syushikubun_doubleclick(ByVal sender As Object, ByVal e As System.EventArgs)
        syushikubun_show()
    End Sub

    ''' <summary>
    ''' Same recalculation and redraw chain as the other editable columns, run after the category
    ''' may have been changed by the picker or by the row-above default.
    ''' </summary>
    Private Sub textbox_syushikubun_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        yukou_gyoucheck()
        syushi_keisan()
        syushi_vs_set()
        syushi_kensu_set()
        syushi_block_set()
        syushi_hyouji()
        line_color()
    End Sub

    ''' <summary>
    ''' Opens the store picker for the focused row, after the same syushi_kensu_max bound check used
    ''' by the other picker methods.
    ''' </summary>
    Private Sub mise_show()
        Dim wrk1 As Integer
        wrk1 = line_y + hyouji_pointer - 1
        If wrk1 > syushi_kensu_max Then
            Exit Sub
        End If
        ' Modal, owned by this form, and disposed after it closes.
        Dim myForm1 As New syushi_nyuryoku_mise() '新しいインスタンスを作成する
        myForm1.ShowDialog(Me)
        myForm1.Dispose()

    End Sub
    ''' <summary>
    ''' Defaults the store code (table column 8) from the row above, as the category default does.
    ''' Row 1 is skipped.
    ''' </summary>
    Private Sub mise_syokichi()
        Dim wrk_row As Integer = hyouji_pointer + line_y - 1
        If wrk_row > syushi_kensu_max Then
            Exit Sub
        End If
        ' Val's Double result is stored in an Integer before the zero test, so a fractional value
        ' such as 0.4 rounds to 0 and counts as unset. The category check compares the Double
        ' directly.
        Dim wrk1 As Integer = Val(table_syushi(wrk_row, 8))
        If wrk1 = 0 Then
            If wrk_row <> 1 Then
                table_syushi(wrk_row, 8) = table_syushi(wrk_row - 1, 8)
            End If
        End If


        ' Redraws whether or not a value was copied.
        syushi_hyouji()
    End Sub
    ''' <summary>
    ''' Per-row Enter handler for the store column, storing display row 1.
    ''' </summary>
    Private Sub textbox_mise1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mise1.Enter
        line_y = 1
    End Sub
    Private Sub textbox_mise2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mise2.Enter
        line_y = 2
    End Sub
    Private Sub textbox_mise3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mise3.Enter
        line_y = 3
    End Sub
    Private Sub textbox_mise4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mise4.Enter
        line_y = 4
    End Sub
    Private Sub textbox_mise5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mise5.Enter
        line_y = 5
    End Sub
    Private Sub textbox_mise6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mise6.Enter
        line_y = 6
    End Sub
    Private Sub textbox_mise7_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mise7.Enter
        line_y = 7
    End Sub
    Private Sub textbox_mise8_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mise8.Enter
        line_y = 8
    End Sub
    Private Sub textbox_mise9_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mise9.Enter
        line_y = 9
    End Sub
    Private Sub textbox_mise10_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mise10.Enter
        line_y = 10
    End Sub
    Private Sub textbox_mise11_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mise11.Enter
        line_y = 11
    End Sub
    Private Sub textbox_mise12_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mise12.Enter
        line_y = 12
    End Sub
    Private Sub textbox_mise13_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mise13.Enter
        line_y = 13
    End Sub
    Private Sub textbox_mise14_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mise14.Enter
        line_y = 14
    End Sub
    Private Sub textbox_mise15_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mise15.Enter
        line_y = 15
    End Sub
    Private Sub textbox_mise16_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mise16.Enter
        line_y = 16
    End Sub
    Private Sub textbox_mise17_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mise17.Enter
        line_y = 17
    End Sub
    Private Sub textbox_mise18_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mise18.Enter
        line_y = 18
    End Sub
    Private Sub textbox_mise19_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mise19.Enter
        line_y = 19
    End Sub
    Private Sub textbox_mise20_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mise20.Enter
        line_y = 20
    End Sub
    ''' <summary>
    ''' Shared Enter logic for the store column, with line_x = 3. The row-above default runs and
    ''' redraws before the highlight is applied.
    ''' </summary>
    Private Sub textbox_mise_enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Label_msg.Text = My.Resources.mise_sentaku_msg
        line_x = 3
        mise_syokichi()

        textbox_mise(line_y).BackColor = Color.LightPink

    End Sub
    ''' <summary>
    ''' Enter opens the store picker.
    ''' </summary>
    Private Sub textbox_mise_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = vbCr Then
            mise_show()
        End If
    End Sub
    ''' <summary>
    ''' A double click opens the same store picker.
    ''' </summary>
    Private Sub textbox_mise_doubleclick(ByVal sender As Object, ByVal e As System.EventArgs)
        mise_show()

    End Sub
    ''' <summary>
    ''' Same seven-step recalculation chain as the other editable columns.
    ''' </summary>
    Private Sub textbox_mise_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        yukou_gyoucheck()
        syushi_keisan()
        syushi_vs_set()
        syushi_kensu_set()
        syushi_block_set()
        syushi_hyouji()
        line_color()
    End Sub

    ''' <summary>
    ''' Opens the model picker for the focused row. Rows beyond syushi_kensu_max open nothing.
    ''' </summary>
    Private Sub kisyu_show()
        Dim wrk1 As Integer
        wrk1 = line_y + hyouji_pointer - 1
        If wrk1 > syushi_kensu_max Then
            Exit Sub
        End If
        ' Modal, owned by this form, and disposed once it returns.
        Dim myForm1 As New syushi_nyuryoku_kisyu() '新しいインスタンスを作成する
        myForm1.ShowDialog(Me)
        myForm1.Dispose()
    End Sub

    ''' <summary>
    ''' Defaults the model (table column 9) from the row above, using the same Val-is-zero test as
    ''' the category. Table row 1 keeps whatever it holds.
    ''' </summary>
    Private Sub kisyu_syokichi()
        Dim wrk_row As Integer = hyouji_pointer + line_y - 1
        If wrk_row > syushi_kensu_max Then
            Exit Sub
        End If
        If Val(table_syushi(wrk_row, 9)) = 0 Then
            If wrk_row <> 1 Then
                table_syushi(wrk_row, 9) = table_syushi(wrk_row - 1, 9)
            End If
        End If
        ' Redraws even when no value was copied.
        syushi_hyouji()
    End Sub
    ''' <summary>
    ''' Per-row Enter handler for the model column, storing display row 1.
    ''' </summary>
    Private Sub textbox_kisyu1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyu1.Enter
        line_y = 1
    End Sub
    Private Sub textbox_kisyu2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyu2.Enter
        line_y = 2
    End Sub
    Private Sub textbox_kisyu3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyu3.Enter
        line_y = 3
    End Sub
    Private Sub textbox_kisyu4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyu4.Enter
        line_y = 4
    End Sub
    Private Sub textbox_kisyu5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyu5.Enter
        line_y = 5
    End Sub
    Private Sub textbox_kisyu6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyu6.Enter
        line_y = 6
    End Sub
    Private Sub textbox_kisyu7_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyu7.Enter
        line_y = 7
    End Sub
    Private Sub textbox_kisyu8_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyu8.Enter
        line_y = 8
    End Sub
    Private Sub textbox_kisyu9_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyu9.Enter
        line_y = 9
    End Sub
    Private Sub textbox_kisyu10_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyu10.Enter
        line_y = 10
    End Sub
    Private Sub textbox_kisyu11_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyu11.Enter
        line_y = 11
    End Sub
    Private Sub textbox_kisyu12_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyu12.Enter
        line_y = 12
    End Sub
    Private Sub textbox_kisyu13_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyu13.Enter
        line_y = 13
    End Sub
    Private Sub textbox_kisyu14_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyu14.Enter
        line_y = 14
    End Sub
    Private Sub textbox_kisyu15_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyu15.Enter
        line_y = 15
    End Sub
    Private Sub textbox_kisyu16_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyu16.Enter
        line_y = 16
    End Sub
    Private Sub textbox_kisyu17_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyu17.Enter
        line_y = 17
    End Sub
    Private Sub textbox_kisyu18_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyu18.Enter
        line_y = 18
    End Sub
    Private Sub textbox_kisyu19_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyu19.Enter
        line_y = 19
    End Sub
    Private Sub textbox_kisyu20_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyu20.Enter
        line_y = 20
    End Sub
    ''' <summary>
    ''' Shared Enter logic for the model column, with line_x = 4. The default copy and redraw run
    ''' before the highlight is painted.
    ''' </summary>
    Private Sub textbox_kisyu_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Label_msg.Text = My.Resources.kisyu_sentaku_msg
        line_x = 4
        kisyu_syokichi()

        textbox_kisyu(line_y).BackColor = Color.LightPink

    End Sub
    ''' <summary>
    ''' Enter opens the model picker.
    ''' </summary>
    Private Sub textbox_kisyu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = vbCr Then
            kisyu_show()
        End If
    End Sub
    ''' <summary>
    ''' A double click opens the same model picker.
    ''' </summary>
    Private Sub textbox_kisyu_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        kisyu_show()
    End Sub
    ''' <summary>
    ''' Same recalculation and redraw chain as the other editable columns.
    ''' </summary>
    Private Sub textbox_kisyu_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        yukou_gyoucheck()
        syushi_keisan()
        syushi_vs_set()
        syushi_kensu_set()
        syushi_block_set()
        syushi_hyouji()
        line_color()
    End Sub

    ''' <summary>
    ''' Per-row Enter handler for the model-category column, storing display row 1.
    ''' </summary>
    Private Sub TextBox_kisyukubun1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun1.Enter
        line_y = 1
    End Sub
    Private Sub TextBox_kisyukubun2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun2.Enter
        line_y = 2
    End Sub
    Private Sub TextBox_kisyukubun3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun3.Enter
        line_y = 3
    End Sub
    Private Sub TextBox_kisyukubun4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun4.Enter
        line_y = 4
    End Sub
    Private Sub TextBox_kisyukubun5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun5.Enter
        line_y = 5
    End Sub
    Private Sub TextBox_kisyukubun6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun6.Enter
        line_y = 6
    End Sub
    Private Sub TextBox_kisyukubun7_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun7.Enter
        line_y = 7
    End Sub
    Private Sub TextBox_kisyukubun8_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun8.Enter
        line_y = 8
    End Sub
    Private Sub TextBox_kisyukubun9_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun9.Enter
        line_y = 9
    End Sub
    Private Sub TextBox_kisyukubun10_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun10.Enter
        line_y = 10
    End Sub
    Private Sub TextBox_kisyukubun11_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun11.Enter
        line_y = 11
    End Sub
    Private Sub TextBox_kisyukubun12_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun12.Enter
        line_y = 12
    End Sub
    Private Sub TextBox_kisyukubun13_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun13.Enter
        line_y = 13
    End Sub
    Private Sub TextBox_kisyukubun14_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun14.Enter
        line_y = 14
    End Sub
    Private Sub TextBox_kisyukubun15_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun15.Enter
        line_y = 15
    End Sub
    Private Sub TextBox_kisyukubun16_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun16.Enter
        line_y = 16
    End Sub
    Private Sub TextBox_kisyukubun17_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun17.Enter
        line_y = 17
    End Sub
    Private Sub TextBox_kisyukubun18_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun18.Enter
        line_y = 18
    End Sub
    Private Sub TextBox_kisyukubun19_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun19.Enter
        line_y = 19
    End Sub
    Private Sub TextBox_kisyukubun20_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun20.Enter
        line_y = 20
    End Sub

    ''' <summary>
    ''' Shared Enter logic for the model-category column, with line_x = 13. It has no picker, no
    ''' default copy and no table write, only a fixed hint and the highlight.
    ''' </summary>
    Private Sub TextBox_kisyukubun_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Label_msg.Text = "機種区分表示"
        line_x = 13
        textbox_kisyukubun(line_y).BackColor = Color.LightPink
    End Sub

    ''' <summary>
    ''' Nothing is stored from this column, so Leave only calls line_color and skips the
    ''' recalculation chain.
    ''' </summary>
    Private Sub TextBox_kisyukubun_leave(ByVal sender As Object, ByVal e As System.EventArgs)
        line_color()
    End Sub

    ''' <summary>
    ''' Validates and stores the investment amount for the focused row in table column 17.
    ''' input_err_flg ends as 0 on success and 1 on rejection, for code elsewhere to read. Rows past
    ''' syushi_kensu_max return before the flag is reset.
    ''' </summary>
    Private Sub shisyutsu_set_leave()
        Dim wrk1 As Integer = hyouji_pointer + line_y - 1
        If wrk1 > syushi_kensu_max Then
            Exit Sub
        End If
        Dim wrk_idx As Integer
        wrk_idx = 0
        ' The flag is cleared before each check, so a rejection from an earlier Leave does not
        ' carry over.
        input_err_flg = 0
        Dim wrk_str As String = textbox_shisyutsu(line_y).Text
        ' suji_check receives the text and wrk_idx, and any nonzero wrk_idx afterwards is treated
        ' as invalid input.
        Call suji_check(wrk_str, wrk_idx)
        If wrk_idx <> 0 Then
            msgbox_title = My.Resources.title_msg + My.Resources.syushi_nyuryoku_title_msg
            msgbox_msg = "投資を正しく入力してください。" + vbCr + "数値以外入力できません。"
            ' The message box is placed from the form's screen position plus the box's offset
            ' within its container, so it appears near the rejected field.
            msgbox_x = Me.Left + textbox_shisyutsu(line_y).Location.X
            msgbox_y = Me.Top + textbox_shisyutsu(line_y).Location.Y
            msgbox_width = 300
            msgbox_height = 150
            Dim myForm1 As New msgbox_okonly() '新しいインスタンスを作成する
            myForm1.ShowDialog(Me)
            myForm1.Dispose()
            input_err_flg = 1
            ' The text saved on Enter (wrk_input_shisyutsu) is put back and focus returns to the
            ' box. The rejected text is discarded, and the table cell keeps its previous value
            ' because the store below is skipped.
            textbox_shisyutsu(line_y).Text = wrk_input_shisyutsu
            textbox_shisyutsu(line_y).Select()
            Exit Sub
        End If
        ' The text is stored as entered, not as a parsed number. Any conversion is left to the
        ' code that reads column 17.
        table_syushi(wrk1, 17) = textbox_shisyutsu(line_y).Text
    End Sub

    ''' <summary>
    ''' Per-row Enter handler for the investment column, storing display row 1.
    ''' </summary>
    Private Sub TextBox_shisyutsu1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_shisyutsu1.Enter
        line_y = 1
    End Sub
    Private Sub TextBox_shisyutsu2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_shisyutsu2.Enter
        line_y = 2
    End Sub
    Private Sub TextBox_shisyutsu3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_shisyutsu3.Enter
        line_y = 3
    End Sub
    Private Sub TextBox_shisyutsu4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_shisyutsu4.Enter
        line_y = 4
    End Sub
    Private Sub TextBox_shisyutsu5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_shisyutsu5.Enter
        line_y = 5
    End Sub
    Private Sub TextBox_shisyutsu6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_shisyutsu6.Enter
        line_y = 6
    End Sub
    Private Sub TextBox_shisyutsu7_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_shisyutsu7.Enter
        line_y = 7
    End Sub
    Private Sub TextBox_shisyutsu8_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_shisyutsu8.Enter
        line_y = 8
    End Sub
    Private Sub TextBox_shisyutsu9_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_shisyutsu9.Enter
        line_y = 9
    End Sub
    Private Sub TextBox_shisyutsu10_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_shisyutsu10.Enter
        line_y = 10
    End Sub
    Private Sub TextBox_shisyutsu11_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_shisyutsu11.Enter
        line_y = 11
    End Sub
    Private Sub TextBox_shisyutsu12_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_shisyutsu12.Enter
        line_y = 12
    End Sub
    Private Sub TextBox_shisyutsu13_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_shisyutsu13.Enter
        line_y = 13
    End Sub
    Private Sub TextBox_shisyutsu14_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_shisyutsu14.Enter
        line_y = 14
    End Sub
    Private Sub TextBox_shisyutsu15_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_shisyutsu15.Enter
        line_y = 15
    End Sub
    Private Sub TextBox_shisyutsu16_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_shisyutsu16.Enter
        line_y = 16
    End Sub
    Private Sub TextBox_shisyutsu17_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_shisyutsu17.Enter
        line_y = 17
    End Sub
    Private Sub TextBox_shisyutsu18_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_shisyutsu18.Enter
        line_y = 18
    End Sub
    Private Sub TextBox_shisyutsu19_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_shisyutsu19.Enter
        line_y = 19
    End Sub
    Private Sub TextBox_shisyutsu20_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_shisyutsu20.Enter
        line_y = 20
    End Sub

    ''' <summary>
    ''' Shared Enter logic for the investment column, with line_x = 7. The current text is saved in
    ''' wrk_input_shisyutsu so that a rejected edit can be rolled back on Leave. The saved value
    ''' must be captured here, before the user types.
    ''' </summary>
    Private Sub TextBox_shisyutsu_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Label_msg.Text = My.Resources.shisyutsu_msg
        line_x = 7
        wrk_input_shisyutsu = textbox_shisyutsu(line_y).Text
        textbox_shisyutsu(line_y).BackColor = Color.LightPink
    End Sub
    ''' <summary>
    ''' The key event is handed to enter_cancel. Unlike the picker columns, Enter opens no dialog
    ''' here.
    ''' </summary>
    Private Sub TextBox_shisyutsu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Call enter_cancel(e)
    End Sub
    ''' <summary>
    ''' Validation runs first, so the chain below sees the freshly stored amount. After a rejection
    ''' the chain still runs, using the cell's earlier value.
    ''' </summary>
    Private Sub TextBox_shisyutsu_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Call shisyutsu_set_leave()
        yukou_gyoucheck()
        syushi_keisan()
        syushi_vs_set()
        syushi_kensu_set()
        syushi_block_set()
        syushi_hyouji()
        line_color()
    End Sub
    ''' <summary>
    ''' Validates and stores the recovery amount in table column 18. It mirrors the investment
    ''' version, but saves to and restores from wrk_input_syunyu and uses its own error text.
    ''' </summary>
    Private Sub syunyu_set_leave()
        Dim wrk1 As Integer = hyouji_pointer + line_y - 1
        If wrk1 > syushi_kensu_max Then
            Exit Sub
        End If
        Dim wrk_idx As Integer
        wrk_idx = 0
        ' The flag is reset here as well, so only the latest check decides input_err_flg.
        input_err_flg = 0
        Dim wrk_str As String = textbox_syunyu(line_y).Text
        ' A nonzero wrk_idx after suji_check rejects the input.
        Call suji_check(wrk_str, wrk_idx)
        If wrk_idx <> 0 Then
            msgbox_title = My.Resources.title_msg + My.Resources.syushi_nyuryoku_title_msg
            msgbox_msg = "回収を正しく入力してください。" + vbCr + "数値以外入力できません。"
            msgbox_x = Me.Left + textbox_syunyu(line_y).Location.X
            msgbox_y = Me.Top + textbox_syunyu(line_y).Location.Y
            msgbox_width = 300
            msgbox_height = 150
            Dim myForm1 As New msgbox_okonly() '新しいインスタンスを作成する
            myForm1.ShowDialog(Me)
            myForm1.Dispose()
            input_err_flg = 1
            ' The rejected text is replaced with the value captured on Enter, and focus returns to
            ' the box. Column 18 is left unchanged.
            textbox_syunyu(line_y).Text = wrk_input_syunyu
            textbox_syunyu(line_y).Select()
            Exit Sub
        End If
        ' The raw text is stored once suji_check has accepted it.
        table_syushi(wrk1, 18) = textbox_syunyu(line_y).Text

    End Sub
    ''' <summary>
    ''' Per-row Enter handler for the recovery column, storing display row 1.
    ''' </summary>
    Private Sub TextBox_syunyu1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syunyu1.Enter
        line_y = 1
    End Sub
    Private Sub TextBox_syunyu2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syunyu2.Enter
        line_y = 2
    End Sub
    Private Sub TextBox_syunyu3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syunyu3.Enter
        line_y = 3
    End Sub
    Private Sub TextBox_syunyu4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syunyu4.Enter
        line_y = 4
    End Sub
    Private Sub TextBox_syunyu5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syunyu5.Enter
        line_y = 5
    End Sub
    Private Sub TextBox_syunyu6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syunyu6.Enter
        line_y = 6
    End Sub
    Private Sub TextBox_syunyu7_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syunyu7.Enter
        line_y = 7
    End Sub
    Private Sub TextBox_syunyu8_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syunyu8.Enter
        line_y = 8
    End Sub
    Private Sub TextBox_syunyu9_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syunyu9.Enter
        line_y = 9
    End Sub
    Private Sub TextBox_syunyu10_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syunyu10.Enter
        line_y = 10
    End Sub
    Private Sub TextBox_syunyu11_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syunyu11.Enter
        line_y = 11
    End Sub
    Private Sub TextBox_syunyu12_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syunyu12.Enter
        line_y = 12
    End Sub
    Private Sub TextBox_syunyu13_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syunyu13.Enter
        line_y = 13
    End Sub
    Private Sub TextBox_syunyu14_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syunyu14.Enter
        line_y = 14
    End Sub
    Private Sub TextBox_syunyu15_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syunyu15.Enter
        line_y = 15
    End Sub
    Private Sub TextBox_syunyu16_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syunyu16.Enter
        line_y = 16
    End Sub
    Private Sub TextBox_syunyu17_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syunyu17.Enter
        line_y = 17
    End Sub
    Private Sub TextBox_syunyu18_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syunyu18.Enter
        line_y = 18
    End Sub
    Private Sub TextBox_syunyu19_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syunyu19.Enter
        line_y = 19
    End Sub
    Private Sub TextBox_syunyu20_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syunyu20.Enter
        line_y = 20
    End Sub

    ''' <summary>
    ''' Shared Enter logic for the recovery column, with line_x = 8. It saves the pre-edit text in
    ''' wrk_input_syunyu for rollback if validation fails on Leave.
    ''' </summary>
    Private Sub TextBox_syunyu_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Label_msg.Text = My.Resources.syunyu_msg
        line_x = 8
        wrk_input_syunyu = textbox_syunyu(line_y).Text
        textbox_syunyu(line_y).BackColor = Color.LightPink
    End Sub
    ''' <summary>
    ''' Key handling goes to enter_cancel, as in the investment column.
    ''' </summary>
    Private Sub TextBox_syunyu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Call enter_cancel(e)
    End Sub
    ''' <summary>
    ''' Validate and store first, then the same seven-step chain, which still runs when the input
    ''' was rejected.
    ''' </summary>
    Private Sub TextBox_syunyu_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Call syunyu_set_leave()
        yukou_gyoucheck()
        syushi_keisan()
        syushi_vs_set()
        syushi_kensu_set()
        syushi_block_set()
        syushi_hyouji()
        line_color()
    End Sub
    ''' <summary>
    ''' Per-row Enter handler for the balance column, storing display row 1.
    ''' </summary>
    Private Sub TextBox_syushi1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushi1.Enter
        line_y = 1
    End Sub
    Private Sub TextBox_syushi2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushi2.Enter
        line_y = 2
    End Sub
    Private Sub TextBox_syushi3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushi3.Enter
        line_y = 3
    End Sub
    Private Sub TextBox_syushi4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushi4.Enter
        line_y = 4
    End Sub
    Private Sub TextBox_syushi5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushi5.Enter
        line_y = 5
    End Sub
    Private Sub TextBox_syushi6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushi6.Enter
        line_y = 6
    End Sub
    Private Sub TextBox_syushi7_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushi7.Enter
        line_y = 7
    End Sub
    Private Sub TextBox_syushi8_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushi8.Enter
        line_y = 8
    End Sub
    Private Sub TextBox_syushi9_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushi9.Enter
        line_y = 9
    End Sub
    Private Sub TextBox_syushi10_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushi10.Enter
        line_y = 10
    End Sub
    Private Sub TextBox_syushi11_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushi11.Enter
        line_y = 11
    End Sub
    Private Sub TextBox_syushi12_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushi12.Enter
        line_y = 12
    End Sub
    Private Sub TextBox_syushi13_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushi13.Enter
        line_y = 13
    End Sub
    Private Sub TextBox_syushi14_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushi14.Enter
        line_y = 14
    End Sub
    Private Sub TextBox_syushi15_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushi15.Enter
        line_y = 15
    End Sub
    Private Sub TextBox_syushi16_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushi16.Enter
        line_y = 16
    End Sub
    Private Sub TextBox_syushi17_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushi17.Enter
        line_y = 17
    End Sub
    Private Sub TextBox_syushi18_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushi18.Enter
        line_y = 18
    End Sub
    Private Sub TextBox_syushi19_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushi19.Enter
        line_y = 19
    End Sub
    Private Sub TextBox_syushi20_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushi20.Enter
        line_y = 20
    End Sub

    ''' <summary>
    ''' Shared Enter logic for the display-only balance column, with line_x = 14. It sets a fixed
    ''' hint and the highlight, and writes nothing to the table.
    ''' </summary>
    Private Sub TextBox_syushi_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Label_msg.Text = "収支表示"
        line_x = 14
        textbox_syushi(line_y).BackColor = Color.LightPink
    End Sub

    ''' <summary>
    ''' Because the balance is not edited here, Leave only calls line_color.
    ''' </summary>
    Private Sub TextBox_syushi_leave(ByVal sender As Object, ByVal e As System.EventArgs)
        line_color()
    End Sub

    ''' <summary>
    ''' Stores display row 1 when the first box of the daibangou column gains focus, like the other
    ''' per-row handlers.
    ''' </summary>
    Private Sub TextBox_daibangou1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_daibangou1.Enter
        line_y = 1
    End Sub


End Class
