' Loads four data tables from text files in the program folder or a debug folder, shows twenty
' rows of table_syushi in an entry grid, and writes the tables back. Load picks the folder and
' sets the tab order. It then calls file_set to read the control, mise, kisyu and syushi files
' into shared tables, and runs the helpers that compute and display rows starting at
' hyouji_pointer. The mise, kisyu and syushi files hold one field per line and 100 fields per
' record, so record i field j sits at line index (i-1)*100+j; the control file is a flat list of
' 100 values. Records flagged as deleted are blanked on save but keep their number and flag. A
' failure to open a file on read shows a dialog and then ends the application.
Imports System.IO
Imports Microsoft
Imports Microsoft.VisualBasic
Partial Public Class syushi_nyuryoku
    Inherits Form

    Private Sub syushi_nyuryoku_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Double buffering with full repaint on resize lets the grid redraw from a buffer instead
        ' of painting piece by piece.
        Me.SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.DoubleBuffer Or
                    ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
        ' The range 0..0 makes Value = 0 valid before any data has been read.
        VScrollBar_kensu.Maximum = 0
        VScrollBar_kensu.Value = 0
        ' With flg_debug = 1 the data files are read and written in debug_directry; otherwise the
        ' folder holding the executable is used, and every file path below is built from
        ' file_directry.
        If flg_debug = 1 Then
            file_directry = debug_directry
        Else
            file_directry = My.Application.Info.DirectoryPath.ToString
        End If
        ' nyuryoku_set runs before the loop below indexes the per-row control arrays.
        nyuryoku_set()
        ' Tab order runs row by row, then across the columns: row i, column k gets 1000 + i*100 +
        ' k. Row 3's date box is 1302, and row 20 ends at 3014, below every button index.
        For i As Integer = 1 To 20
            picturebox_haibi(i).TabIndex = 1000 + i * 100
            textbox_bangou(i).TabIndex = 1000 + i * 100 + 1
            textbox_hiduke(i).TabIndex = 1000 + i * 100 + 2
            textbox_syushikubun(i).TabIndex = 1000 + i * 100 + 3
            textbox_mise(i).TabIndex = 1000 + i * 100 + 4
            textbox_kisyu(i).TabIndex = 1000 + i * 100 + 5
            textbox_kisyukubun(i).TabIndex = 1000 + i * 100 + 6
            textbox_daibangou(i).TabIndex = 1000 + i * 100 + 7
            textbox_kashidama(i).TabIndex = 1000 + i * 100 + 8
            textbox_shisyutsu(i).TabIndex = 1000 + i * 100 + 9
            textbox_syunyu(i).TabIndex = 1000 + i * 100 + 10
            textbox_syushi(i).TabIndex = 1000 + i * 100 + 11
            textbox_kadoujikan_jikan(i).TabIndex = 1000 + i * 100 + 12
            textbox_kadoujikan_fun(i).TabIndex = 1000 + i * 100 + 13
            textbox_bikou(i).TabIndex = 1000 + i * 100 + 14
        Next
        ' The row buttons start at 40001 and the menu buttons at 50001, so Tab visits every grid
        ' cell first, then the row buttons, then the menu buttons.
        VScrollBar_kensu.TabIndex = 40001
        Button_gyousakujyo.TabIndex = 40003
        Button_gyousounyu.TabIndex = 40004
        Button_ue.TabIndex = 40005
        Button_shita.TabIndex = 40006
        Button_syuryou.TabIndex = 50001
        Button_settei.TabIndex = 50002
        Button_mise.TabIndex = 50003
        Button_kisyu.TabIndex = 50004
        Button_ruikei_hyouji.TabIndex = 50005
        Button_syushi_syukei.TabIndex = 50006
        Button_hibetsu_syukei.TabIndex = 50007
        Button_youbibetsu_syukei.TabIndex = 50008

        ' file_set must come first because control_read sets hyouji_pointer, and the steps below
        ' work on the loaded tables.
        file_set()
        Label_msg.Text = ""
        line_y = 1
        line_x = 0
        kijyun_hiduke_set()
        kashidama_set()
        yukou_gyoucheck()
        syushi_keisan()
        syushi_vs_set()
        syushi_kensu_set()
        syushi_block_set()
        syushi_hyouji()
        line_color()
        ' Value is zero-based while hyouji_pointer is the one-based first shown record, hence the
        ' -1; pointer 21 puts the bar at 20.
        VScrollBar_kensu.Value = hyouji_pointer - 1
        haibi_brink_flg = 0
        ' haibi_brink_flg is cleared just before Timer_image starts ticking every 100 ms.
        Timer_image.Interval = 100
        Timer_image.Start()
        ' Focus starts on the first row's date box.
        textbox_hiduke(1).Select()
    End Sub



    ''' <summary>
    ''' Saves all four tables, then redraws the grid. The redraw is needed because syushi_rewrite
    ''' blanks records flagged as deleted, and the visible rows must match what was written.
    ''' </summary>
    Sub file_save()
        Label_msg.Text = "データ保存開始"
        ' Refresh paints the start message at once, since the blocking writes below keep the form
        ' from repainting until they finish.
        Label_msg.Refresh()
        syushi_rewrite()
        control_rewrite()
        mise_rewrite()
        kisyu_rewrite()
        syushi_hyouji()
        Label_msg.Text = "データ保存完了"
    End Sub

    ''' <summary>
    ''' The control file is read first so that hyouji_pointer and kakuritsu_hyouji_pointer are set
    ''' before the other tables load. The weekday-name table is filled last.
    ''' </summary>
    Sub file_set()
        Label_msg.Text = My.Resources.data_read_msg
        Label_msg.Refresh()
        control_read()
        mise_read()
        kisyu_read()
        syushi_read()
        ' table_youbi is indexed by Date.DayOfWeek, so entry 0 is Sunday and entry 6 is Saturday;
        ' syushi_hyouji appends these names to each date.
        For i As Integer = 0 To 6
            table_youbi(i) = ""
        Next
        table_youbi(0) = "日"
        table_youbi(1) = "月"
        table_youbi(2) = "火"
        table_youbi(3) = "水"
        table_youbi(4) = "木"
        table_youbi(5) = "金"
        table_youbi(6) = "土"
        Label_msg.Text = My.Resources.data_read_kanryou_msg
        Label_msg.Refresh()
    End Sub

    ''' <summary>
    ''' Clears all 20 grid rows, then fills rows 1..20 from records
    ''' hyouji_pointer..hyouji_pointer+19. Rows past syushi_kensu_max stay blank: a pointer at
    ''' syushi_kensu_max - 4 fills rows 1 to 5 only.
    ''' </summary>
    Sub syushi_hyouji()
        Dim row As Integer
        For i As Integer = 1 To 20
            textbox_bangou(i).Text = ""
            textbox_hiduke(i).Text = ""
            textbox_syushikubun(i).Text = ""
            textbox_mise(i).Text = ""
            textbox_kisyu(i).Text = ""
            textbox_kisyukubun(i).Text = ""
            textbox_shisyutsu(i).Text = ""
            textbox_syunyu(i).Text = ""
            textbox_syushi(i).Text = ""
            textbox_syushi(i).Text = ""
            textbox_daibangou(i).Text = ""
            textbox_kashidama(i).Text = ""
            textbox_kadoujikan_jikan(i).Text = ""
            textbox_kadoujikan_fun(i).Text = ""
            textbox_bikou(i).Text = ""
        Next
        row = 0
        For i As Integer = hyouji_pointer To hyouji_pointer + 19
            row = row + 1
            If i <= syushi_kensu_max Then
                Dim youbi As String
                Dim youbi_int As Integer

                ' The number colour follows syushi_block(i): 0 is black, 1 deep pink, 2 blue; any
                ' other value leaves the box's previous colour in place.
                Select Case syushi_block(i)
                    Case 0
                        textbox_bangou(row).ForeColor = Color.Black
                    Case 1
                        textbox_bangou(row).ForeColor = Color.DeepPink
                    Case 2
                        textbox_bangou(row).ForeColor = Color.Blue
                End Select

                ' Val turns blank or non-numeric fields into 0, so the number formats below never
                ' throw.
                textbox_bangou(row).Text = Val(table_syushi(i, 1)).ToString("0")
                Dim yyyy As String = Val(table_syushi(i, 3)).ToString("0000")
                Dim mm As String = Val(table_syushi(i, 4)).ToString("00")
                Dim dd As String = Val(table_syushi(i, 5)).ToString("00")
                ' CDate throws on an impossible date such as month 13; the catch leaves the
                ' weekday blank instead of stopping the redraw.
                Try
                    Dim youbi_date As Date = CDate("#" & yyyy & "/" & mm & "/" & dd & "#")
                    youbi = table_youbi(youbi_date.DayOfWeek)
                    youbi_int = youbi_date.DayOfWeek
                Catch
                    youbi = ""
                    youbi_int = 0
                End Try
                ' Packing year, month and day as yyyy*10000 + mm*100 + dd gives one number that
                ' the 0000-00-00 format splits back with hyphens. All-blank fields give 0, and the
                ' date box then stays empty.
                Dim hiduke_int As Integer = Val(yyyy) * 10000 + Val(mm) * 100 + Val(dd)
                ' Sunday dates show in red and Saturday dates in blue.
                Select Case youbi_int
                    Case 0
                        textbox_hiduke(row).ForeColor = Color.Red
                    Case 6
                        textbox_hiduke(row).ForeColor = Color.Blue
                    Case Else
                        textbox_hiduke(row).ForeColor = SystemColors.WindowText
                End Select
                If hiduke_int > 0 Then
                    textbox_hiduke(row).Text = hiduke_int.ToString("0000-00-00 ") & youbi
                End If

                ' Field 7 picks both the colour and the label text, which is table_control at
                ' index field 7 + 10. Field 7 = 2, for example, shows table_control(12) in
                ' fuchsia.
                Select Case Val(table_syushi(i, 7))
                    Case 1
                        textbox_syushikubun(row).ForeColor = Color.Blue
                    Case 2
                        textbox_syushikubun(row).ForeColor = Color.Fuchsia
                    Case Else
                        textbox_syushikubun(row).ForeColor = SystemColors.WindowText
                End Select
                textbox_syushikubun(row).Text = _
                    table_control(Val(table_syushi(i, 7)) + 10)
                ' Fields 8 and 9 are row numbers into table_mise and table_kisyu, and column 2 of
                ' that row is the name displayed. A blank field reads row 0.
                textbox_mise(row).Text = _
                    table_mise(Val(table_syushi(i, 8)), 2)
                textbox_kisyu(row).Text = _
                    table_kisyu(Val(table_syushi(i, 9)), 2)
                ' Column 55 of the referenced kisyu row picks the colour and the label
                ' table_control(value + 20); a value of 1 shows table_control(21) in aqua.
                Select Case Val(table_kisyu(Val(table_syushi(i, 9)), 55))
                    Case 1
                        textbox_kisyukubun(row).ForeColor = Color.Aqua
                    Case 2
                        textbox_kisyukubun(row).ForeColor = Color.Lime
                    Case Else
                        textbox_kisyukubun(row).ForeColor = SystemColors.WindowText
                End Select
                textbox_kisyukubun(row).Text = _
                    table_control(Val(table_kisyu(Val(table_syushi(i, 9)), 55)) + 20)
                ' Fields 10, 15, 16, 17, 18, 19 and 31 are shown as stored text, without
                ' conversion.
                textbox_daibangou(row).Text = table_syushi(i, 10)
                textbox_shisyutsu(row).Text = _
                    table_syushi(i, 17)
                textbox_syunyu(row).Text = _
                    table_syushi(i, 18)
                textbox_kashidama(row).Text = _
                    table_syushi(i, 19)
                ' The balance appears only when field 2 is 0, because syushi_rewrite treats field
                ' 2 = 1 as deleted. It is field 18 minus field 17: 5000 - 8000 gives -3000, shown
                ' in red.
                If Val(table_syushi(i, 2)) = 0 Then
                    Dim syushi As Integer = Val(table_syushi(i, 18)) - Val(table_syushi(i, 17))
                    If syushi < 0 Then
                        textbox_syushi(row).ForeColor = Color.Red
                    Else
                        textbox_syushi(row).ForeColor = SystemColors.WindowText
                    End If
                    textbox_syushi(row).Text = syushi.ToString("0")
                End If
                textbox_kadoujikan_jikan(row).Text = _
                    table_syushi(i, 15)
                textbox_kadoujikan_fun(row).Text = _
                    table_syushi(i, 16)
                textbox_bikou(row).Text = _
                    table_syushi(i, 31)
            End If
        Next


    End Sub


    ''' <summary>
    ''' Fills table_mise from table_mise.dat as 1000 records of 100 lines, record i field j coming
    ''' from read_buf((i-1)*100+j); record 2 field 1 is index 101. Index 0 is never read, which
    ''' matches mise_rewrite never filling it.
    ''' </summary>
    Private Sub mise_read()
        Dim read_buf(100000) As String
        Label_msg.Text = "店読込中"
        Label_msg.Refresh()
        Try
            read_buf = System.IO.File.ReadAllLines _
            (file_directry & "\table_mise.dat", enc)
        Catch ex As Exception
            ' Two HResult values get their own dialog: one saying the mise data was not found, and
            ' one saying it is in use by another program. Any other error shows its raw message.
            If ex.HResult = -2147024894 Then
                msgbox_title = My.Resources.title_msg & My.Resources.syushi_nyuryoku_title_msg
                msgbox_msg = "店データが見つかりません。"
                ' Centres the 300 by 150 dialog on this form by subtracting half its width and
                ' height from the form's centre.
                msgbox_x = Me.Left + Math.Round(Me.Width / 2) - 150
                msgbox_y = Me.Top + Math.Round(Me.Height / 2) - 75
                msgbox_width = 300
                msgbox_height = 150
                Dim newmsg As msgbox_okonly = New msgbox_okonly
                newmsg.ShowDialog(Me)
                newmsg.Dispose()
            ElseIf ex.HResult = -2147024864 Then
                msgbox_title = My.Resources.title_msg & My.Resources.syushi_nyuryoku_title_msg
                msgbox_msg = "店データは使用しています。" & vbCrLf & "他のプログラムを終了してください。"
                msgbox_x = Me.Left + Math.Round(Me.Width / 2) - 150
                msgbox_y = Me.Top + Math.Round(Me.Height / 2) - 75
                msgbox_width = 300
                msgbox_height = 150
                Dim newmsg As msgbox_okonly = New msgbox_okonly
                newmsg.ShowDialog(Me)
                newmsg.Dispose()
            Else
                MsgBox(ex.Message)
            End If
            End
        End Try
        ' Code only gets here if the file was read, because the catch above always reaches End.
        ' syokika_mise prepares the table before the copy.
        syokika_mise()
        Try
            ' A file with fewer than 100001 lines raises an out-of-range error partway through the
            ' copy. The catch then shows the damaged-data dialog, and records not reached keep
            ' what syokika_mise left.
            For i As Integer = 1 To 1000
                For j As Integer = 1 To 100
                    table_mise(i, j) = read_buf((i - 1) * 100 + j)
                Next
                ' Field 1 of each copied record is overwritten with its position, whatever the
                ' file held.
                table_mise(i, 1) = i.ToString("0")  '連番を上書き
            Next
        Catch
            msgbox_title = My.Resources.title_msg & My.Resources.syushi_nyuryoku_title_msg
            msgbox_msg = "店データが破損しています。　修復します。"
            msgbox_x = Me.Left + Math.Round(Me.Width / 2) - 150
            msgbox_y = Me.Top + Math.Round(Me.Height / 2) - 75
            msgbox_width = 300
            msgbox_height = 150
            Dim newmsg As msgbox_okonly = New msgbox_okonly
            newmsg.ShowDialog(Me)
            newmsg.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Records whose field 54 is 1 are blanked before writing, except for their number and the flag
    ''' itself. Deleted data never reaches the file, but the slot stays marked.
    ''' </summary>
    Sub mise_rewrite()
        Dim write_buf(100000) As String
        Label_msg.Text = "店保存中"
        Label_msg.Refresh()
        For i As Integer = 1 To 1000
            If Val(table_mise(i, 54)) = 1 Then
                For j As Integer = 1 To 100
                    table_mise(i, j) = ""
                Next
                table_mise(i, 1) = i.ToString("0")
                table_mise(i, 54) = "1"
            End If
        Next
        ' Flattens with the same (i-1)*100+j layout that mise_read expects; write_buf(0) is left
        ' unset.
        For i As Integer = 1 To 1000
            For j As Integer = 1 To 100
                write_buf((i - 1) * 100 + j) = table_mise(i, j)
            Next
        Next
        ' A write error only shows its message; the tables in memory are kept as they are.
        Try
            System.IO.File.WriteAllLines(file_directry & "\table_mise.dat", write_buf, enc)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps and layout as mise_read, applied to table_kisyu.dat and table_kisyu.
    ''' </summary>
    Private Sub kisyu_read()
        Dim read_buf(100000) As String
        Label_msg.Text = "機種読込中"
        Label_msg.Refresh()
        Try
            read_buf = System.IO.File.ReadAllLines _
            (file_directry & "\table_kisyu.dat", enc)
        Catch ex As Exception
            If ex.HResult = -2147024894 Then
                msgbox_title = My.Resources.title_msg & My.Resources.syushi_nyuryoku_title_msg
                msgbox_msg = "機種データが見つかりません。"
                msgbox_x = Me.Left + Math.Round(Me.Width / 2) - 150
                msgbox_y = Me.Top + Math.Round(Me.Height / 2) - 75
                msgbox_width = 300
                msgbox_height = 150
                Dim newmsg As msgbox_okonly = New msgbox_okonly
                newmsg.ShowDialog(Me)
                newmsg.Dispose()
            ElseIf ex.HResult = -2147024864 Then
                msgbox_title = My.Resources.title_msg & My.Resources.syushi_nyuryoku_title_msg
                msgbox_msg = "機種データは使用しています。" & vbCrLf & "他のプログラムを終了してください。"
                msgbox_x = Me.Left + Math.Round(Me.Width / 2) - 150
                msgbox_y = Me.Top + Math.Round(Me.Height / 2) - 75
                msgbox_width = 300
                msgbox_height = 150
                Dim newmsg As msgbox_okonly = New msgbox_okonly
                newmsg.ShowDialog(Me)
                newmsg.Dispose()
            Else
                MsgBox(ex.Message)
            End If
            End
        End Try
        ' The catch above ends the application on any read failure, so this point is reached only
        ' with a loaded buffer.
        syokika_kisyu()
        Try
            For i As Integer = 1 To 1000
                For j As Integer = 1 To 100
                    table_kisyu(i, j) = read_buf((i - 1) * 100 + j)
                Next
                ' Field 1 becomes the record's position whatever the file held.
                table_kisyu(i, 1) = i.ToString("0")  '連番を上書き
            Next
        Catch
            msgbox_title = My.Resources.title_msg & My.Resources.syushi_nyuryoku_title_msg
            msgbox_msg = "機種データが破損しています。　修復します。"
            msgbox_x = Me.Left + Math.Round(Me.Width / 2) - 150
            msgbox_y = Me.Top + Math.Round(Me.Height / 2) - 75
            msgbox_width = 300
            msgbox_height = 150
            Dim newmsg As msgbox_okonly = New msgbox_okonly
            newmsg.ShowDialog(Me)
            newmsg.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same as mise_rewrite, but a deleted kisyu record also gets table_control(3) in field 70
    ''' after blanking.
    ''' </summary>
    Sub kisyu_rewrite()
        Dim write_buf(100000) As String
        Label_msg.Text = "機種保存中"
        Label_msg.Refresh()
        For i As Integer = 1 To 1000
            If Val(table_kisyu(i, 54)) = 1 Then
                For j As Integer = 1 To 100
                    table_kisyu(i, j) = ""
                Next
                table_kisyu(i, 1) = i.ToString("0")
                table_kisyu(i, 54) = "1"
                table_kisyu(i, 70) = table_control(3)
            End If
        Next
        For i As Integer = 1 To 1000
            For j As Integer = 1 To 100
                write_buf((i - 1) * 100 + j) = table_kisyu(i, j)
            Next
        Next
        Try
            System.IO.File.WriteAllLines(file_directry & "\table_kisyu.dat", write_buf, enc)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads table_control.dat so that line i goes to table_control(i) for i = 1..100. Entries 1
    ''' and 2 then set the grid's display pointers.
    ''' </summary>
    Sub control_read()
        Dim read_buf(100) As String
        Label_msg.Text = "コントロール読込中"
        Label_msg.Refresh()
        Try
            read_buf = System.IO.File.ReadAllLines _
            (file_directry & "\table_control.dat", enc)
        Catch ex As Exception
            If ex.HResult = -2147024894 Then
                msgbox_title = My.Resources.title_msg & My.Resources.syushi_nyuryoku_title_msg
                msgbox_msg = "コントロールデータが見つかりません。"
                msgbox_x = Me.Left + Math.Round(Me.Width / 2) - 150
                msgbox_y = Me.Top + Math.Round(Me.Height / 2) - 75
                msgbox_width = 300
                msgbox_height = 150
                Dim newmsg As msgbox_okonly = New msgbox_okonly
                newmsg.ShowDialog(Me)
                newmsg.Dispose()
            ElseIf ex.HResult = -2147024864 Then
                msgbox_title = My.Resources.title_msg & My.Resources.syushi_nyuryoku_title_msg
                msgbox_msg = "コントロールデータは使用しています。" & vbCrLf & "他のプログラムを終了してください。"
                msgbox_x = Me.Left + Math.Round(Me.Width / 2) - 150
                msgbox_y = Me.Top + Math.Round(Me.Height / 2) - 75
                msgbox_width = 300
                msgbox_height = 150
                Dim newmsg As msgbox_okonly = New msgbox_okonly
                newmsg.ShowDialog(Me)
                newmsg.Dispose()
            Else
                ' Unlike the other readers, this branch appends the HResult number to the raw
                ' message.
                MsgBox(ex.Message & ex.HResult.ToString)
            End If
            End
        End Try
        syokika_control()
        Try
            ' A file with fewer than 101 lines throws here and shows the damaged-data dialog.
            ' Entries not reached keep the values set by syokika_control.
            For i As Integer = 1 To 100
                table_control(i) = read_buf(i)
            Next
        Catch
            msgbox_title = My.Resources.title_msg & My.Resources.syushi_nyuryoku_title_msg
            msgbox_msg = "コントロールデータが破損しています。　修復します。"
            msgbox_x = Me.Left + Math.Round(Me.Width / 2) - 150
            msgbox_y = Me.Top + Math.Round(Me.Height / 2) - 75
            msgbox_width = 300
            msgbox_height = 150
            Dim newmsg As msgbox_okonly = New msgbox_okonly
            newmsg.ShowDialog(Me)
            newmsg.Dispose()
        End Try
        ' Val turns a blank entry into 0, so a fresh control file gives pointers of 0.
        hyouji_pointer = Val(table_control(1))
        kakuritsu_hyouji_pointer = Val(table_control(2))
    End Sub

    ''' <summary>
    ''' Copies the current pointers into entries 1 and 2 before writing. The next load can then
    ''' restore the grid to the same first displayed record.
    ''' </summary>
    Sub control_rewrite()
        Dim write_buf(100) As String
        Label_msg.Text = "コントロール保存中"
        Label_msg.Refresh()
        table_control(1) = hyouji_pointer.ToString("0")
        table_control(2) = kakuritsu_hyouji_pointer.ToString("0")
        For i As Integer = 1 To 100
            write_buf(i) = table_control(i)
        Next
        Try
            System.IO.File.WriteAllLines(file_directry & "\table_control.dat", write_buf, enc)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as mise_read, for table_syushi.dat, but the record count is syushi_kensu_max rather
    ''' than a fixed 1000.
    ''' </summary>
    Private Sub syushi_read()
        Dim read_buf(syushi_kensu_max * 100) As String
        Label_msg.Text = "収支読込中"
        Label_msg.Refresh()
        Try
            read_buf = System.IO.File.ReadAllLines _
            (file_directry & "\table_syushi.dat", enc)
        Catch ex As Exception
            If ex.HResult = -2147024894 Then
                msgbox_title = My.Resources.title_msg & My.Resources.syushi_nyuryoku_title_msg
                msgbox_msg = "収支データが見つかりません。"
                msgbox_x = Me.Left + Math.Round(Me.Width / 2) - 150
                msgbox_y = Me.Top + Math.Round(Me.Height / 2) - 75
                msgbox_width = 300
                msgbox_height = 150
                Dim newmsg As msgbox_okonly = New msgbox_okonly
                newmsg.ShowDialog(Me)
                newmsg.Dispose()
            ElseIf ex.HResult = -2147024864 Then
                msgbox_title = My.Resources.title_msg & My.Resources.syushi_nyuryoku_title_msg
                msgbox_msg = "収支データは使用しています。" & vbCrLf & "他のプログラムを終了してください。"
                msgbox_x = Me.Left + Math.Round(Me.Width / 2) - 150
                msgbox_y = Me.Top + Math.Round(Me.Height / 2) - 75
                msgbox_width = 300
                msgbox_height = 150
                Dim newmsg As msgbox_okonly = New msgbox_okonly
                newmsg.ShowDialog(Me)
                newmsg.Dispose()
            Else
                MsgBox(ex.Message)
            End If
            End
        End Try
        ' Reached only after a successful read, because every failure above ends in End.
        syokika_syushi()
        Try
            ' Records past the end of a short file keep what syokika_syushi set, after the
            ' damaged-data dialog is shown.
            For i As Integer = 1 To syushi_kensu_max
                For j As Integer = 1 To 100
                    table_syushi(i, j) = read_buf((i - 1) * 100 + j)
                Next
                table_syushi(i, 1) = i.ToString("0")  '連番を上書き
            Next
        Catch
            msgbox_title = My.Resources.title_msg & My.Resources.syushi_nyuryoku_title_msg
            msgbox_msg = "収支データが破損しています。　修復します。"
            msgbox_x = Me.Left + Math.Round(Me.Width / 2) - 150
            msgbox_y = Me.Top + Math.Round(Me.Height / 2) - 75
            msgbox_width = 300
            msgbox_height = 150
            Dim newmsg As msgbox_okonly = New msgbox_okonly
            newmsg.ShowDialog(Me)
            newmsg.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Records whose field 2 is 1 are blanked except for their number and flag. syushi_hyouji shows
    ''' a balance only where field 2 is 0.
    ''' </summary>
    Sub syushi_rewrite()
        Dim write_buf(syushi_kensu_max * 100) As String
        Label_msg.Text = "収支保存中"
        Label_msg.Refresh()
        For i As Integer = 1 To syushi_kensu_max
            If Val(table_syushi(i, 2)) = 1 Then
                For j As Integer = 1 To 100
                    table_syushi(i, j) = ""
                Next
                table_syushi(i, 1) = i.ToString("0")
                table_syushi(i, 2) = "1"
            End If
        Next
        ' Uses the (i-1)*100+j layout that syushi_read expects, for syushi_kensu_max records.
        For i As Integer = 1 To syushi_kensu_max
            For j As Integer = 1 To 100
                write_buf((i - 1) * 100 + j) = table_syushi(i, j)
            Next
        Next
        Try
            System.IO.File.WriteAllLines(file_directry & "\table_syushi.dat", write_buf, enc)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the caller's lines to 収支.csv in file_directry using enc. The success text goes to the
    ''' settei form's Label_msg, not to this form's, and only the in-use error gets a custom dialog.
    ''' </summary>
    Sub csv_write(ByRef csv_naiyou() As String)
        Try
            System.IO.File.WriteAllLines(file_directry & "\収支.csv", csv_naiyou, enc)
            settei.Label_msg.Text = "収支.csvを" & file_directry & "に出力しました。"
        Catch ex As Exception
            If ex.HResult = -2147024864 Then
                msgbox_title = My.Resources.title_msg & My.Resources.syushi_nyuryoku_title_msg
                msgbox_msg = "収支.csvは使用しています。" & vbCrLf & "他のプログラムを終了してください。"
                msgbox_x = Me.Left + Math.Round(Me.Width / 2) - 150
                msgbox_y = Me.Top + Math.Round(Me.Height / 2) - 75
                msgbox_width = 300
                msgbox_height = 150
                Dim newmsg As msgbox_okonly = New msgbox_okonly
                newmsg.ShowDialog(Me)
                newmsg.Dispose()
            Else
                MsgBox(ex.Message)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Returns the string's bytes in code page 932. The function is declared without a return type,
    ''' so callers receive Object.
    ''' </summary>
    Function enc_byte(ByRef enc_str As String)
        enc_byte = System.Text.Encoding.GetEncoding(932).GetBytes(enc_str)
    End Function

    ''' <summary>
    ''' Counts the bytes the string takes in code page 932. This can exceed the string's Length when
    ''' characters take two bytes each.
    ''' </summary>
    Function enc_len(ByRef enc_str As String)
        enc_len = System.Text.Encoding.GetEncoding(932).GetByteCount(enc_str)
    End Function

End Class
