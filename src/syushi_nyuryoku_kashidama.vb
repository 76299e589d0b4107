Public Class syushi_nyuryoku_kashidama
    '----------------------------------------------------------------------
    Public textbox_kashidama() As TextBox


    Dim line_y As Integer
    '----------------------------------------------------------------------
    Dim kashidama_hyoji_pointer As Integer

    '----------------------------------------------------------------------
    Private Sub syushi_nyuryoku_kashidama_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim closefrom = e.CloseReason
    End Sub
    Private Sub syushi_nyuryoku_kashidama_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'ダブルバッファを有効にする
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        ' StartPosition is Manual, so the picker opens over the rate box of the current row.
        Me.Top = syushi_nyuryoku.Top + syushi_nyuryoku.textbox_kashidama(syushi_nyuryoku.line_y).Location.Y
        Me.Left = syushi_nyuryoku.Left + syushi_nyuryoku.textbox_kashidama(syushi_nyuryoku.line_y).Location.X

        ' Index 0 is unused so that the array index matches the row number 1 to 10.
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

        '----------------------------------------------------------------------
        For f As Integer = 1 To 10
            ' The per-row Enter handlers attached by Handles were hooked up in
            ' InitializeComponent, so they run first and set line_y before line_color reads it.
            AddHandler textbox_kashidama(f).Enter, AddressOf TextBox_kashidama_Enter
            AddHandler textbox_kashidama(f).KeyPress, AddressOf TextBox_kashidama_KeyPress
            AddHandler textbox_kashidama(f).Leave, AddressOf TextBox_kashidama_Leave
            AddHandler textbox_kashidama(f).Click, AddressOf TextBox_kashidama_Click
            AddHandler textbox_kashidama(f).KeyDown, AddressOf TextBox_kashidama_keydown
        Next
        '----------------------------------------------------------------------
        For f As Integer = 1 To 10
            textbox_kashidama(f).TabIndex = f
        Next
        VScrollBar_kensu.TabIndex = 11
        '----------------------------------------------------------------------
        ' table_kashidama(1 To kashidama_kensu) was rebuilt and sorted by kashidama_set in
        ' syushi_nyuryoku.kashidama_show just before this dialog was opened, so it is not rebuilt
        ' here. The pointer is the table index shown in row 1.
        kashidama_hyoji_pointer = 1
        For cnt As Integer = 1 To syushi_nyuryoku.kashidama_kensu
            ' Compared as numbers, the same way kashidama_set removes duplicates, so a typed "4"
            ' finds the listed "4.000". A blank box is 0, which is never listed.
            If Val(syushi_nyuryoku.textbox_kashidama(syushi_nyuryoku.line_y).Text) = Val(syushi_nyuryoku.table_kashidama(cnt)) Then
                kashidama_hyoji_pointer = cnt
                ' Setting the loop variable to its bound ends the loop after this pass, so the
                ' first match wins. A match at 4 gives pointer 4, which shows entry 4 in the top
                ' row.
                cnt = syushi_nyuryoku.kashidama_kensu
            End If
        Next
        ' Needed when Value stays 0, since setting an unchanged Value raises no ValueChanged.
        kashidama_hyouji()
        ' Maximum is set before Value, because Value above Maximum throws. With the default
        ' LargeChange of 10, the highest reachable Value is kashidama_kensu - 1, which puts the
        ' last rate in the top row.
        VScrollBar_kensu.Maximum = syushi_nyuryoku.kashidama_kensu + 8
        VScrollBar_kensu.Value = kashidama_hyoji_pointer - 1
        '----------------------------------------------------------------------

        textbox_kashidama(1).Select()
    End Sub

    Private Sub TextBox_kashidama_Click(sender As Object, e As EventArgs)
        kashidama_sentaku()
    End Sub
    Private Sub TextBox_kashidama_KeyPress(sender As Object, e As KeyPressEventArgs)
        If e.KeyChar = vbCr Then
            kashidama_sentaku()
        End If
    End Sub
    Private Sub kashidama_sentaku()
        ' Maps the focused row and the scroll position to a table index. For example, scroll Value
        ' 5 gives pointer 6, so row 3 selects index 3 + 6 - 1 = 8.
        Dim wk_sel_no As Integer = line_y + kashidama_hyoji_pointer - 1
        ' Rows past the end are blank, and clicking them does nothing and leaves the popup open.
        ' line_y is 0 while the scroll bar has focus, which gives an index below 1.
        If wk_sel_no >= 1 And wk_sel_no <= syushi_nyuryoku.kashidama_kensu Then
            ' Only the box is filled in. Its own Leave check (textbox_kashidama_leave) then
            ' validates the rate and stores it in table_syushi column 19.
            syushi_nyuryoku.textbox_kashidama(syushi_nyuryoku.line_y).Text = syushi_nyuryoku.table_kashidama(wk_sel_no)
            Me.Close()
        End If
    End Sub
    Private Sub TextBox_kashidama_keydown(sender As Object, e As KeyEventArgs)
    End Sub

    Private Sub TextBox_kashidama_Leave(sender As Object, e As EventArgs)
    End Sub
    Private Sub TextBox_kashidama_Enter(sender As Object, e As EventArgs)
        line_color()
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
    Private Sub VScrollBar_kensu_Enter(sender As Object, e As EventArgs) Handles VScrollBar_kensu.Enter
        ' A line_y of 0 matches no row, so focusing the scroll bar clears the highlight.
        line_y = 0
        line_color()
    End Sub


    Private Sub VScrollBar_kensu_ValueChanged(sender As Object, e As EventArgs) Handles VScrollBar_kensu.ValueChanged

        ' The pointer is always Value + 1, so Value 0 puts index 1 in row 1.
        kashidama_hyoji_pointer = VScrollBar_kensu.Value + 1

        kashidama_hyouji()
    End Sub
    Private Sub VScrollBar_kensu_Leave(sender As Object, e As EventArgs) Handles VScrollBar_kensu.Leave
    End Sub

    '----------------------------------------------------------------------
    Private Sub kashidama_hyouji()
        For cnt2 As Integer = 1 To 10
            Dim wk_sel_no As Integer = cnt2 + kashidama_hyoji_pointer - 1
            If wk_sel_no <= syushi_nyuryoku.kashidama_kensu Then
                ' The table already holds the "0.000" form, e.g. "4.000".
                textbox_kashidama(cnt2).Text = syushi_nyuryoku.table_kashidama(wk_sel_no)
            Else
                textbox_kashidama(cnt2).Text = ""
            End If
        Next
    End Sub
    '----------------------------------------------------------------------
    Private Sub line_color()
        For cnt As Integer = 1 To 10
            If cnt = line_y Then
                textbox_kashidama(cnt).BackColor = Color.Pink
            Else
                textbox_kashidama(cnt).BackColor = SystemColors.Window
            End If
        Next
    End Sub
    '----------------------------------------------------------------------
End Class
