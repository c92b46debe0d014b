' Plain stand-in for DevExpress.XtraTreeList.Columns.TreeListBand: a plain component.
Namespace DevExpress.XtraTreeList.Columns
    Public Class TreeListBand
        Inherits Component
    End Class
End Namespace
