' On a user-initiated close, shows a closing message, copies this form's date range, selection
' numbers and checkbox state into syushi_nyuryoku, then makes syushi_nyuryoku visible.
Partial Public Class hibetsu_syukei
    Inherits System.Windows.Forms.Form

    Private Sub hibetsu_syukei_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Closes for any other reason skip the message and the handoff, so syushi_nyuryoku keeps
        ' its earlier values.
        If e.CloseReason = CloseReason.UserClosing Then
            ''終了を選択したとき
            Button_syuryou.Select()
            Label_msg.Text = My.Resources.syuryousyoricyu_msg
            ' Refresh repaints the label immediately, so the message appears while this handler
            ' still occupies the UI thread.
            Label_msg.Refresh()


            With syushi_nyuryoku
                ''値を入力画面に引き継ぐ
                .hibetsu_syukei_start_nen = start_nen
                .hibetsu_syukei_start_tsuki = start_tsuki
                .hibetsu_syukei_start_hi = start_hi
                .hibetsu_syukei_end_nen = end_nen
                .hibetsu_syukei_end_tsuki = end_tsuki
                .hibetsu_syukei_end_hi = end_hi
                .hibetsu_syukei_syushikubun_bangou = syushikubun_bangou
                .hibetsu_syukei_kashidama_pointer = kashidama_pointer
                ' Unlike the other values, this one is read directly from the checkbox, not from a
                ' field.
                .hibetsu_syukei_genkinkansan = Me.CheckBox_genkinkansan.Checked
                .hibetsu_syukei_mise_bangou = mise_bangou
                .hibetsu_syukei_kisyu_bangou = kisyu_bangou
                .hibetsu_syukei_kisyukubun_bangou = kisyukubun_bangou
                .hibetsu_syukei_daibangou_bangou = daibangou_bangou
                ''親プロセス(syushi_nyuryoku)の可視
                .Visible = True
            End With
        End If
    End Sub
End Class
