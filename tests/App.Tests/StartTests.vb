Imports System.Reflection

' The start job: the application object makes MainMenuForm its main form, and the form loads.
Public Class StartTests

    <Fact>
    Public Sub StartOpensMainMenuForm()
        Dim app As New Global.My.MyApplication()
        GetType(Global.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim form = Assert.IsType(Of Singletons.MainMenuForm)(app.MainForm)
        form.Show()
        Application.DoEvents()
        Assert.True(form.Visible)
        Assert.True(form.GridControl1.Visible)
        Assert.True(form.TileControl1.Visible)
        form.Close()
    End Sub

End Class
