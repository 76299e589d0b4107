' Edits a shared table of up to 1000 rows held on syushi_nyuryoku through a 20-row window, where
' on-screen row i shows table row kisyu_hyouji_pointer + i - 1. The numbered Enter handlers store
' the focused on-screen row in line_y. Every edit, delete, move and the blinking icon timer then
' read that value. Leaving a field writes its text back into the table, refreshes the column 54
' flag and the row count, and then calls kisyu_hyouji to rebuild all 20 rows from the table.
' line_color then restores the striped background. Moving a row up or down swaps table contents
' and renumbers the row references held in table_syushi, table_kakuritsu and five index fields, so
' those references keep pointing at the same content.
Partial Public Class kisyu_touroku
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Redraws the icon column on every tick. Each of the 20 rows gets the first image when its
    ''' table row has column 54 equal to 0, and the second image otherwise. Rows whose table index
    ''' passes 1000 are hidden. After that, the focused row's image is overwritten so that it
    ''' blinks.
    ''' </summary>
    Private Sub Timer_image_Tick(sender As Object, e As EventArgs) Handles Timer_image.Tick
        With syushi_nyuryoku
            For i = 1 To 20
                ' Worked example: with a pointer of 990, on-screen row 12 maps to table row 1001
                ' and is hidden, so the last visible row is 11.
                If i + syushi_nyuryoku.kisyu_hyouji_pointer - 1 <= 1000 Then
                    picturebox_haibi(i).Visible = True
                    If Val(syushi_nyuryoku.table_kisyu(i + syushi_nyuryoku.kisyu_hyouji_pointer - 1, 54)) = 0 Then
                        picturebox_haibi(i).Image = My.Resources.hibiscus_icon_002_kakou_mini
                    Else
                        picturebox_haibi(i).Image = My.Resources.hibiscus_icon_002_kakou_mini2
                    End If
                Else
                    picturebox_haibi(i).Visible = False
                End If
            Next
            ' The loop above has just set this row's resting image, so the focused row is
            ' repainted every tick. For a column 54 value of 0 with haibi_brink_flg at 0, the flag
            ' becomes 1 and the second image shows; on the next tick the flag returns to 0 and the
            ' first image shows. Rows with a nonzero flag alternate between the second and third
            ' images instead.
            If Val(syushi_nyuryoku.table_kisyu(line_y + syushi_nyuryoku.kisyu_hyouji_pointer - 1, 54)) = 0 Then
                If haibi_brink_flg = 1 Then
                    haibi_brink_flg = 0
                    picturebox_haibi(line_y).Image = My.Resources.hibiscus_icon_002_kakou_mini
                Else
                    haibi_brink_flg = 1
                    picturebox_haibi(line_y).Image = My.Resources.hibiscus_icon_002_kakou_mini2
                End If

            Else
                ' Same toggle for a row whose column 54 is nonzero. The row swings between the
                ' second and third images, so it still differs visibly from a zero-flag row.
                If haibi_brink_flg = 1 Then
                    haibi_brink_flg = 0
                    picturebox_haibi(line_y).Image = My.Resources.hibiscus_icon_002_kakou_mini2
                Else
                    haibi_brink_flg = 1
                    picturebox_haibi(line_y).Image = My.Resources.hibiscus_icon_002_kakou_mini3
                End If
            End If
        End With

    End Sub


    ''' <summary>
    ''' Rebuilds the number, name, category and note boxes of all 20 rows from the table at the
    ''' current pointer. It is called after every write, delete, move and scroll, so the screen
    ''' always reflects the table rather than what was typed.
    ''' </summary>
    Public Sub kisyu_hyouji()
        ' Clears every row first. Rows past table row 1000 are skipped below, and without this
        ' they would keep text from the previous window position.
        For i = 1 To 20
            textbox_kisyu_bangou(i).Text = ""
            textbox_kisyu_meisyou(i).Text = ""
            textbox_kisyu_bikou(i).Text = ""
            textbox_kisyukubun(i).Text = ""
        Next
        With syushi_nyuryoku
            For i = 1 To 20
                If .kisyu_hyouji_pointer + i - 1 <= 1000 Then
                    textbox_kisyu_meisyou(i).Text = ""
                    textbox_kisyukubun(i).Text = ""
                    textbox_kisyu_bikou(i).Text = ""

                    ' Column 1 holds the row's number and column 2 its name. The moves and the
                    ' delete leave column 1 in place, so the number shown always belongs to the
                    ' position, not to the moved content.
                    textbox_kisyu_bangou(i).Text = .table_kisyu(.kisyu_hyouji_pointer + i - 1, 1)
                    textbox_kisyu_meisyou(i).Text = .table_kisyu(.kisyu_hyouji_pointer + i - 1, 2)
                    Dim str1 As String
                    ' The column 55 category code is rounded through ToString("0") and read back
                    ' with Val. For example, "1.4" becomes "1" and is coloured as category 1.
                    Dim dblstr As Double = Val(.table_kisyu(.kisyu_hyouji_pointer + i - 1, 55))
                    Dim str2 As String = dblstr.ToString("0")
                    ' The category text shown comes from table_control at the code plus 20. For
                    ' example, code 2 reads table_control(22). The lookup happens even for code 0,
                    ' but that result is discarded below.
                    str1 = .table_control(Val(.table_kisyu(.kisyu_hyouji_pointer + i - 1, 55)) + 20)
                    dblstr = Val(str2)
                    '区分 1=アクア 2=ライム それ以外=標準の文字色
                    Select Case dblstr
                        Case 1
                            textbox_kisyukubun(i).ForeColor = Color.Aqua
                        Case 2
                            textbox_kisyukubun(i).ForeColor = Color.Lime
                        Case Else
                            textbox_kisyukubun(i).ForeColor = SystemColors.WindowText
                    End Select
                    ' A code of 0 shows an empty box. Blank or non-numeric text also counts here,
                    ' because Val reads it as 0.
                    If Val(.table_kisyu(.kisyu_hyouji_pointer + i - 1, 55)) = 0 Then
                        textbox_kisyukubun(i).Text = ""
                    Else
                        textbox_kisyukubun(i).Text = str1
                    End If

                    ' Column 71 holds the note text that TextBox_kisyu_bikou_Leave writes back.
                    textbox_kisyu_bikou(i).Text = .table_kisyu(.kisyu_hyouji_pointer + i - 1, 71)

                End If
            Next
        End With
    End Sub


    ''' <summary>
    ''' Aligns the scrollbar with the current pointer, using Value = pointer - 1. If the assignment
    ''' changes Value, ValueChanged fires and redraws the window at once.
    ''' </summary>
    Private Sub VScrollBar_syukei_Enter(sender As Object, e As EventArgs) Handles VScrollBar_syukei.Enter
        VScrollBar_syukei.Value = syushi_nyuryoku.kisyu_hyouji_pointer - 1
        Label_msg.Text = My.Resources.scrollbar_msg

    End Sub

    ''' <summary>
    ''' Converts the zero-based scrollbar value into the one-based pointer and redraws. For example,
    ''' a value of 40 shows table rows 41 to 60.
    ''' </summary>
    Private Sub VScrollBar_syukei_ValueChanged(sender As Object, e As EventArgs) Handles VScrollBar_syukei.ValueChanged
        syushi_nyuryoku.kisyu_hyouji_pointer = VScrollBar_syukei.Value + 1
        kisyu_hyouji()
    End Sub

    Private Sub VScrollBar_syukei_Leave(sender As Object, e As EventArgs) Handles VScrollBar_syukei.Leave

    End Sub

    ''' <summary>
    ''' Counts, out of table rows 1 to 1000, those whose column 54 flag reads as 0 and shows the
    ''' total. A blank flag also counts, because Val returns 0 for it.
    ''' </summary>
    Private Sub kisyu_kensu_hyouji()
        kisyu_kensu = 0
        For i As Integer = 1 To 1000 Step 1
            If Val(syushi_nyuryoku.table_kisyu(i, 54)) = 0 Then
                kisyu_kensu += 1
            End If
        Next
        ' The integer count is converted implicitly to text for the label.
        Label_kisyukensu2.Text = kisyu_kensu
    End Sub

    ''' <summary>
    ''' Each numbered Enter handler in the four column groups only records which on-screen row, 1 to
    ''' 20, now has focus. All table access on this form derives its row from that value.
    ''' </summary>
    Private Sub TextBox_kisyu_bangou1_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bangou1.Enter
        line_y = 1
    End Sub

    Private Sub TextBox_kisyu_bangou2_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bangou2.Enter
        line_y = 2
    End Sub

    Private Sub TextBox_kisyu_bangou3_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bangou3.Enter
        line_y = 3
    End Sub

    Private Sub TextBox_kisyu_bangou4_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bangou4.Enter
        line_y = 4
    End Sub

    Private Sub TextBox_kisyu_bangou5_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bangou5.Enter
        line_y = 5
    End Sub

    Private Sub TextBox_kisyu_bangou6_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bangou6.Enter
        line_y = 6
    End Sub

    Private Sub TextBox_kisyu_bangou7_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bangou7.Enter
        line_y = 7
    End Sub

    Private Sub TextBox_kisyu_bangou8_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bangou8.Enter
        line_y = 8
    End Sub

    Private Sub TextBox_kisyu_bangou9_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bangou9.Enter
        line_y = 9
    End Sub

    Private Sub TextBox_kisyu_bangou10_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bangou10.Enter
        line_y = 10
    End Sub


    Private Sub TextBox_kisyu_bangou11_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bangou11.Enter
        line_y = 11
    End Sub

    Private Sub TextBox_kisyu_bangou12_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bangou12.Enter
        line_y = 12
    End Sub

    Private Sub TextBox_kisyu_bangou13_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bangou13.Enter
        line_y = 13
    End Sub

    Private Sub TextBox_kisyu_bangou14_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bangou14.Enter
        line_y = 14
    End Sub

    Private Sub TextBox_kisyu_bangou15_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bangou15.Enter
        line_y = 15
    End Sub

    Private Sub TextBox_kisyu_bangou16_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bangou16.Enter
        line_y = 16
    End Sub

    Private Sub TextBox_kisyu_bangou17_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bangou17.Enter
        line_y = 17
    End Sub

    Private Sub TextBox_kisyu_bangou18_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bangou18.Enter
        line_y = 18
    End Sub

    Private Sub TextBox_kisyu_bangou19_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bangou19.Enter
        line_y = 19
    End Sub

    Private Sub TextBox_kisyu_bangou20_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bangou20.Enter
        line_y = 20
    End Sub

    ''' <summary>
    ''' Shared Enter behaviour for the number column: shows the message and paints the focused row
    ''' pink. It depends on line_y already holding the focused row; otherwise the highlight would
    ''' land on the previously focused row.
    ''' </summary>
    Private Sub TextBox_kisyu_bangou_Enter(sender As Object, e As EventArgs)
        Label_msg.Text = "機種番号表示"
        textbox_kisyu_bangou(line_y).BackColor = Color.LightPink
    End Sub

    ''' <summary>
    ''' The number column writes nothing back to the table, so leaving it only restores the stripe
    ''' colours.
    ''' </summary>
    Private Sub TextBox_kisyu_bangou_Leave(sender As Object, e As EventArgs)
        line_color()
    End Sub

    ''' <summary>
    ''' Derives the column 54 flag from whether the focused row's name box has text. A named row
    ''' gets "0" and an unnamed row gets "1". A named row also gets category "1" by default.
    ''' </summary>
    Private Sub kisyukubun_syokichi_set()
        With syushi_nyuryoku
            If textbox_kisyu_meisyou(line_y).Text <> "" Then
                .table_kisyu(.kisyu_hyouji_pointer + line_y - 1, 54) = "0"
                ' The default category applies only when the current code reads as 0. Any category
                ' already chosen is kept.
                If Val(.table_kisyu(.kisyu_hyouji_pointer + line_y - 1, 55)) = 0 Then
                    .table_kisyu(.kisyu_hyouji_pointer + line_y - 1, 55) = "1"
                End If

            Else

                ' Clearing the name sets the flag but leaves the category code and other columns
                ' unchanged.
                .table_kisyu(.kisyu_hyouji_pointer + line_y - 1, 54) = "1"
            End If

        End With
    End Sub

    ''' <summary>
    ''' Name-column focus handlers, which set line_y the same way as the number column's.
    ''' </summary>
    Private Sub TextBox_kisyu_meisyou1_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_meisyou1.Enter
        line_y = 1
    End Sub

    Private Sub TextBox_kisyu_meisyou2_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_meisyou2.Enter
        line_y = 2
    End Sub

    Private Sub TextBox_kisyu_meisyou3_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_meisyou3.Enter
        line_y = 3
    End Sub

    Private Sub TextBox_kisyu_meisyou4_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_meisyou4.Enter
        line_y = 4
    End Sub

    Private Sub TextBox_kisyu_meisyou5_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_meisyou5.Enter
        line_y = 5
    End Sub

    Private Sub TextBox_kisyu_meisyou6_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_meisyou6.Enter
        line_y = 6
    End Sub

    Private Sub TextBox_kisyu_meisyou7_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_meisyou7.Enter
        line_y = 7
    End Sub

    Private Sub TextBox_kisyu_meisyou8_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_meisyou8.Enter
        line_y = 8
    End Sub

    Private Sub TextBox_kisyu_meisyou9_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_meisyou9.Enter
        line_y = 9
    End Sub

    Private Sub TextBox_kisyu_meisyou10_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_meisyou10.Enter
        line_y = 10
    End Sub


    Private Sub TextBox_kisyu_meisyou11_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_meisyou11.Enter
        line_y = 11
    End Sub

    Private Sub TextBox_kisyu_meisyou12_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_meisyou12.Enter
        line_y = 12
    End Sub

    Private Sub TextBox_kisyu_meisyou13_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_meisyou13.Enter
        line_y = 13
    End Sub

    Private Sub TextBox_kisyu_meisyou14_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_meisyou14.Enter
        line_y = 14
    End Sub

    Private Sub TextBox_kisyu_meisyou15_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_meisyou15.Enter
        line_y = 15
    End Sub

    Private Sub TextBox_kisyu_meisyou16_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_meisyou16.Enter
        line_y = 16
    End Sub

    Private Sub TextBox_kisyu_meisyou17_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_meisyou17.Enter
        line_y = 17
    End Sub

    Private Sub TextBox_kisyu_meisyou18_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_meisyou18.Enter
        line_y = 18
    End Sub

    Private Sub TextBox_kisyu_meisyou19_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_meisyou19.Enter
        line_y = 19
    End Sub

    Private Sub TextBox_kisyu_meisyou20_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_meisyou20.Enter
        line_y = 20
    End Sub

    ''' <summary>
    ''' Shows the name prompt and highlights the focused row's name box pink, using line_y.
    ''' </summary>
    Private Sub TextBox_kisyu_meisyou_Enter(sender As Object, e As EventArgs)
        Label_msg.Text = My.Resources.kisyumeisyou_msg
        textbox_kisyu_meisyou(line_y).BackColor = Color.LightPink
    End Sub

    ''' <summary>
    ''' Hands the key to the shared enter_cancel routine on syushi_nyuryoku. The note column does
    ''' the same.
    ''' </summary>
    Private Sub TextBox_kisyu_meisyou_KeyPress(sender As Object, e As KeyPressEventArgs)
        syushi_nyuryoku.enter_cancel(e)


    End Sub

    ''' <summary>
    ''' The name must be written into column 2 before kisyu_hyouji runs. That call reloads every box
    ''' from the table, and an unsaved edit would be overwritten. The flag update comes before the
    ''' recount so the count includes this row's new state.
    ''' </summary>
    Private Sub TextBox_kisyu_meisyou_Leave(sender As Object, e As EventArgs)
        syushi_nyuryoku.table_kisyu(syushi_nyuryoku.kisyu_hyouji_pointer + line_y - 1, 2) = textbox_kisyu_meisyou(line_y).Text

        kisyukubun_syokichi_set()
        kisyu_kensu_hyouji()
        kisyu_hyouji()

        line_color()
    End Sub

    ''' <summary>
    ''' Category leaving only re-derives the flag from the name box. The category code itself is not
    ''' read from the text box.
    ''' </summary>
    Private Sub kisyukubun_leave()
        kisyukubun_syokichi_set()
    End Sub

    ''' <summary>
    ''' Opens the category dialog modally, owned by this form, and disposes it once it closes, so
    ''' the code after ShowDialog runs only after the user is done.
    ''' </summary>
    Private Sub kisyukubun_show()
        Dim kisyukubun As New kisyu_touroku_kisyukubun
        kisyukubun.ShowDialog(Me)
        kisyukubun.Dispose()
    End Sub

    ''' <summary>
    ''' Category-column focus handlers, which set line_y like the other columns.
    ''' </summary>
    Private Sub TextBox_kisyukubun1_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun1.Enter
        line_y = 1
    End Sub

    Private Sub TextBox_kisyukubun2_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun2.Enter
        line_y = 2
    End Sub

    Private Sub TextBox_kisyukubun3_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun3.Enter
        line_y = 3
    End Sub

    Private Sub TextBox_kisyukubun4_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun4.Enter
        line_y = 4
    End Sub

    Private Sub TextBox_kisyukubun5_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun5.Enter
        line_y = 5
    End Sub

    Private Sub TextBox_kisyukubun6_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun6.Enter
        line_y = 6
    End Sub

    Private Sub TextBox_kisyukubun7_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun7.Enter
        line_y = 7
    End Sub

    Private Sub TextBox_kisyukubun8_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun8.Enter
        line_y = 8
    End Sub

    Private Sub TextBox_kisyukubun9_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun9.Enter
        line_y = 9
    End Sub

    Private Sub TextBox_kisyukubun10_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun10.Enter
        line_y = 10
    End Sub


    Private Sub TextBox_kisyukubun11_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun11.Enter
        line_y = 11
    End Sub

    Private Sub TextBox_kisyukubun12_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun12.Enter
        line_y = 12
    End Sub

    Private Sub TextBox_kisyukubun13_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun13.Enter
        line_y = 13
    End Sub

    Private Sub TextBox_kisyukubun14_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun14.Enter
        line_y = 14
    End Sub

    Private Sub TextBox_kisyukubun15_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun15.Enter
        line_y = 15
    End Sub

    Private Sub TextBox_kisyukubun16_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun16.Enter
        line_y = 16
    End Sub

    Private Sub TextBox_kisyukubun17_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun17.Enter
        line_y = 17
    End Sub

    Private Sub TextBox_kisyukubun18_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun18.Enter
        line_y = 18
    End Sub

    Private Sub TextBox_kisyukubun19_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun19.Enter
        line_y = 19
    End Sub

    Private Sub TextBox_kisyukubun20_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun20.Enter
        line_y = 20
    End Sub

    ''' <summary>
    ''' Shows the category prompt and highlights the focused row's category box pink.
    ''' </summary>
    Private Sub TextBox_kisyukubun_Enter(sender As Object, e As EventArgs)
        Label_msg.Text = My.Resources.kisyukubun_sentaku_msg
        textbox_kisyukubun(line_y).BackColor = Color.LightPink
    End Sub

    ''' <summary>
    ''' vbCr is the character produced by the Enter key. Any other key leaves the box to its default
    ''' handling.
    ''' </summary>
    Private Sub TextBox_kisyukubun_KeyPress(sender As Object, e As KeyPressEventArgs)
        If e.KeyChar = vbCr Then
            '区分票呼び出し
            kisyukubun_show()
        End If

    End Sub

    Private Sub TextBox_kisyukubun_DoubleClick(sender As Object, e As EventArgs)
            '区分票呼び出し
            kisyukubun_show()

    End Sub

    ''' <summary>
    ''' Re-derives the flag, then reloads all rows from the table. Whatever is now stored in column
    ''' 55 for the row is what appears, with its colour, before the stripes are restored.
    ''' </summary>
    Private Sub TextBox_kisyukubun_Leave(sender As Object, e As EventArgs)
        kisyukubun_leave()
        kisyu_hyouji()

        line_color()

    End Sub

    Private Sub Button_syuryou_Enter(sender As Object, e As EventArgs) Handles Button_syuryou.Enter
        Label_msg.Text = "機種登録終了（収支入力に戻ります。）"
    End Sub

    ''' <summary>
    ''' Closing the form is the only action here; the table lives on syushi_nyuryoku, so its
    ''' contents remain there after the form closes.
    ''' </summary>
    Private Sub Button_syuryou_Click(sender As Object, e As EventArgs) Handles Button_syuryou.Click
        Me.Close()

    End Sub

    Private Sub Button_syuryou_Leave(sender As Object, e As EventArgs) Handles Button_syuryou.Leave

    End Sub

    ''' <summary>
    ''' Note-column focus handlers, which set line_y like the other columns.
    ''' </summary>
    Private Sub TextBox_kisyu_bikou1_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bikou1.Enter
        line_y = 1
    End Sub

    Private Sub TextBox_kisyu_bikou2_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bikou2.Enter
        line_y = 2
    End Sub

    Private Sub TextBox_kisyu_bikou3_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bikou3.Enter
        line_y = 3
    End Sub

    Private Sub TextBox_kisyu_bikou4_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bikou4.Enter
        line_y = 4
    End Sub

    Private Sub TextBox_kisyu_bikou5_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bikou5.Enter
        line_y = 5
    End Sub

    Private Sub TextBox_kisyu_bikou6_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bikou6.Enter
        line_y = 6
    End Sub

    Private Sub TextBox_kisyu_bikou7_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bikou7.Enter
        line_y = 7
    End Sub

    Private Sub TextBox_kisyu_bikou8_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bikou8.Enter
        line_y = 8
    End Sub

    Private Sub TextBox_kisyu_bikou9_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bikou9.Enter
        line_y = 9
    End Sub

    Private Sub TextBox_kisyu_bikou10_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bikou10.Enter
        line_y = 10
    End Sub


    Private Sub TextBox_kisyu_bikou11_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bikou11.Enter
        line_y = 11
    End Sub

    Private Sub TextBox_kisyu_bikou12_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bikou12.Enter
        line_y = 12
    End Sub

    Private Sub TextBox_kisyu_bikou13_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bikou13.Enter
        line_y = 13
    End Sub

    Private Sub TextBox_kisyu_bikou14_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bikou14.Enter
        line_y = 14
    End Sub

    Private Sub TextBox_kisyu_bikou15_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bikou15.Enter
        line_y = 15
    End Sub

    Private Sub TextBox_kisyu_bikou16_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bikou16.Enter
        line_y = 16
    End Sub

    Private Sub TextBox_kisyu_bikou17_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bikou17.Enter
        line_y = 17
    End Sub

    Private Sub TextBox_kisyu_bikou18_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bikou18.Enter
        line_y = 18
    End Sub

    Private Sub TextBox_kisyu_bikou19_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bikou19.Enter
        line_y = 19
    End Sub

    Private Sub TextBox_kisyu_bikou20_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyu_bikou20.Enter
        line_y = 20
    End Sub

    ''' <summary>
    ''' Shows the note prompt and highlights the focused row's note box pink.
    ''' </summary>
    Private Sub TextBox_kisyu_bikou_Enter(sender As Object, e As EventArgs)
        Label_msg.Text = "備考を入力してください。"
        textbox_kisyu_bikou(line_y).BackColor = Color.LightPink
    End Sub

    Private Sub TextBox_kisyu_bikou_KeyPress(sender As Object, e As KeyPressEventArgs)
        syushi_nyuryoku.enter_cancel(e)
    End Sub

    ''' <summary>
    ''' Stores the note in column 71 before redrawing, for the same reason as in the name handler.
    ''' Notes do not affect the flag or the count.
    ''' </summary>
    Private Sub TextBox_kisyu_bikou_Leave(sender As Object, e As EventArgs)
        syushi_nyuryoku.table_kisyu(syushi_nyuryoku.kisyu_hyouji_pointer + line_y - 1, 71) = textbox_kisyu_bikou(line_y).Text


        kisyu_hyouji()

        line_color()
    End Sub

    Private Sub Button_sakujyo_Enter(sender As Object, e As EventArgs) Handles Button_sakujyo.Enter
        Label_msg.Text = "削除"
    End Sub

    ''' <summary>
    ''' Deletes the focused row's content after confirmation. The row's index n is the pointer plus
    ''' line_y minus 1; for example, pointer 21 and line_y 3 give row 23.
    ''' </summary>
    Private Sub Button_sakujyo_Click(sender As Object, e As EventArgs) Handles Button_sakujyo.Click
        With syushi_nyuryoku
            Dim n As Integer
            n = .kisyu_hyouji_pointer + line_y - 1
            .msgbox_title = My.Resources.title_msg & "　機種登録"
            ' The " 0" format puts a space before the number, so row 23 appears as " 23" inside
            ' the message.
            .msgbox_msg = "機種番号" & n.ToString(" 0") & My.Resources.gyousakujyo_kakunin_msg
            ' Centres a 300 by 150 box on this form. For example, a form at Left 100 and Width 800
            ' gives x = 100 + 400 - 150 = 350.
            .msgbox_x = Me.Left + Math.Round(Me.Width / 2) - 150
            .msgbox_y = Me.Top + Math.Round(Me.Height / 2) - 75

            .msgbox_width = 300
            .msgbox_height = 150
            ' The answer slot is reset before the dialog opens, so a value left over from an
            ' earlier dialog cannot be taken as this answer.
            .msgbox_no = 0

            '行削除の確認
            Dim msgbox_gyousakujyo_kakunin As New msgbox_okcancel
            msgbox_gyousakujyo_kakunin.ShowDialog(Me)
            msgbox_gyousakujyo_kakunin.Dispose()

            ' Only 1 deletes. A value of 2 returns at once, and any other value, including the
            ' reset 0, also leaves everything unchanged.
            Select Case .msgbox_no
                Case 1
                    ' Columns 2 to 100 are cleared, but column 1 is kept, so the emptied row still
                    ' shows its number. Flag "1" then marks the row as unused for the count.
                    For i = 2 To 100 Step 1
                        .table_kisyu(n, i) = ""
                    Next
                    .table_kisyu(n, 54) = "1"
                    kisyu_kensu_hyouji()
                    kisyu_hyouji()

                    ' Each of the five stored row indices is checked on its own. Any that pointed
                    ' at the deleted row is reset to 0, and indices pointing at other rows are
                    ' left unchanged.
                    If n = .syushi_ichiran_kisyu_bangou Then
                        '機種が完全に削除された場合
                        .syushi_ichiran_kisyu_bangou = 0
                    End If
                    If n = .hibetsu_syukei_kisyu_bangou Then
                        '機種が完全に削除された場合
                        .hibetsu_syukei_kisyu_bangou = 0
                    End If
                    If n = .youbibetsu_syukei_kisyu_bangou Then
                        '機種が完全に削除された場合
                        .youbibetsu_syukei_kisyu_bangou = 0
                    End If
                    If n = .kakuritsu_syukei_kisyu_bangou Then
                        '機種が完全に削除された場合
                        .kakuritsu_syukei_kisyu_bangou = 0
                    End If
                    If n = .kakuritsumeisyou_touroku_bangou Then
                        '機種が完全に削除された場合
                        .kakuritsumeisyou_touroku_bangou = 0
                    End If

                Case 2
                    Exit Sub
            End Select

        End With
    End Sub

    Private Sub Button_sakujyo_Leave(sender As Object, e As EventArgs) Handles Button_sakujyo.Leave

    End Sub
    ''' <summary>
    ''' Restores the alternating backgrounds on all four columns, which also removes the pink focus
    ''' highlight. Odd rows use the window colour and even rows a pale blue-violet.
    ''' </summary>
    Private Sub line_color()
        For i = 1 To 20 Step 2
            textbox_kisyu_bangou(i).BackColor = SystemColors.Window
            textbox_kisyu_meisyou(i).BackColor = SystemColors.Window
            textbox_kisyukubun(i).BackColor = SystemColors.Window
            textbox_kisyu_bikou(i).BackColor = SystemColors.Window

        Next
        For i = 2 To 20 Step 2
            textbox_kisyu_bangou(i).BackColor = Color.FromArgb(224, 224, 255)
            textbox_kisyu_meisyou(i).BackColor = Color.FromArgb(224, 224, 255)
            textbox_kisyukubun(i).BackColor = Color.FromArgb(224, 224, 255)
            textbox_kisyu_bikou(i).BackColor = Color.FromArgb(224, 224, 255)
        Next
    End Sub

    ''' <summary>
    ''' Swaps the focused row's content with the row above and keeps every reference to both rows
    ''' consistent. Nothing happens when the row is table row 1.
    ''' </summary>
    Private Sub Button_ue_Click(sender As Object, e As EventArgs) Handles Button_ue.Click
        With syushi_nyuryoku
            Dim n As Integer
            n = .kisyu_hyouji_pointer + line_y - 1

            If n > 1 Then

                ' Holds a copy of the upper row so that it can be written into the lower row after
                ' the lower row's content has moved up.
                Dim wk_kisyu(100) As String
                For i = 1 To 100 Step 1
                    wk_kisyu(i) = .table_kisyu(n - 1, i)
                Next
                ' Column 1 is not swapped, so each position keeps its number while the rest of the
                ' content trades places.
                For i = 2 To 100 Step 1
                    .table_kisyu(n - 1, i) = .table_kisyu(n, i)
                Next
                For i = 2 To 100 Step 1
                    .table_kisyu(n, i) = wk_kisyu(i)
                Next
                '収支データの機種番号を書き換える必要がある。
                '機種を移動しただけの場合、機種コードは変わっていないので機種番号だけ置き換えればいい
                For i = 1 To .syushi_kensu_max Step 1
                    ' Swaps references to the two rows in column 9 of table_syushi. The Else
                    ' ensures that a value just changed from n to n - 1 is not changed back in the
                    ' same pass. For example, with n = 5, values "5" become "4" and values "4"
                    ' become "5".
                    If Val(.table_syushi(i, 9)) = n Then
                        .table_syushi(i, 9) = (n - 1).ToString("0")
                    Else
                        If Val(.table_syushi(i, 9)) = n - 1 Then
                            .table_syushi(i, 9) = n.ToString("0")

                        End If

                    End If

                Next
                ' Applies the same two-way renumbering to column 4 of table_kakuritsu, for rows 1
                ' to kakuritsu_kensu_max.
                For i = 1 To .kakuritsu_kensu_max Step 1
                    If Val(.table_kakuritsu(i, 4)) = n Then
                        .table_kakuritsu(i, 4) = (n - 1).ToString("0")
                    Else
                        If Val(.table_kakuritsu(i, 4)) = n - 1 Then
                            .table_kakuritsu(i, 4) = n.ToString("0")
                        End If

                    End If

                Next
                ' Each stored index is swapped the same way. An index equal to n follows the
                ' content to n - 1, and an index equal to n - 1 (tested as n = index + 1) moves to
                ' n.
                If n = .syushi_ichiran_kisyu_bangou Then
                    .syushi_ichiran_kisyu_bangou = n - 1
                Else
                    If n = .syushi_ichiran_kisyu_bangou + 1 Then
                        .syushi_ichiran_kisyu_bangou = n
                    End If

                End If
                If n = .hibetsu_syukei_kisyu_bangou Then
                    .hibetsu_syukei_kisyu_bangou = n - 1
                Else
                    If n = .hibetsu_syukei_kisyu_bangou + 1 Then
                        .hibetsu_syukei_kisyu_bangou = n
                    End If

                End If
                If n = .youbibetsu_syukei_kisyu_bangou Then
                    .youbibetsu_syukei_kisyu_bangou = n - 1
                Else
                    If n = .youbibetsu_syukei_kisyu_bangou + 1 Then
                        .youbibetsu_syukei_kisyu_bangou = n
                    End If

                End If

                If n = .kakuritsu_syukei_kisyu_bangou Then
                    .kakuritsu_syukei_kisyu_bangou = n - 1
                Else
                    If n = .kakuritsu_syukei_kisyu_bangou + 1 Then
                        .kakuritsu_syukei_kisyu_bangou = n
                    End If

                End If
                If n = .kakuritsumeisyou_touroku_bangou Then
                    .kakuritsumeisyou_touroku_bangou = n - 1
                Else
                    If n = .kakuritsumeisyou_touroku_bangou + 1 Then
                        .kakuritsumeisyou_touroku_bangou = n
                    End If

                End If

                ' Moves the cursor row with the moved content. When it would leave the top of the
                ' window, the pointer scrolls up instead. For example, pointer 21 with line_y 1
                ' gives line_y 1 and pointer 20, so the moved row shows at the top.
                line_y -= 1
                If line_y < 1 Then
                    line_y = 1
                        .kisyu_hyouji_pointer -= 1
                End If
                kisyu_hyouji()

            End If
        End With
    End Sub

    Private Sub Button_ue_Enter(sender As Object, e As EventArgs) Handles Button_ue.Enter
        Label_msg.Text = "上に移動"
    End Sub

    Private Sub Button_ue_Leave(sender As Object, e As EventArgs) Handles Button_ue.Leave

    End Sub

    ''' <summary>
    ''' Mirror of the up move: swaps the focused row's content with the row below, together with all
    ''' references to both rows. It does nothing at table row 1000.
    ''' </summary>
    Private Sub Button_shita_Click(sender As Object, e As EventArgs) Handles Button_shita.Click
        With syushi_nyuryoku
            Dim n As Integer
            n = .kisyu_hyouji_pointer + line_y - 1

            If n < 1000 Then

                ' Holds the lower row's content until the focused row's content has been copied
                ' down into it.
                Dim wk_kisyu(100) As String
                For i = 1 To 100 Step 1
                    wk_kisyu(i) = .table_kisyu(n + 1, i)
                Next
                For i = 2 To 100 Step 1
                    .table_kisyu(n + 1, i) = .table_kisyu(n, i)
                Next
                For i = 2 To 100 Step 1
                    .table_kisyu(n, i) = wk_kisyu(i)
                Next
                '収支データの機種番号を書き換える必要がある。
                '機種を移動しただけの場合、機種コードは変わっていないので機種番号だけ置き換えればいい
                For i = 1 To .syushi_kensu_max Step 1
                    ' Two-way renumbering toward n + 1. For example, with n = 5, values "5" become
                    ' "6" and values "6" become "5", with the Else stopping a double change.
                    If Val(.table_syushi(i, 9)) = n Then
                        .table_syushi(i, 9) = (n + 1).ToString("0")

                    Else
                        If Val(.table_syushi(i, 9)) = n + 1 Then
                            .table_syushi(i, 9) = n.ToString("0")
                        End If

                    End If

                Next
                ' Same swap in column 4 of table_kakuritsu, so these references stay attached to
                ' the same content.
                For i = 1 To .kakuritsu_kensu_max Step 1
                    If Val(.table_kakuritsu(i, 4)) = n Then
                        .table_kakuritsu(i, 4) = (n + 1).ToString("0")
                    Else
                        If Val(.table_kakuritsu(i, 4)) = n + 1 Then
                            .table_kakuritsu(i, 4) = n.ToString("0")
                        End If

                    End If

                Next

                ' An index equal to n moves to n + 1, and an index equal to n + 1 (tested as n =
                ' index - 1) moves to n. Other indices stay unchanged.
                If n = .syushi_ichiran_kisyu_bangou Then
                    .syushi_ichiran_kisyu_bangou = n + 1
                Else
                    If n = .syushi_ichiran_kisyu_bangou - 1 Then
                        .syushi_ichiran_kisyu_bangou = n

                    End If

                End If
                If n = .hibetsu_syukei_kisyu_bangou Then
                    .hibetsu_syukei_kisyu_bangou = n + 1
                Else
                    If n = .hibetsu_syukei_kisyu_bangou - 1 Then
                        .hibetsu_syukei_kisyu_bangou = n

                    End If

                End If
                If n = .youbibetsu_syukei_kisyu_bangou Then
                    .youbibetsu_syukei_kisyu_bangou = n + 1
                Else
                    If n = .youbibetsu_syukei_kisyu_bangou - 1 Then
                        .youbibetsu_syukei_kisyu_bangou = n

                    End If

                End If

                If n = .kakuritsu_syukei_kisyu_bangou Then
                    .kakuritsu_syukei_kisyu_bangou = n + 1
                Else
                    If n = .kakuritsu_syukei_kisyu_bangou - 1 Then
                        .kakuritsu_syukei_kisyu_bangou = n

                    End If

                End If
                If n = .kakuritsumeisyou_touroku_bangou Then
                    .kakuritsumeisyou_touroku_bangou = n + 1
                Else
                    If n = .kakuritsumeisyou_touroku_bangou - 1 Then
                        .kakuritsumeisyou_touroku_bangou = n

                    End If

                End If

                ' Follows the moved content down. Past row 20, the window scrolls instead. For
                ' example, pointer 1 with line_y 20 gives line_y 20 and pointer 2, so table row 21
                ' shows at the bottom.
                line_y += 1
                If line_y > 20 Then
                    line_y = 20

                    .kisyu_hyouji_pointer += 1
                End If
                kisyu_hyouji()

            End If
        End With
    End Sub

    ''' <summary>
    ''' Only updates the message line. The move itself happens on Click.
    ''' </summary>
    Private Sub Button_shita_Enter(sender As Object, e As EventArgs) Handles Button_shita.Enter
        Label_msg.Text = "下に移動"
    End Sub

    Private Sub Button_shita_Leave(sender As Object, e As EventArgs) Handles Button_shita.Leave

    End Sub


End Class
