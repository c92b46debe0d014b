Namespace Singletons
Partial Public NotInheritable Class ApplicantForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

End Class
End Namespace
