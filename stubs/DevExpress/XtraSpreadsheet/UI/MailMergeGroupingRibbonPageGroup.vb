' Plain stand-in for DevExpress.XtraSpreadsheet.UI.MailMergeGroupingRibbonPageGroup: a RibbonPageGroup.
Namespace DevExpress.XtraSpreadsheet.UI
    Public Class MailMergeGroupingRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
