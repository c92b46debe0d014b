' Plain stand-in for DevExpress.XtraLayout.LayoutControlItem: a plain component that names a control of its LayoutControl and its caption.
Namespace DevExpress.XtraLayout
    Public Class LayoutControlItem
        Inherits BaseLayoutItem

        Private _enabled As Boolean = True

        Public Property Control As Control
        Public Property TextSize As Size

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                If Control IsNot Nothing Then Control.Enabled = value
            End Set
        End Property
    End Class
End Namespace
