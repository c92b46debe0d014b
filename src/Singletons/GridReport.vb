Imports DevExpress.XtraReports.UI

Namespace Singletons
Partial Public NotInheritable Class GridReport : Inherits DevExpress.XtraReports.UI.XtraReport
    Friend ActionButton As AdministrationForm2.AccessMode

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Private WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Private WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Public WithEvents Label_RFC As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents Label_NomEmpresa As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents LOGO As DevExpress.XtraReports.UI.XRPictureBox
    Public WithEvents Label_domicilio As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents Copyr As DevExpress.XtraReports.UI.XRLabel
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
    Public WithEvents WinControlContainer1 As WinControlContainer

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        ' This chains to the parameterless constructor so the layout is built before the report
        ' joins the container.
        MyClass.New
        ' A Nothing container throws here; once added, disposing the container also disposes this
        ' report.
        container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New
        Me.InitializeComponent
    End Sub

    'XtraReport overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Owned components are released only on explicit disposal, and AndAlso keeps a Nothing
        ' container from being touched.
        If disposing AndAlso Me.components IsNot Nothing Then
            Me.components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
End Namespace
