' Plain stand-in for DevExpress.XtraLayout.BaseLayoutItem: a plain component with a caption, a place and a size in a layout.
Namespace DevExpress.XtraLayout
    Public Class BaseLayoutItem
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String
        Public Property Text As String = String.Empty
        Public Property CustomizationFormText As String
        Public Property TextVisible As Boolean = True
        Public Property Location As Point
        Public Property Size As Size
        Public Property Padding As Padding

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
