' Shows a ten-row pick list over the caller form's field, filled from
' syushi_nyuryoku.table_daibangou2 starting at a scroll offset. Load positions the form, gathers
' the ten boxes into an array, wires their events and seeds the offset from
' youbibetsu_syukei.daibangou_bangou. After that, the scroll bar moves the offset. Entering a box
' records its row in line_y and turns that row pink. Pressing Enter or clicking turns the row and
' offset back into a table index, writes the entry and index to youbibetsu_syukei, and closes the
' form.
Option Explicit On
Imports VB = Microsoft.VisualBasic
Public Class youbibetsu_syukei_daibangou
    Public textbox_daibangou() As TextBox
    ''' <summary>
    ''' Row number (1 to 10) of the focused box. It is 0 while the scroll bar has focus, so no row
    ''' matches in line_color.
    ''' </summary>
    Dim line_y As Integer
    ''' <summary>
    ''' Display offset: row i shows entry i + daibangou_hyoji_pointer - 2, so row 1 shows entry
    ''' daibangou_hyoji_pointer - 1, which equals the scroll bar value.
    ''' </summary>
    Dim daibangou_hyoji_pointer As Integer

    Private Sub youbibetsu_syukei_daibangou_Closing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub
    Private Sub youbibetsu_syukei_daibangou_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.SetStyle(ControlStyles.ResizeRedraw, True)        '推奨
        Me.SetStyle(ControlStyles.DoubleBuffer, True)       'ちらつき防止
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)   '推奨
        ' Puts the form's top-left corner at the caller's field, so the list opens over it.
        Me.Top = youbibetsu_syukei.Top + youbibetsu_syukei.TextBox_daibangou.Location.Y   '表示位置座標の調整
        Me.Left = youbibetsu_syukei.Left + youbibetsu_syukei.TextBox_daibangou.Location.X   '表示位置座標の調整
        ' Indexes 1 to 10 match the row numbers used by line_y; slot 0 stays empty.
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

        ' These handlers are added after the per-box Handles handlers, so on Enter line_y is
        ' already set when line_color reads it.
        For i = 1 To 10
            AddHandler textbox_daibangou(i).Enter, AddressOf TextBox_daibangou_Enter
            AddHandler textbox_daibangou(i).KeyPress, AddressOf TextBox_daibangou_KeyPress
            AddHandler textbox_daibangou(i).Leave, AddressOf TextBox_daibangou_Leave
            AddHandler textbox_daibangou(i).Click, AddressOf TextBox_daibangou_Click
            AddHandler textbox_daibangou(i).KeyDown, AddressOf TextBox_daibangou_keydown
        Next
        For i = 1 To 10
            textbox_daibangou(i).TabIndex = i
        Next i
        VScrollBar_kensu.TabIndex = 11
        ' With current index b, the offset is b + 1 and row 1 shows entry 1 + (b + 1) - 2 = b, so
        ' the list opens with the current choice on top.
        daibangou_hyoji_pointer = youbibetsu_syukei.daibangou_bangou + 1
        Call daibangou_hyouji()
        ' Maximum is set before Value because a Value outside Minimum..Maximum throws.
        VScrollBar_kensu.Maximum = syushi_nyuryoku.daibangou2_cnt + 9
        VScrollBar_kensu.Value = daibangou_hyoji_pointer - 1
        ' Selecting box 1 fires its Enter handlers, so row 1 starts highlighted.
        textbox_daibangou(1).Select()
    End Sub

    Private Sub TextBox_daibangou_Click(sender As Object, e As System.EventArgs)
        Call daibangou_sentaku()
    End Sub

    Private Sub TextBox_daibangou_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = vbCr Then
            Call daibangou_sentaku()
        End If
    End Sub
    ''' <summary>
    ''' Uses the same formula as the display, index = line_y + offset - 2. For example, with offset
    ''' 6, row 3 gives 7, the entry shown in row 3. Blank rows past daibangou2_cnt fail the test, so
    ''' the form stays open.
    ''' </summary>
    Private Sub daibangou_sentaku()
        Dim daibangou_bangou As Integer
        daibangou_bangou = line_y - 2 + daibangou_hyoji_pointer
        If daibangou_bangou <= syushi_nyuryoku.daibangou2_cnt Then
            youbibetsu_syukei.TextBox_daibangou.Text = syushi_nyuryoku.table_daibangou2(daibangou_bangou)
            youbibetsu_syukei.daibangou_bangou = daibangou_bangou
            Me.Close()
        End If
    End Sub
    Private Sub TextBox_daibangou_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub
    Private Sub TextBox_daibangou_Leave(sender As Object, e As System.EventArgs)
    End Sub

    Private Sub TextBox_daibangou_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call line_color()
    End Sub
    Private Sub TextBox_daibangou1_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_daibangou1.Enter
        line_y = 1
    End Sub
    Private Sub TextBox_daibangou2_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_daibangou2.Enter
        line_y = 2
    End Sub
    Private Sub TextBox_daibangou3_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_daibangou3.Enter
        line_y = 3
    End Sub
    Private Sub TextBox_daibangou4_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_daibangou4.Enter
        line_y = 4
    End Sub
    Private Sub TextBox_daibangou5_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_daibangou5.Enter
        line_y = 5
    End Sub
    Private Sub TextBox_daibangou6_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_daibangou6.Enter
        line_y = 6
    End Sub
    Private Sub TextBox_daibangou7_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_daibangou7.Enter
        line_y = 7
    End Sub
    Private Sub TextBox_daibangou8_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_daibangou8.Enter
        line_y = 8
    End Sub
    Private Sub TextBox_daibangou9_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_daibangou9.Enter
        line_y = 9
    End Sub
    Private Sub TextBox_daibangou10_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_daibangou10.Enter
        line_y = 10
    End Sub


    Private Sub VScrollBar_kensu_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VScrollBar_kensu.Enter
        line_y = 0  'line_yがある範囲以外にする。
        Call line_color()
    End Sub
    ''' <summary>
    ''' Value + 1 keeps row 1 on entry Value; the redisplay leaves the pink row where it is.
    ''' </summary>
    Private Sub VScrollBar_kensu_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VScrollBar_kensu.ValueChanged
        daibangou_hyoji_pointer = VScrollBar_kensu.Value + 1
        Call daibangou_hyouji()
    End Sub
    Private Sub VScrollBar_kensu_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles VScrollBar_kensu.Leave
    End Sub

    ''' <summary>
    ''' Rows past daibangou2_cnt are cleared so text from an earlier offset does not remain.
    ''' </summary>
    Private Sub daibangou_hyouji()
        Dim daibangou_pointer As Integer
        For i = 1 To 10
            daibangou_pointer = i + daibangou_hyoji_pointer - 2
            If daibangou_pointer <= syushi_nyuryoku.daibangou2_cnt Then
                textbox_daibangou(i).Text = syushi_nyuryoku.table_daibangou2(daibangou_pointer)
            Else
                textbox_daibangou(i).Text = ""
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Exactly one row is pink when line_y is 1 to 10, and none when it is 0.
    ''' </summary>
    Private Sub line_color()
        For i = 1 To 10
            If i = line_y Then
                textbox_daibangou(i).BackColor = Color.Pink
            Else
                textbox_daibangou(i).BackColor = SystemColors.Window
            End If
        Next i
    End Sub
End Class
