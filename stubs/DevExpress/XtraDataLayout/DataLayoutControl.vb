' Plain stand-in for DevExpress.XtraDataLayout.DataLayoutControl: a LayoutControl (a WinForms Panel holding its controls).
Namespace DevExpress.XtraDataLayout
    Public Class DataLayoutControl
        Inherits DevExpress.XtraLayout.LayoutControl
    End Class
End Namespace
