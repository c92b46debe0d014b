' Defines a report whose constructor runs InitializeComponent, which creates a component
' container, page and margin bands, labels, two page-info fields, a picture box and a chart, then
' names the report; Dispose releases that container before the base report's cleanup.
Imports DevExpress.XtraReports.UserDesigner
Imports DevExpress.XtraReports.UI

Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class ChartReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        InitializeComponent()
    End Sub

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose call, not from a finalizer, and is
        ' skipped when it was never created.
        If disposing Then
            If (Not (components) Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base report runs its own cleanup whether or not disposing is True.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'Required by the Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.Titulo1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Titulo2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me._NDoc = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.Label_NomEmpresa = New DevExpress.XtraReports.UI.XRLabel()
        Me.Label_RFC = New DevExpress.XtraReports.UI.XRLabel()
        Me.Label_domicilio = New DevExpress.XtraReports.UI.XRLabel()
        Me.LOGO = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrChart1 = New DevExpress.XtraReports.UI.XRChart()
        Me.Name = "ChartReport"
    End Sub



    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents Titulo1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Titulo2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents _NDoc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    ''' <summary>
    ''' These four controls are Public, unlike the others, so code outside the assembly can reach
    ''' them directly.
    ''' </summary>
    Public WithEvents Label_NomEmpresa As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents Label_RFC As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents Label_domicilio As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents LOGO As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrChart1 As DevExpress.XtraReports.UI.XRChart
End Class
End Namespace
