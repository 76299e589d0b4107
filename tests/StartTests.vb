' Checks start-up: OnCreateMainForm, invoked by reflection on a new MyApplication, must make the
' default syushi_nyuryoku the main form, loaded with the shipped data and today's date. Parallel
' runs are off for the whole assembly because all tests share these default forms.
Imports System.Reflection
Imports pachinko.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    <Fact>
    Public Sub Start_opens_the_input_screen_with_the_shipped_data()
        Dim app As New MyApplication
        Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
        Ui.Run(Sub()
                   Ui.Start()
                   GetType(MyApplication).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
                   Assert.Same(Ui.Forms.syushi_nyuryoku, GetType(MyApplication).GetProperty("MainForm", flags).GetValue(app))
                   Assert.Equal("0", Ui.Forms.syushi_nyuryoku.Label_syushikensu2.Text)
                   Assert.Equal("現金", Ui.Forms.syushi_nyuryoku.table_control(11))
                   Assert.StartsWith(Today.ToString("yyyy-MM-dd"), Ui.Forms.syushi_nyuryoku.textbox_hiduke(1).Text)
               End Sub)
    End Sub
End Class
