Imports Singletons.DAL

Namespace Singletons
Partial Public Class ApplicantsForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

End Class
End Namespace
