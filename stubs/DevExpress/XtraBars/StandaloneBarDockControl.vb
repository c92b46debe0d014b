' Plain stand-in for DevExpress.XtraBars.StandaloneBarDockControl: a BarDockControl showing the bars docked to it.
Namespace DevExpress.XtraBars
    Public Class StandaloneBarDockControl
        Inherits BarDockControl

        Protected Overrides ReadOnly Property Place As BarDockStyle
            Get
                Return BarDockStyle.Standalone
            End Get
        End Property
    End Class
End Namespace
