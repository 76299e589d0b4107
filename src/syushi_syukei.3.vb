' On a close started by the user, copies this form's date range, category number, pointer and
' cash-conversion setting into syushi_nyuryoku and shows that form again; closes for other reasons
' do nothing here.
Partial Public Class syushi_syukei
    Inherits System.Windows.Forms.Form

    Private Sub syushi_syukei_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            Me.Button_syuryou.Select()
            Me.Label_msg.Text = My.Resources.syuryousyoricyu_msg
            ' Refresh repaints the label at once, so the message appears while the copying below
            ' runs.
            Me.Label_msg.Refresh()

            With syushi_nyuryoku
                .syushi_syukei_start_nen = start_nen
                .syushi_syukei_start_tsuki = start_tsuki
                .syushi_syukei_start_hi = start_hi
                .syushi_syukei_end_nen = end_nen
                .syushi_syukei_end_tsuki = end_tsuki
                .syushi_syukei_end_hi = end_hi
                .syushi_syukei_syushikubun_bangou = syushikubun_bangou
                .syushi_syukei_kashidama_pointer = kashidama_pointer

                .syushi_syukei_genkinkansan = Me.CheckBox_genkinkansan.Checked

                .Visible = True
            End With
        End If
    End Sub

End Class
