''' <summary>
''' Pops up next to the parent input form so the user can pick an hour (0 to 23, or the unselected
''' entry) for the current row's column 15 of the parent's table. Load builds a 25-entry list, finds
''' the row's current value, and shows ten of the entries in text boxes starting at
''' jikan_hyoji_pointer. The scrollbar moves that start point. Clicking a box or pressing Enter in
''' it writes the entry to the parent's table, redraws the parent and closes this form.
''' </summary>
Public Class syushi_nyuryoku_kadoujikan_jikan
    Public textbox_jikan() As TextBox '時間テキストボックス群
    ''' <summary>
    ''' Focused box number from 1 to 10, or 0 while the scrollbar has focus.
    ''' </summary>
    Dim line_y As Integer '縦線座標
    ''' <summary>
    ''' Index in table_jikan shown by box 1; box i shows index i + jikan_hyoji_pointer - 1.
    ''' </summary>
    Dim jikan_hyoji_pointer As Integer
    ''' <summary>
    ''' Indexes 1 to 25 are used and index 0 stays empty.
    ''' </summary>
    Dim table_jikan(25) As String '表示時間の表

    Private Sub syushi_nyuryoku_kadoujikan_jikan_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub syushi_nyuryoku_kadoujikan_jikan_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i, t As Integer

        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        t = syushi_nyuryoku.line_y
        ' Places the popup using the parent's row number, but never a row beyond 12.
        If syushi_nyuryoku.line_y > 12 Then t = 12
        Me.Top = syushi_nyuryoku.Top + syushi_nyuryoku.textbox_kadoujikan_jikan(t).Location.Y
        Me.Left = syushi_nyuryoku.Left + syushi_nyuryoku.textbox_kadoujikan_jikan(t).Location.X

        ReDim textbox_jikan(10)
        textbox_jikan(1) = TextBox_jikan1
        textbox_jikan(2) = TextBox_jikan2
        textbox_jikan(3) = TextBox_jikan3
        textbox_jikan(4) = TextBox_jikan4
        textbox_jikan(5) = TextBox_jikan5
        textbox_jikan(6) = TextBox_jikan6
        textbox_jikan(7) = TextBox_jikan7
        textbox_jikan(8) = TextBox_jikan8
        textbox_jikan(9) = TextBox_jikan9
        textbox_jikan(10) = TextBox_jikan10
        ' Every box shares one set of handlers.
        For i = 1 To 10
            AddHandler textbox_jikan(i).Enter, New EventHandler(AddressOf Me.TextBox_jikan_Enter)
            AddHandler textbox_jikan(i).KeyPress, New KeyPressEventHandler(AddressOf Me.TextBox_jikan_KeyPress)
            AddHandler textbox_jikan(i).Leave, New EventHandler(AddressOf Me.TextBox_jikan_Leave)
            AddHandler textbox_jikan(i).Click, New EventHandler(AddressOf Me.TextBox_jikan_Click)
            AddHandler textbox_jikan(i).KeyDown, New KeyEventHandler(AddressOf Me.TextBox_jikan_keydown)
        Next i
        'ボタンにタブオーダー設定
        For i = 1 To 10
            textbox_jikan(i).TabIndex = i
        Next i
        VScrollBar_kensu.TabIndex = 11

        '拡張入力時間表作成
        table_jikan(1) = "未選択"
        ' Index 2 holds "0" and index 25 holds "23".
        For i = 0 To 23
            table_jikan(i + 2) = i.ToString("0")
        Next i

        jikan_hyoji_pointer = 1
        For i = 2 To 25
            ' Matches the row's stored text against the list. When nothing matches, such as an
            ' empty value, the pointer stays at 1.
            If syushi_nyuryoku.table_syushi(syushi_nyuryoku.hyouji_pointer + syushi_nyuryoku.line_y - 1, 15) = table_jikan(i) Then
                jikan_hyoji_pointer = i
                ' Setting the counter to 25 ends the loop at the first match.
                i = 25
            End If
        Next i

        jikan_hyouji()
        VScrollBar_kensu.Maximum = 25 + 8
        ' ValueChanged adds 1 back to the value, so the pointer keeps this value. It fires only if
        ' the value actually changes.
        VScrollBar_kensu.Value = jikan_hyoji_pointer - 1

        ' Entering box 1 sets line_y to 1 and highlights it.
        textbox_jikan(1).Select()
    End Sub

    Private Sub TextBox_jikan_Click(sender As Object, e As EventArgs)
        jikan_sentaku()

    End Sub

    Private Sub TextBox_jikan_KeyPress(sender As Object, e As KeyPressEventArgs)
        If e.KeyChar = vbCr Then
            jikan_sentaku()
        End If
    End Sub
    Private Sub jikan_sentaku()
        ' Index of the entry in the focused box. For example, with pointer 20, box 7 gives 26,
        ' which is beyond the list. That box is blank, so the click is ignored and the form stays
        ' open.
        If line_y - 1 + jikan_hyoji_pointer <= 25 Then
            Dim line_point As Integer
            line_point = syushi_nyuryoku.hyouji_pointer + syushi_nyuryoku.line_y - 1

            ' Index 1 is the unselected entry, so it clears the cell instead of storing its label.
            If line_y - 1 + jikan_hyoji_pointer = 1 Then
                syushi_nyuryoku.table_syushi(line_point, 15) = ""
            Else
                syushi_nyuryoku.table_syushi(line_point, 15) = table_jikan(line_y + jikan_hyoji_pointer - 1)
            End If

            ' Redraws the parent before closing so the new hour shows at once.
            syushi_nyuryoku.syushi_hyouji()
            Me.Close()
        End If
    End Sub

    Private Sub TextBox_jikan_keydown(sender As Object, e As KeyEventArgs)
    End Sub

    Private Sub TextBox_jikan_Leave(sender As Object, e As EventArgs)
    End Sub

    Private Sub TextBox_jikan_Enter(sender As Object, e As EventArgs)
        ' The per-box Handles handler is attached when the control is created, before Load adds
        ' this one, so line_y is already updated when the highlight is recomputed.
        line_color()
    End Sub
    Private Sub TextBox_jikan1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_jikan1.Enter
        line_y = 1
    End Sub
    Private Sub TextBox_jikan2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_jikan2.Enter
        line_y = 2
    End Sub
    Private Sub TextBox_jikan3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_jikan3.Enter
        line_y = 3
    End Sub
    Private Sub TextBox_jikan4_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_jikan4.Enter
        line_y = 4
    End Sub
    Private Sub TextBox_jikan5_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_jikan5.Enter
        line_y = 5
    End Sub
    Private Sub TextBox_jikan6_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_jikan6.Enter
        line_y = 6
    End Sub
    Private Sub TextBox_jikan7_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_jikan7.Enter
        line_y = 7
    End Sub
    Private Sub TextBox_jikan8_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_jikan8.Enter
        line_y = 8
    End Sub
    Private Sub TextBox_jikan9_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_jikan9.Enter
        line_y = 9
    End Sub
    Private Sub TextBox_jikan10_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_jikan10.Enter
        line_y = 10
    End Sub


    Private Sub VScrollBar_kensu_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles VScrollBar_kensu.Enter
        ' With line_y at 0, no box matches, so line_color clears every highlight.
        line_y = 0
        line_color()
    End Sub

    Private Sub VScrollBar_kensu_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VScrollBar_kensu.ValueChanged
        ' A scrollbar value of 0 shows the list from index 1.
        jikan_hyoji_pointer = VScrollBar_kensu.Value + 1
        jikan_hyouji()
    End Sub

    Private Sub VScrollBar_kensu_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles VScrollBar_kensu.Leave
    End Sub

    Private Sub jikan_hyouji()
        Dim i, t As Integer

        For i = 1 To 10
            t = i + jikan_hyoji_pointer - 1
            ' Boxes past index 25 are blanked. For example, pointer 20 fills boxes 1 to 6 with
            ' "18" to "23" and leaves boxes 7 to 10 empty.
            If t <= 25 Then
                textbox_jikan(i).Text = table_jikan(t)
            Else
                textbox_jikan(i).Text = ""
            End If
        Next i
    End Sub
    ''' <summary>
    ''' Paints only the box numbered line_y pink and resets the rest to the normal window color.
    ''' </summary>
    Private Sub line_color()
        Dim i As Integer

        For i = 1 To 10
            If i = line_y Then
                textbox_jikan(i).BackColor = Color.Pink
            Else
                textbox_jikan(i).BackColor = SystemColors.Window
            End If
        Next i
    End Sub
End Class
