' Holds a form's summary arrays and an off-screen 200x441 bitmap with its drawing surface and
' font, and releases those drawing objects when the form is disposed.
Option Explicit On

Partial Public Class hibetsu_syukei
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。

    '集計用データテーブル
    Dim table_syukei(1000, 6) As Long
    Dim table_ruikeisyushi(1000) As Long
    Dim table_syukei_goukei(4) As Long

    ''' <summary>
    ''' VB array bounds are inclusive, so the 1000 here matches arrays that have 1001 rows.
    ''' </summary>
    Dim syukei_cnt_max As Integer = 1000
    Dim graph_syukei1 As New Bitmap(200, 441)
    Dim graph_syukei2 As Graphics = Graphics.FromImage(graph_syukei1)
    Dim font_10 As New Font("ms gothic", 10)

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
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
