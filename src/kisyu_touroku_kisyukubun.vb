''' <summary>
''' Pop-up picker shown over the row being edited in kisyu_touroku, offering ten choices. The first
''' is fixed and the other nine take their labels from syushi_nyuryoku.table_control entries 21 to
''' 29. The shared field line_y tracks which box has focus: each box's own Enter handler sets it,
''' and line_color paints that box pink. A click or the Enter key calls kisyukubun_sentaku, which
''' stores line_y minus 1 in table_kisyu for the edited row, redraws the caller with kisyu_hyouji
''' and closes the form.
''' </summary>
Public Class kisyu_touroku_kisyukubun
    Dim line_y As Integer
    Dim textbox_kisyukubun() As TextBox

    Private Sub kisyu_touroku_kisyukubun_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim reason As CloseReason = e.CloseReason
        Select Case reason
            Case CloseReason.UserClosing
        End Select
    End Sub

    Private Sub kisyu_touroku_kisyukubun_Load(sender As Object, e As EventArgs) Handles Me.Load
        SetStyle(ControlStyles.ResizeRedraw, True)
        SetStyle(ControlStyles.DoubleBuffer, True)
        SetStyle(ControlStyles.UserPaint, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        ' Places this form's corner on the caller's kisyukubun box for its current row, so the
        ' list opens where the value is being edited.
        Top = kisyu_touroku.Top + kisyu_touroku.textbox_kisyukubun(kisyu_touroku.line_y).Location.Y
        Left = kisyu_touroku.Left + kisyu_touroku.textbox_kisyukubun(kisyu_touroku.line_y).Location.X

        ' Index 0 stays unused so that box numbers 1 to 10 line up with line_y.
        ReDim textbox_kisyukubun(10)
        textbox_kisyukubun(1) = TextBox_kisyukubun1
        textbox_kisyukubun(2) = TextBox_kisyukubun2
        textbox_kisyukubun(3) = TextBox_kisyukubun3
        textbox_kisyukubun(4) = TextBox_kisyukubun4
        textbox_kisyukubun(5) = TextBox_kisyukubun5
        textbox_kisyukubun(6) = TextBox_kisyukubun6
        textbox_kisyukubun(7) = TextBox_kisyukubun7
        textbox_kisyukubun(8) = TextBox_kisyukubun8
        textbox_kisyukubun(9) = TextBox_kisyukubun9
        textbox_kisyukubun(10) = TextBox_kisyukubun10

        ' The Handles-based per-box Enter handlers are attached before these, so they run first
        ' and line_y is already updated when line_color runs.
        For i As Integer = 1 To 10
            AddHandler textbox_kisyukubun(i).Enter, AddressOf TextBox_kisyukubun_Enter
            AddHandler textbox_kisyukubun(i).KeyPress, AddressOf TextBox_kisyukubun_KeyPress
            AddHandler textbox_kisyukubun(i).Leave, AddressOf TextBox_kisyukubun_Leave
            AddHandler textbox_kisyukubun(i).Click, AddressOf TextBox_kisyukubun_Click
        Next

        ' Box 1 keeps its designer TabIndex.
        For i As Integer = 2 To 10
            textbox_kisyukubun(i).TabIndex = i
        Next

        textbox_kisyukubun(1).Text = "未確定"
        ' Box i shows table_control(i + 19), so box 2 reads entry 21 and box 10 reads entry 29.
        For i As Integer = 2 To 10
            textbox_kisyukubun(i).Text = syushi_nyuryoku.table_control(i + 19)
        Next

        ' Preselects the box for the stored value plus one. For example, a stored "3" selects box
        ' 4, while an empty or non-numeric value gives Val 0 and selects box 1.
        line_y = CInt(Val(syushi_nyuryoku.table_kisyu(syushi_nyuryoku.kisyu_hyouji_pointer + kisyu_touroku.line_y - 1, Enum_kisyu_table.kisyukubun)) + 1)

        textbox_kisyukubun(line_y).Select()
    End Sub

    Private Sub TextBox_kisyukubun_Enter(sender As Object, e As EventArgs)
        line_color()
    End Sub


    Private Sub TextBox_kisyukubun1_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun1.Enter
        line_y = 1
    End Sub

    Private Sub TextBox_kisyukubun2_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun2.Enter
        line_y = 2
    End Sub

    Private Sub TextBox_kisyukubun3_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun3.Enter
        line_y = 3
    End Sub

    Private Sub TextBox_kisyukubun4_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun4.Enter
        line_y = 4
    End Sub

    Private Sub TextBox_kisyukubun5_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun5.Enter
        line_y = 5
    End Sub

    Private Sub TextBox_kisyukubun6_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun6.Enter
        line_y = 6
    End Sub

    Private Sub TextBox_kisyukubun7_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun7.Enter
        line_y = 7
    End Sub

    Private Sub TextBox_kisyukubun8_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun8.Enter
        line_y = 8
    End Sub

    Private Sub TextBox_kisyukubun9_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun9.Enter
        line_y = 9

    End Sub

    Private Sub TextBox_kisyukubun10_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun10.Enter
        line_y = 10
    End Sub

    Private Sub TextBox_kisyukubun_Click(sender As Object, e As EventArgs)
        kisyukubun_sentaku()
    End Sub

    Private Sub TextBox_kisyukubun_KeyPress(sender As Object, e As KeyPressEventArgs)
        If e.KeyChar = vbCr Then
            kisyukubun_sentaku()
        End If
    End Sub

    Private Sub kisyukubun_sentaku()
        Dim line_i As Integer
        ' Row in table_kisyu for the caller's row, offset by the display pointer. For example,
        ' pointer 5 and caller row 3 give row 7.
        line_i = syushi_nyuryoku.kisyu_hyouji_pointer + kisyu_touroku.line_y - 1

        ' Box 1 is always accepted and stores "0", even though its label does not come from
        ' table_control.
        If line_y = 1 Then
            syushi_nyuryoku.table_kisyu(line_i, Enum_kisyu_table.kisyukubun) = (line_y - 1).ToString("0")
            kisyu_touroku.kisyu_hyouji()
            Me.Close()
            Exit Sub
        End If
        ' Other boxes are accepted only when their label is non-empty. For example, line_y 4
        ' checks table_control(23) and stores "3". With an empty label, nothing is written and the
        ' form stays open.
        If syushi_nyuryoku.table_control(line_y + 19) <> "" Then
            syushi_nyuryoku.table_kisyu(line_i, Enum_kisyu_table.kisyukubun) = (line_y - 1).ToString("0")
            kisyu_touroku.kisyu_hyouji()
            Me.Close()
        End If
    End Sub

    Private Sub TextBox_kisyukubun_keydown(sender As Object, e As KeyEventArgs)


    End Sub

    Private Sub TextBox_kisyukubun_Leave(sender As Object, e As EventArgs)

    End Sub


    ''' <summary>
    ''' Highlights only the box at line_y and resets all the others to the normal window colour.
    ''' </summary>
    Private Sub line_color()
        For i As Integer = 1 To 10
            If i = line_y Then
                textbox_kisyukubun(i).BackColor = Color.Pink
            Else
                textbox_kisyukubun(i).BackColor = SystemColors.Window
            End If
        Next
    End Sub

End Class
