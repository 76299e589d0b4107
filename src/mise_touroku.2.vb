' A WinForms screen for editing a table of up to 1000 rows, stored in syushi_nyuryoku.table_mise,
' twenty rows at a time. Row r on screen (1–20) maps to table row mise_hyouji_pointer + r - 1, and
' a vertical scroll bar moves that pointer. mise_hyouji fills the text boxes from the table. The
' name box's Leave handler writes back column 2 and the flag in column 54, which misekensu_hyouji
' counts and Timer_image_Tick draws as icons. Per-control Enter handlers store the focused row in
' line_y, and the shared handlers added in Load read it. Closing the form repaints and reshows
' syushi_nyuryoku, which Load had hidden.
Partial Public Class mise_touroku
    Inherits Form

    ''' <summary>
    ''' Only closes started by the user or by Close() are handled; Close() from Button_syuryou_Click
    ''' arrives here as CloseReason.UserClosing. A non-zero mise_input_err_flg keeps the form open.
    ''' </summary>
    Private Sub mise_touroku_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        If e.CloseReason = CloseReason.UserClosing Then
            ' Moving focus to the button first fires Leave on whichever box was focused. For a
            ' name box, that Leave handler writes its text into table_mise before syushi_nyuryoku
            ' repaints from it.
            Button_syuryou.Select()
            If mise_input_err_flg = 0 Then
                Label_msg.Text = My.Resources.syuryousyoricyu_msg
                Label_msg.Refresh()
                ' The other form is redrawn before it is made visible, so it shows the table as
                ' left by this screen.
                syushi_nyuryoku.syushi_hyouji()
                syushi_nyuryoku.Visible = True
            Else
                ' Cancelling keeps this form open and syushi_nyuryoku hidden.
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the row arrays and attaches the shared handlers, then fills the grid from the table
    ''' and starts the icon timer. It also aligns the scroll bar with the stored pointer. The order
    ''' matters: the arrays must exist before mise_hyouji, the Timer tick and any Enter handler
    ''' index them.
    ''' </summary>
    Private Sub mise_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim loop1 As Integer

        ' syushi_nyuryoku stays hidden while this form is open; FormClosing makes it visible
        ' again.
        syushi_nyuryoku.Visible = False

        ' These four styles make the form paint itself double-buffered, which limits flicker when
        ' the timer swaps icons every 100 ms.
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        ' Opening at the owner's position and window state makes the switch between the two forms
        ' look like one window.
        Me.Top = syushi_nyuryoku.Top
        Me.Left = syushi_nyuryoku.Left
        Me.WindowState = syushi_nyuryoku.WindowState

        ' ReDim(20) creates indices 0–20. Index 0 is left Nothing, and screen row r lives at index
        ' r, matching line_y, which runs 1–20.
        ReDim textbox_mise_bangou(20)
        textbox_mise_bangou(1) = TextBox_mise_bangou1
        textbox_mise_bangou(2) = TextBox_mise_bangou2
        textbox_mise_bangou(3) = TextBox_mise_bangou3
        textbox_mise_bangou(4) = TextBox_mise_bangou4
        textbox_mise_bangou(5) = TextBox_mise_bangou5
        textbox_mise_bangou(6) = TextBox_mise_bangou6
        textbox_mise_bangou(7) = TextBox_mise_bangou7
        textbox_mise_bangou(8) = TextBox_mise_bangou8
        textbox_mise_bangou(9) = TextBox_mise_bangou9
        textbox_mise_bangou(10) = TextBox_mise_bangou10
        textbox_mise_bangou(11) = TextBox_mise_bangou11
        textbox_mise_bangou(12) = TextBox_mise_bangou12
        textbox_mise_bangou(13) = TextBox_mise_bangou13
        textbox_mise_bangou(14) = TextBox_mise_bangou14
        textbox_mise_bangou(15) = TextBox_mise_bangou15
        textbox_mise_bangou(16) = TextBox_mise_bangou16
        textbox_mise_bangou(17) = TextBox_mise_bangou17
        textbox_mise_bangou(18) = TextBox_mise_bangou18
        textbox_mise_bangou(19) = TextBox_mise_bangou19
        textbox_mise_bangou(20) = TextBox_mise_bangou20

        For loop1 = 1 To 20
            ' The Enter handlers declared with Handles are attached when the designer assigns the
            ' controls, before this AddHandler, so they run first. That sets line_y before the
            ' shared handler uses it to pick the box to colour.
            AddHandler textbox_mise_bangou(loop1).Enter, AddressOf TextBox_mise_bangou_enter
            AddHandler textbox_mise_bangou(loop1).Leave, AddressOf TextBox_mise_bangou_leave
        Next

        ReDim textbox_mise_meisyou(20)
        textbox_mise_meisyou(1) = TextBox_mise_meisyou1
        textbox_mise_meisyou(2) = TextBox_mise_meisyou2
        textbox_mise_meisyou(3) = TextBox_mise_meisyou3
        textbox_mise_meisyou(4) = TextBox_mise_meisyou4
        textbox_mise_meisyou(5) = TextBox_mise_meisyou5
        textbox_mise_meisyou(6) = TextBox_mise_meisyou6
        textbox_mise_meisyou(7) = TextBox_mise_meisyou7
        textbox_mise_meisyou(8) = TextBox_mise_meisyou8
        textbox_mise_meisyou(9) = TextBox_mise_meisyou9
        textbox_mise_meisyou(10) = TextBox_mise_meisyou10
        textbox_mise_meisyou(11) = TextBox_mise_meisyou11
        textbox_mise_meisyou(12) = TextBox_mise_meisyou12
        textbox_mise_meisyou(13) = TextBox_mise_meisyou13
        textbox_mise_meisyou(14) = TextBox_mise_meisyou14
        textbox_mise_meisyou(15) = TextBox_mise_meisyou15
        textbox_mise_meisyou(16) = TextBox_mise_meisyou16
        textbox_mise_meisyou(17) = TextBox_mise_meisyou17
        textbox_mise_meisyou(18) = TextBox_mise_meisyou18
        textbox_mise_meisyou(19) = TextBox_mise_meisyou19
        textbox_mise_meisyou(20) = TextBox_mise_meisyou20
        For loop1 = 1 To 20
            AddHandler textbox_mise_meisyou(loop1).Enter, AddressOf TextBox_mise_meisyou_enter
            ' Name boxes also get KeyPress and Leave; Leave is where an edited name is saved back
            ' to table_mise.
            AddHandler textbox_mise_meisyou(loop1).KeyPress, AddressOf TextBox_mise_meisyou_KeyPress
            AddHandler textbox_mise_meisyou(loop1).Leave, AddressOf TextBox_mise_meisyou_Leave
        Next

        ReDim textbox_mise_bikou(20)
        textbox_mise_bikou(1) = TextBox_mise_bikou1
        textbox_mise_bikou(2) = TextBox_mise_bikou2
        textbox_mise_bikou(3) = TextBox_mise_bikou3
        textbox_mise_bikou(4) = TextBox_mise_bikou4
        textbox_mise_bikou(5) = TextBox_mise_bikou5
        textbox_mise_bikou(6) = TextBox_mise_bikou6
        textbox_mise_bikou(7) = TextBox_mise_bikou7
        textbox_mise_bikou(8) = TextBox_mise_bikou8
        textbox_mise_bikou(9) = TextBox_mise_bikou9
        textbox_mise_bikou(10) = TextBox_mise_bikou10
        textbox_mise_bikou(11) = TextBox_mise_bikou11
        textbox_mise_bikou(12) = TextBox_mise_bikou12
        textbox_mise_bikou(13) = TextBox_mise_bikou13
        textbox_mise_bikou(14) = TextBox_mise_bikou14
        textbox_mise_bikou(15) = TextBox_mise_bikou15
        textbox_mise_bikou(16) = TextBox_mise_bikou16
        textbox_mise_bikou(17) = TextBox_mise_bikou17
        textbox_mise_bikou(18) = TextBox_mise_bikou18
        textbox_mise_bikou(19) = TextBox_mise_bikou19
        textbox_mise_bikou(20) = TextBox_mise_bikou20
        For loop1 = 1 To 20
            AddHandler textbox_mise_bikou(loop1).Enter, AddressOf TextBox_mise_bikou_enter
            AddHandler textbox_mise_bikou(loop1).KeyPress, AddressOf TextBox_mise_bikou_KeyPress
            AddHandler textbox_mise_bikou(loop1).Leave, AddressOf TextBox_mise_bikou_Leave
        Next

        ' One icon per screen row, indexed like the text boxes, which Timer_image_Tick swaps every
        ' tick.
        ReDim picturebox_haibi(20)
        picturebox_haibi(1) = PictureBox_haibi1
        picturebox_haibi(2) = PictureBox_haibi2
        picturebox_haibi(3) = PictureBox_haibi3
        picturebox_haibi(4) = PictureBox_haibi4
        picturebox_haibi(5) = PictureBox_haibi5
        picturebox_haibi(6) = PictureBox_haibi6
        picturebox_haibi(7) = PictureBox_haibi7
        picturebox_haibi(8) = PictureBox_haibi8
        picturebox_haibi(9) = PictureBox_haibi9
        picturebox_haibi(10) = PictureBox_haibi10
        picturebox_haibi(11) = PictureBox_haibi11
        picturebox_haibi(12) = PictureBox_haibi12
        picturebox_haibi(13) = PictureBox_haibi13
        picturebox_haibi(14) = PictureBox_haibi14
        picturebox_haibi(15) = PictureBox_haibi15
        picturebox_haibi(16) = PictureBox_haibi16
        picturebox_haibi(17) = PictureBox_haibi17
        picturebox_haibi(18) = PictureBox_haibi18
        picturebox_haibi(19) = PictureBox_haibi19
        picturebox_haibi(20) = PictureBox_haibi20

        For loop1 = 1 To 20
            ' Tab order runs row by row: row r gets 100r+101, 100r+102 and 100r+113. For example,
            ' row 1 is 201, 202 and 213, and row 2 is 301, 302 and 313. The gaps between these
            ' numbers leave room for other controls in the same row.
            textbox_mise_bangou(loop1).TabIndex = loop1 * 100 + 100 + 1
            textbox_mise_meisyou(loop1).TabIndex = loop1 * 100 + 100 + 2
            textbox_mise_bikou(loop1).TabIndex = loop1 * 100 + 100 + 13
        Next
        ' Row 20 ends at 2113, so the scroll bar (3001), the buttons (3002–3004) and the end
        ' button (4001) are always reached after every row.
        VScrollBar_syukei.TabIndex = 3001
        Button_sakujyo.TabIndex = 3002
        Button_ue.TabIndex = 3003
        Button_shita.TabIndex = 3004
        Button_syuryou.TabIndex = 4001

        ' Fills the text boxes, counts the rows whose column 54 is 0 and sets the row colours, all
        ' before the form is first shown.
        mise_hyouji()
        misekensu_hyouji()
        line_color()

        ' Blink phase for the current row's icon; each tick flips it between 0 and 1.
        haibi_brink_flg = 0

        ' A 100 ms interval gives each blink phase 100 ms, so a full on/off cycle of the focused
        ' row's icon takes 200 ms.
        Timer_image.Interval = 100
        Timer_image.Start()

        ' Value + 1 becomes the first table row shown. If LargeChange is 10, the highest value a
        ' user can scroll to is 989 - 10 + 1 = 980, which shows rows 981–1000.
        VScrollBar_syukei.Maximum = 989
        ' If the stored pointer differs from the bar's current value, this raises ValueChanged,
        ' which stores the same pointer again and redraws the grid.
        VScrollBar_syukei.Value = syushi_nyuryoku.mise_hyouji_pointer - 1

        ' Resets the per-visit state: no input error, the focused row is row 1, and both column
        ' selectors are cleared.
        mise_input_err_flg = 0
        line_y = 1
        line_kashidamasu = 0
        line_kashicoinsu = 0
        ' Focus ends on row 1's name box, so the first Enter sets line_y to 1 and highlights that
        ' box.
        TextBox_mise_meisyou2.Select()
        TextBox_mise_meisyou1.Select()
    End Sub

    ''' <summary>
    ''' Redraws all twenty icons from column 54 every tick, then overwrites the focused row's icon
    ''' with the other frame of its blink pair. An entry of 0 alternates between the mini and mini2
    ''' images; any other value alternates between mini2 and mini3.
    ''' </summary>
    Private Sub Timer_image_Tick(sender As System.Object, e As System.EventArgs) Handles Timer_image.Tick

        Dim loop1 As Integer
        Dim loop2 As Integer
        With syushi_nyuryoku
            For loop1 = 1 To 20
                ' Converts the screen row to a table row. For example, with pointer 991, screen
                ' row 12 maps to table row 1002, so its icon is hidden.
                loop2 = loop1 + .mise_hyouji_pointer - 1
                If loop2 <= 1000 Then
                    picturebox_haibi(loop1).Visible = True
                    ' Val turns an empty or non-numeric entry into 0, so a blank column 54 is
                    ' drawn the same as "0".
                    If Val(.table_mise(loop2, 54)) = 0 Then
                        picturebox_haibi(loop1).Image = My.Resources.hibiscus_icon_002_kakou_mini
                    Else
                        picturebox_haibi(loop1).Image = My.Resources.hibiscus_icon_002_kakou_mini2
                    End If
                Else
                    picturebox_haibi(loop1).Visible = False
                End If
            Next
            ' line_y is a screen row, so it is offset by the pointer to read the matching table
            ' entry. If that table row lies past 1000, the row's icon was hidden in the loop
            ' above.
            If Val(.table_mise(line_y + .mise_hyouji_pointer - 1, 54)) = 0 Then
                If haibi_brink_flg = 1 Then
                    haibi_brink_flg = 0
                    picturebox_haibi(line_y).Image = My.Resources.hibiscus_icon_002_kakou_mini
                Else
                    haibi_brink_flg = 1
                    picturebox_haibi(line_y).Image = My.Resources.hibiscus_icon_002_kakou_mini2
                End If
            Else
                If haibi_brink_flg = 1 Then
                    haibi_brink_flg = 0
                    picturebox_haibi(line_y).Image = My.Resources.hibiscus_icon_002_kakou_mini2
                Else
                    haibi_brink_flg = 1
                    picturebox_haibi(line_y).Image = My.Resources.hibiscus_icon_002_kakou_mini3
                End If
            End If

        End With
    End Sub


    ''' <summary>
    ''' Blanks one entry on syushi_nyuryoku: its text box loop_mise and column 8 of the matching
    ''' table_syushi row. It uses that form's own hyouji_pointer, not mise_hyouji_pointer.
    ''' </summary>
    Private Sub mise_syushi_nyuryoku_clear(ByRef loop_mise As Integer)

        With syushi_nyuryoku
            .textbox_mise(loop_mise).Text = ""
            ' For example, hyouji_pointer 41 with loop_mise 3 clears table_syushi row 43, column
            ' 8.
            .table_syushi(.hyouji_pointer + loop_mise - 1, 8) = ""

        End With
    End Sub


    ''' <summary>
    ''' Copies columns 1, 2 and 76 of the twenty table rows starting at mise_hyouji_pointer into the
    ''' three text boxes of each screen row. This overwrites whatever the boxes held, so any edit
    ''' not yet stored in table_mise is lost on every redraw.
    ''' </summary>
    Private Sub mise_hyouji()
        Dim loop1 As Integer
        Dim pointer1 As Integer
        With syushi_nyuryoku

            ' Everything is cleared first, so screen rows that map past table row 1000 stay blank
            ' instead of keeping old text.
            For loop1 = 1 To 20
                textbox_mise_bangou(loop1).Text = ""
                textbox_mise_meisyou(loop1).Text = ""
                textbox_mise_bikou(loop1).Text = ""
            Next

            For loop1 = 1 To 20
                pointer1 = .mise_hyouji_pointer + loop1 - 1
                ' For example, pointer 990 fills screen rows 1–11 from table rows 990–1000 and
                ' leaves rows 12–20 empty.
                If pointer1 <= 1000 Then
                    textbox_mise_bangou(loop1).Text = .table_mise(pointer1, 1)
                    textbox_mise_meisyou(loop1).Text = .table_mise(pointer1, 2)
                    textbox_mise_bikou(loop1).Text = .table_mise(pointer1, 76)
                End If
            Next
        End With
    End Sub

    ''' <summary>
    ''' Close raises FormClosing, where pending edits are flushed and syushi_nyuryoku is shown
    ''' again.
    ''' </summary>
    Private Sub Button_syuryou_Click(sender As System.Object, e As EventArgs) Handles Button_syuryou.Click
        Close()
    End Sub

    Private Sub VScrollBar_syukei_Enter(sender As Object, e As EventArgs) Handles VScrollBar_syukei.Enter
        ' Before the user scrolls, the bar is resynced with the stored pointer so it matches the
        ' rows on screen.
        VScrollBar_syukei.Value = syushi_nyuryoku.mise_hyouji_pointer - 1
        Label_msg.Text = My.Resources.scrollbar_msg
    End Sub

    Private Sub VScrollBar_syukei_ValueChanged(sender As Object, e As EventArgs) Handles VScrollBar_syukei.ValueChanged
        ' The bar is 0-based and the table 1-based: value 0 shows rows 1–20, and value 30 shows
        ' rows 31–50.
        syushi_nyuryoku.mise_hyouji_pointer = VScrollBar_syukei.Value + 1
        mise_hyouji()
    End Sub

    Private Sub VScrollBar_syukei_Leave(sender As Object, e As EventArgs) Handles VScrollBar_syukei.Leave
    End Sub


    ''' <summary>
    ''' Each of these twenty handlers records its own row number in line_y. The shared
    ''' TextBox_mise_bangou_enter, added later in Load, reads that value to know which row's box to
    ''' colour.
    ''' </summary>
    Private Sub TextBox_mise_bangou1_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_bangou1.Enter
        line_y = 1
    End Sub

    Private Sub TextBox_mise_bangou2_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_bangou2.Enter
        line_y = 2
    End Sub

    Private Sub TextBox_mise_bangou3_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_bangou3.Enter
        line_y = 3
    End Sub

    Private Sub TextBox_mise_bangou4_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_bangou4.Enter
        line_y = 4
    End Sub

    Private Sub TextBox_mise_bangou5_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_bangou5.Enter
        line_y = 5
    End Sub

    Private Sub TextBox_mise_bangou6_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_bangou6.Enter
        line_y = 6
    End Sub

    Private Sub TextBox_mise_bangou7_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_bangou7.Enter
        line_y = 7
    End Sub

    Private Sub TextBox_mise_bangou8_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_bangou8.Enter
        line_y = 8
    End Sub

    Private Sub TextBox_mise_bangou9_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_bangou9.Enter
        line_y = 9
    End Sub

    Private Sub TextBox_mise_bangou10_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_bangou10.Enter
        line_y = 10
    End Sub

    Private Sub TextBox_mise_bangou11_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_bangou11.Enter
        line_y = 11
    End Sub

    Private Sub TextBox_mise_bangou12_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_bangou12.Enter
        line_y = 12
    End Sub

    Private Sub TextBox_mise_bangou13_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_bangou13.Enter
        line_y = 13
    End Sub

    Private Sub TextBox_mise_bangou14_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_bangou14.Enter
        line_y = 14
    End Sub

    Private Sub TextBox_mise_bangou15_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_bangou15.Enter
        line_y = 15
    End Sub

    Private Sub TextBox_mise_bangou16_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_bangou16.Enter
        line_y = 16
    End Sub

    Private Sub TextBox_mise_bangou17_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_bangou17.Enter
        line_y = 17
    End Sub

    Private Sub TextBox_mise_bangou18_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_bangou18.Enter
        line_y = 18
    End Sub

    Private Sub TextBox_mise_bangou19_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_bangou19.Enter
        line_y = 19
    End Sub

    Private Sub TextBox_mise_bangou20_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_bangou20.Enter
        line_y = 20
    End Sub

    Private Sub TextBox_mise_bangou_enter(sender As System.Object, e As System.EventArgs)
        ' A fixed message; the other boxes take their text from resources.
        Label_msg.Text = "店番号表示"
        ' Indexes by line_y, not by sender, so this depends on the row-specific Enter handler
        ' above having already run.
        textbox_mise_bangou(line_y).BackColor = Color.LightPink
    End Sub


    Private Sub TextBox_mise_bangou_leave(sender As System.Object, e As System.EventArgs)
        ' Calls line_color, the same routine Load and the name box's Leave use, so the colour
        ' applied on Enter does not stay after focus moves.
        line_color()
    End Sub

    ''' <summary>
    ''' Same scheme as the number boxes: each name box's own Enter handler sets line_y, which the
    ''' shared handler and the Leave handler then use.
    ''' </summary>
    Private Sub TextBox_mise_meisyou1_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_meisyou1.Enter
        line_y = 1
    End Sub

    Private Sub TextBox_mise_meisyou2_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_meisyou2.Enter
        line_y = 2
    End Sub

    Private Sub TextBox_mise_meisyou3_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_meisyou3.Enter
        line_y = 3
    End Sub

    Private Sub TextBox_mise_meisyou4_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_meisyou4.Enter
        line_y = 4
    End Sub

    Private Sub TextBox_mise_meisyou5_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_meisyou5.Enter
        line_y = 5
    End Sub

    Private Sub TextBox_mise_meisyou6_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_meisyou6.Enter
        line_y = 6
    End Sub

    Private Sub TextBox_mise_meisyou7_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_meisyou7.Enter
        line_y = 7
    End Sub

    Private Sub TextBox_mise_meisyou8_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_meisyou8.Enter
        line_y = 8
    End Sub

    Private Sub TextBox_mise_meisyou9_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_meisyou9.Enter
        line_y = 9
    End Sub

    Private Sub TextBox_mise_meisyou10_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_meisyou10.Enter
        line_y = 10
    End Sub

    Private Sub TextBox_mise_meisyou11_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_meisyou11.Enter
        line_y = 11
    End Sub

    Private Sub TextBox_mise_meisyou12_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_meisyou12.Enter
        line_y = 12
    End Sub

    Private Sub TextBox_mise_meisyou13_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_meisyou13.Enter
        line_y = 13
    End Sub

    Private Sub TextBox_mise_meisyou14_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_meisyou14.Enter
        line_y = 14
    End Sub

    Private Sub TextBox_mise_meisyou15_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_meisyou15.Enter
        line_y = 15
    End Sub

    Private Sub TextBox_mise_meisyou16_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_meisyou16.Enter
        line_y = 16
    End Sub

    Private Sub TextBox_mise_meisyou17_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_meisyou17.Enter
        line_y = 17
    End Sub

    Private Sub TextBox_mise_meisyou18_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_meisyou18.Enter
        line_y = 18
    End Sub

    Private Sub TextBox_mise_meisyou19_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_meisyou19.Enter
        line_y = 19
    End Sub

    Private Sub TextBox_mise_meisyou20_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_mise_meisyou20.Enter
        line_y = 20
    End Sub

    Private Sub TextBox_mise_meisyou_enter(sender As System.Object, e As System.EventArgs)
        Label_msg.Text = My.Resources.misemeisyou_msg

        ' Highlights only the name box of the row in line_y.
        textbox_mise_meisyou(line_y).BackColor = Color.LightPink
    End Sub

    Private Sub TextBox_mise_meisyou_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Each key typed in a name box is passed to syushi_nyuryoku.enter_cancel, which receives
        ' the event args and can change how the key is handled.
        syushi_nyuryoku.enter_cancel(e)
    End Sub
    ''' <summary>
    ''' Saves the focused row's name into table_mise and marks column 54 by whether the name is
    ''' empty. It then recounts, redraws all twenty rows and recolours. It relies on line_y still
    ''' naming the row that is losing focus.
    ''' </summary>
    Private Sub TextBox_mise_meisyou_Leave(sender As System.Object, e As System.EventArgs)
        Dim mise_pointer As Integer
        Dim mise_name As String
        ' For example, pointer 31 with line_y 5 writes to table row 35.
        mise_pointer = syushi_nyuryoku.mise_hyouji_pointer + line_y - 1
        mise_name = textbox_mise_meisyou(line_y).Text
        ' A non-empty name stores "0", which misekensu_hyouji counts and the timer shows with the
        ' mini icon. An empty name stores "1", so blanking a name drops the count by one.
        If mise_name <> "" Then
            syushi_nyuryoku.table_mise(mise_pointer, 54) = "0"
        Else
            syushi_nyuryoku.table_mise(mise_pointer, 54) = "1"
        End If
        syushi_nyuryoku.table_mise(mise_pointer, 2) = mise_name
        ' The count and the redraw both read the table, so they must come after the two writes
        ' above.
        misekensu_hyouji()
        mise_hyouji()
        line_color()
    End Sub

    Private Sub Button_syuryou_Enter(sender As System.Object, e As EventArgs) Handles Button_syuryou.Enter
        ' A fixed message shown while the end button has focus.
        Label_msg.Text = "店登録終了（収支入力に戻ります。）"
    End Sub

    Private Sub Button_syuryou_Leave(sender As System.Object, e As EventArgs) Handles Button_syuryou.Leave

    End Sub

    ''' <summary>
    ''' Counts table rows 1–1000 whose column 54 reads as 0 and shows the result in
    ''' Label_misekensu2; it is rerun after every name edit.
    ''' </summary>
    Private Sub misekensu_hyouji()
        Dim loop1 As Integer
        mise_kensu = 0
        For loop1 = 1 To 1000
            ' Val of an empty string is 0, so rows whose column 54 was never set are counted too.
            If Val(syushi_nyuryoku.table_mise(loop1, 54)) = 0 Then
                mise_kensu = mise_kensu + 1
            End If
        Next

        ' The Integer count is converted to text implicitly on assignment.
        Label_misekensu2.Text = mise_kensu

    End Sub


    ''' <summary>
    ''' These handlers map a box number n from 11 to 81 to a row and a column group. line_y is ((n -
    ''' 11) Mod 20) + 1 and line_kashicoinsu is ((n - 11) \ 20) + 1. For example, n = 11 gives row
    ''' 1, group 1, and n = 30 gives row 20, group 1.
    ''' </summary>
    Private Sub TextBox_mise_kashicoinsu11_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 1
        line_kashicoinsu = 1
    End Sub

    Private Sub TextBox_mise_kashicoinsu12_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 2
        line_kashicoinsu = 1
    End Sub

    Private Sub TextBox_mise_kashicoinsu13_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 3
        line_kashicoinsu = 1
    End Sub

    Private Sub TextBox_mise_kashicoinsu14_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 4
        line_kashicoinsu = 1
    End Sub

    Private Sub TextBox_mise_kashicoinsu15_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 5
        line_kashicoinsu = 1
    End Sub

    Private Sub TextBox_mise_kashicoinsu16_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 6
        line_kashicoinsu = 1

    End Sub

    Private Sub TextBox_mise_kashicoinsu17_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 7
        line_kashicoinsu = 1
    End Sub

    Private Sub TextBox_mise_kashicoinsu18_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 8
        line_kashicoinsu = 1
    End Sub

    Private Sub TextBox_mise_kashicoinsu19_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 9
        line_kashicoinsu = 1
    End Sub

    Private Sub TextBox_mise_kashicoinsu20_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 10
        line_kashicoinsu = 1
    End Sub

    Private Sub TextBox_mise_kashicoinsu21_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 11
        line_kashicoinsu = 1
    End Sub

    Private Sub TextBox_mise_kashicoinsu22_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 12
        line_kashicoinsu = 1
    End Sub

    Private Sub TextBox_mise_kashicoinsu23_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 13
        line_kashicoinsu = 1
    End Sub

    Private Sub TextBox_mise_kashicoinsu24_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 14
        line_kashicoinsu = 1
    End Sub

    Private Sub TextBox_mise_kashicoinsu25_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 15
        line_kashicoinsu = 1
    End Sub

    Private Sub TextBox_mise_kashicoinsu26_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 16
        line_kashicoinsu = 1
    End Sub

    Private Sub TextBox_mise_kashicoinsu27_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 17
        line_kashicoinsu = 1
    End Sub

    Private Sub TextBox_mise_kashicoinsu28_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 18
        line_kashicoinsu = 1
    End Sub

    Private Sub TextBox_mise_kashicoinsu29_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 19
        line_kashicoinsu = 1
    End Sub

    Private Sub TextBox_mise_kashicoinsu30_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 20
        line_kashicoinsu = 1
    End Sub

    ''' <summary>
    ''' The second group starts here: n = 31 gives ((20 Mod 20) + 1, (20 \ 20) + 1), that is row 1,
    ''' group 2, and the numbering carries on through n = 50 at row 20.
    ''' </summary>
    Private Sub TextBox_mise_kashicoinsu31_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 1
        line_kashicoinsu = 2
    End Sub

    Private Sub TextBox_mise_kashicoinsu32_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 2
        line_kashicoinsu = 2
    End Sub

    Private Sub TextBox_mise_kashicoinsu33_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 3
        line_kashicoinsu = 2
    End Sub

    Private Sub TextBox_mise_kashicoinsu34_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 4
        line_kashicoinsu = 2
    End Sub

    Private Sub TextBox_mise_kashicoinsu35_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 5
        line_kashicoinsu = 2
    End Sub

    Private Sub TextBox_mise_kashicoinsu36_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 6
        line_kashicoinsu = 2

    End Sub

    Private Sub TextBox_mise_kashicoinsu37_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 7
        line_kashicoinsu = 2
    End Sub

    Private Sub TextBox_mise_kashicoinsu38_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 8
        line_kashicoinsu = 2
    End Sub

    Private Sub TextBox_mise_kashicoinsu39_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 9
        line_kashicoinsu = 2
    End Sub

    Private Sub TextBox_mise_kashicoinsu40_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 10
        line_kashicoinsu = 2
    End Sub

    Private Sub TextBox_mise_kashicoinsu41_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 11
        line_kashicoinsu = 2
    End Sub

    Private Sub TextBox_mise_kashicoinsu42_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 12
        line_kashicoinsu = 2
    End Sub

    Private Sub TextBox_mise_kashicoinsu43_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 13
        line_kashicoinsu = 2
    End Sub

    Private Sub TextBox_mise_kashicoinsu44_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 14
        line_kashicoinsu = 2
    End Sub

    Private Sub TextBox_mise_kashicoinsu45_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 15
        line_kashicoinsu = 2
    End Sub

    Private Sub TextBox_mise_kashicoinsu46_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 16
        line_kashicoinsu = 2
    End Sub

    Private Sub TextBox_mise_kashicoinsu47_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 17
        line_kashicoinsu = 2
    End Sub

    Private Sub TextBox_mise_kashicoinsu48_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 18
        line_kashicoinsu = 2
    End Sub

    Private Sub TextBox_mise_kashicoinsu49_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 19
        line_kashicoinsu = 2
    End Sub

    Private Sub TextBox_mise_kashicoinsu50_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 20
        line_kashicoinsu = 2
    End Sub

    ''' <summary>
    ''' The third group covers n = 51 to 70, for rows 1 to 20 with line_kashicoinsu set to 3.
    ''' </summary>
    Private Sub TextBox_mise_kashicoinsu51_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 1
        line_kashicoinsu = 3
    End Sub

    Private Sub TextBox_mise_kashicoinsu52_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 2
        line_kashicoinsu = 3
    End Sub

    Private Sub TextBox_mise_kashicoinsu53_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 3
        line_kashicoinsu = 3
    End Sub

    Private Sub TextBox_mise_kashicoinsu54_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 4
        line_kashicoinsu = 3
    End Sub

    Private Sub TextBox_mise_kashicoinsu55_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 5
        line_kashicoinsu = 3
    End Sub

    Private Sub TextBox_mise_kashicoinsu56_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 6
        line_kashicoinsu = 3

    End Sub

    Private Sub TextBox_mise_kashicoinsu57_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 7
        line_kashicoinsu = 3
    End Sub

    Private Sub TextBox_mise_kashicoinsu58_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 8
        line_kashicoinsu = 3
    End Sub

    Private Sub TextBox_mise_kashicoinsu59_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 9
        line_kashicoinsu = 3
    End Sub

    Private Sub TextBox_mise_kashicoinsu60_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 10
        line_kashicoinsu = 3
    End Sub

    Private Sub TextBox_mise_kashicoinsu61_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 11
        line_kashicoinsu = 3
    End Sub

    Private Sub TextBox_mise_kashicoinsu62_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 12
        line_kashicoinsu = 3
    End Sub

    Private Sub TextBox_mise_kashicoinsu63_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 13
        line_kashicoinsu = 3
    End Sub

    Private Sub TextBox_mise_kashicoinsu64_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 14
        line_kashicoinsu = 3
    End Sub

    Private Sub TextBox_mise_kashicoinsu65_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 15
        line_kashicoinsu = 3
    End Sub

    Private Sub TextBox_mise_kashicoinsu66_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 16
        line_kashicoinsu = 3
    End Sub

    Private Sub TextBox_mise_kashicoinsu67_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 17
        line_kashicoinsu = 3
    End Sub

    Private Sub TextBox_mise_kashicoinsu68_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 18
        line_kashicoinsu = 3
    End Sub

    Private Sub TextBox_mise_kashicoinsu69_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 19
        line_kashicoinsu = 3
    End Sub

    Private Sub TextBox_mise_kashicoinsu70_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 20
        line_kashicoinsu = 3
    End Sub

    ''' <summary>
    ''' The fourth group starts here and goes only as far as n = 81, which gives ((70 Mod 20) + 1,
    ''' (70 \ 20) + 1), that is row 11, group 4.
    ''' </summary>
    Private Sub TextBox_mise_kashicoinsu71_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 1
        line_kashicoinsu = 4
    End Sub

    Private Sub TextBox_mise_kashicoinsu72_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 2
        line_kashicoinsu = 4
    End Sub

    Private Sub TextBox_mise_kashicoinsu73_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 3
        line_kashicoinsu = 4
    End Sub

    Private Sub TextBox_mise_kashicoinsu74_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 4
        line_kashicoinsu = 4
    End Sub

    Private Sub TextBox_mise_kashicoinsu75_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 5
        line_kashicoinsu = 4
    End Sub

    Private Sub TextBox_mise_kashicoinsu76_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 6
        line_kashicoinsu = 4

    End Sub

    Private Sub TextBox_mise_kashicoinsu77_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 7
        line_kashicoinsu = 4
    End Sub

    Private Sub TextBox_mise_kashicoinsu78_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 8
        line_kashicoinsu = 4
    End Sub

    Private Sub TextBox_mise_kashicoinsu79_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 9
        line_kashicoinsu = 4
    End Sub

    Private Sub TextBox_mise_kashicoinsu80_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 10
        line_kashicoinsu = 4
    End Sub

    Private Sub TextBox_mise_kashicoinsu81_Enter(sender As System.Object, e As System.EventArgs)
        line_y = 11
        line_kashicoinsu = 4
    End Sub

End Class
