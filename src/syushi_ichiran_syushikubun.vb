''' <summary>
''' Shows ten category rows in a small form placed over syushi_ichiran's category box, and lets the
''' user pick one row by clicking it or pressing Enter. Load fills the rows: row 1 is "全件" and rows
''' 2–10 come from syushi_nyuryoku.table_control entries 11–19. It then focuses the row that matches
''' syushi_ichiran.syushikubun_bangou. Entering a box records its row in line_y and repaints the
''' highlight. Choosing a row writes its name, a text color and a zero-based number back to
''' syushi_ichiran, then closes the form.
''' </summary>
Public Class syushi_ichiran_syushikubun

    '（モーダレス）
    Dim textbox_syushikubun(10) As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Holds the focused row as a 1-based number. The per-box Enter handlers set it, and line_color
    ''' and syushikubun_sentaku read it.
    ''' </summary>
    Dim line_y As Integer



    Private Sub syushi_ichiran_syushikubun_Closing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim closeStatus = e.CloseReason
    End Sub

    Private Sub syushi_ichiran_syushikubun_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' These styles make the form repaint on resize and draw through a double buffer.
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        '位置（ファレント画面で選択した位置と操作）
        Me.Top = syushi_ichiran.Top + syushi_ichiran.TextBox_syushikubun0.Location.Y
        Me.Left = syushi_ichiran.Left + syushi_ichiran.TextBox_syushikubun0.Location.X


        '---------------------------------------------
        '   テキストボックス　設定
        '---------------------------------------------
        '-----------------------------------
        'テキストボックス  配列化
        '-----------------------------------
        ReDim textbox_syushikubun(10)
        ' Slot 0 stays empty, so the array index is the same as the row number held in line_y.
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


        ' The Handles-clause Enter handlers were hooked up when the form was built, before these.
        ' They therefore run first, so line_y is already updated when line_color reads it.
        For i = 1 To 10
            AddHandler textbox_syushikubun(i).Enter, AddressOf TextBox_syushikubun_Enter
            AddHandler textbox_syushikubun(i).KeyPress, AddressOf TextBox_syushikubun_KeyPress
            AddHandler textbox_syushikubun(i).Leave, AddressOf TextBox_syushikubun_Leave
            AddHandler textbox_syushikubun(i).Click, AddressOf TextBox_syushikubun_Click
            AddHandler textbox_syushikubun(i).KeyDown, AddressOf TextBox_syushikubun_keydown
        Next

        '-----------------------------------
        '収支区分　区分名の表示
        '-----------------------------------
        textbox_syushikubun(1).Text = "全件"
        For i = 2 To 10
            ' Row i shows table_control(i + 9), so row 2 shows entry 11 and row 10 shows entry 19.
            ' syushikubun_sentaku uses the same offset.
            textbox_syushikubun(i).Text = syushi_nyuryoku.table_control(i + 9)


        Next i


        ' syushikubun_bangou is zero-based, so 0 selects the "全件" row. A value outside 0–9 would
        ' index past the ten boxes. Select raises Enter, which sets line_y and paints the
        ' highlight.
        line_y = syushi_ichiran.syushikubun_bangou + 1
        textbox_syushikubun(line_y).Select()



    End Sub

    Private Sub TextBox_syushikubun_Enter(sender As Object, e As EventArgs)
        line_color()
    End Sub


    Private Sub TextBox_syushikubun_Click(sender As Object, e As EventArgs)
        '※選択処理　（マウスでのクリック）
        syushikubun_sentaku()
    End Sub

    Private Sub TextBox_syushikubun_KeyPress(sender As Object, e As KeyPressEventArgs)
        '※選択処理　（キー操作でのクリック）
        If e.KeyChar = vbCr Then
            syushikubun_sentaku()
        End If
    End Sub

    Private Sub syushikubun_sentaku()
        ' A row whose category name is empty cannot be chosen, while row 1 can always be chosen.
        If line_y > 1 AndAlso syushi_nyuryoku.table_control(line_y + 9) = "" Then Exit Sub

        '※色を設定
        Select Case line_y
            ' The chosen category shows in blue on the parent for row 2 and in fuchsia for row 3.
            ' Every other row uses the normal text color.
            Case = 2
                syushi_ichiran.TextBox_syushikubun0.ForeColor = Color.Blue
            Case = 3
                syushi_ichiran.TextBox_syushikubun0.ForeColor = Color.Fuchsia
            Case Else
                syushi_ichiran.TextBox_syushikubun0.ForeColor = SystemColors.WindowText
        End Select

        '※選択した区分を親画面へ反映
        If line_y = 1 Then
            syushi_ichiran.TextBox_syushikubun0.ForeColor = SystemColors.WindowText
            syushi_ichiran.TextBox_syushikubun0.Text = textbox_syushikubun(1).Text
            ' Choosing "全件" stores 0, so the next Load focuses row 1 again.
            syushi_ichiran.syushikubun_bangou = line_y - 1
            Me.Close()
        ElseIf syushi_nyuryoku.table_control(line_y + 9) = "" Then
        Else
            syushi_ichiran.TextBox_syushikubun0.Text = syushi_nyuryoku.table_control(line_y + 9)
            ' Stores line_y - 1; for example, row 3 stores 2, and the next Load adds 1 to get back
            ' to row 3.
            syushi_ichiran.syushikubun_bangou = line_y - 1
            Me.Close()
        End If


    End Sub

    Private Sub TextBox_syushikubun_keydown(sender As Object, e As KeyEventArgs)
    End Sub

    Private Sub TextBox_syushikubun_Leave(sender As Object, e As EventArgs)

    End Sub

    Private Sub TextBox_syushikubun1_Enter(sender As Object, e As EventArgs) Handles TextBox_syushikubun1.Enter
        line_y = 1
    End Sub

    Private Sub TextBox_syushikubun2_Enter(sender As Object, e As EventArgs) Handles TextBox_syushikubun2.Enter
        line_y = 2
    End Sub

    Private Sub TextBox_syushikubun3_Enter(sender As Object, e As EventArgs) Handles TextBox_syushikubun3.Enter
        line_y = 3
    End Sub

    Private Sub TextBox_syushikubun4_Enter(sender As Object, e As EventArgs) Handles TextBox_syushikubun4.Enter
        line_y = 4
    End Sub

    Private Sub TextBox_syushikubun5_Enter(sender As Object, e As EventArgs) Handles TextBox_syushikubun5.Enter
        line_y = 5
    End Sub

    Private Sub TextBox_syushikubun6_Enter(sender As Object, e As EventArgs) Handles TextBox_syushikubun6.Enter
        line_y = 6
    End Sub

    Private Sub TextBox_syushikubun7_Enter(sender As Object, e As EventArgs) Handles TextBox_syushikubun7.Enter
        line_y = 7
    End Sub

    Private Sub TextBox_syushikubun8_Enter(sender As Object, e As EventArgs) Handles TextBox_syushikubun8.Enter
        line_y = 8
    End Sub

    Private Sub TextBox_syushikubun9_Enter(sender As Object, e As EventArgs) Handles TextBox_syushikubun9.Enter
        line_y = 9
    End Sub

    Private Sub TextBox_syushikubun10_Enter(sender As Object, e As EventArgs) Handles TextBox_syushikubun10.Enter
        line_y = 10
    End Sub

    ''' <summary>
    ''' Paints the row matching line_y pink and every other row with the window color, so exactly
    ''' one row stands out while line_y is between 1 and 10.
    ''' </summary>
    Private Sub line_color()
        For i = 1 To 10
            If i = line_y Then
                textbox_syushikubun(i).BackColor = Color.Pink
            Else
                textbox_syushikubun(i).BackColor = SystemColors.Window
            End If
        Next

    End Sub


End Class
