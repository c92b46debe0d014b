Namespace Singletons
Partial Class ApplicantForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

End Class
End Namespace
