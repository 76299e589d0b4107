' Checks the syushi_syukei totals screen. Shops, machines and records are written straight into
' syushi_nyuryoku's tables, the screen is opened from the input form, and its result rows, totals,
' count label and graph are read. For pick-lists and calendars, each test first registers a
' Ui.WhenShown callback that clicks inside the window, then raises the event that opens it.
' Message boxes are answered ahead with Ui.Answer. Row and Goukei join the visible boxes with "|"
' so a whole row compares in one assertion.
Imports System.Drawing

''' <summary>
''' 収支集計 (syushi_syukei) with its calendars and pick-lists. Shops and machines are put into
''' table_mise and table_kisyu, and records into table_syushi, the way 店登録, 機種登録 and the
''' grid of 収支入力 store them (row flag "0" for a complete row, rate as "0.000").
''' </summary>
Public Class SyukeiTests

    ''' <summary>
    ''' Writes one record as the grid stores it: year as four digits, month and day as two, and
    ''' amounts as plain integers. Minutes are split into hours and remainder (65 gives 1 and 5) and
    ''' the rate gets three decimals. The flag in column 2 is set to "0" for a complete row.
    ''' </summary>
    Private Shared Sub Record(row As Integer, day As Date, kubun As Integer, mise As Integer, kisyu As Integer,
                              rate As Integer, toushi As Integer, kaishu As Integer, Optional minutes As Integer = 0)
        With Ui.Forms.syushi_nyuryoku
            .table_syushi(row, 3) = day.Year.ToString("0000")
            .table_syushi(row, 4) = day.Month.ToString("00")
            .table_syushi(row, 5) = day.Day.ToString("00")
            .table_syushi(row, 7) = kubun.ToString("0")
            .table_syushi(row, 8) = mise.ToString("0")
            .table_syushi(row, 9) = kisyu.ToString("0")
            .table_syushi(row, 15) = (minutes \ 60).ToString("0")
            .table_syushi(row, 16) = (minutes Mod 60).ToString("0")
            .table_syushi(row, 17) = toushi.ToString("0")
            .table_syushi(row, 18) = kaishu.ToString("0")
            .table_syushi(row, 19) = rate.ToString("0.000")
            .table_syushi(row, 2) = "0"
            .syushi_kensu_set()
        End With
    End Sub

    ''' <summary>Clicks a box of a pick-list or calendar: focus first (its Enter), then Click.</summary>
    Private Shared Sub ClickBox(f As Form, name As String)
        Ui.ClickBox(f.Controls.Find(name, True)(0))
    End Sub

    ''' <summary>
    ''' Reads boxes prefix1 to prefix+count, searching nested controls; a missing box fails with an
    ''' index error, since Find then returns an empty array.
    ''' </summary>
    Private Shared Function Texts(f As Form, prefix As String, count As Integer) As String()
        Return Enumerable.Range(1, count).Select(Function(i) f.Controls.Find(prefix & i, True)(0).Text).ToArray()
    End Function

    ''' <summary>
    ''' Joins the six boxes of result row n with "|", so an empty row reads "|||||" and a shop-only
    ''' grouping leaves the machine and kind fields empty.
    ''' </summary>
    Private Shared Function Row(n As Integer) As String
        Dim f = Ui.Forms.syushi_syukei
        Return String.Join("|", {"mise", "kisyu", "kisyukubun", "shisyutsu", "syunyu", "syushi"}.Select(Function(c) f.Controls.Find("TextBox_" & c & n, True)(0).Text))
    End Function

    Private Shared Function Goukei() As String
        Dim f = Ui.Forms.syushi_syukei
        Return String.Join("|", {f.TextBox_shisyutsu_goukei.Text, f.TextBox_syunyu_goukei.Text, f.TextBox_syushi_goukei.Text})
    End Function

    ''' <summary>ShopA/MachX 現金 rate 4, ShopB/MachY 現金 rate 1, ShopA/MachY 貯玉 rate 4, ShopB/MachX 現金 rate 1.</summary>
    Private Shared Sub FourRecords(day As Date)
        Ui.ShopsAndMachines()
        ' Record 1 runs 65 minutes and the others none; record 3 is the only 貯玉 record.
        Record(1, day, 1, 1, 1, 4, 10000, 15000, 65)
        Record(2, day, 1, 2, 2, 1, 3000, 1000)
        Record(3, day, 2, 1, 2, 4, 500, 2000)
        Record(4, day, 1, 2, 1, 1, 5000, 0)
    End Sub

    Private Shared Function OpenSyukei() As syushi_syukei
        Ui.Forms.syushi_nyuryoku.Button_syushi_syukei.PerformClick()
        Return Ui.Forms.syushi_syukei
    End Function

    <Fact>
    Public Sub Shop_totals_sum_each_shop_and_all()
        Ui.Run(Sub()
                   Ui.Start()
                   FourRecords(Today)
                   Dim s = OpenSyukei()
                   s.Button_misebetsu_syukei.PerformClick()
                   ' With CheckBox_genkinkansan as opened, 貯玉 amounts are multiplied by the rate.
                   ' ShopA has 10,000 + 500×4 = 12,000 支出 and 15,000 + 2,000×4 = 23,000 収入. ShopB,
                   ' at rate 1, has 3,000 + 5,000 and 1,000 + 0.
                   Assert.Equal("ShopA|||12,000|23,000|11,000", Row(1))
                   Assert.Equal("ShopB|||8,000|1,000|-7,000", Row(2))
                   Assert.Equal("|||||", Row(3))
                   Assert.Equal("20,000|24,000|4,000", Goukei())
                   ' Row 1's hourly figure is ShopA's 11,000 over 65 minutes: 11,000 × 60 / 65 =
                   ' 10,153.8, shown as 10,154.
                   Assert.Equal({"1", "5", "10,154", "19"}, {s.TextBox_kadoujikan_jikan1.Text, s.TextBox_kadoujikan_fun1.Text, s.TextBox_jikyu1.Text, s.TextBox_warisu1.Text})
                   ' The count label counts result rows: two shops here, not four records.
                   Assert.Equal("2", s.Label_taisyoukensu2.Text)
                   ' Graph: 100 px from the axis at x=100 stand for 30,000; ShopA's 投資 12,000 is 40 px to
                   ' the left, its 回収 23,000 is 77 px to the right, and the 合計 row sits at y=420.
                   Dim g = DirectCast(s.PictureBox_syukei.Image, Bitmap)
                   Assert.Equal("30,000", s.Label_graph_max.Text)
                   ' At y=4 (row 1): x=55 is left of the 投資 bar, which starts at x=60; x=65 is
                   ' inside it; x=165 is inside the 回収 bar, which ends at x=177; x=185 is past it.
                   ' At y=424 the 合計 投資 of 20,000 spans about 67 px left of the axis, so it covers
                   ' x=45.
                   Assert.Equal({Color.White.ToArgb(), Color.LightPink.ToArgb(), Color.LightBlue.ToArgb(), Color.White.ToArgb(), Color.LightPink.ToArgb()},
                                {g.GetPixel(55, 4).ToArgb(), g.GetPixel(65, 4).ToArgb(), g.GetPixel(165, 4).ToArgb(), g.GetPixel(185, 4).ToArgb(), g.GetPixel(45, 424).ToArgb()})
                   s.Button_syuryou.PerformClick()
                   Assert.True(Ui.Forms.syushi_nyuryoku.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Machine_shop_machine_and_shop_kind_groupings_keep_the_same_total()
        Ui.Run(Sub()
                   Ui.Start()
                   FourRecords(Today)
                   ' MachZ is machine 3 with kind "1", shown as パチンコ; record 5 gives it 1,000 支出
                   ' at ShopA.
                   Ui.Forms.syushi_nyuryoku.table_kisyu(3, 2) = "MachZ"
                   Ui.Forms.syushi_nyuryoku.table_kisyu(3, 54) = "0"
                   Ui.Forms.syushi_nyuryoku.table_kisyu(3, 55) = "1"
                   Record(5, Today, 1, 1, 3, 4, 1000, 0)
                   Dim s = OpenSyukei()
                   s.Button_kisyubetsu_syukei.PerformClick()
                   ' MachX is records 1 and 4 (10,000 + 5,000 支出, 15,000 収入). MachY is record 2
                   ' plus 貯玉 record 3 at rate 4 (3,000 + 2,000 支出, 1,000 + 8,000 収入).
                   Assert.Equal({"|MachX|パチンコ|15,000|15,000|0", "|MachY|スロット|5,000|9,000|4,000", "|MachZ|パチンコ|1,000|0|-1,000", "|||||"}, {Row(1), Row(2), Row(3), Row(4)})
                   Assert.Equal("21,000|24,000|3,000", Goukei())
                   s.Button_misekisyubetsu_syukei.PerformClick()
                   Assert.Equal({"ShopA|MachX|パチンコ|10,000|15,000|5,000", "ShopA|MachY|スロット|2,000|8,000|6,000", "ShopA|MachZ|パチンコ|1,000|0|-1,000",
                                 "ShopB|MachX|パチンコ|5,000|0|-5,000", "ShopB|MachY|スロット|3,000|1,000|-2,000", "|||||"}, {Row(1), Row(2), Row(3), Row(4), Row(5), Row(6)})
                   Assert.Equal("21,000|24,000|3,000", Goukei())
                   s.Button_misekisyukubunbetsu_syukei.PerformClick()
                   ' By shop and kind, MachX and MachZ merge under ShopA パチンコ (10,000 + 1,000) and
                   ' the machine field stays empty. Every grouping keeps the same total.
                   Assert.Equal({"ShopA||パチンコ|11,000|15,000|4,000", "ShopA||スロット|2,000|8,000|6,000", "ShopB||パチンコ|5,000|0|-5,000",
                                 "ShopB||スロット|3,000|1,000|-2,000", "|||||"}, {Row(1), Row(2), Row(3), Row(4), Row(5)})
                   Assert.Equal("21,000|24,000|3,000", Goukei())
               End Sub)
    End Sub

    <Fact>
    Public Sub Kashidama_list_shows_the_rates_of_the_records_and_narrows_the_totals()
        Ui.Run(Sub()
                   Ui.Start()
                   FourRecords(Today)
                   Dim s = OpenSyukei()
                   Dim seen As String() = Nothing
                   ' The list shows 全件 first, then the two rates of the records once each, then
                   ' empty boxes; box 2 picks 1.000.
                   Ui.WhenShown(Of syushi_syukei_kashidama)(Sub(f)
                                                                seen = Texts(f, "TextBox_kashidama", 4)
                                                                ClickBox(f, "TextBox_kashidama2")
                                                            End Sub)
                   Ui.Raise(s.TextBox_kashidama, "OnDoubleClick", EventArgs.Empty)
                   Assert.Equal({"全件", "1.000", "4.000", ""}, seen)
                   Assert.Equal("1.000", s.TextBox_kashidama.Text)
                   s.Button_misebetsu_syukei.PerformClick()
                   ' Rate 1.000 keeps only ShopB's records 2 and 4, so ShopA drops out of both
                   ' rows and totals.
                   Assert.Equal({"ShopB|||8,000|1,000|-7,000", "|||||"}, {Row(1), Row(2)})
                   Assert.Equal("8,000|1,000|-7,000", Goukei())
                   ' The list opens on the chosen rate; one step up brings 全件 back into row 1.
                   Ui.WhenShown(Of syushi_syukei_kashidama)(Sub(f)
                                                                ' The reopened list starts with the chosen rate in
                                                                ' box 1. Setting VScrollBar_kensu to 0 brings 全件
                                                                ' back into box 1 so it can be clicked.
                                                                Dim bar = DirectCast(f.Controls.Find("VScrollBar_kensu", True)(0), VScrollBar)
                                                                Assert.Equal("1.000", f.Controls.Find("TextBox_kashidama1", True)(0).Text)
                                                                bar.Value = 0
                                                                ClickBox(f, "TextBox_kashidama1")
                                                            End Sub)
                   ' Enter, character 13, in the box opens the list just as the double-click does.
                   Ui.Raise(s.TextBox_kashidama, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
                   Assert.Equal("全件", s.TextBox_kashidama.Text)
                   s.Button_misebetsu_syukei.PerformClick()
                   Assert.Equal("20,000|24,000|4,000", Goukei())
               End Sub)
    End Sub

    <Fact>
    Public Sub Syushikubun_pick_narrows_the_totals_and_is_kept_on_reopening()
        Ui.Run(Sub()
                   Ui.Start()
                   FourRecords(Today)
                   Dim s = OpenSyukei()
                   ' Box 3 picks 貯玉, which leaves only record 3; at rate 4 that gives 2,000 支出 and
                   ' 8,000 収入.
                   Ui.WhenShown(Of syushi_syukei_syushikubun)(Sub(f) ClickBox(f, "TextBox_syushikubun3"))
                   Ui.Raise(s.TextBox_syushikubun, "OnDoubleClick", EventArgs.Empty)
                   Assert.Equal("貯玉", s.TextBox_syushikubun.Text)
                   s.Button_misebetsu_syukei.PerformClick()
                   Assert.Equal({"ShopA|||2,000|8,000|6,000", "|||||"}, {Row(1), Row(2)})
                   s.Button_syuryou.PerformClick()
                   ' Reopening shows the kind chosen before closing, and the totals follow it.
                   s = OpenSyukei()
                   Assert.Equal("貯玉", s.TextBox_syushikubun.Text)
                   s.Button_misebetsu_syukei.PerformClick()
                   Assert.Equal("2,000|8,000|6,000", Goukei())
               End Sub)
    End Sub

    <Fact>
    Public Sub Without_cash_conversion_cash_is_divided_by_the_rate_and_balls_stay()
        Ui.Run(Sub()
                   Ui.Start()
                   FourRecords(Today)
                   Dim s = OpenSyukei()
                   ' Unchecked, 現金 amounts are divided by the rate and 貯玉 stays as is. ShopA has
                   ' 10,000/4 + 500 = 3,000 支出 and 15,000/4 + 2,000 = 5,750 収入. ShopB at rate 1 is
                   ' unchanged.
                   s.CheckBox_genkinkansan.Checked = False
                   s.Button_misebetsu_syukei.PerformClick()
                   Assert.Equal({"ShopA|||3,000|5,750|2,750", "ShopB|||8,000|1,000|-7,000"}, {Row(1), Row(2)})
                   Assert.Equal("11,000|6,750|-4,250", Goukei())
               End Sub)
    End Sub

    <Fact>
    Public Sub Start_date_after_end_date_shows_the_message_and_keeps_the_rows()
        Ui.Run(Sub()
                   Ui.Start()
                   FourRecords(Today)
                   Dim s = OpenSyukei()
                   ' Rows are filled before the bad range is set, so the later check can show they
                   ' survive the error.
                   s.Button_misebetsu_syukei.PerformClick()
                   ' In the start calendar: 来月, then day 1 of that month, which is after today.
                   Ui.WhenShown(Of syushi_syukei_start_hiduke)(Sub(f)
                                                                   DirectCast(f.Controls.Find("Button_raigetsu", True)(0), Button).PerformClick()
                                                                   ' Day 1 sits at cell 1 plus its DayOfWeek, which is
                                                                   ' 0 for Sunday; start_nen and start_tsuki are read
                                                                   ' after the 来月 click.
                                                                   ClickBox(f, "TextBox_hiduke_hi" & (1 + New Date(s.start_nen, s.start_tsuki, 1).DayOfWeek))
                                                               End Sub)
                   Ui.Raise(s.TextBox_start_hiduke, "OnDoubleClick", EventArgs.Empty)
                   ' Subtracting Day - 1 days gives the 1st of this month, and AddMonths(1) turns
                   ' it into the 1st of next month, which is after today.
                   Dim first = Today.AddDays(1 - Today.Day).AddMonths(1)
                   Assert.StartsWith(first.ToString("yyyy-MM-dd"), s.TextBox_start_hiduke.Text)
                   ' The OK-only box raised by the click is answered first; msgbox_msg keeps its
                   ' text for the check.
                   Ui.Answer(Of msgbox_okonly)("Button_kakunin")
                   s.Button_misebetsu_syukei.PerformClick()
                   Assert.Equal(Global.pachinko.My.Resources.hiduke_daisyouhikaku_check_msg, Ui.Forms.syushi_nyuryoku.msgbox_msg)
                   Assert.Equal("ShopA|||12,000|23,000|11,000", Row(1))
                   Assert.Equal("20,000|24,000|4,000", Goukei())
               End Sub)
    End Sub

    <Fact>
    Public Sub Dates_are_inclusive_incomplete_records_are_left_out_and_no_match_says_so()
        Ui.Run(Sub()
                   Ui.Start()
                   Ui.ShopsAndMachines()
                   Dim d = New Date(2025, 3, 2)
                   With Ui.Forms.syushi_nyuryoku
                       .syushi_syukei_start_nen = 2025 : .syushi_syukei_start_tsuki = 3 : .syushi_syukei_start_hi = 2
                       .syushi_syukei_end_nen = 2025 : .syushi_syukei_end_tsuki = 3 : .syushi_syukei_end_hi = 4
                   End With
                   ' Each record doubles the amount of the one before, so any sum names its
                   ' records. 10,000 can only be 2,000 + 8,000: the start day and the end day.
                   ' That leaves out the day before, the flagged middle day and the day after.
                   Record(1, d.AddDays(-1), 1, 1, 1, 4, 1000, 0)
                   Record(2, d, 1, 1, 1, 4, 2000, 0)
                   Record(3, d.AddDays(1), 1, 1, 1, 4, 4000, 0)
                   ' Flag "1" marks record 3 incomplete, overwriting the "0" that Record wrote.
                   Ui.Forms.syushi_nyuryoku.table_syushi(3, 2) = "1"
                   Record(4, d.AddDays(2), 1, 1, 1, 4, 8000, 0)
                   Record(5, d.AddDays(3), 1, 1, 1, 4, 16000, 0)
                   Dim s = OpenSyukei()
                   s.Button_misebetsu_syukei.PerformClick()
                   Assert.Equal("ShopA|||10,000|0|-10,000", Row(1))
                   Assert.Equal("10,000|0|-10,000", Goukei())
                   Ui.WhenShown(Of syushi_syukei_syushikubun)(Sub(f) ClickBox(f, "TextBox_syushikubun3"))
                   Ui.Raise(s.TextBox_syushikubun, "OnDoubleClick", EventArgs.Empty)
                   Ui.Answer(Of msgbox_okonly)("Button_kakunin")
                   s.Button_misebetsu_syukei.PerformClick()
                   ' With no matching record, the message appears and the rows, totals and count
                   ' are cleared to empty and zero.
                   Assert.Equal("対象の収支データは件数0件です", Ui.Forms.syushi_nyuryoku.msgbox_msg)
                   Assert.Equal({"|||||", "0|0|0", "0"}, {Row(1), Goukei(), s.Label_taisyoukensu2.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub Calendar_min_max_and_day_pick_set_the_dates()
        Ui.Run(Sub()
                   Ui.Start()
                   Ui.ShopsAndMachines()
                   Record(1, New Date(2025, 3, 2), 1, 1, 1, 4, 1000, 0)
                   Record(2, New Date(2025, 4, 5), 1, 1, 1, 4, 2000, 0)
                   Record(3, New Date(2025, 6, 7), 1, 1, 1, 4, 4000, 0)
                   Ui.Forms.syushi_nyuryoku.table_syushi(3, 2) = "1"
                   Dim s = OpenSyukei()
                   ' Button_saisyou and Button_saidai take the earliest and latest record dates;
                   ' the flagged third record is not taken as the latest.
                   Ui.WhenShown(Of syushi_syukei_start_hiduke)(Sub(f) DirectCast(f.Controls.Find("Button_saisyou", True)(0), Button).PerformClick())
                   Ui.Raise(s.TextBox_start_hiduke, "OnDoubleClick", EventArgs.Empty)
                   Ui.WhenShown(Of syushi_syukei_end_hiduke)(Sub(f) DirectCast(f.Controls.Find("Button_saidai", True)(0), Button).PerformClick())
                   Ui.Raise(s.TextBox_end_hiduke, "OnDoubleClick", EventArgs.Empty)
                   Assert.Equal({"2025-03-02 日", "2025-04-05 土"}, {s.TextBox_start_hiduke.Text, s.TextBox_end_hiduke.Text})
                   ' End calendar: 先月 from April 2025, then the 31st of March (a Monday, cell 31 + 6).
                   Ui.WhenShown(Of syushi_syukei_end_hiduke)(Sub(f)
                                                                 DirectCast(f.Controls.Find("Button_sengetsu", True)(0), Button).PerformClick()
                                                                 ClickBox(f, "TextBox_hiduke_hi37")
                                                             End Sub)
                   Ui.Raise(s.TextBox_end_hiduke, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
                   Assert.Equal("2025-03-31 月", s.TextBox_end_hiduke.Text)
                   ' Only record 1 falls in the range, so the total is 1,000.
                   s.Button_misebetsu_syukei.PerformClick()
                   Assert.Equal("1,000|0|-1,000", Goukei())
               End Sub)
    End Sub

    <Fact>
    Public Sub More_than_twenty_shops_scroll_in_shop_order()
        Ui.Run(Sub()
                   Ui.Start()
                   For n = 1 To 21
                       Ui.Forms.syushi_nyuryoku.table_mise(n, 2) = "Shop" & n.ToString("00")
                       Ui.Forms.syushi_nyuryoku.table_mise(n, 54) = "0"
                   Next
                   Ui.Forms.syushi_nyuryoku.table_kisyu(1, 2) = "MachX"
                   Ui.Forms.syushi_nyuryoku.table_kisyu(1, 54) = "0"
                   For n = 1 To 21
                       ' Record n goes to shop 22 - n with 支出 n × 100, so record order runs
                       ' opposite to shop order: Shop01 holds 2,100 and Shop21 holds 100.
                       Record(n, Today, 1, 22 - n, 1, 4, n * 100, 0)
                   Next
                   Dim s = OpenSyukei()
                   s.Button_misebetsu_syukei.PerformClick()
                   ' Rows follow shop number, not record order; only 20 rows are shown, while the
                   ' count label says 21.
                   Assert.Equal({"21", "Shop01", "Shop10", "Shop20"}, {s.Label_taisyoukensu2.Text, s.TextBox_mise1.Text, s.TextBox_mise10.Text, s.TextBox_mise20.Text})
                   ' One scroll step moves every row up by one, so Shop21 with its 100 shows in
                   ' row 20. The total, 100 × (1 + … + 21) = 23,100, does not change with
                   ' scrolling.
                   s.VScrollBar_syukei.Value = 1
                   Assert.Equal({"Shop02", "Shop21", "100"}, {s.TextBox_mise1.Text, s.TextBox_mise20.Text, s.TextBox_shisyutsu20.Text})
                   Assert.Equal("23,100|0|-23,100", Goukei())
               End Sub)
    End Sub
End Class
