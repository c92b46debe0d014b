Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public NotInheritable Class AuthorizationForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents SeguridadDS As ElraDor.SeguridadDS
    Friend WithEvents SEGURIDADAutorizadosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colIDAutorizado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombres As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colApellidoPaterno As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colApellidoMaterno As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmpresa As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoAutorizado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDContrato As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCreatedBy As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCreatedTime As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAutorizadoPor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAutorizadoFecha As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaAlta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaBaja As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDSuite As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDContrato2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colVehiculo_Tipo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colVehiculo_Placa As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colVehiculo_Marca As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colVehiculo_Modelo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colVehiculo_Color As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLunes As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMartes As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMiercoles As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colJueves As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colViernes As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSabado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDomingo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colHorarioEntrada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colHorarioSalida As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colVigente As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
