' Form state for a tally: a table of up to 10001 rows of six values, a five-slot totals array, and
' a bitmap with a Graphics that draws on it; Dispose frees the Graphics, bitmap and font.
Partial Public Class syushi_syukei
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。

    Dim table_syukei(10000, 6) As Long  'テーブル1（集計）
    Dim table_syukei_goukei(4) As Long  'テーブル1合計用（集計）
    Dim graph_syukei1 As New Bitmap(200, 441)           'グラフ描画先　ビットマップ
    Dim graph_syukei2 As Graphics = Graphics.FromImage(graph_syukei1)    'グラフオブジェクト
    ''' <summary>
    ''' Equals the upper bound of table_syukei's first dimension.
    ''' </summary>
    Dim syukei_cnt_max As Integer = 10000   '集計全回転数
    Dim font_10 As Font = New Font("ms gothic", 10)    'フォント

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            If disposing Then
                ' The Graphics is released before the bitmap it draws on.
                graph_syukei2.Dispose()
                graph_syukei1.Dispose()
                font_10.Dispose()
            End If
        Finally
            ' Inside Finally, so the base form still disposes if a release above throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
