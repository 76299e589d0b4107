' Checks the 収支入力 row commands, scrolling, the syushi_touroku view and the save choice at 終了.
' StartWithRecords writes one shop and one machine straight into the form's tables, then builds
' the records on screen. Modal lists and confirmation boxes are answered by Forms timers that poll
' Application.OpenForms, so each timer has to be started before the call that opens its dialog.
' Restart drops every form instance, so the next one reads the data files again.
Imports System.Collections.Generic
Imports System.Linq
Imports pachinko.My

''' <summary>
''' 収支入力's row buttons (行挿入, 行削除, 上に移動, 下に移動), its scroll bar, the one-record view
''' syushi_touroku and 終了. Records are entered through the grid as a user enters them: row 1
''' through its pick-lists, each later row by stepping through its cells, which take the values of
''' the row above.
''' </summary>
Public Class RowTests
    <Fact>
    Public Sub Row_buttons_move_delete_and_insert_records()
        Ui.Run(Sub()
                   StartWithRecords(4)
                   Dim f = Ui.Forms.syushi_nyuryoku
                   f.textbox_bikou(3).Select()
                   ' 下に移動 swaps records 3 and 4, and the cursor line_y follows the record to row
                   ' 4.
                   Ui.Click(f.Button_shita)
                   Assert.Equal({"rec1", "rec2", "rec4", "rec3"}, Shown(f.textbox_bikou, 4))
                   Assert.Equal(4, f.line_y)
                   Ui.Click(f.Button_ue)
                   Assert.Equal({"rec1", "rec2", "rec3", "rec4"}, Shown(f.textbox_bikou, 4))
                   Assert.Equal(3, f.line_y)

                   f.textbox_bikou(2).Select()
                   Ui.Answer(Of msgbox_okcancel)("Button_cancel")
                   ' With Cancel every record and the count stay as they were.
                   Ui.Click(f.Button_gyousakujyo)
                   Assert.Equal({"rec1", "rec2", "rec3", "rec4"}, Shown(f.textbox_bikou, 4))
                   Assert.Equal("4", f.Label_syushikensu2.Text)
                   Ui.Answer(Of msgbox_okcancel)("Button_kakunin")
                   Ui.Click(f.Button_gyousakujyo)
                   ' Deleting row 2 closes the gap: later records move up one and the last row
                   ' goes blank.
                   Assert.Equal({"rec1", "rec3", "rec4", ""}, Shown(f.textbox_bikou, 4))
                   Assert.Equal("3", f.Label_syushikensu2.Text)

                   f.textbox_bikou(1).Select()
                   ' 行挿入 opens a blank record above the cursor row, pushing the rest down. The
                   ' blank does not count, so the count stays 3.
                   Ui.Click(f.Button_gyousounyu)
                   Assert.Equal({"", "rec1", "rec3", "rec4"}, Shown(f.textbox_bikou, 4))
                   Assert.Equal({"", "101", "103", "104"}, Shown(f.textbox_daibangou, 4))
                   Assert.Equal("3", f.Label_syushikensu2.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Scroll_bar_and_moves_at_the_screen_edges_reach_records_past_20()
        Ui.Run(Sub()
                   StartWithRecords(20)
                   Dim f = Ui.Forms.syushi_nyuryoku
                   ' Value 2 starts the view at record 3, so screen rows 19 and 20 are records 21
                   ' and 22, where the next two records are entered.
                   f.VScrollBar_kensu.Value = 2
                   EnterRow(19, "121", "rec21")
                   EnterRow(20, "122", "rec22")
                   Assert.Equal("22", f.Label_syushikensu2.Text)
                   Assert.Equal({"21", "22"}, {f.textbox_bangou(19).Text, f.textbox_bangou(20).Text})
                   Assert.Equal({"rec21", "rec22"}, {f.textbox_bikou(19).Text, f.textbox_bikou(20).Text})
                   ' The farthest a user can drag the bar puts the last record in the top row.
                   f.VScrollBar_kensu.Value = f.VScrollBar_kensu.Maximum - f.VScrollBar_kensu.LargeChange + 1
                   ' With 22 records, that top row holds record 22.
                   Assert.Equal({"22", "rec22"}, {f.textbox_bangou(1).Text, f.textbox_bikou(1).Text})
                   f.VScrollBar_kensu.Value = 0
                   Assert.Equal({"1", "rec1"}, {f.textbox_bangou(1).Text, f.textbox_bikou(1).Text})

                   ' 下に移動 on the bottom row scrolls the view one record, 上に移動 on the top row
                   ' scrolls it back; the cursor stays on the moved record.
                   f.textbox_bikou(20).Select()
                   Ui.Click(f.Button_shita)
                   ' Records 20 and 21 swap. hyouji_pointer 2 means the view now starts at record
                   ' 2, and line_y stays 20.
                   Assert.Equal({20, 2}, {f.line_y, f.hyouji_pointer})
                   ' Screen rows 19 and 20 are records 20 and 21, which after the swap hold rec21
                   ' and rec20.
                   Assert.Equal({"rec21", "rec20"}, {f.textbox_bikou(19).Text, f.textbox_bikou(20).Text})
                   f.textbox_bikou(1).Select()
                   Ui.Click(f.Button_ue)
                   ' Screen row 1 held record 2 (rec2). After the swap record 1 is rec2, and the
                   ' view starts at record 1 again.
                   Assert.Equal({1, 1}, {f.line_y, f.hyouji_pointer})
                   Assert.Equal({"rec2", "rec1"}, Shown(f.textbox_bikou, 2))
                   ' Record 1 has nothing above it.
                   Ui.Click(f.Button_ue)
                   Assert.Equal({"rec2", "rec1"}, Shown(f.textbox_bikou, 2))
               End Sub)
    End Sub

    <Fact>
    Public Sub Scroll_bar_holds_still_while_a_rejected_entry_waits_for_correction()
        Ui.Run(Sub()
                   StartWithRecords(1)
                   Dim f = Ui.Forms.syushi_nyuryoku
                   f.textbox_daibangou(1).Select()
                   ' The text is set directly, and the OK answer is registered before the focus
                   ' leaves, because the refusal comes up on that Leave; the old 台番号 101 returns.
                   f.textbox_daibangou(1).Text = "abc"
                   Ui.Answer(Of msgbox_okonly)("Button_kakunin")
                   f.textbox_bikou(1).Select()
                   Assert.Equal("101", f.textbox_daibangou(1).Text)
                   f.VScrollBar_kensu.Value = 1
                   ' The scroll is undone: the bar reads 0 again and the view still starts at
                   ' record 1.
                   Assert.Equal({0, 1}, {f.VScrollBar_kensu.Value, f.hyouji_pointer})
                   Assert.Equal("1", f.textbox_bangou(1).Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Number_cell_opens_the_record_in_full()
        Ui.Run(Sub()
                   StartWithRecords(2)
                   Dim f = Ui.Forms.syushi_nyuryoku
                   ' The view is expected to show the balance 4500 − 3000 = 1500.
                   TypeInto(f.textbox_kashidama(2), "4")
                   TypeInto(f.TextBox_shisyutsu2, "3000")
                   TypeInto(f.TextBox_syunyu2, "4500")
                   ' Slot 4 of the hours list and slot 5 of the minutes list give 2 and 3, as the
                   ' view's asserts expect.
                   Pick(f.textbox_kadoujikan_jikan(2), "TextBox_jikan4")
                   Pick(f.textbox_kadoujikan_fun(2), "TextBox_fun5")
                   f.textbox_bangou(2).Select()
                   ' Enter on the number cell opens the record in syushi_touroku and hides the
                   ' grid until Button_syuryou closes the view.
                   Ui.PressEnter(f.textbox_bangou(2))
                   Dim v = Ui.Forms.syushi_touroku
                   Assert.False(f.Visible)
                   ' The record's date is expected to be today's, with the weekday character taken
                   ' from the string by DayOfWeek, whose 0 is Sunday.
                   Assert.Equal({"2", Today.ToString("yyyy-MM-dd ") & "日月火水木金土"(Today.DayOfWeek), "現金", "ShopA", "MachX", "パチンコ",
                                 "102", "4.000", "3000", "4500", "1500", "2", "3", "rec2"},
                                {v.TextBox_bangou.Text, v.TextBox_hiduke.Text, v.TextBox_syushikubun.Text, v.TextBox_mise.Text,
                                 v.TextBox_kisyu.Text, v.TextBox_kisyukubun.Text, v.TextBox_daibangou.Text, v.TextBox_kashidama.Text,
                                 v.TextBox_shisyutsu.Text, v.TextBox_syunyu.Text, v.TextBox_syushi.Text, v.TextBox_jikan.Text,
                                 v.TextBox_fun.Text, v.TextBox_bikou.Text})
                   v.Button_syuryou.PerformClick()
                   Assert.True(f.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Record_without_a_shop_shows_its_other_fields()
        Ui.Run(Sub()
                   Ui.Start()
                   Dim f = Ui.Forms.syushi_nyuryoku
                   ' Only the date cell is entered; kind, shop and machine stay empty, yet a
                   ' double-click on the number cell still opens the view.
                   f.textbox_hiduke(1).Select()
                   TypeInto(f.textbox_daibangou(1), "77")
                   TypeInto(f.TextBox_shisyutsu1, "500")
                   TypeInto(f.textbox_bikou(1), "no shop yet")
                   f.textbox_bangou(1).Select()
                   Ui.Raise(f.textbox_bangou(1), "OnDoubleClick")
                   Dim v = Ui.Forms.syushi_touroku
                   Assert.Equal({"", "77", "500", "no shop yet"},
                                {v.TextBox_mise.Text, v.TextBox_daibangou.Text, v.TextBox_shisyutsu.Text, v.TextBox_bikou.Text})
                   v.Button_syuryou.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub Exit_saves_the_data_files_only_when_told_to()
        Ui.Run(Sub()
                   StartWithRecords(3)
                   Dim f = Ui.Forms.syushi_nyuryoku
                   ' Scrolled one record so that the restart can show the view still starting at
                   ' record 2.
                   f.VScrollBar_kensu.Value = 1
                   ' 登録 yes, 終了 cancelled: the program stays, the files hold the records.
                   AnswerInTurn("Button_kakunin", "Button_cancel")
                   Ui.Click(f.Button_syuryou)
                   Assert.True(f.Visible)
                   Restart()
                   f = Ui.Forms.syushi_nyuryoku
                   ' The restarted form starts at record 2 again, and the shop and machine names
                   ' come back with the records.
                   Assert.Equal({"2", "3"}, Shown(f.textbox_bangou, 2))
                   Assert.Equal({"rec2", "ShopA", "MachX"}, {f.textbox_bikou(1).Text, f.textbox_mise(1).Text, f.textbox_kisyu(1).Text})
                   Assert.Equal("3", f.Label_syushikensu2.Text)

                   ' 登録 no: the deletion is not written.
                   f.VScrollBar_kensu.Value = 0
                   f.textbox_bikou(1).Select()
                   Ui.Answer(Of msgbox_okcancel)("Button_kakunin")
                   Ui.Click(f.Button_gyousakujyo)
                   Assert.Equal("2", f.Label_syushikensu2.Text)
                   ' 登録 is refused and 終了 is cancelled too, so the program stays open for the
                   ' restart.
                   AnswerInTurn("Button_cancel", "Button_cancel")
                   Ui.Click(f.Button_syuryou)
                   Restart()
                   f = Ui.Forms.syushi_nyuryoku
                   f.VScrollBar_kensu.Value = 0
                   ' The files still hold all three records.
                   Assert.Equal({"rec1", "rec2", "rec3"}, Shown(f.textbox_bikou, 3))
                   Assert.Equal("3", f.Label_syushikensu2.Text)
               End Sub)
    End Sub

    ''' <summary>Fresh program with one shop and one machine (as 店登録 and 機種登録 store them)
    ''' and n records typed into the grid; record r has 台番号 100+r and 備考 "rec" r.</summary>
    Private Shared Sub StartWithRecords(n As Integer)
        Ui.Start()
        Dim f = Ui.Forms.syushi_nyuryoku
        ' Written to the tables directly, so neither register screen is opened.
        f.table_mise(1, 2) = "ShopA" : f.table_mise(1, 54) = "0"
        f.table_kisyu(1, 2) = "MachX" : f.table_kisyu(1, 54) = "0" : f.table_kisyu(1, 55) = "1"
        ' Row 1 starts at its date cell; then kind, shop and machine are each picked from slot 2
        ' of their lists.
        f.textbox_hiduke(1).Select()
        Pick(f.textbox_syushikubun(1), "TextBox_syushikubun2")
        Pick(f.textbox_mise(1), "TextBox_mise2")
        Pick(f.textbox_kisyu(1), "TextBox_kisyu2")
        For r = 1 To n
            ' Record r gets 台番号 100 + r (101 for record 1) and 備考 "rec" plus r.
            EnterRow(r, (100 + r).ToString(), "rec" & r)
        Next
    End Sub

    ''' <summary>Steps through the cells of screen row r, typing 台番号 and 備考.</summary>
    Private Shared Sub EnterRow(r As Integer, daibangou As String, bikou As String)
        Dim f = Ui.Forms.syushi_nyuryoku
        ' The cells are entered in grid order so each takes the value of the row above; selecting
        ' the number cell last makes 備考 run its Leave.
        f.textbox_hiduke(r).Select()
        f.textbox_syushikubun(r).Select()
        f.textbox_mise(r).Select()
        f.textbox_kisyu(r).Select()
        TypeInto(f.textbox_daibangou(r), daibangou)
        TypeInto(f.textbox_bikou(r), bikou)
        f.textbox_bangou(r).Select()
    End Sub

    Private Shared Sub TypeInto(box As TextBox, text As String)
        box.Select()
        ' Setting Text does not run Leave; moving the focus to row 1's number cell does, so every
        ' typed value is checked and stored before the next step.
        box.Text = text
        Ui.Forms.syushi_nyuryoku.textbox_bangou(1).Select()
    End Sub

    ''' <summary>Opens the cell's pick-list with the Enter key and picks the named item the same way.</summary>
    Private Shared Sub Pick(cell As TextBox, item As String)
        ' Enter opens the list as a modal form, and the press does not return until the list
        ' closes; the timer's ticks are handled by the modal loop in the meantime.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.Modal AndAlso f.Visible Then
                                           ' Disposed on the first modal form found, so the pick
                                           ' runs once; a tick that finds none just waits for the
                                           ' next.
                                           timer.Dispose()
                                           Dim box = f.Controls.Find(item, True)(0)
                                           box.Select()
                                           ' The item is picked with Enter, the same key that
                                           ' opened the list.
                                           Ui.PressEnter(box)
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        cell.Select()
        Ui.PressEnter(cell)
    End Sub

    ''' <summary>Answers the next msgbox_okcancel boxes, one button each, in turn.</summary>
    Private Shared Sub AnswerInTurn(ParamArray buttons As String())
        ' Each box is answered once. The list stops a box from taking a second button, and its
        ' count chooses the next button: the first box gets buttons(0), the second buttons(1).
        Dim answered As New List(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If TypeOf f Is msgbox_okcancel AndAlso f.Visible AndAlso Not answered.Contains(f) Then
                                           answered.Add(f)
                                           ' Disposed when the last box is reached. The method
                                           ' itself returns at once, so the answers happen later,
                                           ' during the click that shows the boxes.
                                           If answered.Count = buttons.Length Then timer.Dispose()
                                           CType(f.Controls.Find(buttons(answered.Count - 1), True)(0), Button).PerformClick()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Starts the program again on the data files as they are now.</summary>
    Private Shared Sub Restart()
        ' Every form-typed My.Forms property is set to Nothing, so the next access through
        ' Ui.Forms creates a new instance, which loads the data files again.
        For Each p In GetType(MyProject.MyForms).GetProperties()
            If GetType(Form).IsAssignableFrom(p.PropertyType) Then p.SetValue(Ui.Forms, Nothing)
        Next
        Ui.Forms.syushi_nyuryoku.Show()
        ' DoEvents lets the new form handle its pending messages before the asserts read it.
        Application.DoEvents()
    End Sub

    Private Shared Function Shown(column As TextBox(), n As Integer) As String()
        ' Element 0 of the column arrays is skipped so that index 1 is screen row 1; the texts of
        ' the first n rows are returned in screen order.
        Return column.Skip(1).Take(n).Select(Function(b) b.Text).ToArray()
    End Function
End Class
