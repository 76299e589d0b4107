''' <summary>
''' Popup picker that sets the category code in column 7 of the row being edited in the
''' syushi_nyuryoku form's table_syushi. Load places the popup next to the parent's current-row
''' textbox and gathers the ten designer boxes into an array. It fills box 1 with a fixed label and
''' boxes 2 to 10 from table_control(11) to table_control(19), then focuses the box matching the
''' row's stored code. Each box's own Enter handler records its position in line_y, which line_color
''' uses to highlight and syushikubun_sentaku uses to commit. The parent's hyouji_pointer and line_y
''' must already point at the row being edited.
''' </summary>
Public Class syushi_nyuryoku_syushikubun
    ''' <summary>
    ''' After Load's ReDim the boxes sit at indexes 1 to 10 to match line_y, and slot 0 stays empty.
    ''' </summary>
    Dim textbox_syushikubun(9) As TextBox
    ''' <summary>
    ''' Position of the focused box, 1 to 10, where box k stands for stored code k-1.
    ''' </summary>
    Dim line_y As Integer

    Private Sub syushi_nyuryoku_syushikubun_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub syushi_nyuryoku_syushikubun_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        Dim j As Integer

        ' The vertical anchor uses parent row 12 at most, while the horizontal anchor uses the
        ' actual parent row.
        j = syushi_nyuryoku.line_y
        If syushi_nyuryoku.line_y > 12 Then
            j = 12
        End If
        Me.Top = syushi_nyuryoku.Top + syushi_nyuryoku.textbox_syushikubun(j).Location.Y
        Me.Left = syushi_nyuryoku.Left + syushi_nyuryoku.textbox_syushikubun(syushi_nyuryoku.line_y).Location.X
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


        ' These shared handlers are attached after the designer's Handles wiring, so on focus each
        ' box's own Enter handler sets line_y before line_color highlights it.
        For j = 1 To 10
            AddHandler textbox_syushikubun(j).Enter, AddressOf TextBox_syushikubun_Enter
        Next j

        For j = 1 To 10
            AddHandler textbox_syushikubun(j).KeyPress, AddressOf TextBox_syushikubun_KeyPress
        Next j

        For j = 1 To 10
            AddHandler textbox_syushikubun(j).Leave, AddressOf TextBox_syushikubun_Leave
        Next j

        For j = 1 To 10
            AddHandler textbox_syushikubun(j).Click, AddressOf TextBox_syushikubun_Click
        Next j

        For j = 1 To 10
            AddHandler textbox_syushikubun(j).KeyDown, AddressOf TextBox_syushikubun_keydown
        Next j

        For j = 1 To 10
            textbox_syushikubun(j).TabIndex = j
        Next j
        'シンボルセット

        line_y = Val(syushi_nyuryoku.table_syushi(syushi_nyuryoku.hyouji_pointer + syushi_nyuryoku.line_y - 1, 7)) + 1

        ' Box 1 always means code 0 and needs no table_control entry.
        textbox_syushikubun(1).Text = "未確定"
        ' Box j+1 shows table_control(j+10), so box 2 gets table_control(11) and box 10 gets
        ' table_control(19).
        For j = 1 To 9
            textbox_syushikubun(j + 1).Text = syushi_nyuryoku.table_control(j + 10)
        Next j

        ' line_y came from the row's column 7 value plus one, so a stored "3" focuses box 4, and
        ' empty text (Val gives 0) focuses box 1.
        textbox_syushikubun(line_y).Select()
    End Sub
    Private Sub TextBox_syushikubun_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Call line_color()        '行色付け
    End Sub
    ''' <summary>
    ''' A click and the Enter key both commit the box that currently has focus.
    ''' </summary>
    Private Sub TextBox_syushikubun_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Call syushikubun_sentaku()
    End Sub
    Private Sub TextBox_syushikubun_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = vbCr Then
            Call syushikubun_sentaku()
        End If
    End Sub
    ''' <summary>
    ''' Writes the focused box's code into the parent's current row, redraws the parent and closes.
    ''' </summary>
    Private Sub syushikubun_sentaku()
        Dim line As Integer

        ' Absolute table row is the parent's scroll offset plus its visible row, minus one.
        line = syushi_nyuryoku.hyouji_pointer + syushi_nyuryoku.line_y - 1
        ' Box 1 is always accepted and stores "0".
        If line_y = 1 Then
            syushi_nyuryoku.table_syushi(line, 7) = (line_y - 1).ToString("0")
            Call syushi_nyuryoku.syushi_hyouji()
            Me.Close()
        Else
            ' Other boxes commit only if their label source is non-empty; box 3 checks
            ' table_control(12), stores "2", and an empty slot leaves the popup open.
            If syushi_nyuryoku.table_control(line_y + 9) <> "" Then
                syushi_nyuryoku.table_syushi(line, 7) = (line_y - 1).ToString("0")
                Call syushi_nyuryoku.syushi_hyouji()
                Me.Close()
            End If
        End If
    End Sub
    Private Sub TextBox_syushikubun_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)


    End Sub
    Private Sub TextBox_syushikubun_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Each per-box Enter handler only records which box has focus.
    ''' </summary>
    Private Sub TextBox_syushikubun1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun1.Enter
        line_y = 1
    End Sub
    Private Sub TextBox_syushikubun2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun2.Enter
        line_y = 2
    End Sub
    Private Sub TextBox_syushikubun3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun3.Enter
        line_y = 3
    End Sub
    Private Sub TextBox_syushikubun4_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun4.Enter
        line_y = 4
    End Sub
    Private Sub TextBox_syushikubun5_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun5.Enter
        line_y = 5
    End Sub
    Private Sub TextBox_syushikubun6_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun6.Enter
        line_y = 6
    End Sub
    Private Sub TextBox_syushikubun7_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun7.Enter
        line_y = 7
    End Sub
    Private Sub TextBox_syushikubun8_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun8.Enter
        line_y = 8
    End Sub
    Private Sub TextBox_syushikubun9_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun9.Enter
        line_y = 9
    End Sub
    Private Sub TextBox_syushikubun10_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun10.Enter
        line_y = 10
    End Sub
    ''' <summary>
    ''' Paints the box at line_y pink and returns every other box to the window colour.
    ''' </summary>
    Private Sub line_color()
        Dim j As Integer
        For j = 1 To 10
            If j = line_y Then
                textbox_syushikubun(j).BackColor = Color.Pink
            Else
                textbox_syushikubun(j).BackColor = System.Drawing.SystemColors.Window
            End If

        Next j


    End Sub
End Class
