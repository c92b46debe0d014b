' The accounting screens as their menu rows open them.
Public Class AccountingTests

    ' The credits screen: the ribbon shows its pages and the customers grid shows the Clientes
    ' table of the form's DataSet.
    <Fact>
    Public Sub CreditsFormShowsRibbonAndCustomersGrid()
        Dim form As New Singletons.CreditsForm()
        form.Show()
        Application.DoEvents()
        Assert.True(form.RibbonControl.Visible)
        Assert.NotEmpty(form.RibbonControl.Pages)
        Assert.True(form.GridControl1.Visible)
        Assert.Same(form.SYSAVIA_Finanzas.Tables("Clientes"), DirectCast(form.ClientesBindingSource.List, DataView).Table)
        form.Close()
    End Sub

    ' The loan screen loads its areas and branches in the background when it opens; with no
    ' database server here the load ends at the connection error, shown in the caption.
    <Fact>
    Public Sub LoanMaintenanceFormLoadEndsAtConnectionError()
        Dim form As New Singletons.LoanMaintenanceForm()
        Dim caption = form.Text
        form.Show()
        Dim until = DateTime.Now.AddSeconds(60)
        While form.Text = caption AndAlso DateTime.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Assert.NotEqual(caption, form.Text)
        Assert.Equal(0, form.SYSAVIA_RRHH.Tables("Areas").Rows.Count)
        form.Close()
    End Sub

End Class
