''' <summary>
''' Lets the user pick one entry for the parent form youbibetsu_syukei, shown as a popup placed over
''' that form's TextBox_kisyu. Load copies the rows of syushi_nyuryoku.table_kisyu whose column 54
''' is 0 into table_kisyu2, behind a leading "全件" row, and shows ten rows at a time in two parallel
''' arrays of text boxes scrolled by VScrollBar_kensu. The focused display row is kept in line_y and
''' the top of the visible window in kisyu_hyoji_pointer; kisyu_hyouji and kisyu_sentaku both turn
''' these into a table_kisyu2 index with the same formula. Clicking or pressing Enter on a filled
''' row writes that row's number and name back to the parent form and closes this one.
''' </summary>
Public Class youbibetsu_syukei_kisyu
    Public textbox_kisyu() As TextBox
    Dim textbox_kisyukubun() As TextBox
    ''' <summary>
    ''' Focused display row, 1 to 10, set by the per-box Enter handlers; 0 means the scroll bar has
    ''' focus, so no row is highlighted.
    ''' </summary>
    Dim line_y As Integer
    Dim kisyu_hyoji_pointer As Integer
    ''' <summary>
    ''' Column 1 holds a row number of syushi_nyuryoku.table_kisyu as text and column 2 the shown
    ''' name; row 0 is the "全件" entry and rows 1 to kisyu2_cnt the copied entries.
    ''' </summary>
    Dim table_kisyu2(1000, 2) As String
    ''' <summary>
    ''' Number of copied rows, which is also the last valid row index of table_kisyu2.
    ''' </summary>
    Dim kisyu2_cnt As Integer

    Private Sub youbibetsu_syukei_kisyu_Closing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub youbibetsu_syukei_kisyu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load       '初期処理

        '背景ちらつき防止
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        ' Offsets the parent's text box position by the parent form's own position, so the popup
        ' opens where that box sits.
        Me.Top = youbibetsu_syukei.Top + youbibetsu_syukei.TextBox_kisyu.Location.Y     'フォームの位置
        Me.Left = youbibetsu_syukei.Left + youbibetsu_syukei.TextBox_kisyu.Location.X   'フォームの位置

        ' Slot 0 stays empty so that slots 1 to 10 match the line numbers kept in line_y.
        ReDim textbox_kisyu(10)                 '表示用のフォーム配列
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

        Dim count As Integer
        For count = 1 To 10
            ' These shared handlers are added after the per-box Handles handlers, which are
            ' attached when the form is built, so on Enter the per-box handler sets line_y before
            ' TextBox_kisyu_Enter redraws the highlight.
            AddHandler textbox_kisyu(count).Enter, AddressOf Me.TextBox_kisyu_Enter
            AddHandler textbox_kisyu(count).KeyPress, AddressOf Me.TextBox_kisyu_KeyPress
            AddHandler textbox_kisyu(count).Leave, AddressOf Me.TextBox_kisyu_Leave
            AddHandler textbox_kisyu(count).Click, AddressOf Me.TextBox_kisyu_Click
            AddHandler textbox_kisyu(count).KeyDown, AddressOf Me.TextBox_kisyu_keydown
        Next count

        ReDim textbox_kisyukubun(10)                 '表示用のフォーム配列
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

        For count = 1 To 10
            ' Same wiring for the second column, so clicking or entering either box of a row
            ' selects the same row.
            AddHandler textbox_kisyukubun(count).Enter, AddressOf Me.TextBox_kisyukubun_Enter
            AddHandler textbox_kisyukubun(count).KeyPress, AddressOf Me.TextBox_kisyukubun_KeyPress
            AddHandler textbox_kisyukubun(count).Leave, AddressOf Me.TextBox_kisyukubun_Leave
            AddHandler textbox_kisyukubun(count).Click, AddressOf Me.TextBox_kisyukubun_Click
        Next count

        ' Only the name boxes get tab order 1 to 10, followed by the scroll bar.
        For count = 1 To 10
            textbox_kisyu(count).TabIndex() = count
        Next count
        VScrollBar_kensu.TabIndex() = 11

        '機種選択ウィンドウ設定
        kisyu2_cnt = 0
        For count = 1 To 1000
            ' Keeps only rows whose column 54 is 0, in their original order; at most 1000 rows can
            ' be copied, which fits the 1000 slots after row 0.
            If syushi_nyuryoku.table_kisyu(count, 54) = 0 Then
                kisyu2_cnt += 1
                table_kisyu2(kisyu2_cnt, 2) = syushi_nyuryoku.table_kisyu(count, 2)
                table_kisyu2(kisyu2_cnt, 1) = syushi_nyuryoku.table_kisyu(count, 1)
            End If
        Next

        ' Row 0 is filled here; the copy loop starts at 1, so it never overwrites this entry.
        table_kisyu2(0, 2) = "全件"
        table_kisyu2(0, 1) = "0"

        '表示
        line_y = 1
        kisyu_hyoji_pointer = 1    '機種テーブルのポインター
        Dim i As Integer
        For i = 0 To kisyu2_cnt         'テーブル内に付き一件ずつ下記アクションに入る
            If youbibetsu_syukei.kisyu_bangou = Val(table_kisyu2(i, 1)) Then
                kisyu_hyoji_pointer = i + 1
                i = kisyu2_cnt         'ループから抜ける
            End If
        Next

        kisyu_hyouji()

        ' Value is pointer - 1 because ValueChanged sets pointer = Value + 1, so the window drawn
        ' above is kept; if the value changes, ValueChanged redraws the same window.
        VScrollBar_kensu.Maximum = kisyu2_cnt + 9
        VScrollBar_kensu.Value = kisyu_hyoji_pointer - 1

        ' Selecting the first box raises its Enter, which sets line_y to 1 and highlights that
        ' row.
        textbox_kisyu(line_y).Select()

    End Sub

    Private Sub TextBox_kisyu_Click(ByVal sender As System.Object, ByVal e As EventArgs)
        Call kisyu_sentaku()
    End Sub

    Private Sub TextBox_kisyu_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        If e.KeyChar = vbCr Then
            Call kisyu_sentaku()
        End If
    End Sub

    Private Sub kisyu_sentaku()
        ' Same index formula as kisyu_hyouji: line_y 3 with pointer 8 gives row 9. Blank rows past
        ' kisyu2_cnt fail the check, so clicking them does nothing and the form stays open.
        Dim table_kisyu2_pointer As Integer = line_y - 2 + kisyu_hyoji_pointer
        If table_kisyu2_pointer <= kisyu2_cnt Then
            ' Picking row 0 writes back "0" as the number and "全件" as the text.
            youbibetsu_syukei.kisyu_bangou = table_kisyu2(table_kisyu2_pointer, 1)
            If table_kisyu2_pointer = 0 Then        '0件目の場合
                youbibetsu_syukei.TextBox_kisyu.Text = table_kisyu2(table_kisyu2_pointer, 2)
            Else
                youbibetsu_syukei.TextBox_kisyu.Text = table_kisyu2(table_kisyu2_pointer, 2)
            End If

            ' Closes only after a row has been written back to the parent.
            Me.Close()
        End If

    End Sub

    Private Sub TextBox_kisyu_keydown(ByVal sender As Object, ByVal e As KeyEventArgs)
    End Sub
    Private Sub TextBox_kisyu_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub TextBox_kisyu_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        line_color()
    End Sub
    Private Sub TextBox_kisyu1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyu1.Enter
        line_y = 1
    End Sub
    Private Sub TextBox_kisyu2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyu2.Enter
        line_y = 2
    End Sub
    Private Sub TextBox_kisyu3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyu3.Enter
        line_y = 3
    End Sub
    Private Sub TextBox_kisyu4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyu4.Enter
        line_y = 4
    End Sub
    Private Sub TextBox_kisyu5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyu5.Enter
        line_y = 5
    End Sub
    Private Sub TextBox_kisyu6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyu6.Enter
        line_y = 6
    End Sub
    Private Sub TextBox_kisyu7_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyu7.Enter
        line_y = 7
    End Sub
    Private Sub TextBox_kisyu8_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyu8.Enter
        line_y = 8
    End Sub
    Private Sub TextBox_kisyu9_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyu9.Enter
        line_y = 9
    End Sub
    Private Sub TextBox_kisyu10_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kisyu10.Enter
        line_y = 10
    End Sub

    Private Sub TextBox_kisyukubun_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        line_color()
    End Sub

    Private Sub TextBox_kisyukubun_Click(ByVal sender As System.Object, ByVal e As EventArgs)
        Call kisyu_sentaku()
    End Sub

    Private Sub TextBox_kisyukubun_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        If e.KeyChar = vbCr Then
            Call kisyu_sentaku()
        End If
    End Sub
    Private Sub TextBox_kisyukubun_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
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

    Private Sub VScrollBar_kensu_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles VScrollBar_kensu.Enter
        ' 0 matches no display line, so line_color clears every highlight while the scroll bar has
        ' focus.
        line_y = 0
        line_color()
    End Sub

    Private Sub VScrollBar_kensu_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VScrollBar_kensu.ValueChanged
        ' Inverse of the mapping set in Load: Value 7 gives pointer 8.
        kisyu_hyoji_pointer = VScrollBar_kensu.Value + 1
        kisyu_hyouji()
    End Sub

    Private Sub VScrollBar_kensu_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VScrollBar_kensu.Leave
        '何もしない
    End Sub

    Private Sub kisyu_hyouji()

        Dim line As Integer      '表示処理用ポインター
        Dim table_kisyu2_pointer As Integer

        For line = 1 To 10         'テーブル内に付き一件ずつ下記アクションに入る
            table_kisyu2_pointer = line + kisyu_hyoji_pointer - 2
            If table_kisyu2_pointer <= kisyu2_cnt Then
                ' Column 1 of table_kisyu2 is used as a row index into table_kisyu, and that row's
                ' column 55 picks the colour: 1 gives aqua, 2 gives lime, anything else the
                ' default text colour. Row 0 looks up table_kisyu row 0.
                Select Case Val(syushi_nyuryoku.table_kisyu(Val(table_kisyu2(table_kisyu2_pointer, 1)), 55))  '共有中なら色付け
                    Case 1
                        textbox_kisyukubun(line).ForeColor = Color.Aqua
                    Case 2
                        textbox_kisyukubun(line).ForeColor = Color.Lime
                    Case Else
                        textbox_kisyukubun(line).ForeColor = SystemColors.WindowText
                End Select

                If table_kisyu2_pointer = 0 Then        '0件目の場合
                    textbox_kisyu(line).Text = table_kisyu2(table_kisyu2_pointer, 2)
                    ' The "全件" row has no second-column text.
                    textbox_kisyukubun(line).Text = ""
                Else
                    textbox_kisyu(line).Text = table_kisyu2(table_kisyu2_pointer, 2)
                    ' The same column 55 value plus 20 picks the label from table_control; a value
                    ' of 1 reads table_control(21).
                    textbox_kisyukubun(line).Text = syushi_nyuryoku.table_control(Val(syushi_nyuryoku.table_kisyu(Val(table_kisyu2(table_kisyu2_pointer, 1)), 55)) + 20)
                End If

            Else
                '行の削除
                textbox_kisyu(line).Text = ""
                textbox_kisyukubun(line).Text = ""

            End If
        Next
    End Sub

    '入力行色付け
    Private Sub line_color()
        Dim line As Integer

        '行の色変更
        For line = 1 To 10
            ' Exactly one row turns pink and every other row is reset, so this must run after each
            ' change of line_y.
            If line = line_y Then            '変更されたテキストボックスの色をかえる
                textbox_kisyu(line).BackColor = Color.Pink
                textbox_kisyukubun(line).BackColor = Color.Pink
            Else                            '以前の色に戻す
                textbox_kisyu(line).BackColor = SystemColors.Window
                textbox_kisyukubun(line).BackColor = SystemColors.Window
            End If
        Next
    End Sub

End Class
