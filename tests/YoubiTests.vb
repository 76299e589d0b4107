Imports System.Drawing
Imports System.Linq

''' <summary>
''' 曜日別集計 (youbibetsu_syukei): totals per weekday, its filters, calendars and pick-lists.
''' Records are put into table_syushi the way 収支入力's grid stores a row; shops and machines
''' the way 店登録 and 機種登録 store them.
''' </summary>
Public Class YoubiTests
    Private ReadOnly Property Nyuryoku As syushi_nyuryoku
        Get
            Return Ui.Forms.syushi_nyuryoku
        End Get
    End Property

    Private ReadOnly Property Youbi As youbibetsu_syukei
        Get
            Return Ui.Forms.youbibetsu_syukei
        End Get
    End Property

    ''' <summary>
    ''' A row as the grid stores it: 3-5 date, 7 収支区分, 8 店, 9 機種, 10 台番号, 15/16 時間/分,
    ''' 17 投資, 18 回収, 19 貸玉; then the grid's own completeness check and count.
    ''' </summary>
    Private Sub Record(row As Integer, day As Date, kubun As Integer, mise As Integer, kisyu As Integer,
                       dai As String, minutes As Integer, toushi As Integer, kaisyu As Integer, rate As Double)
        With Nyuryoku
            .table_syushi(row, 3) = day.Year.ToString("0000")
            .table_syushi(row, 4) = day.Month.ToString("00")
            .table_syushi(row, 5) = day.Day.ToString("00")
            .table_syushi(row, 7) = kubun.ToString("0")
            .table_syushi(row, 8) = mise.ToString("0")
            .table_syushi(row, 9) = kisyu.ToString("0")
            .table_syushi(row, 10) = dai
            .table_syushi(row, 15) = (minutes \ 60).ToString("0")
            .table_syushi(row, 16) = (minutes Mod 60).ToString("0")
            .table_syushi(row, 17) = toushi.ToString("0")
            .table_syushi(row, 18) = kaisyu.ToString("0")
            .table_syushi(row, 19) = rate.ToString("0.000")
            .yukou_gyoucheck()
            .syushi_kensu_set()
        End With
    End Sub

    ''' <summary>
    ''' Once the modal form T shows, moves to its named row box and presses Enter there. A pick
    ''' that does not close the form closes it, so a failed pick fails the test instead of hanging.
    ''' </summary>
    Private Shared Sub Pick(Of T As Form)(box As String)
        Ui.WhenShown(Of T)(Sub(f)
                               Dim row = f.Controls.Find(box, True)(0)
                               row.Select()
                               Ui.PressEnter(row)
                               If f.Visible Then f.Close()
                           End Sub)
    End Sub

    ''' <summary>投資 回収 収支 時間 分 時給 割数 of weekday line n (1 = 日 ... 7 = 土) or "_goukei".</summary>
    Private Function Line(n As String) As String
        Dim names = {"shisyutsu", "syunyu", "syushi", "kadoujikan_jikan", "kadoujikan_fun", "jikyu", "warisu"}
        Return String.Join(" ", names.Select(Function(c) Youbi.Controls.Find("TextBox_" & c & n, True)(0).Text))
    End Function

    Private Sub Syukei()
        Youbi.Button_syukei.PerformClick()
    End Sub

    ''' <summary>Opens 曜日別集計 from 収支入力 and spans all records with 最小 and 最大.</summary>
    Private Sub OpenAllDates()
        Nyuryoku.Button_youbibetsu_syukei.PerformClick()
        Ui.Answer(Of youbibetsu_syukei_start_hiduke)("Button_saisyou")
        Ui.PressEnter(Youbi.TextBox_start_hiduke)
        Ui.Answer(Of youbibetsu_syukei_end_hiduke)("Button_saidai")
        Ui.PressEnter(Youbi.TextBox_end_hiduke)
    End Sub

    <Fact>
    Public Sub Weekday_totals_with_shop_filter_calendars_and_date_check()
        Ui.Run(Sub()
                   Ui.Start()
                   Ui.ShopsAndMachines()
                   Record(1, #2024-06-01#, 1, 1, 1, "101", 120, 10000, 15000, 4)   ' 土
                   Record(2, #2024-06-02#, 1, 2, 1, "102", 60, 8000, 20000, 4)     ' 日
                   Record(3, #2024-06-03#, 1, 1, 2, "101", 30, 5000, 0, 4)         ' 月
                   Record(4, #2024-06-08#, 1, 2, 2, "102", 180, 20000, 5000, 4)    ' 土
                   OpenAllDates()
                   Assert.Equal("2024-06-01 土", Youbi.TextBox_start_hiduke.Text)
                   Assert.Equal("2024-06-08 土", Youbi.TextBox_end_hiduke.Text)

                   Syukei()
                   Assert.Equal("4", Youbi.Label_taisyoukensu2.Text)
                   Assert.Equal("8,000 20,000 12,000 1 0 12,000 25", Line("1"))
                   Assert.Equal("5,000 0 -5,000 0 30 -10,000 0", Line("2"))
                   For n = 3 To 6
                       Assert.Equal("0 0 0 0 0  ", Line(n.ToString()))
                   Next
                   Assert.Equal("30,000 20,000 -10,000 5 0 -2,000 7", Line("7"))
                   Assert.Equal("43,000 40,000 -3,000 6 30 -462 9", Line("_goukei"))
                   ' Graph: half width is 50,000; 日's gain runs right of the centre, 月's loss left.
                   Assert.Equal("50,000", Youbi.Label_graph_max.Text)
                   Dim graph = CType(Youbi.PictureBox_syukei.Image, Bitmap)
                   Assert.Equal(Color.LightGreen.ToArgb(), graph.GetPixel(110, 14).ToArgb())
                   Assert.Equal(Color.LightGreen.ToArgb(), graph.GetPixel(95, 35).ToArgb())

                   Pick(Of youbibetsu_syukei_mise)("TextBox_mise2")
                   Ui.PressEnter(Youbi.TextBox_mise)
                   Assert.Equal("ShopA", Youbi.TextBox_mise.Text)
                   Syukei()
                   Assert.Equal("2", Youbi.Label_taisyoukensu2.Text)
                   Assert.Equal("0 0 0 0 0  ", Line("1"))
                   Assert.Equal("10,000 15,000 5,000 2 0 2,500 15", Line("7"))
                   Assert.Equal("15,000 15,000 0 2 30 0 10", Line("_goukei"))

                   ' 2024-06-01 is a Saturday, so 9 June sits in cell 15; it is after the end date.
                   Pick(Of youbibetsu_syukei_start_hiduke)("TextBox_hiduke_hi15")
                   Ui.PressEnter(Youbi.TextBox_start_hiduke)
                   Assert.Equal("2024-06-09 日", Youbi.TextBox_start_hiduke.Text)
                   Ui.Answer(Of msgbox_okonly)("Button_kakunin")
                   Syukei()
                   Assert.Equal(Global.pachinko.My.Resources.Resources.hiduke_daisyouhikaku_check_msg, Nyuryoku.msgbox_msg)
                   Assert.Equal("15,000 15,000 0 2 30 0 10", Line("_goukei"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Date_range_cash_conversion_and_category_filter()
        Ui.Run(Sub()
                   Ui.Start()
                   Ui.ShopsAndMachines()
                   Record(1, #2024-06-02#, 1, 1, 1, "101", 60, 10000, 15000, 4)    ' 日 現金 (yen)
                   Record(2, #2024-06-01#, 1, 1, 1, "101", 60, 1000, 0, 4)         ' 土 before 最小
                   Record(3, #2024-06-10#, 1, 1, 1, "101", 60, 1000, 0, 4)         ' 月 after 最大
                   Record(4, #2024-06-03#, 2, 1, 1, "101", 60, 250, 1000, 4)       ' 月 貯玉 (balls)
                   OpenAllDates()
                   ' Checked: stored balls become yen at the rate.
                   Syukei()
                   Assert.Equal("2", Youbi.Label_taisyoukensu2.Text)
                   Assert.Equal("0 0 0 0 0  ", Line("7"))
                   Assert.Equal("10,000 15,000 5,000 1 0 5,000 15", Line("1"))
                   Assert.Equal("1,000 4,000 3,000 1 0 3,000 40", Line("2"))
                   ' Unchecked: cash becomes balls at the rate.
                   Youbi.CheckBox_genkinkansan.Checked = False
                   Syukei()
                   Assert.Equal("2,500 3,750 1,250 1 0 1,250 15", Line("1"))
                   Assert.Equal("250 1,000 750 1 0 750 40", Line("2"))

                   Pick(Of youbibetsu_syukei_syushikubun)("TextBox_syushikubun3")
                   Ui.PressEnter(Youbi.TextBox_syushikubun)
                   Assert.Equal("貯玉", Youbi.TextBox_syushikubun.Text)
                   Syukei()
                   Assert.Equal("1", Youbi.Label_taisyoukensu2.Text)
                   Assert.Equal("0 0 0 0 0  ", Line("1"))
                   Assert.Equal("250 1,000 750 1 0 750 40", Line("_goukei"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Rate_list_offers_the_rates_typed_in_and_is_kept_for_the_next_opening()
        Ui.Run(Sub()
                   Ui.Start()
                   Ui.ShopsAndMachines()
                   Record(1, #2024-06-02#, 1, 1, 1, "101", 60, 10000, 15000, 4)
                   Record(2, #2024-06-03#, 1, 1, 1, "101", 60, 3000, 1000, 2)
                   OpenAllDates()
                   ' Rows: 全件, 2.000, 4.000.
                   Pick(Of youbibetsu_syukei_kashidama)("TextBox_kashidama3")
                   Ui.PressEnter(Youbi.TextBox_kashidama)
                   Assert.Equal("4.000", Youbi.TextBox_kashidama.Text)
                   Youbi.CheckBox_genkinkansan.Checked = False
                   Syukei()
                   Assert.Equal("1", Youbi.Label_taisyoukensu2.Text)
                   Assert.Equal("2,500 3,750 1,250 1 0 1,250 15", Line("_goukei"))

                   Youbi.Button_syuryou.PerformClick()
                   Assert.True(Nyuryoku.Visible)
                   Nyuryoku.Button_youbibetsu_syukei.PerformClick()
                   Assert.Equal("2024-06-02 日", Youbi.TextBox_start_hiduke.Text)
                   Assert.Equal("4.000", Youbi.TextBox_kashidama.Text)
                   Assert.False(Youbi.CheckBox_genkinkansan.Checked)
                   Syukei()
                   Assert.Equal("2,500 3,750 1,250 1 0 1,250 15", Line("_goukei"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Machine_number_kind_and_machine_filters_down_to_no_records()
        Ui.Run(Sub()
                   Ui.Start()
                   Ui.ShopsAndMachines()
                   Record(1, #2024-06-02#, 1, 1, 1, "101", 60, 1000, 2000, 4)     ' 日 MachX パチンコ
                   Record(2, #2024-06-03#, 1, 1, 2, "102", 60, 1000, 2000, 4)     ' 月 MachY スロット
                   Record(3, #2024-06-04#, 1, 1, 2, "101", 60, 1000, 2000, 4)     ' 火 MachY スロット
                   OpenAllDates()
                   ' 台番号 rows: 全件, 101, 102.
                   Pick(Of youbibetsu_syukei_daibangou)("TextBox_daibangou2")
                   Ui.PressEnter(Youbi.TextBox_daibangou)
                   Assert.Equal("101", Youbi.TextBox_daibangou.Text)
                   Syukei()
                   Assert.Equal("2", Youbi.Label_taisyoukensu2.Text)
                   ' 機種区分 rows: 全件, パチンコ, スロット.
                   Pick(Of youbibetsu_syukei_kisyukubun)("TextBox_kisyukubun3")
                   Ui.PressEnter(Youbi.TextBox_kisyukubun)
                   Syukei()
                   Assert.Equal("1", Youbi.Label_taisyoukensu2.Text)
                   Assert.Equal("1,000 2,000 1,000 1 0 1,000 20", Line("3"))
                   ' 機種 rows: 全件, MachX, MachY; MachX is no スロット, so nothing is left.
                   Pick(Of youbibetsu_syukei_kisyu)("TextBox_kisyu2")
                   Ui.PressEnter(Youbi.TextBox_kisyu)
                   Assert.Equal("MachX", Youbi.TextBox_kisyu.Text)
                   Ui.Answer(Of msgbox_okonly)("Button_kakunin")
                   Syukei()
                   Assert.Equal("0", Youbi.Label_taisyoukensu2.Text)
                   Assert.Equal("対象の収支データは件数0件です。", Nyuryoku.msgbox_msg)
                   Assert.Equal("      ", Line("3"))
                   Assert.Equal("      ", Line("_goukei"))
               End Sub)
    End Sub
End Class
