' Plain stand-in for DevExpress.XtraSpreadsheet.UI.MailMergeExtendedRibbonPageGroup: a RibbonPageGroup.
Namespace DevExpress.XtraSpreadsheet.UI
    Public Class MailMergeExtendedRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
