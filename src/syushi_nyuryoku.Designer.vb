Partial Class syushi_nyuryoku
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label_hiduke = New System.Windows.Forms.Label()
        Me.Label_daibangou = New System.Windows.Forms.Label()
        Me.Label_kisyu = New System.Windows.Forms.Label()
        Me.Label_mise = New System.Windows.Forms.Label()
        Me.Label_shisyutsu = New System.Windows.Forms.Label()
        Me.Label_syunyu = New System.Windows.Forms.Label()
        Me.Label_syushi = New System.Windows.Forms.Label()
        Me.Label_kisyukubun = New System.Windows.Forms.Label()
        Me.VScrollBar_kensu = New System.Windows.Forms.VScrollBar()
        Me.Label_syushikubun = New System.Windows.Forms.Label()
        Me.Label_msg = New System.Windows.Forms.Label()
        Me.TextBox_hiduke1 = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip_syushi_nyuryoku = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TextBox_daibangou1 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu1 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu1 = New System.Windows.Forms.TextBox()
        Me.Label_jikan = New System.Windows.Forms.Label()
        Me.TextBox_kadoujikan_jikan1 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun1 = New System.Windows.Forms.TextBox()
        Me.Label_bikou = New System.Windows.Forms.Label()
        Me.TextBox_bikou1 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke2 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou2 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi1 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi2 = New System.Windows.Forms.TextBox()
        Me.TextBox_bikou2 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun2 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan2 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu2 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu2 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu3 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu3 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou3 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke3 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu4 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu4 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou4 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke4 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu5 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu5 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou5 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke5 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu9 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu9 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou9 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke9 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu8 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu8 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou8 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke8 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu7 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu7 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou7 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke7 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu6 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu6 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou6 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke6 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi4 = New System.Windows.Forms.TextBox()
        Me.TextBox_bikou4 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun4 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan4 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi3 = New System.Windows.Forms.TextBox()
        Me.TextBox_bikou3 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun3 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan3 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi8 = New System.Windows.Forms.TextBox()
        Me.TextBox_bikou8 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun8 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan8 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi7 = New System.Windows.Forms.TextBox()
        Me.TextBox_bikou7 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun7 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan7 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi6 = New System.Windows.Forms.TextBox()
        Me.TextBox_bikou6 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun6 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan6 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi5 = New System.Windows.Forms.TextBox()
        Me.TextBox_bikou5 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun5 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan5 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi9 = New System.Windows.Forms.TextBox()
        Me.TextBox_bikou9 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun9 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan9 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi18 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi17 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi16 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi15 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi14 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi13 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi12 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu18 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu18 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou18 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke18 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu17 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu17 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou17 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke17 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu16 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu16 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou16 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke16 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu15 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu15 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou15 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke15 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu14 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu14 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou14 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke14 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu13 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu13 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou13 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke13 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu12 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu12 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou12 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke12 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi11 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu11 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu11 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi10 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou11 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke11 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu10 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu10 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou10 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke10 = New System.Windows.Forms.TextBox()
        Me.TextBox_bikou18 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun18 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan18 = New System.Windows.Forms.TextBox()
        Me.TextBox_bikou17 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun17 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan17 = New System.Windows.Forms.TextBox()
        Me.TextBox_bikou16 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun16 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan16 = New System.Windows.Forms.TextBox()
        Me.TextBox_bikou15 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun15 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan15 = New System.Windows.Forms.TextBox()
        Me.TextBox_bikou14 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun14 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan14 = New System.Windows.Forms.TextBox()
        Me.TextBox_bikou13 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun13 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan13 = New System.Windows.Forms.TextBox()
        Me.TextBox_bikou12 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun12 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan12 = New System.Windows.Forms.TextBox()
        Me.TextBox_bikou11 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun11 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan11 = New System.Windows.Forms.TextBox()
        Me.TextBox_bikou10 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun10 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan10 = New System.Windows.Forms.TextBox()
        Me.TextBox_bikou20 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun20 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan20 = New System.Windows.Forms.TextBox()
        Me.TextBox_bikou19 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_fun19 = New System.Windows.Forms.TextBox()
        Me.TextBox_kadoujikan_jikan19 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi20 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushi19 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu20 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu20 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou20 = New System.Windows.Forms.TextBox()
        Me.TextBox_syunyu19 = New System.Windows.Forms.TextBox()
        Me.TextBox_shisyutsu19 = New System.Windows.Forms.TextBox()
        Me.TextBox_daibangou19 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke20 = New System.Windows.Forms.TextBox()
        Me.TextBox_hiduke19 = New System.Windows.Forms.TextBox()
        Me.Button_gyousounyu = New System.Windows.Forms.Button()
        Me.Button_gyousakujyo = New System.Windows.Forms.Button()
        Me.TextBox_kisyukubun20 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun19 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun18 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun17 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun16 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun15 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun14 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun13 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun12 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun11 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun10 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun9 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun8 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun7 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun6 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun5 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun4 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun3 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun2 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyukubun1 = New System.Windows.Forms.TextBox()
        Me.Label_syushikensu1 = New System.Windows.Forms.Label()
        Me.TextBox_syushikubun20 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun19 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun18 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun17 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun16 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun15 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun14 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun13 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun12 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun11 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun10 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun9 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun8 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun7 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun6 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun5 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun4 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun3 = New System.Windows.Forms.TextBox()
        Me.TextBox_syushikubun2 = New System.Windows.Forms.TextBox()
        Me.textbox_syushikubun1 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise20 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise19 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise18 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise17 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise16 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise15 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise14 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise13 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise12 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise11 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise10 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise9 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise8 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise7 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise6 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise5 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise4 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise3 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise2 = New System.Windows.Forms.TextBox()
        Me.TextBox_mise1 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu20 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu19 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu18 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu17 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu16 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu15 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu14 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu13 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu12 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu11 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu10 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu9 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu8 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu7 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu6 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu5 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu4 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu3 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu2 = New System.Windows.Forms.TextBox()
        Me.TextBox_kisyu1 = New System.Windows.Forms.TextBox()
        Me.Label_syushikensu2 = New System.Windows.Forms.Label()
        Me.Timer_image = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox_haibi1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_haibi11 = New System.Windows.Forms.PictureBox()
        Me.Label_fun = New System.Windows.Forms.Label()
        Me.TextBox_kashidama20 = New System.Windows.Forms.TextBox()
        Me.TextBox_kashidama19 = New System.Windows.Forms.TextBox()
        Me.TextBox_kashidama18 = New System.Windows.Forms.TextBox()
        Me.TextBox_kashidama17 = New System.Windows.Forms.TextBox()
        Me.TextBox_kashidama16 = New System.Windows.Forms.TextBox()
        Me.TextBox_kashidama15 = New System.Windows.Forms.TextBox()
        Me.TextBox_kashidama14 = New System.Windows.Forms.TextBox()
        Me.TextBox_kashidama13 = New System.Windows.Forms.TextBox()
        Me.TextBox_kashidama12 = New System.Windows.Forms.TextBox()
        Me.TextBox_kashidama11 = New System.Windows.Forms.TextBox()
        Me.TextBox_kashidama10 = New System.Windows.Forms.TextBox()
        Me.TextBox_kashidama9 = New System.Windows.Forms.TextBox()
        Me.TextBox_kashidama8 = New System.Windows.Forms.TextBox()
        Me.TextBox_kashidama7 = New System.Windows.Forms.TextBox()
        Me.TextBox_kashidama6 = New System.Windows.Forms.TextBox()
        Me.TextBox_kashidama5 = New System.Windows.Forms.TextBox()
        Me.TextBox_kashidama4 = New System.Windows.Forms.TextBox()
        Me.TextBox_kashidama3 = New System.Windows.Forms.TextBox()
        Me.TextBox_kashidama2 = New System.Windows.Forms.TextBox()
        Me.TextBox_kashidama1 = New System.Windows.Forms.TextBox()
        Me.Label_kashidama = New System.Windows.Forms.Label()
        Me.Button_syuryou = New System.Windows.Forms.Button()
        Me.Button_settei = New System.Windows.Forms.Button()
        Me.Button_mise = New System.Windows.Forms.Button()
        Me.Button_kisyu = New System.Windows.Forms.Button()
        Me.Button_syushi_syukei = New System.Windows.Forms.Button()
        Me.Button_hibetsu_syukei = New System.Windows.Forms.Button()
        Me.Button_ruikei_hyouji = New System.Windows.Forms.Button()
        Me.TextBox_bangou20 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou19 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou18 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou17 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou16 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou15 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou14 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou13 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou12 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou11 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou10 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou9 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou8 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou7 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou6 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou5 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou4 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou3 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou2 = New System.Windows.Forms.TextBox()
        Me.TextBox_bangou1 = New System.Windows.Forms.TextBox()
        Me.Label_bangou = New System.Windows.Forms.Label()
        Me.Button_ue = New System.Windows.Forms.Button()
        Me.Button_shita = New System.Windows.Forms.Button()
        Me.Button_youbibetsu_syukei = New System.Windows.Forms.Button()
        CType(Me.PictureBox_haibi1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_haibi11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label_hiduke
        '
        Me.Label_hiduke.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_hiduke.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_hiduke.ForeColor = System.Drawing.Color.Aqua
        Me.Label_hiduke.Location = New System.Drawing.Point(79, 95)
        Me.Label_hiduke.Name = "Label_hiduke"
        Me.Label_hiduke.Size = New System.Drawing.Size(100, 21)
        Me.Label_hiduke.TabIndex = 0
        Me.Label_hiduke.Text = "日付"
        Me.Label_hiduke.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_daibangou
        '
        Me.Label_daibangou.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_daibangou.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_daibangou.ForeColor = System.Drawing.Color.Aqua
        Me.Label_daibangou.Location = New System.Drawing.Point(509, 95)
        Me.Label_daibangou.Name = "Label_daibangou"
        Me.Label_daibangou.Size = New System.Drawing.Size(40, 21)
        Me.Label_daibangou.TabIndex = 1094
        Me.Label_daibangou.Text = "台番"
        Me.Label_daibangou.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_kisyu
        '
        Me.Label_kisyu.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_kisyu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_kisyu.ForeColor = System.Drawing.Color.Aqua
        Me.Label_kisyu.Location = New System.Drawing.Point(344, 95)
        Me.Label_kisyu.Name = "Label_kisyu"
        Me.Label_kisyu.Size = New System.Drawing.Size(100, 21)
        Me.Label_kisyu.TabIndex = 1093
        Me.Label_kisyu.Text = "機種"
        Me.Label_kisyu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_mise
        '
        Me.Label_mise.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_mise.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_mise.ForeColor = System.Drawing.Color.Aqua
        Me.Label_mise.Location = New System.Drawing.Point(244, 95)
        Me.Label_mise.Name = "Label_mise"
        Me.Label_mise.Size = New System.Drawing.Size(100, 21)
        Me.Label_mise.TabIndex = 1092
        Me.Label_mise.Text = "店"
        Me.Label_mise.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_shisyutsu
        '
        Me.Label_shisyutsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_shisyutsu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_shisyutsu.ForeColor = System.Drawing.Color.Aqua
        Me.Label_shisyutsu.Location = New System.Drawing.Point(599, 95)
        Me.Label_shisyutsu.Name = "Label_shisyutsu"
        Me.Label_shisyutsu.Size = New System.Drawing.Size(60, 21)
        Me.Label_shisyutsu.TabIndex = 1101
        Me.Label_shisyutsu.Text = "投資"
        Me.Label_shisyutsu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_syunyu
        '
        Me.Label_syunyu.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_syunyu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_syunyu.ForeColor = System.Drawing.Color.Aqua
        Me.Label_syunyu.Location = New System.Drawing.Point(659, 95)
        Me.Label_syunyu.Name = "Label_syunyu"
        Me.Label_syunyu.Size = New System.Drawing.Size(60, 21)
        Me.Label_syunyu.TabIndex = 1102
        Me.Label_syunyu.Text = "回収"
        Me.Label_syunyu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_syushi
        '
        Me.Label_syushi.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_syushi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_syushi.ForeColor = System.Drawing.Color.Aqua
        Me.Label_syushi.Location = New System.Drawing.Point(719, 95)
        Me.Label_syushi.Name = "Label_syushi"
        Me.Label_syushi.Size = New System.Drawing.Size(60, 21)
        Me.Label_syushi.TabIndex = 1103
        Me.Label_syushi.Text = "収支"
        Me.Label_syushi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_kisyukubun
        '
        Me.Label_kisyukubun.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_kisyukubun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_kisyukubun.ForeColor = System.Drawing.Color.Aqua
        Me.Label_kisyukubun.Location = New System.Drawing.Point(444, 95)
        Me.Label_kisyukubun.Name = "Label_kisyukubun"
        Me.Label_kisyukubun.Size = New System.Drawing.Size(65, 21)
        Me.Label_kisyukubun.TabIndex = 1104
        Me.Label_kisyukubun.Text = "機種区分"
        Me.Label_kisyukubun.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VScrollBar_kensu
        '
        Me.VScrollBar_kensu.Location = New System.Drawing.Point(984, 116)
        Me.VScrollBar_kensu.Maximum = 9979
        Me.VScrollBar_kensu.Name = "VScrollBar_kensu"
        Me.VScrollBar_kensu.Size = New System.Drawing.Size(17, 420)
        Me.VScrollBar_kensu.TabIndex = 2915
        Me.VScrollBar_kensu.TabStop = True
        '
        'Label_syushikubun
        '
        Me.Label_syushikubun.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_syushikubun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_syushikubun.ForeColor = System.Drawing.Color.Aqua
        Me.Label_syushikubun.Location = New System.Drawing.Point(179, 95)
        Me.Label_syushikubun.Name = "Label_syushikubun"
        Me.Label_syushikubun.Size = New System.Drawing.Size(65, 21)
        Me.Label_syushikubun.TabIndex = 1106
        Me.Label_syushikubun.Text = "収支区分"
        Me.Label_syushikubun.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_msg
        '
        Me.Label_msg.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_msg.ForeColor = System.Drawing.Color.Yellow
        Me.Label_msg.Location = New System.Drawing.Point(13, 612)
        Me.Label_msg.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_msg.Name = "Label_msg"
        Me.Label_msg.Size = New System.Drawing.Size(970, 20)
        Me.Label_msg.TabIndex = 1107
        Me.Label_msg.Text = "メッセージ表示"
        Me.Label_msg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_hiduke1
        '
        Me.TextBox_hiduke1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke1.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_hiduke1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_hiduke1.Location = New System.Drawing.Point(79, 116)
        Me.TextBox_hiduke1.MaxLength = 4
        Me.TextBox_hiduke1.Multiline = True
        Me.TextBox_hiduke1.Name = "TextBox_hiduke1"
        Me.TextBox_hiduke1.ReadOnly = True
        Me.TextBox_hiduke1.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke1.TabIndex = 1001
        '
        'ContextMenuStrip_syushi_nyuryoku
        '
        Me.ContextMenuStrip_syushi_nyuryoku.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip_syushi_nyuryoku.Size = New System.Drawing.Size(61, 4)
        '
        'TextBox_daibangou1
        '
        Me.TextBox_daibangou1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou1.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_daibangou1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou1.Location = New System.Drawing.Point(509, 116)
        Me.TextBox_daibangou1.MaxLength = 4
        Me.TextBox_daibangou1.Multiline = True
        Me.TextBox_daibangou1.Name = "TextBox_daibangou1"
        Me.TextBox_daibangou1.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_daibangou1.TabIndex = 1008
        Me.TextBox_daibangou1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu1
        '
        Me.TextBox_shisyutsu1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu1.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_shisyutsu1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_shisyutsu1.Location = New System.Drawing.Point(599, 116)
        Me.TextBox_shisyutsu1.MaxLength = 7
        Me.TextBox_shisyutsu1.Multiline = True
        Me.TextBox_shisyutsu1.Name = "TextBox_shisyutsu1"
        Me.TextBox_shisyutsu1.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_shisyutsu1.TabIndex = 1009
        Me.TextBox_shisyutsu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu1
        '
        Me.TextBox_syunyu1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu1.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syunyu1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syunyu1.Location = New System.Drawing.Point(659, 116)
        Me.TextBox_syunyu1.MaxLength = 7
        Me.TextBox_syunyu1.Multiline = True
        Me.TextBox_syunyu1.Name = "TextBox_syunyu1"
        Me.TextBox_syunyu1.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syunyu1.TabIndex = 1010
        Me.TextBox_syunyu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_jikan
        '
        Me.Label_jikan.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_jikan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_jikan.ForeColor = System.Drawing.Color.Aqua
        Me.Label_jikan.Location = New System.Drawing.Point(779, 95)
        Me.Label_jikan.Name = "Label_jikan"
        Me.Label_jikan.Size = New System.Drawing.Size(40, 21)
        Me.Label_jikan.TabIndex = 1126
        Me.Label_jikan.Text = "時間"
        Me.Label_jikan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_kadoujikan_jikan1
        '
        Me.TextBox_kadoujikan_jikan1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan1.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_jikan1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_jikan1.Location = New System.Drawing.Point(779, 116)
        Me.TextBox_kadoujikan_jikan1.MaxLength = 2
        Me.TextBox_kadoujikan_jikan1.Multiline = True
        Me.TextBox_kadoujikan_jikan1.Name = "TextBox_kadoujikan_jikan1"
        Me.TextBox_kadoujikan_jikan1.ReadOnly = True
        Me.TextBox_kadoujikan_jikan1.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kadoujikan_jikan1.TabIndex = 1012
        Me.TextBox_kadoujikan_jikan1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_fun1
        '
        Me.TextBox_kadoujikan_fun1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun1.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_fun1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_fun1.Location = New System.Drawing.Point(819, 116)
        Me.TextBox_kadoujikan_fun1.MaxLength = 2
        Me.TextBox_kadoujikan_fun1.Multiline = True
        Me.TextBox_kadoujikan_fun1.Name = "TextBox_kadoujikan_fun1"
        Me.TextBox_kadoujikan_fun1.ReadOnly = True
        Me.TextBox_kadoujikan_fun1.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun1.TabIndex = 1013
        Me.TextBox_kadoujikan_fun1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_bikou
        '
        Me.Label_bikou.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_bikou.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_bikou.ForeColor = System.Drawing.Color.Aqua
        Me.Label_bikou.Location = New System.Drawing.Point(849, 95)
        Me.Label_bikou.Name = "Label_bikou"
        Me.Label_bikou.Size = New System.Drawing.Size(135, 21)
        Me.Label_bikou.TabIndex = 1131
        Me.Label_bikou.Text = "備考"
        Me.Label_bikou.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_bikou1
        '
        Me.TextBox_bikou1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bikou1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bikou1.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bikou1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_bikou1.Location = New System.Drawing.Point(849, 116)
        Me.TextBox_bikou1.MaxLength = 100
        Me.TextBox_bikou1.Multiline = True
        Me.TextBox_bikou1.Name = "TextBox_bikou1"
        Me.TextBox_bikou1.Size = New System.Drawing.Size(135, 21)
        Me.TextBox_bikou1.TabIndex = 1014
        '
        'TextBox_hiduke2
        '
        Me.TextBox_hiduke2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke2.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_hiduke2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_hiduke2.Location = New System.Drawing.Point(79, 137)
        Me.TextBox_hiduke2.MaxLength = 4
        Me.TextBox_hiduke2.Multiline = True
        Me.TextBox_hiduke2.Name = "TextBox_hiduke2"
        Me.TextBox_hiduke2.ReadOnly = True
        Me.TextBox_hiduke2.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke2.TabIndex = 1101
        '
        'TextBox_daibangou2
        '
        Me.TextBox_daibangou2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou2.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_daibangou2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou2.Location = New System.Drawing.Point(509, 137)
        Me.TextBox_daibangou2.MaxLength = 4
        Me.TextBox_daibangou2.Multiline = True
        Me.TextBox_daibangou2.Name = "TextBox_daibangou2"
        Me.TextBox_daibangou2.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_daibangou2.TabIndex = 1108
        Me.TextBox_daibangou2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi1
        '
        Me.TextBox_syushi1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi1.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushi1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syushi1.Location = New System.Drawing.Point(719, 116)
        Me.TextBox_syushi1.MaxLength = 10
        Me.TextBox_syushi1.Multiline = True
        Me.TextBox_syushi1.Name = "TextBox_syushi1"
        Me.TextBox_syushi1.ReadOnly = True
        Me.TextBox_syushi1.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syushi1.TabIndex = 1011
        Me.TextBox_syushi1.TabStop = False
        Me.TextBox_syushi1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syushi2
        '
        Me.TextBox_syushi2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syushi2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syushi2.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syushi2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syushi2.Location = New System.Drawing.Point(719, 137)
        Me.TextBox_syushi2.MaxLength = 10
        Me.TextBox_syushi2.Multiline = True
        Me.TextBox_syushi2.Name = "TextBox_syushi2"
        Me.TextBox_syushi2.ReadOnly = True
        Me.TextBox_syushi2.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syushi2.TabIndex = 1111
        Me.TextBox_syushi2.TabStop = False
        Me.TextBox_syushi2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_bikou2
        '
        Me.TextBox_bikou2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_bikou2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_bikou2.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_bikou2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_bikou2.Location = New System.Drawing.Point(849, 137)
        Me.TextBox_bikou2.MaxLength = 100
        Me.TextBox_bikou2.Multiline = True
        Me.TextBox_bikou2.Name = "TextBox_bikou2"
        Me.TextBox_bikou2.Size = New System.Drawing.Size(135, 21)
        Me.TextBox_bikou2.TabIndex = 1114
        '
        'TextBox_kadoujikan_fun2
        '
        Me.TextBox_kadoujikan_fun2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_fun2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_fun2.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_fun2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_fun2.Location = New System.Drawing.Point(819, 137)
        Me.TextBox_kadoujikan_fun2.MaxLength = 2
        Me.TextBox_kadoujikan_fun2.Multiline = True
        Me.TextBox_kadoujikan_fun2.Name = "TextBox_kadoujikan_fun2"
        Me.TextBox_kadoujikan_fun2.ReadOnly = True
        Me.TextBox_kadoujikan_fun2.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_kadoujikan_fun2.TabIndex = 1113
        Me.TextBox_kadoujikan_fun2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_kadoujikan_jikan2
        '
        Me.TextBox_kadoujikan_jikan2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_kadoujikan_jikan2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_kadoujikan_jikan2.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_kadoujikan_jikan2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_kadoujikan_jikan2.Location = New System.Drawing.Point(779, 137)
        Me.TextBox_kadoujikan_jikan2.MaxLength = 2
        Me.TextBox_kadoujikan_jikan2.Multiline = True
        Me.TextBox_kadoujikan_jikan2.Name = "TextBox_kadoujikan_jikan2"
        Me.TextBox_kadoujikan_jikan2.ReadOnly = True
        Me.TextBox_kadoujikan_jikan2.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_kadoujikan_jikan2.TabIndex = 1112
        Me.TextBox_kadoujikan_jikan2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu2
        '
        Me.TextBox_syunyu2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu2.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syunyu2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syunyu2.Location = New System.Drawing.Point(659, 137)
        Me.TextBox_syunyu2.MaxLength = 7
        Me.TextBox_syunyu2.Multiline = True
        Me.TextBox_syunyu2.Name = "TextBox_syunyu2"
        Me.TextBox_syunyu2.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syunyu2.TabIndex = 1110
        Me.TextBox_syunyu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu2
        '
        Me.TextBox_shisyutsu2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu2.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_shisyutsu2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_shisyutsu2.Location = New System.Drawing.Point(599, 137)
        Me.TextBox_shisyutsu2.MaxLength = 7
        Me.TextBox_shisyutsu2.Multiline = True
        Me.TextBox_shisyutsu2.Name = "TextBox_shisyutsu2"
        Me.TextBox_shisyutsu2.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_shisyutsu2.TabIndex = 1109
        Me.TextBox_shisyutsu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_syunyu3
        '
        Me.TextBox_syunyu3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu3.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syunyu3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syunyu3.Location = New System.Drawing.Point(659, 158)
        Me.TextBox_syunyu3.MaxLength = 7
        Me.TextBox_syunyu3.Multiline = True
        Me.TextBox_syunyu3.Name = "TextBox_syunyu3"
        Me.TextBox_syunyu3.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syunyu3.TabIndex = 1210
        Me.TextBox_syunyu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu3
        '
        Me.TextBox_shisyutsu3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu3.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_shisyutsu3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_shisyutsu3.Location = New System.Drawing.Point(599, 158)
        Me.TextBox_shisyutsu3.MaxLength = 7
        Me.TextBox_shisyutsu3.Multiline = True
        Me.TextBox_shisyutsu3.Name = "TextBox_shisyutsu3"
        Me.TextBox_shisyutsu3.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_shisyutsu3.TabIndex = 1209
        Me.TextBox_shisyutsu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou3
        '
        Me.TextBox_daibangou3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou3.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_daibangou3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou3.Location = New System.Drawing.Point(509, 158)
        Me.TextBox_daibangou3.MaxLength = 4
        Me.TextBox_daibangou3.Multiline = True
        Me.TextBox_daibangou3.Name = "TextBox_daibangou3"
        Me.TextBox_daibangou3.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_daibangou3.TabIndex = 1208
        Me.TextBox_daibangou3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke3
        '
        Me.TextBox_hiduke3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke3.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_hiduke3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_hiduke3.Location = New System.Drawing.Point(79, 158)
        Me.TextBox_hiduke3.MaxLength = 4
        Me.TextBox_hiduke3.Multiline = True
        Me.TextBox_hiduke3.Name = "TextBox_hiduke3"
        Me.TextBox_hiduke3.ReadOnly = True
        Me.TextBox_hiduke3.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke3.TabIndex = 1201
        '
        'TextBox_syunyu4
        '
        Me.TextBox_syunyu4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu4.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syunyu4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syunyu4.Location = New System.Drawing.Point(659, 179)
        Me.TextBox_syunyu4.MaxLength = 7
        Me.TextBox_syunyu4.Multiline = True
        Me.TextBox_syunyu4.Name = "TextBox_syunyu4"
        Me.TextBox_syunyu4.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syunyu4.TabIndex = 1310
        Me.TextBox_syunyu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu4
        '
        Me.TextBox_shisyutsu4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu4.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_shisyutsu4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_shisyutsu4.Location = New System.Drawing.Point(599, 179)
        Me.TextBox_shisyutsu4.MaxLength = 7
        Me.TextBox_shisyutsu4.Multiline = True
        Me.TextBox_shisyutsu4.Name = "TextBox_shisyutsu4"
        Me.TextBox_shisyutsu4.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_shisyutsu4.TabIndex = 1309
        Me.TextBox_shisyutsu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou4
        '
        Me.TextBox_daibangou4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou4.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_daibangou4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou4.Location = New System.Drawing.Point(509, 179)
        Me.TextBox_daibangou4.MaxLength = 4
        Me.TextBox_daibangou4.Multiline = True
        Me.TextBox_daibangou4.Name = "TextBox_daibangou4"
        Me.TextBox_daibangou4.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_daibangou4.TabIndex = 1308
        Me.TextBox_daibangou4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke4
        '
        Me.TextBox_hiduke4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke4.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_hiduke4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_hiduke4.Location = New System.Drawing.Point(79, 179)
        Me.TextBox_hiduke4.MaxLength = 4
        Me.TextBox_hiduke4.Multiline = True
        Me.TextBox_hiduke4.Name = "TextBox_hiduke4"
        Me.TextBox_hiduke4.ReadOnly = True
        Me.TextBox_hiduke4.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke4.TabIndex = 1301
        '
        'TextBox_syunyu5
        '
        Me.TextBox_syunyu5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu5.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syunyu5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syunyu5.Location = New System.Drawing.Point(659, 200)
        Me.TextBox_syunyu5.MaxLength = 7
        Me.TextBox_syunyu5.Multiline = True
        Me.TextBox_syunyu5.Name = "TextBox_syunyu5"
        Me.TextBox_syunyu5.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syunyu5.TabIndex = 1410
        Me.TextBox_syunyu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu5
        '
        Me.TextBox_shisyutsu5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu5.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_shisyutsu5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_shisyutsu5.Location = New System.Drawing.Point(599, 200)
        Me.TextBox_shisyutsu5.MaxLength = 7
        Me.TextBox_shisyutsu5.Multiline = True
        Me.TextBox_shisyutsu5.Name = "TextBox_shisyutsu5"
        Me.TextBox_shisyutsu5.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_shisyutsu5.TabIndex = 1409
        Me.TextBox_shisyutsu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou5
        '
        Me.TextBox_daibangou5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou5.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_daibangou5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou5.Location = New System.Drawing.Point(509, 200)
        Me.TextBox_daibangou5.MaxLength = 4
        Me.TextBox_daibangou5.Multiline = True
        Me.TextBox_daibangou5.Name = "TextBox_daibangou5"
        Me.TextBox_daibangou5.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_daibangou5.TabIndex = 1408
        Me.TextBox_daibangou5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke5
        '
        Me.TextBox_hiduke5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke5.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_hiduke5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_hiduke5.Location = New System.Drawing.Point(79, 200)
        Me.TextBox_hiduke5.MaxLength = 4
        Me.TextBox_hiduke5.Multiline = True
        Me.TextBox_hiduke5.Name = "TextBox_hiduke5"
        Me.TextBox_hiduke5.ReadOnly = True
        Me.TextBox_hiduke5.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke5.TabIndex = 1401
        '
        'TextBox_syunyu9
        '
        Me.TextBox_syunyu9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu9.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syunyu9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syunyu9.Location = New System.Drawing.Point(659, 284)
        Me.TextBox_syunyu9.MaxLength = 7
        Me.TextBox_syunyu9.Multiline = True
        Me.TextBox_syunyu9.Name = "TextBox_syunyu9"
        Me.TextBox_syunyu9.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syunyu9.TabIndex = 1810
        Me.TextBox_syunyu9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu9
        '
        Me.TextBox_shisyutsu9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu9.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_shisyutsu9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_shisyutsu9.Location = New System.Drawing.Point(599, 284)
        Me.TextBox_shisyutsu9.MaxLength = 7
        Me.TextBox_shisyutsu9.Multiline = True
        Me.TextBox_shisyutsu9.Name = "TextBox_shisyutsu9"
        Me.TextBox_shisyutsu9.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_shisyutsu9.TabIndex = 1809
        Me.TextBox_shisyutsu9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou9
        '
        Me.TextBox_daibangou9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou9.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_daibangou9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou9.Location = New System.Drawing.Point(509, 284)
        Me.TextBox_daibangou9.MaxLength = 4
        Me.TextBox_daibangou9.Multiline = True
        Me.TextBox_daibangou9.Name = "TextBox_daibangou9"
        Me.TextBox_daibangou9.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_daibangou9.TabIndex = 1808
        Me.TextBox_daibangou9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke9
        '
        Me.TextBox_hiduke9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke9.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_hiduke9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_hiduke9.Location = New System.Drawing.Point(79, 284)
        Me.TextBox_hiduke9.MaxLength = 4
        Me.TextBox_hiduke9.Multiline = True
        Me.TextBox_hiduke9.Name = "TextBox_hiduke9"
        Me.TextBox_hiduke9.ReadOnly = True
        Me.TextBox_hiduke9.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke9.TabIndex = 1801
        '
        'TextBox_syunyu8
        '
        Me.TextBox_syunyu8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu8.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syunyu8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syunyu8.Location = New System.Drawing.Point(659, 263)
        Me.TextBox_syunyu8.MaxLength = 7
        Me.TextBox_syunyu8.Multiline = True
        Me.TextBox_syunyu8.Name = "TextBox_syunyu8"
        Me.TextBox_syunyu8.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_syunyu8.TabIndex = 1710
        Me.TextBox_syunyu8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_shisyutsu8
        '
        Me.TextBox_shisyutsu8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_shisyutsu8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_shisyutsu8.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_shisyutsu8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_shisyutsu8.Location = New System.Drawing.Point(599, 263)
        Me.TextBox_shisyutsu8.MaxLength = 7
        Me.TextBox_shisyutsu8.Multiline = True
        Me.TextBox_shisyutsu8.Name = "TextBox_shisyutsu8"
        Me.TextBox_shisyutsu8.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_shisyutsu8.TabIndex = 1709
        Me.TextBox_shisyutsu8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_daibangou8
        '
        Me.TextBox_daibangou8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_daibangou8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_daibangou8.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_daibangou8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_daibangou8.Location = New System.Drawing.Point(509, 263)
        Me.TextBox_daibangou8.MaxLength = 4
        Me.TextBox_daibangou8.Multiline = True
        Me.TextBox_daibangou8.Name = "TextBox_daibangou8"
        Me.TextBox_daibangou8.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_daibangou8.TabIndex = 1708
        Me.TextBox_daibangou8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_hiduke8
        '
        Me.TextBox_hiduke8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_hiduke8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_hiduke8.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_hiduke8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_hiduke8.Location = New System.Drawing.Point(79, 263)
        Me.TextBox_hiduke8.MaxLength = 4
        Me.TextBox_hiduke8.Multiline = True
        Me.TextBox_hiduke8.Name = "TextBox_hiduke8"
        Me.TextBox_hiduke8.ReadOnly = True
        Me.TextBox_hiduke8.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_hiduke8.TabIndex = 1701
        '
        'TextBox_syunyu7
        '
        Me.TextBox_syunyu7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_syunyu7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_syunyu7.ContextMenuStrip = Me.ContextMenuStrip_syushi_nyuryoku
        Me.TextBox_syunyu7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_syunyu7.Location = New System.Drawing.Point(659, 242)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
