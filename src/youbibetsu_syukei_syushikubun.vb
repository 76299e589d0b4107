''' <summary>
''' Pop-up list of ten text boxes from which the user picks one value for youbibetsu_syukei's
''' TextBox_syushikubun. Load fills row 1 with "全件" and rows 2–10 from
''' syushi_nyuryoku.table_control(11) through (19), then focuses the row matching the parent's
''' current syushikubun_bangou. Entering a row stores its number in line_y and highlights it. A
''' click or the Enter key calls syushikubun_sentaku, which writes the row's text and zero-based
''' index back to the parent and closes the form. Rows whose source entry is empty stay
''' unselectable.
''' </summary>
Public Class youbibetsu_syukei_syushikubun

    Private textbox_syushikubun(10) As TextBox
    Private line_y As Integer

    Private Sub youbibetsu_syukei_syushikubun_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Private Sub youbibetsu_syukei_syushikubun_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Double buffering with user painting reduces flicker when the form is resized or redrawn.
        Me.SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.DoubleBuffer Or ControlStyles.UserPaint Or _
        ControlStyles.AllPaintingInWmPaint, True)

        ' Places the pop-up at the parent form's position plus the offset of the parent's text
        ' box, so it opens over that box.
        Me.Top = youbibetsu_syukei.Top + youbibetsu_syukei.TextBox_syushikubun.Location.Y
        Me.Left = youbibetsu_syukei.Left + youbibetsu_syukei.TextBox_syushikubun.Location.X

        ' Slot 0 is never filled, so the rows use the numbers 1 to 10 as indexes.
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

        Dim i As Integer
        For i = 1 To 10
            ' Every row shares these handlers. Each row's own Handles-clause Enter handler was
            ' attached when the controls were created, before Load, so it sets line_y before
            ' line_color runs.
            AddHandler textbox_syushikubun(i).Enter, AddressOf TextBox_syushikubun_Enter
            AddHandler textbox_syushikubun(i).KeyPress, AddressOf TextBox_syushikubun_KeyPress
            AddHandler textbox_syushikubun(i).Leave, AddressOf TextBox_syushikubun_Leave
            AddHandler textbox_syushikubun(i).Click, AddressOf TextBox_syushikubun_Click
            AddHandler textbox_syushikubun(i).KeyDown, AddressOf TextBox_syushikubun_keydown
        Next i

        ' syushikubun_bangou is zero-based, so 0 selects row 1. A value outside 0 to 9 would index
        ' past the array.
        line_y = youbibetsu_syukei.syushikubun_bangou + 1

        textbox_syushikubun(1).Text = "全件"
        Dim k As Integer
        For k = 2 To 10
            ' Row k shows table_control(k + 9). For example, row 2 shows entry 11 and row 10 shows
            ' entry 19.
            textbox_syushikubun(k).Text = syushi_nyuryoku.table_control(k + 9)
        Next k

        textbox_syushikubun(line_y).Select()

    End Sub

    Private Sub syushikubun_sentaku()
        With youbibetsu_syukei
            ' A row with an empty entry does nothing, and the form stays open.
            If line_y > 1 AndAlso syushi_nyuryoku.table_control(line_y + 9) = "" Then Exit Sub
            Select Case line_y
                Case 2
                    ' Row 2 turns the parent's text blue and row 3 turns it fuchsia. All other
                    ' rows use the default text colour.
                    .TextBox_syushikubun.ForeColor = Color.Blue
                Case 3
                    .TextBox_syushikubun.ForeColor = Color.Fuchsia
                Case Else
                    .TextBox_syushikubun.ForeColor = SystemColors.WindowText
            End Select

            If line_y = 1 Then
                .TextBox_syushikubun.ForeColor = SystemColors.WindowText
                .TextBox_syushikubun.Text = textbox_syushikubun(1).Text
                ' Stores the zero-based index, so the next Load reopens on this row. For example,
                ' choosing row 3 stores 2 and copies table_control(12).
                .syushikubun_bangou = line_y - 1
                Me.Close()
            Else
                If syushi_nyuryoku.table_control(line_y + 9) <> "" Then
                    .TextBox_syushikubun.Text = syushi_nyuryoku.table_control(line_y + 9)
                    .syushikubun_bangou = line_y - 1
                    Me.Close()
                End If
            End If
        End With

    End Sub

    Private Sub TextBox_syushikubun_Click(sender As Object, e As EventArgs)
        syushikubun_sentaku()
    End Sub

    Private Sub TextBox_syushikubun_KeyPress(sender As Object, e As KeyPressEventArgs)
        If e.KeyChar = vbCr Then
            syushikubun_sentaku()
        End If
    End Sub

    Private Sub TextBox_syushikubun_keydown(sender As Object, e As KeyEventArgs)

    End Sub

    '全てのテキストボックスに適用
    Private Sub TextBox_syushikubun_Leave(sender As Object, e As EventArgs)
    End Sub

    '全てのテキストボックスに適用
    Private Sub TextBox_syushikubun_Enter(sender As Object, e As EventArgs)
        ' Relies on line_y having already been set by the row-specific Enter handler.
        line_color()
    End Sub

    Private Sub TextBox_syushikubun1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun1.Enter
        line_y = 1
    End Sub

    Private Sub TextBox_syushikubun2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun2.Enter
        line_y = 2
    End Sub

    Private Sub TextBox_syushikubun3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun3.Enter
        line_y = 3
    End Sub

    Private Sub TextBox_syushikubun4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun4.Enter
        line_y = 4
    End Sub

    Private Sub TextBox_syushikubun5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun5.Enter
        line_y = 5
    End Sub

    Private Sub TextBox_syushikubun6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun6.Enter
        line_y = 6
    End Sub

    Private Sub TextBox_syushikubun7_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun7.Enter
        line_y = 7
    End Sub

    Private Sub TextBox_syushikubun8_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun8.Enter
        line_y = 8
    End Sub

    Private Sub TextBox_syushikubun9_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun9.Enter
        line_y = 9
    End Sub

    Private Sub TextBox_syushikubun10_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_syushikubun10.Enter
        line_y = 10
    End Sub


    ''' <summary>
    ''' Paints only the row numbered line_y pink and clears the other nine.
    ''' </summary>
    Private Sub line_color()
        Dim i As Integer
        For i = 1 To 10
            If i = line_y Then
                textbox_syushikubun(i).BackColor = Color.Pink
            Else
                textbox_syushikubun(i).BackColor = SystemColors.Window
            End If
        Next i
    End Sub

End Class
