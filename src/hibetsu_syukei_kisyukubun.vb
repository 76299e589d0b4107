' Pops up a list of ten rows over the caller's kisyukubun box so that one row can be picked. Row 1
' is the fixed "全件" entry, and rows 2 to 10 show syushi_nyuryoku.table_control entries 21 to 29.
' The current row is held in line_y: the numbered Enter handlers set it, and both the pink
' highlight and the selection read it. A click or the Enter key in any box passes the chosen row
' back to hibetsu_syukei as kisyukubun_bangou (row minus one), the box text and a fore color, then
' closes the form.
Option Strict Off
Option Explicit On

Public Class hibetsu_syukei_kisyukubun

#Disable Warning BC42105 ' 値を返さない関数では関数の戻り値は使用されません
#Disable Warning BC42105 ' 値を返さない関数では関数の戻り値は使用されません
    ''' <summary>
    ''' Current row, 1 to 10; row 1 is 全件, and any row n above 1 maps to table_control(n + 19).
    ''' </summary>
    Private line_y As Integer

    ''' <summary>
    ''' Sized 0 to 10 in Load with slot 0 left empty, so each index matches its row number.
    ''' </summary>
    Private textbox_kisyukubun() As TextBox

    Private Sub hibetsu_syukei_kisyukubun_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        Dim closing_reason As CloseReason = e.CloseReason

    End Sub

    Private Sub kisyu_touroku_kisyukubun_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' Double buffering with user paint reduces flicker when the form is redrawn or resized.
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        '左上位置指定
        Me.Top = hibetsu_syukei.Top + hibetsu_syukei.TextBox_kisyukubun.Location.Y
        ' Places the picker directly over the caller's kisyukubun box by adding that box's offset
        ' to the caller's position.
        Me.Left = hibetsu_syukei.Left + hibetsu_syukei.TextBox_kisyukubun.Location.X

        '配列として定義
        ReDim textbox_kisyukubun(10)

        textbox_kisyukubun(1) = TextBox_kisyukubun1
        textbox_kisyukubun(2) = TextBox_kisyukubun2
        textbox_kisyukubun(3) = TextBox_kisyukubun3
        textbox_kisyukubun(4) = TextBox_kisyukubun4
        textbox_kisyukubun(5) = TextBox_kisyukubun5
        textbox_kisyukubun(6) = TextBox_kisyukubun6
        textbox_kisyukubun(7) = TextBox_kisyukubun7
        textbox_kisyukubun(8) = TextBox_kisyukubun8
        textbox_kisyukubun(9) = TextBox_kisyukubun9
        textbox_kisyukubun(10) = TextBox_kisyukubun10

        'イベントハンドラー定義

        For i As Integer = 1 To 10
            ' Each box gets these shared handlers in addition to its own numbered Enter handler
            ' bound by Handles. Those are wired when the form is built, before Load, so they run
            ' first on Enter and line_y is already updated when line_color reads it.
            AddHandler textbox_kisyukubun(i).Enter, AddressOf TextBox_kisyukubun_Enter
            AddHandler textbox_kisyukubun(i).KeyPress, AddressOf TextBox_kisyukubun_KeyPress
            AddHandler textbox_kisyukubun(i).Leave, AddressOf TextBox_kisyukubun_Leave
            AddHandler textbox_kisyukubun(i).Click, AddressOf TextBox_kisyukubun_Click
        Next

        'Tabindexをおこなう

        For i As Integer = 1 To 10
            ' Tab order follows row order.
            textbox_kisyukubun(i).TabIndex = i
        Next

        'データの取得
        textbox_kisyukubun(1).Text = "全件"

        For i As Integer = 2 To 10
            ' Row i shows table_control(i + 19), so rows 2 to 10 read entries 21 to 29; an empty
            ' entry leaves a blank row.
            textbox_kisyukubun(i).Text = syushi_nyuryoku.table_control(i + 19)
        Next

        ' The saved number counts from 0 for 全件, so 0 puts the cursor on row 1 and 3 on row 4. A
        ' saved number outside 0 to 9 would index past the array. Select raises Enter, which also
        ' paints the highlight.
        line_y = hibetsu_syukei.kisyukubun_bangou + 1

        'フォーカス設定
        textbox_kisyukubun(line_y).Select()



    End Sub

