''' <summary>
''' A pop-up picker that lets the user choose one of ten boxes and writes the choice back to the
''' form syushi_ichiran. On load it places itself at that form's TextBox_kisyukubun0 and shows the
''' fixed 全件 text in box 1. Boxes 2 to 10 show entries from syushi_nyuryoku.table_control. Focus
''' then moves to the box matching syushi_ichiran.kisyukubun_bangou. Entering a box records its
''' index in line_y and repaints the highlight. A click or the Enter key hands line_y to
''' kisyukubun_sentaku, which stores the chosen number, updates the caller's box and closes this
''' form.
''' </summary>
Public Class syushi_ichiran_kisyukubun
    Dim line_y As Integer
    Dim textbox_kisyukubun() As TextBox

    Private Sub syushi_ichiran_kisyukubun_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        Dim r As CloseReason = e.CloseReason

    End Sub

    Private Sub kisyu_touroku_kisyukubun_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Double-buffered user painting keeps redraws on resize from flickering.
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        ' Adds the caller's window position to the box's location inside it, so this form opens
        ' over that box.
        Me.Top = syushi_ichiran.Top + syushi_ichiran.TextBox_kisyukubun0.Location.Y
        Me.Left = syushi_ichiran.Left + syushi_ichiran.TextBox_kisyukubun0.Location.X

        ' Bounds 0 to 10 leave slot 0 empty, so each array index equals the box number and the
        ' value of line_y.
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

        Next i

        ' Tab order follows the box numbers, so Tab moves down the list.
        For i = 1 To 10
            textbox_kisyukubun(i).TabIndex = i
        Next i

        textbox_kisyukubun(1).Text = "全件"

        ' Box i reads entry i + 19, so box 2 shows table_control(21) and box 10 shows
        ' table_control(29).
        For i = 2 To 10
            textbox_kisyukubun(i).Text = syushi_nyuryoku.table_control(i + 19)
        Next

        ' The stored number is one less than the box index (0 means box 1), so bangou 3 focuses
        ' box 4. Values outside 0 to 9 fall outside the array.
        line_y = syushi_ichiran.kisyukubun_bangou + 1

        ' Selecting raises Enter, which sets line_y again and paints the initial highlight.
        textbox_kisyukubun(line_y).Select()
    End Sub

    Private Sub TextBox_kisyukubun_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        kisyukubun_sentaku()
    End Sub

    Private Sub TextBox_kisyukubun_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        If e.KeyChar = vbCr Then
            kisyukubun_sentaku()
        End If

    End Sub

    Private Sub kisyukubun_sentaku()


        ' A box with an empty entry cannot be chosen, and the form stays open. Box 1 has no table
        ' entry, so it is exempt.
        If line_y > 1 AndAlso syushi_nyuryoku.table_control(line_y + 19) = "" Then Exit Sub
        ' The colour depends on the chosen number: 1 gives Aqua, 2 gives Lime, and 0 or any other
        ' number gives the default text colour.
        Select Case line_y - 1
            Case 1
                syushi_ichiran.TextBox_kisyukubun0.ForeColor = Color.Aqua
            Case 2
                syushi_ichiran.TextBox_kisyukubun0.ForeColor = Color.Lime
            Case Else
                syushi_ichiran.TextBox_kisyukubun0.ForeColor = System.Drawing.SystemColors.WindowText
        End Select


        ' Box 1 stores number 0 and shows the fixed text instead of a table entry.
        If line_y - 1 = 0 Then
            syushi_ichiran.kisyukubun_bangou = line_y - 1

            syushi_ichiran.TextBox_kisyukubun0.Text = "全件"
            Me.Close()
            Exit Sub
        End If

        If syushi_nyuryoku.table_control(line_y + 19) = "" Then
        Else
            ' Box 4 stores number 3 and copies table_control(23) into the caller's box.
            syushi_ichiran.kisyukubun_bangou = line_y - 1

            syushi_ichiran.TextBox_kisyukubun0.Text = syushi_nyuryoku.table_control(line_y + 19)
            Me.Close()

        End If


    End Sub

    Private Sub TextBox_kisyukubun_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub TextBox_kisyukubun_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Shared by all ten boxes. It needs line_y to already hold the entered box, which the per-box
    ''' Enter handlers set.
    ''' </summary>
    Private Sub TextBox_kisyukubun_Enter(ByVal sender As Object, ByVal e As System.EventArgs)

        line_color()
    End Sub

    ''' <summary>
    ''' Each per-box handler records which box has focus. line_color and kisyukubun_sentaku both
    ''' read that index.
    ''' </summary>
    Private Sub TextBox_kisyukubun1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun1.Enter

        line_y = 1
    End Sub

    Private Sub TextBox_kisyukubun2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun2.Enter

        line_y = 2
    End Sub

    Private Sub TextBox_kisyukubun3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun3.Enter

        line_y = 3
    End Sub

    Private Sub TextBox_kisyukubun4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun4.Enter

        line_y = 4
    End Sub

    Private Sub TextBox_kisyukubun5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun5.Enter

        line_y = 5
    End Sub

    Private Sub TextBox_kisyukubun6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun6.Enter

        line_y = 6
    End Sub

    Private Sub TextBox_kisyukubun7_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun7.Enter

        line_y = 7
    End Sub

    Private Sub TextBox_kisyukubun8_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun8.Enter

        line_y = 8
    End Sub

    Private Sub TextBox_kisyukubun9_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun9.Enter

        line_y = 9
    End Sub

    Private Sub TextBox_kisyukubun10_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyukubun10.Enter

        line_y = 10
    End Sub

    ''' <summary>
    ''' Pink marks only the box at line_y, and the other nine go back to the window colour.
    ''' </summary>
    Private Sub line_color()
        For i = 1 To 10
            If i = line_y Then
                textbox_kisyukubun(i).BackColor = System.Drawing.Color.Pink

            Else
                textbox_kisyukubun(i).BackColor = System.Drawing.SystemColors.Window

            End If

        Next i

    End Sub


End Class
