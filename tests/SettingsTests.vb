' Drives the settei and syokika screens through the default form instances in Ui.Forms. The tests
' check that a renamed kind reaches the input pick-list, that each 初期値 button resets only its own
' kind list and only after OK, that 収支.csv is written only after OK, and that the reset changes
' nothing on cancel but rewrites the data files on OK. Tables are filled directly by AddRecords.
' Every confirmation is answered with Ui.Answer before the click that raises it.
Imports System.Collections.Generic
Imports System.IO
Imports System.Linq
Imports System.Text

''' <summary>設定 (settei) and 初期化 (syokika): kind names, 初期値, 収支.csv and the reset.</summary>
Public Class SettingsTests
    ''' <summary>
    ''' CSV lines are decoded with this fixed code page, so the Japanese header and cells compare as
    ''' text.
    ''' </summary>
    Private Shared ReadOnly SJis As Encoding = Encoding.GetEncoding(932)

    <Fact>
    Public Sub Renamed_kind_shows_in_the_input_pick_list()
        Ui.Run(Sub()
                   Ui.Start()
                   Dim f = Ui.Forms
                   f.syushi_nyuryoku.Button_settei.PerformClick()
                   ' The box is focused before its text changes, as when typing. Button_syuryou
                   ' must then carry the new name back to syushi_nyuryoku for the pick-list below
                   ' to show it.
                   f.settei.TextBox_syushikubun3.Select()
                   f.settei.TextBox_syushikubun3.Text = "カード"
                   f.settei.Button_syuryou.PerformClick()
                   Assert.True(f.syushi_nyuryoku.Visible)

                   ' Row 1's 収支区分 pick-list: its fourth box is kind 3; choosing it fills the row.
                   Dim shown As String = Nothing
                   ' The callback runs while the pick-list is open, so it is registered before the
                   ' double-click that opens it. It records what box 4 shows, then clicks it to
                   ' choose that kind.
                   Ui.WhenShown(Sub(p As syushi_nyuryoku_syushikubun)
                                    shown = p.TextBox_syushikubun4.Text
                                    p.TextBox_syushikubun4.Select()
                                    Ui.Raise(p.TextBox_syushikubun4, "OnClick")
                                End Sub)
                   f.syushi_nyuryoku.textbox_syushikubun(1).Select()
                   Ui.Raise(f.syushi_nyuryoku.textbox_syushikubun(1), "OnDoubleClick")
                   Assert.Equal("カード", shown)
                   Assert.Equal("カード", f.syushi_nyuryoku.textbox_syushikubun(1).Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Defaults_come_back_only_after_OK_and_only_on_their_own_side()
        Ui.Run(Sub()
                   Ui.Start()
                   Dim f = Ui.Forms
                   Dim t = f.syushi_nyuryoku.table_control
                   ' Indices 11 to 19 of table_control hold 収支区分 kinds 1 to 9, and 21 to 29 hold
                   ' 機種区分 kinds 1 to 9. This renames kind 3 and fills kind 9 on each side.
                   t(13) = "カード" : t(19) = "X" : t(23) = "アレパチ" : t(29) = "Y"
                   f.syushi_nyuryoku.Button_settei.PerformClick()

                   Ui.Answer(Of msgbox_okcancel)("Button_cancel")
                   f.settei.Button_syushikubun_syokichi.PerformClick()
                   Assert.Equal("カード", f.settei.TextBox_syushikubun3.Text)

                   Ui.Answer(Of msgbox_okcancel)("Button_kakunin")
                   f.settei.Button_syushikubun_syokichi.PerformClick()
                   Assert.Equal({"現金", "貯玉", "", "", "", "", "", "", ""}, f.settei.textbox_syushikubun.Skip(1).Select(Function(b) b.Text))
                   ' Resetting 収支区分 leaves the 機種区分 boxes untouched, so kind 3 there keeps its
                   ' renamed value.
                   Assert.Equal("アレパチ", f.settei.TextBox_kisyukubun3.Text)

                   Ui.Answer(Of msgbox_okcancel)("Button_kakunin")
                   f.settei.Button_kisyukubun_syokichi.PerformClick()
                   Assert.Equal({"パチンコ", "スロット", "", "", "", "", "", "", ""}, f.settei.textbox_kisyukubun.Skip(1).Select(Function(b) b.Text))
                   ' t was fetched before the resets, so these checks pass only if the resets
                   ' write into that same table_control. Kinds 3 to 9 come back empty on both
                   ' sides.
                   Assert.Equal({"現金", "貯玉", "", "", "", "", "", "", ""}, t.Skip(11).Take(9))
                   Assert.Equal({"パチンコ", "スロット", "", "", "", "", "", "", ""}, t.Skip(21).Take(9))
                   f.settei.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub Csv_is_written_only_after_OK_with_one_line_per_record()
        Ui.Run(Sub()
                   Ui.Start()
                   Dim f = Ui.Forms
                   AddRecords()
                   ' Machine 2 is deleted after record 2 used it: its kind column is blank.
                   f.syushi_nyuryoku.table_kisyu(2, 55) = ""
                   f.syushi_nyuryoku.Button_settei.PerformClick()
                   Dim csv = Path.Combine(Ui.DataDirectory, "収支.csv")

                   Ui.Answer(Of msgbox_okcancel)("Button_cancel")
                   f.settei.Button_csv.PerformClick()
                   Assert.False(File.Exists(csv))

                   Ui.Answer(Of msgbox_okcancel)("Button_kakunin")
                   f.settei.Button_csv.PerformClick()
                   ' Each record is one line with every field quoted. The date joins columns 3, 4
                   ' and 5 unpadded, plus a weekday. 収支 is 収入 minus 支出, with a leading space when
                   ' positive (12000 - 5000 gives " 7000") and a minus when negative (3000 - 10000
                   ' gives -7000). Record 2's empty hours, minutes and note stay empty fields.
                   Assert.Equal({
                       """番号"",""日付"",""収支区分"",""店"",""機種"",""機種区分"",""台番号"",""貸玉"",""支出"",""収入"",""収支"",""時間"",""分"",""備考""",
                       """1"",""2024-5-3 金"",""現金"",""駅前"",""海"",""パチンコ"",""12"",""4.000"",""5000"",""12000"","" 7000"",""2"",""30"",""メモ""",
                       """2"",""2024-5-4 土"",""貯玉"",""駅前"",""沖"","""",""7"",""4.000"",""10000"",""3000"",""-7000"","""","""","""""},
                       File.ReadAllLines(csv, SJis))
                   Assert.Contains("収支.csv", f.settei.Label_msg.Text)

                   ' A double quote in a note is doubled, so the field stays one field.
                   f.syushi_nyuryoku.table_syushi(2, 31) = "台""A"""
                   Ui.Answer(Of msgbox_okcancel)("Button_kakunin")
                   f.settei.Button_csv.PerformClick()
                   ' Element 2 is record 2's line; the note is wrapped in quotes and each inner
                   ' quote is doubled.
                   Assert.EndsWith(",""台""""A""""""", File.ReadAllLines(csv, SJis)(2))
                   f.settei.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub Reset_changes_nothing_on_no_and_clears_everything_on_yes()
        Ui.Run(Sub()
                   Ui.Start()
                   Dim f = Ui.Forms
                   AddRecords()
                   f.syushi_nyuryoku.table_control(13) = "カード"
                   ' Saving first puts the records and the renamed kind on disk, so the snapshot
                   ' differs from the shipped files and the cancel check has something to catch.
                   f.syushi_nyuryoku.file_save()
                   Dim saved = DataFiles()
                   f.syushi_nyuryoku.Button_settei.PerformClick()
                   f.settei.Button_syokika.PerformClick()
                   Assert.False(f.settei.Visible)

                   Ui.Answer(Of msgbox_okcancel)("Button_cancel")
                   f.syokika.Button_yugisya_syokika.PerformClick()
                   Assert.Equal("2", f.syushi_nyuryoku.Label_syushikensu2.Text)
                   Assert.Equal("駅前", f.syushi_nyuryoku.table_mise(1, 2))
                   ' Cancel leaves the in-memory count and shop, and every .dat file, byte for
                   ' byte as saved.
                   Assert.Equal(saved, DataFiles())

                   ' Yes takes two answers: the OK/cancel confirmation, then the OK-only notice
                   ' after it.
                   Ui.Answer(Of msgbox_okcancel)("Button_kakunin")
                   Ui.Answer(Of msgbox_okonly)("Button_kakunin")
                   f.syokika.Button_yugisya_syokika.PerformClick()
                   Assert.True(f.settei.Visible)
                   Assert.Equal("", f.settei.TextBox_syushikubun3.Text)
                   Assert.Equal("0", f.syushi_nyuryoku.Label_syushikensu2.Text)
                   Assert.Equal("", f.syushi_nyuryoku.textbox_mise(1).Text)
                   ' The rewritten files are the shipped empty books, byte for byte.
                   Dim pristine = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "pristine")
                   For Each name In saved.Keys
                       Assert.Equal(File.ReadAllBytes(Path.Combine(pristine, name)), File.ReadAllBytes(Path.Combine(Ui.DataDirectory, name)))
                   Next

                   ' A new start reads the same empty books.
                   f.settei.Button_syuryou.PerformClick()
                   ' Setting each form-typed property of My.Forms to Nothing drops its default
                   ' instance. Show below therefore builds a new syushi_nyuryoku that reads the
                   ' rewritten files rather than the old in-memory tables.
                   For Each p In GetType(My.MyProject.MyForms).GetProperties()
                       If GetType(Form).IsAssignableFrom(p.PropertyType) Then p.SetValue(f, Nothing)
                   Next
                   f.syushi_nyuryoku.Show()
                   Assert.Equal("0", f.syushi_nyuryoku.Label_syushikensu2.Text)
                   Assert.Equal("現金", f.syushi_nyuryoku.table_control(11))
                   Assert.Equal("", f.syushi_nyuryoku.table_control(13))
                   Assert.Equal("", f.syushi_nyuryoku.table_mise(1, 2))
                   Assert.Equal("", f.syushi_nyuryoku.table_kisyu(1, 2))
               End Sub)
    End Sub

    ''' <summary>Two shops' worth of data: shop 1, machines 1 and 2, records 1 and 2 complete.</summary>
    Private Shared Sub AddRecords()
        ' Writes straight into syushi_nyuryoku's tables: shop and machine names go in column 2 and
        ' machine kinds in column 55. Each record pairs the table_syushi column at index k of cols
        ' with the value at index k of its row array (17 支出, 18 収入, 19 rate, 31 note).
        With Ui.Forms.syushi_nyuryoku
            .table_mise(1, 2) = "駅前" : .table_mise(1, 54) = "0"
            .table_kisyu(1, 2) = "海" : .table_kisyu(1, 54) = "0" : .table_kisyu(1, 55) = "1"
            .table_kisyu(2, 2) = "沖" : .table_kisyu(2, 54) = "0" : .table_kisyu(2, 55) = "2"
            Dim rows = {({"2024", "5", "3", "1", "1", "1", "12", "2", "30", "5000", "12000", "4.000", "メモ"}),
                        ({"2024", "5", "4", "2", "1", "2", "7", "", "", "10000", "3000", "4.000", ""})}
            For i = 1 To 2
                Dim r = rows(i - 1)
                Dim cols = {3, 4, 5, 7, 8, 9, 10, 15, 16, 17, 18, 19, 31}
                For k = 0 To cols.Length - 1
                    .table_syushi(i, cols(k)) = r(k)
                Next
                .table_syushi(i, 2) = "0"
            Next
            ' These calls run after all tables are filled, so the screen shows both records; the
            ' reset test relies on the count reading 2.
            .syushi_vs_set()
            .syushi_kensu_set()
            .syushi_hyouji()
        End With
    End Sub

    ''' <summary>
    ''' Maps each .dat file name to its bytes as Base64 text. Dictionary equality then compares
    ''' contents, and the keys list the files to check against the pristine copies.
    ''' </summary>
    Private Shared Function DataFiles() As Dictionary(Of String, String)
        Return Directory.GetFiles(Ui.DataDirectory, "*.dat").ToDictionary(
            Function(p) Path.GetFileName(p), Function(p) Convert.ToBase64String(File.ReadAllBytes(p)))
    End Function
End Class
