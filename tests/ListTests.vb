''' <summary>店登録 (mise_touroku) and 機種登録 (kisyu_touroku, kisyu_touroku_kisyukubun).</summary>
Public Class ListTests

    ''' <summary>Opens the input screen's 店 or 機種 pick-list on row 1, reads its names and picks row n.</summary>
    Private Shared Function Pick(Of T As Form)(cell As TextBox, n As Integer) As List(Of String)
        ' Names are gathered inside the callback while the list is open, and returned after it
        ' closes.
        Dim names As New List(Of String)
        cell.Select()
        Ui.WhenShown(Of T)(Sub(f)
                               ' Slots 2 to 5 are read. The assertions expect the first registered
                               ' name in slot 2, and n counts slots the same way: n = 2 picks the
                               ' first name.
                               For i = 2 To 5
                                   ' The slot name is the cell name without its trailing 1, e.g.
                                   ' TextBox_mise1 gives TextBox_mise and then TextBox_mise2.
                                   ' TrimEnd strips every trailing 1, so only row 1 cells fit
                                   ' here.
                                   names.Add(f.Controls.Find(cell.Name.TrimEnd("1"c) & i, True)(0).Text)
                               Next
                               Dim box = f.Controls.Find(cell.Name.TrimEnd("1"c) & n, True)(0)
                               ' The slot gets the focus before its click is raised, as a real
                               ' click would give it.
                               box.Select()
                               Ui.Raise(box, "OnClick")
                           End Sub)
        ' Here the list is opened with a double-click, while the input tests open the same lists
        ' with Enter.
        Ui.Raise(cell, "OnDoubleClick")
        Return names
    End Function

    <Fact>
    Public Sub Shops_and_machines_entered_show_in_the_input_screen()
        Ui.Run(Sub()
                   Ui.Start()
                   Dim main = Ui.Forms.syushi_nyuryoku
                   main.Button_mise.PerformClick()
                   Dim mise = Ui.Forms.mise_touroku
                   Ui.Type(mise.TextBox_mise_meisyou1, "ShopA")
                   Ui.Type(mise.TextBox_mise_bikou1, "near station")
                   Ui.Type(mise.TextBox_mise_meisyou2, "ShopB")
                   mise.Button_syuryou.PerformClick()
                   ' Closing 店登録 with Button_syuryou brings the input screen back.
                   Assert.True(main.Visible)

                   main.Button_kisyu.PerformClick()
                   Dim kisyu = Ui.Forms.kisyu_touroku
                   Ui.Type(kisyu.TextBox_kisyu_meisyou1, "MachA")
                   Ui.Type(kisyu.TextBox_kisyu_meisyou2, "MachB")
                   kisyu.TextBox_kisyukubun2.Select()
                   Ui.WhenShown(Of kisyu_touroku_kisyukubun)(Sub(f)
                                                                ' Slot 3 of the kind list holds スロット.
                                                                f.TextBox_kisyukubun3.Select()
                                                                Ui.Raise(f.TextBox_kisyukubun3, "OnClick")
                                                            End Sub)
                   Ui.Raise(kisyu.TextBox_kisyukubun2, "OnDoubleClick")
                   Assert.Equal("スロット", kisyu.TextBox_kisyukubun2.Text)
                   kisyu.Button_syuryou.PerformClick()

                   ' Registered names fill the lists from slot 2 in order, with unused slots
                   ' blank. Slot 2 of the shop list picks ShopA, slot 3 of the machine list picks
                   ' MachB, and the machine's kind comes with it.
                   Assert.Equal({"ShopA", "ShopB", "", ""}, Pick(Of syushi_nyuryoku_mise)(main.TextBox_mise1, 2))
                   Assert.Equal({"MachA", "MachB", "", ""}, Pick(Of syushi_nyuryoku_kisyu)(main.TextBox_kisyu1, 3))
                   Assert.Equal("ShopA", main.TextBox_mise1.Text)
                   Assert.Equal("MachB", main.TextBox_kisyu1.Text)
                   Assert.Equal("スロット", main.TextBox_kisyukubun1.Text)

                   main.Button_mise.PerformClick()
                   mise = Ui.Forms.mise_touroku
                   ' The 備考 typed earlier is still there when the register is reopened.
                   Assert.Equal("near station", mise.TextBox_mise_bikou1.Text)
                   Ui.Type(mise.TextBox_mise_meisyou1, "ShopX")
                   mise.Button_syuryou.PerformClick()
                   ' Renaming shop 1 in the register changes row 1 of the grid after 終了, so the
                   ' grid follows the register entry rather than keeping the old text.
                   Assert.Equal("ShopX", main.TextBox_mise1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Delete_needs_OK_and_the_deleted_entries_leave_the_pick_lists()
        Ui.Run(Sub()
                   Ui.Start()
                   Dim main = Ui.Forms.syushi_nyuryoku
                   main.Button_mise.PerformClick()
                   Dim mise = Ui.Forms.mise_touroku
                   Ui.Type(mise.TextBox_mise_meisyou1, "ShopA")
                   Ui.Type(mise.TextBox_mise_meisyou2, "ShopB")
                   ' These two numbers point at shop 2 and shop 1; deleting shop 2 must reset only
                   ' the one that points at it.
                   main.syushi_ichiran_mise_bangou = 2
                   main.hibetsu_syukei_mise_bangou = 1
                   ' Cancel leaves the entry and the count unchanged. The message names shop 2,
                   ' the entry typed into last.
                   Ui.Answer(Of msgbox_okcancel)("Button_cancel")
                   Ui.Click(mise.Button_sakujyo)
                   Assert.StartsWith("店番号 2", main.msgbox_msg)
                   Assert.Equal("ShopB", mise.TextBox_mise_meisyou2.Text)
                   Assert.Equal("2", mise.Label_misekensu2.Text)
                   Ui.Answer(Of msgbox_okcancel)("Button_kakunin")
                   Ui.Click(mise.Button_sakujyo)
                   Assert.Equal("", mise.TextBox_mise_meisyou2.Text)
                   Assert.Equal("1", mise.Label_misekensu2.Text)
                   ' syushi_ichiran_mise_bangou pointed at the deleted shop and drops to 0;
                   ' hibetsu_syukei_mise_bangou pointed at shop 1 and keeps its value.
                   Assert.Equal(0, main.syushi_ichiran_mise_bangou)
                   Assert.Equal(1, main.hibetsu_syukei_mise_bangou)
                   mise.Button_syuryou.PerformClick()

                   main.Button_kisyu.PerformClick()
                   Dim kisyu = Ui.Forms.kisyu_touroku
                   Ui.Type(kisyu.TextBox_kisyu_meisyou1, "MachA")
                   Ui.Type(kisyu.TextBox_kisyu_meisyou2, "MachB")
                   ' Focus goes to slot 1 so that 削除 acts on MachA.
                   kisyu.TextBox_kisyu_meisyou1.Select()
                   Ui.Answer(Of msgbox_okcancel)("Button_cancel")
                   Ui.Click(kisyu.Button_sakujyo)
                   Assert.Equal("MachA", kisyu.TextBox_kisyu_meisyou1.Text)
                   Ui.Answer(Of msgbox_okcancel)("Button_kakunin")
                   Ui.Click(kisyu.Button_sakujyo)
                   Assert.Equal("", kisyu.TextBox_kisyu_meisyou1.Text)
                   ' Deleting a machine blanks both its name and its kind; MachB stays in slot 2
                   ' and the count drops to 1.
                   Assert.Equal("", kisyu.TextBox_kisyukubun1.Text)
                   Assert.Equal("1", kisyu.Label_kisyukensu2.Text)
                   kisyu.Button_syuryou.PerformClick()

                   ' Deleted entries leave the lists and what remains moves up, so MachB,
                   ' registered second, is now the first name listed.
                   Assert.Equal({"ShopA", "", "", ""}, Pick(Of syushi_nyuryoku_mise)(main.TextBox_mise1, 2))
                   Assert.Equal({"MachB", "", "", ""}, Pick(Of syushi_nyuryoku_kisyu)(main.TextBox_kisyu1, 2))
               End Sub)
    End Sub

    <Fact>
    Public Sub Number_box_on_rows_11_to_20_selects_its_own_machine()
        Ui.Run(Sub()
                   Ui.Start()
                   Ui.Forms.syushi_nyuryoku.Button_kisyu.PerformClick()
                   Dim kisyu = Ui.Forms.kisyu_touroku
                   ' The register view is scrolled down ten entries, so screen row 15 shows
                   ' machine 15 + 10 = 25.
                   kisyu.VScrollBar_syukei.Value = 10
                   kisyu.TextBox_kisyu_meisyou3.Select()
                   ' The number box takes the focus after a name box on another row, and 削除 then
                   ' names the number box's machine rather than row 3's.
                   kisyu.TextBox_kisyu_bangou15.Select()
                   Ui.Answer(Of msgbox_okcancel)("Button_cancel")
                   Ui.Click(kisyu.Button_sakujyo)
                   Assert.StartsWith("機種番号 25", Ui.Forms.syushi_nyuryoku.msgbox_msg)
                   kisyu.Button_syuryou.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub Machine_kind_defaults_to_the_first_kind_and_a_blank_kind_is_refused()
        Ui.Run(Sub()
                   Ui.Start()
                   Dim main = Ui.Forms.syushi_nyuryoku
                   main.Button_kisyu.PerformClick()
                   Dim kisyu = Ui.Forms.kisyu_touroku
                   Ui.Type(kisyu.TextBox_kisyu_meisyou1, "MachA")
                   kisyu.TextBox_kisyukubun1.Select()
                   ' Leaving a new name for the kind box fills in パチンコ and counts the entry.
                   Assert.Equal("パチンコ", kisyu.TextBox_kisyukubun1.Text)
                   Assert.Equal("1", kisyu.Label_kisyukensu2.Text)

                   Dim stillOpen As Boolean
                   Ui.WhenShown(Of kisyu_touroku_kisyukubun)(Sub(f)
                                                                ' Slot 4 is a blank kind. Clicking it leaves the
                                                                ' list open, which stillOpen records before slot 3
                                                                ' is clicked.
                                                                f.TextBox_kisyukubun4.Select()
                                                                Ui.Raise(f.TextBox_kisyukubun4, "OnClick")
                                                                stillOpen = f.Visible
                                                                f.TextBox_kisyukubun3.Select()
                                                                Ui.Raise(f.TextBox_kisyukubun3, "OnClick")
                                                            End Sub)
                   Ui.Raise(kisyu.TextBox_kisyukubun1, "OnDoubleClick")
                   Assert.True(stillOpen)
                   ' Slot 3, shown as スロット in the first test, is stored in table_kisyu as "2".
                   Assert.Equal("2", main.table_kisyu(1, Enum_kisyu_table.kisyukubun))

                   ' Emptying the name and leaving the row removes the entry from the count.
                   Ui.Type(kisyu.TextBox_kisyu_meisyou1, "")
                   kisyu.TextBox_kisyu_bikou1.Select()
                   Assert.Equal("0", kisyu.Label_kisyukensu2.Text)
                   kisyu.Button_syuryou.PerformClick()
               End Sub)
    End Sub

End Class
