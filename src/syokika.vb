''' <summary>
''' Confirms and then resets the data held by the syushi_nyuryoku form. On load it hides settei and
''' takes over syushi_nyuryoku's position and window state, and when the user closes it, settei is
''' shown again. The reset passes the dialog's title, text, position and size through fields on
''' syushi_nyuryoku, shows an OK/Cancel dialog and reads the answer back from msgbox_no. On 1 it
''' runs syushi_nyuryoku's reset and rewrite routines, redraws its list and settei's controls,
''' confirms the result and closes.
''' </summary>
Public Class syokika

    ' フォーム用テンプレート

#Region "クローズ"
    Private Sub syokika_Closing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Only a user close shows the shutdown message and restores settei, while other close
        ' reasons leave settei hidden.
        If e.CloseReason = CloseReason.UserClosing Then
            'フォーカスをはずす
            Button_syuryou.Select()
            Label_msg.Text = My.Resources.syuryousyoricyu_msg
            Label_msg.Refresh()
            settei.Visible = True
        End If
    End Sub
#End Region

#Region "開始・終了用処理"

    ' 起動時の実行
    Private Sub syokika_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Hidden while this form is open, and the closing handler makes it visible again.
        settei.Visible = False

        ' ちらつき防止（ダブルバッファリング）
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        ' 前画面を引き継ぐ
        Me.Left = syushi_nyuryoku.Location.X
        ' Copying the position and window state opens this form over syushi_nyuryoku.
        Me.Top = syushi_nyuryoku.Location.Y
        Me.WindowState = syushi_nyuryoku.WindowState

        'ボタンのタブ移動順序を定義する
        Button_syuryou.TabIndex = 1
        Button_yugisya_syokika.TabIndex = 2
        'フォーカスをはずす
        Button_syuryou.Select()

    End Sub

#End Region

#Region "初期化処理 初期化"

    Private Sub yugisya_syokika()

        '-------------------------------------------------------------------------
        'メッセージボックス 
        With syushi_nyuryoku

            .msgbox_title = My.Resources.title_msg & "　初期化"
            .msgbox_msg = "データを初期化しますか？"
            ' Centres the 300 by 150 dialog on this form, so Left 200 with Width 600 gives 200 +
            ' 300 - 150 = 350.
            .msgbox_x = Me.Left + Math.Round(Me.Width / 2) - 150
            .msgbox_y = Me.Top + Math.Round(Me.Height / 2) - 75
            .msgbox_width = 300
            .msgbox_height = 150
            ' Cleared first so that a dialog closed without an answer leaves 0, which matches no
            ' case and changes nothing.
            .msgbox_no = 0

            Dim msgbox_f As New msgbox_okcancel
            msgbox_f.ShowDialog(Me)
            msgbox_f.Dispose()

            Select Case .msgbox_no
                Case 1
                    'はい

                    Label_msg.Text = My.Resources.syokikacyu_msg
                    Label_msg.Refresh()


                    '制御用変数の初期化
                    .syokika_control()
                    ' Each reset is followed by its matching rewrite call, but syokika_kakuritsu
                    ' has no rewrite here.
                    .control_rewrite()

                    .syokika_mise()
                    .mise_rewrite()

                    .syokika_kisyu()
                    .kisyu_rewrite()

                    .syokika_syushi()
                    .syushi_rewrite()

                    .syokika_kakuritsu()


                    ' The scroll position goes back to the first line before the scroll setup,
                    ' count setup and redraw that follow.
                    .line_y = 1
                    .VScrollBar_kensu.Value = 0


                    .syushi_vs_set()
                    .syushi_kensu_set()

                    .syushi_hyouji()

                    settei.control_hyouji()

                    Label_msg.Text = My.Resources.syokika_kanryou_msg
                    Label_msg.Refresh()

                    .msgbox_title = My.Resources.title_msg & "　初期化"
                    .msgbox_msg = "データの初期化完了。"
                    .msgbox_x = Me.Left + Math.Round(Me.Width / 2) - 150
                    .msgbox_y = Me.Top + Math.Round(Me.Height / 2) - 75
                    .msgbox_width = 300
                    .msgbox_height = 150
                    .msgbox_no = 0

                    Dim msgbox_f1 As New msgbox_okonly
                    msgbox_f1.ShowDialog(Me)
                    msgbox_f1.Dispose()
                    'フォームを閉じる
                    Close()
                ' No leaves the data untouched and this form open.
                Case 2
                    'いいえ

            End Select
        End With

    End Sub



#End Region

#Region "選択時の印字"

    Private Sub Button_syuryou_Enter(sender As Object, e As EventArgs) Handles Button_syuryou.Enter
        ' Enter handlers describe the focused button in Label_msg.
        Label_msg.Text = "初期化終了（設定に戻ります。）"
    End Sub
    Private Sub Button_syuryou_Click(sender As Object, e As EventArgs) Handles Button_syuryou.Click
        'フォームを閉じる
        Close()
    End Sub
    Private Sub Button_syuryou_Leave(sender As Object, e As EventArgs) Handles Button_syuryou.Leave

    End Sub

#End Region

    Private Sub Button_yugisya_syokika_Enter(sender As Object, e As EventArgs) Handles Button_yugisya_syokika.Enter
        Label_msg.Text = "初期化"
    End Sub

    Private Sub Button_yugisya_syokika_Click(sender As Object, e As EventArgs) Handles Button_yugisya_syokika.Click
        yugisya_syokika()
    End Sub

    Private Sub Button_yugisya_syokika_Leave(sender As Object, e As EventArgs) Handles Button_yugisya_syokika.Leave

    End Sub
End Class
