' Shows a small form for one row's remark in syushi_nyuryoku. On load, the form places itself over
' that row's textbox_bikou box and copies the row's text into TextBox_bikou1. The confirm button
' closes it.
Option Explicit On
Imports VB = Microsoft.VisualBasic
Public Class syushi_nyuryoku_bikou
    Dim line_y As Integer
#Region "フォームクロース"
    Private Sub syushi_nyuryoku_bikou_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
    End Sub
#End Region
#Region "フォームディスポーズ"

#End Region
#Region "フォームロード"
    Private Sub syushi_nyuryoku_bikou_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' ResizeRedraw repaints the form whenever it is resized, and the other three styles make
        ' painting double-buffered inside WM_PAINT to reduce flicker.
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Dim ff As Integer
        ff = syushi_nyuryoku.line_y
        ' Only the vertical position is capped at row 12. For example, line_y 15 takes Top from
        ' row 12's box but Left from row 15's box.
        If syushi_nyuryoku.line_y > 12 Then
            ff = 12
        End If

        Me.Top = syushi_nyuryoku.Top + syushi_nyuryoku.textbox_bikou(ff).Location.Y
        Me.Left = syushi_nyuryoku.Left + syushi_nyuryoku.textbox_bikou(syushi_nyuryoku.line_y).Location.X
        TextBox_bikou1.TabIndex = 1
        Button_kakunin.TabIndex = 11
        ' Reads the box at syushi_nyuryoku.line_y without the cap, so that index must exist in
        ' textbox_bikou.
        TextBox_bikou1.Text = syushi_nyuryoku.textbox_bikou(syushi_nyuryoku.line_y).Text
        Button_kakunin.Select()
        line_y = 1
    End Sub
#End Region
#Region "ENTER"
    Private Sub TextBox_bikou1_Enter(sender As Object, e As EventArgs) Handles TextBox_bikou1.Enter
        line_y = 1
    End Sub
    Private Sub Button_kakunin_Enter(sender As Object, e As EventArgs) Handles Button_kakunin.Enter
    End Sub
#End Region
#Region "クリック"
    Private Sub Button_kakunin_Click(sender As Object, e As EventArgs) Handles Button_kakunin.Click
        ' Close raises FormClosing, and the handler for it here is empty.
        Close()
    End Sub

#End Region
#Region "LEAVE"
    Private Sub Button_kakunin_Leave(sender As Object, e As EventArgs) Handles Button_kakunin.Leave
    End Sub
#End Region
End Class
