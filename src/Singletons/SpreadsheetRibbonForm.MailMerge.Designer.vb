Namespace Singletons
Partial Class SpreadsheetRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents SpreadsheetCommandBarButtonItem207 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem208 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem209 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem210 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem211 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarCheckItem46 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem
    Friend WithEvents SpreadsheetCommandBarButtonItem212 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents MailMergeRibbonPage1 As DevExpress.XtraSpreadsheet.UI.MailMergeRibbonPage
    Friend WithEvents MailMergeDataRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.MailMergeDataRibbonPageGroup
    Friend WithEvents MailMergeModeRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.MailMergeModeRibbonPageGroup
    Friend WithEvents MailMergeExtendedRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.MailMergeExtendedRibbonPageGroup
    Friend WithEvents MailMergeGroupingRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.MailMergeGroupingRibbonPageGroup
    Friend WithEvents MailMergeFilteringRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.MailMergeFilteringRibbonPageGroup
    Friend WithEvents MailMergeBindingRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.MailMergeBindingRibbonPageGroup
    Friend WithEvents SpreadsheetFormulaBarControl1 As DevExpress.XtraSpreadsheet.SpreadsheetFormulaBarControl
    Friend WithEvents SpreadsheetNameBoxControl1 As DevExpress.XtraSpreadsheet.SpreadsheetNameBoxControl
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents SpreadsheetDockManager1 As DevExpress.XtraSpreadsheet.SpreadsheetDockManager
    Friend WithEvents hideContainerRight As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents FieldListDockPanel1 As DevExpress.XtraSpreadsheet.FieldListDockPanel
    Friend WithEvents FieldListDockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer

End Class
End Namespace
