' Plain stand-in for DevExpress.XtraSpreadsheet.UI.MailMergeFilteringRibbonPageGroup: a RibbonPageGroup.
Namespace DevExpress.XtraSpreadsheet.UI
    Public Class MailMergeFilteringRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
