' Part of a form that edits rows held in table_syushi and shows twenty of them at a time.
' hyouji_pointer is the first table row in the window and line_y is the cursor row within it, so
' the cursor's table row is hyouji_pointer + line_y - 1. The up and down buttons swap the cursor
' row with its neighbour and move the cursor with it. They then run the same chain of
' recalculation and redraw routines. syushi_block_set gives consecutive rows alternating group
' bands, and line_color stripes the twenty on-screen rows.
Partial Public Class syushi_nyuryoku
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When the cursor row's column 19 is zero, it takes the previous row's column 19. Val turns
    ''' blank or non-numeric text into 0, so those count as zero too. Row 1 has no previous row and
    ''' keeps its value. The screen is redrawn whenever the row exists.
    ''' </summary>
    Private Sub kashidama_syokichi()
        Dim gyou As Integer
        gyou = hyouji_pointer + line_y - 1
        If gyou <= syushi_kensu_max Then
            If Val(table_syushi(gyou, 19)) = 0 Then
                If gyou <> 1 Then table_syushi(gyou, 19) = table_syushi(gyou - 1, 19)
            End If
            syushi_hyouji()
        End If
    End Sub

    ''' <summary>
    ''' Gives every row a band of 0, 1 or 2. Only rows whose column 2 is zero get 1 or 2, and the
    ''' band flips whenever the row's key differs from the last such row. Other rows get 0 and leave
    ''' the held key alone, so they do not split a group. For example, keys A, A, B, A give bands 2,
    ''' 2, 1, 2. A first row whose key is all zeros matches the initial holds and gets band 1.
    ''' </summary>
    Private Sub syushi_block_set()
        Dim block_flg As Integer
        Dim hiduke_hold As Integer
        Dim daibangou_hold As Integer
        Dim mise_hold As Integer
        Dim kisyu_hold As Integer
        Dim gyou As Integer

        block_flg = 0 : hiduke_hold = 0 : daibangou_hold = 0 : mise_hold = 0 : kisyu_hold = 0
        For gyou = 1 To syushi_kensu_max
            syushi_block(gyou) = 0
            If Val(table_syushi(gyou, 2)) = 0 Then
                Dim hiduke_suuti As Integer
                Dim mise As Integer
                Dim kisyu As Integer
                Dim daibangou As Integer
                Dim block_change As Integer
                ' Packs columns 3, 4 and 5 into one comparable number. For example, 12, 3 and 7
                ' give 120307.
                hiduke_suuti = CInt(Val(table_syushi(gyou, 3)) * 10000 + Val(table_syushi(gyou, 4)) * 100 + Val(table_syushi(gyou, 5)))
                mise = CInt(Val(table_syushi(gyou, 8)))
                kisyu = CInt(Val(table_syushi(gyou, 9)))
                daibangou = CInt(Val(table_syushi(gyou, 10)))
                block_change = 1
                If hiduke_hold = hiduke_suuti AndAlso mise_hold = mise AndAlso kisyu_hold = kisyu AndAlso daibangou_hold = daibangou Then
                    block_change = 0
                End If
                If block_change = 1 Then
                    If block_flg = 0 Then
                        block_flg = 1
                    Else
                        block_flg = 0
                    End If
                End If
                If block_flg = 0 Then
                    syushi_block(gyou) = 1
                Else
                    syushi_block(gyou) = 2
                End If
                hiduke_hold = hiduke_suuti : mise_hold = mise : kisyu_hold = kisyu : daibangou_hold = daibangou

            End If
        Next
    End Sub

    Private Sub line_color()
        Dim gyou As Integer
        ' Odd screen rows get the default window colour.
        For gyou = 1 To 20 Step 2
            textbox_bangou(gyou).BackColor = System.Drawing.SystemColors.Window
            textbox_hiduke(gyou).BackColor = System.Drawing.SystemColors.Window
            textbox_syushikubun(gyou).BackColor = System.Drawing.SystemColors.Window
            textbox_mise(gyou).BackColor = System.Drawing.SystemColors.Window
            textbox_kisyu(gyou).BackColor = System.Drawing.SystemColors.Window
            textbox_kisyukubun(gyou).BackColor = System.Drawing.SystemColors.Window
            textbox_kashidama(gyou).BackColor = System.Drawing.SystemColors.Window
            textbox_daibangou(gyou).BackColor = System.Drawing.SystemColors.Window
            textbox_shisyutsu(gyou).BackColor = System.Drawing.SystemColors.Window
            textbox_syunyu(gyou).BackColor = System.Drawing.SystemColors.Window
            textbox_syushi(gyou).BackColor = System.Drawing.SystemColors.Window
            textbox_kadoujikan_jikan(gyou).BackColor = System.Drawing.SystemColors.Window
            textbox_kadoujikan_fun(gyou).BackColor = System.Drawing.SystemColors.Window
            textbox_bikou(gyou).BackColor = System.Drawing.SystemColors.Window
        Next
        ' Even screen rows get a light blue tint, with the date box slightly paler. Alternating
        ' rows this way makes the lines easier to follow.
        For gyou = 2 To 20 Step 2
            textbox_bangou(gyou).BackColor = Color.FromArgb(224, 224, 255)
            textbox_hiduke(gyou).BackColor = Color.FromArgb(240, 240, 255)
            textbox_syushikubun(gyou).BackColor = Color.FromArgb(224, 224, 255)
            textbox_mise(gyou).BackColor = Color.FromArgb(224, 224, 255)
            textbox_kisyu(gyou).BackColor = Color.FromArgb(224, 224, 255)
            textbox_kisyukubun(gyou).BackColor = Color.FromArgb(224, 224, 255)
            textbox_kashidama(gyou).BackColor = Color.FromArgb(224, 224, 255)
            textbox_daibangou(gyou).BackColor = Color.FromArgb(224, 224, 255)
            textbox_shisyutsu(gyou).BackColor = Color.FromArgb(224, 224, 255)
            textbox_syunyu(gyou).BackColor = Color.FromArgb(224, 224, 255)
            textbox_syushi(gyou).BackColor = Color.FromArgb(224, 224, 255)
            textbox_kadoujikan_jikan(gyou).BackColor = Color.FromArgb(224, 224, 255)
            textbox_kadoujikan_fun(gyou).BackColor = Color.FromArgb(224, 224, 255)
            textbox_bikou(gyou).BackColor = Color.FromArgb(224, 224, 255)
        Next
        ' Forces an immediate repaint so the new colours show before any further work.
        Me.Refresh()
    End Sub
    Private Sub Button_ue_Click(sender As Object, e As EventArgs) Handles Button_ue.Click
        Dim sen As Integer
        sen = hyouji_pointer + line_y - 1
        ' Row 1 has nothing above it, so it cannot move up.
        If sen > 1 AndAlso sen <= syushi_kensu_max Then
            Dim line_hold(100) As String
            Dim column As Integer

            ' Column 1 is saved but not written back. Only columns 2 to 100 trade places, and
            ' column 1 stays with its position.
            For column = 1 To 100
                line_hold(column) = table_syushi(sen - 1, column)
            Next
            For column = 2 To 100
                table_syushi(sen - 1, column) = table_syushi(sen, column)
            Next
            For column = 2 To 100
                table_syushi(sen, column) = line_hold(column)
            Next
            ' The cursor follows the moved row. If it would leave the top of the window, the
            ' window scrolls up one row instead. hyouji_pointer stays at least 1, because sen
            ' above 1 with line_y at 1 means the pointer is above 1.
            line_y = line_y - 1
            If line_y < 1 Then
                line_y = 1
                hyouji_pointer = hyouji_pointer - 1
            End If
            ' The row contents have changed, so validity, totals, counts and bands are rebuilt
            ' before the screen is redrawn and restriped.
            yukou_gyoucheck()
            syushi_keisan()
            syushi_vs_set()
            syushi_kensu_set()
            syushi_block_set()
            syushi_hyouji()
            line_color()
        End If

    End Sub

    Private Sub Button_ue_Enter(sender As Object, e As EventArgs) Handles Button_ue.Enter
        ' Shows a hint for this button while it has focus.
        Label_msg.Text = "上に移動"
        Label_msg.Refresh()
    End Sub

    Private Sub Button_ue_Leave(sender As Object, e As EventArgs) Handles Button_ue.Leave

    End Sub

    Private Sub Button_shita_Click(sender As Object, e As EventArgs) Handles Button_shita.Click
        Dim sen As Integer
        sen = hyouji_pointer + line_y - 1
        ' Only the upper bound is checked here. The last row cannot move down.
        If sen < syushi_kensu_max Then
            Dim line_hold(100) As String
            Dim column As Integer
            For column = 1 To 100
                line_hold(column) = table_syushi(sen + 1, column)
            Next
            ' As with moving up, column 1 stays in place and only columns 2 to 100 are exchanged.
            For column = 2 To 100
                table_syushi(sen + 1, column) = table_syushi(sen, column)
            Next
            For column = 2 To 100
                table_syushi(sen, column) = line_hold(column)
            Next
            line_y = line_y + 1
            ' Moving past the twentieth screen row scrolls the window down one row and keeps the
            ' cursor on the bottom line.
            If line_y > 20 Then
                line_y = 20
                hyouji_pointer = hyouji_pointer + 1
            End If
            yukou_gyoucheck()
            syushi_keisan()
            syushi_vs_set()
            syushi_kensu_set()
            syushi_block_set()
            syushi_hyouji()
            line_color()
        End If
    End Sub

    Private Sub Button_shita_Enter(sender As Object, e As EventArgs) Handles Button_shita.Enter
        ' Shows a hint for this button while it has focus.
        Label_msg.Text = "下に移動"
        Label_msg.Refresh()
    End Sub

    Private Sub Button_shita_Leave(sender As Object, e As EventArgs) Handles Button_shita.Leave

    End Sub


End Class
