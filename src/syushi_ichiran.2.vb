' Partial form class holding a 200 by 441 bitmap with a Graphics that draws onto it, plus string
' and Long tables, and freeing both drawing objects on disposal.
Partial Public Class syushi_ichiran
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。

    Dim graph_syukei_kankin1 As New Bitmap(200, 441)
    Dim graph_syukei_kankin2 As Graphics = Graphics.FromImage(graph_syukei_kankin1)
    ''' <summary>
    ''' Bounds are inclusive, so this holds 10001 rows by 20 columns.
    ''' </summary>
    Dim table_ruikei(10000, 19) As String
    Dim table_ruikei_goukei(4) As Long
    Dim table_ruikei_sonota_goukei(2) As Long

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
                graph_syukei_kankin2.Dispose()
                graph_syukei_kankin1.Dispose()
            End If
        Finally
            ' Runs even if an earlier disposal throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
