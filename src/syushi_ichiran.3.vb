' When the user closes the form, it shows a closing message, then copies its current date range,
' selection numbers and cash-conversion checkbox state onto syushi_nyuryoku and makes that form
' visible.
Partial Public Class syushi_ichiran
    Inherits System.Windows.Forms.Form

    Private Sub syushi_ichiran_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closes the user did not start, such as a shutdown or an application exit, skip both the
        ' message and the copy-back.
        If e.CloseReason = CloseReason.UserClosing Then
            Button_syuryou.Select()
            Label_msg.Text = My.Resources.syuryousyoricyu_msg
            ' Refresh repaints the label immediately, so the message appears while this handler is
            ' still running.
            Label_msg.Refresh()

            With syushi_nyuryoku
                .syushi_ichiran_start_nen = start_nen
                .syushi_ichiran_start_tsuki = start_tsuki
                .syushi_ichiran_start_hi = start_hi
                .syushi_ichiran_end_nen = end_nen
                .syushi_ichiran_end_tsuki = end_tsuki
                .syushi_ichiran_end_hi = end_hi
                .syushi_ichiran_syushikubun_bangou = syushikubun_bangou
                .syushi_ichiran_kashidama_pointer = kashidama_pointer
                .syushi_ichiran_genkinkansan = CheckBox_genkinkansan.Checked
                .syushi_ichiran_mise_bangou = mise_bangou
                .syushi_ichiran_kisyu_bangou = kisyu_bangou
                .syushi_ichiran_kisyukubun_bangou = kisyukubun_bangou
                .syushi_ichiran_daibangou_bangou = daibangou_bangou
                .Visible = True
            End With
        End If

    End Sub

End Class
