Imports ElraDor

' Rules the screens' typed DataSets rest on: keys, relations and the adapters' connection taken
' from the program's settings.
Public Class DataSetRulesTests

    ''' <summary>
    ''' The first two rows are added with IDCliente never set, yet they get different keys, so the
    ''' table numbers IDCliente itself; FindByIDCliente must return the second row, and a third row
    ''' given the first row's key must be refused with ConstraintException because the key is
    ''' unique.
    ''' </summary>
    <Fact>
    Public Sub ClientesKeyNumbersNewRowsAndFindsThem()
        Dim ds As New DSFarm()
        Dim first = ds.Clientes.NewRow()
        ds.Clientes.Rows.Add(first)
        Dim second = ds.Clientes.NewRow()
        ds.Clientes.Rows.Add(second)
        Assert.NotEqual(first("IDCliente"), second("IDCliente"))
        Assert.Same(second, ds.Clientes.FindByIDCliente(CInt(second("IDCliente"))))
        Dim repeat = ds.Clientes.NewRow()
        repeat("IDCliente") = first("IDCliente")
        Assert.Throws(Of ConstraintException)(Sub() ds.Clientes.Rows.Add(repeat))
    End Sub

    <Fact>
    Public Sub DocumentDetailFollowsItsDocument()
        Dim ds As New DraneLix()
        ' With constraints off, rows that have only IDDocumento filled in can be added, and the
        ' test checks just one thing: the relation FK_DocumentosDetalle_Documentos links the line
        ' with IDDocumento 7 to document 7.
        ds.EnforceConstraints = False
        Dim doc = ds.Documentos.NewRow()
        doc("IDDocumento") = 7
        ds.Documentos.Rows.Add(doc)
        Dim line = ds.DocumentosDetalle.NewRow()
        line("IDDocumento") = 7
        ds.DocumentosDetalle.Rows.Add(line)
        Assert.Same(line, doc.GetChildRows("FK_DocumentosDetalle_Documentos").Single())
    End Sub

    <Fact>
    Public Sub SalesSummaryAndChequeRowsReadTheColumnsTheirPropertiesName()
        ' Each pairing is checked by writing through the column object and reading back through
        ' the English property: Month reads MesNumerico, Year reads AņoNumerico, Payee reads
        ' Beneficiario and AccountNumber reads NO_CUENTA.
        Dim sales As New Reportes.ResumenGlobalVentasDataTable()
        Dim summary = CType(sales.NewRow(), Reportes.ResumenGlobalVentasRow)
        summary(sales.MesNumericoColumn) = 3
        summary(sales.AņoNumericoColumn) = 2026
        Assert.Equal(2026, summary.Year)
        Assert.Equal(3, summary.Month)
        Dim cheques As New SYSAVIA_CONTABILIDAD.CHEQUESDataTable()
        Dim cheque = CType(cheques.NewRow(), SYSAVIA_CONTABILIDAD.ChequeRow)
        cheque(cheques.BeneficiarioColumn) = "Ana Ruiz"
        cheque(cheques.NO_CUENTAColumn) = "0123456789"
        Assert.Equal("Ana Ruiz", cheque.Payee)
        Assert.Equal("0123456789", cheque.AccountNumber)
    End Sub

    <Fact>
    Public Sub AdapterConnectionComesFromTheSettings()
        Dim adapter As New Singletons.WarehouseTableAdapter()
        ' Connection is not public, so it is read through reflection. The settings object comes
        ' from the Default property of My.MySettings in the adapter's own assembly, and because it
        ' is declared As Object, ValleNexConnectionString is read through late binding.
        Dim connection = CType(GetType(Singletons.WarehouseTableAdapter).GetProperty("Connection", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(adapter), SqlClient.SqlConnection)
        Dim settings As Object = GetType(Singletons.WarehouseTableAdapter).Assembly.GetType("My.MySettings").GetProperty("Default").GetValue(Nothing)
        Assert.Equal(settings.ValleNexConnectionString, connection.ConnectionString)
    End Sub
End Class
