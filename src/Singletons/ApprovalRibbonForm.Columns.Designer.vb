Namespace Singletons
Partial Class ApprovalRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents colConceptoAdic As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCantidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioCosto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDescuento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporteCostoTotal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFactor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMoneda As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPorcDescuento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoCambio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colClass1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImpuesto1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImpuesto2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImpuesto3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLote As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLoteExistencia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLoteRef As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumeroParte As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumeroSerie As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colU_ID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoMovimiento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaCaducidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporteCosto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporteCostoConDescuento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioCostoDescuentoSimple As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioCostoSimple As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioCostoTotalSimple As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMerma As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colClass2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
End Class
End Namespace
