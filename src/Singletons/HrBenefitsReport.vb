Namespace Singletons
Partial Class HrBenefitsReport
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
End Namespace
