Partial Public Class syushi_nyuryoku
    Inherits System.Windows.Forms.Form

    Public Sub yukou_gyoucheck()

        For rame = 1 To 20
            If (rame + hyouji_pointer - 1) <= syushi_kensu_max Then

                ' Marked incomplete first, so a row that fails any test keeps "1". Only the 20
                ' visible rows starting at hyouji_pointer are checked.
                table_syushi(rame + hyouji_pointer - 1, 2) = "1"
                ' A row counts as complete ("0") only when columns 3, 4 and 5 are non-zero and 7,
                ' 8 and 9 are above zero. Val turns blank or non-numeric text into 0, so an empty
                ' field leaves the row at "1".
                If (Val(table_syushi(rame + hyouji_pointer - 1, 3)) <> 0 AndAlso Val(table_syushi(rame + hyouji_pointer - 1, 4)) <> 0 AndAlso Val(table_syushi(rame + hyouji_pointer - 1, 5)) <> 0 AndAlso Val(table_syushi(rame + hyouji_pointer - 1, 7)) > 0 AndAlso Val(table_syushi(rame + hyouji_pointer - 1, 8)) > 0 AndAlso Val(table_syushi(rame + hyouji_pointer - 1, 9)) > 0) Then
                    table_syushi(rame + hyouji_pointer - 1, 2) = "0"
                End If

            End If

        Next

    End Sub
    Public Sub syushi_keisan()

        Dim thz As Integer

        For thz = 1 To 20
            If (hyouji_pointer + thz - 1) <= syushi_kensu_max Then
                ' Only rows flagged complete get their text box written.
                If Val(table_syushi(hyouji_pointer + thz - 1, 2)) = 0 Then
                    textbox_syushi(thz).Text = ""
                    Dim syushi_suji As Integer
                    ' Balance is column 18 minus column 17. For example, 18 = "5000" and 17 =
                    ' "3000" gives 2000.
                    syushi_suji = Val(table_syushi(thz + hyouji_pointer - 1, 18)) - Val(table_syushi(thz + hyouji_pointer - 1, 17))
                    textbox_syushi(thz).Text = syushi_suji.ToString("0")

                End If
            End If


        Next


    End Sub


    Public Sub syushi_kensu_set()
        Dim rammax As Integer
        syushi_kensu = 0

        rammax = syushi_kensu_max
        ' Counts complete rows across the whole table, not just the visible page.
        For ramcha2 = 1 To rammax
            If Val(table_syushi(ramcha2, 2)) = 0 Then
                syushi_kensu = syushi_kensu + 1

            End If
        Next

        Label_syushikensu2.Text = syushi_kensu.ToString


    End Sub

    Public Sub syushi_vs_set()

        Dim romax As Integer

        syushi_kensu_vs = 0
        romax = syushi_kensu_max

        For rame = romax To 1 Step -1
            If Val(table_syushi(rame, 2)) = 0 Then
                syushi_kensu_vs = rame
                ' Setting the counter to 1 ends the loop after this pass, so only the highest
                ' complete row is kept.
                rame = 1
            End If
        Next

        ' With no complete row the maximum is 8. If the last complete row is 30, the maximum is
        ' 38.
        VScrollBar_kensu.Maximum = syushi_kensu_vs + 8
    End Sub


    Public Sub kijyun_hiduke_set()

        ' Now is read once, so year, month and day all come from the same moment.
        Dim dt As Date = Now

        kijyun_nen = dt.Year
        kijyun_tsuki = dt.Month
        kijyun_hi = dt.Day

    End Sub

    Public Sub syokika_syushi()

        Dim rame As Integer
        Dim ramcha As Integer
        Dim romax As Integer


        romax = syushi_kensu_max

        For rame = 1 To romax
            For ramcha = 1 To 100
                table_syushi(rame, ramcha) = ""
            Next
            table_syushi(rame, 1) = rame.ToString("0")
            ' New rows start as incomplete until yukou_gyoucheck passes them.
            table_syushi(rame, 2) = "1"
        Next

    End Sub


    Public Sub syokika_kisyu()

        Dim rame As Integer
        Dim ramcha As Integer


        ' Rows 0 to 1000 and columns 1 to 100 are written, so the table must be at least that
        ' size.
        For rame = 0 To 1000
            For ramcha = 1 To 100
                table_kisyu(rame, ramcha) = ""

            Next
            table_kisyu(rame, 1) = rame.ToString("0")
            table_kisyu(rame, 54) = "1"

            table_kisyu(rame, 55) = "0"

            ' Copies the default name from table_control(3), so syokika_control has to run first.
            table_kisyu(rame, 70) = table_control(3)
        Next


    End Sub

    Public Sub syokika_mise()
        Dim rame As Integer
        Dim ramcha As Integer


        For rame = 0 To 1000
            For ramcha = 1 To 100
                table_mise(rame, ramcha) = ""

            Next
            table_mise(rame, 1) = rame.ToString("0")
            table_mise(rame, 54) = "1"

        Next


    End Sub


    Public Sub syokika_control()

        Dim rame2 As Integer


        For rame2 = 1 To 100

            table_control(rame2) = ""


        Next

        table_control(1) = "1"
        table_control(2) = "1"
        table_control(3) = "当らず" 'デフォルトで設定するキャラクター名
        table_control(11) = "現金"
        table_control(12) = "貯玉"
        table_control(21) = "パチンコ"
        table_control(22) = "スロット"
        hyouji_pointer = 1
        kakuritsu_hyouji_pointer = 1


    End Sub

    Public Sub syokika_kakuritsu()

        Dim rame As Integer
        Dim ramcha As Integer
        Dim romax As Integer

        romax = kakuritsu_kensu_max

        For rame = 1 To romax
            For ramcha = 1 To 100
                table_kakuritsu(rame, ramcha) = ""
            Next
            table_kakuritsu(rame, 1) = rame.ToString("0")
            table_kakuritsu(rame, 10) = "1"

        Next

    End Sub

    Private Sub Timer_image_Tick(sender As Object, e As EventArgs) Handles Timer_image.Tick
        Dim rame As Integer
        Dim ramcha As Integer

        For rame = 1 To 20
            ramcha = rame + hyouji_pointer - 1
            If ramcha <= syushi_kensu_max Then
                picturebox_haibi(rame).Visible = True
                If Val(table_syushi(ramcha, 2)) = 0 Then
                    picturebox_haibi(rame).Image = My.Resources.hibiscus_icon_002_kakou_mini
                Else
                    picturebox_haibi(rame).Image = My.Resources.hibiscus_icon_002_kakou_mini2
                End If
            Else
                picturebox_haibi(rame).Visible = False
            End If
        Next

        ' This runs after the loop above, so the current row's image overrides the one just set.
        ' line_y must be between 1 and 20.
        Dim nyuryoku_check As Integer
        nyuryoku_check = line_y + hyouji_pointer - 1

        If nyuryoku_check <= syushi_kensu_max Then
            If Val(table_syushi(nyuryoku_check, 2)) = 0 Then
                ' Each tick swaps between two images. Complete rows use mini/mini2 and incomplete
                ' rows use mini2/mini3.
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
