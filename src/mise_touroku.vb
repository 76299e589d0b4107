' A Windows Forms form whose constructor builds its controls through InitializeComponent and whose
' Dispose frees the component container before the base form's cleanup; it also holds arrays of
' text boxes and picture boxes for indexed access.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class mise_touroku
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Private mise_kensu As Integer
    Private line_y As Integer             'y軸スペース
    Private line_kashidamasu As Integer   '貸出玉のy軸ラインを保持
    Private line_kashicoinsu As Integer   '貸コインのy軸ラインを保持
    Private mise_input_err_flg As Integer
    ''' <summary>
    ''' These control arrays have no bounds here and stay Nothing until assigned.
    ''' </summary>
    Private textbox_mise_bangou() As TextBox
    Private textbox_mise_meisyou() As TextBox
    Private picturebox_haibi() As PictureBox
    Private textbox_mise_bikou() As TextBox
    Private haibi_brink_flg As Integer
    Private wrk_kashidamasu As String
    Private wrk_kashicoinsu As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit dispose, not when called with disposing
            ' False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Because this sits in Finally, the base form is still disposed even if
            ' components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
