' Plain stand-in for DevExpress.XtraMap.MapItemStorage: a Component that holds no map items yet.
Namespace DevExpress.XtraMap
    Public Class MapItemStorage
        Inherits Component
    End Class
End Namespace
