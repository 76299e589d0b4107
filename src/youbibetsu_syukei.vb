' A Windows Forms window whose designer-declared text boxes end in 1 to 7, forming seven rows of
' figures, and which also holds in-memory tables, counters and a small off-screen bitmap with its
' drawing surface. Public fields let other code set selection and date-range values before the
' form is used. The constructor builds the controls. Dispose releases the designer components and
' the bitmap, graphics and font this class creates itself.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class youbibetsu_syukei
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TextBox_kadoujikan_fun2 As TextBox
    Friend WithEvents TextBox_kadoujikan_fun1 As TextBox
    Friend WithEvents TextBox_kadoujikan_jikan7 As TextBox
    Friend WithEvents TextBox_kadoujikan_jikan6 As TextBox
    Friend WithEvents TextBox_kadoujikan_jikan5 As TextBox
    Friend WithEvents TextBox_kadoujikan_jikan4 As TextBox
    Friend WithEvents TextBox_kadoujikan_jikan3 As TextBox
    Friend WithEvents TextBox_kadoujikan_jikan2 As TextBox
    Friend WithEvents TextBox_kadoujikan_jikan1 As TextBox
    Friend WithEvents Label_jikan As Label
    Friend WithEvents TextBox_syushi7 As TextBox
    Friend WithEvents TextBox_syunyu7 As TextBox
    Friend WithEvents TextBox_shisyutsu7 As TextBox
    Friend WithEvents TextBox_syushi6 As TextBox
    Friend WithEvents TextBox_syunyu6 As TextBox
    Friend WithEvents TextBox_shisyutsu6 As TextBox
    Friend WithEvents TextBox_syushi5 As TextBox
    Friend WithEvents TextBox_syunyu5 As TextBox
    Friend WithEvents TextBox_shisyutsu5 As TextBox
    Friend WithEvents TextBox_syushi4 As TextBox
    Friend WithEvents TextBox_syunyu4 As TextBox
    Friend WithEvents TextBox_shisyutsu4 As TextBox
    Friend WithEvents TextBox_syushi3 As TextBox
    Friend WithEvents TextBox_syunyu3 As TextBox
    Friend WithEvents TextBox_shisyutsu3 As TextBox
    Friend WithEvents TextBox_syushi2 As TextBox
    Friend WithEvents TextBox_syunyu2 As TextBox
    Friend WithEvents TextBox_shisyutsu2 As TextBox
    Friend WithEvents TextBox_syushi1 As TextBox
    Friend WithEvents TextBox_syunyu1 As TextBox
    Friend WithEvents TextBox_shisyutsu1 As TextBox
    Friend WithEvents Label_syushi As Label
    Friend WithEvents Label_syunyu As Label
    Friend WithEvents Label_shisyutsu As Label
    Friend WithEvents TextBox_youbi7 As TextBox
    Friend WithEvents TextBox_youbi6 As TextBox
    Friend WithEvents TextBox_youbi5 As TextBox
    Friend WithEvents TextBox_youbi4 As TextBox
    Friend WithEvents TextBox_youbi3 As TextBox
    Friend WithEvents TextBox_youbi2 As TextBox
    Friend WithEvents TextBox_youbi1 As TextBox
    Friend WithEvents Label_youbi As Label
    Friend WithEvents Label_kisyu As Label
    Friend WithEvents Label_mise As Label
    Friend WithEvents Button_syuryou As Button
    Friend WithEvents Label_syushikubun As Label

    ''' <summary>
    ''' VB array bounds are upper indexes, so this table is 8 by 7, which is 56 cells, and the
    ''' totals array below has 5 cells.
    ''' </summary>
    Dim table_syukei(7, 6) As Long
    Dim table_syukei_goukei(4) As Long
    Dim syukei_cnt As Integer
    Dim hiduke_taisyou As Integer
    ''' <summary>
    ''' This is set by the field initializer on every new instance, before the constructor body
    ''' runs.
    ''' </summary>
    Dim syukei_cnt_max As Integer = 1000
    Dim graph_max As Integer
    ''' <summary>
    ''' Field initializers run in declaration order, so this 200 by 168 bitmap already exists when
    ''' the next line wraps it in a Graphics object.
    ''' </summary>
    Dim graph_syukei1 As New Bitmap(200, 168)
    Dim graph_syukei2 As Graphics = Graphics.FromImage(graph_syukei1)
    Dim syukeikubun_bangou As Integer
    ''' <summary>
    ''' The font is created once per form instance and is released in Dispose.
    ''' </summary>
    Dim font_10 As New System.Drawing.Font("ms gothic", 10)

    ''' <summary>
    ''' These public fields stay 0 until other code assigns them.
    ''' </summary>
    Public syushikubun_bangou As Integer
    Public mise_bangou As Integer
    Public kisyu_bangou As Integer
    Public kisyukubun_bangou As Integer
    Public daibangou_bangou As Integer

    ''' <summary>
    ''' Start and end dates are held as separate year, month and day integers.
    ''' </summary>
    Public start_nen As Integer
    Public start_tsuki As Integer
    Public start_hi As Integer
    Public end_nen As Integer
    Public end_tsuki As Integer
    Public end_hi As Integer
    Public kashidama_pointer As Integer
    Private hiduke_start As Integer
    Private hiduke_end As Integer

    ''' <summary>
    ''' These arrays are declared without a size and stay Nothing until they are assigned.
    ''' </summary>
    Private textbox_shisyutsu() As TextBox
    Private textbox_syunyu() As TextBox
    Private textbox_syushi() As TextBox
    Private textbox_kadoujikan_jikan() As TextBox
    Private textbox_kadoujikan_fun() As TextBox
    Private textbox_jikyu() As TextBox
    Private textbox_warisu() As TextBox
    Private textbox_youbi() As TextBox

    ''' <summary>
    ''' The field initializers above have already run, so the bitmap and font exist before
    ''' InitializeComponent creates the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block lets the base form finish its own disposal even if releasing an object
        ' here throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            ' These are touched only when disposing is True, so the finalizer path leaves them
            ' alone. The Graphics is released before the bitmap it draws into.
            If disposing Then
                graph_syukei2.Dispose()
                graph_syukei1.Dispose()
                font_10.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
