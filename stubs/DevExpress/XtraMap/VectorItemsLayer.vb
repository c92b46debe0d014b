' Plain stand-in for DevExpress.XtraMap.VectorItemsLayer: a Component that holds the storage of its items.
Namespace DevExpress.XtraMap
    Public Class VectorItemsLayer
        Inherits Component

        Public Property Data As Object
    End Class
End Namespace
