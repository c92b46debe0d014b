Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class ContractsForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form invalida a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ContratosDS = New ElraDor.ContratosDS()
        Me.CONTRATOSContratosBindingSource = New System.Windows.Forms.BindingSource()
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.colIDContrato = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDTipoContrato = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDEstado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDCliente = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDEtapa = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDContratoPrincipal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFolioContrato = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFolioInterno = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRFC = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRazonSocial = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoCliente = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumSuc = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colObjeto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colActividad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaAlta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaInicio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaTermino = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaFirma = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAutoridadesFolio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAutoridadesFecha = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPeriodicidadFacturacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDiaFacturacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporteContrato = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMontoFacturacionMensual = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPorcAdicionalFacturacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colNombreTipoContrato = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreEstado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreEtapa = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.SuspendLayout()
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup3)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.CONTRATOSContratosBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDContrato, Me.colIDTipoContrato, Me.colIDEstado, Me.colIDCliente, Me.colIDEtapa, Me.colIDContratoPrincipal, Me.colFolioContrato, Me.colFolioInterno, Me.colRFC, Me.colRazonSocial, Me.colTipoCliente, Me.colNumSuc, Me.colObjeto, Me.colActividad, Me.colFechaAlta, Me.colFechaInicio, Me.colFechaTermino, Me.colFechaFirma, Me.colAutoridadesFolio, Me.colAutoridadesFecha, Me.colPeriodicidadFacturacion, Me.colDiaFacturacion, Me.colImporteContrato, Me.colMontoFacturacionMensual, Me.colPorcAdicionalFacturacion, Me.colNombreTipoContrato, Me.colNombreEstado, Me.colNombreEtapa})
        Me.GridView1.GridControl = Me.GridControl1
        Me.colIDContrato.FieldName = "IDContrato"
        Me.colIDContrato.Name = "colIDContrato"
        Me.colIDContrato.Visible = True
        Me.colIDContrato.VisibleIndex = 0
        Me.colIDTipoContrato.FieldName = "IDTipoContrato"
        Me.colIDTipoContrato.Name = "colIDTipoContrato"
        Me.colIDTipoContrato.Visible = True
        Me.colIDTipoContrato.VisibleIndex = 1
        Me.colIDEstado.FieldName = "IDEstado"
        Me.colIDEstado.Name = "colIDEstado"
        Me.colIDEstado.Visible = True
        Me.colIDEstado.VisibleIndex = 2
        Me.colIDCliente.FieldName = "IDCliente"
        Me.colIDCliente.Name = "colIDCliente"
        Me.colIDCliente.Visible = True
        Me.colIDCliente.VisibleIndex = 3
        Me.colIDEtapa.FieldName = "IDEtapa"
        Me.colIDEtapa.Name = "colIDEtapa"
        Me.colIDEtapa.Visible = True
        Me.colIDEtapa.VisibleIndex = 4
        Me.colIDContratoPrincipal.FieldName = "IDContratoPrincipal"
        Me.colIDContratoPrincipal.Name = "colIDContratoPrincipal"
        Me.colIDContratoPrincipal.Visible = True
        Me.colIDContratoPrincipal.VisibleIndex = 5
        Me.colFolioContrato.FieldName = "FolioContrato"
        Me.colFolioContrato.Name = "colFolioContrato"
        Me.colFolioContrato.Visible = True
        Me.colFolioContrato.VisibleIndex = 6
        Me.colFolioInterno.FieldName = "FolioInterno"
        Me.colFolioInterno.Name = "colFolioInterno"
        Me.colFolioInterno.Visible = True
        Me.colFolioInterno.VisibleIndex = 7
        Me.colRFC.FieldName = "RFC"
        Me.colRFC.Name = "colRFC"
        Me.colRFC.Visible = True
        Me.colRFC.VisibleIndex = 8
        Me.colRazonSocial.FieldName = "RazonSocial"
        Me.colRazonSocial.Name = "colRazonSocial"
        Me.colRazonSocial.Visible = True
        Me.colRazonSocial.VisibleIndex = 9
        Me.colTipoCliente.FieldName = "TipoCliente"
        Me.colTipoCliente.Name = "colTipoCliente"
        Me.colTipoCliente.Visible = True
        Me.colTipoCliente.VisibleIndex = 10
        Me.colNumSuc.FieldName = "NumSuc"
        Me.colNumSuc.Name = "colNumSuc"
        Me.colNumSuc.Visible = True
        Me.colNumSuc.VisibleIndex = 11
        Me.colObjeto.FieldName = "Objeto"
        Me.colObjeto.Name = "colObjeto"
        Me.colObjeto.Visible = True
        Me.colObjeto.VisibleIndex = 12
        Me.colActividad.FieldName = "Actividad"
        Me.colActividad.Name = "colActividad"
        Me.colActividad.Visible = True
        Me.colActividad.VisibleIndex = 13
        Me.colFechaAlta.FieldName = "FechaAlta"
        Me.colFechaAlta.Name = "colFechaAlta"
        Me.colFechaAlta.Visible = True
        Me.colFechaAlta.VisibleIndex = 14
        Me.colFechaInicio.FieldName = "FechaInicio"
        Me.colFechaInicio.Name = "colFechaInicio"
        Me.colFechaInicio.Visible = True
        Me.colFechaInicio.VisibleIndex = 15
        Me.colFechaTermino.FieldName = "FechaTermino"
        Me.colFechaTermino.Name = "colFechaTermino"
        Me.colFechaTermino.Visible = True
        Me.colFechaTermino.VisibleIndex = 16
        Me.colFechaFirma.FieldName = "FechaFirma"
        Me.colFechaFirma.Name = "colFechaFirma"
        Me.colFechaFirma.Visible = True
        Me.colFechaFirma.VisibleIndex = 17
        Me.colAutoridadesFolio.FieldName = "AutoridadesFolio"
        Me.colAutoridadesFolio.Name = "colAutoridadesFolio"
        Me.colAutoridadesFolio.Visible = True
        Me.colAutoridadesFolio.VisibleIndex = 18
        Me.colAutoridadesFecha.FieldName = "AutoridadesFecha"
        Me.colAutoridadesFecha.Name = "colAutoridadesFecha"
        Me.colAutoridadesFecha.Visible = True
        Me.colAutoridadesFecha.VisibleIndex = 19
        Me.colPeriodicidadFacturacion.FieldName = "PeriodicidadFacturacion"
        Me.colPeriodicidadFacturacion.Name = "colPeriodicidadFacturacion"
        Me.colPeriodicidadFacturacion.Visible = True
        Me.colPeriodicidadFacturacion.VisibleIndex = 20
        Me.colDiaFacturacion.FieldName = "DiaFacturacion"
        Me.colDiaFacturacion.Name = "colDiaFacturacion"
        Me.colDiaFacturacion.Visible = True
        Me.colDiaFacturacion.VisibleIndex = 21
        Me.colImporteContrato.FieldName = "ImporteContrato"
        Me.colImporteContrato.Name = "colImporteContrato"
        Me.colImporteContrato.Visible = True
        Me.colImporteContrato.VisibleIndex = 22
        Me.colMontoFacturacionMensual.FieldName = "MontoFacturacionMensual"
        Me.colMontoFacturacionMensual.Name = "colMontoFacturacionMensual"
        Me.colMontoFacturacionMensual.Visible = True
        Me.colMontoFacturacionMensual.VisibleIndex = 23
        Me.colPorcAdicionalFacturacion.FieldName = "PorcAdicionalFacturacion"
        Me.colPorcAdicionalFacturacion.Name = "colPorcAdicionalFacturacion"
        Me.colPorcAdicionalFacturacion.Visible = True
        Me.colPorcAdicionalFacturacion.VisibleIndex = 24
        Me.colNombreTipoContrato.FieldName = "NombreTipoContrato"
        Me.colNombreTipoContrato.Name = "colNombreTipoContrato"
        Me.colNombreTipoContrato.Visible = True
        Me.colNombreTipoContrato.VisibleIndex = 25
        Me.colNombreEstado.FieldName = "NombreEstado"
        Me.colNombreEstado.Name = "colNombreEstado"
        Me.colNombreEstado.Visible = True
        Me.colNombreEstado.VisibleIndex = 26
        Me.colNombreEtapa.FieldName = "NombreEtapa"
        Me.colNombreEtapa.Name = "colNombreEtapa"
        Me.colNombreEtapa.Visible = True
        Me.colNombreEtapa.VisibleIndex = 27
        '
        'ContractsForm
        '
        Me.ClientSize = New System.Drawing.Size(1200, 720)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "ContractsForm"
        Me.Text = "ContractsForm"
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents ContratosDS As ElraDor.ContratosDS
    Friend WithEvents CONTRATOSContratosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colIDContrato As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDTipoContrato As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDEstado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDCliente As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDEtapa As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDContratoPrincipal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFolioContrato As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFolioInterno As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRFC As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRazonSocial As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoCliente As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumSuc As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colObjeto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colActividad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaAlta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaInicio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaTermino As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaFirma As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAutoridadesFolio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAutoridadesFecha As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPeriodicidadFacturacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDiaFacturacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporteContrato As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMontoFacturacionMensual As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPorcAdicionalFacturacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colNombreTipoContrato As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreEstado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreEtapa As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
