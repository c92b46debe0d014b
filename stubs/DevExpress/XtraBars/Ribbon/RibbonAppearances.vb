' Plain stand-in for the appearances of a DevExpress.XtraBars.Ribbon.RibbonControl: a plain class holding them.
Namespace DevExpress.XtraBars.Ribbon
    ''' <summary>
    ''' Nothing in this stub paints with these appearances, unlike DevExpress, where they style the
    ''' ribbon.
    ''' </summary>
    Public Class RibbonAppearances
        Public ReadOnly Property ItemHovered As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property ItemPressed As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property ItemText As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property PageCategory As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property PageGroupCaption As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property PageHeader As New DevExpress.Utils.AppearanceObject()
    End Class
End Namespace
