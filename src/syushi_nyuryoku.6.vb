' Sets up and serves a twenty-row entry grid on this form. nyuryoku_set collects the designer
' controls of each column into arrays indexed by row and attaches one shared set of event handlers
' per column, so those handlers serve all twenty rows. The Enter handlers for the number boxes in
' rows 1 to 11 record the focused row in the class-level line_y. suji_check and suji_check_syousu
' test a string's encoded bytes for digits or a decimal number and report through a flag the
' caller passes in. delete_cancel, enter_cancel and up_down_cancel suppress keystrokes by marking
' events handled, and daibangou_set builds a sorted list of distinct values from column 10 of
' table_syushi in table_daibangou2.
Option Strict Off
Imports VB = Microsoft.VisualBasic
Partial Public Class syushi_nyuryoku
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' The arrays built here must exist before anything reads a row's control by index, so this has
    ''' to run first. It must also run only once per form instance, because AddHandler subscribes
    ''' again on each call and every event would then run its handler twice. ReDim to 20 gives
    ''' indices 0 to 20, and index 0 is left Nothing so that the array index equals the on-screen
    ''' row number 1 to 20.
    ''' </summary>
    Private Sub nyuryoku_set()
        'コントロールｙ値取得-------------------------------------------------------------
        ReDim textbox_bangou(20)
        ' Each slot has to hold the box of the matching row, since row-indexed access through
        ' textbox_bangou depends on that pairing.
        textbox_bangou(1) = TextBox_bangou1
        textbox_bangou(2) = TextBox_bangou2
        textbox_bangou(3) = TextBox_bangou3
        textbox_bangou(4) = TextBox_bangou4
        textbox_bangou(5) = TextBox_bangou5
        textbox_bangou(6) = TextBox_bangou6
        textbox_bangou(7) = TextBox_bangou7
        textbox_bangou(8) = TextBox_bangou8
        textbox_bangou(9) = TextBox_bangou9
        textbox_bangou(10) = TextBox_bangou10
        textbox_bangou(11) = TextBox_bangou11
        textbox_bangou(12) = TextBox_bangou12
        textbox_bangou(13) = TextBox_bangou13
        textbox_bangou(14) = TextBox_bangou14
        textbox_bangou(15) = TextBox_bangou15
        textbox_bangou(16) = TextBox_bangou16
        textbox_bangou(17) = TextBox_bangou17
        textbox_bangou(18) = TextBox_bangou18
        textbox_bangou(19) = TextBox_bangou19
        textbox_bangou(20) = TextBox_bangou20

        ' One handler per event serves all twenty boxes. The handler receives the box that raised
        ' the event as sender, and the row number is not passed to it separately.
        For a As Integer = 1 To 20
            With textbox_bangou(a)
                ' For rows 1 to 11 the Enter event is also wired by the Handles clauses further
                ' down, so entering one of those boxes runs textbox_bangou_enter as well as the
                ' per-row handler that sets line_y.
                AddHandler .Enter, New EventHandler(AddressOf textbox_bangou_enter)
                AddHandler .KeyPress, New KeyPressEventHandler(AddressOf textbox_bangou_KeyPress)
                AddHandler .DoubleClick, New EventHandler(AddressOf textbox_bangou_DoubleClick)
                AddHandler .Leave, New EventHandler(AddressOf textbox_bangou_Leave)
            End With
        Next a

        'コントロールhiduke値取得-------------------------------------------------------------
        ReDim textbox_hiduke(20)
        textbox_hiduke(1) = TextBox_hiduke1
        textbox_hiduke(2) = TextBox_hiduke2
        textbox_hiduke(3) = TextBox_hiduke3
        textbox_hiduke(4) = TextBox_hiduke4
        textbox_hiduke(5) = TextBox_hiduke5
        textbox_hiduke(6) = TextBox_hiduke6
        textbox_hiduke(7) = TextBox_hiduke7
        textbox_hiduke(8) = TextBox_hiduke8
        textbox_hiduke(9) = TextBox_hiduke9
        textbox_hiduke(10) = TextBox_hiduke10
        textbox_hiduke(11) = TextBox_hiduke11
        textbox_hiduke(12) = TextBox_hiduke12
        textbox_hiduke(13) = TextBox_hiduke13
        textbox_hiduke(14) = TextBox_hiduke14
        textbox_hiduke(15) = TextBox_hiduke15
        textbox_hiduke(16) = TextBox_hiduke16
        textbox_hiduke(17) = TextBox_hiduke17
        textbox_hiduke(18) = TextBox_hiduke18
        textbox_hiduke(19) = TextBox_hiduke19
        textbox_hiduke(20) = TextBox_hiduke20
        ' Uses the same wiring pattern as the number column, with the date column's own four
        ' handlers.
        For a As Integer = 1 To 20
            With textbox_hiduke(a)
                AddHandler .Enter, New EventHandler(AddressOf textbox_hiduke_enter)
                AddHandler .KeyPress, New KeyPressEventHandler(AddressOf TextBox_hiduke_KeyPress)
                AddHandler .Leave, New EventHandler(AddressOf TextBox_hiduke_Leave)
                AddHandler .DoubleClick, New EventHandler(AddressOf TextBox_hiduke_DoubleClick)
            End With
        Next a
        'コントロールdaibangou値取得-------------------------------------------------------------
        ReDim textbox_daibangou(20)
        textbox_daibangou(1) = TextBox_daibangou1
        textbox_daibangou(2) = TextBox_daibangou2
        textbox_daibangou(3) = TextBox_daibangou3
        textbox_daibangou(4) = TextBox_daibangou4
        textbox_daibangou(5) = TextBox_daibangou5
        textbox_daibangou(6) = TextBox_daibangou6
        textbox_daibangou(7) = TextBox_daibangou7
        textbox_daibangou(8) = TextBox_daibangou8
        textbox_daibangou(9) = TextBox_daibangou9
        textbox_daibangou(10) = TextBox_daibangou10
        textbox_daibangou(11) = TextBox_daibangou11
        textbox_daibangou(12) = TextBox_daibangou12
        textbox_daibangou(13) = TextBox_daibangou13
        textbox_daibangou(14) = TextBox_daibangou14
        textbox_daibangou(15) = TextBox_daibangou15
        textbox_daibangou(16) = TextBox_daibangou16
        textbox_daibangou(17) = TextBox_daibangou17
        textbox_daibangou(18) = TextBox_daibangou18
        textbox_daibangou(19) = TextBox_daibangou19
        textbox_daibangou(20) = TextBox_daibangou20
        For a As Integer = 1 To 20
            With textbox_daibangou(a)
                AddHandler .Enter, New EventHandler(AddressOf TextBox_daibangou_Enter)
                AddHandler .KeyPress, New KeyPressEventHandler(AddressOf TextBox_daibangou_KeyPress)
                AddHandler .Leave, New EventHandler(AddressOf TextBox_daibangou_Leave)
                AddHandler .DoubleClick, New EventHandler(AddressOf TextBox_daibangou_DoubleClick)
            End With
        Next a

        'コントロールkashidama値取得-------------------------------------------------------------
        ReDim textbox_kashidama(20)
        textbox_kashidama(1) = TextBox_kashidama1
        textbox_kashidama(2) = TextBox_kashidama2
        textbox_kashidama(3) = TextBox_kashidama3
        textbox_kashidama(4) = TextBox_kashidama4
        textbox_kashidama(5) = TextBox_kashidama5
        textbox_kashidama(6) = TextBox_kashidama6
        textbox_kashidama(7) = TextBox_kashidama7
        textbox_kashidama(8) = TextBox_kashidama8
        textbox_kashidama(9) = TextBox_kashidama9
        textbox_kashidama(10) = TextBox_kashidama10
        textbox_kashidama(11) = TextBox_kashidama11
        textbox_kashidama(12) = TextBox_kashidama12
        textbox_kashidama(13) = TextBox_kashidama13
        textbox_kashidama(14) = TextBox_kashidama14
        textbox_kashidama(15) = TextBox_kashidama15
        textbox_kashidama(16) = TextBox_kashidama16
        textbox_kashidama(17) = TextBox_kashidama17
        textbox_kashidama(18) = TextBox_kashidama18
        textbox_kashidama(19) = TextBox_kashidama19
        textbox_kashidama(20) = TextBox_kashidama20
        For a As Integer = 1 To 20
            With textbox_kashidama(a)
                AddHandler .Enter, New EventHandler(AddressOf TextBox_kashidama_Enter)
                AddHandler .KeyPress, New KeyPressEventHandler(AddressOf textbox_kashidama_keypress)
                AddHandler .Leave, New EventHandler(AddressOf textbox_kashidama_leave)
                AddHandler .DoubleClick, New EventHandler(AddressOf textbox_kashidama_doubleclick)
            End With
        Next a

        'コントロールsyushikubun値取得-------------------------------------------------------------
        ReDim textbox_syushikubun(20)
        ' VB identifiers are case-insensitive, so the lower-case spelling still refers to the row
        ' 1 control.
        textbox_syushikubun(1) = textbox_syushikubun1
        textbox_syushikubun(2) = TextBox_syushikubun2
        textbox_syushikubun(3) = TextBox_syushikubun3
        textbox_syushikubun(4) = TextBox_syushikubun4
        textbox_syushikubun(5) = TextBox_syushikubun5
        textbox_syushikubun(6) = TextBox_syushikubun6
        textbox_syushikubun(7) = TextBox_syushikubun7
        textbox_syushikubun(8) = TextBox_syushikubun8
        textbox_syushikubun(9) = TextBox_syushikubun9
        textbox_syushikubun(10) = TextBox_syushikubun10
        textbox_syushikubun(11) = TextBox_syushikubun11
        textbox_syushikubun(12) = TextBox_syushikubun12
        textbox_syushikubun(13) = TextBox_syushikubun13
        textbox_syushikubun(14) = TextBox_syushikubun14
        textbox_syushikubun(15) = TextBox_syushikubun15
        textbox_syushikubun(16) = TextBox_syushikubun16
        textbox_syushikubun(17) = TextBox_syushikubun17
        textbox_syushikubun(18) = TextBox_syushikubun18
        textbox_syushikubun(19) = TextBox_syushikubun19
        textbox_syushikubun(20) = TextBox_syushikubun20

        For a As Integer = 1 To 20
            With textbox_syushikubun(a)
                AddHandler .Enter, New EventHandler(AddressOf textbox_syushikubun_enter)
                AddHandler .KeyPress, New KeyPressEventHandler(AddressOf textbox_syushikubun_KeyPress)
                AddHandler .Leave, New EventHandler(AddressOf textbox_syushikubun_Leave)
                AddHandler .DoubleClick, New EventHandler(AddressOf textbox_syushikubun_doubleclick)
            End With
        Next a

        'コントロールmise値取得-------------------------------------------------------------
        ReDim textbox_mise(20)
        textbox_mise(1) = TextBox_mise1
        textbox_mise(2) = TextBox_mise2
        textbox_mise(3) = TextBox_mise3
        textbox_mise(4) = TextBox_mise4
        textbox_mise(5) = TextBox_mise5
        textbox_mise(6) = TextBox_mise6
        textbox_mise(7) = TextBox_mise7
        textbox_mise(8) = TextBox_mise8
        textbox_mise(9) = TextBox_mise9
        textbox_mise(10) = TextBox_mise10
        textbox_mise(11) = TextBox_mise11
        textbox_mise(12) = TextBox_mise12
        textbox_mise(13) = TextBox_mise13
        textbox_mise(14) = TextBox_mise14
        textbox_mise(15) = TextBox_mise15
        textbox_mise(16) = TextBox_mise16
        textbox_mise(17) = TextBox_mise17
        textbox_mise(18) = TextBox_mise18
        textbox_mise(19) = TextBox_mise19
        textbox_mise(20) = TextBox_mise20

        For a As Integer = 1 To 20
            With textbox_mise(a)
                AddHandler .Enter, New EventHandler(AddressOf textbox_mise_enter)
                AddHandler .KeyPress, New KeyPressEventHandler(AddressOf textbox_mise_KeyPress)
                AddHandler .Leave, New EventHandler(AddressOf textbox_mise_Leave)
                AddHandler .DoubleClick, New EventHandler(AddressOf textbox_mise_doubleclick)
            End With
        Next a

        'コントロールkisyu値取得-------------------------------------------------------------
        ReDim textbox_kisyu(20)
        textbox_kisyu(1) = TextBox_kisyu1
        textbox_kisyu(2) = TextBox_kisyu2
        textbox_kisyu(3) = TextBox_kisyu3
        textbox_kisyu(4) = TextBox_kisyu4
        textbox_kisyu(5) = TextBox_kisyu5
        textbox_kisyu(6) = TextBox_kisyu6
        textbox_kisyu(7) = TextBox_kisyu7
        textbox_kisyu(8) = TextBox_kisyu8
        textbox_kisyu(9) = TextBox_kisyu9
        textbox_kisyu(10) = TextBox_kisyu10
        textbox_kisyu(11) = TextBox_kisyu11
        textbox_kisyu(12) = TextBox_kisyu12
        textbox_kisyu(13) = TextBox_kisyu13
        textbox_kisyu(14) = TextBox_kisyu14
        textbox_kisyu(15) = TextBox_kisyu15
        textbox_kisyu(16) = TextBox_kisyu16
        textbox_kisyu(17) = TextBox_kisyu17
        textbox_kisyu(18) = TextBox_kisyu18
        textbox_kisyu(19) = TextBox_kisyu19
        textbox_kisyu(20) = TextBox_kisyu20

        For a As Integer = 1 To 20
            With textbox_kisyu(a)
                AddHandler .Enter, New EventHandler(AddressOf textbox_kisyu_Enter)
                AddHandler .KeyPress, New KeyPressEventHandler(AddressOf textbox_kisyu_KeyPress)
                AddHandler .Leave, New EventHandler(AddressOf textbox_kisyu_Leave)
                AddHandler .DoubleClick, New EventHandler(AddressOf textbox_kisyu_DoubleClick)
            End With
        Next a

        'コントロールkisyuKubun値取得-------------------------------------------------------------
        ReDim textbox_kisyukubun(20)
        textbox_kisyukubun(1) = TextBox_kisyukubun1
        textbox_kisyukubun(2) = TextBox_kisyukubun2
        textbox_kisyukubun(3) = TextBox_kisyukubun3
        textbox_kisyukubun(4) = TextBox_kisyukubun4
        textbox_kisyukubun(5) = TextBox_kisyukubun5
        textbox_kisyukubun(6) = TextBox_kisyukubun6
        textbox_kisyukubun(7) = TextBox_kisyukubun7
        textbox_kisyukubun(8) = TextBox_kisyukubun8
        textbox_kisyukubun(9) = TextBox_kisyukubun9
        textbox_kisyukubun(10) = TextBox_kisyukubun10
        textbox_kisyukubun(11) = TextBox_kisyukubun11
        textbox_kisyukubun(12) = TextBox_kisyukubun12
        textbox_kisyukubun(13) = TextBox_kisyukubun13
        textbox_kisyukubun(14) = TextBox_kisyukubun14
        textbox_kisyukubun(15) = TextBox_kisyukubun15
        textbox_kisyukubun(16) = TextBox_kisyukubun16
        textbox_kisyukubun(17) = TextBox_kisyukubun17
        textbox_kisyukubun(18) = TextBox_kisyukubun18
        textbox_kisyukubun(19) = TextBox_kisyukubun19
        textbox_kisyukubun(20) = TextBox_kisyukubun20

        ' This column and the syushi column get only Enter and Leave handlers, so typing or
        ' double-clicking in them runs no shared handler attached by this method.
        For a As Integer = 1 To 20
            With textbox_kisyukubun(a)
                AddHandler .Enter, New EventHandler(AddressOf TextBox_kisyukubun_Enter)
                AddHandler .Leave, New EventHandler(AddressOf TextBox_kisyukubun_leave)
            End With
        Next a

        'コントロールsyushutsu値取得-------------------------------------------------------------
        ReDim textbox_shisyutsu(20)
        textbox_shisyutsu(1) = TextBox_shisyutsu1
        textbox_shisyutsu(2) = TextBox_shisyutsu2
        textbox_shisyutsu(3) = TextBox_shisyutsu3
        textbox_shisyutsu(4) = TextBox_shisyutsu4
        textbox_shisyutsu(5) = TextBox_shisyutsu5
        textbox_shisyutsu(6) = TextBox_shisyutsu6
        textbox_shisyutsu(7) = TextBox_shisyutsu7
        textbox_shisyutsu(8) = TextBox_shisyutsu8
        textbox_shisyutsu(9) = TextBox_shisyutsu9
        textbox_shisyutsu(10) = TextBox_shisyutsu10
        textbox_shisyutsu(11) = TextBox_shisyutsu11
        textbox_shisyutsu(12) = TextBox_shisyutsu12
        textbox_shisyutsu(13) = TextBox_shisyutsu13
        textbox_shisyutsu(14) = TextBox_shisyutsu14
        textbox_shisyutsu(15) = TextBox_shisyutsu15
        textbox_shisyutsu(16) = TextBox_shisyutsu16
        textbox_shisyutsu(17) = TextBox_shisyutsu17
        textbox_shisyutsu(18) = TextBox_shisyutsu18
        textbox_shisyutsu(19) = TextBox_shisyutsu19
        textbox_shisyutsu(20) = TextBox_shisyutsu20
        ' textbox_shisyutsu and textbox_syunyu get Enter, KeyPress and Leave handlers but no
        ' DoubleClick handler.
        For a As Integer = 1 To 20
            With textbox_shisyutsu(a)
                AddHandler .Enter, New EventHandler(AddressOf TextBox_shisyutsu_Enter)
                AddHandler .KeyPress, New KeyPressEventHandler(AddressOf TextBox_shisyutsu_KeyPress)
                AddHandler .Leave, New EventHandler(AddressOf TextBox_shisyutsu_Leave)
            End With
        Next a

        'コントロールsyunyu値取得-------------------------------------------------------------
        ReDim textbox_syunyu(20)
        textbox_syunyu(1) = TextBox_syunyu1
        textbox_syunyu(2) = TextBox_syunyu2
        textbox_syunyu(3) = TextBox_syunyu3
        textbox_syunyu(4) = TextBox_syunyu4
        textbox_syunyu(5) = TextBox_syunyu5
        textbox_syunyu(6) = TextBox_syunyu6
        textbox_syunyu(7) = TextBox_syunyu7
        textbox_syunyu(8) = TextBox_syunyu8
        textbox_syunyu(9) = TextBox_syunyu9
        textbox_syunyu(10) = TextBox_syunyu10
        textbox_syunyu(11) = TextBox_syunyu11
        textbox_syunyu(12) = TextBox_syunyu12
        textbox_syunyu(13) = TextBox_syunyu13
        textbox_syunyu(14) = TextBox_syunyu14
        textbox_syunyu(15) = TextBox_syunyu15
        textbox_syunyu(16) = TextBox_syunyu16
        textbox_syunyu(17) = TextBox_syunyu17
        textbox_syunyu(18) = TextBox_syunyu18
        textbox_syunyu(19) = TextBox_syunyu19
        textbox_syunyu(20) = TextBox_syunyu20
        For a As Integer = 1 To 20
            With textbox_syunyu(a)
                AddHandler .Enter, New EventHandler(AddressOf TextBox_syunyu_Enter)
                AddHandler .KeyPress, New KeyPressEventHandler(AddressOf TextBox_syunyu_KeyPress)
                AddHandler .Leave, New EventHandler(AddressOf TextBox_syunyu_Leave)
            End With
        Next a

        'コントロールsyushi値取得-------------------------------------------------------------
        ReDim textbox_syushi(20)
        textbox_syushi(1) = TextBox_syushi1
        textbox_syushi(2) = TextBox_syushi2
        textbox_syushi(3) = TextBox_syushi3
        textbox_syushi(4) = TextBox_syushi4
        textbox_syushi(5) = TextBox_syushi5
        textbox_syushi(6) = TextBox_syushi6
        textbox_syushi(7) = TextBox_syushi7
        textbox_syushi(8) = TextBox_syushi8
        textbox_syushi(9) = TextBox_syushi9
        textbox_syushi(10) = TextBox_syushi10
        textbox_syushi(11) = TextBox_syushi11
        textbox_syushi(12) = TextBox_syushi12
        textbox_syushi(13) = TextBox_syushi13
        textbox_syushi(14) = TextBox_syushi14
        textbox_syushi(15) = TextBox_syushi15
        textbox_syushi(16) = TextBox_syushi16
        textbox_syushi(17) = TextBox_syushi17
        textbox_syushi(18) = TextBox_syushi18
        textbox_syushi(19) = TextBox_syushi19
        textbox_syushi(20) = TextBox_syushi20
        For a As Integer = 1 To 20
            With textbox_syushi(a)
                AddHandler .Enter, New EventHandler(AddressOf TextBox_syushi_Enter)
                AddHandler .Leave, New EventHandler(AddressOf TextBox_syushi_leave)
            End With
        Next a

        'コントロールkadoujikan_jikan値取得-------------------------------------------------------------
        ReDim textbox_kadoujikan_jikan(20)
        ' textbox_kadoujikan_jikan and textbox_kadoujikan_fun share row indices, so the pair of
        ' boxes for row n sits at index n in both arrays.
        textbox_kadoujikan_jikan(1) = TextBox_kadoujikan_jikan1
        textbox_kadoujikan_jikan(2) = TextBox_kadoujikan_jikan2
        textbox_kadoujikan_jikan(3) = TextBox_kadoujikan_jikan3
        textbox_kadoujikan_jikan(4) = TextBox_kadoujikan_jikan4
        textbox_kadoujikan_jikan(5) = TextBox_kadoujikan_jikan5
        textbox_kadoujikan_jikan(6) = TextBox_kadoujikan_jikan6
        textbox_kadoujikan_jikan(7) = TextBox_kadoujikan_jikan7
        textbox_kadoujikan_jikan(8) = TextBox_kadoujikan_jikan8
        textbox_kadoujikan_jikan(9) = TextBox_kadoujikan_jikan9
        textbox_kadoujikan_jikan(10) = TextBox_kadoujikan_jikan10
        textbox_kadoujikan_jikan(11) = TextBox_kadoujikan_jikan11
        textbox_kadoujikan_jikan(12) = TextBox_kadoujikan_jikan12
        textbox_kadoujikan_jikan(13) = TextBox_kadoujikan_jikan13
        textbox_kadoujikan_jikan(14) = TextBox_kadoujikan_jikan14
        textbox_kadoujikan_jikan(15) = TextBox_kadoujikan_jikan15
        textbox_kadoujikan_jikan(16) = TextBox_kadoujikan_jikan16
        textbox_kadoujikan_jikan(17) = TextBox_kadoujikan_jikan17
        textbox_kadoujikan_jikan(18) = TextBox_kadoujikan_jikan18
        textbox_kadoujikan_jikan(19) = TextBox_kadoujikan_jikan19
        textbox_kadoujikan_jikan(20) = TextBox_kadoujikan_jikan20
        For a As Integer = 1 To 20
            With textbox_kadoujikan_jikan(a)
                AddHandler .Enter, New EventHandler(AddressOf TextBox_kadoujikan_jikan_Enter)
                AddHandler .KeyPress, New KeyPressEventHandler(AddressOf TextBox_kadoujikan_jikan_KeyPress)
                AddHandler .Leave, New EventHandler(AddressOf TextBox_kadoujikan_jikan_Leave)
                AddHandler .DoubleClick, New EventHandler(AddressOf TextBox_kadoujikan_jikan_DoubleClick)
            End With
        Next a

        'コントロールkadoujikan_fun値取得-------------------------------------------------------------
        ReDim textbox_kadoujikan_fun(20)
        textbox_kadoujikan_fun(1) = TextBox_kadoujikan_fun1
        textbox_kadoujikan_fun(2) = TextBox_kadoujikan_fun2
        textbox_kadoujikan_fun(3) = TextBox_kadoujikan_fun3
        textbox_kadoujikan_fun(4) = TextBox_kadoujikan_fun4
        textbox_kadoujikan_fun(5) = TextBox_kadoujikan_fun5
        textbox_kadoujikan_fun(6) = TextBox_kadoujikan_fun6
        textbox_kadoujikan_fun(7) = TextBox_kadoujikan_fun7
        textbox_kadoujikan_fun(8) = TextBox_kadoujikan_fun8
        textbox_kadoujikan_fun(9) = TextBox_kadoujikan_fun9
        textbox_kadoujikan_fun(10) = TextBox_kadoujikan_fun10
        textbox_kadoujikan_fun(11) = TextBox_kadoujikan_fun11
        textbox_kadoujikan_fun(12) = TextBox_kadoujikan_fun12
        textbox_kadoujikan_fun(13) = TextBox_kadoujikan_fun13
        textbox_kadoujikan_fun(14) = TextBox_kadoujikan_fun14
        textbox_kadoujikan_fun(15) = TextBox_kadoujikan_fun15
        textbox_kadoujikan_fun(16) = TextBox_kadoujikan_fun16
        textbox_kadoujikan_fun(17) = TextBox_kadoujikan_fun17
        textbox_kadoujikan_fun(18) = TextBox_kadoujikan_fun18
        textbox_kadoujikan_fun(19) = TextBox_kadoujikan_fun19
        textbox_kadoujikan_fun(20) = TextBox_kadoujikan_fun20
        For a As Integer = 1 To 20
            With textbox_kadoujikan_fun(a)
                AddHandler .Enter, New EventHandler(AddressOf TextBox_kadoujikan_fun_Enter)
                AddHandler .KeyPress, New KeyPressEventHandler(AddressOf TextBox_kadoujikan_fun_KeyPress)
                AddHandler .Leave, New EventHandler(AddressOf TextBox_kadoujikan_fun_Leave)
                AddHandler .DoubleClick, New EventHandler(AddressOf TextBox_kadoujikan_fun_DoubleClick)
            End With
        Next a

        'コントロールbikou_小区分値取得-------------------------------------------------------------
        ReDim textbox_bikou(20)
        textbox_bikou(1) = TextBox_bikou1
        textbox_bikou(2) = TextBox_bikou2
        textbox_bikou(3) = TextBox_bikou3
        textbox_bikou(4) = TextBox_bikou4
        textbox_bikou(5) = TextBox_bikou5
        textbox_bikou(6) = TextBox_bikou6
        textbox_bikou(7) = TextBox_bikou7
        textbox_bikou(8) = TextBox_bikou8
        textbox_bikou(9) = TextBox_bikou9
        textbox_bikou(10) = TextBox_bikou10
        textbox_bikou(11) = TextBox_bikou11
        textbox_bikou(12) = TextBox_bikou12
        textbox_bikou(13) = TextBox_bikou13
        textbox_bikou(14) = TextBox_bikou14
        textbox_bikou(15) = TextBox_bikou15
        textbox_bikou(16) = TextBox_bikou16
        textbox_bikou(17) = TextBox_bikou17
        textbox_bikou(18) = TextBox_bikou18
        textbox_bikou(19) = TextBox_bikou19
        textbox_bikou(20) = TextBox_bikou20
        For a As Integer = 1 To 20
            With textbox_bikou(a)
                AddHandler .Enter, New EventHandler(AddressOf TextBox_bikou_Enter)
                AddHandler .KeyPress, New KeyPressEventHandler(AddressOf TextBox_bikou_KeyPress)
                AddHandler .Leave, New EventHandler(AddressOf TextBox_bikou_Leave)
                AddHandler .DoubleClick, New EventHandler(AddressOf TextBox_bikou_DoubleClick)
            End With
        Next a

        'コントロールｙ値取得-------------------------------------------------------------
        ReDim picturebox_haibi(20)
        ' The picture boxes are only collected for row-indexed access, and no handlers are
        ' attached to them here.
        picturebox_haibi(1) = PictureBox_haibi1
        picturebox_haibi(2) = PictureBox_haibi2
        picturebox_haibi(3) = PictureBox_haibi3
        picturebox_haibi(4) = PictureBox_haibi4
        picturebox_haibi(5) = PictureBox_haibi5
        picturebox_haibi(6) = PictureBox_haibi6
        picturebox_haibi(7) = PictureBox_haibi7
        picturebox_haibi(8) = PictureBox_haibi8
        picturebox_haibi(9) = PictureBox_haibi9
        picturebox_haibi(10) = PictureBox_haibi10
        picturebox_haibi(11) = PictureBox_haibi11
        picturebox_haibi(12) = PictureBox_haibi12
        picturebox_haibi(13) = PictureBox_haibi13
        picturebox_haibi(14) = PictureBox_haibi14
        picturebox_haibi(15) = PictureBox_haibi15
        picturebox_haibi(16) = PictureBox_haibi16
        picturebox_haibi(17) = PictureBox_haibi17
        picturebox_haibi(18) = PictureBox_haibi18
        picturebox_haibi(19) = PictureBox_haibi19
        picturebox_haibi(20) = PictureBox_haibi20
    End Sub

	''' <summary>
	''' Sets flg to 1 if any byte of moji lies outside 48 to 57, the ASCII codes for '0' to '9'. It
	''' never sets flg back to 0, so the caller must clear it before the call, and an empty string
	''' leaves flg unchanged. For example, "12a" fails on byte 97 and sets flg to 1, while "120"
	''' leaves flg as it was.
	''' </summary>
	Public Sub suji_check(ByRef moji As String, ByRef flg As Integer)
		'＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝
		'数字チェック
		'＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝
		Dim yomi_byte() As Byte
		Dim yomi_len As Integer
		
		' The test works on the bytes from enc_byte, while the loop bound comes from enc_len, so
		' the loop needs enc_byte to return at least enc_len bytes.
		yomi_byte = enc_byte(moji)
		yomi_len = enc_len(moji)
		For y_kensaku_dou As Integer = 0 To yomi_len - 1
			If yomi_byte(y_kensaku_dou) < 48 Or yomi_byte(y_kensaku_dou) > 57 Then
				' Setting the loop variable to its last value makes Next step past the limit,
				' which ends the scan after the first bad byte. flg is already set, so the
				' remaining bytes do not need checking.
				y_kensaku_dou = yomi_len - 1
				flg = 1 'エラー
			End If
		Next y_kensaku_dou
	End Sub
	''' <summary>
	''' Follows the same rules as suji_check: flg is only ever raised to 1, and the caller clears it
	''' first. It also accepts byte 46, the ASCII '.', provided the point appears at most once. For
	''' example, "3.14" passes, "3.1.4" fails because it holds two points, and "3,14" fails on the
	''' comma. "." and "5." also pass, because digits are not required on either side of the point.
	''' </summary>
	Public Sub suji_check_syousu(ByRef moji As String, ByRef flg As Integer)
		'＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝
		'数字チェック
		'＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝
		Dim yomi_byte() As Byte
		Dim yomi_len As Integer
		Dim syousu_cnt As Integer
		
		yomi_byte = enc_byte(moji)
		yomi_len = enc_len(moji)
		For y_kensaku_dou As Integer = 0 To yomi_len - 1
			' A byte fails only when it is neither '.' nor a digit. The AndAlso keeps the point
			' out of the digit-range test.
			If yomi_byte(y_kensaku_dou) <> 46 AndAlso (yomi_byte(y_kensaku_dou) < 48 Or yomi_byte(y_kensaku_dou) > 57) Then
				y_kensaku_dou = yomi_len - 1
				flg = 1 'エラー
			End If
		Next y_kensaku_dou
		
		' The point count rescans the whole string on its own, so it stays correct even when the
		' first loop stopped early.
		syousu_cnt = 0
		For y_kensaku_dou As Integer = 0 To yomi_len - 1
			If yomi_byte(y_kensaku_dou) = 46 Then
				syousu_cnt = syousu_cnt + 1
			End If
		Next y_kensaku_dou
		
		' Two or more points make the value invalid, even when every byte passed the character
		' test.
		If syousu_cnt > 1 Then
			flg = 1
		End If
	End Sub
	
	'KeyDownイベントで Delete キーが押されていたら
	'イベントをキャンセルする
	Public Sub delete_cancel(ByRef e As KeyEventArgs)
		'Deleteキーが押されたときは、イベントをキャンセルする
		If e.KeyCode = Keys.Delete Then
			' Marking the key handled stops the control's default processing of Delete, and every
			' other key passes through untouched.
			e.Handled = True
		End If
	End Sub
	
	'KeyPressイベントで Enter キーが押されていたら
	'イベントをキャンセルする
	Public Sub enter_cancel(ByRef e As System.Windows.Forms.KeyPressEventArgs)
		'Enterキーが押されたときは、イベントをキャンセルする
		If e.KeyChar = ControlChars.Cr Then
			' ControlChars.Cr is the carriage return that KeyPress reports for the Enter key.
			' Marking it handled keeps the box from acting on it, and every other character is
			' left alone.
			e.Handled = True
		End If
	End Sub
	
	'KeyPressイベントで、上下のキーだった場合、入力不可をとする
	Public Sub up_down_cancel(ByRef e As System.Windows.Forms.KeyPressEventArgs)
		'数字の場合移動キーだった時をのぞいて、イベントをキャンセルする
		If e.KeyChar = "&"c Or e.KeyChar = "("c Then
		Else
			' The test is inverted: only '&' and '(' get through, and they share the codes 38 and
			' 40 with Keys.Up and Keys.Down. Every other character, including digits and
			' Backspace, is cancelled, so a box that uses this accepts no ordinary typing.
			e.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Rebuilds the list from scratch, scanning rows 1 to syushi_kensu_max and skipping any row
	''' whose column 2 is nonzero under Val or whose column 10 is empty. daibangou2_cnt holds the
	''' number of distinct values, and entries start at index 1. Entries above the new count from an
	''' earlier run are not cleared, so code reading table_daibangou2 must stop at daibangou2_cnt.
	''' </summary>
	Public Sub daibangou_set()
		'全取引から大番号を抜き出し、コンボボックスに設定する
		Dim daibangou_base As Integer
		Dim daibangou_ari As Integer
		
		' daibangou_base marks that nothing has been stored yet. The first qualifying row is
		' stored directly, and the duplicate search right after it then finds that value, so it
		' still ends up in the list only once.
		daibangou_base = 1
		daibangou2_cnt = 0
		
		' Val turns an empty or non-numeric column 2 into 0, so such rows count as not cancelled
		' and are included.
		For uriage_tuki As Integer = 1 To syushi_kensu_max
			'取消されておらず、大番号が入っているものならば
			If Val(table_syushi(uriage_tuki, 2)) = 0 Then
				If table_syushi(uriage_tuki, 10) <> "" Then
					'一番目は無条件でセット
					If daibangou_base = 1 Then
						daibangou2_cnt = 1
						table_daibangou2(daibangou2_cnt) = table_syushi(uriage_tuki, 10)
						daibangou_base = 0
					End If
					'同じ番号がすでに入っているか検索し
					daibangou_ari = 0
					' This is a linear search over the values collected so far, so the whole scan
					' costs the number of rows times the number of distinct values.
					For syunyu_dou As Integer = 1 To daibangou2_cnt
						If table_daibangou2(syunyu_dou) = table_syushi(uriage_tuki, 10) Then
							daibangou_ari = 1
						End If
					Next syunyu_dou
					
					If daibangou_ari = 0 Then
						daibangou2_cnt = daibangou2_cnt + 1
						table_daibangou2(daibangou2_cnt) = table_syushi(uriage_tuki, 10)
					End If
				End If
			End If
			
		Next uriage_tuki
		
		'ソート
		Dim sort_buff() As Object
		' If nothing was found, daibangou2_cnt is 0 and this ReDim makes a zero-length array, so
		' the sort and both copy loops do nothing.
		ReDim sort_buff(daibangou2_cnt - 1)
		For sort_dou As Integer = 0 To daibangou2_cnt - 1
			sort_buff(sort_dou) = table_daibangou2(sort_dou + 1)
		Next sort_dou
		' Array.Sort on an Object array uses each element's own comparison. When the values are
		' strings this is text order, not numeric order, so "9", "10" and "2" come out as "10",
		' "2", "9".
		System.Array.Sort(sort_buff)
		'戻し
		For sort_dou As Integer = 0 To daibangou2_cnt - 1
			' Copying back shifts from the 0-based buffer into the 1-based table. Option Strict
			' Off lets the Object elements be assigned without an explicit cast.
			table_daibangou2(sort_dou + 1) = sort_buff(sort_dou)
		Next sort_dou
	End Sub
	
	''' <summary>
	''' Shows the default instance held by My.Forms, so repeated calls reuse one syushi_touroku
	''' window while it is open instead of creating copies. Show returns at once and does not wait
	''' for that form to close.
	''' </summary>
	Private Sub syushi_touroku_show()
		My.Forms.syushi_touroku.Show()
	End Sub
	
	''' <summary>
	''' Stores the row number of the number box that just gained focus in line_y. The value is kept
	''' at class level, so it can still be read after this handler returns. The handlers for rows 2
	''' to 11 below follow the same pattern, each with its own number.
	''' </summary>
	Private Sub textbox_bangou1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_bangou1.Enter
		line_y = 1
	End Sub
	
	Private Sub textbox_bangou2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_bangou2.Enter
		line_y = 2
	End Sub
	
	Private Sub textbox_bangou3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_bangou3.Enter
		line_y = 3
	End Sub
	
	Private Sub textbox_bangou4_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_bangou4.Enter
		line_y = 4
	End Sub
	
	Private Sub textbox_bangou5_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_bangou5.Enter
		line_y = 5
	End Sub
	
	Private Sub textbox_bangou6_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_bangou6.Enter
		line_y = 6
	End Sub
	
	Private Sub textbox_bangou7_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_bangou7.Enter
		line_y = 7
	End Sub
	
	Private Sub textbox_bangou8_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_bangou8.Enter
		line_y = 8
	End Sub
	
	Private Sub textbox_bangou9_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_bangou9.Enter
		line_y = 9
	End Sub
	
	Private Sub textbox_bangou10_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_bangou10.Enter
		line_y = 10
	End Sub
	
	Private Sub textbox_bangou11_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_bangou11.Enter
		' As in the other rows, the number is hard-coded, so it must match this box's slot in
		' textbox_bangou for row-indexed lookups to land on the same row.
		line_y = 11
	End Sub
	
End Class
