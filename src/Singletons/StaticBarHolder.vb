' Keeps one shared DevExpress static bar item, Nothing until assigned, assembly-wide.
Namespace Singletons
    Friend NotInheritable Class StaticBarHolder
        Friend Shared StatusItem As DevExpress.XtraBars.BarStaticItem
    End Class
End Namespace
