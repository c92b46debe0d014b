Namespace Singletons
Partial Public NotInheritable Class ApplicantsForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

End Class
End Namespace