#Disable Warning BC42105 ' 値を返さない関数では関数の戻り値は使用されません

    Private Sub TextBox_kisyukubun_Click(sender As Object, e As EventArgs)
#Enable Warning BC42105 ' 値を返さない関数では関数の戻り値は使用されません
        kisyukubun_sentaku()
    End Sub

#Disable Warning BC42105 ' 値を返さない関数では関数の戻り値は使用されません
    Private Sub TextBox_kisyukubun_KeyPress(sender As Object, e As KeyPressEventArgs)
#Enable Warning BC42105 ' 値を返さない関数では関数の戻り値は使用されません

        ' Only the carriage return from the Enter key commits a selection; other keys are left
        ' alone.
        If e.KeyChar = vbCr Then
            kisyukubun_sentaku()
            Return
        End If

    End Sub


    'カーソル位置から機種区分を選択
    Private Sub kisyukubun_sentaku()

        ' A blank row other than 全件 is ignored, and the picker stays open.
        If line_y > 1 AndAlso syushi_nyuryoku.table_control(line_y + 19) = "" Then Exit Sub

        ' Rows 2 and 3 get their own text colors on the caller; every other row, including 全件,
        ' resets to the default.
        Select Case line_y
            Case 2
                hibetsu_syukei.TextBox_kisyukubun.ForeColor = Color.Aqua
            Case 3
                hibetsu_syukei.TextBox_kisyukubun.ForeColor = Color.Lime
            Case Else
                hibetsu_syukei.TextBox_kisyukubun.ForeColor = SystemColors.WindowText
        End Select

        ' Row 1 stores number 0 with the fixed 全件 text.
        If (line_y - 1) = 0 Then
            hibetsu_syukei.kisyukubun_bangou = line_y - 1
            hibetsu_syukei.TextBox_kisyukubun.Text = "全件"
            Me.Close()
            Exit Sub
        End If

        If syushi_nyuryoku.table_control(line_y + 19) = "" Then
        Else
            ' Example: row 4 stores number 3 and the text of table_control(23).
            hibetsu_syukei.kisyukubun_bangou = line_y - 1
            hibetsu_syukei.TextBox_kisyukubun.Text = syushi_nyuryoku.table_control(line_y + 19)
            Me.Close()
            Exit Sub
        End If

    End Sub


    Private Sub TextBox_kisyukubun_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub



    Private Sub TextBox_kisyukubun_Leave(sender As Object, e As EventArgs)

    End Sub

    Private Sub TextBox_kisyukubun_Enter(sender As Object, e As EventArgs)
        line_color()
    End Sub

    ''' <summary>
    ''' Each numbered handler records its row and runs on the same Enter event as the shared
    ''' handler.
    ''' </summary>
    Private Sub TextBox_kisyukubun1_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun1.Enter
        line_y = 1
    End Sub

    Private Sub TextBox_kisyukubun2_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun2.Enter
        line_y = 2
    End Sub

    Private Sub TextBox_kisyukubun3_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun3.Enter
        line_y = 3
    End Sub

    Private Sub TextBox_kisyukubun4_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun4.Enter
        line_y = 4
    End Sub

    Private Sub TextBox_kisyukubun5_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun5.Enter
        line_y = 5
    End Sub

    Private Sub TextBox_kisyukubun6_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun6.Enter
        line_y = 6
    End Sub

    Private Sub TextBox_kisyukubun7_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun7.Enter
        line_y = 7
    End Sub

    Private Sub TextBox_kisyukubun8_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun8.Enter
        line_y = 8
    End Sub

    Private Sub TextBox_kisyukubun9_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun9.Enter
        line_y = 9
    End Sub

    Private Sub TextBox_kisyukubun10_Enter(sender As Object, e As EventArgs) Handles TextBox_kisyukubun10.Enter
        line_y = 10
    End Sub

    ''' <summary>
    ''' Paints the line_y row pink and restores the rest to the window color, so only the current
    ''' row stands out.
    ''' </summary>
    Private Sub line_color()

        For i As Integer = 1 To 10

            If i = CInt(line_y) Then
                textbox_kisyukubun(CInt(i)).BackColor = Color.Pink
            Else
                textbox_kisyukubun(CInt(i)).BackColor = SystemColors.Window
            End If

        Next i

    End Sub

End Class
