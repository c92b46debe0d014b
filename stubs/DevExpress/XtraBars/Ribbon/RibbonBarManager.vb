' Plain stand-in for DevExpress.XtraBars.Ribbon.RibbonBarManager: a BarManager that knows its ribbon.
Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonBarManager
        Inherits BarManager

        Friend Sub New(ribbon As RibbonControl)
            Me.Ribbon = ribbon
        End Sub

        Public ReadOnly Property Ribbon As RibbonControl
    End Class
End Namespace
