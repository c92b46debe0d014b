Namespace Singletons
    Partial Public Class TitledPanel
        Inherits System.Windows.Forms.UserControl

        Friend WithEvents RestaurantPanel As DevExpress.XtraEditors.GroupControl

    End Class
End Namespace
