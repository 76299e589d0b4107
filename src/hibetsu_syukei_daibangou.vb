''' <summary>
''' Pops up a ten-row picker over the caller form's entry box, showing a scrollable window onto
''' syushi_nyuryoku.table_daibangou2. The scroll bar value sets which table index appears in the
''' first row, and daibangou_hyouji refills the rows from that offset. The focused row number kept
''' in line_y drives both the pink highlight and, on click or Enter, which entry is written back.
''' Choosing an occupied row copies its text and index into hibetsu_syukei and closes the form.
''' </summary>
Public Class hibetsu_syukei_daibangou
    ''' <summary>
    ''' Index 0 is left empty; rows are addressed 1 to 10, matching line_y.
    ''' </summary>
    Public textbox_daibangou() As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Focused row, 1 to 10, or 0 while the scroll bar has focus so that no row is highlighted.
    ''' </summary>
    Private line_y As Integer
    ''' <summary>
    ''' One more than the table index shown in row 1; row i shows index i + pointer - 2.
    ''' </summary>
    Private daibangou_hyoji_pointer As Integer

    Private Sub hibetsu_syukei_daibangou_Closing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Dim n As Long = e.CloseReason()

        Exit Sub

    End Sub

    Private Sub hibetsu_syukei_daibangou_Load(sender As Object, e As System.EventArgs) Handles Me.Load

        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        ' Adds the caller textbox's Location, which is relative to its container, to the caller's
        ' outer corner, so the popup lands roughly over that box.
        Me.Top = (hibetsu_syukei.Top + hibetsu_syukei.TextBox_daibangou.Location.Y)
        Me.Left = (hibetsu_syukei.Left + hibetsu_syukei.TextBox_daibangou.Location.X)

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

        For i As Integer = 1 To 10

            AddHandler textbox_daibangou(i).Enter, AddressOf TextBox_daibangou_Enter
            AddHandler textbox_daibangou(i).KeyPress, AddressOf TextBox_daibangou_KeyPress
            AddHandler textbox_daibangou(i).Leave, AddressOf TextBox_daibangou_Leave
            AddHandler textbox_daibangou(i).Click, AddressOf TextBox_daibangou_Click
            AddHandler textbox_daibangou(i).KeyDown, AddressOf TextBox_daibangou_keydown

        Next

        For i As Integer = 1 To 10

            textbox_daibangou(i).TabIndex = i

        Next

        VScrollBar_kensu.TabIndex = 11


        ' Starting at daibangou_bangou + 1 makes row 1 show the currently chosen entry.
        daibangou_hyoji_pointer = hibetsu_syukei.daibangou_bangou + 1

        daibangou_hyouji()

        ' Maximum is set before Value so the assignment below is checked against the real range.
        ' User scrolling stops at Maximum - LargeChange + 1, so if LargeChange is 10, the extra 9
        ' lets the last entry reach row 1.
        VScrollBar_kensu.Maximum = syushi_nyuryoku.daibangou2_cnt + 9

        ' If this changes Value, ValueChanged recomputes the same pointer and redraws.
        VScrollBar_kensu.Value = daibangou_hyoji_pointer - 1

        textbox_daibangou(1).Select()

    End Sub

    Private Sub TextBox_daibangou_Click(sender As Object, e As EventArgs)

        daibangou_sentaku()

    End Sub

    Private Sub TextBox_daibangou_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)

        If e.KeyChar = vbCr Then

            daibangou_sentaku()

        End If

    End Sub

    Private Sub daibangou_sentaku()

        Dim daibangou As Integer

        ' Uses the same formula as daibangou_hyouji, so the index matches the text in the focused
        ' row; e.g. pointer 5 and line_y 3 give 6, the index row 3 shows.
        daibangou = line_y - 2 + daibangou_hyoji_pointer

        ' Rows past the end of the table are blank, so picking one does nothing and the form stays
        ' open.
        If daibangou <= syushi_nyuryoku.daibangou2_cnt Then

            hibetsu_syukei.TextBox_daibangou.Text = syushi_nyuryoku.table_daibangou2(daibangou)
            hibetsu_syukei.daibangou_bangou = daibangou

            Me.Close()

        End If

    End Sub

    Private Sub TextBox_daibangou_keydown(sender As Object, e As KeyEventArgs)

    End Sub

    Private Sub TextBox_daibangou_Leave(sender As Object, e As System.EventArgs)

    End Sub

    Private Sub TextBox_daibangou_Enter(sender As Object, e As System.EventArgs)


        ' The row-specific Enter handlers are attached through Handles before Load adds this one,
        ' so they run first and line_y already names the new row here.
        line_color()


    End Sub

    Private Sub TextBox_daibangou1_Enter(sender As Object, e As System.EventArgs) Handles TextBox_daibangou1.Enter

        line_y = 1

    End Sub

    Private Sub TextBox_daibangou2_Enter(sender As Object, e As System.EventArgs) Handles TextBox_daibangou2.Enter

        line_y = 2

    End Sub

    Private Sub TextBox_daibangou3_Enter(sender As Object, e As System.EventArgs) Handles TextBox_daibangou3.Enter

        line_y = 3

    End Sub

    Private Sub TextBox_daibangou4_Enter(sender As Object, e As System.EventArgs) Handles TextBox_daibangou4.Enter

        line_y = 4

    End Sub

    Private Sub TextBox_daibangou5_Enter(sender As Object, e As System.EventArgs) Handles TextBox_daibangou5.Enter

        line_y = 5

    End Sub

    Private Sub TextBox_daibangou6_Enter(sender As Object, e As System.EventArgs) Handles TextBox_daibangou6.Enter

        line_y = 6

    End Sub

    Private Sub TextBox_daibangou7_Enter(sender As Object, e As System.EventArgs) Handles TextBox_daibangou7.Enter

        line_y = 7

    End Sub

    Private Sub TextBox_daibangou8_Enter(sender As Object, e As System.EventArgs) Handles TextBox_daibangou8.Enter

        line_y = 8

    End Sub

    Private Sub TextBox_daibangou9_Enter(sender As Object, e As System.EventArgs) Handles TextBox_daibangou9.Enter

        line_y = 9

    End Sub

    Private Sub TextBox_daibangou10_Enter(sender As Object, e As System.EventArgs) Handles TextBox_daibangou10.Enter

        line_y = 10

    End Sub

    Private Sub VScrollBar_kensu_Enter(sender As Object, e As System.EventArgs) Handles VScrollBar_kensu.Enter

        ' A zero line_y matches no row, so line_color removes the highlight from all of them.
        line_y = 0
        line_color()

    End Sub

    Private Sub VScrollBar_kensu_ValueChanged(sender As Object, e As System.EventArgs) Handles VScrollBar_kensu.ValueChanged

        ' Value 0 gives pointer 1, so row 1 shows table index 0.
        daibangou_hyoji_pointer = VScrollBar_kensu.Value + 1

        daibangou_hyouji()

    End Sub

    Private Sub VScrollBar_kensu_Leave(sender As Object, e As System.EventArgs) Handles VScrollBar_kensu.Leave

    End Sub

    Private Sub daibangou_hyouji()

        For i As Integer = 1 To 10

            Dim daibangou As Integer

            ' Example: pointer 1 fills rows 1 to 10 with indices 0 to 9.
            daibangou = i + daibangou_hyoji_pointer - 2

            If daibangou <= syushi_nyuryoku.daibangou2_cnt Then

                textbox_daibangou(i).Text = syushi_nyuryoku.table_daibangou2(daibangou)

            Else

                ' Rows beyond daibangou2_cnt are cleared rather than left holding old text after
                ' scrolling.
                textbox_daibangou(i).Text = ""

            End If

        Next

    End Sub

    Private Sub line_color()

        For i As Integer = 1 To 10

            If i = line_y Then

                textbox_daibangou(i).BackColor = Color.Pink

            Else

                textbox_daibangou(i).BackColor = SystemColors.Window

            End If

        Next

    End Sub

End Class
