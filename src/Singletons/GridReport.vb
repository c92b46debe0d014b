Imports DevExpress.XtraReports.UI

Namespace Singletons
Partial Public NotInheritable Class GridReport : Inherits DevExpress.XtraReports.UI.XtraReport
    Friend ActionButton As AdministrationForm2.AccessMode

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Its only control is WinControlContainer1, so the printed body comes from GridControl1 and
    ''' not from report fields bound here.
    ''' </summary>
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    ''' <summary>
    ''' Holds the logo, three company labels, both titles and FiltroLbl; each label's text is set to
    ''' its own control name, so callers replace these texts before printing.
    ''' </summary>
    Private WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Private WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Public WithEvents Label_RFC As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents Label_NomEmpresa As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents LOGO As DevExpress.XtraReports.UI.XRPictureBox
    Public WithEvents Label_domicilio As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents Copyr As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Serves as the grid's MainView and the only view in its ViewCollection; the view and
    ''' GridControl1 reference each other.
    ''' </summary>
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Public WithEvents Titulo1 As XRLabel
    Public WithEvents Titulo2 As XRLabel
    ''' <summary>
    ''' This is Public, like its host WinControlContainer1, so callers can reach the grid the report
    ''' prints.
    ''' </summary>
    Public WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents TopMarginBand1 As TopMarginBand
    Friend WithEvents BottomMarginBand1 As BottomMarginBand
    Friend WithEvents FiltroLbl As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Wraps GridControl1, which InitializeComponent assigns as its WinControl, so the grid can sit
    ''' inside the Detail band.
    ''' </summary>
    Public WithEvents WinControlContainer1 As WinControlContainer

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        ' This chains to the parameterless constructor so the layout is built before the report
        ' joins the container.
        MyClass.New
        ' A Nothing container throws here; once added, disposing the container also disposes this
        ' report.
        container.Add(Me)
    End Sub

    ''' <summary>
    ''' Bands are added in page order: top margin, page header, detail, page footer, bottom margin.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.InitializeComponent
    End Sub

    'XtraReport overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Owned components are released only on explicit disposal, and AndAlso keeps a Nothing
        ' container from being touched.
        If disposing AndAlso Me.components IsNot Nothing Then
            ' InitializeComponent never assigns components, so with this layout it stays Nothing
            ' and the call is skipped.
            Me.components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub


    'NOTE: The following procedure is required by the Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.LOGO = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.Label_NomEmpresa = New DevExpress.XtraReports.UI.XRLabel()
        Me.Label_RFC = New DevExpress.XtraReports.UI.XRLabel()
        Me.Label_domicilio = New DevExpress.XtraReports.UI.XRLabel()
        Me.Titulo1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Titulo2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.FiltroLbl = New DevExpress.XtraReports.UI.XRLabel()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.WinControlContainer1 = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.Copyr = New DevExpress.XtraReports.UI.XRLabel()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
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
        'TopMarginBand1
        '
        Me.TopMarginBand1.Name = "TopMarginBand1"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.LOGO, Me.Label_NomEmpresa, Me.Label_RFC, Me.Label_domicilio, Me.Titulo1, Me.Titulo2, Me.FiltroLbl})
        Me.PageHeader.Name = "PageHeader"
        '
        'LOGO
        '
        Me.LOGO.Name = "LOGO"
        '
        'Label_NomEmpresa
        '
        Me.Label_NomEmpresa.Name = "Label_NomEmpresa"
        Me.Label_NomEmpresa.Text = "Label_NomEmpresa"
        '
        'Label_RFC
        '
        Me.Label_RFC.Name = "Label_RFC"
        Me.Label_RFC.Text = "Label_RFC"
        '
        'Label_domicilio
        '
        Me.Label_domicilio.Name = "Label_domicilio"
        Me.Label_domicilio.Text = "Label_domicilio"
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
        'FiltroLbl
        '
        Me.FiltroLbl.Name = "FiltroLbl"
        Me.FiltroLbl.Text = "FiltroLbl"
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
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.XrPageInfo2, Me.Copyr})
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
        'Copyr
        '
        Me.Copyr.Name = "Copyr"
        Me.Copyr.Text = "Copyr"
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'GridReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMarginBand1, Me.PageHeader, Me.Detail, Me.PageFooter, Me.BottomMarginBand1})
        Me.Name = "GridReport"
    End Sub

End Class
End Namespace
