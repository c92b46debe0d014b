' Plain stand-in for DevExpress.XtraSpreadsheet.UI.MailMergeBindingRibbonPageGroup: a RibbonPageGroup.
Namespace DevExpress.XtraSpreadsheet.UI
    Public Class MailMergeBindingRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
