Public Class hibetsu_syukei_mise
    Public textbox_mise() As TextBox
    ''' <summary>
    ''' Visible row (1 to 10) of the focused text box, or 0 while the scroll bar has focus;
    ''' line_color highlights this row and mise_sentaku reads it.
    ''' </summary>
    Private line_y As Integer
    ''' <summary>
    ''' One more than the table_mise2 index shown in row 1, so row n shows index n + pointer - 2; a
    ''' value of 1 puts the "全件" entry in the top row.
    ''' </summary>
    Private mise_hyoji_pointer As Integer
    ''' <summary>
    ''' Index 0 holds the "全件" entry with number "0", and indexes 1 to mise2_cnt hold the valid
    ''' records; column 1 is the number compared with mise_bangou, and column 2 is the text shown.
    ''' </summary>
    Dim table_mise2(1000, 2) As String
    ''' <summary>
    ''' Never exceeds 1000, because at most the 1000 source rows are copied.
    ''' </summary>
    Private mise2_cnt As Integer

    Private Sub hibetsu_syukei_mise_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Select Case e.CloseReason
            Case CloseReason.UserClosing

            Case Else

        End Select
    End Sub

    Private Sub hibetsu_syukei_mise_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Redraw on resize and paint double-buffered, which keeps the ten rows from flickering
        ' while they are scrolled.
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        ' Places this list over the owner form's TextBox_mise so it opens as a drop-down from that
        ' field.
        Me.Top = hibetsu_syukei.Top + hibetsu_syukei.TextBox_mise.Location.Y
        Me.Left = hibetsu_syukei.Left + hibetsu_syukei.TextBox_mise.Location.X

        ' Index 0 stays unused, so the array index equals the row number, line_y.
        ReDim textbox_mise(10)
        textbox_mise(1) = TextBox_mise1      'コントロール登録
        textbox_mise(2) = TextBox_mise2
        textbox_mise(3) = TextBox_mise3
        textbox_mise(4) = TextBox_mise4
        textbox_mise(5) = TextBox_mise5
        textbox_mise(6) = TextBox_mise6
        textbox_mise(7) = TextBox_mise7
        textbox_mise(8) = TextBox_mise8
        textbox_mise(9) = TextBox_mise9
        textbox_mise(10) = TextBox_mise10

        Dim i As Integer
        For i = 1 To 10
            ' The per-box Enter handlers with Handles clauses are attached when the controls are
            ' created, before this one, so line_y is already updated when line_color runs.
            AddHandler textbox_mise(i).Enter, AddressOf Me.TextBox_mise_Enter
            AddHandler textbox_mise(i).KeyPress, AddressOf Me.TextBox_mise_KeyPress
            AddHandler textbox_mise(i).Leave, AddressOf Me.TextBox_mise_Leave
            AddHandler textbox_mise(i).Click, AddressOf Me.TextBox_mise_Click
            AddHandler textbox_mise(i).KeyDown, AddressOf Me.TextBox_mise_keydown
        Next


        For i = 1 To 10
            textbox_mise(i).TabIndex = i
        Next i
        VScrollBar_kensu.TabIndex = 11

        '全件数を数える
        mise2_cnt = 0
        ' Keeps only records whose column 54 is 0, packing them into indexes 1.. with no gaps.
        For i = 1 To 1000
            If syushi_nyuryoku.table_mise(i, 54) = 0 Then             '有効なレコード?
                mise2_cnt += 1
                table_mise2(mise2_cnt, 2) = syushi_nyuryoku.table_mise(i, 2)
                table_mise2(mise2_cnt, 1) = syushi_nyuryoku.table_mise(i, 1)
            End If
        Next i
        table_mise2(0, 2) = "全件"
        table_mise2(0, 1) = "0"
        '初期表示のポインタセット
        line_y = 1
        mise_hyoji_pointer = 1
        ' Finds the current mise_bangou and sets the pointer to put it on the top row; for
        ' example, a match at index 3 gives a pointer of 4, and row 1 then shows index 1 + 4 - 2 =
        ' 3.
        For i = 0 To mise2_cnt
            If hibetsu_syukei.mise_bangou = Val(table_mise2(i, 1)) Then
                mise_hyoji_pointer = i + 1
                ' Setting the counter to the limit ends the loop at the first match.
                i = mise2_cnt
            End If
        Next
        Call mise_hyouji()
        ' Maximum has to be set before Value, because assigning a Value above the old Maximum
        ' would throw. If LargeChange is 10, the largest value the user can reach is mise2_cnt,
        ' which leaves the last record alone on row 1.
        VScrollBar_kensu.Maximum = mise2_cnt + 9
        ' Keeps the scroll bar consistent with ValueChanged, which rebuilds the pointer as Value +
        ' 1.
        VScrollBar_kensu.Value = mise_hyoji_pointer - 1

        ' Fires that row's Enter handlers, so the starting row is highlighted.
        textbox_mise(line_y).Select()
    End Sub

    Private Sub TextBox_mise_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Call mise_sentaku()

    End Sub


    Private Sub TextBox_mise_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        If e.KeyChar = Chr(13) Then
            Call mise_sentaku()
        End If

    End Sub

    Private Sub mise_sentaku()
        Dim i As Integer
        ' Uses the same mapping as mise_hyouji, so a click on row 1 with a pointer of 4 picks
        ' index 3; rows past the end give an index above mise2_cnt and are ignored.
        i = (line_y - 2) + mise_hyoji_pointer
        If i <= mise2_cnt Then
            ' Choosing the "全件" row stores its number, "0".
            pachinko.hibetsu_syukei.mise_bangou = table_mise2(i, 1)
            If Val(table_mise2(i, 1)) = 0 Then
                hibetsu_syukei.TextBox_mise.Text = table_mise2(i, 2)

            Else
                hibetsu_syukei.TextBox_mise.Text = table_mise2(i, 2)

            End If
            Me.Close()
        End If

    End Sub

    Private Sub TextBox_mise_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub TextBox_mise_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox_mise_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        line_color()    'ラインカラー

    End Sub
    Private Sub TextBox_mise1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_mise1.Enter
        line_y = 1
    End Sub
    Private Sub TextBox_mise2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_mise2.Enter
        line_y = 2
    End Sub
    Private Sub TextBox_mise3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_mise3.Enter
        line_y = 3
    End Sub
    Private Sub TextBox_mise4_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_mise4.Enter
        line_y = 4
    End Sub
    Private Sub TextBox_mise5_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_mise5.Enter
        line_y = 5
    End Sub
    Private Sub TextBox_mise6_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_mise6.Enter
        line_y = 6
    End Sub
    Private Sub TextBox_mise7_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_mise7.Enter
        line_y = 7
    End Sub
    Private Sub TextBox_mise8_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_mise8.Enter
        line_y = 8
    End Sub
    Private Sub TextBox_mise9_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_mise9.Enter
        line_y = 9
    End Sub
    Private Sub TextBox_mise10_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_mise10.Enter
        line_y = 10
    End Sub
    Private Sub VScrollBar_kensu_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles VScrollBar_kensu.Enter
        line_y = 0
        line_color()    'ラインカラー
    End Sub
    Private Sub VScrollBar_kensu_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VScrollBar_kensu.ValueChanged
        ' The scroll value is the top index, so the pointer is one more.
        mise_hyoji_pointer = VScrollBar_kensu.Value + 1
        Call mise_hyouji()
    End Sub

    Private Sub VScrollBar_kensu_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles VScrollBar_kensu.Leave
    End Sub

    '各行店表示
    Private Sub mise_hyouji()
        Dim i As Integer
        For i = 1 To 10
            Dim goukei As Integer
            ' Uses the table index for row i. It is 0 only when i is 1 and the pointer is 1, so
            ' both branches read the "全件" entry.
            goukei = i + mise_hyoji_pointer - 2
            If goukei <= mise2_cnt Then
                If (i + mise_hyoji_pointer - 2) = 0 Then
                    textbox_mise(i).Text = table_mise2(i - 1, 2)
                Else
                    textbox_mise(i).Text = table_mise2(goukei, 2)
                End If
            Else
                ' Rows past the last record are blanked so that text from a previous scroll
                ' position does not remain.
                textbox_mise(i).Text = ""
            End If
        Next
    End Sub

    Private Sub line_color()
        Dim i As Integer

        ' When line_y is 0, no row matches, so every row is reset and none is highlighted.
        For i = 1 To 10
            If i = line_y Then
                textbox_mise(i).BackColor = System.Drawing.Color.Pink
            Else
                textbox_mise(i).BackColor = System.Drawing.SystemColors.Window
            End If

        Next i

    End Sub

End Class
