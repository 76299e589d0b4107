''' <summary>
''' Picker for ball rates: row i shows entry (i + kashidama_hyoji_pointer - 2), where entry 0 is
''' "全件" and entries 1 to kashidama_kensu are syushi_nyuryoku.table_kashidama, so the scrollbar
''' value always equals the entry shown in row 1.
''' </summary>
Public Class syushi_ichiran_kashidama
    Public textbox_kashidama() As TextBox
    Private line_y As Integer
    Private kashidama_hyoji_pointer As Integer
    Private Sub syushi_ichiran_kashidama_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim reason = e.CloseReason
    End Sub
    Private Sub syushi_ichiran_kashidama_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.SetStyle(ControlStyles.ResizeRedraw, True)   '画面リサイズ時の描画スタイル
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)   '描画をオーナードローに
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)  '全ての描画をWM_PAINT時に

        ' Takes effect because StartPosition is Manual; the picker opens over the list screen's
        ' ball-rate box.
        Me.Top = syushi_ichiran.Top + syushi_ichiran.TextBox_kashidama.Location.Y '画面左上隅座標
        Me.Left = syushi_ichiran.Left + syushi_ichiran.TextBox_kashidama.Location.X

        ' Index 0 is unused so the array index matches the row number.
        ReDim textbox_kashidama(10)

        textbox_kashidama(1) = TextBox_kashidama1
        textbox_kashidama(2) = TextBox_kashidama2
        textbox_kashidama(3) = TextBox_kashidama3
        textbox_kashidama(4) = TextBox_kashidama4
        textbox_kashidama(5) = TextBox_kashidama5
        textbox_kashidama(6) = TextBox_kashidama6
        textbox_kashidama(7) = TextBox_kashidama7
        textbox_kashidama(8) = TextBox_kashidama8
        textbox_kashidama(9) = TextBox_kashidama9
        textbox_kashidama(10) = TextBox_kashidama10

        For i = 1 To 10
            AddHandler textbox_kashidama(i).Enter, AddressOf Me.TextBox_kashidama_Enter  'anddresof 変数には＿なし
            AddHandler textbox_kashidama(i).KeyPress, AddressOf Me.TextBox_kashidama_KeyPress    'anddresof 変数には＿なし
            AddHandler textbox_kashidama(i).Leave, AddressOf Me.TextBox_kashidama_Leave  'anddresof 変数には＿なし
            AddHandler textbox_kashidama(i).Click, AddressOf Me.TextBox_kashidama_Click  'anddresof 変数には＿なし
            AddHandler textbox_kashidama(i).KeyDown, AddressOf Me.TextBox_kashidama_keydown '変数名が＝なし
        Next i

        ' Tab moves down rows 1 to 10 and then to the scrollbar (11).
        For i = 1 To 10
            textbox_kashidama(i).TabIndex = i
        Next

        VScrollBar_kensu.TabIndex = 11

        ' Plus one so that row 1 opens on the rate currently chosen on the list screen. The
        ' pointer is an index into table_kashidama, 0 being "全件".
        kashidama_hyoji_pointer = syushi_ichiran.kashidama_pointer + 1
        ' A pointer left over from a longer list would put Value above Maximum, so the list then
        ' opens at "全件".
        If kashidama_hyoji_pointer - 1 > syushi_nyuryoku.kashidama_kensu Then
            kashidama_hyoji_pointer = 1
        End If

        kashidama_hyouji()

        ' With the default LargeChange of 10, the highest reachable value is Maximum - 9, which is
        ' the count; e.g. 5 rates give Maximum 14, so the last page starts with rate 5 in row 1.
        VScrollBar_kensu.Maximum = syushi_nyuryoku.kashidama_kensu + 9 '貸玉の数+9
        ' Maximum must be set first, because a Value above Maximum throws. This fires
        ' ValueChanged, which recomputes the same pointer.
        VScrollBar_kensu.Value = kashidama_hyoji_pointer - 1

        ' Selecting raises Enter, which sets line_y to 1 and highlights the row.
        textbox_kashidama(1).Select()   '1行目をアクティブにする
    End Sub
    Private Sub TextBox_kashidama_Click(ByVal sender As Object, ByVal e As EventArgs)
        kashidama_sentaku()
    End Sub
    Private Sub TextBox_kashidama_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = vbCr Then
            kashidama_sentaku()
        End If
    End Sub
    '貸玉選択
    Private Sub kashidama_sentaku()
        Dim x As Integer
        ' Same formula as kashidama_hyouji, so the chosen entry is the one shown in the focused
        ' row.
        x = line_y - 2 + kashidama_hyoji_pointer 'マスター行番号
        If x >= 0 And x <= syushi_nyuryoku.kashidama_kensu Then
            If x = 0 Then
                syushi_ichiran.TextBox_kashidama.Text = "全件"
            Else
                syushi_ichiran.TextBox_kashidama.Text = syushi_nyuryoku.table_kashidama(x)
            End If
            ' The totals compare table_kashidama(kashidama_pointer) with each record's rate, so
            ' the index is stored, not the rate itself.
            syushi_ichiran.kashidama_pointer = x
            Close()
        End If
    End Sub
    Private Sub TextBox_kashidama_keydown(ByVal sender As Object,
                                            ByVal e As KeyEventArgs) '引数には＿なし
    End Sub

    Private Sub TextBox_kashidama_Leave(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
    ''' <summary>
    ''' The per-row Handles handlers were attached when the designer assigned the fields, before
    ''' these AddHandler calls, so line_y is already set when this runs.
    ''' </summary>
    Private Sub TextBox_kashidama_Enter(ByVal sender As Object, ByVal e As EventArgs)
        line_color()
    End Sub
    Private Sub TextBox_kashidama1_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_kashidama1.Enter
        line_y = 1
    End Sub
    Private Sub TextBox_kashidama2_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_kashidama2.Enter
        line_y = 2
    End Sub
    Private Sub TextBox_kashidama3_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_kashidama3.Enter
        line_y = 3
    End Sub
    Private Sub TextBox_kashidama4_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_kashidama4.Enter
        line_y = 4
    End Sub
    Private Sub TextBox_kashidama5_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_kashidama5.Enter
        line_y = 5
    End Sub
    Private Sub TextBox_kashidama6_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_kashidama6.Enter
        line_y = 6
    End Sub
    Private Sub TextBox_kashidama7_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_kashidama7.Enter
        line_y = 7
    End Sub
    Private Sub TextBox_kashidama8_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_kashidama8.Enter
        line_y = 8
    End Sub
    Private Sub TextBox_kashidama9_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_kashidama9.Enter
        line_y = 9
    End Sub
    Private Sub TextBox_kashidama10_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_kashidama10.Enter
        line_y = 10
    End Sub
    Private Sub VScrollBar_kensu_Enter(sender As Object, e As EventArgs) Handles VScrollBar_kensu.Enter
        ' Zero matches no row, so no row stays pink while the scrollbar has focus.
        line_y = 0
        line_color()
    End Sub

    Private Sub VScrollBar_kensu_ValueChanged(sender As Object, e As EventArgs) Handles VScrollBar_kensu.ValueChanged
        kashidama_hyoji_pointer = VScrollBar_kensu.Value + 1
        kashidama_hyouji()
    End Sub
    Private Sub VScrollBar_kensu_Leave(sender As Object, e As EventArgs) Handles VScrollBar_kensu.Leave
    End Sub
    Private Sub line_color()
        For i = 1 To 10
            If i = line_y Then
                textbox_kashidama(i).BackColor = Color.Pink
            Else
                textbox_kashidama(i).BackColor = SystemColors.Window
            End If
        Next i
    End Sub
    ''' <summary>
    ''' Entry 0 is shown as "全件" without writing it into the shared table_kashidama. Rows past
    ''' kashidama_kensu are blanked; kashidama_sentaku ignores them, so clicking a blank row keeps
    ''' the picker open.
    ''' </summary>
    Private Sub kashidama_hyouji()
        Dim x As Integer
        For i = 1 To 10
            x = i + kashidama_hyoji_pointer - 2 'マスター行番号

            If x = 0 Then
                textbox_kashidama(i).Text = "全件"
            ElseIf x <= syushi_nyuryoku.kashidama_kensu Then
                ' The table already holds the "0.000" form, e.g. "4.000".
                textbox_kashidama(i).Text = syushi_nyuryoku.table_kashidama(x)
            Else
                textbox_kashidama(i).Text = ""
            End If
        Next
    End Sub
End Class
