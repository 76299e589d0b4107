''' <summary>
''' A pop-up picker for the mise column of the caller form syushi_nyuryoku. On load, it copies the
''' caller's entries whose column 54 is zero into a local list, behind a leading "未確定" placeholder.
''' It shows ten rows of that list at a time, scrolled by VScrollBar_kensu. Clicking a row, or
''' pressing Enter on it, writes the chosen code into column 8 of the caller's current syushi row,
''' refreshes the caller and closes. line_y (the focused row, 1 to 10) and mise_hyouji_pointer (the
''' list index shown in row 1) together decide which entry is chosen.
''' </summary>
Public Class syushi_nyuryoku_mise
    Public textbox_mise() As TextBox
    Dim line_y As Integer
    Dim mise_hyouji_pointer As Integer
    ''' <summary>
    ''' Column 1 holds the code and column 2 the display text. Index 1 is the blank placeholder, and
    ''' copied entries start at index 2.
    ''' </summary>
    Dim table_mise2(1001, 2) As String
    ''' <summary>
    ''' Count of used entries in table_mise2, including the placeholder, so it is at least 1.
    ''' </summary>
    Dim mise2_cnt As Integer
    Dim mise_touroku_flg As Integer = 0

    Private Sub syushi_nyuryoku_mise_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    End Sub


    Private Sub syushi_nyuryoku_mise_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '全てのコントロールのチラツキを抑える
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Dim line_y_save As Integer
        ' The vertical anchor row is capped at 12, so the form top never sits lower than the
        ' caller's row 12.
        line_y_save = syushi_nyuryoku.line_y
        If syushi_nyuryoku.line_y > 12 Then
            line_y_save = 12
        End If
        Me.Top = syushi_nyuryoku.Top + syushi_nyuryoku.textbox_mise(line_y_save).Location.Y
        Me.Left = syushi_nyuryoku.Left + syushi_nyuryoku.textbox_mise(syushi_nyuryoku.line_y).Location.X
        ReDim textbox_mise(10)
        textbox_mise(1) = TextBox_mise1
        textbox_mise(2) = TextBox_mise2
        textbox_mise(3) = TextBox_mise3
        textbox_mise(4) = TextBox_mise4
        textbox_mise(5) = TextBox_mise5
        textbox_mise(6) = TextBox_mise6
        textbox_mise(7) = TextBox_mise7
        textbox_mise(8) = TextBox_mise8
        textbox_mise(9) = TextBox_mise9
        textbox_mise(10) = TextBox_mise10
        ' The per-box Enter handlers declared with Handles are attached before these, so line_y is
        ' already updated when TextBox_mise_Enter repaints the highlight.
        For line_cnt As Integer = 1 To 10
            AddHandler textbox_mise(line_cnt).Enter, AddressOf TextBox_mise_Enter
            AddHandler textbox_mise(line_cnt).KeyPress, AddressOf Me.TextBox_mise_KeyPress
            AddHandler textbox_mise(line_cnt).Leave, AddressOf Me.TextBox_mise_Leave
            AddHandler textbox_mise(line_cnt).Click, AddressOf Me.TextBox_mise_Click
            AddHandler textbox_mise(line_cnt).KeyDown, AddressOf Me.TextBox_mise_keydown
        Next


        Dim cnt As Integer
        ' Tab walks the rows 1 to 10 in order, then moves to the scroll bar.
        For cnt = 1 To 10
            textbox_mise(cnt).TabIndex = cnt
        Next cnt
        VScrollBar_kensu.TabIndex = 11
        mise2_cnt = 1
        table_mise2(mise2_cnt, 2) = ""
        table_mise2(mise2_cnt, 1) = ""
        For cnt = 1 To 1000
            ' Only rows whose column 54 evaluates to zero are offered, and Val treats blank text
            ' as zero.
            If Val(syushi_nyuryoku.table_mise(cnt, 54)) = 0 Then
                mise2_cnt = mise2_cnt + 1
                table_mise2(mise2_cnt, 2) = syushi_nyuryoku.table_mise(cnt, 2)
                table_mise2(mise2_cnt, 1) = syushi_nyuryoku.table_mise(cnt, 1)
            End If
        Next cnt

        line_y = 1
        mise_hyouji_pointer = 1
        ' Preselects the entry whose code equals the current row's column 8. If several match, the
        ' last one wins; if none match, the list starts at the placeholder.
        For cnt = 1 To mise2_cnt
            If Val(syushi_nyuryoku.table_syushi(syushi_nyuryoku.hyouji_pointer + syushi_nyuryoku.line_y - 1, 8)) = Val(table_mise2(cnt, 1)) Then
                mise_hyouji_pointer = cnt
            End If
        Next cnt

        Call mise_hyouji()
        VScrollBar_kensu.Maximum = mise2_cnt + 8
        ' Assigning Value raises ValueChanged, which recomputes mise_hyouji_pointer as Value + 1
        ' and redraws the rows.
        VScrollBar_kensu.Value = mise_hyouji_pointer - 1
        textbox_mise(line_y).Select()
    End Sub

    Private Sub TextBox_mise_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Call line_color()
    End Sub
    Private Sub TextBox_mise_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Call mise_sentaku()
    End Sub
    Private Sub TextBox_mise_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = vbCr Then
            Call mise_sentaku()
        End If
    End Sub
    Private Sub mise_sentaku()
        Dim pointer As Integer
        ' The focused row maps to a list index. For example, row 3 with mise_hyouji_pointer 5
        ' picks entry 7.
        pointer = line_y - 1 + mise_hyouji_pointer
        ' A click on a blank row past the end of the list does nothing and leaves the form open.
        If pointer <= mise2_cnt Then
            If pointer = 1 Then   '未確定の場合
                ' Choosing the placeholder stores code "0".
                syushi_nyuryoku.table_syushi(syushi_nyuryoku.hyouji_pointer + syushi_nyuryoku.line_y - 1, 8) = "0"
            Else
                syushi_nyuryoku.table_syushi(syushi_nyuryoku.hyouji_pointer + syushi_nyuryoku.line_y - 1, 8) = table_mise2(pointer, 1)
            End If
            syushi_nyuryoku.syushi_hyouji()
            Me.Close()
        End If
    End Sub

    Private Sub TextBox_mise_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub TextBox_mise_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TextBox_mise1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_mise1.Enter
        line_y = 1
    End Sub
    Private Sub TextBox_mise2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_mise2.Enter
        line_y = 2
    End Sub
    Private Sub TextBox_mise3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_mise3.Enter
        line_y = 3
    End Sub
    Private Sub TextBox_mise4_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_mise4.Enter
        line_y = 4
    End Sub
    Private Sub TextBox_mise5_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_mise5.Enter
        line_y = 5
    End Sub
    Private Sub TextBox_mise6_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_mise6.Enter
        line_y = 6
    End Sub
    Private Sub TextBox_mise7_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_mise7.Enter
        line_y = 7
    End Sub
    Private Sub TextBox_mise8_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_mise8.Enter
        line_y = 8
    End Sub
    Private Sub TextBox_mise9_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_mise9.Enter
        line_y = 9
    End Sub
    Private Sub TextBox_mise10_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_mise10.Enter
        line_y = 10
    End Sub

    Private Sub line_color()
        Dim cnt As Integer
        For cnt = 1 To 10
            If cnt = line_y Then
                textbox_mise(cnt).BackColor = Color.Pink
            Else
                textbox_mise(cnt).BackColor = SystemColors.Window
            End If
        Next cnt
    End Sub

    Private Sub VScrollBar_kensu_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VScrollBar_kensu.Enter
        'ライン色を消し
        line_y = 0
        Call line_color()
    End Sub
    Private Sub VScrollBar_kensu_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VScrollBar_kensu.ValueChanged
        ' Scroll value 0 puts entry 1 in the top row, so entry n is shown there at value n - 1.
        mise_hyouji_pointer = VScrollBar_kensu.Value + 1
        Call mise_hyouji()
    End Sub
    Private Sub VScrollBar_kensu_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VScrollBar_kensu.Leave
    End Sub
    Private Sub mise_hyouji()
        Dim point As Integer
        Dim line_cnt As Integer
        For line_cnt = 1 To 10
            ' Row line_cnt shows entry line_cnt + mise_hyouji_pointer - 1. Rows past mise2_cnt are
            ' blanked, and entry 1 always shows the "未確定" label instead of its empty text.
            point = line_cnt + mise_hyouji_pointer - 1
            If point <= mise2_cnt Then
                If point = 1 Then
                    textbox_mise(line_cnt).Text = "未確定"
                Else
                    textbox_mise(line_cnt).Text = table_mise2(point, 2)
                End If
            Else
                textbox_mise(line_cnt).Text = ""
            End If
        Next line_cnt

    End Sub

End Class
