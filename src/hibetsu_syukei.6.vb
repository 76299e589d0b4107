' Shows and checks the date range for the daily totals on this form. The start and end dates live
' in separate year, month and day fields. Two display routines turn these into text boxes showing
' the date, the weekday name and a weekday colour. Focusing a date box highlights it and shows a
' prompt. A double-click or the Enter key opens a modal date dialog. Before totalling,
' syukei_check packs both dates into yyyymmdd integers and rejects a start later than the end.
Partial Public Class hibetsu_syukei
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shades the even-numbered rows 2, 4, … 20 (ten rows) of every column array in light lavender
    ''' so alternate rows stand out.
    ''' </summary>
    Private Sub line_color()
        Dim i As Integer

        For i = 2 To 20 Step 2
            textbox_hiduke(i).BackColor = Color.FromArgb(224, 224, 255)
            textbox_shisyutsu(i).BackColor = Color.FromArgb(224, 224, 255)
            textbox_syunyu(i).BackColor = Color.FromArgb(224, 224, 255)
            textbox_syushi(i).BackColor = Color.FromArgb(224, 224, 255)
            textbox_kadoujikan_jikan(i).BackColor = Color.FromArgb(224, 224, 255)
            textbox_kadoujikan_fun(i).BackColor = Color.FromArgb(224, 224, 255)
            textbox_ruikeisyushi(i).BackColor = Color.FromArgb(224, 224, 255)
            textbox_warisu(i).BackColor = Color.FromArgb(224, 224, 255)
            textbox_jikyu(i).BackColor = Color.FromArgb(224, 224, 255)
        Next

    End Sub

    Public Sub start_hiduke_hyouji()
        Dim youbi_str As String
        Dim youbi_int As Integer
        Dim hiduke_int As Integer

        Try
            ' An impossible date such as 2023/02/30 makes CDate throw. The Catch then leaves the
            ' weekday blank and sets youbi_int to 0, so the text turns red as if it were a Sunday.
            Dim date1 As DateTime = CDate("#" & start_nen.ToString("0000") & "/" & start_tsuki.ToString("00") & "/" & start_hi.ToString("00") & "#")
            ' DayOfWeek runs from Sunday = 0 to Saturday = 6, so table_youbi is indexed in that
            ' order.
            youbi_str = syushi_nyuryoku.table_youbi(date1.DayOfWeek)
            youbi_int = date1.DayOfWeek
        Catch
            youbi_str = ""
            youbi_int = 0
        End Try

        ' Packs the date as yyyymmdd, e.g. 2024, 3, 5 gives 20240305. The "0000-00-00 " format
        ' then prints it as "2024-03-05 " before the weekday name.
        hiduke_int = start_nen * 10000 + start_tsuki * 100 + start_hi

        ' Sundays are shown in red, Saturdays in blue, and other days in the normal window text
        ' colour.
        Select Case youbi_int
            Case 0
                TextBox_start_hiduke.ForeColor = Color.Red
            Case 6
                TextBox_start_hiduke.ForeColor = Color.Blue
            Case Else
                TextBox_start_hiduke.ForeColor = SystemColors.WindowText
        End Select
        TextBox_start_hiduke.Text = hiduke_int.ToString("0000-00-00 ") & youbi_str
    End Sub

    ''' <summary>
    ''' Works the same way as start_hiduke_hyouji, but on the end date fields and text box.
    ''' </summary>
    Public Sub end_hiduke_hyouji()
        Dim youbi_str As String
        Dim youbi_int As Integer
        Dim hiduke_int As Integer

        Try
            Dim date1 As DateTime = CDate("#" & end_nen.ToString("0000") & "/" & end_tsuki.ToString("00") & "/" & end_hi.ToString("00") & "#")
            youbi_str = syushi_nyuryoku.table_youbi(date1.DayOfWeek)
            youbi_int = date1.DayOfWeek
        Catch
            youbi_str = ""
            youbi_int = 0
        End Try

        hiduke_int = end_nen * 10000 + end_tsuki * 100 + end_hi

        Select Case youbi_int
            Case 0
                TextBox_end_hiduke.ForeColor = Color.Red
            Case 6
                TextBox_end_hiduke.ForeColor = Color.Blue
            Case Else
                TextBox_end_hiduke.ForeColor = SystemColors.WindowText
        End Select
        TextBox_end_hiduke.Text = hiduke_int.ToString("0000-00-00 ") & youbi_str
    End Sub

    Private Sub TextBox_start_hiduke_Enter(sender As Object, e As EventArgs) Handles TextBox_start_hiduke.Enter
        Label_msg.Text = My.Resources.kaishihiduke_sentaku_msg
        TextBox_start_hiduke.BackColor = Color.LightPink
    End Sub

    Private Sub TextBox_start_hiduke_doubleClick(sender As Object, e As EventArgs) Handles TextBox_start_hiduke.DoubleClick
        hibetsu_syukei_start_hiduke_show()
    End Sub

    Private Sub TextBox_start_hiduke_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_start_hiduke.KeyPress
        ' Pressing Enter opens the same dialog as a double-click.
        If e.KeyChar = vbCr Then
            hibetsu_syukei_start_hiduke_show()
        End If
    End Sub

    Private Sub TextBox_start_hiduke_Leave(sender As Object, e As EventArgs) Handles TextBox_start_hiduke.Leave
        TextBox_start_hiduke.BackColor = SystemColors.Window
    End Sub

    Private Sub hibetsu_syukei_start_hiduke_show()
        Dim dlg As hibetsu_syukei_start_hiduke

        dlg = New hibetsu_syukei_start_hiduke
        ' The dialog is modal with this form as owner, so the code below waits until it closes. A
        ' form shown with ShowDialog is not disposed on close, hence the explicit Dispose.
        dlg.ShowDialog(Me)
        dlg.Dispose()
    End Sub

    Private Sub hibetsu_syukei_end_hiduke_show()
        Dim dlg As hibetsu_syukei_end_hiduke

        dlg = New hibetsu_syukei_end_hiduke
        dlg.ShowDialog(Me)
        dlg.Dispose()
    End Sub
    Private Sub TextBox_end_hiduke_Enter(sender As Object, e As EventArgs) Handles TextBox_end_hiduke.Enter
        Label_msg.Text = My.Resources.syuryouhiduke_sentaku_msg
        TextBox_end_hiduke.BackColor = Color.LightPink
    End Sub

    Private Sub TextBox_end_hiduke_doubleClick(sender As Object, e As EventArgs) Handles TextBox_end_hiduke.DoubleClick
        hibetsu_syukei_end_hiduke_show()
    End Sub

    Private Sub TextBox_end_hiduke_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_end_hiduke.KeyPress
        If e.KeyChar = vbCr Then
            hibetsu_syukei_end_hiduke_show()
        End If
    End Sub

    Private Sub TextBox_end_hiduke_Leave(sender As Object, e As EventArgs) Handles TextBox_end_hiduke.Leave
        TextBox_end_hiduke.BackColor = SystemColors.Window
    End Sub
    Private Sub hiduke_set()
        ' The month and day each fill a fixed two-digit slot, so comparing these integers gives
        ' chronological order.
        hiduke_start = start_nen * 10000 + start_tsuki * 100 + start_hi
        hiduke_end = end_nen * 10000 + end_tsuki * 100 + end_hi
    End Sub
    ''' <summary>
    ''' err_flg is only ever set to 1, never cleared, so the caller must reset it before the call.
    ''' Equal start and end dates pass the check.
    ''' </summary>
    Private Sub syukei_check(ByRef err_flg As Integer)
        hiduke_set()
        If hiduke_start > hiduke_end Then
            ' The title, text, position and size of the message are placed on syushi_nyuryoku
            ' before the OK-only dialog is created.
            With syushi_nyuryoku
                .msgbox_title = My.Resources.title_msg & "　日別集計"
                .msgbox_msg = My.Resources.hiduke_daisyouhikaku_check_msg
                .msgbox_x = Me.Left + 200
                .msgbox_y = Me.Top + 200
                .msgbox_width = 300
                .msgbox_height = 150
                .msgbox_no = 0
            End With
            Dim dlg As msgbox_okonly
            dlg = New msgbox_okonly
            dlg.ShowDialog(Me)
            dlg.Dispose()
            ' Moving focus back to the start date box also fires its Enter handler, which shows
            ' the start date prompt and highlights the box.
            TextBox_start_hiduke.Select()
            err_flg = 1
        End If
    End Sub
    Private Sub CheckBox_kimgakukansan_Enter(sender As Object, e As EventArgs) Handles CheckBox_genkinkansan.Enter
        ' The prompt explains the check box. Checked converts stored balls to yen at par;
        ' unchecked converts cash into balls or medals.
        Label_msg.Text = "チェックをすると貯玉を等価で円に換算、チェックをしないと現金を玉数か枚数に換算"
        CheckBox_genkinkansan.BackColor = Color.LightPink
    End Sub

    Private Sub CheckBox_kimgakukansan_Leave(sender As Object, e As EventArgs) Handles CheckBox_genkinkansan.Leave
        ' The background goes back to dark blue (0, 0, 64), not to the system window colour that
        ' the date boxes use.
        CheckBox_genkinkansan.BackColor = Color.FromArgb(0, 0, 64)
    End Sub
End Class
