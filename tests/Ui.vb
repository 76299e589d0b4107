Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports pachinko.My

''' <summary>
''' Runs the program's forms on one UI thread, starts the program afresh on the shipped data
''' files, answers its modal message boxes, and types, clicks and presses keys as a user does.
''' </summary>
Friend Module Ui
    Private invoker As Control

    Public ReadOnly Property Forms As MyProject.MyForms
        Get
            Return MyProject.Forms
        End Get
    End Property

    Public ReadOnly Property DataDirectory As String
        Get
            Return MyProject.Application.Info.DirectoryPath
        End Get
    End Property

    ''' <summary>Runs the action on the UI thread and hands on its exception.</summary>
    Public Sub Run(action As Action)
        If invoker Is Nothing Then
            Dim ready As New ManualResetEvent(False)
            Dim t As New Thread(Sub()
                                    invoker = New Control()
                                    invoker.CreateControl()
                                    Dim h = invoker.Handle
                                    ready.Set()
                                    System.Windows.Forms.Application.Run()
                                End Sub)
            t.IsBackground = True
            t.SetApartmentState(ApartmentState.STA)
            t.Start()
            ready.WaitOne()
        End If
        Dim err As Exception = Nothing
        invoker.Invoke(New MethodInvoker(Sub()
                                             Try
                                                 action()
                                             Catch ex As Exception
                                                 err = ex
                                             End Try
                                         End Sub))
        If err IsNot Nothing Then Throw New Exception(err.Message, err)
    End Sub

    Private Sub DisposeForms()
        For Each p In GetType(MyProject.MyForms).GetProperties()
            If GetType(Form).IsAssignableFrom(p.PropertyType) Then p.SetValue(Forms, Nothing)
        Next
    End Sub

    ''' <summary>Throws away every form, puts back the shipped data files and opens 収支入力.</summary>
    Public Sub Start()
        Dim pristine = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "pristine")
        For Each f In Directory.GetFiles(pristine, "*.dat")
            File.Copy(f, Path.Combine(DataDirectory, Path.GetFileName(f)), True)
        Next
        Dim csv = Path.Combine(DataDirectory, "収支.csv")
        If File.Exists(csv) Then File.Delete(csv)
        DisposeForms()
        Forms.syushi_nyuryoku.Show()
        System.Windows.Forms.Application.DoEvents()
    End Sub

    ''' <summary>Shops ShopA and ShopB, machines MachX (パチンコ) and MachY (スロット), as 店登録 and 機種登録 store them.</summary>
    Public Sub ShopsAndMachines()
        With Forms.syushi_nyuryoku
            .table_mise(1, 2) = "ShopA" : .table_mise(1, 54) = "0"
            .table_mise(2, 2) = "ShopB" : .table_mise(2, 54) = "0"
            .table_kisyu(1, 2) = "MachX" : .table_kisyu(1, 54) = "0" : .table_kisyu(1, 55) = "1"
            .table_kisyu(2, 2) = "MachY" : .table_kisyu(2, 54) = "0" : .table_kisyu(2, 55) = "2"
        End With
    End Sub

    ''' <summary>
    ''' Runs the action on the next modal form of type T once it is shown. If the action fails or
    ''' leaves the form open, the form is closed, so the test fails instead of waiting for ever.
    ''' </summary>
    Public Sub WhenShown(Of T As Form)(act As Action(Of T))
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In System.Windows.Forms.Application.OpenForms
                                       If TypeOf f Is T AndAlso f.Visible Then
                                           timer.Stop()
                                           timer.Dispose()
                                           Try
                                               act(CType(f, T))
                                           Finally
                                               If f.Visible Then f.Close()
                                           End Try
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Clicks the named button of the next modal form of type T, once it is shown.</summary>
    Public Sub Answer(Of T As Form)(button As String)
        WhenShown(Of T)(Sub(f) CType(f.Controls.Find(button, True)(0), Button).PerformClick())
    End Sub

    ''' <summary>Raises a control's protected On... event method (OnClick, OnKeyPress...) as the mouse or keyboard would; without e, with EventArgs.Empty.</summary>
    Public Sub Raise(c As Control, method As String, Optional e As EventArgs = Nothing)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>Presses Enter in the box (its KeyPress handlers run), as a user does to open a pick-list or pick a row.</summary>
    Public Sub PressEnter(box As Control)
        Raise(box, "OnKeyPress", New KeyPressEventArgs(ControlChars.Cr))
    End Sub

    ''' <summary>Moves into the box (its Enter handlers run, the box left runs its Leave) and types the text over what it holds.</summary>
    Public Sub Type(box As TextBox, text As String)
        box.Select()
        box.Text = text
    End Sub

    ''' <summary>Clicks the button as a mouse does: focus moves to it first, so the box left saves its text.</summary>
    Public Sub Click(button As Button)
        button.Select()
        button.PerformClick()
    End Sub

    ''' <summary>Clicks a box (a pick-list row, a calendar day) as a mouse does: focus first (its Enter), then its Click.</summary>
    Public Sub ClickBox(box As Control)
        box.Select()
        Raise(box, "OnClick")
    End Sub
End Module
