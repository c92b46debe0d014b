Namespace Singletons
Partial Class ApprovalRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

End Class
End Namespace
