Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HotelSummaryReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Requerido por el Diseñador de informes
    Private components As System.ComponentModel.IContainer


    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.Encabezado = New DevExpress.XtraReports.UI.XRSubreport()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHabitaciones = New DevExpress.XtraReports.UI.XRSubreport()
        Me.ReportIngresos = New DevExpress.XtraReports.UI.XRSubreport()
        Me.ReportCorteCaja = New DevExpress.XtraReports.UI.XRSubreport()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        '
        'HotelSummaryReport
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Encabezado, Me.XrLabel1})
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.ReportHabitaciones, Me.ReportIngresos, Me.ReportCorteCaja, Me.XrLabel2})
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.PageHeader, Me.Detail, Me.BottomMargin})
    End Sub
    'NOTA: el Diseñador de informes requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de informes.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents Encabezado As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHabitaciones As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents ReportIngresos As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents ReportCorteCaja As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
End Class
End Namespace
