' Keeps the 20 visible rows of a grid in step with the shared table syushi_nyuryoku.table_mise.
' Each focus handler records which row is active in line_y, and the coin-count boxes also record
' their column group in line_kashicoinsu. The row buttons then act on table row
' mise_hyouji_pointer + line_y - 1. Leaving a remarks box stores its text in column 76 of that
' row, then redraws with mise_hyouji and restores striping with line_color. Delete clears the row
' after a confirmation dialog, and the up and down buttons swap it with its neighbour, rewriting
' the row numbers held in table_syushi column 8, table_kakuritsu column 3 and four selected-row
' fields so they follow the move.
Partial Public Class mise_touroku
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Boxes 82 through 90 map to visible rows 12 through 20 of column group 4; together with
    ''' line_y, line_kashicoinsu tells the shared code which box in the grid has focus.
    ''' </summary>
    Private Sub TextBox_mise_kashicoinsu82_Enter(sender As Object, e As EventArgs)
        line_y = 12
        line_kashicoinsu = 4
    End Sub

    Private Sub TextBox_mise_kashicoinsu83_Enter(sender As Object, e As EventArgs)
        line_y = 13
        line_kashicoinsu = 4
    End Sub

    Private Sub TextBox_mise_kashicoinsu84_Enter(sender As Object, e As EventArgs)
        line_y = 14
        line_kashicoinsu = 4
    End Sub

    Private Sub TextBox_mise_kashicoinsu85_Enter(sender As Object, e As EventArgs)
        line_y = 15
        line_kashicoinsu = 4
    End Sub

    Private Sub TextBox_mise_kashicoinsu86_Enter(sender As Object, e As EventArgs)
        line_y = 16
        line_kashicoinsu = 4
    End Sub

    Private Sub TextBox_mise_kashicoinsu87_Enter(sender As Object, e As EventArgs)
        line_y = 17
        line_kashicoinsu = 4
    End Sub

    Private Sub TextBox_mise_kashicoinsu88_Enter(sender As Object, e As EventArgs)
        line_y = 18
        line_kashicoinsu = 4
    End Sub

    Private Sub TextBox_mise_kashicoinsu89_Enter(sender As Object, e As EventArgs)
        line_y = 19
        line_kashicoinsu = 4
    End Sub

    Private Sub TextBox_mise_kashicoinsu90_Enter(sender As Object, e As EventArgs)
        line_y = 20
        line_kashicoinsu = 4
    End Sub

    ''' <summary>
    ''' From box 91 the numbering starts again at row 1 with group 5, so 91 through AA cover rows 1
    ''' through 20.
    ''' </summary>
    Private Sub TextBox_mise_kashicoinsu91_Enter(sender As Object, e As EventArgs)
        line_y = 1
        line_kashicoinsu = 5
    End Sub

    Private Sub TextBox_mise_kashicoinsu92_Enter(sender As Object, e As EventArgs)
        line_y = 2
        line_kashicoinsu = 5
    End Sub

    Private Sub TextBox_mise_kashicoinsu93_Enter(sender As Object, e As EventArgs)
        line_y = 3
        line_kashicoinsu = 5
    End Sub

    Private Sub TextBox_mise_kashicoinsu94_Enter(sender As Object, e As EventArgs)
        line_y = 4
        line_kashicoinsu = 5
    End Sub

    Private Sub TextBox_mise_kashicoinsu95_Enter(sender As Object, e As EventArgs)
        line_y = 5
        line_kashicoinsu = 5
    End Sub

    Private Sub TextBox_mise_kashicoinsu96_Enter(sender As Object, e As EventArgs)
        line_y = 6
        line_kashicoinsu = 5
    End Sub

    Private Sub TextBox_mise_kashicoinsu97_Enter(sender As Object, e As EventArgs)
        line_y = 7
        line_kashicoinsu = 5
    End Sub

    Private Sub TextBox_mise_kashicoinsu98_Enter(sender As Object, e As EventArgs)
        line_y = 8
        line_kashicoinsu = 5
    End Sub

    Private Sub TextBox_mise_kashicoinsu99_Enter(sender As Object, e As EventArgs)
        line_y = 9
        line_kashicoinsu = 5
    End Sub

    Private Sub TextBox_mise_kashicoinsuA0_Enter(sender As Object, e As EventArgs)
        line_y = 10
        line_kashicoinsu = 5
    End Sub

    Private Sub TextBox_mise_kashicoinsuA1_Enter(sender As Object, e As EventArgs)
        line_y = 11
        line_kashicoinsu = 5
    End Sub

    Private Sub TextBox_mise_kashicoinsuA2_Enter(sender As Object, e As EventArgs)
        line_y = 12
        line_kashicoinsu = 5
    End Sub

    Private Sub TextBox_mise_kashicoinsuA3_Enter(sender As Object, e As EventArgs)
        line_y = 13
        line_kashicoinsu = 5
    End Sub

    Private Sub TextBox_mise_kashicoinsuA4_Enter(sender As Object, e As EventArgs)
        line_y = 14
        line_kashicoinsu = 5
    End Sub

    Private Sub TextBox_mise_kashicoinsuA5_Enter(sender As Object, e As EventArgs)
        line_y = 15
        line_kashicoinsu = 5
    End Sub

    Private Sub TextBox_mise_kashicoinsuA6_Enter(sender As Object, e As EventArgs)
        line_y = 16
        line_kashicoinsu = 5
    End Sub

    Private Sub TextBox_mise_kashicoinsuA7_Enter(sender As Object, e As EventArgs)
        line_y = 17
        line_kashicoinsu = 5
    End Sub

    Private Sub TextBox_mise_kashicoinsuA8_Enter(sender As Object, e As EventArgs)
        line_y = 18
        line_kashicoinsu = 5
    End Sub

    Private Sub TextBox_mise_kashicoinsuA9_Enter(sender As Object, e As EventArgs)
        line_y = 19
        line_kashicoinsu = 5
    End Sub
    Private Sub TextBox_mise_kashicoinsuAA_Enter(sender As Object, e As EventArgs)
        line_y = 20
        line_kashicoinsu = 5
    End Sub

    ''' <summary>
    ''' Each remarks box records only its own row number N. Unlike the coin-count boxes, it leaves
    ''' line_kashicoinsu unchanged.
    ''' </summary>
    Private Sub TextBox_mise_bikou1_Enter(sender As Object, e As EventArgs) Handles TextBox_mise_bikou1.Enter
        line_y = 1

    End Sub

    Private Sub TextBox_mise_bikou2_Enter(sender As Object, e As EventArgs) Handles TextBox_mise_bikou2.Enter
        line_y = 2

    End Sub

    Private Sub TextBox_mise_bikou3_Enter(sender As Object, e As EventArgs) Handles TextBox_mise_bikou3.Enter
        line_y = 3

    End Sub

    Private Sub TextBox_mise_bikou4_Enter(sender As Object, e As EventArgs) Handles TextBox_mise_bikou4.Enter
        line_y = 4

    End Sub

    Private Sub TextBox_mise_bikou5_Enter(sender As Object, e As EventArgs) Handles TextBox_mise_bikou5.Enter
        line_y = 5

    End Sub

    Private Sub TextBox_mise_bikou6_Enter(sender As Object, e As EventArgs) Handles TextBox_mise_bikou6.Enter
        line_y = 6

    End Sub

    Private Sub TextBox_mise_bikou7_Enter(sender As Object, e As EventArgs) Handles TextBox_mise_bikou7.Enter
        line_y = 7

    End Sub

    Private Sub TextBox_mise_bikou8_Enter(sender As Object, e As EventArgs) Handles TextBox_mise_bikou8.Enter
        line_y = 8

    End Sub

    Private Sub TextBox_mise_bikou9_Enter(sender As Object, e As EventArgs) Handles TextBox_mise_bikou9.Enter
        line_y = 9

    End Sub

    Private Sub TextBox_mise_bikou10_Enter(sender As Object, e As EventArgs) Handles TextBox_mise_bikou10.Enter
        line_y = 10

    End Sub

    Private Sub TextBox_mise_bikou11_Enter(sender As Object, e As EventArgs) Handles TextBox_mise_bikou11.Enter
        line_y = 11

    End Sub

    Private Sub TextBox_mise_bikou12_Enter(sender As Object, e As EventArgs) Handles TextBox_mise_bikou12.Enter
        line_y = 12

    End Sub

    Private Sub TextBox_mise_bikou13_Enter(sender As Object, e As EventArgs) Handles TextBox_mise_bikou13.Enter
        line_y = 13

    End Sub

    Private Sub TextBox_mise_bikou14_Enter(sender As Object, e As EventArgs) Handles TextBox_mise_bikou14.Enter
        line_y = 14

    End Sub

    Private Sub TextBox_mise_bikou15_Enter(sender As Object, e As EventArgs) Handles TextBox_mise_bikou15.Enter
        line_y = 15

    End Sub

    Private Sub TextBox_mise_bikou16_Enter(sender As Object, e As EventArgs) Handles TextBox_mise_bikou16.Enter
        line_y = 16

    End Sub

    Private Sub TextBox_mise_bikou17_Enter(sender As Object, e As EventArgs) Handles TextBox_mise_bikou17.Enter
        line_y = 17

    End Sub

    Private Sub TextBox_mise_bikou18_Enter(sender As Object, e As EventArgs) Handles TextBox_mise_bikou18.Enter
        line_y = 18

    End Sub

    Private Sub TextBox_mise_bikou19_Enter(sender As Object, e As EventArgs) Handles TextBox_mise_bikou19.Enter
        line_y = 19

    End Sub

    Private Sub TextBox_mise_bikou20_Enter(sender As Object, e As EventArgs) Handles TextBox_mise_bikou20.Enter
        line_y = 20

    End Sub

    ''' <summary>
    ''' Reads line_y to pick the box to highlight, so it depends on the numbered Enter handler
    ''' having already set line_y for the focused box. The pink highlight stays until line_color
    ''' runs again on Leave.
    ''' </summary>
    Private Sub TextBox_mise_bikou_enter(sender As Object, e As EventArgs)

        Label_msg.Text = "備考を入力してください。"
        textbox_mise_bikou(line_y).BackColor = Color.LightPink
    End Sub


    Private Sub TextBox_mise_bikou_KeyPress(sender As Object, e As KeyPressEventArgs)

        syushi_nyuryoku.enter_cancel(e)
    End Sub

    ''' <summary>
    ''' Row mapping example: with mise_hyouji_pointer = 21 and line_y = 3, the text is written to
    ''' table_mise(23, 76). Redrawing comes before line_color, so the striping is applied last and
    ''' clears the pink highlight.
    ''' </summary>
    Private Sub TextBox_mise_bikou_Leave(sender As Object, e As EventArgs)

        syushi_nyuryoku.table_mise(line_y + syushi_nyuryoku.mise_hyouji_pointer - 1, 76) = textbox_mise_bikou(line_y).Text
        mise_hyouji()
        line_color()
    End Sub


    Private Sub Button_sakujyo_Enter(sender As Object, e As EventArgs) Handles Button_sakujyo.Enter
        Label_msg.Text = "削除"
    End Sub

    ''' <summary>
    ''' The target row is computed once from the scroll pointer and the focused row. Everything
    ''' below acts on that single number.
    ''' </summary>
    Private Sub Button_sakujyo_Click(sender As Object, e As EventArgs) Handles Button_sakujyo.Click
        With syushi_nyuryoku

            Dim mise_bangou As Integer

            mise_bangou = .mise_hyouji_pointer + line_y - 1

            .msgbox_title = My.Resources.title_msg & "　店登録"
            ' The " 0" format puts a literal space before the digits, so row 7 appears as " 7" in
            ' the message.
            .msgbox_msg = "店番号" & mise_bangou.ToString(" 0") & My.Resources.gyousakujyo_kakunin_msg
            ' Centres the fixed 300 by 150 dialog over this form. Half its width (150) and half
            ' its height (75) are taken off the form's centre point.
            .msgbox_x = Me.Left + Math.Round(Me.Width / 2) - 150
            .msgbox_y = Me.Top + Math.Round(Me.Height / 2) - 75
            .msgbox_width = 300
            .msgbox_height = 150
            ' Cleared before the dialog opens, so a result left over from an earlier dialog cannot
            ' be taken for OK. Only 1 leads to any change below.
            .msgbox_no = 0

            Dim msgbox_okcancel As New msgbox_okcancel
            msgbox_okcancel.ShowDialog(Me)
            msgbox_okcancel.Dispose()

            'MsgBoxの結果により処理を分岐
            Select Case .msgbox_no
                Case 1
                    '「OK」が選択された時の処理

                    For i = 2 To 100
                        .table_mise(mise_bangou, i) = ""
                    Next

                    ' Column 54 is set to "1" after the clearing loop. Reversing the order would
                    ' wipe it again, because 54 lies inside 2 to 100.
                    .table_mise(mise_bangou, 54) = "1"

                    ' The count display and the grid are refreshed before the selection fields are
                    ' checked. Those fields do not affect the redraw shown here.
                    misekensu_hyouji()
                    mise_hyouji()

                    With syushi_nyuryoku
                        ' Any of the four selected-row fields that pointed at the cleared row is
                        ' reset to 0. The others keep their values.
                        If mise_bangou = .syushi_ichiran_mise_bangou Then
                            .syushi_ichiran_mise_bangou = 0

                        End If

                        If mise_bangou = .hibetsu_syukei_mise_bangou Then
                            .hibetsu_syukei_mise_bangou = 0

                        End If

                        If mise_bangou = .youbibetsu_syukei_mise_bangou Then
                            .youbibetsu_syukei_mise_bangou = 0

                        End If

                        If mise_bangou = .kakuritsu_syukei_mise_bangou Then
                            .kakuritsu_syukei_mise_bangou = 0

                        End If


                    End With

                Case 2
                    '「キャンセル」が選択された時の処理

                Case Else
            End Select


        End With

    End Sub


    Private Sub Button_sakujyo_Leave(sender As Object, e As EventArgs) Handles Button_sakujyo.Leave

    End Sub

    ''' <summary>
    ''' Stripes the number, name and remarks columns: even rows get a pale blue of RGB 224, 224, 255
    ''' and odd rows the system window colour. The coin-count boxes are not touched.
    ''' </summary>
    Private Sub line_color()
        Dim i As Integer

        For i = 2 To 20 Step 2
            textbox_mise_bangou(i).BackColor = Color.FromArgb(224, 224, 255)
            textbox_mise_meisyou(i).BackColor = Color.FromArgb(224, 224, 255)
            textbox_mise_bikou(i).BackColor = Color.FromArgb(224, 224, 255)

        Next

        For i = 1 To 20 Step 2
            textbox_mise_bangou(i).BackColor = SystemColors.Window
            textbox_mise_meisyou(i).BackColor = SystemColors.Window
            textbox_mise_bikou(i).BackColor = SystemColors.Window

        Next
    End Sub

    Private Sub Button_ue_Click(sender As Object, e As EventArgs) Handles Button_ue.Click
        Dim i As Integer
        Dim j As Integer

        With syushi_nyuryoku

            Dim mise_bangou As Integer

            mise_bangou = .mise_hyouji_pointer + line_y - 1

            ' Row 1 has no row above it, so the button does nothing there.
            If mise_bangou > 1 Then

                ' Only the row above is saved in full before it is overwritten. Without this copy
                ' its contents would be lost once the current row is copied onto it.
                Dim table_temp(100) As String

                '移すデータを一時保存する
                For j = 1 To 100
                    table_temp(j) = .table_mise(mise_bangou - 1, j)
                Next

                '移すデータを上にずらす
                For j = 2 To 100
                    .table_mise(mise_bangou - 1, j) = .table_mise(mise_bangou, j)
                Next

                '一時記憶を移す
                For j = 2 To 100
                    .table_mise(mise_bangou, j) = table_temp(j)
                Next

                With syushi_nyuryoku
                    ' References are swapped, not just moved. With mise_bangou = 23, entries
                    ' holding 23 become 22 and entries holding 22 become 23. The ElseIf stops a
                    ' value that was just changed from 23 to 22 from being turned back into 23 in
                    ' the same pass.
                    For i = 1 To .syushi_kensu_max
                        If Val(.table_syushi(i, 8)) = mise_bangou Then
                            .table_syushi(i, 8) = (mise_bangou - 1).ToString("0")

                        ElseIf Val(.table_syushi(i, 8)) = mise_bangou - 1 Then
                            .table_syushi(i, 8) = mise_bangou.ToString("0")

                        End If
                    Next

                    ' Column 3 of table_kakuritsu gets the same two-way swap, over indexes 1 to
                    ' kakuritsu_kensu_max.
                    For j = 1 To .kakuritsu_kensu_max
                        If Val(.table_kakuritsu(j, 3)) = mise_bangou Then
                            .table_kakuritsu(j, 3) = (mise_bangou - 1).ToString("0")

                        ElseIf Val(.table_kakuritsu(j, 3)) = mise_bangou - 1 Then
                            .table_kakuritsu(j, 3) = mise_bangou.ToString("0")

                        End If
                    Next
                End With

                ' Each selected-row field follows its row. If it named the moved row it now names
                ' the row above, and if it named the row above it now names the moved row.
                If mise_bangou = .syushi_ichiran_mise_bangou Then
                    .syushi_ichiran_mise_bangou = mise_bangou - 1

                ElseIf mise_bangou = .syushi_ichiran_mise_bangou + 1 Then
                    .syushi_ichiran_mise_bangou = mise_bangou

                End If

                If mise_bangou = .hibetsu_syukei_mise_bangou Then
                    .hibetsu_syukei_mise_bangou = mise_bangou - 1

                ElseIf mise_bangou = .hibetsu_syukei_mise_bangou + 1 Then
                    .hibetsu_syukei_mise_bangou = mise_bangou

                End If

                If mise_bangou = .youbibetsu_syukei_mise_bangou Then
                    .youbibetsu_syukei_mise_bangou = mise_bangou - 1

                ElseIf mise_bangou = .youbibetsu_syukei_mise_bangou + 1 Then
                    .youbibetsu_syukei_mise_bangou = mise_bangou

                End If

                If mise_bangou = .kakuritsu_syukei_mise_bangou Then
                    .kakuritsu_syukei_mise_bangou = mise_bangou - 1

                ElseIf mise_bangou = .kakuritsu_syukei_mise_bangou + 1 Then
                    .kakuritsu_syukei_mise_bangou = mise_bangou

                End If

                ' Focus follows the moved row up one line. Example: with line_y = 1 and pointer 21
                ' (row 21), line_y would drop to 0, so it is held at 1 and the pointer drops to
                ' 20, which keeps row 20 in the top line.
                line_y = line_y - 1

                If line_y < 1 Then
                    line_y = 1

                    .mise_hyouji_pointer = .mise_hyouji_pointer - 1
                End If

                mise_hyouji()

            End If
        End With
    End Sub


    Private Sub Button_ue_Enter(sender As Object, e As EventArgs) Handles Button_ue.Enter

        Label_msg.Text = "上に移動"
    End Sub

    Private Sub Button_ue_Leave(sender As Object, e As EventArgs) Handles Button_ue.Leave

    End Sub


    Private Sub Button_shita_Click(sender As Object, e As EventArgs) Handles Button_shita.Click
        Dim i As Integer
        Dim j As Integer

        With syushi_nyuryoku

            Dim mise_bangou As Integer

            mise_bangou = .mise_hyouji_pointer + line_y - 1

            ' Mirror of the up button, with 1000 as the last row that may move down.
            If mise_bangou < 1000 Then

                ' The row below is saved in full before the current row's columns 2 through 100
                ' are copied onto it. Column 1 again stays in place.
                Dim table_temp(100) As String

                '移すデータを一時保存する
                For j = 1 To 100
                    table_temp(j) = .table_mise(mise_bangou + 1, j)
                Next

                '移すデータを下にずらす
                For j = 2 To 100
                    .table_mise(mise_bangou + 1, j) = .table_mise(mise_bangou, j)
                Next

                '一時記憶を移す
                For j = 2 To 100
                    .table_mise(mise_bangou, j) = table_temp(j)
                Next

                With syushi_nyuryoku
                    ' The same two-way swap as the up button, with + 1 in place of - 1. The ElseIf
                    ' again stops a reference that was just rewritten from being swapped back.
                    For i = 1 To .syushi_kensu_max
                        If Val(.table_syushi(i, 8)) = mise_bangou Then
                            .table_syushi(i, 8) = (mise_bangou + 1).ToString("0")

                        ElseIf Val(.table_syushi(i, 8)) = mise_bangou + 1 Then
                            .table_syushi(i, 8) = mise_bangou.ToString("0")

                        End If
                    Next

                    For j = 1 To .kakuritsu_kensu_max
                        If Val(.table_kakuritsu(j, 3)) = mise_bangou Then
                            .table_kakuritsu(j, 3) = (mise_bangou + 1).ToString("0")

                        ElseIf Val(.table_kakuritsu(j, 3)) = mise_bangou + 1 Then
                            .table_kakuritsu(j, 3) = mise_bangou.ToString("0")

                        End If
                    Next
                End With

                ' Selected-row fields follow the row. The moved row's number becomes mise_bangou +
                ' 1, and the row that was below takes mise_bangou.
                If mise_bangou = .syushi_ichiran_mise_bangou Then
                    .syushi_ichiran_mise_bangou = mise_bangou + 1

                ElseIf mise_bangou = .syushi_ichiran_mise_bangou - 1 Then
                    .syushi_ichiran_mise_bangou = mise_bangou

                End If

                If mise_bangou = .hibetsu_syukei_mise_bangou Then
                    .hibetsu_syukei_mise_bangou = mise_bangou + 1

                ElseIf mise_bangou = .hibetsu_syukei_mise_bangou - 1 Then
                    .hibetsu_syukei_mise_bangou = mise_bangou

                End If

                If mise_bangou = .youbibetsu_syukei_mise_bangou Then
                    .youbibetsu_syukei_mise_bangou = mise_bangou + 1

                ElseIf mise_bangou = .youbibetsu_syukei_mise_bangou - 1 Then
                    .youbibetsu_syukei_mise_bangou = mise_bangou

                End If

                If mise_bangou = .kakuritsu_syukei_mise_bangou Then
                    .kakuritsu_syukei_mise_bangou = mise_bangou + 1

                ElseIf mise_bangou = .kakuritsu_syukei_mise_bangou - 1 Then
                    .kakuritsu_syukei_mise_bangou = mise_bangou

                End If


                ' Example: with pointer 1 and line_y = 20 (row 20), line_y would reach 21, so it
                ' is held at 20 and the pointer rises to 2. That keeps the moved row, now 21, in
                ' the bottom line.
                line_y = line_y + 1

                If line_y > 20 Then
                    line_y = 20

                    .mise_hyouji_pointer = .mise_hyouji_pointer + 1
                End If

                mise_hyouji()


            End If
        End With
    End Sub


    Private Sub Button_shita_Enter(sender As Object, e As EventArgs) Handles Button_shita.Enter
        Label_msg.Text = "下に移動"
    End Sub

    Private Sub Button_shita_Leave(sender As Object, e As EventArgs) Handles Button_shita.Leave

    End Sub
End Class
