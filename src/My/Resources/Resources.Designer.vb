Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  内部で使用する、ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  このクラスで使用されているキャッシュされた ResourceManager インスタンスを返します。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("pachinko.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  すべてについて、現在のスレッドの CurrentUICulture プロパティをオーバーライドします
        '''  現在のスレッドの CurrentUICulture プロパティをオーバーライドします。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property banner() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("banner", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property bikou_msg() As String
            Get
                Return ResourceManager.GetString("bikou_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property daibangou_msg() As String
            Get
                Return ResourceManager.GetString("daibangou_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property daibangou_sentaku_msg() As String
            Get
                Return ResourceManager.GetString("daibangou_sentaku_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property data_read_kanryou_msg() As String
            Get
                Return ResourceManager.GetString("data_read_kanryou_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property data_read_msg() As String
            Get
                Return ResourceManager.GetString("data_read_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property data_write_kanryou_msg() As String
            Get
                Return ResourceManager.GetString("data_write_kanryou_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property data_write_msg() As String
            Get
                Return ResourceManager.GetString("data_write_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property file_err_msg() As String
            Get
                Return ResourceManager.GetString("file_err_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property gyousakujyo_kaishi_msg() As String
            Get
                Return ResourceManager.GetString("gyousakujyo_kaishi_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property gyousakujyo_kakunin_msg() As String
            Get
                Return ResourceManager.GetString("gyousakujyo_kakunin_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property gyousakujyo_kanryou_msg() As String
            Get
                Return ResourceManager.GetString("gyousakujyo_kanryou_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property gyousounyu_kaishi_msg() As String
            Get
                Return ResourceManager.GetString("gyousounyu_kaishi_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property gyousounyu_kanryou_msg() As String
            Get
                Return ResourceManager.GetString("gyousounyu_kanryou_msg", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property hibiscus_icon_002_kakou_mini() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hibiscus_icon_002_kakou_mini", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property hibiscus_icon_002_kakou_mini2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hibiscus_icon_002_kakou_mini2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property hibiscus_icon_002_kakou_mini3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hibiscus_icon_002_kakou_mini3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property hibiscus_icon_002_left() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hibiscus_icon_002_left", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property hibiscus_icon_002_left_off() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hibiscus_icon_002_left_off", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property hibiscus_icon_002_right() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hibiscus_icon_002_right", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property hibiscus_icon_002_right_off() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hibiscus_icon_002_right_off", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property hiduke_daisyouhikaku_check_msg() As String
            Get
                Return ResourceManager.GetString("hiduke_daisyouhikaku_check_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property hiduke_msg() As String
            Get
                Return ResourceManager.GetString("hiduke_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property hozonkanryou_msg() As String
            Get
                Return ResourceManager.GetString("hozonkanryou_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property kadoujikan_fun_24_err_msg() As String
            Get
                Return ResourceManager.GetString("kadoujikan_fun_24_err_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property kadoujikan_fun_err_msg() As String
            Get
                Return ResourceManager.GetString("kadoujikan_fun_err_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property kadoujikan_fun_msg() As String
            Get
                Return ResourceManager.GetString("kadoujikan_fun_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property kadoujikan_jikan_msg() As String
            Get
                Return ResourceManager.GetString("kadoujikan_jikan_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property kaishihiduke_sentaku_msg() As String
            Get
                Return ResourceManager.GetString("kaishihiduke_sentaku_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property kashidama_sentaku_msg() As String
            Get
                Return ResourceManager.GetString("kashidama_sentaku_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property kisyu_sentaku_msg() As String
            Get
                Return ResourceManager.GetString("kisyu_sentaku_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property kisyukubun_msg() As String
            Get
                Return ResourceManager.GetString("kisyukubun_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property kisyukubun_sentaku_msg() As String
            Get
                Return ResourceManager.GetString("kisyukubun_sentaku_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property kisyukubun_syokichi_msg() As String
            Get
                Return ResourceManager.GetString("kisyukubun_syokichi_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property kisyumeisyou_msg() As String
            Get
                Return ResourceManager.GetString("kisyumeisyou_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mise_sentaku_msg() As String
            Get
                Return ResourceManager.GetString("mise_sentaku_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property misemeisyou_msg() As String
            Get
                Return ResourceManager.GetString("misemeisyou_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property scrollbar_msg() As String
            Get
                Return ResourceManager.GetString("scrollbar_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property seijyou_msg() As String
            Get
                Return ResourceManager.GetString("seijyou_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property seijyousyuryou_msg() As String
            Get
                Return ResourceManager.GetString("seijyousyuryou_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property shisyutsu_msg() As String
            Get
                Return ResourceManager.GetString("shisyutsu_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property syokika_kanryou_msg() As String
            Get
                Return ResourceManager.GetString("syokika_kanryou_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property syokikacyu_msg() As String
            Get
                Return ResourceManager.GetString("syokikacyu_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property syunyu_msg() As String
            Get
                Return ResourceManager.GetString("syunyu_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property syuryouhiduke_sentaku_msg() As String
            Get
                Return ResourceManager.GetString("syuryouhiduke_sentaku_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property syuryousyoricyu_msg() As String
            Get
                Return ResourceManager.GetString("syuryousyoricyu_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property syushi_nyuryoku_title_msg() As String
            Get
                Return ResourceManager.GetString("syushi_nyuryoku_title_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property syushikubun_msg() As String
            Get
                Return ResourceManager.GetString("syushikubun_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property syushikubun_sentaku_msg() As String
            Get
                Return ResourceManager.GetString("syushikubun_sentaku_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property syushikubun_syokichi_msg() As String
            Get
                Return ResourceManager.GetString("syushikubun_syokichi_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property syushisyukei_title_msg() As String
            Get
                Return ResourceManager.GetString("syushisyukei_title_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property taisyou_hiduke_msg() As String
            Get
                Return ResourceManager.GetString("taisyou_hiduke_msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property title_msg() As String
            Get
                Return ResourceManager.GetString("title_msg", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
