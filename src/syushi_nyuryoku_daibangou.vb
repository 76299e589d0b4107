''' <summary>
''' A pick-list popup that shows entries of syushi_nyuryoku.table_daibangou2 ten at a time and
''' writes the chosen one back into the caller's row textbox
''' syushi_nyuryoku.textbox_daibangou(syushi_nyuryoku.line_y). Load builds the textbox array, wires
''' the shared handlers, scrolls so the caller's current value sits in the first row, and fills the
''' rows. daibangou_hyoji_pointer is the shared scroll offset: daibangou_hyouji and
''' daibangou_sentaku both map row r to table index r + pointer - 2, so at pointer 1 row 1 shows
''' index 0, the "未確定" placeholder. The scrollbar moves the pointer, focus sets line_y, and a click
''' or Enter on a filled row commits the entry and closes the form.
''' </summary>
Public Class syushi_nyuryoku_daibangou
    '----------------------------------------------------------------------
    Public textbox_daibangou() As TextBox


    ''' <summary>
    ''' Row of this form (1 to 10) that has focus, or 0 while the scrollbar has focus. It is
    ''' separate from syushi_nyuryoku.line_y, which is the caller's row being edited.
    ''' </summary>
    Dim line_y As Integer
    '----------------------------------------------------------------------
    Dim daibangou_hyoji_pointer As Integer

    '----------------------------------------------------------------------
    Private Sub syushi_nyuryoku_daibangou_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim closefrom = e.CloseReason
    End Sub
    Private Sub syushi_nyuryoku_daibangou_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'ダブルバッファを有効にする
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        ' Positions the popup by adding the caller row textbox's Location to the caller form's Top
        ' and Left, so it opens near the field it edits.
        Me.Top = syushi_nyuryoku.Top + syushi_nyuryoku.textbox_daibangou(syushi_nyuryoku.line_y).Location.Y
        Me.Left = syushi_nyuryoku.Left + syushi_nyuryoku.textbox_daibangou(syushi_nyuryoku.line_y).Location.X

        ' Index 0 is left unused so array indexes match row numbers 1 to 10 and the values of
        ' line_y.
        ReDim textbox_daibangou(10)
        textbox_daibangou(1) = TextBox_daibangou1
        textbox_daibangou(2) = TextBox_daibangou2
        textbox_daibangou(3) = TextBox_daibangou3
        textbox_daibangou(4) = TextBox_daibangou4
        textbox_daibangou(5) = TextBox_daibangou5
        textbox_daibangou(6) = TextBox_daibangou6
        textbox_daibangou(7) = TextBox_daibangou7
        textbox_daibangou(8) = TextBox_daibangou8
        textbox_daibangou(9) = TextBox_daibangou9
        textbox_daibangou(10) = TextBox_daibangou10

        '----------------------------------------------------------------------
        For f As Integer = 1 To 10
            ' The per-row Enter handlers declared with Handles were attached when the controls
            ' were created, so they run before these shared ones and set line_y before
            ' TextBox_daibangou_Enter repaints the highlight.
            AddHandler textbox_daibangou(f).Enter, AddressOf TextBox_daibangou_Enter
            AddHandler textbox_daibangou(f).KeyPress, AddressOf TextBox_daibangou_KeyPress
            AddHandler textbox_daibangou(f).Leave, AddressOf TextBox_daibangou_Leave
            AddHandler textbox_daibangou(f).Click, AddressOf TextBox_daibangou_Click
            AddHandler textbox_daibangou(f).KeyDown, AddressOf TextBox_daibangou_keydown
        Next
        '----------------------------------------------------------------------
        For f As Integer = 1 To 10
            ' Tab moves down the rows in order and then reaches the scrollbar.
            textbox_daibangou(f).TabIndex = f
        Next
        VScrollBar_kensu.TabIndex = 11
        '----------------------------------------------------------------------
        syushi_nyuryoku.daibangou_set()
        ' Slot 0 is filled after daibangou_set so the first position offers a way to clear the
        ' caller's field; daibangou_sentaku writes an empty string for it.
        syushi_nyuryoku.table_daibangou2(0) = "未確定"
        daibangou_hyoji_pointer = 1
        ' Searches entries 1 to daibangou2_cnt for the caller's current text. A match at cnt sets
        ' the pointer to cnt + 1, which puts that entry in row 1 (1 + cnt + 1 - 2 = cnt). With no
        ' match the pointer stays 1, so the placeholder is shown first.
        For cnt As Integer = 1 To syushi_nyuryoku.daibangou2_cnt
            If syushi_nyuryoku.textbox_daibangou(syushi_nyuryoku.line_y).Text = syushi_nyuryoku.table_daibangou2(cnt) Then
                daibangou_hyoji_pointer = cnt + 1
                ' Raising the loop variable to its limit ends the loop after this pass, so the
                ' first match wins.
                cnt = syushi_nyuryoku.daibangou2_cnt
            End If
        Next
        daibangou_hyouji()
        VScrollBar_kensu.Maximum = syushi_nyuryoku.daibangou2_cnt + 9
        ' Value is pointer - 1, the inverse of the ValueChanged mapping, so a change event
        ' recomputes the same pointer and redraws the rows.
        VScrollBar_kensu.Value = daibangou_hyoji_pointer - 1
        '----------------------------------------------------------------------

        textbox_daibangou(1).Select()
    End Sub

    Private Sub TextBox_daibangou_Click(sender As Object, e As EventArgs)
        daibangou_sentaku()
    End Sub
    Private Sub TextBox_daibangou_KeyPress(sender As Object, e As KeyPressEventArgs)
        If e.KeyChar = vbCr Then
            daibangou_sentaku()
        End If
    End Sub
    Private Sub daibangou_sentaku()
        ' Uses the same row-to-index mapping as daibangou_hyouji; for example, pointer 3 and row 2
        ' select index 3. Indexes past daibangou2_cnt belong to blank rows, so clicking one leaves
        ' the form open.
        Dim wk_sel_no As Integer = line_y + daibangou_hyoji_pointer - 2
        If wk_sel_no <= syushi_nyuryoku.daibangou2_cnt Then
            ' Index 0 is the placeholder row, which clears the caller's field instead of copying
            ' the placeholder text.
            If wk_sel_no + 1 = 1 Then
                syushi_nyuryoku.textbox_daibangou(syushi_nyuryoku.line_y).Text = ""
            Else
                syushi_nyuryoku.textbox_daibangou(syushi_nyuryoku.line_y).Text = syushi_nyuryoku.table_daibangou2(wk_sel_no)
            End If
            Me.Close()
        End If
    End Sub
    Private Sub TextBox_daibangou_keydown(sender As Object, e As KeyEventArgs)
    End Sub

    Private Sub TextBox_daibangou_Leave(sender As Object, e As EventArgs)
    End Sub
    Private Sub TextBox_daibangou_Enter(sender As Object, e As EventArgs)
        line_color()
    End Sub

    Private Sub TextBox_daibangou1_Enter(sender As Object, e As EventArgs) Handles TextBox_daibangou1.Enter
        line_y = 1
    End Sub
    Private Sub TextBox_daibangou2_Enter(sender As Object, e As EventArgs) Handles TextBox_daibangou2.Enter
        line_y = 2
    End Sub
    Private Sub TextBox_daibangou3_Enter(sender As Object, e As EventArgs) Handles TextBox_daibangou3.Enter
        line_y = 3
    End Sub
    Private Sub TextBox_daibangou4_Enter(sender As Object, e As EventArgs) Handles TextBox_daibangou4.Enter
        line_y = 4
    End Sub
    Private Sub TextBox_daibangou5_Enter(sender As Object, e As EventArgs) Handles TextBox_daibangou5.Enter
        line_y = 5
    End Sub
    Private Sub TextBox_daibangou6_Enter(sender As Object, e As EventArgs) Handles TextBox_daibangou6.Enter
        line_y = 6
    End Sub
    Private Sub TextBox_daibangou7_Enter(sender As Object, e As EventArgs) Handles TextBox_daibangou7.Enter
        line_y = 7
    End Sub
    Private Sub TextBox_daibangou8_Enter(sender As Object, e As EventArgs) Handles TextBox_daibangou8.Enter
        line_y = 8
    End Sub
    Private Sub TextBox_daibangou9_Enter(sender As Object, e As EventArgs) Handles TextBox_daibangou9.Enter
        line_y = 9
    End Sub
    Private Sub TextBox_daibangou10_Enter(sender As Object, e As EventArgs) Handles TextBox_daibangou10.Enter
        line_y = 10
    End Sub
    Private Sub VScrollBar_kensu_Enter(sender As Object, e As EventArgs) Handles VScrollBar_kensu.Enter
        ' Zero matches no row, so line_color clears every highlight while the scrollbar has focus.
        line_y = 0
        line_color()
    End Sub


    Private Sub VScrollBar_kensu_ValueChanged(sender As Object, e As EventArgs) Handles VScrollBar_kensu.ValueChanged

        ' Value 0 gives pointer 1, which starts the rows at index 0.
        daibangou_hyoji_pointer = VScrollBar_kensu.Value + 1

        daibangou_hyouji()
    End Sub
    Private Sub VScrollBar_kensu_Leave(sender As Object, e As EventArgs) Handles VScrollBar_kensu.Leave
    End Sub

    '----------------------------------------------------------------------
    Private Sub daibangou_hyouji()
        For cnt2 As Integer = 1 To 10
            ' For example, pointer 1 puts index 0 in row 1 and index 9 in row 10. Indexes above
            ' daibangou2_cnt show as blank.
            Dim wk_sel_no As Integer = cnt2 + daibangou_hyoji_pointer - 2
            If wk_sel_no <= syushi_nyuryoku.daibangou2_cnt Then
                textbox_daibangou(cnt2).Text = syushi_nyuryoku.table_daibangou2(wk_sel_no)
            Else
                textbox_daibangou(cnt2).Text = ""
            End If
        Next
    End Sub
    '----------------------------------------------------------------------
    Private Sub line_color()
        ' Colors only the focused row pink and resets the other rows to the window color.
        For cnt As Integer = 1 To 10
            If cnt = line_y Then
                textbox_daibangou(cnt).BackColor = Color.Pink
            Else
                textbox_daibangou(cnt).BackColor = SystemColors.Window
            End If
        Next
    End Sub
    '----------------------------------------------------------------------
End Class
