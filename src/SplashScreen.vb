''' <summary>
''' Paints the resource title text onto the splash form, drawing a dark gray copy one pixel right of
''' and below a white copy so that it reads as a drop shadow.
''' </summary>
Public NotInheritable Class SplashScreen

    ' フォーム用テンプレート

    ' 起動時の実行

    Private Sub SplashScreen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        
    End Sub

#Region "タイトルの印字"
    Private Sub SplashScreen_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim buf_font As New Font("ms gothic", 30)

        e.Graphics.DrawString(My.Resources.title_msg, buf_font, Brushes.DarkGray, 101, 141)
        e.Graphics.DrawString(My.Resources.title_msg, buf_font, Brushes.White, 100, 140)
        buf_font.Dispose()
    End Sub
#End Region

End Class
