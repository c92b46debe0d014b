Imports ElraDor

' The rules that the HR, payroll, audit and menu screens rest on: keys, required columns,
' auto-numbered keys and the relations of their typed DataSets.
Public Class HrAuditDataSetTests

    <Fact>
    Public Sub AuditAccountDetailNumbersNewRowsDownwardAndRequiresTheCheque()
        Dim ds As New Auditoria_DS()
        Dim table = ds.DetalleCuenta
        Dim first = table.NewRow()
        ' A row whose IDCheque is still unset is refused with NoNullAllowedException, so IDCheque
        ' must be filled in before AddRow.
        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddRow(first))
        first("IDCheque") = 1
        first("Subcuenta") = "101"
        table.AddRow(first)
        Dim second = table.NewRow()
        second("IDCheque") = 2
        second("Subcuenta") = "102"
        table.AddRow(second)
        ' IDAuditoria counts downward as rows are added: the first row gets -1 and the second gets
        ' -2, which means the key starts at -1 and steps by -1.
        Assert.Equal(-1, CInt(first("IDAuditoria")))
        Assert.Equal(-2, CInt(second("IDAuditoria")))
    End Sub

    <Fact>
    Public Sub JournalVoucherKeyFindsItsRowAndRejectsARepeat()
        Dim ds As New Auditoria_DS()
        Dim table = ds.Comprobantes_Diario
        Dim row = table.NewRow()
        ' The key is set by position. FindByIDDiario(5) has to return this row, and a second row
        ' given 5 at position 0 has to be refused, so column 0 is the unique IDDiario key.
        row(0) = 5
        table.Rows.Add(row)
        Assert.Same(row, table.FindByIDDiario(5))
        Dim repeat = table.NewRow()
        repeat(0) = 5
        Assert.Throws(Of ConstraintException)(Sub() table.Rows.Add(repeat))
    End Sub

    <Fact>
    Public Sub PayrollDetailReachesItsInfoRowsThroughTheRelation()
        Dim ds As New EmployeesDataSet()
        ' IDNominaDetalle is never set on the detail row, yet it is copied into the info row. The
        ' test therefore rests on the key being filled in when the row is made; if it were not,
        ' the relation would find no child and Assert.Single would fail.
        Dim detail = ds.NominaDetalle.NewNominaDetalleRow()
        ds.NominaDetalle.Rows.Add(detail)
        Dim info = ds.NominaInfo.NewNominaInfoRow()
        info("IDNominaDetalle") = detail("IDNominaDetalle")
        ds.NominaInfo.Rows.Add(info)
        Dim children = detail.GetChildRows("FK_RRHH_NominaInfo_RRHH_NominaDetalle")
        Assert.Same(info, Assert.Single(children))
    End Sub

    <Fact>
    Public Sub MenuRowsSurviveTheDataFileAndKeepTheirKeyUnique()
        Dim ds As New EJECUVITO_DS()
        ' MenuId is written here but the row is read back with FindByIDMenu(1), so MenuId is the
        ' property over the IDMenu key column.
        Dim row = ds._SystemMenu.NewSystemMenuRow()
        row.MenuId = 1
        row.FormName = "EmployeeShiftForm"
        row.ModuleName = "RRHH"
        ds._SystemMenu.Rows.Add(row)
        ' The table makes a round trip through a temporary XML file into a fresh DataSet. FormName
        ' and ModuleName have to survive WriteXml and ReadXml, and the reloaded table must still
        ' refuse a second row with MenuId 1.
        Dim file = IO.Path.GetTempFileName()
        ds._SystemMenu.WriteXml(file)
        Dim loaded As New EJECUVITO_DS()
        loaded._SystemMenu.ReadXml(file)
        IO.File.Delete(file)
        Dim back = loaded._SystemMenu.FindByIDMenu(1)
        Assert.Equal("EmployeeShiftForm", back.FormName)
        Assert.Equal("RRHH", back.ModuleName)
        Dim repeat = loaded._SystemMenu.NewSystemMenuRow()
        repeat.MenuId = 1
        Assert.Throws(Of ConstraintException)(Sub() loaded._SystemMenu.Rows.Add(repeat))
    End Sub

End Class
