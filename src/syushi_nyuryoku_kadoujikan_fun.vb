' Pops up a picker for a minute value, placed over the parent entry form's minute box for the
' current row, and writes the chosen value back into column 16 of that row in the parent's table.
' Ten text boxes show a sliding window of table_fun that starts at fun_hyouji_pointer, and the
' scroll bar moves that window. Entering a box records its row in line_y and highlights it.
' Clicking a box or pressing Enter combines line_y with the pointer to pick the entry, stores it,
' refreshes the parent and closes the form.
Option Strict On

Public Class syushi_nyuryoku_kadoujikan_fun
    Public textbox_fun() As TextBox
    Dim line_y As Integer
    Dim fun_hyouji_pointer As Integer
    ''' <summary>
    ''' Holds 62 slots: slot 1 is the unselected entry and slots 2 to 61 hold "0" to "59", so minute
    ''' m sits at slot m + 2. Slot 0 is never filled.
    ''' </summary>
    Dim table_fun(61) As String


    Private Sub syushi_nyuryoku_kadoujikan_fun_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub syushi_nyuryoku_kadoujikan_fun_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' --------------------------------------------------------------------------------
        '	フォームのスタイルの設定
        ' --------------------------------------------------------------------------------
        ' ダブルバッファリングを使用する
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        Dim temp_y As Integer
        ' 現在の列位置を定める
        temp_y = syushi_nyuryoku.line_y
        ' Any parent row above 12 is treated as row 12, so the position is always read from one of
        ' the parent's first twelve minute boxes.
        If syushi_nyuryoku.line_y > 12 Then
            temp_y = 12     '' 選択するものがない場合は、真ん中にしておく
        End If
        ' --------------------------------------------------------------------------------
        '	アイテムの位置を計算する
        ' --------------------------------------------------------------------------------
        Me.Top = syushi_nyuryoku.Top + syushi_nyuryoku.textbox_kadoujikan_fun(temp_y).Location.Y
        Me.Left = syushi_nyuryoku.Left + syushi_nyuryoku.textbox_kadoujikan_fun(temp_y).Location.X

        ' --------------------------------------------------------------------------------
        '	テキストボックスの設定
        ' --------------------------------------------------------------------------------
        ReDim textbox_fun(10)
        textbox_fun(1) = TextBox_fun1
        textbox_fun(2) = TextBox_fun2
        textbox_fun(3) = TextBox_fun3
        textbox_fun(4) = TextBox_fun4
        textbox_fun(5) = TextBox_fun5
        textbox_fun(6) = TextBox_fun6
        textbox_fun(7) = TextBox_fun7
        textbox_fun(8) = TextBox_fun8
        textbox_fun(9) = TextBox_fun9
        textbox_fun(10) = TextBox_fun10

        For i = 1 To 10
            AddHandler textbox_fun(i).Enter, AddressOf textbox_fun_Enter
            AddHandler textbox_fun(i).KeyPress, AddressOf textbox_fun_KeyPress
            AddHandler textbox_fun(i).Leave, AddressOf textbox_fun_Leave
            AddHandler textbox_fun(i).Click, AddressOf textbox_fun_Click
            AddHandler textbox_fun(i).KeyDown, AddressOf textbox_fun_keydown
        Next
        For i = 1 To 10
            textbox_fun(i).TabIndex = i
        Next
        ' ＶＳｃｒｏｌｌＢａｒのタグオーダーの設定
        VScrollBar_kensu.TabIndex = 11

        table_fun(1) = "未選択"
        For i = 0 To 59
            table_fun(i + 2) = i.ToString("0")
        Next

        ' 初期値の設定
        fun_hyouji_pointer = 1
        For i = 0 To 59
            ' The parent's data row is its scroll pointer plus its focused row minus one. If the
            ' stored minutes match slot i + 2, the window starts there, so that value shows in the
            ' first box.
            If table_fun(i + 2) = syushi_nyuryoku.table_syushi(syushi_nyuryoku.hyouji_pointer + syushi_nyuryoku.line_y - 1, 16) Then
                fun_hyouji_pointer = i + 2
                ' Forcing the counter to its limit ends the loop after this pass. If nothing
                ' matches, the pointer stays 1 and the first box shows the unselected entry.
                i = 59
            End If
        Next

        ' This call is needed because the assignment to Value below raises ValueChanged only when
        ' the value actually changes. With pointer 1, Value stays 0 and no redraw would happen.
        Call jikan_hyouji()

        VScrollBar_kensu.Maximum = 69
        ' Scroll value v always maps to pointer v + 1, so this is the inverse of the ValueChanged
        ' handler.
        VScrollBar_kensu.Value = fun_hyouji_pointer - 1

        ' Focusing the first box raises its Enter events, which set line_y to 1 and highlight that
        ' row.
        textbox_fun(1).Select()
    End Sub

    Private Sub textbox_fun_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' --------------------------------------------------------------------------------
        '	メニューを選択する
        ' --------------------------------------------------------------------------------
        Call fun_sentaku()
    End Sub

    Private Sub textbox_fun_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' --------------------------------------------------------------------------------
        '	Enterキーが押された場合は、メニューを選択する
        ' --------------------------------------------------------------------------------
        If CStr(e.KeyChar) = vbCr Then
            Call fun_sentaku()
        End If
    End Sub

    Private Sub fun_sentaku()
        ' --------------------------------------------------------------------------------
        '	選択した値を設定してフォームを閉じる
        ' --------------------------------------------------------------------------------
        Dim temp_y As Integer
        ' The slot is box number plus pointer minus one. For example, pointer 13 and box 3 give
        ' slot 15, which holds "13". Slots past 61 are blank boxes, so clicking them does nothing
        ' and the form stays open.
        If line_y - 1 + fun_hyouji_pointer <= 61 Then
            temp_y = syushi_nyuryoku.hyouji_pointer + syushi_nyuryoku.line_y - 1
            ' Slot 1 is the unselected entry, so an empty string is stored instead of its label.
            If line_y - 1 + fun_hyouji_pointer = 1 Then
                syushi_nyuryoku.table_syushi(temp_y, 16) = ""
            Else
                syushi_nyuryoku.table_syushi(temp_y, 16) = table_fun(line_y + fun_hyouji_pointer - 1)
            End If
            ' The parent is redrawn before this form closes so that the new minutes appear at
            ' once.
            syushi_nyuryoku.syushi_hyouji()
            Me.Close()
        End If
    End Sub

    Private Sub textbox_fun_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub
    Private Sub textbox_fun_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' This handler is attached in Load, after the Handles-based per-box Enter handlers, so it runs
    ''' after line_y has been set and highlights the correct row.
    ''' </summary>
    Private Sub textbox_fun_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        line_color()
    End Sub

    Private Sub textbox_fun1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_fun1.Enter
        line_y = 1
    End Sub

    Private Sub textbox_fun2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_fun2.Enter
        line_y = 2
    End Sub

    Private Sub textbox_fun3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_fun3.Enter
        line_y = 3
    End Sub

    Private Sub textbox_fun4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_fun4.Enter
        line_y = 4
    End Sub

    Private Sub textbox_fun5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_fun5.Enter
        line_y = 5
    End Sub

    Private Sub textbox_fun6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_fun6.Enter
        line_y = 6
    End Sub

    Private Sub textbox_fun7_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_fun7.Enter
        line_y = 7
    End Sub

    Private Sub textbox_fun8_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_fun8.Enter
        line_y = 8
    End Sub

    Private Sub textbox_fun9_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_fun9.Enter
        line_y = 9
    End Sub

    Private Sub textbox_fun10_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_fun10.Enter
        line_y = 10
    End Sub


    Private Sub VScrollBar_kensu_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VScrollBar_kensu.Enter
        ' Zero matches no box, so while the scroll bar has focus no row is highlighted.
        line_y = 0
        Call line_color()
    End Sub

    Private Sub VScrollBar_kensu_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VScrollBar_kensu.ValueChanged
        fun_hyouji_pointer = VScrollBar_kensu.Value + 1
        Call jikan_hyouji()

    End Sub


    Private Sub VScrollBar_kensu_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VScrollBar_kensu.Leave
    End Sub

    Private Sub jikan_hyouji()
        Dim temp_y As Integer
        For i = 1 To 10
            ' Box i shows slot i + pointer − 1. Near the end, for example pointer 55 and box 8
            ' give slot 62, which is past the table, so that box is left blank.
            temp_y = i + fun_hyouji_pointer - 1
            If temp_y <= 61 Then
                textbox_fun(i).Text = table_fun(temp_y)
            Else
                textbox_fun(i).Text = ""
            End If
        Next

    End Sub

    Private Sub line_color()
        For i = 1 To 10

            ' Only the focused box turns pink. All the others are reset to the normal window
            ' colour, so moving focus also clears the old highlight.
            If i = line_y Then
                textbox_fun(i).BackColor = Color.Pink
            Else
                textbox_fun(i).BackColor = System.Drawing.SystemColors.Window
            End If
        Next

    End Sub

End Class
