' Shows a one-button notice laid out from syushi_nyuryoku's shared message fields; afterwards the
' caller can read syushi_nyuryoku.msgbox_no, which this form sets to 1 on load and never changes.
Imports System.Windows.Forms
Public Class msgbox_okonly


    ''' <summary>
    ''' Left empty, so closing by any route keeps the result set during Load.
    ''' </summary>
    Private Sub msgbox_okonly_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub

    Private Sub msgbox_okonly_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)

        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        Me.Text = syushi_nyuryoku.msgbox_title
        Me.Label_msg.Text = syushi_nyuryoku.msgbox_msg

        Me.Left = syushi_nyuryoku.msgbox_x
        Me.Top = syushi_nyuryoku.msgbox_y

        Me.Width = syushi_nyuryoku.msgbox_width
        Me.Height = syushi_nyuryoku.msgbox_height

        ' The only button gets first tab position and focus, so the notice can be dismissed from
        ' the keyboard.
        Me.Button_kakunin.TabIndex = 1
        syushi_nyuryoku.msgbox_no = 1
        Me.Button_kakunin.Select()

    End Sub

    Private Sub Button_kakunin_Enter(sender As Object, e As EventArgs) Handles Button_kakunin.Enter

    End Sub

    Private Sub Button_kakunin_Click(sender As Object, e As EventArgs) Handles Button_kakunin.Click
        Me.Close()
    End Sub

    Private Sub Button_kakunin_Leave(sender As Object, e As EventArgs) Handles Button_kakunin.Leave

    End Sub

End Class
