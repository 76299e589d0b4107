''' <summary>
''' Popup picker that lists entries from syushi_nyuryoku.table_kisyu on ten fixed lines of paired
''' text boxes and writes the chosen entry's number and name back to hibetsu_syukei. On load it
''' copies the entries whose column 54 is 0 into table_kisyu2 behind a fixed row 0, then scrolls so
''' the entry matching hibetsu_syukei.kisyu_bangou sits on the first line. The scroll bar sets
''' kisyu_hyoji_pointer, from which kisyu_hyouji redraws all ten lines. Enter handlers keep line_y
''' on the focused line for line_color to highlight. A click or the Enter key on either box of a
''' line picks that line's entry through kisyu_sentaku and closes the form.
''' </summary>
Public Class hibetsu_syukei_kisyu

    Public textbox_kisyu() As TextBox
    Private textbox_kisyukubun() As TextBox
    ''' <summary>
    ''' Focused display line, 1 to 10. It is 0 while the scroll bar has focus, so line_color then
    ''' highlights no line.
    ''' </summary>
    Private line_y As Integer
    Private kisyu_hyoji_pointer As Integer
    ''' <summary>
    ''' Column 1 holds the entry number and column 2 its display name. Rows 1 to kisyu2_cnt are the
    ''' filtered entries and row 0 is a fixed entry numbered "0". Bounds 0 to 1000 fit all 1000
    ''' source rows plus row 0.
    ''' </summary>
    Private table_kisyu2(1000, 2) As String
    Private kisyu2_cnt As Integer


    Private Sub hibetsu_syukei_kisyu_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Select Case e.CloseReason
            Case CloseReason.UserClosing
            Case CloseReason.WindowsShutDown
        End Select
    End Sub

    Private Sub hibetsu_syukei_kisyu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Double-buffered painting reduces flicker while all ten lines are rewritten on every
        ' scroll step.
        SetStyle(ControlStyles.ResizeRedraw, True)
        SetStyle(ControlStyles.DoubleBuffer, True)
        SetStyle(ControlStyles.UserPaint, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        ' Opens the popup at the parent's TextBox_kisyu location, offset by the parent form's
        ' position.
        Me.Top = hibetsu_syukei.Top + hibetsu_syukei.TextBox_kisyu.Location.Y
        Me.Left = hibetsu_syukei.Left + hibetsu_syukei.TextBox_kisyu.Location.X
        ' Index 0 stays unused so array indices match line numbers 1 to 10 and line_y.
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
        ' These shared handlers run alongside the per-box Handles handlers. The Handles ones are
        ' attached when the designer assigns the controls, before Load, so line_y is updated
        ' before TextBox_kisyu_Enter calls line_color.
        For i = 1 To 10
            AddHandler textbox_kisyu(i).Enter, AddressOf TextBox_kisyu_Enter
            AddHandler textbox_kisyu(i).KeyPress, AddressOf TextBox_kisyu_KeyPress
            AddHandler textbox_kisyu(i).Leave, AddressOf TextBox_kisyu_Leave
            AddHandler textbox_kisyu(i).Click, AddressOf TextBox_kisyu_Click
            AddHandler textbox_kisyu(i).KeyDown, AddressOf TextBox_kisyu_keydown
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
        For i = 1 To 10
            AddHandler textbox_kisyukubun(i).Enter, AddressOf TextBox_kisyukubun_Enter
            AddHandler textbox_kisyukubun(i).KeyPress, AddressOf TextBox_kisyukubun_KeyPress
            AddHandler textbox_kisyukubun(i).Leave, AddressOf TextBox_kisyukubun_Leave
            AddHandler textbox_kisyukubun(i).Click, AddressOf TextBox_kisyukubun_Click
        Next
        For i = 1 To 10
            textbox_kisyu(i).TabIndex = i
        Next
        VScrollBar_kensu.TabIndex = 11

        ' Keeps only source rows whose column 54 is 0, packing them from row 1 in source order.
        kisyu2_cnt = 0
        For i = 1 To 1000
            If syushi_nyuryoku.table_kisyu(i, 54) = 0 Then
                kisyu2_cnt += 1
                table_kisyu2(kisyu2_cnt, 2) = syushi_nyuryoku.table_kisyu(i, 2)
                table_kisyu2(kisyu2_cnt, 1) = syushi_nyuryoku.table_kisyu(i, 1)
            End If
        Next
        table_kisyu2(0, 2) = "全件"
        table_kisyu2(0, 1) = "0"
        line_y = 1
        kisyu_hyoji_pointer = 1
        For k = 0 To kisyu2_cnt
            If hibetsu_syukei.kisyu_bangou = Val(table_kisyu2(k, 1)) Then
                kisyu_hyoji_pointer = k + 1
                ' Setting the loop variable to its limit ends the search at the first match.
                k = kisyu2_cnt
            End If
        Next

        ' Drawn explicitly because assigning Value below raises ValueChanged only if the value
        ' actually changes, which may not happen when the match is row 0.
        kisyu_hyouji()
        VScrollBar_kensu.Maximum = kisyu2_cnt + 9
        VScrollBar_kensu.Value = kisyu_hyoji_pointer - 1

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
    Private Sub kisyu_sentaku()
        Dim y As Integer
        y = line_y - 2 + kisyu_hyoji_pointer
        ' Lines past the last entry are blank, so picking them does nothing and the form stays
        ' open.
        If y <= kisyu2_cnt Then
            hibetsu_syukei.kisyu_bangou = table_kisyu2(y, 1)
            If y = 0 Then
                hibetsu_syukei.TextBox_kisyu.Text = table_kisyu2(y, 2)
            Else
                hibetsu_syukei.TextBox_kisyu.Text = table_kisyu2(y, 2)
            End If
            Close()
        End If
    End Sub


    Private Sub TextBox_kisyu_keydown(sender As Object, e As KeyEventArgs)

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

    Private Sub VScrollBar_kensu_Enter(sender As Object, e As EventArgs) Handles VScrollBar_kensu.Enter
        ' Clears the highlight so no line looks selected while scrolling.
        line_y = 0
        line_color()
    End Sub

    Private Sub VScrollBar_kensu_ValueChanged(sender As Object, e As EventArgs) Handles VScrollBar_kensu.ValueChanged
        kisyu_hyoji_pointer = VScrollBar_kensu.Value + 1
        kisyu_hyouji()
    End Sub

    Private Sub VScrollBar_kensu_Leave(sender As Object, e As EventArgs) Handles VScrollBar_kensu.Leave
    End Sub
    Private Sub kisyu_hyouji()
        Dim i As Integer, j As Integer
        For i = 1 To 10
            j = i + kisyu_hyoji_pointer - 2
            If j <= kisyu2_cnt Then
                ' Column 55 of the entry's source row picks the category colour: 1 gives aqua, 2
                ' gives lime, anything else the default text colour. Row 0 uses number 0, so it
                ' reads source row 0.
                Select Case Val(syushi_nyuryoku.table_kisyu(Val(table_kisyu2(j, 1)), 55))
                    Case 1
                        textbox_kisyukubun(i).ForeColor = Color.Aqua
                    Case 2
                        textbox_kisyukubun(i).ForeColor = Color.Lime
                    Case Else
                        textbox_kisyukubun(i).ForeColor = SystemColors.WindowText
                End Select
                ' Row 0 gets no category text.
                If i + kisyu_hyoji_pointer - 2 = 0 Then
                    textbox_kisyu(i).Text = table_kisyu2(j, 2)
                    textbox_kisyukubun(i).Text = ""
                Else
                    textbox_kisyu(i).Text = table_kisyu2(j, 2)
                    ' Category text comes from table_control at the category value plus 20. For
                    ' example, category 2 reads index 22.
                    textbox_kisyukubun(i).Text = syushi_nyuryoku.table_control(Val(syushi_nyuryoku.table_kisyu(Val(table_kisyu2(j, 1)), 55)) + 20)
                End If
            Else
                ' Lines past the end of the list are cleared so text from an earlier scroll
                ' position does not linger.
                textbox_kisyu(i).Text = ""
                textbox_kisyukubun(i).Text = ""
            End If
        Next
    End Sub


    Private Sub line_color()
        Dim i As Integer
        ' Paints both boxes of line line_y pink and resets every other line, so at most one line
        ' is highlighted.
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

End Class
