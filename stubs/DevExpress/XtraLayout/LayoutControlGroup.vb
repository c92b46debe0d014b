' Plain stand-in for DevExpress.XtraLayout.LayoutControlGroup: a plain component holding layout items, with the settings of its caption bar.
Namespace DevExpress.XtraLayout
    Public Class LayoutControlGroup
        Inherits LayoutGroup

        Public ReadOnly Property AppearanceGroup As New DevExpress.Utils.AppearanceObject()
        Public Property ExpandButtonMode As DevExpress.Utils.Controls.ExpandButtonMode
        Public Property ExpandButtonVisible As Boolean
        Public Property GroupBordersVisible As Boolean = True
        Public Property GroupStyle As DevExpress.Utils.GroupStyle
    End Class
End Namespace
