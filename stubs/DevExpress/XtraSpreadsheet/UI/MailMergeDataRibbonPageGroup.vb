' Plain stand-in for DevExpress.XtraSpreadsheet.UI.MailMergeDataRibbonPageGroup: a RibbonPageGroup.
Namespace DevExpress.XtraSpreadsheet.UI
    Public Class MailMergeDataRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
