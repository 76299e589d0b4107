' Shows lending rates from syushi_nyuryoku.table_kashidama as a ten-row pick-list that scrolls,
' with entry 0 shown as "全件", and writes the chosen one back to youbibetsu_syukei. A row's Enter
' event sets line_y to that row's number, and line_color then highlights it. The scroll bar sets
' kashidama_hyoji_pointer, and kashidama_hyouji uses it to fill the rows. A click or carriage
' return in a row turns line_y and the pointer into a table index, stores the text and the index
' on youbibetsu_syukei, and closes the form.
Option Explicit On
Imports VB = Microsoft.VisualBasic
Public Class youbibetsu_syukei_kashidama
    Public textbox_kashidama() As TextBox
    Dim line_y As Integer
    Dim kashidama_hyoji_pointer As Integer

    Private Sub youbibetsu_syukei_kashidama_Closing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub
    Private Sub youbibetsu_syukei_kashidama_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.SetStyle(ControlStyles.ResizeRedraw, True)        '推奨
        Me.SetStyle(ControlStyles.DoubleBuffer, True)       'ちらつき防止
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)   '推奨
        ' Places this form over the report screen's rate box by adding that box's offset to the
        ' report form's own position.
        Me.Top = youbibetsu_syukei.Top + youbibetsu_syukei.TextBox_kashidama.Location.Y   '表示位置座標の調整
        Me.Left = youbibetsu_syukei.Left + youbibetsu_syukei.TextBox_kashidama.Location.X   '表示位置座標の調整
        ' Index 0 is left unused, so an array index matches the row number that line_y holds (1 to
        ' 10).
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
            ' The per-row Handles Enter methods are wired before Load runs, so each one sets
            ' line_y before this shared handler highlights the row.
            AddHandler textbox_kashidama(i).Enter, AddressOf TextBox_kashidama_Enter
            AddHandler textbox_kashidama(i).KeyPress, AddressOf TextBox_kashidama_KeyPress
            AddHandler textbox_kashidama(i).Leave, AddressOf TextBox_kashidama_Leave
            AddHandler textbox_kashidama(i).Click, AddressOf TextBox_kashidama_Click
            AddHandler textbox_kashidama(i).KeyDown, AddressOf TextBox_kashidama_keydown
        Next
        ' Tab order runs through rows 1 to 10 and then reaches the scroll bar.
        For i = 1 To 10
            textbox_kashidama(i).TabIndex = i
        Next i
        VScrollBar_kensu.TabIndex = 11
        ' Pointer is one above the scroll value, so setting Value to kashidama_pointer below shows
        ' the previous choice in row 1. kashidama_pointer indexes table_kashidama, 0 being "全件".
        kashidama_hyoji_pointer = youbibetsu_syukei.kashidama_pointer + 1
        ' A pointer left over from a longer list would put Value above Maximum, so the list then
        ' opens at "全件".
        If kashidama_hyoji_pointer - 1 > syushi_nyuryoku.kashidama_kensu Then
            kashidama_hyoji_pointer = 1
        End If
        ' Fills the rows directly, because setting Value to its current value (0) raises no
        ' ValueChanged.
        Call kashidama_hyouji()
        ' Maximum is set before Value because a Value above Maximum throws. LargeChange stays at
        ' its default of 10, so the highest value the user can scroll to is Maximum - 9 =
        ' kashidama_kensu, which puts the last rate in row 1.
        VScrollBar_kensu.Maximum = syushi_nyuryoku.kashidama_kensu + 9
        VScrollBar_kensu.Value = kashidama_hyoji_pointer - 1
        ' Row 1 becomes the starting focus, so pressing carriage return at once picks the entry
        ' shown there.
        textbox_kashidama(1).Select()
    End Sub

    Private Sub TextBox_kashidama_Click(sender As Object, e As System.EventArgs)
        Call kashidama_sentaku()
    End Sub

    Private Sub TextBox_kashidama_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = vbCr Then
            Call kashidama_sentaku()
        End If
    End Sub
    ''' <summary>
    ''' Row and pointer give the index: with the pointer at 1, row 3 gives 3 - 2 + 1 = 2, which is
    ''' table_kashidama(2).
    ''' </summary>
    Private Sub kashidama_sentaku()
        Dim kashidama_bangou As Integer
        kashidama_bangou = line_y - 2 + kashidama_hyoji_pointer
        ' A blank row past the last rate gives an index above kashidama_kensu, so the form stays
        ' open and nothing is written.
        If kashidama_bangou >= 0 And kashidama_bangou <= syushi_nyuryoku.kashidama_kensu Then
            If kashidama_bangou = 0 Then
                youbibetsu_syukei.TextBox_kashidama.Text = "全件"
            Else
                youbibetsu_syukei.TextBox_kashidama.Text = syushi_nyuryoku.table_kashidama(kashidama_bangou)
            End If
            ' The index is stored on the report screen, since its totals read
            ' table_kashidama(kashidama_pointer), and the next opening starts with this entry in
            ' row 1.
            youbibetsu_syukei.kashidama_pointer = kashidama_bangou
            Me.Close()
        End If
    End Sub
    Private Sub TextBox_kashidama_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub
    Private Sub TextBox_kashidama_Leave(sender As Object, e As System.EventArgs)
    End Sub

    Private Sub TextBox_kashidama_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call line_color()
    End Sub
    Private Sub TextBox_kashidama1_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_kashidama1.Enter
        line_y = 1
    End Sub
    Private Sub TextBox_kashidama2_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_kashidama2.Enter
        line_y = 2
    End Sub
    Private Sub TextBox_kashidama3_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_kashidama3.Enter
        line_y = 3
    End Sub
    Private Sub TextBox_kashidama4_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_kashidama4.Enter
        line_y = 4
    End Sub
    Private Sub TextBox_kashidama5_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_kashidama5.Enter
        line_y = 5
    End Sub
    Private Sub TextBox_kashidama6_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_kashidama6.Enter
        line_y = 6
    End Sub
    Private Sub TextBox_kashidama7_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_kashidama7.Enter
        line_y = 7
    End Sub
    Private Sub TextBox_kashidama8_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_kashidama8.Enter
        line_y = 8
    End Sub
    Private Sub TextBox_kashidama9_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_kashidama9.Enter
        line_y = 9
    End Sub
    Private Sub TextBox_kashidama10_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_kashidama10.Enter
        line_y = 10
    End Sub


    ''' <summary>
    ''' Focus on the scroll bar clears every highlight, because no row then matches line_y.
    ''' </summary>
    Private Sub VScrollBar_kensu_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VScrollBar_kensu.Enter
        line_y = 0  'line_yがある範囲以外にする。
        Call line_color()
    End Sub
    Private Sub VScrollBar_kensu_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VScrollBar_kensu.ValueChanged
        ' A scroll value v puts entry v in row 1, because kashidama_hyouji subtracts 2 from row +
        ' pointer.
        kashidama_hyoji_pointer = VScrollBar_kensu.Value + 1
        Call kashidama_hyouji()
    End Sub
    Private Sub VScrollBar_kensu_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles VScrollBar_kensu.Leave
    End Sub

    ''' <summary>
    ''' Row i shows entry i + pointer - 2. For example, with the pointer at 3, row 1 shows entry 1
    ''' and row 10 shows entry 10.
    ''' </summary>
    Private Sub kashidama_hyouji()
        Dim kashidama_pointer As Integer
        For i = 1 To 10
            kashidama_pointer = i + kashidama_hyoji_pointer - 2
            If kashidama_pointer = 0 Then
                ' Entry 0 is shown as "全件" without writing it into the shared table_kashidama.
                textbox_kashidama(i).Text = "全件"
            ElseIf kashidama_pointer <= syushi_nyuryoku.kashidama_kensu Then
                ' The table already holds the "0.000" form, e.g. "4.000".
                textbox_kashidama(i).Text = syushi_nyuryoku.table_kashidama(kashidama_pointer)
            Else
                ' Rows past the last rate are emptied, so text left from an earlier scroll
                ' position does not remain.
                textbox_kashidama(i).Text = ""
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Exactly one row is pink when line_y is 1 to 10, and every other row is set back to the
    ''' window colour.
    ''' </summary>
    Private Sub line_color()
        For i = 1 To 10
            If i = line_y Then
                textbox_kashidama(i).BackColor = Color.Pink
            Else
                textbox_kashidama(i).BackColor = SystemColors.Window
            End If
        Next i
    End Sub
End Class
