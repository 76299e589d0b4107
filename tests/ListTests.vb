Imports System.Reflection

''' <summary>店登録 (mise_touroku) and 機種登録 (kisyu_touroku, kisyu_touroku_kisyukubun).</summary>
Public Class ListTests

    ''' <summary>Focuses the box (its Enter handlers pick the row) and types the text.</summary>
    Private Shared Sub Type(box As TextBox, text As String)
        box.Select()
        box.Text = text
    End Sub

    ''' <summary>Raises a protected event method such as OnClick or OnDoubleClick, as a mouse would.</summary>
    Private Shared Sub Raise(c As Control, method As String)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Runs the action on the next shown (modal) form of type T.</summary>
    Private Shared Sub WhenShown(Of T As Form)(action As Action(Of T))
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In System.Windows.Forms.Application.OpenForms
                                       If TypeOf f Is T AndAlso f.Visible Then
                                           timer.Stop()
                                           timer.Dispose()
                                           action(CType(f, T))
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Clicks the button as a mouse does: focus moves to it first, so the box left saves its text.</summary>
    Private Shared Sub Click(b As Button)
        b.Select()
        b.PerformClick()
    End Sub

    ''' <summary>Opens the input screen's 店 or 機種 pick-list on row 1, reads its names and picks row n.</summary>
    Private Shared Function Pick(Of T As Form)(cell As TextBox, n As Integer) As List(Of String)
        Dim names As New List(Of String)
        cell.Select()
        WhenShown(Of T)(Sub(f)
                            For i = 2 To 5
                                names.Add(f.Controls.Find(cell.Name.TrimEnd("1"c) & i, True)(0).Text)
                            Next
                            Dim box = f.Controls.Find(cell.Name.TrimEnd("1"c) & n, True)(0)
                            box.Select()
                            Raise(box, "OnClick")
                        End Sub)
        Raise(cell, "OnDoubleClick")
        Return names
    End Function

    <Fact>
    Public Sub Shops_and_machines_entered_show_in_the_input_screen()
        Ui.Run(Sub()
                   Ui.Start()
                   Dim main = Ui.Forms.syushi_nyuryoku
                   main.Button_mise.PerformClick()
                   Dim mise = Ui.Forms.mise_touroku
                   Type(mise.TextBox_mise_meisyou1, "ShopA")
                   Type(mise.TextBox_mise_bikou1, "near station")
                   Type(mise.TextBox_mise_meisyou2, "ShopB")
                   mise.Button_syuryou.PerformClick()
                   Assert.True(main.Visible)

                   main.Button_kisyu.PerformClick()
                   Dim kisyu = Ui.Forms.kisyu_touroku
                   Type(kisyu.TextBox_kisyu_meisyou1, "MachA")
                   Type(kisyu.TextBox_kisyu_meisyou2, "MachB")
                   kisyu.TextBox_kisyukubun2.Select()
                   WhenShown(Of kisyu_touroku_kisyukubun)(Sub(f)
                                                             f.TextBox_kisyukubun3.Select()
                                                             Raise(f.TextBox_kisyukubun3, "OnClick")
                                                         End Sub)
                   Raise(kisyu.TextBox_kisyukubun2, "OnDoubleClick")
                   Assert.Equal("スロット", kisyu.TextBox_kisyukubun2.Text)
                   kisyu.Button_syuryou.PerformClick()

                   Assert.Equal({"ShopA", "ShopB", "", ""}, Pick(Of syushi_nyuryoku_mise)(main.TextBox_mise1, 2))
                   Assert.Equal({"MachA", "MachB", "", ""}, Pick(Of syushi_nyuryoku_kisyu)(main.TextBox_kisyu1, 3))
                   Assert.Equal("ShopA", main.TextBox_mise1.Text)
                   Assert.Equal("MachB", main.TextBox_kisyu1.Text)
                   Assert.Equal("スロット", main.TextBox_kisyukubun1.Text)

                   main.Button_mise.PerformClick()
                   mise = Ui.Forms.mise_touroku
                   Assert.Equal("near station", mise.TextBox_mise_bikou1.Text)
                   Type(mise.TextBox_mise_meisyou1, "ShopX")
                   mise.Button_syuryou.PerformClick()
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
                   Type(mise.TextBox_mise_meisyou1, "ShopA")
                   Type(mise.TextBox_mise_meisyou2, "ShopB")
                   main.syushi_ichiran_mise_bangou = 2
                   main.hibetsu_syukei_mise_bangou = 1
                   Ui.Answer(Of msgbox_okcancel)("Button_cancel")
                   Click(mise.Button_sakujyo)
                   Assert.StartsWith("店番号 2", main.msgbox_msg)
                   Assert.Equal("ShopB", mise.TextBox_mise_meisyou2.Text)
                   Assert.Equal("2", mise.Label_misekensu2.Text)
                   Ui.Answer(Of msgbox_okcancel)("Button_kakunin")
                   Click(mise.Button_sakujyo)
                   Assert.Equal("", mise.TextBox_mise_meisyou2.Text)
                   Assert.Equal("1", mise.Label_misekensu2.Text)
                   Assert.Equal(0, main.syushi_ichiran_mise_bangou)
                   Assert.Equal(1, main.hibetsu_syukei_mise_bangou)
                   mise.Button_syuryou.PerformClick()

                   main.Button_kisyu.PerformClick()
                   Dim kisyu = Ui.Forms.kisyu_touroku
                   Type(kisyu.TextBox_kisyu_meisyou1, "MachA")
                   Type(kisyu.TextBox_kisyu_meisyou2, "MachB")
                   kisyu.TextBox_kisyu_meisyou1.Select()
                   Ui.Answer(Of msgbox_okcancel)("Button_cancel")
                   Click(kisyu.Button_sakujyo)
                   Assert.Equal("MachA", kisyu.TextBox_kisyu_meisyou1.Text)
                   Ui.Answer(Of msgbox_okcancel)("Button_kakunin")
                   Click(kisyu.Button_sakujyo)
                   Assert.Equal("", kisyu.TextBox_kisyu_meisyou1.Text)
                   Assert.Equal("", kisyu.TextBox_kisyukubun1.Text)
                   Assert.Equal("1", kisyu.Label_kisyukensu2.Text)
                   kisyu.Button_syuryou.PerformClick()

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
                   kisyu.VScrollBar_syukei.Value = 10
                   kisyu.TextBox_kisyu_meisyou3.Select()
                   kisyu.TextBox_kisyu_bangou15.Select()
                   Ui.Answer(Of msgbox_okcancel)("Button_cancel")
                   Click(kisyu.Button_sakujyo)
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
                   Type(kisyu.TextBox_kisyu_meisyou1, "MachA")
                   kisyu.TextBox_kisyukubun1.Select()
                   Assert.Equal("パチンコ", kisyu.TextBox_kisyukubun1.Text)
                   Assert.Equal("1", kisyu.Label_kisyukensu2.Text)

                   Dim stillOpen As Boolean
                   WhenShown(Of kisyu_touroku_kisyukubun)(Sub(f)
                                                             f.TextBox_kisyukubun4.Select()
                                                             Raise(f.TextBox_kisyukubun4, "OnClick")
                                                             stillOpen = f.Visible
                                                             f.TextBox_kisyukubun3.Select()
                                                             Raise(f.TextBox_kisyukubun3, "OnClick")
                                                         End Sub)
                   Raise(kisyu.TextBox_kisyukubun1, "OnDoubleClick")
                   Assert.True(stillOpen)
                   Assert.Equal("2", main.table_kisyu(1, Enum_kisyu_table.kisyukubun))

                   Type(kisyu.TextBox_kisyu_meisyou1, "")
                   kisyu.TextBox_kisyu_bikou1.Select()
                   Assert.Equal("0", kisyu.Label_kisyukensu2.Text)
                   kisyu.Button_syuryou.PerformClick()
               End Sub)
    End Sub

End Class
