''' <summary>
''' Shows a scrolling pick list, ten rows at a time, of entries copied from
''' syushi_nyuryoku.table_kisyu, and writes the chosen entry's code into column 9 of the
''' syushi_nyuryoku.table_syushi row for the parent form's current line. Load builds table_kisyu2
''' with a placeholder in slot 1, finds the entry matching the current code and sets the scrollbar,
''' and kisyu_hyouji fills the ten rows starting at kisyu_hyouji_pointer. Enter handlers keep line_y
''' on the focused row, and line_color highlights that row. A click or Enter key on either text box
''' of a row runs kisyu_sentaku, which stores the code, redraws the parent and closes this form.
''' </summary>
Public Class syushi_nyuryoku_kisyu

    ''' <summary>
    ''' Indexed 1 to 10 to match line_y; element 0 is left empty.
    ''' </summary>
    Public textbox_kisyu() As TextBox
    Dim textbox_kisyukubun() As TextBox
    ''' <summary>
    ''' Row on screen (1 to 10) that has focus, or 0 while the scrollbar has focus.
    ''' </summary>
    Dim line_y As Integer
    ''' <summary>
    ''' Index in table_kisyu2 of the entry shown in row 1; row i shows entry i +
    ''' kisyu_hyouji_pointer - 1.
    ''' </summary>
    Dim kisyu_hyouji_pointer As Integer

    ''' <summary>
    ''' Row 1 is the placeholder and rows 2 to 1001 hold up to 1000 copied entries; columns hold 1
    ''' code, 2 name, 3 label text, 4 kind number.
    ''' </summary>
    Dim table_kisyu2(1001, 4) As String
    Dim kisyu2_cnt As Integer

    Private Sub syushi_nyuryoku_kisyu_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Private Sub syushi_nyuryoku_kisyu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim hyoujikensuu As Integer

        ' Double buffering and full repaint on resize reduce flicker while rows are redrawn.
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw Or ControlStyles.DoubleBuffer Or ControlStyles.UserPaint, True)

        ' Caps the parent's line number at 12 for the vertical position only; the horizontal
        ' position below uses it uncapped.
        hyoujikensuu = syushi_nyuryoku.line_y '１からスタートNG
        If syushi_nyuryoku.line_y > 12 Then
            hyoujikensuu = 12
        End If

        ' Places this form over the parent's text box for the line being edited.
        Top = syushi_nyuryoku.Top + syushi_nyuryoku.textbox_kisyu(hyoujikensuu).Location.Y
        Left = syushi_nyuryoku.Left + syushi_nyuryoku.textbox_kisyu(syushi_nyuryoku.line_y).Location.X

        ReDim textbox_kisyu(10)
        textbox_kisyu(1) = TextBox_kisyu1
        textbox_kisyu(2) = TextBox_kisyu2
        textbox_kisyu(3) = TextBox_kisyu3
        textbox_kisyu(4) = TextBox_kisyu4
        textbox_kisyu(5) = TextBox_kisyu5
        textbox_kisyu(6) = TextBox_kisyu6
        textbox_kisyu(7) = TextBox_kisyu7
        textbox_kisyu(8) = TextBox_kisyu8
        textbox_kisyu(9) = TextBox_kisyu9
        textbox_kisyu(10) = TextBox_kisyu10

        ' Handles-clause Enter handlers for each box are attached when the designer assigns the
        ' controls, before these are added, so line_y is already updated when line_color runs.
        For I = 1 To 10
            AddHandler textbox_kisyu(I).Enter, AddressOf TextBox_kisyu_Enter
            AddHandler textbox_kisyu(I).KeyPress, AddressOf TextBox_kisyu_KeyPress
            AddHandler textbox_kisyu(I).Leave, AddressOf TextBox_kisyu_Leave
            AddHandler textbox_kisyu(I).Click, AddressOf TextBox_kisyu_Click
            AddHandler textbox_kisyu(I).KeyDown, AddressOf TextBox_kisyu_keydown
        Next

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

        For I = 1 To 10
            AddHandler textbox_kisyukubun(I).Enter, AddressOf TextBox_kisyukubun_Enter
            AddHandler textbox_kisyukubun(I).KeyPress, AddressOf TextBox_kisyukubun_KeyPress
            AddHandler textbox_kisyukubun(I).Leave, AddressOf TextBox_kisyukubun_Leave
            AddHandler textbox_kisyukubun(I).Click, AddressOf TextBox_kisyukubun_Click
        Next

        ' Tab moves through the ten name boxes in order and then to the scrollbar.
        For i = 1 To 10
            textbox_kisyu(i).TabIndex = i
        Next
        VScrollBar_kensu.TabIndex = 11

        ' Slot 1 is kept as the "not yet chosen" entry, so copied entries start at index 2.
        kisyu2_cnt = 1
        table_kisyu2(kisyu2_cnt, 2) = ""
        table_kisyu2(kisyu2_cnt, 1) = ""

        For i = 1 To 1000

            ' Only source rows whose column 54 evaluates to 0 are copied.
            If Val(syushi_nyuryoku.table_kisyu(i, 54)) = 0 Then

                kisyu2_cnt = kisyu2_cnt + 1

                table_kisyu2(kisyu2_cnt, 2) = syushi_nyuryoku.table_kisyu(i, 2)
                ' The label comes from table_control at the kind number plus 20; for example kind
                ' 2 reads table_control(22).
                table_kisyu2(kisyu2_cnt, 3) = syushi_nyuryoku.table_control(Val(syushi_nyuryoku.table_kisyu(i, 55)) + 20)
                table_kisyu2(kisyu2_cnt, 4) = Val(syushi_nyuryoku.table_kisyu(i, 55))
                table_kisyu2(kisyu2_cnt, 1) = syushi_nyuryoku.table_kisyu(i, 1)

            End If
        Next

        line_y = 1
        kisyu_hyouji_pointer = 1

        Dim table_pointer As Integer
        Dim table_data As Integer

        table_pointer = syushi_nyuryoku.hyouji_pointer + syushi_nyuryoku.line_y - 1
        table_data = Val(syushi_nyuryoku.table_syushi(table_pointer, 9))

        ' Finds the first entry whose code equals the current value; setting i to kisyu2_cnt ends
        ' the loop after the match, and with no match the list starts at entry 1.
        For i = 1 To kisyu2_cnt
            If table_data = Val(table_kisyu2(i, 1)) Then
                kisyu_hyouji_pointer = i
                i = kisyu2_cnt
            End If
        Next

        ' Called directly because setting the scrollbar Value below fires ValueChanged only when
        ' the value actually changes.
        kisyu_hyouji()

        VScrollBar_kensu.Maximum = kisyu2_cnt + (1000 - 992)
        ' Value is the top entry's index minus one, so Value 0 shows entries 1 to 10.
        VScrollBar_kensu.Value = kisyu_hyouji_pointer - 1

        textbox_kisyu(line_y).Select()

    End Sub

    Private Sub TextBox_kisyu_Click(sender As Object, e As EventArgs)
        kisyu_sentaku()
    End Sub

    Private Sub TextBox_kisyu_KeyPress(sender As Object, e As KeyPressEventArgs)
        If e.KeyChar = vbCr Then
            kisyu_sentaku()
        End If
    End Sub

    ''' <summary>
    ''' Rows past the end of the list are blank, so clicking them does nothing and the form stays
    ''' open.
    ''' </summary>
    Private Sub kisyu_sentaku()
        Dim kisyu2_code As Integer
        Dim table_pointer As Integer

        ' For example kisyu_hyouji_pointer 5 and line_y 3 select entry 7.
        kisyu2_code = line_y - 1 + kisyu_hyouji_pointer
        If kisyu2_code <= kisyu2_cnt Then
            table_pointer = syushi_nyuryoku.hyouji_pointer + syushi_nyuryoku.line_y - 1
            syushi_nyuryoku.table_syushi(table_pointer, 9) = table_kisyu2(kisyu2_code, 1)
            '　機種コードの書き換え

            If kisyu2_code = 1 Then
                syushi_nyuryoku.table_syushi(table_pointer, 9) = "0"
            Else
                syushi_nyuryoku.table_syushi(table_pointer, 9) = table_kisyu2(kisyu2_code, 1)
            End If

            ' The parent is redrawn before this form closes so the new code shows at once.
            syushi_nyuryoku.syushi_hyouji()
            Me.Close()
        End If
    End Sub

    Private Sub TextBox_kisyu_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub

    Private Sub TextBox_kisyu_Leave(sender As Object, e As EventArgs)
    End Sub

    Private Sub TextBox_kisyu_Enter(sender As Object, e As EventArgs)
        line_color()
    End Sub

    Private Sub TextBox_kisyu1_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu1.Enter
        line_y = 1
    End Sub

    Private Sub TextBox_kisyu2_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu2.Enter
        line_y = 2
    End Sub

    Private Sub TextBox_kisyu3_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu3.Enter
        line_y = 3
    End Sub

    Private Sub TextBox_kisyu4_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu4.Enter
        line_y = 4
    End Sub

    Private Sub TextBox_kisyu5_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu5.Enter
        line_y = 5
    End Sub

    Private Sub TextBox_kisyu6_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu6.Enter
        line_y = 6
    End Sub

    Private Sub TextBox_kisyu7_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu7.Enter
        line_y = 7
    End Sub

    Private Sub TextBox_kisyu8_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu8.Enter
        line_y = 8
    End Sub

    Private Sub TextBox_kisyu9_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu9.Enter
        line_y = 9
    End Sub

    Private Sub TextBox_kisyu10_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu10.Enter
        line_y = 10
    End Sub

    Private Sub TextBox_kisyukubun_Enter(sender As Object, e As EventArgs)
        line_color()
    End Sub

    Private Sub TextBox_kisyukubun_Click(sender As Object, e As EventArgs)
        kisyu_sentaku()
    End Sub

    Private Sub TextBox_kisyukubun_KeyPress(sender As Object, e As KeyPressEventArgs)
        If e.KeyChar = vbCr Then
            kisyu_sentaku()
        End If
    End Sub

    Private Sub TextBox_kisyukubun_Leave(sender As Object, e As EventArgs)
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

    ''' <summary>
    ''' Each row's two boxes share one colour: pink for the row equal to line_y, default window
    ''' colour for the rest.
    ''' </summary>
    Private Sub line_color()

        For i = 1 To 10
            If i = line_y Then
                textbox_kisyu(i).BackColor = Color.Pink
                textbox_kisyukubun(i).BackColor = Color.Pink
            Else
                textbox_kisyu(i).BackColor = SystemColors.Window
                textbox_kisyukubun(i).BackColor = SystemColors.Window
            End If
        Next
    End Sub

    Private Sub VScrollBar_kensu_Enter(sender As Object, e As EventArgs) Handles VScrollBar_kensu.Enter

        ' With line_y at 0 no row matches, so line_color clears every highlight.
        line_y = 0
        line_color()

    End Sub

    Private Sub VScrollBar_kensu_ValueChanged(sender As Object, e As EventArgs) Handles VScrollBar_kensu.ValueChanged

        ' Keeps the top row's entry one above the scrollbar value, so scrolling to 0 brings back
        ' the placeholder.
        kisyu_hyouji_pointer = VScrollBar_kensu.Value + 1
        kisyu_hyouji()

    End Sub

    Private Sub VScrollBar_kensu_Leave(sender As Object, e As EventArgs) Handles VScrollBar_kensu.Leave
    End Sub

    ''' <summary>
    ''' Redraws all ten rows from kisyu_hyouji_pointer, so it must run after the pointer changes.
    ''' </summary>
    Private Sub kisyu_hyouji()

        Dim kisyu2_code As Integer
        Dim kisyu_kubun As Double

        For i = 1 To 10

            kisyu2_code = i + kisyu_hyouji_pointer - 1

            If kisyu2_code <= kisyu2_cnt Then

                ' Kind 1 shows its label in aqua and kind 2 in lime; any other kind uses the
                ' default text colour.
                kisyu_kubun = Val(table_kisyu2(kisyu2_code, 4))
                If kisyu_kubun = 1 Then
                    textbox_kisyukubun(i).ForeColor = Color.Aqua
                ElseIf kisyu_kubun = 2 Then
                    textbox_kisyukubun(i).ForeColor = Color.Lime
                Else
                    textbox_kisyukubun(i).ForeColor = SystemColors.WindowText
                End If

                ' The placeholder entry shows "未確定" with no label.
                If kisyu2_code = 1 Then
                    textbox_kisyu(i).Text = "未確定"
                    textbox_kisyukubun(i).Text = ""
                Else
                    textbox_kisyu(i).Text = table_kisyu2(kisyu2_code, 2)
                    textbox_kisyukubun(i).Text = table_kisyu2(kisyu2_code, 3)
                End If

            Else
                ' Rows past the last entry are cleared so stale text from an earlier scroll
                ' position does not remain.
                textbox_kisyu(i).Text = ""
                textbox_kisyukubun(i).Text = ""
            End If
        Next

    End Sub

End Class
