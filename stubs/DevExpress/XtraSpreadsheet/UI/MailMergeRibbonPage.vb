' Plain stand-in for DevExpress.XtraSpreadsheet.UI.MailMergeRibbonPage: a RibbonPage.
Namespace DevExpress.XtraSpreadsheet.UI
    Public Class MailMergeRibbonPage
        Inherits DevExpress.XtraBars.Ribbon.RibbonPage
    End Class
End Namespace
