Imports System.Reflection

' WinForms under Mono runs on one thread at a time: the test classes run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The start job: the application object makes MainMenuForm its main form, and the form loads.
Public Class StartTests

    <Fact>
    Public Sub StartOpensMainMenuForm()
        Dim app As New Global.My.MyApplication()
        Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
        GetType(Global.My.MyApplication).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim mainForm = GetType(Global.My.MyApplication).GetProperty("MainForm", flags).GetValue(app)
        Dim form = Assert.IsType(Of Singletons.MainMenuForm)(mainForm)
        form.Show()
        Application.DoEvents()
        Assert.True(form.Visible)
        Assert.True(form.GridControl1.Visible)
        Assert.True(form.TileControl1.Visible)
        form.Close()
    End Sub

End Class
