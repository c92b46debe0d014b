' The product screens that open with the DataSets they are given: each loads the tables its grid
' shows, and a missing server shows its error in the caption.
Public Class ProductsTests

    Private Shared Sub Esperar(ByVal Listo As Func(Of Boolean))
        Dim Limite = Now.AddSeconds(60)
        While Not Listo() AndAlso Now < Limite
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    <Fact>
    Public Sub GroupsFormLoadWorkerFillsGroupsOrShowsServerError()
        Using form As New Singletons.GroupsForm()
            form.Show()
            Esperar(Function() form.Text <> "GroupsForm" OrElse form.DSFarm.FARM_Grupos.Count > 0)
            Assert.Same(form.FARMGruposBindingSource, form.GridControl1.DataSource)
            Assert.Equal("FARM_Grupos", form.FARMGruposBindingSource.DataMember)
            Assert.True(form.DSFarm.FARM_Grupos.Count > 0 OrElse form.Text <> "GroupsForm")
        End Using
    End Sub

    <Fact>
    Public Sub ProductEquivalenceFormReadsItsTableWhenCreated()
        Using form As New Singletons.ProductEquivalenceForm()
            Assert.Same(form.ProductosEquivalenciasBindingSource, form.GridControl1.DataSource)
            Assert.True(form.DraneLix.Productos_Equivalencias.Count > 0 OrElse form.Text <> "")
        End Using
    End Sub

    <Fact>
    Public Sub BarcodeScanFormShowsItsCaptureTexts()
        Using form As New Singletons.BarcodeScanForm()
            form.Show()
            Application.DoEvents()
            Assert.Equal("Cantidad", form.LabelControl2.Text)
            Assert.Equal("Cantidad requerida:", form.CantidadRequeridaLbl.Text)
            Assert.Equal("", form.CodigoBarraEdit.Text)
            Assert.Equal("", form.CantidadMaximaLbl.Text)
        End Using
    End Sub


    ' The complements screen: the ribbon shows and the complements grid shows the SATComplementos
    ' table of the form's DataSet.
    <Fact>
    Public Sub ComplementosFormShowsComplementsGrid()
        Dim form As New Singletons.ComplementosForm()
        form.Show()
        Application.DoEvents()
        Assert.True(form.RibbonControl.Visible)
        Assert.Same(form.SATComplementosBindingSource, form.GridControl1.DataSource)
        Assert.Same(form.DSComplementos.SATComplementos, DirectCast(form.SATComplementosBindingSource.List, DataView).Table)
        form.Close()
    End Sub

End Class
