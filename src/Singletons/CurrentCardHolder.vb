' Keeps one layout view card in a shared field, Nothing until assigned.
Imports DevExpress.XtraGrid.Views.Layout
Namespace Singletons
Friend NotInheritable Class CurrentCardHolder
    Friend Shared CurrentCard As LayoutViewCard
End Class
End Namespace
