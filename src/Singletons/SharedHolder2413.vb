Imports DevExpress.XtraGrid.Views.Layout
Namespace Singletons
Friend NotInheritable Class SharedHolder2413
    ''' <summary>
    ''' Nothing until a card is stored, so readers must check first.
    ''' </summary>
    Friend Shared CurrentCard241 As LayoutViewCard
End Class
End Namespace
