Namespace Singletons
Partial Class ApprovalRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents colArea As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAlmacen As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents ObrasBindigSource As System.Windows.Forms.BindingSource
    Friend WithEvents colPromo_Comision As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPromo_Descuento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPromo_Precio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents U_IDTextEdit As DevExpress.XtraEditors.TextEdit
End Class
End Namespace
