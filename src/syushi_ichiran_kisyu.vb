''' <summary>
''' A pop-up list form that lets the user pick one entry for the parent form syushi_ichiran. On load
''' it places itself over the parent's TextBox_kisyu0 and copies the rows of
''' syushi_nyuryoku.table_kisyu whose column 54 is 0 into table_kisyu2. It then shows ten of those
''' entries at a time in paired text boxes, and VScrollBar_kensu scrolls them. The Enter handlers
''' record the focused line in line_y, and kisyu_hyouji_pointer records the scroll position.
''' Clicking a line or pressing Enter on it writes that entry back to syushi_ichiran and closes the
''' form.
''' </summary>
Public Class syushi_ichiran_kisyu

    ''' <summary>
    ''' Slots 1 to 10 hold the name boxes for the ten visible lines; slot 0 stays empty.
    ''' </summary>
    Public textbox_kisyu() As TextBox
    ''' <summary>
    ''' Slots 1 to 10 hold the category boxes paired with the name boxes on the same lines.
    ''' </summary>
    Private textbox_kisyukubun() As TextBox
    ''' <summary>
    ''' Visible line (1 to 10) that last received focus; 0 while the scroll bar has focus, so no
    ''' line is highlighted.
    ''' </summary>
    Private line_y As Integer
    ''' <summary>
    ''' The top visible line shows table_kisyu2 index kisyu_hyouji_pointer - 1, so the value 1 puts
    ''' the 全件 row at the top.
    ''' </summary>
    Private kisyu_hyouji_pointer As Integer
    ''' <summary>
    ''' Row 0 is the 全件 entry, and rows 1 to kisyu2_cnt are the filtered entries, with column 1
    ''' holding the number and column 2 the name. The source loop reads at most 1000 rows, so the
    ''' bound of 1000 always fits.
    ''' </summary>
    Private table_kisyu2(1000, 2) As String
    Private kisyu2_cnt As Integer

    Private Sub syushi_ichiran_kisyu_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If e.CloseReason <> CloseReason.TaskManagerClosing Then
        End If
    End Sub

    Private Sub syushi_ichiran_kisyu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Double-buffered user painting reduces flicker when the form is resized or redrawn.
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        ' Positions the form's top-left corner at the parent's TextBox_kisyu0, measured from the
        ' parent's own top-left corner.
        Me.Top = syushi_ichiran.Top + syushi_ichiran.TextBox_kisyu0.Location.Y
        Me.Left = syushi_ichiran.Left + syushi_ichiran.TextBox_kisyu0.Location.X

        '*** textbox関係 配列に追加 ***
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

        For cnt = 1 To 10
            ' These shared handlers are attached after the per-box Handles handlers, which are
            ' wired when the designer assigns the controls. So on Enter, line_y is already set
            ' when line_color runs.
            AddHandler textbox_kisyu(cnt).Enter, New System.EventHandler(AddressOf TextBox_kisyu_Enter)
            AddHandler textbox_kisyu(cnt).KeyPress, New System.Windows.Forms.KeyPressEventHandler(AddressOf TextBox_kisyu_KeyPress)
            AddHandler textbox_kisyu(cnt).Leave, New System.EventHandler(AddressOf TextBox_kisyu_Leave)
            AddHandler textbox_kisyu(cnt).Click, New System.EventHandler(AddressOf TextBox_kisyu_Click)
            AddHandler textbox_kisyu(cnt).KeyDown, New System.Windows.Forms.KeyEventHandler(AddressOf TextBox_kisyu_keydown)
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

        For cnt = 1 To 10
            AddHandler textbox_kisyukubun(cnt).Enter, New System.EventHandler(AddressOf TextBox_kisyukubun_Enter)
            AddHandler textbox_kisyukubun(cnt).KeyPress, New System.Windows.Forms.KeyPressEventHandler(AddressOf TextBox_kisyukubun_KeyPress)
            AddHandler textbox_kisyukubun(cnt).Leave, New System.EventHandler(AddressOf TextBox_kisyukubun_Leave)
            AddHandler textbox_kisyukubun(cnt).Click, New System.EventHandler(AddressOf TextBox_kisyukubun_Click)
        Next


        '  tabindex
        For cnt = 1 To 10
            ' Only the name boxes and the scroll bar get tab order here; the category boxes keep
            ' their designer tab indexes.
            textbox_kisyu(cnt).TabIndex = cnt
        Next
        VScrollBar_kensu.TabIndex = 11


        '*** 項目数 ***cnt-----------------------
        kisyu2_cnt = 0
        For cnt = 1 To 1000 Step 1
            If syushi_nyuryoku.table_kisyu(cnt, 54) = 0 Then
                kisyu2_cnt = kisyu2_cnt + 1
                ' Entries are packed densely from index 1, so skipped source rows leave no gaps.
                table_kisyu2(kisyu2_cnt, 2) = syushi_nyuryoku.table_kisyu(cnt, 2)
                table_kisyu2(kisyu2_cnt, 1) = syushi_nyuryoku.table_kisyu(cnt, 1)
            End If
        Next
        ' Row 0 is a fixed 全件 entry whose number is "0", placed ahead of the real entries.
        table_kisyu2(0, 2) = "全件"
        table_kisyu2(0, 1) = "0"
        line_y = 1
        kisyu_hyouji_pointer = 1
        For cnt = 0 To kisyu2_cnt
            If syushi_ichiran.kisyu_bangou = Val(table_kisyu2(cnt, 1)) Then
                kisyu_hyouji_pointer = cnt + 1
                cnt = kisyu2_cnt
            End If
        Next
        kisyu_hyouji()
        ' Maximum is set before Value, because a Value above the current Maximum raises an
        ' exception.
        VScrollBar_kensu.Maximum = kisyu2_cnt + 9
        ' The scroll value equals the table_kisyu2 index shown on the top line, which keeps it
        ' consistent with VScrollBar_kensu_ValueChanged.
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
    ''' Maps the focused line to its entry with the same formula kisyu_hyouji uses. For example,
    ''' line_y 3 with a pointer of 4 gives index 5. Blank lines past the last entry give an index
    ''' above kisyu2_cnt and are ignored, leaving the form open.
    ''' </summary>
    Private Sub kisyu_sentaku()
        Dim cnt As Integer
        cnt = line_y - 2 + kisyu_hyouji_pointer
        If cnt <= kisyu2_cnt Then
            ' Choosing 全件 passes back the number "0".
            syushi_ichiran.kisyu_bangou = table_kisyu2(cnt, 1)
            If cnt = 0 Then
                syushi_ichiran.TextBox_kisyu0.Text = table_kisyu2(cnt, 2)
            Else
                syushi_ichiran.TextBox_kisyu0.Text = table_kisyu2(cnt, 2)
            End If
            Me.Close()
        End If
    End Sub
    '   キー入力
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

    '  textbox_kisyukubun）関連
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
    '  VScrollBar_kensu
    Private Sub VScrollBar_kensu_Enter(sender As Object, e As EventArgs) Handles VScrollBar_kensu.Enter
        ' Setting line_y to 0 makes line_color clear every highlight while the scroll bar has
        ' focus.
        line_y = 0
        line_color()
    End Sub
    Private Sub VScrollBar_kensu_ValueChanged(sender As Object, e As EventArgs) Handles VScrollBar_kensu.ValueChanged
        ' Converts the scroll value back into the pointer, so Value n shows index n on the top
        ' line.
        kisyu_hyouji_pointer = VScrollBar_kensu.Value + 1
        kisyu_hyouji()
    End Sub
    Private Sub VScrollBar_kensu_Leave(sender As Object, e As EventArgs) Handles VScrollBar_kensu.Leave

    End Sub
    '*****************************************************************
    Private Sub kisyu_hyouji()
        Dim cnt1, cnt2 As Integer
        Dim juni As Integer
        Dim kisyu_kubun_hantei As Double
        For cnt1 = 1 To 10
            cnt2 = cnt1 + kisyu_hyouji_pointer - 2
            If cnt2 <= kisyu2_cnt Then
                ' Column 1 of the entry is used as the row index back into table_kisyu, and column
                ' 55 of that row holds the category code. The 全件 row looks up row 0.
                kisyu_kubun_hantei = Val(syushi_nyuryoku.table_kisyu(Val(table_kisyu2(cnt2, 1)), 55))
                If kisyu_kubun_hantei = 1 Then
                    ' Category code 1 is drawn in aqua, code 2 in lime, and any other code in the
                    ' normal text colour.
                    textbox_kisyukubun(cnt1).ForeColor = Color.Aqua
                ElseIf kisyu_kubun_hantei = 2 Then
                    textbox_kisyukubun(cnt1).ForeColor = Color.Lime
                Else
                    textbox_kisyukubun(cnt1).ForeColor = SystemColors.WindowText
                End If
                If cnt2 = 0 Then
                    textbox_kisyu(cnt1).Text = table_kisyu2(cnt2, 2)
                    ' The 全件 row has no category text.
                    textbox_kisyukubun(cnt1).Text = ""
                Else
                    textbox_kisyu(cnt1).Text = table_kisyu2(cnt2, 2)
                    ' The category label is read from table_control, offset by 20. For example,
                    ' code 2 reads table_control(22).
                    juni = Val(syushi_nyuryoku.table_kisyu(Val(table_kisyu2(cnt2, 1)), 55)) + 20
                    textbox_kisyukubun(cnt1).Text = syushi_nyuryoku.table_control(juni)
                End If
            Else
                ' Lines past the last entry are blanked, so text left from an earlier scroll
                ' position does not remain.
                textbox_kisyu(cnt1).Text = ""
                textbox_kisyukubun(cnt1).Text = ""
            End If
        Next
    End Sub
    Private Sub line_color()
        Dim cnt As Integer
        For cnt = 1 To 10
            ' Only the line matching line_y is highlighted pink in both boxes; every other line is
            ' reset, so at most one line is highlighted at a time.
            If cnt = line_y Then
                textbox_kisyu(cnt).BackColor = Color.Pink
                textbox_kisyukubun(cnt).BackColor = Color.Pink
            Else
                textbox_kisyu(cnt).BackColor = SystemColors.Window
                textbox_kisyukubun(cnt).BackColor = SystemColors.Window
            End If
        Next
    End Sub
End Class
