' When the user closes this form, it copies its start and end values, selection numbers, pointer
' and the CheckBox_genkinkansan state into the matching youbibetsu_syukei_ properties of
' syushi_nyuryoku, then shows that form again.
Partial Public Class youbibetsu_syukei
    Inherits System.Windows.Forms.Form

    Private Sub youbibetsu_syukei_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Only closes started by the user hand values back; closes for any other reason skip this
        ' block.
        If e.CloseReason = CloseReason.UserClosing Then
            Button_syuryou.Select() 'これが重要！2018.6.12
            Me.Label_msg.Text = My.Resources.syuryousyoricyu_msg '2018.7.23
            ' Refresh repaints the label at once, so the message appears before the close
            ' finishes.
            Me.Label_msg.Refresh()
            With syushi_nyuryoku '2018.7.1
                .youbibetsu_syukei_start_nen = start_nen
                .youbibetsu_syukei_start_tsuki = start_tsuki
                .youbibetsu_syukei_start_hi = start_hi
                .youbibetsu_syukei_end_nen = end_nen
                .youbibetsu_syukei_end_tsuki = end_tsuki
                .youbibetsu_syukei_end_hi = end_hi
                .youbibetsu_syukei_syushikubun_bangou = syushikubun_bangou
                .youbibetsu_syukei_kashidama_pointer = kashidama_pointer
                .youbibetsu_syukei_genkinkansan = Me.CheckBox_genkinkansan.Checked
                .youbibetsu_syukei_mise_bangou = mise_bangou
                .youbibetsu_syukei_kisyu_bangou = kisyu_bangou
                .youbibetsu_syukei_kisyukubun_bangou = kisyukubun_bangou
                .youbibetsu_syukei_daibangou_bangou = daibangou_bangou '2018.8.20
                ' Visible is set last, after every value has been copied.
                .Visible = True
            End With

        End If

    End Sub
End Class
