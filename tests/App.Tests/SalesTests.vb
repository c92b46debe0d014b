Imports System.Reflection

' The sales screens as their menu rows open them, and the table plan's panels.
Public Class SalesTests

    <Fact>
    Public Sub ContractsFormShowsContractsGrid()
        Dim form As New Singletons.ContractsForm()
        form.Show()
        Application.DoEvents()
        Assert.True(form.GridControl1.Visible)
        Assert.Same(form.CONTRATOSContratosBindingSource, form.GridControl1.DataSource)
        form.Close()
    End Sub

    ' A double-click on a table panel opens one editor over it; leaving the editor keeps the
    ' typed text as the panel's caption and closes the editor.
    <Fact>
    Public Sub TablePanelEditorKeepsTextOnLeave()
        Dim panel As New Singletons.TablePanel(False) With {.Text = "Mesa 1"}
        Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
        GetType(Singletons.TablePanel).GetMethod("OnDoubleClick", flags).Invoke(panel, {EventArgs.Empty})
        GetType(Singletons.TablePanel).GetMethod("OnDoubleClick", flags).Invoke(panel, {EventArgs.Empty})
        Dim editor = Assert.Single(panel.Controls.OfType(Of TextBox)())
        Assert.Equal("Mesa 1", editor.Text)
        editor.Text = "Terraza 4"
        GetType(Control).GetMethod("OnLostFocus", flags).Invoke(editor, {EventArgs.Empty})
        Assert.Equal("Terraza 4", panel.Text)
        Assert.Empty(panel.Controls.OfType(Of TextBox)())
    End Sub

End Class
