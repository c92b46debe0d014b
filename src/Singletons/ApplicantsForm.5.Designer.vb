Namespace Singletons
Partial Class ApplicantsForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

End Class
End Namespace
