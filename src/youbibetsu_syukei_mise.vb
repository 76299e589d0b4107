''' <summary>
''' Pops up a selector over youbibetsu_syukei that lists rows of syushi_nyuryoku.table_mise, shown
''' ten at a time in ten text boxes and scrolled with VScrollBar_kensu. Load copies the rows whose
''' column 54 is 0 into table_mise2 and puts a fixed entry with code "0" at row 0. It then scrolls
''' so the parent's current mise_bangou sits on the top line. mise_hyoji_pointer holds the scroll
''' offset and line_y holds the focused line, and both feed the same row arithmetic in mise_hyouji
''' and mise_sentaku. A click or Enter on a line writes that row's code and text back to the parent
''' and closes the form.
''' </summary>
Public Class youbibetsu_syukei_mise

    Public textbox_mise() As TextBox
    Dim line_y As Integer

    Dim mise_hyoji_pointer As Integer

    'table_mise2(0,0)は使わない
    Dim table_mise2(1000, 2) As String
    Dim mise2_cnt As Integer

    Private Sub youbibetsu_syukei_mise_Closing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub

    Private Sub youbibetsu_syukei_mise_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'ちらつく場合、次の4行をコメントアウト
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        ' Places this form's corner at the parent's TextBox_mise location, offset by the parent's
        ' own position.
        Me.Top = youbibetsu_syukei.Top + youbibetsu_syukei.TextBox_mise.Location.Y
        Me.Left = youbibetsu_syukei.Left + youbibetsu_syukei.TextBox_mise.Location.X

        ' Slot 0 stays empty so that slot numbers match line_y from 1 to 10.
        ReDim textbox_mise(10)
        textbox_mise(1) = TextBox_mise1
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
            AddHandler textbox_mise(i).Enter, AddressOf TextBox_mise_Enter
            AddHandler textbox_mise(i).KeyPress, AddressOf TextBox_mise_KeyPress
            AddHandler textbox_mise(i).Leave, AddressOf TextBox_mise_Leave
            AddHandler textbox_mise(i).Click, AddressOf TextBox_mise_Click
            AddHandler textbox_mise(i).KeyDown, AddressOf TextBox_mise_keydown
        Next

        For i = 1 To 10
            textbox_mise(i).TabIndex = i
        Next
        VScrollBar_kensu.TabIndex = 11

        'textbox_mise(0)は使わない　ﾃｰﾌﾞﾙ閲覧ではtable_mise(i, 0)を使う
        Dim mise_ichi As Integer
        mise2_cnt = 0
        ' At most 1000 rows can qualify, and table_mise2 has rows up to 1000, so the copy can't
        ' overflow. mise2_cnt ends as the last filled row.
        For mise_ichi = 1 To 1000
            If syushi_nyuryoku.table_mise(mise_ichi, 54) = 0 Then
                mise2_cnt = mise2_cnt + 1
                table_mise2(mise2_cnt, 2) = syushi_nyuryoku.table_mise(mise_ichi, 2)
                table_mise2(mise2_cnt, 1) = syushi_nyuryoku.table_mise(mise_ichi, 1)
            End If
        Next

        table_mise2(0, 2) = "全件"
        table_mise2(0, 1) = "0"

        line_y = 1

        mise_hyoji_pointer = 1

        '前回選択されたコード表示(youbibetsu.TextBox_mise.Textを比較すべき)で表示開始
        For mise_ichi = 0 To mise2_cnt
            If youbibetsu_syukei.mise_bangou = Val(table_mise2(mise_ichi, 1)) Then
                mise_hyoji_pointer = mise_ichi + 1
                mise_ichi = mise2_cnt
            End If
        Next

        mise_hyouji()

        VScrollBar_kensu.Maximum = mise2_cnt + 9
        ' Keeps the scroll bar in step with the pointer, since ValueChanged sets the pointer to
        ' Value + 1.
        VScrollBar_kensu.Value = mise_hyoji_pointer - 1

        ' Selecting the line fires its Enter handlers, which set line_y and highlight the line.
        textbox_mise(line_y).Select()

    End Sub

    Private Sub TextBox_mise_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        mise_sentaku()
    End Sub

    Private Sub TextBox_mise_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = vbCr Then
            mise_sentaku()
        End If
    End Sub

    Private Sub mise_sentaku()
        Dim mise_hyouji_hairetu_index As Integer
        mise_hyouji_hairetu_index = line_y - 2 + mise_hyoji_pointer
        ' Blank lines past the last row map beyond mise2_cnt, so clicking them does nothing and
        ' the form stays open.
        If mise_hyouji_hairetu_index <= mise2_cnt Then
            youbibetsu_syukei.mise_bangou = table_mise2(mise_hyouji_hairetu_index, 1)
            If Val(table_mise2(mise_hyouji_hairetu_index, 1)) = 0 Then
                youbibetsu_syukei.TextBox_mise.Text = table_mise2(mise_hyouji_hairetu_index, 2)
            Else
                youbibetsu_syukei.TextBox_mise.Text = table_mise2(mise_hyouji_hairetu_index, 2)
            End If
            Me.Close()
        End If
    End Sub

    Private Sub TextBox_mise_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub

    Private Sub TextBox_mise_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub TextBox_mise_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The Handles-clause Enter handlers were attached before these AddHandler calls, so line_y
        ' is already updated when the highlight is redrawn.
        line_color()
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
        line_color()
    End Sub

    Private Sub VScrollBar_kensu_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VScrollBar_kensu.ValueChanged
        ' A scroll value of 0 gives pointer 1, which shows row 0 on the first line.
        mise_hyoji_pointer = VScrollBar_kensu.Value + 1
        mise_hyouji()
    End Sub

    Private Sub VScrollBar_kensu_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles VScrollBar_kensu.Leave
    End Sub

    Private Sub mise_hyouji()
        Dim i As Integer
        Dim hairetu_index As Integer
        For i = 1 To 10
            ' Line i shows row i + pointer - 2. Lines whose row is past mise2_cnt are cleared.
            hairetu_index = i + mise_hyoji_pointer - 2
            If hairetu_index <= mise2_cnt Then
                If i + mise_hyoji_pointer - 2 = 0 Then
                    textbox_mise(i).Text = table_mise2(i - 1, 2)
                Else
                    textbox_mise(i).Text = table_mise2(hairetu_index, 2)
                End If
            Else
                textbox_mise(i).Text = ""
            End If
        Next
    End Sub

    Private Sub line_color()
        Dim i As Integer
        For i = 1 To 10
            ' Exactly one line is pink when line_y is between 1 and 10, and none otherwise.
            If i = line_y Then
                textbox_mise(i).BackColor() = Color.Pink
            Else
                textbox_mise(i).BackColor() = SystemColors.Window
            End If
        Next
    End Sub

End Class
