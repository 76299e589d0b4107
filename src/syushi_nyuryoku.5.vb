' Maintains a string table of entry rows, shown 20 at a time starting at hyouji_pointer, where
' column 2 holds "0" for a complete row and "1" otherwise. yukou_gyoucheck sets that flag for the
' visible rows. syushi_keisan, syushi_kensu_set, syushi_vs_set and the image timer all read it to
' fill textboxes, count rows, size the scrollbar and pick icons. The syokika routines reset the
' tables to empty defaults, and syokika_control must run before syokika_kisyu because kisyu rows
' copy control slot 3.
Partial Public Class syushi_nyuryoku
    Inherits System.Windows.Forms.Form

    Public Sub yukou_gyoucheck()

        For rame = 1 To 20
            If (rame + hyouji_pointer - 1) <= syushi_kensu_max Then

                ' Resetting to "1" first means a row that has lost a required value is marked
                ' incomplete again. It becomes "0" only when columns 3 to 5 are nonzero and
                ' columns 7 to 9 are positive.
                table_syushi(rame + hyouji_pointer - 1, 2) = "1"
                If (Val(table_syushi(rame + hyouji_pointer - 1, 3)) <> 0 AndAlso Val(table_syushi(rame + hyouji_pointer - 1, 4)) <> 0 AndAlso Val(table_syushi(rame + hyouji_pointer - 1, 5)) <> 0 AndAlso Val(table_syushi(rame + hyouji_pointer - 1, 7)) > 0 AndAlso Val(table_syushi(rame + hyouji_pointer - 1, 8)) > 0 AndAlso Val(table_syushi(rame + hyouji_pointer - 1, 9)) > 0) Then
                    table_syushi(rame + hyouji_pointer - 1, 2) = "0"
                End If

            End If

        Next

    End Sub
    Public Sub syushi_keisan()

        Dim row As Integer

        For row = 1 To 20
            If (hyouji_pointer + row - 1) <= syushi_kensu_max Then
                If Val(table_syushi(hyouji_pointer + row - 1, 2)) = 0 Then
                    textbox_syushi(row).Text = ""
                    Dim syushi_suji As Integer
                    ' Val returns a Double and is narrowed to Integer here. For example, column 18
                    ' "5000" minus column 17 "3000" shows 2000.
                    syushi_suji = Val(table_syushi(row + hyouji_pointer - 1, 18)) - Val(table_syushi(row + hyouji_pointer - 1, 17))
                    textbox_syushi(row).Text = syushi_suji.ToString("0")

                End If
            End If


        Next


    End Sub


    Public Sub syushi_kensu_set()
        syushi_kensu = 0

        For i = 1 To syushi_kensu_max
            ' Val("") is 0, so a blank flag counts the same as "0". Rows prepared by
            ' syokika_syushi start at "1" and are not counted.
            If Val(table_syushi(i, 2)) = 0 Then
                syushi_kensu = syushi_kensu + 1

            End If
        Next

        Label_syushikensu2.Text = syushi_kensu.ToString


    End Sub

    Public Sub syushi_vs_set()


        syushi_kensu_vs = 0

        ' Scans downward so the first match is the highest complete row. Setting i to 1 makes the
        ' following Step -1 end the loop.
        For i = syushi_kensu_max To 1 Step -1
            If Val(table_syushi(i, 2)) = 0 Then
                syushi_kensu_vs = i
                i = 1
            End If
        Next

        ' If row 30 is the last complete row, Maximum becomes 38. With no complete rows it becomes
        ' 8.
        VScrollBar_kensu.Maximum = syushi_kensu_vs + 8
    End Sub


    Public Sub kijyun_hiduke_set()

        Dim dt As Date = Now

        kijyun_nen = dt.Year
        kijyun_tsuki = dt.Month
        kijyun_hi = dt.Day

    End Sub

    Public Sub syokika_syushi()

        Dim i As Integer
        Dim j As Integer



        For i = 1 To syushi_kensu_max
            For j = 1 To 100
                table_syushi(i, j) = ""
            Next
            ' Column 1 keeps the row's own number, and column 2 starts every row as incomplete.
            table_syushi(i, 1) = i.ToString("0")
            table_syushi(i, 2) = "1"
        Next

    End Sub


    Public Sub syokika_kisyu()

        Dim i As Integer
        Dim j As Integer


        For i = 0 To 1000
            For j = 1 To 100
                table_kisyu(i, j) = ""

            Next
            table_kisyu(i, 1) = i.ToString("0")
            table_kisyu(i, 54) = "1"

            table_kisyu(i, 55) = "0"

            ' Copies whatever control slot 3 holds when this runs, which is the default name only
            ' if syokika_control ran earlier.
            table_kisyu(i, 70) = table_control(3)
        Next


    End Sub

    Public Sub syokika_mise()
        Dim i As Integer
        Dim j As Integer


        For i = 0 To 1000
            For j = 1 To 100
                table_mise(i, j) = ""

            Next
            table_mise(i, 1) = i.ToString("0")
            table_mise(i, 54) = "1"

        Next


    End Sub


    Public Sub syokika_control()

        Dim i As Integer


        For i = 1 To 100

            table_control(i) = ""


        Next

        table_control(1) = "1"
        table_control(2) = "1"
        table_control(3) = "当らず" 'デフォルトで設定するキャラクター名
        table_control(11) = "現金"
        table_control(12) = "貯玉"
        table_control(21) = "パチンコ"
        table_control(22) = "スロット"
        ' Both pointers are 1-based offsets, so 1 shows the table from its first row.
        hyouji_pointer = 1
        kakuritsu_hyouji_pointer = 1


    End Sub

    Public Sub syokika_kakuritsu()

        Dim i As Integer
        Dim j As Integer


        For i = 1 To kakuritsu_kensu_max
            For j = 1 To 100
                table_kakuritsu(i, j) = ""
            Next
            table_kakuritsu(i, 1) = i.ToString("0")
            table_kakuritsu(i, 10) = "1"

        Next

    End Sub

    Private Sub Timer_image_Tick(sender As Object, e As EventArgs) Handles Timer_image.Tick
        Dim row As Integer
        Dim i As Integer

        ' Rows past syushi_kensu_max are hidden, so the last page may show fewer than 20 icons.
        For row = 1 To 20
            i = row + hyouji_pointer - 1
            If i <= syushi_kensu_max Then
                picturebox_haibi(row).Visible = True
                If Val(table_syushi(i, 2)) = 0 Then
                    picturebox_haibi(row).Image = My.Resources.hibiscus_icon_002_kakou_mini
                Else
                    picturebox_haibi(row).Image = My.Resources.hibiscus_icon_002_kakou_mini2
                End If
            Else
                picturebox_haibi(row).Visible = False
            End If
        Next

        Dim nyuryoku_check As Integer
        ' line_y indexes picturebox_haibi and so must stay within 1 to 20.
        nyuryoku_check = line_y + hyouji_pointer - 1

        If nyuryoku_check <= syushi_kensu_max Then
            ' haibi_brink_flg flips on each tick, making the line_y icon alternate between two
            ' images. Complete rows swap mini and mini2, incomplete rows swap mini2 and mini3, and
            ' this overrides the image the loop above just set.
            If Val(table_syushi(nyuryoku_check, 2)) = 0 Then
                If haibi_brink_flg = 1 Then
                    haibi_brink_flg = 0
                    picturebox_haibi(line_y).Image = My.Resources.hibiscus_icon_002_kakou_mini
                Else
                    haibi_brink_flg = 1
                    picturebox_haibi(line_y).Image = My.Resources.hibiscus_icon_002_kakou_mini2
                End If
            Else
                If haibi_brink_flg = 1 Then
                    haibi_brink_flg = 0
                    picturebox_haibi(line_y).Image = My.Resources.hibiscus_icon_002_kakou_mini2
                Else
                    haibi_brink_flg = 1
                    picturebox_haibi(line_y).Image = My.Resources.hibiscus_icon_002_kakou_mini3
                End If
            End If
        End If


    End Sub
End Class
