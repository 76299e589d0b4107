Imports System.IO
Imports System.Threading
Imports pachinko.My

''' <summary>
''' Runs the program's forms on one UI thread, starts the program afresh on the shipped data
''' files, and answers its modal message boxes.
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
            AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() Finish(t)
            AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() Finish(t)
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

    ''' <summary>Closes the forms and ends the UI thread's loop, so no abort meets it mid-paint.</summary>
    Private Sub Finish(t As Thread)
        If Not t.IsAlive Then Return
        invoker.Invoke(New MethodInvoker(Sub()
                                             DisposeForms()
                                             System.Windows.Forms.Application.ExitThread()
                                         End Sub))
        t.Join(5000)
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

    ''' <summary>Clicks the named button of the next modal form of type T, once it is shown.</summary>
    Public Sub Answer(Of T As Form)(button As String)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In System.Windows.Forms.Application.OpenForms
                                       If TypeOf f Is T AndAlso f.Visible Then
                                           timer.Stop()
                                           timer.Dispose()
                                           CType(f.Controls.Find(button, True)(0), Button).PerformClick()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub
End Module
