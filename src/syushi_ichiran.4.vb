' Sets up the list form when it loads, taking over the screen place of syushi_nyuryoku and hiding
' it. It builds in code a graph picture box, header labels, columns of twenty row text boxes and
' their totals boxes, all between x 632 and 977. Designer text boxes of the grid are gathered into
' arrays with index 0 left Nothing, so every column, designer-made or code-made, is addressed by
' row number 1 to 20. Tab indexes are then assigned by row and column. Last, the filter values
' kept on syushi_nyuryoku are copied into the header fields after calling its daibangou_set and
' kashidama_set, and the scroll bar, display switch number and graph surface are reset.
Imports System.ComponentModel


Partial Public Class syushi_ichiran
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs when the form loads; the filter fields are read from syushi_nyuryoku here, not
    ''' recomputed, so that form must already hold the current values.
    ''' </summary>
    Private Sub syushi_ichiran_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' syushi_nyuryoku is hidden, not closed, so its fields and tables stay readable in the
        ' With block below.
        syushi_nyuryoku.Visible = False

        ' The four styles are set together because double buffering only takes effect when
        ' painting is done by the form in WM_PAINT, which lets the form paint offscreen and redraw
        ' in one step on resize.
        SetStyle(ControlStyles.ResizeRedraw, True) 'ユーザ コントロールのサイズ変更の描画を行う場合を True にする
        SetStyle(ControlStyles.DoubleBuffer, True) 'ダブル バッファによる描画を行う場合を True にする
        SetStyle(ControlStyles.UserPaint, True) 'コントロールの描画をオペレーティング システムではなくコードで行う場合を True にする
        SetStyle(ControlStyles.AllPaintingInWmPaint, True) 'WM_PAINT メッセージを処理する場合を True にする

        ' Top and Left are copied before WindowState so the form opens where syushi_nyuryoku
        ' stood; if that form was maximized, the copied state wins over the position.
        Top = syushi_nyuryoku.Top
        Left = syushi_nyuryoku.Left

        WindowState = syushi_nyuryoku.WindowState

        '***** ソース中でのコントロール作成

        'グラフ表示用ピクチャーボックスの作成（ソース中で）
        Me.picturebox_graph_kankin = New PictureBox()
        ' The box covers x 632 to 832 and y 119 to 560, the same area as the detail columns from
        ' 632 to 827 and their totals row, so both sets are created hidden.
        With picturebox_graph_kankin
            .Top = 119
            .Left = 632
            .Width = 200
            .Height = 441
            .BackColor = Color.White
            .BorderStyle = BorderStyle.None
        End With
        Me.Controls.Add(picturebox_graph_kankin)
        Me.picturebox_graph_kankin.Visible = False

        ' The graph header sits at y 98, one 21-pixel row above the picture box top at 119.
        Me.label_graph_kankin = New Label()
        With label_graph_kankin
            .Top = 98
            .Left = 632
            .Width = 200
            .Height = 21
            ' Headers use an opaque dark blue (alpha 255, blue 192) with aqua text; every column
            ' header below repeats this style.
            .BackColor = Color.FromArgb(255, 0, 0, 192)
            .ForeColor = Color.Aqua
            .BorderStyle = BorderStyle.FixedSingle
            .TextAlign = ContentAlignment.MiddleLeft
            .Text = "グラフ"
            Me.Controls.Add(label_graph_kankin)
            .Visible = False
        End With

        ' This header starts at the same point (632, 98) as label_graph_kankin, so the two overlap
        ' and both are left hidden.
        Me.label_midashi_kashidama = New Label()
        With label_midashi_kashidama
            .Top = 98
            .Left = 632
            .Width = 45
            .Height = 21
            .BackColor = Color.FromArgb(255, 0, 0, 192)
            .ForeColor = Color.Aqua
            .BorderStyle = BorderStyle.FixedSingle
            .TextAlign = ContentAlignment.MiddleRight
            .Text = "貸玉"
            Me.Controls.Add(label_midashi_kashidama)
            .Visible = False
        End With

        ' Twenty-one slots: index 0 stays Nothing and rows use 1 to 20, the same layout as the
        ' designer arrays built later; a loop starting at 0 would reach Nothing.
        Me.textbox_meisai_kashidama = New TextBox() {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing}

        For i As Integer = 1 To 20
            textbox_meisai_kashidama(i) = New TextBox
            With textbox_meisai_kashidama(i)
                ' Row i sits i rows below the header: row 1 at 98 + 21 = 119, row 20 at 98 + 420 =
                ' 518, which leaves 539 for the totals box.
                .Top = 98 + (i * 21)
                .Left = 632
                .Width = 45
                .Height = 21
                .BackColor = SystemColors.Window
                .ForeColor = Color.Black
                .BorderStyle = BorderStyle.FixedSingle
                .ContextMenuStrip = ContextMenuStrip_syushi_ichiran
                ' Multiline is on so the given 21-pixel Height is kept; a single-line TextBox
                ' sizes its height from its font instead.
                .Multiline = True
                .TextAlign = HorizontalAlignment.Right
                ' With TabStop off and ReadOnly on these are display-only cells that the Tab key
                ' passes over, even though a TabIndex is given further down.
                .TabStop = False
                .ReadOnly = True
                .Visible = False
            End With
            Me.Controls.Add(textbox_meisai_kashidama(i))
            ' One handler per event serves all twenty rows of this column, so the handlers can
            ' tell the rows apart only through sender.
            AddHandler textbox_meisai_kashidama(i).KeyPress, AddressOf textbox_meisai_kashidama_keypress
            AddHandler textbox_meisai_kashidama(i).Leave, AddressOf textbox_meisai_kashidama_leave
            AddHandler textbox_meisai_kashidama(i).Enter, AddressOf textbox_meisai_kashidama_enter
        Next

        ' The jikyu column is created before the time columns in code order, but its Left of 752
        ' puts it after the minutes column on screen (722 + 30 = 752).
        Me.label_jikyu = New Label()
        With label_jikyu
            .Top = 98
            .Left = 752
            .Width = 75
            .Height = 21
            .BackColor = Color.FromArgb(255, 0, 0, 192)
            .ForeColor = Color.Aqua
            .BorderStyle = BorderStyle.FixedSingle
            .TextAlign = ContentAlignment.MiddleRight
            .Text = "時給"
            .Visible = False
        End With
        Me.Controls.Add(label_jikyu)

        Me.textbox_jikyu = New TextBox() {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing}

        For i As Integer = 1 To 20
            textbox_jikyu(i) = New TextBox
            With textbox_jikyu(i)
                .Top = 98 + (i * 21)
                .Left = 752
                .Width = 75
                .Height = 21
                .BackColor = SystemColors.Window
                .ForeColor = Color.Black
                .BorderStyle = BorderStyle.FixedSingle
                .ContextMenuStrip = ContextMenuStrip_syushi_ichiran
                .Multiline = True
                .TextAlign = HorizontalAlignment.Right
                .TabStop = False
                .ReadOnly = True
                .Visible = False
            End With
            Me.Controls.Add(textbox_jikyu(i))
            AddHandler textbox_jikyu(i).KeyPress, AddressOf textbox_jikyu_keypress
            AddHandler textbox_jikyu(i).Leave, AddressOf textbox_jikyu_leave
            AddHandler textbox_jikyu(i).Enter, AddressOf textbox_jikyu_enter
        Next

        '稼動時間（時間）タイトル用ラベルの作成（ソース中で）
        Me.label_kadoujikan_jikan = New Label()
        ' Columns are packed edge to edge by Left and Width: kashidama 632 to 677,
        ' kadoujikan_jikan 677 to 722, kadoujikan_fun 722 to 752, jikyu 752 to 827, warisu 827 to
        ' 877, bikou 877 to 977.
        With label_kadoujikan_jikan
            .Top = 98
            .Left = 677
            .Width = 45
            .Height = 21
            .BackColor = Color.FromArgb(255, 0, 0, 192)
            .ForeColor = Color.Aqua
            .BorderStyle = BorderStyle.FixedSingle
            .TextAlign = ContentAlignment.MiddleRight
            .Text = "時間"
        End With
        Me.Controls.Add(label_kadoujikan_jikan)
        Me.label_kadoujikan_jikan.Visible = False

        Me.textbox_kadoujikan_jikan = New TextBox() {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing}

        ' Same row layout as the other code-built columns, so textbox_kadoujikan_jikan(i) lines up
        ' with row i of every other array.
        For i As Integer = 1 To 20
            textbox_kadoujikan_jikan(i) = New TextBox
            With textbox_kadoujikan_jikan(i)
                .Top = 98 + (i * 21)
                .Left = 677
                .Width = 45
                .Height = 21
                .BackColor = SystemColors.Window
                .ForeColor = Color.Black
                .BorderStyle = BorderStyle.FixedSingle
                .ContextMenuStrip = ContextMenuStrip_syushi_ichiran
                .Multiline = True
                .TextAlign = HorizontalAlignment.Right
                .TabStop = False
                .ReadOnly = True
                .Visible = False
            End With
            Me.Controls.Add(textbox_kadoujikan_jikan(i))
            AddHandler textbox_kadoujikan_jikan(i).KeyPress, AddressOf textbox_kadoujikan_jikan_keypress
            AddHandler textbox_kadoujikan_jikan(i).Leave, AddressOf textbox_kadoujikan_jikan_leave
            AddHandler textbox_kadoujikan_jikan(i).Enter, AddressOf textbox_kadoujikan_jikan_enter
        Next

        Me.label_kadoujikan_fun = New Label()
        With label_kadoujikan_fun
            .Top = 98
            .Left = 722
            .Width = 30
            .Height = 21
            .BackColor = Color.FromArgb(255, 0, 0, 192)
            .ForeColor = Color.Aqua
            .BorderStyle = BorderStyle.FixedSingle
            .TextAlign = ContentAlignment.MiddleRight
            .Text = "分"
            Me.Controls.Add(label_kadoujikan_fun)
            .Visible = False
        End With

        Me.textbox_kadoujikan_fun = New TextBox() {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing}

        ' The minutes column is the narrowest at 30 pixels, sized for a short number beside the
        ' hours column.
        For i As Integer = 1 To 20
            textbox_kadoujikan_fun(i) = New TextBox
            With textbox_kadoujikan_fun(i)
                .Top = 98 + (i * 21)
                .Left = 722
                .Width = 30
                .Height = 21
                .BackColor = SystemColors.Window
                .ForeColor = Color.Black
                .BorderStyle = BorderStyle.FixedSingle
                .ContextMenuStrip = ContextMenuStrip_syushi_ichiran
                .Multiline = True
                .TextAlign = HorizontalAlignment.Right
                .TabStop = False
                .ReadOnly = True
                .Visible = False
            End With
            Me.Controls.Add(textbox_kadoujikan_fun(i))
            AddHandler textbox_kadoujikan_fun(i).KeyPress, AddressOf textbox_kadoujikan_fun_keypress
            AddHandler textbox_kadoujikan_fun(i).Leave, AddressOf textbox_kadoujikan_fun_leave
            AddHandler textbox_kadoujikan_fun(i).Enter, AddressOf textbox_kadoujikan_fun_enter
        Next

        Me.label_warisu = New Label()
        With label_warisu
            .Top = 98
            .Left = 827
            .Width = 50
            .Height = 21
            .BackColor = Color.FromArgb(255, 0, 0, 192)
            .ForeColor = Color.Aqua
            .BorderStyle = BorderStyle.FixedSingle
            .TextAlign = ContentAlignment.MiddleRight
            .Text = "割数"
            Me.Controls.Add(label_warisu)
            .Visible = False
        End With

        Me.textbox_warisu = New TextBox() {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing}

        For i As Integer = 1 To 20
            textbox_warisu(i) = New TextBox
            With textbox_warisu(i)
                .Top = 98 + (i * 21)
                .Left = 827
                .Width = 50
                .Height = 21
                .BackColor = SystemColors.Window
                .ForeColor = Color.Black
                .BorderStyle = BorderStyle.FixedSingle
                .ContextMenuStrip = ContextMenuStrip_syushi_ichiran
                .Multiline = True
                .TextAlign = HorizontalAlignment.Right
                .TabStop = False
                .ReadOnly = True
            End With
            Me.Controls.Add(textbox_warisu(i))
            AddHandler textbox_warisu(i).KeyPress, AddressOf textbox_warisu_keypress
            AddHandler textbox_warisu(i).Leave, AddressOf textbox_warisu_leave
            AddHandler textbox_warisu(i).Enter, AddressOf textbox_warisu_enter
            ' Visibility is set after Controls.Add here rather than inside With, with the same
            ' hidden result.
            textbox_warisu(i).Visible = False
        Next

        Me.label_bikou = New Label()
        With label_bikou
            .Top = 98
            .Left = 877
            .Width = 100
            .Height = 21
            .BackColor = Color.FromArgb(255, 0, 0, 192)
            .ForeColor = Color.Aqua
            .BorderStyle = BorderStyle.FixedSingle
            .TextAlign = ContentAlignment.MiddleLeft
            .Text = "備考"
            Me.Controls.Add(label_bikou)
            .Visible = False
        End With

        Me.textbox_bikou = New TextBox() {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing}

        For i As Integer = 1 To 20
            textbox_bikou(i) = New TextBox
            ' Unlike the numeric columns no TextAlign is set, so the bikou cells keep the default
            ' left alignment.
            With textbox_bikou(i)
                .Top = 98 + (i * 21)
                .Left = 877
                .Width = 100
                .Height = 21
                .BackColor = SystemColors.Window
                .ForeColor = Color.Black
                .BorderStyle = BorderStyle.FixedSingle
                .ContextMenuStrip = ContextMenuStrip_syushi_ichiran
                .Multiline = True
                .TabStop = False
                .ReadOnly = True
                .Visible = False
            End With
            Me.Controls.Add(textbox_bikou(i))
            AddHandler textbox_bikou(i).KeyPress, AddressOf textbox_bikou_keypress
            AddHandler textbox_bikou(i).Leave, AddressOf textbox_bikou_leave
            AddHandler textbox_bikou(i).Enter, AddressOf textbox_bikou_enter
        Next

        ' Totals boxes sit at y 539, directly under row 20 (518 + 21), each taking the Left and
        ' Width of its column.
        textbox_kashidama_goukei = New TextBox
        With textbox_kashidama_goukei
            .Top = 539
            .Left = 632
            .Width = 45
            .Height = 21
            .BackColor = SystemColors.Window
            .ForeColor = Color.Black
            .BorderStyle = BorderStyle.FixedSingle
            .ContextMenuStrip = ContextMenuStrip_syushi_ichiran
            .Multiline = True
            .TextAlign = HorizontalAlignment.Right
            .TabStop = False
            .ReadOnly = True
            .Visible = False
        End With
        Me.Controls.Add(textbox_kashidama_goukei)
        ' Each totals box has its own KeyPress, Leave and Enter handlers, separate from the row
        ' handlers of its column.
        AddHandler textbox_kashidama_goukei.KeyPress, AddressOf textbox_kashidama_goukei_keypress
        AddHandler textbox_kashidama_goukei.Leave, AddressOf textbox_kashidama_goukei_leave
        AddHandler textbox_kashidama_goukei.Enter, AddressOf textbox_kashidama_goukei_enter

        textbox_jikyu_goukei = New TextBox
        With textbox_jikyu_goukei
            .Top = 539
            .Left = 752
            .Width = 75
            .Height = 21
            .BackColor = SystemColors.Window
            .ForeColor = Color.Black
            .BorderStyle = BorderStyle.FixedSingle
            .ContextMenuStrip = ContextMenuStrip_syushi_ichiran
            .Multiline = True
            .TextAlign = HorizontalAlignment.Right
            .TabStop = False
            .ReadOnly = True
        End With
        Me.Controls.Add(textbox_jikyu_goukei)
        AddHandler textbox_jikyu_goukei.KeyPress, AddressOf textbox_jikyu_goukei_keypress
        AddHandler textbox_jikyu_goukei.Leave, AddressOf textbox_jikyu_goukei_leave
        AddHandler textbox_jikyu_goukei.Enter, AddressOf textbox_jikyu_goukei_enter
        textbox_jikyu_goukei.Visible = False

        textbox_kadoujikan_jikan_goukei = New TextBox
        With textbox_kadoujikan_jikan_goukei
            .Top = 539
            .Left = 677
            .Width = 45
            .Height = 21
            .BackColor = SystemColors.Window
            .ForeColor = Color.Black
            .BorderStyle = BorderStyle.FixedSingle
            .ContextMenuStrip = ContextMenuStrip_syushi_ichiran
            .Multiline = True
            .TextAlign = HorizontalAlignment.Right
            .TabStop = False
            .ReadOnly = True
        End With
        Me.Controls.Add(textbox_kadoujikan_jikan_goukei)
        AddHandler textbox_kadoujikan_jikan_goukei.KeyPress, AddressOf textbox_kadoujikan_jikan_goukei_keypress
        AddHandler textbox_kadoujikan_jikan_goukei.Leave, AddressOf textbox_kadoujikan_jikan_goukei_leave
        AddHandler textbox_kadoujikan_jikan_goukei.Enter, AddressOf textbox_kadoujikan_jikan_goukei_enter
        textbox_kadoujikan_jikan_goukei.Visible = False

        textbox_kadoujikan_fun_goukei = New TextBox
        With textbox_kadoujikan_fun_goukei
            .Top = 539
            .Left = 722
            .Width = 30
            .Height = 21
            .BackColor = SystemColors.Window
            .ForeColor = Color.Black
            .BorderStyle = BorderStyle.FixedSingle
            .ContextMenuStrip = ContextMenuStrip_syushi_ichiran
            .Multiline = True
            .TextAlign = HorizontalAlignment.Right
            .TabStop = False
            .ReadOnly = True
        End With
        Me.Controls.Add(textbox_kadoujikan_fun_goukei)
        AddHandler textbox_kadoujikan_fun_goukei.KeyPress, AddressOf textbox_kadoujikan_fun_goukei_keypress
        AddHandler textbox_kadoujikan_fun_goukei.Leave, AddressOf textbox_kadoujikan_fun_goukei_leave
        AddHandler textbox_kadoujikan_fun_goukei.Enter, AddressOf textbox_kadoujikan_fun_goukei_enter
        textbox_kadoujikan_fun_goukei.Visible = False

        textbox_warisu_goukei = New TextBox
        With textbox_warisu_goukei
            .Top = 539
            .Left = 827
            .Width = 50
            .Height = 21
            .BackColor = SystemColors.Window
            .ForeColor = Color.Black
            .BorderStyle = BorderStyle.FixedSingle
            .ContextMenuStrip = ContextMenuStrip_syushi_ichiran
            .Multiline = True
            .TextAlign = HorizontalAlignment.Right
            .TabStop = False
            .ReadOnly = True
        End With
        Me.Controls.Add(textbox_warisu_goukei)
        AddHandler textbox_warisu_goukei.KeyPress, AddressOf textbox_warisu_goukei_keypress
        AddHandler textbox_warisu_goukei.Leave, AddressOf textbox_warisu_goukei_leave
        AddHandler textbox_warisu_goukei.Enter, AddressOf textbox_warisu_goukei_enter
        textbox_warisu_goukei.Visible = False

        ' The rate label sits at y 560, just below the totals row and the bottom edge of the
        ' picture box (119 + 441), with a darker blue background (blue 64) and white text.
        label_rate = New Label()
        With label_rate
            .Top = 560
            .Left = 736
            .Width = 100
            .Height = 21
            .BackColor = Color.FromArgb(255, 0, 0, 64)
            .ForeColor = Color.White
            .BorderStyle = BorderStyle.None
            .TextAlign = ContentAlignment.MiddleRight
            Me.Controls.Add(label_rate)
            .Visible = False
        End With

        'フォームのデザイナーで作成したコントロールを配列に入れる
        textbox_hiduke = New TextBox() {Nothing, TextBox_hiduke1, TextBox_hiduke2, TextBox_hiduke3, TextBox_hiduke4, TextBox_hiduke5, TextBox_hiduke6, TextBox_hiduke7, TextBox_hiduke8, TextBox_hiduke9, _
                                        TextBox_hiduke10, TextBox_hiduke11, TextBox_hiduke12, TextBox_hiduke13, TextBox_hiduke14, TextBox_hiduke15, TextBox_hiduke16, TextBox_hiduke17, TextBox_hiduke18, TextBox_hiduke19, _
                                        TextBox_hiduke20}

        ' Each designer array keeps the same layout as the code-built ones, Nothing at 0 and then
        ' rows 1 to 20 in order, so index i on any column refers to the same row.
        textbox_syushikubun = New TextBox() {Nothing, TextBox_syushikubun1, TextBox_syushikubun2, TextBox_syushikubun3, TextBox_syushikubun4, TextBox_syushikubun5, TextBox_syushikubun6, TextBox_syushikubun7, TextBox_syushikubun8, TextBox_syushikubun9, _
                                             TextBox_syushikubun10, TextBox_syushikubun11, TextBox_syushikubun12, TextBox_syushikubun13, TextBox_syushikubun14, TextBox_syushikubun15, TextBox_syushikubun16, TextBox_syushikubun17, TextBox_syushikubun18, TextBox_syushikubun19, _
                                             TextBox_syushikubun20}

        textbox_mise = New TextBox() {Nothing, TextBox_mise1, TextBox_mise2, TextBox_mise3, TextBox_mise4, TextBox_mise5, TextBox_mise6, TextBox_mise7, TextBox_mise8, TextBox_mise9, _
                                      TextBox_mise10, TextBox_mise11, TextBox_mise12, TextBox_mise13, TextBox_mise14, TextBox_mise15, TextBox_mise16, TextBox_mise17, TextBox_mise18, TextBox_mise19, _
                                      TextBox_mise20}

        textbox_kisyu = New TextBox() {Nothing, TextBox_kisyu1, TextBox_kisyu2, TextBox_kisyu3, TextBox_kisyu4, TextBox_kisyu5, TextBox_kisyu6, TextBox_kisyu7, TextBox_kisyu8, TextBox_kisyu9, _
                                       TextBox_kisyu10, TextBox_kisyu11, TextBox_kisyu12, TextBox_kisyu13, TextBox_kisyu14, TextBox_kisyu15, TextBox_kisyu16, TextBox_kisyu17, TextBox_kisyu18, TextBox_kisyu19, _
                                       TextBox_kisyu20}

        textbox_kisyukubun = New TextBox() {Nothing, TextBox_kisyukubun1, TextBox_kisyukubun2, TextBox_kisyukubun3, TextBox_kisyukubun4, TextBox_kisyukubun5, TextBox_kisyukubun6, TextBox_kisyukubun7, TextBox_kisyukubun8, TextBox_kisyukubun9, _
                                           TextBox_kisyukubun10, TextBox_kisyukubun11, TextBox_kisyukubun12, TextBox_kisyukubun13, TextBox_kisyukubun14, TextBox_kisyukubun15, TextBox_kisyukubun16, TextBox_kisyukubun17, TextBox_kisyukubun18, TextBox_kisyukubun19, _
                                           TextBox_kisyukubun20}

        textbox_daibangou = New TextBox() {Nothing, TextBox_daibangou1, TextBox_daibangou2, TextBox_daibangou3, TextBox_daibangou4, TextBox_daibangou5, TextBox_daibangou6, TextBox_daibangou7, TextBox_daibangou8, TextBox_daibangou9, _
                                           TextBox_daibangou10, TextBox_daibangou11, TextBox_daibangou12, TextBox_daibangou13, TextBox_daibangou14, TextBox_daibangou15, TextBox_daibangou16, TextBox_daibangou17, TextBox_daibangou18, TextBox_daibangou19, _
                                           TextBox_daibangou20}

        textbox_shisyutsu = New TextBox() {Nothing, TextBox_shisyutsu1, TextBox_shisyutsu2, TextBox_shisyutsu3, TextBox_shisyutsu4, TextBox_shisyutsu5, TextBox_shisyutsu6, TextBox_shisyutsu7, TextBox_shisyutsu8, TextBox_shisyutsu9, _
                                           TextBox_shisyutsu10, TextBox_shisyutsu11, TextBox_shisyutsu12, TextBox_shisyutsu13, TextBox_shisyutsu14, TextBox_shisyutsu15, TextBox_shisyutsu16, TextBox_shisyutsu17, TextBox_shisyutsu18, TextBox_shisyutsu19, _
                                           TextBox_shisyutsu20}

        textbox_syunyu = New TextBox() {Nothing, TextBox_syunyu1, TextBox_syunyu2, TextBox_syunyu3, TextBox_syunyu4, TextBox_syunyu5, TextBox_syunyu6, TextBox_syunyu7, TextBox_syunyu8, TextBox_syunyu9, _
                                        TextBox_syunyu10, TextBox_syunyu11, TextBox_syunyu12, TextBox_syunyu13, TextBox_syunyu14, TextBox_syunyu15, TextBox_syunyu16, TextBox_syunyu17, TextBox_syunyu18, TextBox_syunyu19, _
                                        TextBox_syunyu20}

        textbox_syushi = New TextBox() {Nothing, TextBox_syushi1, TextBox_syushi2, TextBox_syushi3, TextBox_syushi4, TextBox_syushi5, TextBox_syushi6, TextBox_syushi7, TextBox_syushi8, TextBox_syushi9, _
                                        TextBox_syushi10, TextBox_syushi11, TextBox_syushi12, TextBox_syushi13, TextBox_syushi14, TextBox_syushi15, TextBox_syushi16, TextBox_syushi17, TextBox_syushi18, TextBox_syushi19, _
                                        TextBox_syushi20}

        textbox_ruikeisyushi = New TextBox() {Nothing, TextBox_ruikeisyushi1, TextBox_ruikeisyushi2, TextBox_ruikeisyushi3, TextBox_ruikeisyushi4, TextBox_ruikeisyushi5, TextBox_ruikeisyushi6, TextBox_ruikeisyushi7, TextBox_ruikeisyushi8, TextBox_ruikeisyushi9, _
                                        TextBox_ruikeisyushi10, TextBox_ruikeisyushi11, TextBox_ruikeisyushi12, TextBox_ruikeisyushi13, TextBox_ruikeisyushi14, TextBox_ruikeisyushi15, TextBox_ruikeisyushi16, TextBox_ruikeisyushi17, TextBox_ruikeisyushi18, TextBox_ruikeisyushi19, _
                                        TextBox_ruikeisyushi20}

        ' textbox_bangou follows the same 1-based layout and is the first cell of each row in the
        ' tab order below.
        textbox_bangou = New TextBox() {Nothing, TextBox_bangou1, TextBox_bangou2, TextBox_bangou3, TextBox_bangou4, TextBox_bangou5, TextBox_bangou6, TextBox_bangou7, TextBox_bangou8, TextBox_bangou9,
                               TextBox_bangou10, TextBox_bangou11, TextBox_bangou12, TextBox_bangou13, TextBox_bangou14, TextBox_bangou15, TextBox_bangou16, TextBox_bangou17, TextBox_bangou18, TextBox_bangou19,
                               TextBox_bangou20}


        'タブオーダー設定　フォーム上部

        '   ・更新モード
        TextBox_start_hiduke.TabIndex = 1
        TextBox_end_hiduke.TabIndex = 2
        TextBox_syushikubun0.TabIndex = 3
        TextBox_kashidama.TabIndex = 4
        TextBox_mise0.TabIndex = 5
        TextBox_kisyu0.TabIndex = 6
        TextBox_kisyukubun0.TabIndex = 7
        TextBox_daibangou0.TabIndex = 8
        CheckBox_genkinkansan.TabIndex = 9
        '   ・一覧モード
        For i As Integer = 1 To 20
            ' Each row owns a block of 100 indexes starting at 10000 + i * 100, with the column as
            ' offset; for row 3 the number box gets 10300, the date 10301 and bikou 10315, so rows
            ' run in order and a row's cells stay together.
            Me.textbox_bangou(i).TabIndex = 10000 + i * 100
            Me.textbox_hiduke(i).TabIndex = 10000 + i * 100 + 1
            Me.textbox_syushikubun(i).TabIndex = 10000 + i * 100 + 2
            Me.textbox_mise(i).TabIndex = 10000 + i * 100 + 3
            Me.textbox_kisyu(i).TabIndex = 10000 + i * 100 + 4
            Me.textbox_kisyukubun(i).TabIndex = 10000 + i * 100 + 5
            Me.textbox_shisyutsu(i).TabIndex = 10000 + i * 100 + 6
            Me.textbox_syunyu(i).TabIndex = 10000 + i * 100 + 7
            Me.textbox_syushi(i).TabIndex = 10000 + i * 100 + 8
            Me.textbox_ruikeisyushi(i).TabIndex = 10000 + i * 100 + 9
            Me.textbox_meisai_kashidama(i).TabIndex = 10000 + i * 100 + 11
            Me.textbox_jikyu(i).TabIndex = 10000 + i * 100 + 12
            Me.textbox_kadoujikan_jikan(i).TabIndex = 10000 + i * 100 + 12
            Me.textbox_kadoujikan_fun(i).TabIndex = 10000 + i * 100 + 13
            Me.textbox_warisu(i).TabIndex = 10000 + i * 100 + 14
            Me.textbox_bikou(i).TabIndex = 10000 + i * 100 + 15
        Next
        ' Totals start at 20001, above the highest row index (row 20 bikou is 12015), so they
        ' follow every row.
        TextBox_shisyutsu_goukei.TabIndex = 20001
        TextBox_syunyu_goukei.TabIndex = 20002
        TextBox_syushi_goukei.TabIndex = 20003
        TextBox_ruikeisyushi_goukei.TabIndex = 20004
        '   ・　操作ボタン
        VScrollBar_kensu.TabIndex = 30004
        ' Buttons take 30001 to 30003 and the scroll bar 30004, placing them after rows and
        ' totals.
        Button_syushi.TabIndex = 30001
        Button_graph.TabIndex = 30002
        Button_sonota.TabIndex = 30003


        'タブオーダー設定 フォーム下部

        '   ・更新モード
        Button_syuryou.TabIndex = 40001
        ' The header fields take 40002 to 40010 after Button_syuryou at 40001, putting them last
        ' in the tab cycle after rows, totals and buttons.
        TextBox_start_hiduke.TabIndex = 40002
        TextBox_end_hiduke.TabIndex = 40003
        TextBox_syushikubun0.TabIndex = 40004
        TextBox_mise0.TabIndex = 40005
        TextBox_kisyu0.TabIndex = 40006
        TextBox_kisyukubun0.TabIndex = 40007
        TextBox_daibangou0.TabIndex = 40008
        TextBox_kashidama.TabIndex = 40009
        CheckBox_genkinkansan.TabIndex = 40010

        ' The label shows the value line_cnt holds at load time; a later change to line_cnt
        ' reaches the label only if it is assigned again.
        Label_taisyoukensu2.Text = line_cnt

        '出庫入力のコントロールでの代入
        With syushi_nyuryoku

            '台番号設定
            .daibangou_set() : .table_daibangou2(0) = "全件"

            '貸玉設定
            .kashidama_set()

            '初期設定　開始日付
            start_nen = .syushi_ichiran_start_nen
            ' The start date parts are copied from syushi_nyuryoku one by one.
            start_tsuki = .syushi_ichiran_start_tsuki
            start_hi = .syushi_ichiran_start_hi
            ' start_hiduke_hyouji is called only after all three start parts are set, so the
            ' displayed start date is built from one consistent year, month and day;
            ' end_hiduke_hyouji below relies on the same order.
            start_hiduke_hyouji()

            '初期設定　終了日付
            end_nen = .syushi_ichiran_end_nen
            end_tsuki = .syushi_ichiran_end_tsuki
            end_hi = .syushi_ichiran_end_hi
            end_hiduke_hyouji()

            syushikubun_bangou = .syushi_ichiran_syushikubun_bangou
            ' Category 1 shows blue and 2 fuchsia; any other value, 0 included, falls back to the
            ' normal window text color.
            Select Case syushikubun_bangou
                Case 1
                    TextBox_syushikubun0.ForeColor = Color.Blue
                Case 2
                    TextBox_syushikubun0.ForeColor = Color.Fuchsia
                Case Else
                    TextBox_syushikubun0.ForeColor = SystemColors.WindowText
            End Select
            If syushikubun_bangou = 0 Then
                TextBox_syushikubun0.Text = "全件"
            Else
                ' Category names are read from table_control at an offset of 10: number 1 reads
                ' table_control(11), number 2 reads table_control(12).
                TextBox_syushikubun0.Text = .table_control(syushikubun_bangou + 10)
            End If

            kashidama_pointer = .syushi_ichiran_kashidama_pointer
            ' A pointer of 0 means 全件; any other value is used directly as the index into
            ' table_kashidama, which kashidama_set is called to fill just above.
            If kashidama_pointer = 0 Then
                TextBox_kashidama.Text = "全件"
            Else
                TextBox_kashidama.Text = .table_kashidama(kashidama_pointer)
            End If

            ' The check box takes over the state last kept on syushi_nyuryoku, so the list opens
            ' with the same choice.
            CheckBox_genkinkansan.Checked = .syushi_ichiran_genkinkansan

            mise_bangou = .syushi_ichiran_mise_bangou
            If mise_bangou = 0 Then
                TextBox_mise0.Text = "全件"
            Else
                ' The store name comes from column 2 of row mise_bangou in table_mise.
                TextBox_mise0.Text = .table_mise(mise_bangou, 2)
            End If

            kisyu_bangou = .syushi_ichiran_kisyu_bangou
            If kisyu_bangou = 0 Then
                TextBox_kisyu0.Text = "全件"
            Else
                ' The model name comes from column 2 of row kisyu_bangou in table_kisyu, the same
                ' shape as the store lookup.
                TextBox_kisyu0.Text = .table_kisyu(kisyu_bangou, 2)
            End If

            kisyukubun_bangou = .syushi_ichiran_kisyukubun_bangou
            ' Model category 1 shows aqua and 2 lime; other values, 0 included, use the normal
            ' window text color.
            Select Case kisyukubun_bangou
                Case 1
                    TextBox_kisyukubun0.ForeColor = Color.Aqua
                Case 2
                    TextBox_kisyukubun0.ForeColor = Color.Lime
                Case Else
                    TextBox_kisyukubun0.ForeColor = SystemColors.WindowText
            End Select
            If kisyukubun_bangou = 0 Then
                TextBox_kisyukubun0.Text = "全件"
            Else
                ' Model category names use an offset of 20 in table_control: number 1 reads
                ' table_control(21), number 2 reads table_control(22).
                TextBox_kisyukubun0.Text = .table_control(kisyukubun_bangou + 20)
            End If

            daibangou_bangou = .syushi_ichiran_daibangou_bangou
            ' There is no zero check here because table_daibangou2(0) was set to 全件 just after
            ' daibangou_set, so index 0 already yields 全件; keeping that assignment after
            ' daibangou_set stops daibangou_set from overwriting it.
            TextBox_daibangou0.Text = .table_daibangou2(.syushi_ichiran_daibangou_bangou)

        End With

        '文字色設定
        line_color()

        ' Maximum is set before Value so that 0 lies inside the range; with both at 0 the scroll
        ' bar starts at its first and only position.
        VScrollBar_kensu.Maximum = 0
        VScrollBar_kensu.Value = 0

        ' hyouji_kirikae_no is set to 0 on each load, whatever value it held before.
        hyouji_kirikae_no = 0
        ' The drawing surface in graph_syukei_kankin2 is filled with white so any graph starts
        ' from a blank background.
        graph_syukei_kankin2.Clear(Color.White)
        ' Focus goes to the start date field so the first keystrokes on the form go there.
        TextBox_start_hiduke.Select()
    End Sub



End Class
