Public Class syushi_ichiran_daibangou
    ''' <summary>
    ''' Holds the ten row text boxes at indices 1 to 10, and index 0 is left empty so that an index
    ''' always equals the row number stored in line_y.
    ''' </summary>
    Public textbox_daibangou() As TextBox
    ''' <summary>
    ''' Row that has focus: 1 to 10 for a text box, or 0 while the scroll bar has focus, which
    ''' leaves every row unhighlighted.
    ''' </summary>
    Private line_y As Integer
    ''' <summary>
    ''' Always one more than the scroll bar value, so row i shows table entry i + pointer - 2, which
    ''' is the scroll value plus i minus 1.
    ''' </summary>
    Private daibangou_hyoji_pointer As Integer
    Private Sub syushi_ichiran_daibangou_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim reason = e.CloseReason
    End Sub
    Private Sub syushi_ichiran_daibangou_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.SetStyle(ControlStyles.ResizeRedraw, True)   '画面リサイズ時の描画スタイル
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)   '描画をオーナードローに
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)  '全ての描画をWM_PAINT時に

        ' Opens the list with its top-left corner at the caller's TextBox_daibangou0, offset from
        ' the caller form's own position.
        Me.Top = syushi_ichiran.Top + syushi_ichiran.TextBox_daibangou0.Location.Y '画面左上隅座標
        Me.Left = syushi_ichiran.Left + syushi_ichiran.TextBox_daibangou0.Location.X

        ReDim textbox_daibangou(10)

        textbox_daibangou(1) = TextBox_daibangou1
        textbox_daibangou(2) = TextBox_daibangou2
        textbox_daibangou(3) = TextBox_daibangou3
        textbox_daibangou(4) = TextBox_daibangou4
        textbox_daibangou(5) = TextBox_daibangou5
        textbox_daibangou(6) = TextBox_daibangou6
        textbox_daibangou(7) = TextBox_daibangou7
        textbox_daibangou(8) = TextBox_daibangou8
        textbox_daibangou(9) = TextBox_daibangou9
        textbox_daibangou(10) = TextBox_daibangou10

        ' These handlers run after the per-box Enter handlers wired through Handles, which are
        ' attached when the designer assigns each control, so line_y is already set when
        ' line_color runs.
        For i = 1 To 10
            AddHandler textbox_daibangou(i).Enter, AddressOf Me.TextBox_daibangou_Enter  'anddresof 変数には＿なし
            AddHandler textbox_daibangou(i).KeyPress, AddressOf Me.TextBox_daibangou_KeyPress    'anddresof 変数には＿なし
            AddHandler textbox_daibangou(i).Leave, AddressOf Me.TextBox_daibangou_Leave  'anddresof 変数には＿なし
            AddHandler textbox_daibangou(i).Click, AddressOf Me.TextBox_daibangou_Click  'anddresof 変数には＿なし
            AddHandler textbox_daibangou(i).KeyDown, AddressOf Me.TextBox_daibangou_keydown '変数名が＝なし
        Next i

        For i = 1 To 10
            textbox_daibangou(i).TabIndex = i
        Next

        VScrollBar_kensu.TabIndex = 11

        ' Starting one past the current selection puts the selected entry on row 1. For example,
        ' daibangou_bangou 7 gives pointer 8, and row 1 then shows entry 1 + 8 - 2 = 7.
        daibangou_hyoji_pointer = syushi_ichiran.daibangou_bangou + 1

        daibangou_hyouji()

        ' Maximum is set before Value, so that a Value beyond the old Maximum is not rejected as
        ' out of range.
        VScrollBar_kensu.Maximum = syushi_nyuryoku.daibangou2_cnt + 9 '台番号の数+9
        ' Setting Value raises ValueChanged, which recomputes the same pointer and draws the rows
        ' again.
        VScrollBar_kensu.Value = daibangou_hyoji_pointer - 1

        ' Selecting row 1 fires its Enter handlers, which set line_y to 1 and turn that row pink.
        textbox_daibangou(1).Select()   '1行目をアクティブにする
    End Sub
    Private Sub TextBox_daibangou_Click(ByVal sender As Object, ByVal e As EventArgs)
        daibangou_sentaku()
    End Sub
    Private Sub TextBox_daibangou_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Pressing Enter chooses the focused row, the same as clicking it.
        If e.KeyChar = vbCr Then
            daibangou_sentaku()
        End If
    End Sub
    '台番号選択
    Private Sub daibangou_sentaku()
        Dim x As Integer
        ' Uses the same mapping as daibangou_hyouji, so the chosen row gives the entry it shows.
        ' For example, pointer 5 with line_y 3 gives x = 6.
        x = line_y - 2 + daibangou_hyoji_pointer 'マスター行番号
        ' Rows past the last entry are blank and cannot be chosen, so the form stays open when one
        ' of them is clicked.
        If x <= syushi_nyuryoku.daibangou2_cnt Then
            ' Writes the chosen entry and its index back to the calling form, and only then closes
            ' this list.
            syushi_ichiran.TextBox_daibangou0.Text = syushi_nyuryoku.table_daibangou2(x)
            syushi_ichiran.daibangou_bangou = x
            Close()
        End If
    End Sub
    Private Sub TextBox_daibangou_keydown(ByVal sender As Object,
                                            ByVal e As KeyEventArgs) '引数には＿なし
    End Sub

    Private Sub TextBox_daibangou_Leave(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
    Private Sub TextBox_daibangou_Enter(ByVal sender As Object, ByVal e As EventArgs)
        line_color()
    End Sub
    Private Sub TextBox_daibangou1_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_daibangou1.Enter
        line_y = 1
    End Sub
    Private Sub TextBox_daibangou2_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_daibangou2.Enter
        line_y = 2
    End Sub
    Private Sub TextBox_daibangou3_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_daibangou3.Enter
        line_y = 3
    End Sub
    Private Sub TextBox_daibangou4_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_daibangou4.Enter
        line_y = 4
    End Sub
    Private Sub TextBox_daibangou5_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_daibangou5.Enter
        line_y = 5
    End Sub
    Private Sub TextBox_daibangou6_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_daibangou6.Enter
        line_y = 6
    End Sub
    Private Sub TextBox_daibangou7_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_daibangou7.Enter
        line_y = 7
    End Sub
    Private Sub TextBox_daibangou8_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_daibangou8.Enter
        line_y = 8
    End Sub
    Private Sub TextBox_daibangou9_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_daibangou9.Enter
        line_y = 9
    End Sub
    Private Sub TextBox_daibangou10_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_daibangou10.Enter
        line_y = 10
    End Sub
    Private Sub VScrollBar_kensu_Enter(sender As Object, e As EventArgs) Handles VScrollBar_kensu.Enter
        ' Focus on the scroll bar clears the highlight from every row.
        line_y = 0
        line_color()
    End Sub

    Private Sub VScrollBar_kensu_ValueChanged(sender As Object, e As EventArgs) Handles VScrollBar_kensu.ValueChanged
        ' Keeps the display pointer one ahead of the scroll value, as it was set at load.
        daibangou_hyoji_pointer = VScrollBar_kensu.Value + 1
        daibangou_hyouji()
    End Sub
    Private Sub VScrollBar_kensu_Leave(sender As Object, e As EventArgs) Handles VScrollBar_kensu.Leave
    End Sub
    Private Sub line_color()
        For i = 1 To 10
            If i = line_y Then
                textbox_daibangou(i).BackColor = Color.Pink
            Else
                textbox_daibangou(i).BackColor = SystemColors.Window
            End If
        Next i
    End Sub
    Private Sub daibangou_hyouji()
        Dim x As Integer
        For i = 1 To 10
            x = i + daibangou_hyoji_pointer - 2 'マスター行番号

            ' Entries past daibangou2_cnt show as empty text, which happens once scrolling moves
            ' the last entry above row 10.
            If x <= syushi_nyuryoku.daibangou2_cnt Then
                textbox_daibangou(i).Text = syushi_nyuryoku.table_daibangou2(x)
            Else
                textbox_daibangou(i).Text = ""
            End If
        Next
    End Sub
End Class
