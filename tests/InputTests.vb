' Drives the 収支入力 grid the way a user does, then checks both the boxes and the form's table_syushi
' behind them. Every test runs inside Ui.Run after Ui.Start. Pick-lists and message boxes are
' answered by callbacks registered with Ui.WhenShown or Ui.Answer, and each callback must be
' registered before the key press, click or focus change that brings its form up. Focus moves
' through Go, which is how a box's Leave runs and its value is checked, formatted and stored.
' Shown, Cell and Row find boxes by text or by name and read a row's twelve displayed columns in a
' fixed order.
Imports System.Linq

''' <summary>
''' J2: entering plays on the grid of 収支入力 through its boxes and pick-lists.
''' </summary>
Public Class InputTests
    ''' <summary>
    ''' Read through Ui.Forms on every use rather than cached, so each helper sees whichever
    ''' instance Ui.Forms holds at that moment.
    ''' </summary>
    Private Shared ReadOnly Property Main As pachinko.syushi_nyuryoku
        Get
            Return Ui.Forms.syushi_nyuryoku
        End Get
    End Property

    ''' <summary>Gives the box the focus, as a click or Tab does: the box left runs its Leave.</summary>
    Private Shared Sub Go(box As Control)
        ' Assertions after a Go rely on this: a typed value is checked, formatted and stored only
        ' once the focus has left its box.
        box.Select()
    End Sub

    ''' <summary>
    ''' Opens the pick-list of a grid box with Enter and clicks the entry showing the text; with
    ''' fromTop the list's scroll bar is first moved to the top, as a list opens at the row's
    ''' current entry.
    ''' </summary>
    Private Shared Sub Pick(Of T As Form)(cell As TextBox, text As String, Optional fromTop As Boolean = False)
        ' The cell gets the focus first, so the Enter press below is handled by that cell and the
        ' box it leaves runs its Leave.
        Go(cell)
        ' Registered before Enter is pressed, because the list appears during that press.
        Ui.WhenShown(Of T)(Sub(f)
                               ' Without this reset, entries above the row's current one stay
                               ' scrolled out of view, and Shown, which only looks at visible
                               ' boxes, would not find them.
                               If fromTop Then CType(f.Controls.Find("VScrollBar_kensu", True)(0), VScrollBar).Value = 0
                               Ui.ClickBox(Shown(f, text))
                           End Sub)
        Ui.PressEnter(cell)
    End Sub

    ''' <summary>The visible text box of the form that shows the text.</summary>
    Private Shared Function Shown(parent As Control, text As String) As TextBox
        ' Searches depth-first through nested containers, so a match inside a panel is found. The
        ' first visible box in control order wins, and Nothing comes back when no box shows the
        ' text.
        For Each c As Control In parent.Controls
            If TypeOf c Is TextBox AndAlso c.Visible AndAlso c.Text = text Then Return CType(c, TextBox)
            Dim inner = Shown(c, text)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    ''' <summary>The grid box of the column (designer name without its number) in row r.</summary>
    Private Shared Function Cell(column As String, r As Integer) As TextBox
        ' The name is the column plus the row number, e.g. "TextBox_shisyutsu" and 1 give
        ' TextBox_shisyutsu1. Find searches all children, and indexing (0) throws when no box has
        ' that name.
        Return CType(Main.Controls.Find(column & r, True)(0), TextBox)
    End Function

    ''' <summary>What the grid shows in row r from 収支区分 to 備考.</summary>
    Private Shared Function Row(r As Integer) As String()
        Dim m = Main
        ' The order matches the twelve expected values in the tests: kind, shop, machine, machine
        ' kind, 台番号, rate, the three money columns by their designer names, hours, minutes and 備考.
        Return {m.textbox_syushikubun(r), m.textbox_mise(r), m.textbox_kisyu(r), m.textbox_kisyukubun(r),
                m.textbox_daibangou(r), m.textbox_kashidama(r), Cell("TextBox_shisyutsu", r), Cell("TextBox_syunyu", r),
                Cell("TextBox_syushi", r), m.textbox_kadoujikan_jikan(r), m.textbox_kadoujikan_fun(r), m.textbox_bikou(r)}.
            Select(Function(b) b.Text).ToArray()
    End Function

    ''' <summary>Registers ShopA and ShopB (店登録) and MachA and MachB (機種登録, MachB a スロット).</summary>
    Private Shared Sub RegisterShopsAndMachines()
        ' Both registers are closed with Button_syuryou before the grid is used, and the callers
        ' expect the names to be offered in the grid's pick-lists afterwards.
        Main.Button_mise.PerformClick()
        With Ui.Forms.mise_touroku
            Ui.Type(.TextBox_mise_meisyou1, "ShopA")
            Ui.Type(.TextBox_mise_meisyou2, "ShopB")
            .Button_syuryou.PerformClick()
        End With
        Main.Button_kisyu.PerformClick()
        With Ui.Forms.kisyu_touroku
            Ui.Type(.TextBox_kisyu_meisyou1, "MachA")
            Ui.Type(.TextBox_kisyu_meisyou2, "MachB")
            ' Only the second machine gets a kind picked; the first keeps the register's default,
            ' which the grid later shows as パチンコ.
            Pick(Of pachinko.kisyu_touroku_kisyukubun)(.TextBox_kisyukubun2, "スロット")
            .Button_syuryou.PerformClick()
        End With
    End Sub

    <Fact>
    Public Sub Two_plays_entered_through_the_pick_lists_show_their_values_and_count()
        Ui.Run(Sub()
                   Ui.Start()
                   RegisterShopsAndMachines()
                   Dim m = Main
                   ' Days 13 and 20 exist in every month, so the day the test runs does not
                   ' matter. The date list is picked by day number only, so the asserts need it to
                   ' open on the current month.
                   Dim first = New Date(Today.Year, Today.Month, 13)
                   Dim second = New Date(Today.Year, Today.Month, 20)

                   Pick(Of pachinko.syushi_nyuryoku_hiduke)(m.textbox_hiduke(1), "13")
                   Pick(Of pachinko.syushi_nyuryoku_syushikubun)(m.textbox_syushikubun(1), "現金")
                   Pick(Of pachinko.syushi_nyuryoku_mise)(m.textbox_mise(1), "ShopA")
                   Pick(Of pachinko.syushi_nyuryoku_kisyu)(m.textbox_kisyu(1), "MachA")
                   Ui.Type(m.textbox_daibangou(1), "123")
                   ' The rate typed as 4 must come back as 4.000 once the focus leaves, as the row
                   ' assert expects.
                   Ui.Type(m.textbox_kashidama(1), "4")
                   Ui.Type(m.TextBox_shisyutsu1, "5000")
                   Ui.Type(m.TextBox_syunyu1, "12000")
                   Pick(Of pachinko.syushi_nyuryoku_kadoujikan_jikan)(m.textbox_kadoujikan_jikan(1), "3")
                   Pick(Of pachinko.syushi_nyuryoku_kadoujikan_fun)(m.textbox_kadoujikan_fun(1), "5")
                   Ui.Type(m.textbox_bikou(1), "good")

                   Pick(Of pachinko.syushi_nyuryoku_hiduke)(m.textbox_hiduke(2), "20")
                   Pick(Of pachinko.syushi_nyuryoku_syushikubun)(m.textbox_syushikubun(2), "貯玉")
                   Pick(Of pachinko.syushi_nyuryoku_mise)(m.textbox_mise(2), "ShopB")
                   Pick(Of pachinko.syushi_nyuryoku_kisyu)(m.textbox_kisyu(2), "MachB")
                   ' Row 2's 台番号 comes from its pick-list, which must already offer the 123 typed
                   ' on row 1.
                   Pick(Of pachinko.syushi_nyuryoku_daibangou)(m.textbox_daibangou(2), "123")
                   Ui.Type(m.textbox_kashidama(2), "1")
                   Ui.Type(m.TextBox_shisyutsu2, "12000")
                   Ui.Type(m.TextBox_syunyu2, "5000")
                   ' Leaving row 2's syunyu box stores it and computes the balance before the
                   ' asserts; hours, minutes and 備考 stay blank on this row.
                   Go(m.textbox_bikou(2))

                   ' The weekday text is looked up in table_youbi by DayOfWeek, so the expected
                   ' string is built from the same table.
                   Assert.Equal(first.ToString("yyyy-MM-dd ") & m.table_youbi(first.DayOfWeek), m.textbox_hiduke(1).Text)
                   Assert.Equal(second.ToString("yyyy-MM-dd ") & m.table_youbi(second.DayOfWeek), m.textbox_hiduke(2).Text)
                   ' The balance is the syunyu amount minus the shisyutsu amount: 12000 − 5000 =
                   ' 7000 on row 1 and 5000 − 12000 = −7000 on row 2.
                   Assert.Equal({"現金", "ShopA", "MachA", "パチンコ", "123", "4.000", "5000", "12000", "7000", "3", "5", "good"}, Row(1))
                   Assert.Equal({"貯玉", "ShopB", "MachB", "スロット", "123", "1.000", "12000", "5000", "-7000", "", "", ""}, Row(2))
                   ' Both rows have a date, kind, shop and machine, so both count.
                   Assert.Equal("2", m.Label_syushikensu2.Text)

                   Ui.Type(m.TextBox_shisyutsu1, "abc")
                   ' Registered before Go moves the focus, since the refusal box appears during
                   ' that Leave.
                   Ui.Answer(Of pachinko.msgbox_okonly)("Button_kakunin")
                   Go(m.TextBox_syunyu1)
                   Assert.StartsWith("投資を正しく入力してください。", m.msgbox_msg)
                   ' The refused text is replaced by the old value in both the box and
                   ' table_syushi column 17, and the balance is not recomputed from the bad input.
                   Assert.Equal("5000", m.TextBox_shisyutsu1.Text)
                   Assert.Equal("5000", m.table_syushi(1, 17))
                   Assert.Equal("7000", m.TextBox_syushi1.Text)
               End Sub)
    End Sub

    ''' <summary>Puts a complete record (date, kind, shop, machine) with the rate into row r.</summary>
    Private Shared Sub Seed(r As Integer, rate As String)
        ' Writes only the table and touches no box. Columns 3 to 5 get year, month and day,
        ' columns 7 to 9 the value 1 each, and column 19 the rate.
        With Main
            .table_syushi(r, 3) = "2024" : .table_syushi(r, 4) = "01" : .table_syushi(r, 5) = "10"
            .table_syushi(r, 7) = "1" : .table_syushi(r, 8) = "1" : .table_syushi(r, 9) = "1"
            .table_syushi(r, 19) = rate
        End With
    End Sub

    <Fact>
    Public Sub Rate_list_holds_the_rates_of_every_complete_record_and_fills_the_row()
        Ui.Run(Sub()
                   Ui.Start()
                   Dim m = Main
                   Seed(2, "1.000")
                   Seed(3, "4.000")
                   ' Entering row 4 shows row 3's rate 4.000 before any list is opened.
                   Go(m.textbox_kashidama(4))
                   Assert.Equal("4.000", m.textbox_kashidama(4).Text)
                   Dim listed As String() = Nothing
                   Ui.WhenShown(Of pachinko.syushi_nyuryoku_kashidama)(
                       Sub(f)
                           ' All ten list slots are read inside the callback while the list is
                           ' open; blanks are dropped only at the assert, which checks both
                           ' content and order.
                           listed = Enumerable.Range(1, 10).Select(Function(i) f.Controls.Find("TextBox_kashidama" & i, True)(0).Text).ToArray()
                           Ui.ClickBox(Shown(f, "1.000"))
                       End Sub)
                   ' The box is emptied before Enter, so the 1.000 found afterwards can only come
                   ' from the pick.
                   m.textbox_kashidama(4).Text = ""
                   Ui.PressEnter(m.textbox_kashidama(4))
                   ' Leaving the rate box stores the picked rate in table_syushi column 19.
                   Go(m.TextBox_shisyutsu4)
                   ' Only rows 2 and 3 are seeded, so exactly their two rates are listed, in row
                   ' order.
                   Assert.Equal({"1.000", "4.000"}, listed.Where(Function(t) t <> "").ToArray())
                   Assert.Equal("1.000", m.textbox_kashidama(4).Text)
                   Assert.Equal("1.000", m.table_syushi(4, 19))
               End Sub)
    End Sub
    <Fact>
    Public Sub A_row_counts_only_with_date_kind_shop_and_machine_and_its_kind_follows_the_machine()
        Ui.Run(Sub()
                   Ui.Start()
                   RegisterShopsAndMachines()
                   Dim m = Main
                   Pick(Of pachinko.syushi_nyuryoku_syushikubun)(m.textbox_syushikubun(1), "現金")
                   Pick(Of pachinko.syushi_nyuryoku_mise)(m.textbox_mise(1), "ShopA")
                   Ui.Type(m.TextBox_shisyutsu1, "1000")
                   Go(m.textbox_bikou(1))
                   ' Kind and shop without a machine: the row is not counted and no balance is
                   ' shown, even though shisyutsu holds 1000.
                   Assert.Equal("0", m.Label_syushikensu2.Text)
                   Assert.Equal("", m.TextBox_syushi1.Text)

                   Pick(Of pachinko.syushi_nyuryoku_kisyu)(m.textbox_kisyu(1), "MachB")
                   Go(m.textbox_bikou(1))
                   Assert.Equal("1", m.Label_syushikensu2.Text)
                   ' With the machine set the row counts, and the balance is 0 − 1000 because the
                   ' empty syunyu box counts as zero.
                   Assert.Equal("-1000", m.TextBox_syushi1.Text)
                   Assert.Equal("スロット", m.textbox_kisyukubun(1).Text)

                   ' fromTop is needed because the machine list now opens at MachB, which is
                   ' listed below MachA.
                   Pick(Of pachinko.syushi_nyuryoku_kisyu)(m.textbox_kisyu(1), "MachA", fromTop:=True)
                   Go(m.textbox_bikou(1))
                   Assert.Equal("パチンコ", m.textbox_kisyukubun(1).Text)

                   ' Picking 未確定 clears the kind box and drops the row from the count.
                   Pick(Of pachinko.syushi_nyuryoku_syushikubun)(m.textbox_syushikubun(1), "未確定")
                   Go(m.textbox_bikou(1))
                   Assert.Equal("0", m.Label_syushikensu2.Text)
                   Assert.Equal("", m.textbox_syushikubun(1).Text)

                   Pick(Of pachinko.syushi_nyuryoku_syushikubun)(m.textbox_syushikubun(1), "現金")
                   ' 未確定 in the machine list clears both the machine and its kind.
                   Pick(Of pachinko.syushi_nyuryoku_kisyu)(m.textbox_kisyu(1), "未確定", fromTop:=True)
                   Go(m.textbox_bikou(1))
                   Assert.Equal("0", m.Label_syushikensu2.Text)
                   Assert.Equal({"", ""}, {m.textbox_kisyu(1).Text, m.textbox_kisyukubun(1).Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub Bad_numbers_are_refused_with_their_message_and_the_old_values_kept()
        Ui.Run(Sub()
                   Ui.Start()
                   Dim m = Main
                   ' Each case holds the column's designer name, a value it accepts and a value it
                   ' refuses, then the table_syushi column that stores it, then the message's
                   ' first line and its second after vbCr. 1.2.3 is refused as not a number, while
                   ' 99.6 gets the range line.
                   Dim cases = {({"TextBox_syunyu", "300", "3x"}, 18, "回収を正しく入力してください。" & vbCr & "数値以外"),
                                ({"TextBox_daibangou", "12", "1a"}, 10, "台番号を正しく入力してください。" & vbCr & "数値以外"),
                                ({"TextBox_kashidama", "4", "1.2.3"}, 19, "貸玉を正しく入力してください。" & vbCr & "数値以外"),
                                ({"TextBox_kashidama", "4", "99.6"}, 19, "貸玉を正しく入力してください。" & vbCr & "整数は0～99")}
                   For Each c In cases
                       Dim box = Cell(c.Item1(0), 1)
                       Ui.Type(box, c.Item1(1))
                       Go(m.textbox_bikou(1))
                       ' The stored value is read back rather than the typed one, since the form
                       ' may reformat it: the rate 4 is kept as 4.000.
                       Dim kept = m.table_syushi(1, c.Item2)
                       Ui.Type(box, c.Item1(2))
                       ' Cleared so that a message left over from the previous case cannot satisfy
                       ' StartsWith.
                       m.msgbox_msg = ""
                       Ui.Answer(Of pachinko.msgbox_okonly)("Button_kakunin")
                       Go(m.textbox_bikou(1))
                       Assert.StartsWith(c.Item3, m.msgbox_msg)
                       Assert.Equal(kept, box.Text)
                       Assert.Equal(kept, m.table_syushi(1, c.Item2))
                   Next
                   ' After the refusals, each column still holds its last accepted value.
                   Assert.Equal({"300", "12", "4.000"}, {m.table_syushi(1, 18), m.table_syushi(1, 10), m.table_syushi(1, 19)})
               End Sub)
    End Sub

    <Fact>
    Public Sub Calendar_steps_over_the_year_end_into_a_leap_February_and_前行_copies_the_row_above()
        Ui.Run(Sub()
                   Ui.Start()
                   Dim m = Main
                   ' Row 1 is seeded with 2023-12-05 so the calendar opens on December 2023; the
                   ' two Button_raigetsu clicks step over the year end into February 2024.
                   m.table_syushi(1, 3) = "2023" : m.table_syushi(1, 4) = "12" : m.table_syushi(1, 5) = "05"
                   Go(m.textbox_hiduke(1))
                   Dim blankLeftOpen As Boolean
                   Ui.WhenShown(Of pachinko.syushi_nyuryoku_hiduke)(
                       Sub(f)
                           Dim raigetsu = CType(f.Controls.Find("Button_raigetsu", True)(0), Button)
                           raigetsu.PerformClick()
                           raigetsu.PerformClick()
                           ' Cells 41 and 38 lie past February's last day: clicked after a day had
                           ' the focus, they pick nothing.
                           For Each blank In {"41", "38"}
                               Shown(f, "1").Select()
                               Ui.ClickBox(CType(f.Controls.Find("TextBox_hiduke_hi" & blank, True)(0), TextBox))
                           Next
                           ' Read after both blank clicks: the calendar must still be open for the
                           ' click on 29 to pick anything.
                           blankLeftOpen = f.Visible
                           Ui.ClickBox(Shown(f, "29"))
                       End Sub)
                   Ui.PressEnter(m.textbox_hiduke(1))
                   Assert.True(blankLeftOpen)
                   ' 2024 is a leap year, so 29 is a real day of its February, and that day is a
                   ' Thursday, shown as 木.
                   Assert.Equal("2024-02-29 木", m.textbox_hiduke(1).Text)

                   Go(m.textbox_hiduke(2))
                   ' Button_zengyou is pressed when the calendar opens for row 2, copying row 1's
                   ' date into table columns 3 to 5 and into the box.
                   Ui.Answer(Of pachinko.syushi_nyuryoku_hiduke)("Button_zengyou")
                   Ui.PressEnter(m.textbox_hiduke(2))
                   Assert.Equal({"2024", "02", "29"}, {m.table_syushi(2, 3), m.table_syushi(2, 4), m.table_syushi(2, 5)})
                   Assert.Equal("2024-02-29 木", m.textbox_hiduke(2).Text)
               End Sub)
    End Sub
End Class
