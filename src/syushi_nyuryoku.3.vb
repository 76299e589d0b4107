' Confirms a user-initiated close in two steps: an optional save through file_save, then a quit
' prompt. Both dialogs take their title, text and bounds from shared msgbox_* fields set
' beforehand, and their answer is read back from msgbox_no. Closes from other sources, or while
' input_err_flg is nonzero, are cancelled.
Partial Public Class syushi_nyuryoku
    Inherits System.Windows.Forms.Form

    Private Sub syushi_nyuryoku_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        If e.CloseReason = CloseReason.UserClosing Then
            ' Focus moves first, so handlers run by the focus change act before input_err_flg is
            ' read.
            Button_syuryou.Select()
            If input_err_flg = 0 Then
                Label_msg.Text = "パチンコ収支どすえ登録"
                Label_msg.Refresh()
                msgbox_title = My.Resources.title_msg & My.Resources.syushi_nyuryoku_title_msg
                msgbox_msg = "登録しても宜しいですか？"
                ' Centres the 300-by-150 box: Left 100 and Width 800 give x = 100 + 400 - 150 =
                ' 350.
                msgbox_x = CInt(Me.Left + Me.Width / 2 - 150)
                msgbox_y = CInt(Me.Top + Me.Height / 2 - 75)
                msgbox_width = 300
                msgbox_height = 150
                msgbox_no = 0

                Dim msgbox_1 As New msgbox_okcancel
                msgbox_1.ShowDialog(Me)
                msgbox_1.Dispose()
                Select Case msgbox_no
                    Case 1
                        file_save()
                        Label_msg.Text = "登録完了"
                        Label_msg.Refresh()
                    Case 2
                End Select
                Label_msg.Text = "パチンコ収支どすえ終了"
                Label_msg.Refresh()
                msgbox_title = My.Resources.title_msg & My.Resources.syushi_nyuryoku_title_msg
                msgbox_msg = "終了しても宜しいですか？"
                msgbox_x = CInt(Me.Left + Me.Width / 2 - 150)
                msgbox_y = CInt(Me.Top + Me.Height / 2 - 75)
                msgbox_width = 300
                msgbox_height = 150
                msgbox_no = 0

                Dim msgbox_control As New msgbox_okcancel
                msgbox_control.ShowDialog(Me)
                msgbox_control.Dispose()
                ' If msgbox_no is neither 1 nor 2, e.Cancel stays False and the form closes.
                Select Case msgbox_no
                    Case 1
                        Label_msg.Text = My.Resources.seijyousyuryou_msg
                        Label_msg.Refresh()
                        End
                    Case 2
                        e.Cancel = True
                End Select
            Else
                e.Cancel = True
            End If
        Else
            e.Cancel = True
        End If
    End Sub

End Class
