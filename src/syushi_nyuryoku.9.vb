Partial Public Class syushi_nyuryoku
    Inherits System.Windows.Forms.Form

    Private Sub kashidama_syokichi()
        Dim gyou As Integer
        gyou = hyouji_pointer + line_y - 1
        If gyou <= syushi_kensu_max Then
            ' Val of an empty string is 0, so an empty rate and a zero rate are both replaced by
            ' the previous record's rate. Record 1 has no predecessor and is left as is.
            If CDbl(Val(table_syushi(gyou, 19))) = 0 Then
                If gyou <> 1 Then table_syushi(gyou, 19) = table_syushi(gyou - 1, 19)
            End If
            syushi_hyouji()
        End If
    End Sub

    Private Sub syushi_block_set()
        Dim sen As Integer
        Dim nen_hold As Integer
        Dim hi_hold As Integer
        Dim syusi_hold As Integer
        Dim kiso_hold As Integer
        Dim gyou As Integer

        sen = 0 : nen_hold = 0 : hi_hold = 0 : syusi_hold = 0 : kiso_hold = 0
        For gyou = 1 To syushi_kensu_max
            syushi_block(gyou) = 0
            ' Only records whose column 2 is zero get a block. Skipped records keep block 0 and do
            ' not update the held key, so a run of equal keys continues across them.
            If Val(table_syushi(gyou, 2)) = 0 Then
                Dim tuki As Integer
                Dim syusi As Integer
                Dim kiso As Integer
                Dim hiduke As Integer
                Dim block_change As Integer
                ' Columns 3, 4 and 5 form one number, e.g. 1, 2, 3 gives 10203. CInt throws
                ' OverflowException if the result exceeds Integer range.
                tuki = CInt(Val(table_syushi(gyou, 3)) * 10000 + Val(table_syushi(gyou, 4)) * 100 + Val(table_syushi(gyou, 5)))
                syusi = CInt(Val(table_syushi(gyou, 8)))
                kiso = CInt(Val(table_syushi(gyou, 9)))
                hiduke = CInt(Val(table_syushi(gyou, 10)))
                block_change = 1
                ' A new block starts when the date number or column 8, 9 or 10 differs from the
                ' last included record. The holds start at zero, so the first record normally gets
                ' block 2.
                If nen_hold = tuki AndAlso syusi_hold = syusi AndAlso kiso_hold = kiso AndAlso hi_hold = hiduke Then
                    block_change = 0
                End If
                If block_change = 1 Then
                    If sen = 0 Then
                        sen = 1
                    Else
                        sen = 0
                    End If
                End If
                ' Blocks alternate between 1 and 2, so neighbouring groups always differ.
                If sen = 0 Then
                    syushi_block(gyou) = 1
                Else
                    syushi_block(gyou) = 2
                End If
                nen_hold = tuki : syusi_hold = syusi : kiso_hold = kiso : hi_hold = hiduke

            End If
        Next
    End Sub

    Private Sub line_color()
        Dim gyou As Integer
        ' Shading covers all 20 visible rows no matter how many records exist. Each textbox array
        ' must reach index 20.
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
        For gyou = 2 To 20 Step 2
            textbox_bangou(gyou).BackColor = Color.FromArgb(224, 224, 255)
            ' The date column on shaded rows is a lighter tint than the other columns.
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
        Me.Refresh()
    End Sub
    Private Sub Button_ue_Click(sender As Object, e As EventArgs) Handles Button_ue.Click
        Dim sen As Integer
        ' The selected record's table index is the top visible record plus the cursor row minus
        ' one, with line_y from 1 to 20.
        sen = hyouji_pointer + line_y - 1
        If sen > 1 AndAlso sen <= syushi_kensu_max Then
            Dim line_hold(100) As String
            Dim gyou As Integer

            For gyou = 1 To 100
                line_hold(gyou) = table_syushi(sen - 1, gyou)
            Next
            ' Column 1 is never swapped, so it stays with the slot while columns 2 to 100 trade
            ' places; line_hold(1) is filled but not read.
            For gyou = 2 To 100
                table_syushi(sen - 1, gyou) = table_syushi(sen, gyou)
            Next
            For gyou = 2 To 100
                table_syushi(sen, gyou) = line_hold(gyou)
            Next
            ' Keeps the cursor on the moved record; at the top edge the view scrolls up one record
            ' instead.
            line_y = line_y - 1
            If line_y < 1 Then
                line_y = 1
                hyouji_pointer = hyouji_pointer - 1
            End If
            yukou_gyoucheck()
            syushi_keisan()
            syushi_vs_set()
            syushi_kensu_set()
            ' Blocks are rebuilt from the reordered table before syushi_hyouji draws it.
            syushi_block_set()
            syushi_hyouji()
            line_color()
        End If

    End Sub

    Private Sub Button_ue_Enter(sender As Object, e As EventArgs) Handles Button_ue.Enter
        Label_msg.Text = "上に移動"
        Label_msg.Refresh()
    End Sub

    Private Sub Button_ue_Leave(sender As Object, e As EventArgs) Handles Button_ue.Leave

    End Sub

    Private Sub Button_shita_Click(sender As Object, e As EventArgs) Handles Button_shita.Click
        Dim sen As Integer
        sen = hyouji_pointer + line_y - 1
        If sen < syushi_kensu_max Then
            Dim line_hold(100) As String
            Dim gyou As Integer
            For gyou = 1 To 100
                line_hold(gyou) = table_syushi(sen + 1, gyou)
            Next
            For gyou = 2 To 100
                table_syushi(sen + 1, gyou) = table_syushi(sen, gyou)
            Next
            For gyou = 2 To 100
                table_syushi(sen, gyou) = line_hold(gyou)
            Next
            ' At the bottom edge (row 20) the view scrolls down one record so the moved record
            ' stays selected.
            line_y = line_y + 1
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
        Label_msg.Text = "下に移動"
        Label_msg.Refresh()
    End Sub

    Private Sub Button_shita_Leave(sender As Object, e As EventArgs) Handles Button_shita.Leave

    End Sub


End Class
