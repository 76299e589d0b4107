' Shows a plain message window, taking its caption, text, position and size from shared fields on
' syushi_nyuryoku that must be set before the form loads.
Imports System.Windows.Forms
Public Class msgbox_hyouji
    Private Sub msgbox_hyouji_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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

        ' Records 1 as the result, since this window offers no choice to report.
        syushi_nyuryoku.msgbox_no = 1

    End Sub
End Class
