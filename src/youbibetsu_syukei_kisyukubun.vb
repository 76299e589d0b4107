''' <summary>
''' Acts as a pop-up picker over youbibetsu_syukei. On load it places itself at that form's
''' TextBox_kisyukubun, fills ten boxes with a fixed first entry and entries 21 to 29 of
''' syushi_nyuryoku.table_control, and focuses the row matching youbibetsu_syukei.kisyukubun_bangou.
''' Focusing a box records its row in line_y and repaints the highlight, and a click or Enter key
''' then commits that row back to youbibetsu_syukei and closes the form. Row numbers run one above
''' the stored number, so row 1 corresponds to 0.
''' </summary>
Public Class youbibetsu_syukei_kisyukubun
    ''' <summary>
    ''' Focused row, 1 to 10, set by each box's own Enter handler and read by line_color and
    ''' kisyukubun_sentaku.
    ''' </summary>
    Dim line_y As Integer
    ''' <summary>
    ''' Used as indexes 1 to 10 after the ReDim in Load, while element 0 stays Nothing, so loops
    ''' over it must start at 1.
    ''' </summary>
    Dim textbox_kisyukubun() As TextBox

    Private Sub youbibetsu_syukei_kisyukubun_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub kisyu_touroku_kisyukubun_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Requests double-buffered, fully user-painted drawing that redraws on resize.
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        ' The owner form's origin plus the text box's client offset places the picker roughly over
        ' that box.
        Me.Top = youbibetsu_syukei.Top + youbibetsu_syukei.TextBox_kisyukubun.Location.Y
        Me.Left = youbibetsu_syukei.Left + youbibetsu_syukei.TextBox_kisyukubun.Location.X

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

        ' These shared handlers are added after the Handles wiring, so on Enter the per-box
        ' handler sets line_y before line_color paints.
        For i = 1 To 10
            AddHandler textbox_kisyukubun(i).Enter, AddressOf TextBox_kisyukubun_Enter
            AddHandler textbox_kisyukubun(i).KeyPress, AddressOf TextBox_kisyukubun_KeyPress
            AddHandler textbox_kisyukubun(i).Leave, AddressOf TextBox_kisyukubun_Leave
            AddHandler textbox_kisyukubun(i).Click, AddressOf TextBox_kisyukubun_Click
        Next

        For i = 1 To 10
            textbox_kisyukubun(i).TabIndex = i
        Next

        textbox_kisyukubun(1).Text = "全件"
        For i = 2 To 10
            ' Box i shows table entry i + 19, so box 2 shows entry 21 and box 10 shows entry 29;
            ' an empty entry gives a blank row that cannot be committed.
            textbox_kisyukubun(i).Text = syushi_nyuryoku.table_control(i + 19)
        Next

        ' Stored number 0 means the fixed first row, so kisyukubun_bangou = 3 focuses box 4.
        line_y = youbibetsu_syukei.kisyukubun_bangou + 1

        ' Selecting raises Enter, which sets line_y again and draws the first highlight.
        textbox_kisyukubun(line_y).Select()
    End Sub

    Private Sub TextBox_kisyukubun_Click(sender As Object, e As EventArgs)
        kisyukubun_sentaku()
    End Sub

    Private Sub TextBox_kisyukubun_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Chr(13) is the Enter key; e.Handled is not set, so other keys still reach the text box.
        If e.KeyChar = Chr(13) Then
            kisyukubun_sentaku()
        End If
    End Sub

    ''' <summary>
    ''' Row 1 always commits, while other rows commit only when their table entry is non-empty;
    ''' otherwise nothing changes and the form stays open. For row 3 with a non-empty entry 22, the
    ''' owner gets Lime text, kisyukubun_bangou = 2 and that entry's text.
    ''' </summary>
    Private Sub kisyukubun_sentaku()
        If line_y > 1 AndAlso syushi_nyuryoku.table_control(line_y + 19) = "" Then Exit Sub
        ' The early exit above has already dropped empty rows, so this color is applied only when
        ' a commit follows.
        Select Case line_y
            Case 2
                youbibetsu_syukei.TextBox_kisyukubun.ForeColor = Color.Aqua
            Case 3
                youbibetsu_syukei.TextBox_kisyukubun.ForeColor = Color.Lime
            Case Else
                youbibetsu_syukei.TextBox_kisyukubun.ForeColor = SystemColors.WindowText
        End Select

        If line_y - 1 = 0 Then
            youbibetsu_syukei.kisyukubun_bangou = line_y - 1
            youbibetsu_syukei.TextBox_kisyukubun.Text = "全件"
            Me.Close()
        Else
            If syushi_nyuryoku.table_control(line_y + 19) <> "" Then
                youbibetsu_syukei.kisyukubun_bangou = line_y - 1
                youbibetsu_syukei.TextBox_kisyukubun.Text = syushi_nyuryoku.table_control(line_y + 19)
                Me.Close()
            End If
        End If
    End Sub

    Private Sub TextBox_kisyukubun_keydown(sender As Object, e As KeyEventArgs)
    End Sub

    Private Sub TextBox_kisyukubun_Leave(sender As Object, e As EventArgs)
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
        line_color()
    End Sub
    Private Sub TextBox_kisyukubun9_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun9.Enter
        line_y = 9
    End Sub
    Private Sub TextBox_kisyukubun10_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun10.Enter
        line_y = 10
    End Sub


    ''' <summary>
    ''' Paints the row at line_y pink and resets every other row, so exactly one row is highlighted
    ''' while line_y is 1 to 10.
    ''' </summary>
    Private Sub line_color()
        For i = 1 To 10
            If i = line_y Then
                textbox_kisyukubun(i).BackColor = Color.Pink
            Else
                textbox_kisyukubun(i).BackColor = SystemColors.Window
            End If
        Next
    End Sub

End Class
