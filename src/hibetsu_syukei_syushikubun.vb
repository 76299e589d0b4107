''' <summary>
''' Shows a drop-down style picker of ten rows laid over the parent form hibetsu_syukei's category
''' box and writes the chosen category back to it. On load, row 1 gets the fixed "全件" entry and rows
''' 2–10 get slots 11–19 of syushi_nyuryoku.table_control, and the row matching the parent's
''' syushikubun_bangou gets focus. Entering a row updates the shared line_y and repaints the pink
''' highlight. Clicking a row or pressing Enter copies that row's text, a colour and the index back
''' to the parent, then closes the form.
''' </summary>
Public Class hibetsu_syukei_syushikubun
    ''' <summary>
    ''' Indexed 1–10 so that an index equals a row number; slot 0 is never filled.
    ''' </summary>
    Dim textbox_syushikubun(10) As TextBox
    ''' <summary>
    ''' Current row, 1–10, shared by the Enter handlers, the highlight and the selection.
    ''' </summary>
    Dim line_y As Integer
    '
    Private Sub hibetsu_syukei_syushikubun_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Select Case e.CloseReason
        End Select
    End Sub
    '
    Private Sub hibetsu_syukei_syushikubun_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Double-buffered user painting so that redraws on resize do not flicker.
        SetStyle(ControlStyles.ResizeRedraw, True)
        SetStyle(ControlStyles.DoubleBuffer, True)
        SetStyle(ControlStyles.UserPaint, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        ' Places this form's top-left corner over the parent's category box, offset from the
        ' parent's own position.
        Me.Top = hibetsu_syukei.Top + hibetsu_syukei.TextBox_syushikubun.Location.Y
        Me.Left = hibetsu_syukei.Left + hibetsu_syukei.TextBox_syushikubun.Location.X
        ' Gives slots 0–10; the rows below fill slots 1–10.
        ReDim textbox_syushikubun(10)
        textbox_syushikubun(1) = TextBox_syushikubun1
        textbox_syushikubun(2) = TextBox_syushikubun2
        textbox_syushikubun(3) = TextBox_syushikubun3
        textbox_syushikubun(4) = TextBox_syushikubun4
        textbox_syushikubun(5) = TextBox_syushikubun5
        textbox_syushikubun(6) = TextBox_syushikubun6
        textbox_syushikubun(7) = TextBox_syushikubun7
        textbox_syushikubun(8) = TextBox_syushikubun8
        textbox_syushikubun(9) = TextBox_syushikubun9
        textbox_syushikubun(10) = TextBox_syushikubun10
        '
        Dim ix As Integer
        For ix = 1 To 10
            ' These shared handlers serve every row; which row is active is known only from
            ' line_y, not from sender.
            AddHandler textbox_syushikubun(ix).Enter, AddressOf TextBox_syushikubun_Enter
            AddHandler textbox_syushikubun(ix).KeyPress, AddressOf TextBox_syushikubun_KeyPress
            AddHandler textbox_syushikubun(ix).Leave, AddressOf TextBox_syushikubun_Leave
            AddHandler textbox_syushikubun(ix).Click, AddressOf TextBox_syushikubun_Click
            AddHandler textbox_syushikubun(ix).KeyDown, AddressOf TextBox_syushikubun_keydown
        Next
        '
        line_y = hibetsu_syukei.syushikubun_bangou + 1 'デフォルトは選択されているポケットの1行上。(区分は1番目に全件が入るのでズレ)
        '
        textbox_syushikubun(1).Text = "全件"
        For ix = 2 To 10
            ' Row ix shows table_control(ix + 9); for example, row 2 shows slot 11 and row 10
            ' shows slot 19.
            textbox_syushikubun(ix).Text = syushi_nyuryoku.table_control(ix + 9)
        Next
        ' The parent's index must be 0–9, so line_y is 1–10; index 3, for example, focuses row 4.
        textbox_syushikubun(line_y).Select()
    End Sub
    '
    Private Sub syushikubun_sentaku()
        With hibetsu_syukei
            '
            If line_y > 1 AndAlso syushi_nyuryoku.table_control(line_y + 9) = "" Then Exit Sub
            ' Rows 2 and 3 give the parent's text a colour of its own; every other row gives the
            ' default text colour.
            Select Case line_y
                Case 2 : .TextBox_syushikubun.ForeColor = Color.Blue
                Case 3 : .TextBox_syushikubun.ForeColor = Color.Fuchsia
                Case Else : .TextBox_syushikubun.ForeColor = SystemColors.WindowText
            End Select
            '
            If line_y = 1 Then 'ポケット全件
                .TextBox_syushikubun.ForeColor = SystemColors.WindowText
                .TextBox_syushikubun.Text = textbox_syushikubun(1).Text
                ' Stores the index one below the row number, so that "全件" is 0; the next Load adds
                ' the 1 back.
                .syushikubun_bangou = line_y - 1
                Me.Close()
            ElseIf syushi_nyuryoku.table_control(line_y + 9) <> "" Then
                .TextBox_syushikubun.Text = syushi_nyuryoku.table_control(line_y + 9)
                .syushikubun_bangou = line_y - 1
                Me.Close()
            End If
        End With
    End Sub
    '
    Private Sub TextBox_syushikubun_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        syushikubun_sentaku()
    End Sub
    '
    Private Sub TextBox_syushikubun_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Chr(13) is the Enter key, so Enter picks the row just as a click does.
        If e.KeyChar = Chr(13) Then
            syushikubun_sentaku()
        End If
    End Sub
    '
    Private Sub TextBox_syushikubun_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub
    '
    Private Sub TextBox_syushikubun_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
    '
    Private Sub TextBox_syushikubun_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The Handles-bound per-row handlers are attached at construction, before Load adds this
        ' one, so they run first and line_y is already set when the highlight is drawn.
        line_color()
    End Sub
    '
    Private Sub TextBox_syushikubun1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun1.Enter
        ' Each row's own Enter handler records its fixed row number.
        line_y = 1
    End Sub
    '
    Private Sub TextBox_syushikubun2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun2.Enter
        line_y = 2
    End Sub
    '
    Private Sub TextBox_syushikubun3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun3.Enter
        line_y = 3
    End Sub
    '
    Private Sub TextBox_syushikubun4_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun4.Enter
        line_y = 4
    End Sub
    '
    Private Sub TextBox_syushikubun5_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun5.Enter
        line_y = 5
    End Sub
    '
    Private Sub TextBox_syushikubun6_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun6.Enter
        line_y = 6
    End Sub
    '
    Private Sub TextBox_syushikubun7_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun7.Enter
        line_y = 7
    End Sub
    '
    Private Sub TextBox_syushikubun8_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun8.Enter
        line_y = 8
    End Sub
    '
    Private Sub TextBox_syushikubun9_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun9.Enter
        line_y = 9
    End Sub
    '
    Private Sub TextBox_syushikubun10_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun10.Enter
        line_y = 10
    End Sub
    '
    Private Sub line_color()
        Dim ix As Integer
        For ix = 1 To 10
            ' Only one row is pink at a time; all other rows return to the window colour.
            If ix = line_y Then
                textbox_syushikubun(ix).BackColor = Color.Pink
            Else
                textbox_syushikubun(ix).BackColor = SystemColors.Window
            End If
        Next
    End Sub
End Class
