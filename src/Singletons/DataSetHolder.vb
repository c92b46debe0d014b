' Holds one ElraDor.MbDataSet per holder instance, created in the constructor, and nests a
' ProductLine class.
Namespace Singletons
Friend Class DataSetHolder

    Public Property SYSAVIA As ElraDor.MbDataSet

    Public Sub New()
        Me.SYSAVIA = New ElraDor.MbDataSet
    End Sub

    Public Class ProductLine

        Public Property IDProducto As String
        Public Property Cantidad As Double
        Public Property Precio As Double

        ''' <summary>
        ''' A new line starts with an empty product id and zero quantity and price.
        ''' </summary>
        Public Sub New()
            Me.IDProducto = ""
            Me.Cantidad = 0
            Me.Precio = 0
        End Sub

    End Class

End Class
End Namespace
