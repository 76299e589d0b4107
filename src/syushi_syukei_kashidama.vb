Public Class syushi_syukei_kashidama
    Private textbox_kashidama(10) As TextBox '貸玉のテキストボックスの数
    Private line_y As Integer
    Private kashidama_hyoji_pointer As Integer '1行目に表示する貸玉の番号+1
    '****************************************************************
    '           画面のデザイン3
    '****************************************************************
    Private Sub syushi_syukei_kashidama_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Select Case e.CloseReason
            Case CloseReason.FormOwnerClosing

            Case CloseReason.TaskManagerClosing

        End Select
    End Sub
    ''' <summary>----------------------------------------------------------------------
    ''' 　ロード動作
    '''----------------------------------------------------------------------</summary>
    Private Sub syushi_syukei_kashidama_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '[ダブルバッファ]       画像の書き換えによるちらつきを軽減する場合Trueにする
        '[全ての描画をWMPaintに任せる] このコントロールの描画をOSに任せる場合Trueにする
        '[UserPaintをTrueにする] ユーザーコードによる描画を許可する場合Trueにする
        '[ResizeRedrawをTrueにする] コントロールのサイズが変更された時に
        '                           コントロールを再描画をする場合Trueにする
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.DoubleBuffer Or _
                        ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, _
                        True)

        ' StartPosition is Manual, so this places the popup over the summary screen's ball-rate
        ' box.
        Me.Top = syushi_syukei.Top + syushi_syukei.TextBox_kashidama.Location.Y
        Me.Left = syushi_syukei.Left + syushi_syukei.TextBox_kashidama.Location.X


        ' Index 0 is never used, so rows are numbered 1 to 10.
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

        For j = 1 To 10
            ' Handles-wired row handlers are attached in InitializeComponent, before these, so
            ' each row's Enter sets line_y before line_color paints it pink.
            AddHandler textbox_kashidama(j).Enter, AddressOf Me.TextBox_kashidama_Enter
            AddHandler textbox_kashidama(j).KeyPress, AddressOf Me.TextBox_kashidama_KeyPress
            AddHandler textbox_kashidama(j).Leave, AddressOf Me.TextBox_kashidama_Leave
            AddHandler textbox_kashidama(j).Click, AddressOf Me.TextBox_kashidama_Click
            AddHandler textbox_kashidama(j).KeyDown, AddressOf Me.TextBox_kashidama_keydown
        Next

        ' Tab moves down rows 1 to 10 and then to the scroll bar (11).
        For j = 1 To 10
            textbox_kashidama(j).TabIndex = j
        Next
        VScrollBar_kensu.TabIndex = 11

        ' kashidama_pointer is an index into table_kashidama, with 0 meaning "全件". Plus one so
        ' that row 1 opens on the rate chosen last time.
        kashidama_hyoji_pointer = syushi_syukei.kashidama_pointer + 1
        ' A pointer left over from a longer list would put Value above Maximum, so the list then
        ' opens at "全件".
        If kashidama_hyoji_pointer - 1 > syushi_nyuryoku.kashidama_kensu Then
            kashidama_hyoji_pointer = 1
        End If

        ' Needed when Value stays 0, since setting an unchanged Value raises no ValueChanged.
        kashidama_hyouji()

        ' Maximum is set before Value, because a Value above Maximum throws. With the default
        ' LargeChange of 10, the highest reachable Value is kashidama_kensu, which puts the last
        ' rate in row 1.
        VScrollBar_kensu.Maximum = syushi_nyuryoku.kashidama_kensu + 9 '貸玉の数+9
        VScrollBar_kensu.Value = kashidama_hyoji_pointer - 1

        ' Focusing row 1 runs its Enter handlers, which set line_y and the pink highlight.
        textbox_kashidama(1).Select()
    End Sub

    '************************************************************************
    '           行の色を薄ピンク
    '************************************************************************
    ''' <summary>----------------------------------------------------------------------
    ''' 　行の色を薄ピンクにする動作をするために、
    '''        各コントロールにエンターイベントを設ける
    '''----------------------------------------------------------------------</summary>
    Private Sub TextBox_kashidama_Enter(sender As Object, e As EventArgs)
        line_color()
    End Sub

    '*******************************************************************************
    '              コントロールのクリックをしたときの動作
    '*******************************************************************************
    Private Sub TextBox_kashidama_Click(sender As Object, e As EventArgs)

        ' A click focuses the row first, so line_y already holds the clicked row.
        kashidama_sentaku()

    End Sub

    '*******************************************************************************
    '           リターンキーを押したときの動作
    '*******************************************************************************
    ''' <summary>----------------------------------------------------------------------
    ''' 　[ﾘﾀｰﾝ]　　　入力決定でキーを押した時の動作
    '''----------------------------------------------------------------------</summary>
    Private Sub TextBox_kashidama_KeyPress(sender As Object, e As KeyPressEventArgs)

        ' The Enter key arrives here as a carriage return.
        If e.KeyChar = vbCr Then
            '[ﾘﾀｰﾝ]キーが押された時は入力決定時の処理と同じ処理

            kashidama_sentaku()

        End If

    End Sub
    ''' <summary>----------------------------------------------------------------------
    ''' 　選択したい行にカーソル移動し、データの帳合処理を行う
    '''----------------------------------------------------------------------</summary>
    Private Sub kashidama_sentaku()

        Dim kashidama_bangou As Integer

        ' Same row-to-index rule as kashidama_hyouji, so the chosen rate is the one the focused
        ' row shows.
        kashidama_bangou = line_y + kashidama_hyoji_pointer - 2

        If kashidama_bangou = 0 Then
            ' Entry 0 is the fixed "全件" entry and has no table_kashidama value.
            syushi_syukei.TextBox_kashidama.Text = "全件"
            syushi_syukei.kashidama_pointer = 0
            Me.Close()
        Else
            ' Rows past the last rate are blank and cannot be chosen, so the popup stays open and
            ' nothing is written back.
            If kashidama_bangou > 0 And kashidama_bangou <= syushi_nyuryoku.kashidama_kensu Then
                syushi_syukei.TextBox_kashidama.Text = syushi_nyuryoku.table_kashidama(kashidama_bangou)
                ' The totals compare table_kashidama(kashidama_pointer) with each record's rate,
                ' so the index is stored, not the rate itself.
                syushi_syukei.kashidama_pointer = kashidama_bangou
                Me.Close()
            End If
        End If

    End Sub
    Private Sub TextBox_kashidama_keydown(sender As Object, e As KeyEventArgs)

    End Sub

    Private Sub TextBox_kashidama_Leave(sender As Object, e As EventArgs)

    End Sub


    Private Sub TextBox_kashidama1_Enter(sender As Object, e As EventArgs) Handles TextBox_kashidama1.Enter
        line_y = 1
    End Sub

    Private Sub TextBox_kashidama2_Enter(sender As Object, e As EventArgs) Handles TextBox_kashidama2.Enter
        line_y = 2
    End Sub

    Private Sub TextBox_kashidama3_Enter(sender As Object, e As EventArgs) Handles TextBox_kashidama3.Enter
        line_y = 3
    End Sub

    Private Sub TextBox_kashidama4_Enter(sender As Object, e As EventArgs) Handles TextBox_kashidama4.Enter
        line_y = 4
    End Sub

    Private Sub TextBox_kashidama5_Enter(sender As Object, e As EventArgs) Handles TextBox_kashidama5.Enter
        line_y = 5
    End Sub

    Private Sub TextBox_kashidama6_Enter(sender As Object, e As EventArgs) Handles TextBox_kashidama6.Enter
        line_y = 6
    End Sub

    Private Sub TextBox_kashidama7_Enter(sender As Object, e As EventArgs) Handles TextBox_kashidama7.Enter
        line_y = 7
    End Sub

    Private Sub TextBox_kashidama8_Enter(sender As Object, e As EventArgs) Handles TextBox_kashidama8.Enter
        line_y = 8
    End Sub

    Private Sub TextBox_kashidama9_Enter(sender As Object, e As EventArgs) Handles TextBox_kashidama9.Enter
        line_y = 9
    End Sub

    Private Sub TextBox_kashidama10_Enter(sender As Object, e As EventArgs) Handles TextBox_kashidama10.Enter
        line_y = 10
    End Sub

    '*******************************************************************************
    '           スクロールバーの動作
    '*******************************************************************************
    Private Sub VScrollBar_kensu_Enter(sender As Object, e As EventArgs) Handles VScrollBar_kensu.Enter
        ' A line_y of 0 matches no row, so focusing the scroll bar clears the highlight.
        line_y = 0
        line_color()
    End Sub

    Private Sub VScrollBar_kensu_ValueChanged(sender As Object, e As EventArgs) Handles VScrollBar_kensu.ValueChanged
        ' The pointer is always Value + 1, so Value 0 puts entry 0 ("全件") in row 1.
        kashidama_hyoji_pointer = VScrollBar_kensu.Value + 1
        kashidama_hyouji()
    End Sub

    Private Sub VScrollBar_kensu_Leave(sender As Object, e As EventArgs) Handles VScrollBar_kensu.Leave

    End Sub
    ''' <summary>
    ''' Row i shows entry i + kashidama_hyoji_pointer - 2. Entry 0 is shown as "全件" without
    ''' writing it into the shared table_kashidama, and rows past kashidama_kensu are blank.
    ''' </summary>
    Private Sub kashidama_hyouji()
        Dim kashidama_bangou As Integer
        For i = 1 To 10
            kashidama_bangou = i + kashidama_hyoji_pointer - 2
            If kashidama_bangou = 0 Then
                textbox_kashidama(i).Text = "全件"
            ElseIf kashidama_bangou <= syushi_nyuryoku.kashidama_kensu Then
                ' The table already holds the "0.000" form, e.g. "4.000".
                textbox_kashidama(i).Text = syushi_nyuryoku.table_kashidama(kashidama_bangou)
            Else
                textbox_kashidama(i).Text = ""
            End If
        Next
    End Sub
    ''' <summary>
    ''' Only the row at line_y is pink, and every other row is reset to the window colour.
    ''' </summary>
    Private Sub line_color()
        For i = 1 To 10
            If i = line_y Then
                textbox_kashidama(i).BackColor = Color.Pink
            Else
                textbox_kashidama(i).BackColor = SystemColors.Window
            End If
        Next
    End Sub
End Class
