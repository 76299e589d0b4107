' Drives the 収支一覧 screen the way a user would, checking listed record numbers, columns and totals
' against four hand-written records. StartWithRecords builds a fresh program, writes the records
' field by field through the Columns map, lets 収支入力 mark and count them, and opens the list with
' Button_ruikei_hyouji. Pick-lists and calendars are answered inside Choose by registering an
' action with Ui.WhenShown before Enter opens them; date ranges are often set straight on the
' start_ and end_ fields instead. Hidden reads private fields by reflection for the graph and その他
' views.
Imports System.Reflection
Imports pachinko.My

''' <summary>
''' 収支一覧 (syushi_ichiran) with its calendars and pick-lists. The records are set into
''' syushi_nyuryoku.table_syushi the way 収支入力's grid stores them (1 番号, 3-5 日付, 7 収支区分,
''' 8 店, 9 機種, 10 台番号, 15/16 時間/分, 17 投資, 18 回収, 19 貸玉 "0.000", 31 備考), and the grid's
''' own yukou_gyoucheck marks them complete.
''' </summary>
Public Class IchiranTests
    ' 2025-03-01 is a Saturday, so day d of March 2025 sits in calendar cell d + 6.
    Private Shared ReadOnly Records As String()() = {
        New String() {"2025", "03", "01", "1", "1", "1", "101", "2", "", "10000", "15000", "4.000", ""},
        New String() {"2025", "03", "03", "1", "2", "2", "202", "", "", "20000", "8000", "20.000", ""},
        New String() {"2025", "03", "03", "1", "1", "2", "303", "", "", "5000", "9000", "20.000", ""},
        New String() {"2025", "03", "05", "2", "2", "1", "101", "", "", "3000", "7000", "4.000", "memo4"}}
    ''' <summary>
    ''' Field c of every Records row goes to table_syushi column Columns(c), so the two arrays must
    ''' keep the same order and length.
    ''' </summary>
    Private Shared ReadOnly Columns As Integer() = {3, 4, 5, 7, 8, 9, 10, 15, 16, 17, 18, 19, 31}

    ''' <summary>Fresh program with ShopA/ShopB, MachX (パチンコ)/MachY (スロット) and the four records.</summary>
    Private Shared Function StartWithRecords() As syushi_ichiran
        Ui.Start()
        With Ui.Forms.syushi_nyuryoku
            For n = 1 To 2
                ' ChrW(64 + n) and ChrW(87 + n) give ShopA/ShopB and MachX/MachY; machine n gets
                ' 機種区分 n.
                .table_mise(n, 2) = "Shop" & ChrW(64 + n) : .table_mise(n, 54) = "0"
                .table_kisyu(n, 2) = "Mach" & ChrW(87 + n) : .table_kisyu(n, 54) = "0" : .table_kisyu(n, 55) = n.ToString()
            Next
            For i = 0 To Records.Length - 1
                For c = 0 To Columns.Length - 1
                    .table_syushi(i + 1, Columns(c)) = Records(i)(c)
                Next
            Next
            ' yukou_gyoucheck runs before syushi_kensu_set so the count includes the four rows it
            ' marks complete, and both come before the list is opened.
            .yukou_gyoucheck()
            .syushi_kensu_set()
            .Button_ruikei_hyouji.PerformClick()
        End With
        Return Ui.Forms.syushi_ichiran
    End Function

    ''' <summary>A click on a row of a pick-list or calendar: the row gets focus, then the click.</summary>
    Private Shared Sub Pick(row As TextBox)
        ' Enter before Click, as a real click gives focus first; a picker such as
        ' youbibetsu_syukei_kashidama reads the row its Enter handler recorded.
        Ui.Raise(row, "OnEnter", EventArgs.Empty)
        Ui.Raise(row, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Opens the pick-list behind the box with Enter and clicks the given row in it.</summary>
    Private Shared Sub Choose(Of T As Form)(box As TextBox, row As Func(Of T, TextBox), Optional look As Action(Of T) = Nothing)
        Ui.WhenShown(Of T)(Sub(p)
                               If look IsNot Nothing Then look(p)
                               Pick(row(p))
                               ' A blank row keeps the list open; close it so a failing test does not hang.
                               If p.Visible Then p.Close()
                           End Sub)
        ' PressEnter on the filter box opens the pick-list, which the registered action then
        ' answers.
        Ui.PressEnter(box)
    End Sub

    ''' <summary>The 番号 column of the shown rows, e.g. "1,2,3,4".</summary>
    Private Shared Function Listed(f As syushi_ichiran) As String
        Dim shown As New List(Of String)
        For i = 1 To 20
            ' Find with True also searches nested containers, and (0) throws if a row box is
            ' missing.
            Dim t = f.Controls.Find("TextBox_bangou" & i, True)(0).Text
            If t <> "" Then shown.Add(t)
        Next
        Return String.Join(",", shown)
    End Function

    Private Shared Function Column(f As syushi_ichiran, name As String, Optional rows As Integer = 4) As String
        Dim values As New List(Of String)
        For i = 1 To rows
            values.Add(f.Controls.Find(name & i, True)(0).Text)
        Next
        ' Rows are joined with single spaces, so a blank row leaves a trailing or doubled space.
        Return String.Join(" ", values)
    End Function

    Private Shared Function Hidden(Of T)(f As syushi_ichiran, name As String) As T
        ' NonPublic Or Instance reaches private fields such as textbox_jikyu; an unknown name
        ' makes GetField return Nothing and the call throws.
        Return DirectCast(GetType(syushi_ichiran).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), T)
    End Function

    <Fact>
    Public Sub List_between_first_and_last_record_with_running_balance_and_rate_pick_list()
        Ui.Run(Sub()
                   Dim f = StartWithRecords()
                   ' Button_saisyou and Button_saidai take the first and last record dates,
                   ' 2025-03-01 and 2025-03-05.
                   Ui.Answer(Of syushi_ichiran_start_hiduke)("Button_saisyou")
                   Ui.PressEnter(f.TextBox_start_hiduke)
                   Ui.Answer(Of syushi_ichiran_end_hiduke)("Button_saidai")
                   Ui.PressEnter(f.TextBox_end_hiduke)
                   Assert.StartsWith("2025-03-01", f.TextBox_start_hiduke.Text)
                   Assert.StartsWith("2025-03-05", f.TextBox_end_hiduke.Text)

                   f.Button_syushi.PerformClick()
                   Assert.Equal("4", f.Label_taisyoukensu2.Text)
                   Assert.Equal("1,2,3,4", Listed(f))
                   Assert.StartsWith("2025-03-05", f.TextBox_hiduke4.Text)
                   Assert.Equal("ShopA ShopB ShopA ShopB", Column(f, "TextBox_mise"))
                   ' Record 4 is 貯玉, shown in yen at its rate: 3,000 × 4 = 12,000 out and 7,000 ×
                   ' 4 = 28,000 in.
                   Assert.Equal("10,000 20,000 5,000 12,000", Column(f, "TextBox_shisyutsu"))
                   ' Running balance: 5,000, then -12,000 gives -7,000, +4,000 gives -3,000,
                   ' +16,000 gives 13,000.
                   Assert.Equal("5,000 -7,000 -3,000 13,000", Column(f, "TextBox_ruikeisyushi"))
                   ' Totals: 10,000 + 20,000 + 5,000 + 12,000 = 47,000 out, 15,000 + 8,000 + 9,000
                   ' + 28,000 = 60,000 in, 13,000 balance.
                   Assert.Equal("47,000 60,000 13,000 13,000", String.Join(" ", f.TextBox_shisyutsu_goukei.Text, f.TextBox_syunyu_goukei.Text, f.TextBox_syushi_goukei.Text, f.TextBox_ruikeisyushi_goukei.Text))

                   ' 貸玉: 全件 first, then the rates of the records; 20.000 narrows, 全件 brings all back.
                   Dim offered As String = Nothing
                   Choose(Of syushi_ichiran_kashidama)(f.TextBox_kashidama, Function(p) p.TextBox_kashidama3,
                                                       Sub(p) offered = String.Join(" ", p.TextBox_kashidama1.Text, p.TextBox_kashidama2.Text, p.TextBox_kashidama3.Text, p.TextBox_kashidama4.Text))
                   ' Each rate is offered once after 全件 although two records share 20.000, and row
                   ' 4 is blank.
                   Assert.Equal("全件 4.000 20.000 ", offered)
                   Assert.Equal("20.000", f.TextBox_kashidama.Text)
                   f.Button_syushi.PerformClick()
                   ' Rate 20.000 keeps records 2 and 3, and the running balance starts again from
                   ' 0: -12,000, then -8,000.
                   Assert.Equal("2,3", Listed(f))
                   Assert.Equal("-12,000 -8,000", Column(f, "TextBox_ruikeisyushi", 2))
                   ' Scrolling to 0 puts 全件 back in row 1 before it is picked.
                   Choose(Of syushi_ichiran_kashidama)(f.TextBox_kashidama, Function(p) p.TextBox_kashidama1,
                                                       Sub(p) p.VScrollBar_kensu.Value = 0)
                   Assert.Equal("全件", f.TextBox_kashidama.Text)
                   f.Button_syushi.PerformClick()
                   Assert.Equal("1,2,3,4", Listed(f))
               End Sub)
    End Sub

    <Fact>
    Public Sub Each_pick_list_narrows_the_list_and_closing_hands_the_filter_back()
        Ui.Run(Sub()
                   Dim f = StartWithRecords()
                   f.start_nen = 2025 : f.start_tsuki = 3 : f.start_hi = 1
                   f.end_nen = 2025 : f.end_tsuki = 3 : f.end_hi = 31

                   ' Row 3 is ShopB, records 2 and 4, whose running total is -12,000 + 16,000 =
                   ' 4,000.
                   Choose(Of syushi_ichiran_mise)(f.TextBox_mise0, Function(p) p.TextBox_mise3)
                   f.Button_syushi.PerformClick()
                   Assert.Equal("ShopB", f.TextBox_mise0.Text)
                   Assert.Equal("2,4", Listed(f))
                   Assert.Equal("4,000", f.TextBox_ruikeisyushi_goukei.Text)
                   ' Filters are cleared through their number fields, 0 meaning no filter, so each
                   ' check below starts from all four records.
                   f.mise_bangou = 0

                   ' Row 3 is MachY, machine 2: records 2 and 3.
                   Choose(Of syushi_ichiran_kisyu)(f.TextBox_kisyu0, Function(p) p.TextBox_kisyu3)
                   f.Button_syushi.PerformClick()
                   Assert.Equal("MachY", f.TextBox_kisyu0.Text)
                   Assert.Equal("2,3", Listed(f))
                   f.kisyu_bangou = 0

                   ' Row 2 is the type of MachX, so records 1 and 4 on machine 1 remain.
                   Choose(Of syushi_ichiran_kisyukubun)(f.TextBox_kisyukubun0, Function(p) p.TextBox_kisyukubun2)
                   f.Button_syushi.PerformClick()
                   Assert.Equal("1,4", Listed(f))
                   f.kisyukubun_bangou = 0

                   ' Row 3 is 収支区分 2, 貯玉, held only by record 4.
                   Choose(Of syushi_ichiran_syushikubun)(f.TextBox_syushikubun0, Function(p) p.TextBox_syushikubun3)
                   f.Button_syushi.PerformClick()
                   Assert.Equal("4", Listed(f))
                   f.syushikubun_bangou = 0

                   ' Row 2 is 台番号 101, records 1 and 4; this filter is left set for the reopening
                   ' below.
                   Choose(Of syushi_ichiran_daibangou)(f.TextBox_daibangou0, Function(p) p.TextBox_daibangou2)
                   f.Button_syushi.PerformClick()
                   Assert.Equal("101", f.TextBox_daibangou0.Text)
                   Assert.Equal("1,4", Listed(f))

                   ' 終了 hands the filters to 収支入力, and the list opens with them again.
                   f.Button_syuryou.PerformClick()
                   Assert.True(Ui.Forms.syushi_nyuryoku.Visible)
                   ' The list reopened from 収支入力 still shows and applies the 101 filter.
                   Ui.Forms.syushi_nyuryoku.Button_ruikei_hyouji.PerformClick()
                   f = Ui.Forms.syushi_ichiran
                   f.Button_syushi.PerformClick()
                   Assert.Equal("101", f.TextBox_daibangou0.Text)
                   Assert.Equal("1,4", Listed(f))
               End Sub)
    End Sub

    <Fact>
    Public Sub Without_genkinkansan_cash_is_divided_by_the_rate_and_chodama_stays()
        Ui.Run(Sub()
                   Dim f = StartWithRecords()
                   f.start_nen = 2025 : f.start_tsuki = 3 : f.start_hi = 1
                   f.end_nen = 2025 : f.end_tsuki = 3 : f.end_hi = 31
                   ' Unchecked, cash is divided by its rate and 貯玉 stays in balls: 10,000 / 4 =
                   ' 2,500, 20,000 / 20 = 1,000, 5,000 / 20 = 250, 貯玉 3,000.
                   f.CheckBox_genkinkansan.Checked = False
                   f.Button_syushi.PerformClick()
                   Assert.Equal("2,500 1,000 250 3,000", Column(f, "TextBox_shisyutsu"))
                   ' Balances: 3,750 - 2,500 = 1,250, 400 - 1,000 = -600, 450 - 250 = 200, 7,000 -
                   ' 3,000 = 4,000, running to 4,850.
                   Assert.Equal("1,250 650 850 4,850", Column(f, "TextBox_ruikeisyushi"))
                   Assert.Equal("4,850", f.TextBox_syushi_goukei.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Start_after_end_shows_the_message_and_an_empty_range_lists_nothing()
        Ui.Run(Sub()
                   Dim f = StartWithRecords()
                   Ui.Answer(Of syushi_ichiran_start_hiduke)("Button_saisyou")
                   Ui.PressEnter(f.TextBox_start_hiduke)
                   Ui.Answer(Of syushi_ichiran_end_hiduke)("Button_saidai")
                   Ui.PressEnter(f.TextBox_end_hiduke)
                   f.Button_syushi.PerformClick()

                   ' Start 2025-03-10 after end 2025-03-05.
                   Choose(Of syushi_ichiran_start_hiduke)(f.TextBox_start_hiduke, Function(p) p.TextBox_hiduke_hi16)
                   Assert.StartsWith("2025-03-10", f.TextBox_start_hiduke.Text)
                   Ui.Answer(Of msgbox_okonly)("Button_kakunin")
                   f.Button_syushi.PerformClick()
                   ' The refused range leaves the earlier list and its count of 4 untouched.
                   Assert.Equal(Resources.hiduke_daisyouhikaku_check_msg, Ui.Forms.syushi_nyuryoku.msgbox_msg)
                   Assert.Equal("4", f.Label_taisyoukensu2.Text)
                   Assert.Equal("1,2,3,4", Listed(f))

                   ' 2025-03-10 to 2025-03-31 holds no record.
                   Choose(Of syushi_ichiran_end_hiduke)(f.TextBox_end_hiduke, Function(p) p.TextBox_hiduke_hi37)
                   Ui.Answer(Of msgbox_okonly)("Button_kakunin")
                   f.Button_syushi.PerformClick()
                   ' An empty range shows the zero-count message, empties the list and sets the
                   ' balance total to 0.
                   Assert.Equal("対象の収支データは件数0件です。", Ui.Forms.syushi_nyuryoku.msgbox_msg)
                   Assert.Equal("0", f.Label_taisyoukensu2.Text)
                   Assert.Equal("", Listed(f))
                   Assert.Equal("0", f.TextBox_syushi_goukei.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Graph_and_sonota_views_show_their_own_columns()
        Ui.Run(Sub()
                   Dim f = StartWithRecords()
                   f.start_nen = 2025 : f.start_tsuki = 3 : f.start_hi = 1
                   f.end_nen = 2025 : f.end_tsuki = 3 : f.end_hi = 31

                   ' The graph view shows the 換金 picture box and hides the 支出 column, but the 番号
                   ' rows stay filled.
                   f.Button_graph.PerformClick()
                   Assert.True(Hidden(Of PictureBox)(f, "picturebox_graph_kankin").Visible)
                   Assert.False(f.TextBox_shisyutsu1.Visible)
                   Assert.Equal("1,2,3,4", Listed(f))

                   f.Button_sonota.PerformClick()
                   Assert.False(Hidden(Of PictureBox)(f, "picturebox_graph_kankin").Visible)
                   Assert.False(f.TextBox_ruikeisyushi1.Visible)
                   ' cell reads the Text of box i in a private TextBox array, whose index 1 is row
                   ' 1.
                   Dim cell = Function(name As String, i As Integer) Hidden(Of TextBox())(f, name)(i).Text
                   Assert.True(Hidden(Of TextBox())(f, "textbox_jikyu")(1).Visible)
                   ' 時給 is 収支 over minutes times 60: 5,000 over 120 minutes is 2,500; no minutes gives 0.
                   Assert.Equal("4.000 2 2,500 15", String.Join(" ", cell("textbox_meisai_kashidama", 1), cell("textbox_kadoujikan_jikan", 1), cell("textbox_jikyu", 1), cell("textbox_warisu", 1)))
                   Assert.Equal("0", cell("textbox_jikyu", 2))
                   Assert.Equal("memo4", cell("textbox_bikou", 4))
                   ' Totals: 13,000 over the only 120 played minutes gives 6,500; 60,000 / 47,000
                   ' × 10 ≈ 12.8 gives 13.
                   Assert.Equal("6,500 13", Hidden(Of TextBox)(f, "textbox_jikyu_goukei").Text & " " & Hidden(Of TextBox)(f, "textbox_warisu_goukei").Text)

                   ' Back in the 収支 view the running column returns and the その他 boxes hide again.
                   f.Button_syushi.PerformClick()
                   Assert.True(f.TextBox_ruikeisyushi1.Visible)
                   Assert.False(Hidden(Of TextBox())(f, "textbox_jikyu")(1).Visible)
                   Assert.Equal("13,000", f.TextBox_ruikeisyushi_goukei.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Rate_pick_list_finds_rates_past_an_inserted_blank_row()
        Ui.Run(Sub()
                   Ui.Start()
                   With Ui.Forms.syushi_nyuryoku
                       For i = 0 To Records.Length - 1
                           For c = 0 To Columns.Length - 1
                               .table_syushi(i + 1, Columns(c)) = Records(i)(c)
                           Next
                       Next
                       .table_mise(1, 2) = "ShopA" : .table_mise(1, 54) = "0"
                       .table_mise(2, 2) = "ShopB" : .table_mise(2, 54) = "0"
                       ' With record 4 at 1.000 the offered rates come out ascending, not in
                       ' record order.
                       .table_syushi(4, 19) = "1.000"
                       .yukou_gyoucheck()
                       ' 行挿入 on row 1 moves the four records to rows 2 to 5.
                       .Button_gyousounyu.PerformClick()
                       ' The count stays 4: the inserted blank row is not counted.
                       Assert.Equal("4", .Label_syushikensu2.Text)
                       .Button_ruikei_hyouji.PerformClick()
                   End With
                   Dim f = Ui.Forms.syushi_ichiran
                   Dim offered As String = Nothing
                   Choose(Of syushi_ichiran_kashidama)(f.TextBox_kashidama, Function(p) p.TextBox_kashidama2,
                                                       Sub(p) offered = String.Join(" ", p.TextBox_kashidama1.Text, p.TextBox_kashidama2.Text, p.TextBox_kashidama3.Text, p.TextBox_kashidama4.Text))
                   ' 1.000 from the record now in row 5 is offered although row 1 is blank.
                   Assert.Equal("全件 1.000 4.000 20.000", offered)
                   Assert.Equal("1.000", f.TextBox_kashidama.Text)
               End Sub)
    End Sub
End Class
