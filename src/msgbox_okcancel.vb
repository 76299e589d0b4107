' Shows a two-button confirmation window laid out from syushi_nyuryoku's shared message fields,
' and reports the answer back through syushi_nyuryoku.msgbox_no: 1 when Button_kakunin is clicked,
' 2 for Button_cancel.
Imports System.Windows.Forms
Public Class msgbox_okcancel

    Private Sub msgbox_okcancel_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub

    Private Sub msgbox_okcancel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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

        ' Cancel comes first in tab order and takes the initial focus, so a stray keypress lands
        ' on the cancel choice.
        Me.Button_cancel.TabIndex = 1
        Me.Button_kakunin.TabIndex = 2
        ' Preset to 2 so that closing the window without clicking either button, such as from the
        ' title bar, reads as cancel.
        syushi_nyuryoku.msgbox_no = 2
        Me.Button_cancel.Select()

    End Sub

    Private Sub Button_kakunin_Click(sender As Object, e As EventArgs) Handles Button_kakunin.Click
        syushi_nyuryoku.msgbox_no = 1
        Me.Close()
    End Sub

    Private Sub Button_cancel_Click(sender As Object, e As EventArgs) Handles Button_cancel.Click
        syushi_nyuryoku.msgbox_no = 2
        Me.Close()
    End Sub

End Class
