' Drives the 日別集計 / 月別集計 screen end to end through its buttons, calendars and pick-lists, and
' checks the grid's text against totals worked out by hand from a few records. Each test starts a
' fresh program with Ui.Start, writes shop, machine and play rows straight into syushi_nyuryoku's
' tables with Books and Rec, and has them counted with syushi_kensu_set before the report opens. A
' calendar or pick-list is answered by registering the action with Ui.WhenShown or Ui.Answer
' before Open double-clicks the filter box. Opened skips the calendars by setting the date fields
' directly.
Imports pachinko.My

''' <summary>
''' 日別集計 / 月別集計 (hibetsu_syukei) and its calendars and pick-lists. The records are put into
''' syushi_nyuryoku.table_syushi as the grid's own code stores a complete row: column 2 "0", 3 to 5
''' year, month, day, 7 収支区分, 8 店, 9 機種, 10 台番号, 15 and 16 時間 and 分, 17 投資, 18 回収,
''' 19 貸玉 ("4.000"); the shops and the machine as 店登録 and 機種登録 store them.
''' </summary>
Public Class HibetsuTests
    ''' <summary>
    ''' Two shops, numbered 1 and 2, and one machine numbered 1 with 機種区分 "1" in column
    ''' Enum_kisyu_table.kisyukubun; every Rec play uses machine 1, so a スロット filter later matches
    ''' nothing.
    ''' </summary>
    Private Shared Sub Books()
        With Ui.Forms.syushi_nyuryoku
            For Each m In {New String() {"1", "ShopA"}, New String() {"2", "ShopB"}}
                ' Each pair is {number, name}; the number is both the table_mise row and the value
                ' stored in its column 1.
                .table_mise(CInt(m(0)), 1) = m(0) : .table_mise(CInt(m(0)), 2) = m(1) : .table_mise(CInt(m(0)), 54) = "0"
            Next
            .table_kisyu(1, 1) = "1" : .table_kisyu(1, 2) = "MachX" : .table_kisyu(1, 54) = "0" : .table_kisyu(1, 55) = "1"
        End With
    End Sub

    ''' <summary>
    ''' Writes record n as the grid would: the day split into year, month and day without leading
    ''' zeros, column 2 "0" marking the row complete, the machine fixed at 1, and the rate "4.000"
    ''' unless given.
    ''' </summary>
    Private Shared Sub Rec(n As Integer, day As String, kubun As Integer, mise As Integer, dai As String,
                           jikan As Integer, fun As Integer, toushi As Integer, kaisyu As Integer, Optional rate As String = "4.000")
        Dim d = Date.Parse(day)
        Dim values As New Dictionary(Of Integer, String) From {
            {1, n.ToString()}, {2, "0"}, {3, d.Year.ToString()}, {4, d.Month.ToString()}, {5, d.Day.ToString()},
            {7, kubun.ToString()}, {8, mise.ToString()}, {9, "1"}, {10, dai}, {15, jikan.ToString()},
            {16, fun.ToString()}, {17, toushi.ToString()}, {18, kaisyu.ToString()}, {19, rate}}
        For Each kv In values
            Ui.Forms.syushi_nyuryoku.table_syushi(n, kv.Key) = kv.Value
        Next
    End Sub

    ''' <summary>The five plays: three days (11-20, 12-05, 12-10) in two months, two shops.</summary>
    Private Shared Sub FiveRecords()
        Books()
        Rec(1, "2026-11-20", 1, 1, "12", 2, 0, 10000, 15000)
        Rec(2, "2026-11-20", 1, 2, "7", 1, 5, 5000, 2000)
        Rec(3, "2026-12-05", 1, 1, "7", 1, 0, 8000, 0)
        Rec(4, "2026-12-10", 1, 1, "7", 2, 0, 3000, 10000)
        Rec(5, "2026-12-10", 1, 2, "7", 0, 5, 2000, 3000)
        ' Counting comes after every row is written, so syushi_kensu_set sees all five.
        Counted()
    End Sub

    ''' <summary>Counts the complete records, as 収支入力 does after each row.</summary>
    Private Shared Sub Counted()
        Ui.Forms.syushi_nyuryoku.syushi_kensu_set()
    End Sub

    ''' <summary>Scrolls the next pick-list of type T to its top and picks the row showing text.</summary>
    Private Shared Sub PickText(Of T As Form)(text As String)
        ' Scrolling to 0 first brings the top of the list back into view, since a picker such as
        ' youbibetsu_syukei_kashidama opens with the previous choice in its first row.
        Ui.WhenShown(Of T)(Sub(f)
                               Dim bar = f.Controls.Find("VScrollBar_kensu", True)
                               If bar.Length > 0 Then CType(bar(0), ScrollBar).Value = 0
                               ' Only top-level controls are searched, and First throws when no
                               ' box shows the text, so the test fails rather than picking a wrong
                               ' row.
                               Dim c = f.Controls.Cast(Of Control).First(Function(x) TypeOf x Is TextBox AndAlso x.Text = text)
                               ' Enter comes before Click because a picker such as
                               ' youbibetsu_syukei_kashidama records the row in its Enter
                               ' handlers, and the click reads that row to find the entry.
                               Ui.Raise(c, "OnEnter")
                               Ui.Raise(c, "OnClick")
                           End Sub)
    End Sub

    ''' <summary>Opens a filter box's pick-list or calendar as a double-click does.</summary>
    Private Shared Sub Open(box As TextBox)
        Ui.Raise(box, "OnDoubleClick")
    End Sub

    Private Shared Function Column(f As hibetsu_syukei, name As String) As String()
        ' Rows 1 to 4 of one column, read by control name, e.g. TextBox_syushi1 to
        ' TextBox_syushi4; with three days or two months the later rows are expected blank.
        Return Enumerable.Range(1, 4).Select(Function(i) f.Controls.Find(name & i, True)(0).Text).ToArray()
    End Function

    <Fact>
    Public Sub Day_and_month_totals_through_the_forms()
        Ui.Run(Sub()
                   Ui.Start()
                   FiveRecords()
                   Ui.Forms.syushi_nyuryoku.Button_hibetsu_syukei.PerformClick()
                   Dim f = Ui.Forms.hibetsu_syukei
                   ' Button_saisyou and Button_saidai set the range to the first and last record's
                   ' day, 2026-11-20 and 2026-12-10.
                   Ui.Answer(Of hibetsu_syukei_start_hiduke)("Button_saisyou")
                   Open(f.TextBox_start_hiduke)
                   Ui.Answer(Of hibetsu_syukei_end_hiduke)("Button_saidai")
                   Open(f.TextBox_end_hiduke)
                   Assert.Equal("2026-11-20 金", f.TextBox_start_hiduke.Text)
                   Assert.Equal("2026-12-10 木", f.TextBox_end_hiduke.Text)

                   f.Button_hibetsu_syukei.PerformClick()
                   ' Three days match; 2026-11-20 sums records 1 and 2: 投資 10,000 + 5,000 =
                   ' 15,000, 回収 15,000 + 2,000 = 17,000, 収支 2,000, and the running balance goes
                   ' 2,000, -6,000, 2,000.
                   Assert.Equal("3", f.Label_taisyoukensu2.Text)
                   Assert.Equal({"2026-11-20 金", "2026-12-05 土", "2026-12-10 木", ""}, Column(f, "TextBox_hiduke"))
                   Assert.Equal({"15,000", "8,000", "5,000", ""}, Column(f, "TextBox_shisyutsu"))
                   Assert.Equal({"17,000", "0", "13,000", ""}, Column(f, "TextBox_syunyu"))
                   Assert.Equal({"2,000", "-8,000", "8,000", ""}, Column(f, "TextBox_syushi"))
                   Assert.Equal({"2,000", "-6,000", "2,000", ""}, Column(f, "TextBox_ruikeisyushi"))
                   ' 時給 is 収支 over played minutes times 60, rounded: 2,000 over 185 minutes (2:00
                   ' + 1:05) gives 649, and 8,000 over 125 minutes gives 3,840.
                   Assert.Equal({"649", "-8,000", "3,840", ""}, Column(f, "TextBox_jikyu"))
                   ' 割数 is 回収 over 投資 times 10, rounded: 17,000 / 15,000 gives 11, 13,000 / 5,000
                   ' gives 26, and a 回収 of 0 gives 0.
                   Assert.Equal({"11", "0", "26", ""}, Column(f, "TextBox_warisu"))
                   ' Totals: 370 minutes shown as 6 hours 10, 時給 2,000 over 370 minutes times 60 =
                   ' 324, 割数 30,000 / 28,000 times 10 = 11.
                   Dim goukei = {"28,000", "30,000", "2,000", "2,000", "6", "10", "324", "11"}
                   Dim goukeiBoxes = {f.TextBox_shisyutsu_goukei, f.TextBox_syunyu_goukei, f.TextBox_syushi_goukei, f.TextBox_ruikeisyushi_goukei,
                                      f.TextBox_kadoujikan_jikan_goukei, f.TextBox_kadoujikan_fun_goukei, f.TextBox_jikyu_goukei, f.TextBox_warisu_goukei}
                   Assert.Equal(goukei, goukeiBoxes.Select(Function(b) b.Text).ToArray())

                   ' 月別 folds 12-05 and 12-10 into one month, -8,000 + 8,000 = 0, while the totals
                   ' row stays the same as for days.
                   f.Button_tsukibetsu_syukei.PerformClick()
                   Assert.Equal({"2026-11", "2026-12", "", ""}, Column(f, "TextBox_hiduke"))
                   Assert.Equal({"2,000", "0", "", ""}, Column(f, "TextBox_syushi"))
                   Assert.Equal({"2,000", "2,000", "", ""}, Column(f, "TextBox_ruikeisyushi"))
                   Assert.Equal(goukei, goukeiBoxes.Select(Function(b) b.Text).ToArray())

                   ' ShopA keeps records 1, 3 and 4: 11-20 loses record 2, so its 収支 is 15,000 -
                   ' 10,000 = 5,000, and 投資 totals 10,000 + 8,000 + 3,000 = 21,000.
                   PickText(Of hibetsu_syukei_mise)("ShopA")
                   Open(f.TextBox_mise)
                   Assert.Equal("ShopA", f.TextBox_mise.Text)
                   f.Button_hibetsu_syukei.PerformClick()
                   Assert.Equal({"5,000", "-8,000", "7,000", ""}, Column(f, "TextBox_syushi"))
                   Assert.Equal({"5,000", "-3,000", "4,000", ""}, Column(f, "TextBox_ruikeisyushi"))
                   Assert.Equal("21,000", f.TextBox_shisyutsu_goukei.Text)
                   Assert.Equal("4,000", f.TextBox_syushi_goukei.Text)

                   ' The end date two months back, before the start date.
                   Ui.WhenShown(Of hibetsu_syukei_end_hiduke)(Sub(c)
                                                                 ' Two months back from the end's month 2026-12 gives
                                                                 ' 2026-10, whose day 1 is then picked.
                                                                 c.Button_sengetsu.PerformClick()
                                                                 c.Button_sengetsu.PerformClick()
                                                                 Dim one = c.Controls.Cast(Of Control).First(Function(x) x.Name.StartsWith("TextBox_hiduke_hi") AndAlso x.Text = "1")
                                                                 Ui.Raise(one, "OnEnter")
                                                                 Ui.Raise(one, "OnClick")
                                                             End Sub)
                   Open(f.TextBox_end_hiduke)
                   Assert.StartsWith("2026-10-01", f.TextBox_end_hiduke.Text)
                   ' Both buttons refuse an end before the start; msgbox_msg is emptied first so
                   ' each assert sees only its own click's message.
                   For Each b In {f.Button_hibetsu_syukei, f.Button_tsukibetsu_syukei}
                       Ui.Forms.syushi_nyuryoku.msgbox_msg = ""
                       Ui.Answer(Of msgbox_okonly)("Button_kakunin")
                       b.PerformClick()
                       Assert.Equal(Resources.Resources.hiduke_daisyouhikaku_check_msg, Ui.Forms.syushi_nyuryoku.msgbox_msg)
                   Next
                   ' The refused range leaves the earlier daily list on screen.
                   Assert.Equal("2026-11-20 金", f.TextBox_hiduke1.Text)

                   ' 終了 returns to 収支入力 and leaves the ShopA filter, number 1, in
                   ' hibetsu_syukei_mise_bangou.
                   f.Button_syuryou.PerformClick()
                   Assert.True(Ui.Forms.syushi_nyuryoku.Visible)
                   Assert.Equal(1, Ui.Forms.syushi_nyuryoku.hibetsu_syukei_mise_bangou)
               End Sub)
    End Sub

    ''' <summary>
    ''' Opens the report and sets the start and end fields directly, skipping both calendars.
    ''' </summary>
    Private Shared Function Opened(start As String, [end] As String) As hibetsu_syukei
        Ui.Forms.syushi_nyuryoku.Button_hibetsu_syukei.PerformClick()
        Dim f = Ui.Forms.hibetsu_syukei
        Dim s = Date.Parse(start), e = Date.Parse([end])
        f.start_nen = s.Year : f.start_tsuki = s.Month : f.start_hi = s.Day
        f.end_nen = e.Year : f.end_tsuki = e.Month : f.end_hi = e.Day
        Return f
    End Function

    <Fact>
    Public Sub Months_take_only_the_records_between_the_dates()
        Ui.Run(Sub()
                   Ui.Start()
                   Books()
                   ' Records on 10-31 and 12-01 sit just outside the November window and must stay
                   ' out of both views.
                   Rec(1, "2026-10-31", 1, 1, "7", 0, 0, 0, 1000)
                   Rec(2, "2026-11-01", 1, 1, "7", 0, 0, 0, 2000)
                   Rec(3, "2026-11-30", 1, 1, "7", 0, 0, 0, 4000)
                   Rec(4, "2026-12-01", 1, 1, "7", 0, 0, 0, 8000)
                   Dim f = Opened("2026-11-01", "2026-11-30")
                   f.Button_tsukibetsu_syukei.PerformClick()
                   ' One month row only: only 2,000 + 4,000 = 6,000 from 11-01 and 11-30 is
                   ' counted.
                   Assert.Equal({"2026-11", ""}, Column(f, "TextBox_hiduke").Take(2))
                   Assert.Equal("6,000", f.TextBox_syushi_goukei.Text)
                   f.Button_hibetsu_syukei.PerformClick()
                   Assert.Equal("2", f.Label_taisyoukensu2.Text)
                   Assert.Equal("6,000", f.TextBox_syushi_goukei.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub More_than_twenty_days_scroll_with_the_running_balance()
        Ui.Run(Sub()
                   Ui.Start()
                   Books()
                   ' Day i brings only 回収 i × 100, so the running balance after day d is 100 ×
                   ' d(d+1)/2.
                   For i = 1 To 25
                       Rec(i, "2026-01-" & i.ToString("00"), 1, 1, "7", 0, 0, 0, i * 100)
                   Next
                   Dim f = Opened("2026-01-01", "2026-01-31")
                   f.Button_hibetsu_syukei.PerformClick()
                   Assert.Equal("25", f.Label_taisyoukensu2.Text)
                   ' Twenty rows are on screen, so row 20 shows day 20 before any scrolling.
                   Assert.StartsWith("2026-01-20", f.TextBox_hiduke20.Text)
                   ' Scroll value v puts day v + 1 in row 1: value 5 shows day 6 with 100 × 21 =
                   ' 2,100, and day 25 in row 20 with 100 × 325 = 32,500.
                   f.VScrollBar_syukei.Value = 5
                   Assert.StartsWith("2026-01-06", f.TextBox_hiduke1.Text)
                   Assert.Equal("2,100", f.TextBox_ruikeisyushi1.Text)
                   Assert.StartsWith("2026-01-25", f.TextBox_hiduke20.Text)
                   Assert.Equal("32,500", f.TextBox_ruikeisyushi20.Text)
                   ' At value 15 day 25 lands in row 10 and the rows below are blank; the total
                   ' keeps the whole period's 32,500.
                   f.VScrollBar_syukei.Value = 15
                   Assert.StartsWith("2026-01-25", f.TextBox_hiduke10.Text)
                   Assert.Equal("", f.TextBox_hiduke11.Text)
                   Assert.Equal("32,500", f.TextBox_ruikeisyushi_goukei.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Pick_lists_filter_and_cash_conversion_follows_the_rate()
        Ui.Run(Sub()
                   Ui.Start()
                   Books()
                   Rec(1, "2026-03-01", 1, 1, "7", 0, 0, 4000, 2000)
                   ' 収支区分 2 is 貯玉, whose 投資 and 回収 are in balls.
                   Rec(2, "2026-03-01", 2, 1, "7", 0, 0, 100, 300)
                   Rec(3, "2026-03-01", 1, 2, "9", 0, 0, 1000, 0, "1.000")
                   Rec(4, "2026-03-01", 1, 1, "7", 0, 0, 99999, 0)
                   ' Column 2 "1" marks record 4 incomplete before counting, so its 99,999 reaches
                   ' no total.
                   Ui.Forms.syushi_nyuryoku.table_syushi(4, 2) = "1"
                   Counted()
                   Dim f = Opened("2026-03-01", "2026-03-01")
                   ' totals clicks 日別集計 and returns 投資/回収; with 現金換算 checked, cash 4,000 + 1,000
                   ' plus 貯玉 100 × 4 gives 5,400, and 2,000 + 300 × 4 gives 3,200.
                   Dim totals = Function() As String
                                    f.Button_hibetsu_syukei.PerformClick()
                                    Return f.TextBox_shisyutsu_goukei.Text & "/" & f.TextBox_syunyu_goukei.Text
                                End Function
                   ' 貯玉 is turned into yen at its rate; the incomplete row counts for nothing.
                   Assert.Equal("5,400/3,200", totals())
                   ' Unchecked, cash is turned into balls at its rate.
                   f.CheckBox_genkinkansan.Checked = False
                   ' Cash divided by its rate: 4,000 / 4 + 1,000 / 1 + 貯玉 100 = 2,100, and 2,000 /
                   ' 4 + 0 + 300 = 800.
                   Assert.Equal("2,100/800", totals())
                   f.CheckBox_genkinkansan.Checked = True

                   ' Only record 2 is 貯玉: 100 × 4 and 300 × 4.
                   PickText(Of hibetsu_syukei_syushikubun)("貯玉")
                   Open(f.TextBox_syushikubun)
                   Assert.Equal("400/1,200", totals())
                   ' 全件 lifts the filter again, so the next check starts from all three complete
                   ' records.
                   PickText(Of hibetsu_syukei_syushikubun)("全件")
                   Open(f.TextBox_syushikubun)

                   ' 台番号 9 is record 3 alone.
                   PickText(Of hibetsu_syukei_daibangou)("9")
                   Open(f.TextBox_daibangou)
                   Assert.Equal("1,000/0", totals())
                   PickText(Of hibetsu_syukei_daibangou)("全件")
                   Open(f.TextBox_daibangou)

                   ' Rate 1.000 also leaves record 3 alone.
                   PickText(Of hibetsu_syukei_kashidama)("1.000")
                   Open(f.TextBox_kashidama)
                   Assert.Equal("1.000", f.TextBox_kashidama.Text)
                   Assert.Equal("1,000/0", totals())
                   PickText(Of hibetsu_syukei_kashidama)("全件")
                   Open(f.TextBox_kashidama)

                   ' Every record uses MachX, so the machine filter leaves the totals as they
                   ' were.
                   PickText(Of hibetsu_syukei_kisyu)("MachX")
                   Open(f.TextBox_kisyu)
                   Assert.Equal("MachX", f.TextBox_kisyu.Text)
                   Assert.Equal("5,400/3,200", totals())

                   ' MachX has 機種区分 1, so スロット matches nothing, and the zero-count message is
                   ' answered before totals clicks.
                   PickText(Of hibetsu_syukei_kisyukubun)("スロット")
                   Open(f.TextBox_kisyukubun)
                   Ui.Answer(Of msgbox_okonly)("Button_kakunin")
                   Assert.Equal("0/0", totals())
                   Assert.Equal("0", f.Label_taisyoukensu2.Text)
               End Sub)
    End Sub
End Class
