Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ListingReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'O Designer de Relatórios exige o método Dispose.
    'Você pode modificá-lo usando o Designer de Relatórios.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso (components IsNot Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents Titulo1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Public WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Public WithEvents WinControlContainer1 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents Titulo2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents ReporteEncabezado As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents _NDoc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo

    'NOTE: The following procedure is required by the Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.ReporteEncabezado = New DevExpress.XtraReports.UI.XRSubreport()
        Me.Titulo1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Titulo2 = New DevExpress.XtraReports.UI.XRLabel()
        Me._NDoc = New DevExpress.XtraReports.UI.XRLabel()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.WinControlContainer1 = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        '
        'GridControl1
        '
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.WinControlContainer1.WinControl = Me.GridControl1
        '
        'TopMargin
        '
        Me.TopMargin.Name = "TopMargin"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.ReporteEncabezado, Me.Titulo1, Me.Titulo2, Me._NDoc})
        Me.PageHeader.Name = "PageHeader"
        '
        'ReporteEncabezado
        '
        Me.ReporteEncabezado.Name = "ReporteEncabezado"
        '
        'Titulo1
        '
        Me.Titulo1.Name = "Titulo1"
        Me.Titulo1.Text = "Titulo1"
        '
        'Titulo2
        '
        Me.Titulo2.Name = "Titulo2"
        Me.Titulo2.Text = "Titulo2"
        '
        '_NDoc
        '
        Me._NDoc.Name = "_NDoc"
        Me._NDoc.Text = "_NDoc"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.WinControlContainer1})
        Me.Detail.Name = "Detail"
        '
        'WinControlContainer1
        '
        Me.WinControlContainer1.Name = "WinControlContainer1"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.XrPageInfo2})
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Name = "XrPageInfo1"
        '
        'XrPageInfo2
        '
        Me.XrPageInfo2.Name = "XrPageInfo2"
        '
        'BottomMargin
        '
        Me.BottomMargin.Name = "BottomMargin"
        '
        'ListingReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.PageHeader, Me.Detail, Me.PageFooter, Me.BottomMargin})
        Me.Name = "ListingReport"
    End Sub

End Class
End Namespace
