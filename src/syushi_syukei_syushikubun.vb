''' <summary>
''' Shows ten selectable rows next to the TextBox_syushikubun box of the syushi_syukei form and
''' writes the chosen row back to that box. Load fills row 1 with a fixed all-items entry and rows 2
''' to 10 from syushi_nyuryoku.table_control, then focuses the row matching
''' syushi_syukei.syushikubun_bangou. Each row's own Enter handler records its row number in line_y.
''' The shared handlers then read line_y to tint that row pink and, on click or Return, copy its
''' text and index back and close the form.
''' </summary>
Public Class syushi_syukei_syushikubun
    ''' <summary>
    ''' Slots 1 to 10 hold the row boxes and slot 0 is never assigned, so a row number indexes the
    ''' array directly.
    ''' </summary>
    Private textbox_syushikubun(10) As TextBox '収支区分のテキストボックスの数
    ''' <summary>
    ''' Row number, 1 to 10, of the row that last got focus; line_color and syushikubun_sentaku both
    ''' read it.
    ''' </summary>
    Private line_y As Integer
    '****************************************************************
    '           画面のデザイン3
    '****************************************************************
    Private Sub syushi_syukei_syushikubun_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Neither listed close reason takes any action, so closing always proceeds.
        Select Case e.CloseReason
            Case CloseReason.FormOwnerClosing

            Case CloseReason.TaskManagerClosing

        End Select
    End Sub
    ''' <summary>----------------------------------------------------------------------
    ''' 　ロード動作
    '''----------------------------------------------------------------------</summary>
    Private Sub syushi_syukei_syushikubun_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '[ダブルバッファ]       画像の書き換えによるちらつきを軽減する場合Trueにする
        '[全ての描画をWMPaintに任せる] このコントロールの描画をOSに任せる場合Trueにする
        '[UserPaintをTrueにする] ユーザーコードによる描画を許可する場合Trueにする
        '[ResizeRedrawをTrueにする] コントロールのサイズが変更された時に
        '                           コントロールを再描画をする場合Trueにする
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.DoubleBuffer Or _
                        ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, _
                        True)

        ' The form's top-left corner is the owner form's position plus the box's offset inside it,
        ' so the list opens over that box.
        Me.Top = syushi_syukei.Top + syushi_syukei.TextBox_syushikubun.Location.Y
        Me.Left = syushi_syukei.Left + syushi_syukei.TextBox_syushikubun.Location.X


        ' Recreates an 11-slot array, indices 0 to 10, before slots 1 to 10 get the designer
        ' boxes.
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

        ' Every row shares these handlers. The Handles-wired per-row Enter handlers were attached
        ' when the form was built, earlier than this, so they run first and set line_y before
        ' TextBox_syushikubun_Enter repaints.
        For j = 1 To 10
            AddHandler textbox_syushikubun(j).Enter, AddressOf Me.TextBox_syushikubun_Enter
            AddHandler textbox_syushikubun(j).KeyPress, AddressOf Me.TextBox_syushikubun_KeyPress
            AddHandler textbox_syushikubun(j).Leave, AddressOf Me.TextBox_syushikubun_Leave
            AddHandler textbox_syushikubun(j).Click, AddressOf Me.TextBox_syushikubun_Click
            AddHandler textbox_syushikubun(j).KeyDown, AddressOf Me.TextBox_syushikubun_keydown
        Next

        textbox_syushikubun(1).Text = "全件"
        For i = 2 To 10
            ' Row i shows table_control(i + 9), so rows 2 to 10 map to entries 11 to 19; for
            ' example, row 2 shows entry 11.
            textbox_syushikubun(i).Text = syushi_nyuryoku.table_control(i + 9)
        Next

        ' The stored index is zero-based while rows start at 1: index 0 focuses the all-items row
        ' and index 3 focuses row 4. An index outside 0 to 9 would fall outside the array.
        line_y = syushi_syukei.syushikubun_bangou + 1
        ' Selecting the box raises its Enter event, which sets line_y again and paints the pink
        ' highlight.
        textbox_syushikubun(line_y).Select()
    End Sub

    '************************************************************************
    '           行の色を薄ピンク
    '************************************************************************
    ''' <summary>----------------------------------------------------------------------
    ''' 　行の色を薄ピンクにする動作をするために、
    '''        各コントロールにエンターイベントを設ける
    '''----------------------------------------------------------------------</summary>
    Private Sub TextBox_syushikubun_Enter(sender As Object, e As EventArgs)
        ' Runs after the row's own Enter handler, so line_y already names the newly focused row.
        line_color()
    End Sub

    '*******************************************************************************
    '              コントロールのクリックをしたときの動作
    '*******************************************************************************
    Private Sub TextBox_syushikubun_Click(sender As Object, e As EventArgs)

        syushikubun_sentaku()

    End Sub

    '*******************************************************************************
    '           リターンキーを押したときの動作
    '*******************************************************************************
    ''' <summary>----------------------------------------------------------------------
    ''' 　[ﾘﾀｰﾝ]　　　入力決定でキーを押した時の動作
    '''----------------------------------------------------------------------</summary>
    Private Sub TextBox_syushikubun_KeyPress(sender As Object, e As KeyPressEventArgs)

        ' Return confirms the focused row exactly like a click does.
        If e.KeyChar = vbCr Then
            '[ﾘﾀｰﾝ]キーが押された時は入力決定時の処理と同じ処理

            syushikubun_sentaku()

        End If

    End Sub
    ''' <summary>----------------------------------------------------------------------
    ''' 　選択したい行にカーソル移動し、データの帳合処理を行う
    '''----------------------------------------------------------------------</summary>
    Private Sub syushikubun_sentaku()


        ' A row whose table entry is empty cannot be chosen and the form stays open; row 1 is
        ' always selectable.
        If line_y > 1 AndAlso syushi_nyuryoku.table_control(line_y + 9) = "" Then Exit Sub
        ' The owner's box text turns blue for row 2, fuchsia for row 3 and the default color
        ' otherwise.
        Select Case line_y
            Case 2
                syushi_syukei.TextBox_syushikubun.ForeColor = Color.Blue
            Case 3
                syushi_syukei.TextBox_syushikubun.ForeColor = Color.Fuchsia
            Case Else
                syushi_syukei.TextBox_syushikubun.ForeColor = SystemColors.WindowText
        End Select

        ' Row 1 writes the fixed all-items text and index 0. Any other row, for example row 4,
        ' copies table_control(13) and stores index 3, which reverses the mapping used in Load.
        If line_y = 1 Then
            syushi_syukei.TextBox_syushikubun.ForeColor = SystemColors.WindowText
            syushi_syukei.TextBox_syushikubun.Text = textbox_syushikubun(1).Text
            syushi_syukei.syushikubun_bangou = line_y - 1
            Me.Close()
        Else
            If syushi_nyuryoku.table_control(line_y + 9) <> "" Then
                syushi_syukei.TextBox_syushikubun.Text = syushi_nyuryoku.table_control(line_y + 9)
                syushi_syukei.syushikubun_bangou = line_y - 1
                Me.Close()
            End If
        End If

    End Sub
    Private Sub TextBox_syushikubun_keydown(sender As Object, e As KeyEventArgs)

    End Sub

    Private Sub TextBox_syushikubun_Leave(sender As Object, e As EventArgs)

    End Sub


    ''' <summary>
    ''' These per-row handlers are the only place line_y changes after Load, each storing its fixed
    ''' row number.
    ''' </summary>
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
    Private Sub line_color()
        ' Only the row equal to line_y turns pink and every other row is reset, so exactly one row
        ' is highlighted after each focus move.
        For i = 1 To 10
            If i = line_y Then
                textbox_syushikubun(i).BackColor = Color.Pink
            Else
                textbox_syushikubun(i).BackColor = SystemColors.Window
            End If
        Next
    End Sub
End Class
