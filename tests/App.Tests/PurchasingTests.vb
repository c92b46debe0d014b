' The purchasing screens as their menu rows open them.
Public Class PurchasingTests

    ' The document approval screen: the ribbon shows its page and the documents grid shows the
    ' Documentos_Dataware table of the form's DataSet.
    <Fact>
    Public Sub DocumentApprovalFormShowsRibbonAndDocumentsGrid()
        Dim form As New Singletons.DocumentApprovalForm()
        form.Show()
        Application.DoEvents()
        Assert.True(form.RibbonControl.Visible)
        Assert.NotEmpty(form.RibbonControl.Pages)
        Assert.True(form.GridControl1.Visible)
        Assert.Same(form.DocumentosDatawareBindingSource, form.GridControl1.DataSource)
        Assert.Same(form.Compras_ReportesDS.Tables("Documentos_Dataware"), DirectCast(form.DocumentosDatawareBindingSource.List, DataView).Table)
        form.Close()
    End Sub

End Class
