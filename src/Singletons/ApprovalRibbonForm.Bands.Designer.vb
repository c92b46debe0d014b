Namespace Singletons
Partial Class ApprovalRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents ItemForU_ID As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents colNombreTipoProd As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colConfirmadoPor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPaqUnidadesPack As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPaqCostoPack As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand7 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand9 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
End Class
End Namespace
