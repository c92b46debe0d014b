' Plain stand-in for DevExpress.XtraTreeList.Columns.TreeListBand: .
Namespace DevExpress.XtraTreeList.Columns
    Public Class TreeListBand
        Inherits Component
    End Class
End Namespace
