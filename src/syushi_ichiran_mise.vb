' A pop-up store picker placed over the list screen's store box. Load copies each row of
' syushi_nyuryoku.table_mise whose column 54 is 0 into table_mise2, with an "all" entry in row 0.
' Ten text boxes show a ten-row window of that table, and the vertical scroll bar moves the
' window. Clicking a box or pressing Enter in it writes that row's code and name back to
' syushi_ichiran and closes the form. line_y (the focused box) and mise_hyoji_pointer (the window
' start) together decide which row a box maps to.
Option Explicit On
Public Class syushi_ichiran_mise
    Public textbox_mise() As TextBox

    Dim line_y As Integer
    Dim mise_hyoji_pointer As Integer

    ''' <summary>
    ''' Row 0 holds the "all" entry and rows 1..mise2_cnt hold the copied stores; column 1 is the
    ''' code and column 2 is the name.
    ''' </summary>
    Dim table_mise2(1000, 2) As String
    Dim mise2_cnt As Integer

    Private Sub syushi_ichiran_mise_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        Dim reason As CloseReason = e.CloseReason

    End Sub

    '-------------------------------------------------------------
    Private Sub syushi_ichiran_mise_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '-------------------------------------------------------------
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        'フォーム表示
        Me.Top = syushi_ichiran.Top + syushi_ichiran.TextBox_mise0.Location.Y
        Me.Left = syushi_ichiran.Left + syushi_ichiran.TextBox_mise0.Location.X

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

        ' Each box also has its own Enter handler, attached through Handles, which sets line_y.
        ' That handler is subscribed before these, so line_y is already current when
        ' TextBox_mise_Enter repaints the highlight.
        For no As Integer = 1 To 10
            AddHandler textbox_mise(no).Enter, AddressOf TextBox_mise_Enter
            AddHandler textbox_mise(no).KeyPress, AddressOf TextBox_mise_KeyPress
            AddHandler textbox_mise(no).Leave, AddressOf TextBox_mise_Leave
            AddHandler textbox_mise(no).Click, AddressOf TextBox_mise_Click
            AddHandler textbox_mise(no).KeyDown, AddressOf TextBox_mise_keydown
        Next no

        'tab順２
        For no As Integer = 1 To 10
            textbox_mise(no).TabIndex = no
        Next no
        VScrollBar_kensu.TabIndex = 11

        mise2_cnt = 0
        ' The scan covers rows 1 to 1000 of the source, and table_mise2 has room for 1000 copied
        ' rows after row 0, so mise2_cnt cannot overflow it.
        For no As Integer = 1 To 1000
            If syushi_nyuryoku.table_mise(no, 54) = 0 Then
                mise2_cnt = mise2_cnt + 1
                table_mise2(mise2_cnt, 2) = syushi_nyuryoku.table_mise(no, 2)
                table_mise2(mise2_cnt, 1) = syushi_nyuryoku.table_mise(no, 1)
            End If

        Next no

        table_mise2(0, 2) = "全件"
        table_mise2(0, 1) = "000"

        line_y = 1
        mise_hyoji_pointer = 1

        ' Finds the row whose code numerically equals the current store number and starts the
        ' window there. For example, a match at row 7 gives a pointer of 8, so box 1 shows row
        ' 1+8-2=7. Setting no to mise2_cnt ends the loop at the first match. With no match the
        ' pointer stays 1, and the "all" row is shown first.
        For no As Integer = 0 To mise2_cnt
            If syushi_ichiran.mise_bangou = Val(table_mise2(no, 1)) Then
                mise_hyoji_pointer = no + 1
                no = mise2_cnt
            End If
        Next no
        mise_hyouji()

        ' Scroll value v shows rows v to v+9, so the value is kept one below the pointer.
        ' Assigning Value raises ValueChanged, which derives the same pointer and redraws.
        VScrollBar_kensu.Maximum = mise2_cnt + 9
        VScrollBar_kensu.Value = mise_hyoji_pointer - 1

        ' Selecting box 1 fires its Enter handlers, which set line_y and highlight that box.
        textbox_mise(line_y).Select()

    End Sub

    Private Sub TextBox_mise_Enter(sender As Object, e As EventArgs)
        line_color()
    End Sub
    Private Sub TextBox_mise_Click(sender As Object, e As EventArgs)
        mise_sentaku()
    End Sub

    Private Sub TextBox_mise_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = vbCr Then
            mise_sentaku()
        End If
    End Sub

    ''' <summary>
    ''' Uses the same mapping as mise_hyouji. With a pointer of 4, box 5 is row 5-2+4=7. A blank box
    ''' past the end fails the bound check, so nothing is chosen and the form stays open.
    ''' </summary>
    Private Sub mise_sentaku()
        Dim seq As Integer
        seq = line_y - 2 + mise_hyoji_pointer
        If seq <= mise2_cnt Then
            syushi_ichiran.mise_bangou = table_mise2(seq, 1)
            If Val(table_mise2(seq, 1)) = 0 Then
                syushi_ichiran.TextBox_mise0.Text = table_mise2(seq, 2)
            Else
                syushi_ichiran.TextBox_mise0.Text = table_mise2(seq, 2)
            End If
            Me.Close()
        End If
    End Sub

    Private Sub TextBox_mise_keydown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub

    Private Sub TextBox_mise_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


    Private Sub TextBox_mise1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mise1.Enter
        line_y = 1
    End Sub
    Private Sub TextBox_mise2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mise2.Enter
        line_y = 2
    End Sub
    Private Sub TextBox_mise3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mise3.Enter
        line_y = 3
    End Sub
    Private Sub TextBox_mise4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mise4.Enter
        line_y = 4
    End Sub
    Private Sub TextBox_mise5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mise5.Enter
        line_y = 5
    End Sub
    Private Sub TextBox_mise6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mise6.Enter
        line_y = 6
    End Sub
    Private Sub TextBox_mise7_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mise7.Enter
        line_y = 7
    End Sub
    Private Sub TextBox_mise8_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mise8.Enter
        line_y = 8
    End Sub
    Private Sub TextBox_mise9_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mise9.Enter
        line_y = 9
    End Sub
    Private Sub TextBox_mise10_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mise10.Enter
        line_y = 10
    End Sub

    ''' <summary>
    ''' line_y 0 matches no box, so line_color clears every highlight while the scroll bar has
    ''' focus.
    ''' </summary>
    Private Sub VScrollBar_kensu_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VScrollBar_kensu.Enter
        line_y = 0

        line_color()

    End Sub
    Private Sub VScrollBar_kensu_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VScrollBar_kensu.ValueChanged
        mise_hyoji_pointer = VScrollBar_kensu.Value + 1
        mise_hyouji()

    End Sub
    Private Sub VScrollBar_kensu_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VScrollBar_kensu.Leave
    End Sub

    ''' <summary>
    ''' Box no shows row no+mise_hyoji_pointer-2. Because the pointer is at least 1, this is never
    ''' below row 0. Boxes past mise2_cnt are blanked, and mise_sentaku ignores them.
    ''' </summary>
    Private Sub mise_hyouji()

        For no As Integer = 1 To 10
            Dim seq As Integer
            seq = no + mise_hyoji_pointer - 2
            If seq <= mise2_cnt Then
                If seq = 0 Then
                    textbox_mise(no).Text = table_mise2(seq, 2)
                Else
                    textbox_mise(no).Text = table_mise2(seq, 2)
                End If
            Else
                textbox_mise(no).Text = ""
            End If

        Next no

    End Sub
    ''' <summary>
    ''' Only the box whose number equals line_y turns pink; every other box gets the normal window
    ''' colour.
    ''' </summary>
    Private Sub line_color()

        For no As Integer = 1 To 10
            If no = line_y Then
                textbox_mise(no).BackColor = Color.Pink
            Else
                textbox_mise(no).BackColor = SystemColors.Window
            End If
        Next no

    End Sub

End Class
