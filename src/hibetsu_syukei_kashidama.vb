''' <summary>
''' Shows a popup list from which a ball rate is picked for hibetsu_syukei's rate box. Ten rows show
''' a scrolled window over entry 0, shown as "全件", followed by syushi_nyuryoku.table_kashidama.
''' Moving the scroll bar sets kashidama_hyoji_pointer, which is the entry in row 1 plus one, and
''' kashidama_hyouji then redraws all ten rows. Focus sets line_y, which line_color highlights. A
''' click or Enter on a row makes kashidama_sentaku turn line_y and the pointer into an entry, write
''' its text and index back to hibetsu_syukei, and close the form.
''' </summary>
Public Class hibetsu_syukei_kashidama
    Public textbox_kashidama() As System.Windows.Forms.TextBox
    Private line_y As Integer
    Private kashidama_hyoji_pointer As Integer

    Private Sub hibetsu_syukei_kashidama_Closing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Dim n As Long = e.CloseReason()

        Exit Sub

    End Sub

    Private Sub hibetsu_syukei_kashidama_Load(sender As Object, e As System.EventArgs) Handles Me.Load

        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        ' Puts the popup's corner at the owner form's position offset by its rate box location, so
        ' the popup opens over that box.
        Me.Top = (hibetsu_syukei.Top + hibetsu_syukei.TextBox_kashidama.Location.Y)
        Me.Left = (hibetsu_syukei.Left + hibetsu_syukei.TextBox_kashidama.Location.X)

        ' ReDim 10 gives slots 0 to 10, and slot 0 stays Nothing, so rows are numbered 1 to 10
        ' just as line_y and every loop expect.
        ReDim textbox_kashidama(10)
        textbox_kashidama(1) = TextBox_kashidama1
        textbox_kashidama(2) = TextBox_kashidama2
        textbox_kashidama(3) = TextBox_kashidama3
        textbox_kashidama(4) = TextBox_kashidama4
        textbox_kashidama(5) = TextBox_kashidama5
        textbox_kashidama(6) = TextBox_kashidama6
        textbox_kashidama(7) = TextBox_kashidama7
        textbox_kashidama(8) = TextBox_kashidama8
        textbox_kashidama(9) = TextBox_kashidama9
        textbox_kashidama(10) = TextBox_kashidama10

        For i As Integer = 1 To 10

            ' These handlers are added after the Handles-bound per-row Enter handlers were
            ' attached, so they run later and line_y already names the new row when line_color
            ' runs.
            AddHandler textbox_kashidama(i).Enter, AddressOf TextBox_kashidama_Enter
            AddHandler textbox_kashidama(i).KeyPress, AddressOf TextBox_kashidama_KeyPress
            AddHandler textbox_kashidama(i).Leave, AddressOf TextBox_kashidama_Leave
            AddHandler textbox_kashidama(i).Click, AddressOf TextBox_kashidama_Click
            AddHandler textbox_kashidama(i).KeyDown, AddressOf TextBox_kashidama_keydown

        Next

        For i As Integer = 1 To 10

            ' Tab walks rows 1 to 10 and then reaches the scroll bar.
            textbox_kashidama(i).TabIndex = i

        Next

        VScrollBar_kensu.TabIndex = 11


        ' Row 1 starts on the rate chosen last time, which sits at index kashidama_pointer of
        ' table_kashidama (0 is "全件").
        kashidama_hyoji_pointer = hibetsu_syukei.kashidama_pointer + 1

        ' A pointer left over from a longer list would put Value above Maximum, so the list then
        ' opens at "全件".
        If kashidama_hyoji_pointer - 1 > syushi_nyuryoku.kashidama_kensu Then

            kashidama_hyoji_pointer = 1

        End If

        kashidama_hyouji()

        ' If LargeChange is 10, the default, the highest reachable Value is Maximum - 9, which is
        ' the count. For example, 5 rates give Maximum 14 and Value 5, so pointer 6 shows entry 5
        ' in row 1.
        VScrollBar_kensu.Maximum = syushi_nyuryoku.kashidama_kensu + 9

        ' Maximum is set first because a Value above Maximum throws. Value is the entry shown in
        ' row 1.
        VScrollBar_kensu.Value = kashidama_hyoji_pointer - 1

        ' Focusing row 1 runs its Enter handlers, which set line_y to 1 and make that row pink.
        textbox_kashidama(1).Select()

    End Sub

    Private Sub TextBox_kashidama_Click(sender As Object, e As EventArgs)

        ' Clicking a row gives it focus before Click fires, so line_y already names that row.
        kashidama_sentaku()

    End Sub

    Private Sub TextBox_kashidama_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)

        ' vbCr is the character the Enter key produces.
        If e.KeyChar = vbCr Then

            kashidama_sentaku()

        End If

    End Sub

    Private Sub kashidama_sentaku()

        Dim kashidama As Integer

        ' Same row-to-index rule as kashidama_hyouji, so the chosen rate is the one the focused
        ' row shows.
        kashidama = line_y - 2 + kashidama_hyoji_pointer

        ' A blank row past the last rate fails this check, so nothing is written and the popup
        ' stays open. For example, Value 3 gives pointer 4, and row 2 then selects entry 4.
        If kashidama >= 0 And kashidama <= syushi_nyuryoku.kashidama_kensu Then

            If kashidama = 0 Then

                hibetsu_syukei.TextBox_kashidama.Text = "全件"

            Else

                hibetsu_syukei.TextBox_kashidama.Text = syushi_nyuryoku.table_kashidama(kashidama)

            End If

            ' The totals read table_kashidama(kashidama_pointer), so the index is stored, not the
            ' rate itself.
            hibetsu_syukei.kashidama_pointer = kashidama

            ' The form closes only after both the text and the index have been written back.
            Me.Close()

        End If

    End Sub

    Private Sub TextBox_kashidama_keydown(sender As Object, e As KeyEventArgs)

    End Sub

    Private Sub TextBox_kashidama_Leave(sender As Object, e As System.EventArgs)

    End Sub

    Private Sub TextBox_kashidama_Enter(sender As Object, e As System.EventArgs)


        line_color()


    End Sub

    Private Sub TextBox_kashidama1_Enter(sender As Object, e As System.EventArgs) Handles TextBox_kashidama1.Enter

        line_y = 1

    End Sub

    Private Sub TextBox_kashidama2_Enter(sender As Object, e As System.EventArgs) Handles TextBox_kashidama2.Enter

        line_y = 2

    End Sub

    Private Sub TextBox_kashidama3_Enter(sender As Object, e As System.EventArgs) Handles TextBox_kashidama3.Enter

        line_y = 3

    End Sub

    Private Sub TextBox_kashidama4_Enter(sender As Object, e As System.EventArgs) Handles TextBox_kashidama4.Enter

        line_y = 4

    End Sub

    Private Sub TextBox_kashidama5_Enter(sender As Object, e As System.EventArgs) Handles TextBox_kashidama5.Enter

        line_y = 5

    End Sub

    Private Sub TextBox_kashidama6_Enter(sender As Object, e As System.EventArgs) Handles TextBox_kashidama6.Enter

        line_y = 6

    End Sub

    Private Sub TextBox_kashidama7_Enter(sender As Object, e As System.EventArgs) Handles TextBox_kashidama7.Enter

        line_y = 7

    End Sub

    Private Sub TextBox_kashidama8_Enter(sender As Object, e As System.EventArgs) Handles TextBox_kashidama8.Enter

        line_y = 8

    End Sub

    Private Sub TextBox_kashidama9_Enter(sender As Object, e As System.EventArgs) Handles TextBox_kashidama9.Enter

        line_y = 9

    End Sub

    Private Sub TextBox_kashidama10_Enter(sender As Object, e As System.EventArgs) Handles TextBox_kashidama10.Enter

        line_y = 10

    End Sub

    Private Sub VScrollBar_kensu_Enter(sender As Object, e As System.EventArgs) Handles VScrollBar_kensu.Enter

        ' A line_y of 0 matches no row, so line_color clears every highlight while the scroll bar
        ' has focus.
        line_y = 0
        line_color()

    End Sub

    Private Sub VScrollBar_kensu_ValueChanged(sender As Object, e As System.EventArgs) Handles VScrollBar_kensu.ValueChanged

        ' The pointer is always Value + 1, so Value 0 puts entry 0 ("全件") in row 1.
        kashidama_hyoji_pointer = VScrollBar_kensu.Value + 1

        kashidama_hyouji()

    End Sub

    Private Sub VScrollBar_kensu_Leave(sender As Object, e As System.EventArgs) Handles VScrollBar_kensu.Leave

    End Sub

    Private Sub kashidama_hyouji()

        ' All ten rows are rewritten on each call. Row i shows entry i + pointer - 2, so pointer 1
        ' shows entries 0 to 9.
        For i As Integer = 1 To 10

            Dim kashidama As Integer

            kashidama = i + kashidama_hyoji_pointer - 2

            ' Index 0 is shown as "全件" without writing it into the shared table_kashidama.
            If kashidama = 0 Then

                textbox_kashidama(i).Text = "全件"

            ElseIf kashidama <= syushi_nyuryoku.kashidama_kensu Then

                ' The table already holds the "0.000" form, e.g. "4.000".
                textbox_kashidama(i).Text = syushi_nyuryoku.table_kashidama(kashidama)

            Else

                ' Rows past kashidama_kensu are cleared, so no text from an earlier scroll
                ' position is left behind.
                textbox_kashidama(i).Text = ""

            End If

        Next

    End Sub

    Private Sub line_color()

        For i As Integer = 1 To 10

            ' Only the focused row is pink, and every other row goes back to the window colour.
            If i = line_y Then

                textbox_kashidama(i).BackColor = Color.Pink

            Else

                textbox_kashidama(i).BackColor = SystemColors.Window

            End If

        Next

    End Sub

End Class
