' Plain stand-in for DevExpress.LookAndFeel.DefaultLookAndFeel: a plain component giving the application's UserLookAndFeel (no skins here).
Namespace DevExpress.LookAndFeel
    Public Class DefaultLookAndFeel
        Inherits Component

        Public ReadOnly Property LookAndFeel As UserLookAndFeel
            Get
                Return UserLookAndFeel.Default
            End Get
        End Property
    End Class
End Namespace
