Imports System.ComponentModel
Imports DevExpress.XtraReports.UI

Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public NotInheritable Class HrBenefitsReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso (components IsNot Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador
    Private components As IContainer

    Friend WithEvents tableCell7 As XRTableCell
    Friend WithEvents XrTableRow10 As XRTableRow
    Friend WithEvents XrTableCell31 As XRTableCell
    Friend WithEvents XrTableCell32 As XRTableCell
    Friend WithEvents XrTableRow11 As XRTableRow
    Friend WithEvents XrTableCell33 As XRTableCell
    Friend WithEvents XrTableCell34 As XRTableCell
    Friend WithEvents XrTableCell12 As XRTableCell
    Friend WithEvents XrLabel18 As XRLabel
    Friend WithEvents XrTableCell37 As XRTableCell
    Friend WithEvents XrTableRow8 As XRTableRow
    Friend WithEvents XrTableCell27 As XRTableCell
    Friend WithEvents XrTableCell28 As XRTableCell
    Friend WithEvents XrTableCell41 As XRTableCell
    Friend WithEvents XrLabel5 As XRLabel
    Friend WithEvents XrTableRow14 As XRTableRow
    Friend WithEvents XrTableCell39 As XRTableCell
    Friend WithEvents XrTableCell40 As XRTableCell
    Friend WithEvents XrTableCell19 As XRTableCell
    Friend WithEvents XrTableCell4 As XRTableCell
    Friend WithEvents XrTable1 As XRTable
    Friend WithEvents XrTableRow1 As XRTableRow
    Friend WithEvents XrTableCell1 As XRTableCell
    Friend WithEvents XrTableCell2 As XRTableCell
    Friend WithEvents XrTableRow2 As XRTableRow
    Friend WithEvents XrTableCell3 As XRTableCell
    Friend WithEvents XrTableRow3 As XRTableRow
    Friend WithEvents XrTableCell5 As XRTableCell
    Friend WithEvents XrTableCell6 As XRTableCell
    Friend WithEvents XrTableRow4 As XRTableRow
    Friend WithEvents XrTableCell7 As XRTableCell
    Friend WithEvents XrTableCell8 As XRTableCell
    Friend WithEvents XrLabel1 As XRLabel
    Friend WithEvents DetailReport As DetailReportBand
    Friend WithEvents Detail1 As DetailBand
    Friend WithEvents XrTable2 As XRTable
    Friend WithEvents XrTableRow5 As XRTableRow
    Friend WithEvents XrTableCell9 As XRTableCell
    Friend WithEvents XrTableCell10 As XRTableCell
    Friend WithEvents XrTableCell13 As XRTableCell
    Friend WithEvents XrTableCell14 As XRTableCell
    Friend WithEvents XrTableCell11 As XRTableCell
    Friend WithEvents XrLabel13 As XRLabel
    Friend WithEvents XrLabel12 As XRLabel
    Friend WithEvents XrLabel11 As XRLabel
    Friend WithEvents XrLabel10 As XRLabel
    Friend WithEvents XrLabel7 As XRLabel
    Friend WithEvents XrLabel8 As XRLabel
    Friend WithEvents XrLabel6 As XRLabel
    Friend WithEvents DetailReport1 As DetailReportBand
    Friend WithEvents Detail2 As DetailBand
    Friend WithEvents XrTable3 As XRTable
    Friend WithEvents XrTableRow6 As XRTableRow
    Friend WithEvents XrTableCell15 As XRTableCell
    Friend WithEvents XrTableCell16 As XRTableCell
    Friend WithEvents XrTableCell17 As XRTableCell
    Friend WithEvents XrTableCell18 As XRTableCell
    Friend WithEvents XrTableCell20 As XRTableCell
    Friend WithEvents GroupFooter1 As GroupFooterBand
    Friend WithEvents XrTable4 As XRTable
    Friend WithEvents XrTableRow7 As XRTableRow
    Friend WithEvents XrTableCell21 As XRTableCell
    Friend WithEvents XrTableCell22 As XRTableCell
    Friend WithEvents XrTableCell23 As XRTableCell
    Friend WithEvents XrTableCell24 As XRTableCell
    Friend WithEvents XrTableCell25 As XRTableCell
    Friend WithEvents XrTableCell26 As XRTableCell
    Friend WithEvents TopMargin As TopMarginBand
    Friend WithEvents XrTableRow13 As XRTableRow
    Friend WithEvents XrTableCell38 As XRTableCell
    Friend WithEvents table1 As XRTable
    Friend WithEvents tableRow3 As XRTableRow
    Friend WithEvents tableCell9 As XRTableCell
    Friend WithEvents tableRow1 As XRTableRow
    Friend WithEvents tableCell1 As XRTableCell
    Friend WithEvents tableCell2 As XRTableCell
    Friend WithEvents tableCell4 As XRTableCell
    Friend WithEvents tableCell3 As XRTableCell
    Friend WithEvents tableRow2 As XRTableRow
    Friend WithEvents tableCell5 As XRTableCell
    Friend WithEvents tableCell6 As XRTableCell
    Friend WithEvents tableCell8 As XRTableCell
    Friend WithEvents XrTableCell30 As XRTableCell
    Friend WithEvents XrLabel19 As XRLabel
    Friend WithEvents Label_NomEmpresa As XRLabel
    Friend WithEvents XrLabel14 As XRLabel
    Friend WithEvents TotalPrestacion As CalculatedField
    Friend WithEvents XrTableCell29 As XRTableCell
    Friend WithEvents Detail As DetailBand
    Friend WithEvents XrLabel20 As XRLabel
    Friend WithEvents XrLabel9 As XRLabel
    Friend WithEvents XrLabel4 As XRLabel
    Friend WithEvents Label_domicilio As XRLabel
    Friend WithEvents Label_RFC As XRLabel
    Friend WithEvents LOGO As XRPictureBox
    Friend WithEvents XrTable6 As XRTable
    Friend WithEvents XrTableRow15 As XRTableRow
    Friend WithEvents XrTableCell42 As XRTableCell
    Friend WithEvents XrTableRow9 As XRTableRow
    Friend WithEvents GroupHeader1 As GroupHeaderBand
    Friend WithEvents GroupFooter2 As GroupFooterBand
    Friend WithEvents XrTable5 As XRTable
    Friend WithEvents XrTableRow12 As XRTableRow
    Friend WithEvents XrTableCell35 As XRTableCell
    Friend WithEvents XrTableCell36 As XRTableCell
    Friend WithEvents BottomMargin As BottomMarginBand
    Friend WithEvents SYSAVIA_RRHH1 As ElraDor.EmployeesDataSet
End Class
End Namespace
