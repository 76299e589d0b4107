' A Windows Forms form class that owns the designer's component container, disposing it with the
' form, and declares numbered text box fields alongside unsized TextBox and PictureBox arrays and
' Integer fields. The constructor calls InitializeComponent before anything else.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class kisyu_touroku
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base Dispose run even if disposing the container throws, so the
        ' form's own cleanup is never skipped.
        Try
            ' The container is disposed only on an explicit Dispose call, where disposing is True,
            ' and is skipped when it is Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in this class attach to these boxes' events through Handles clauses.
    ''' </summary>
    Friend WithEvents TextBox_kisyu_meisyou13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu_meisyou11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyukubun11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu_bikou20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu_bikou19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu_bikou18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu_bikou17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu_bikou16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu_bikou15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu_bikou14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu_bikou13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu_bikou12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kisyu_bikou11 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' These arrays have no size and stay Nothing until assigned, so indexing them first throws a
    ''' NullReferenceException.
    ''' </summary>
    Public textbox_kisyu_bangou() As TextBox
    Public textbox_kisyu_meisyou() As TextBox
    Public textbox_kisyukubun() As TextBox
    ''' <summary>
    ''' Dim at class level makes these arrays Private.
    ''' </summary>
    Dim textbox_kisyu_bikou() As TextBox

    Dim picturebox_haibi() As PictureBox

    Public line_y As Integer
    Public line_atarikubun As Integer   '列の機種当たり区分
    Public line_jyoutaikubun As Integer

    ''' <summary>
    ''' These Integer fields start at 0 until code sets them.
    ''' </summary>
    Dim kisyu_kensu As Integer
    Dim kisyu_input_err_flg As Integer
    Dim haibi_brink_flg As Integer

    ''' <summary>
    ''' Any code that uses the control fields has to follow the InitializeComponent call, because
    ''' WithEvents fields are Nothing until assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
