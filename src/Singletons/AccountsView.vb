Namespace Singletons
''' <summary>
''' The POS screen of open accounts that PosMainForm keeps in POS_Cuentas. Its members are not
''' known; PosMainForm only creates it.
''' </summary>
Public NotInheritable Class AccountsView
    Inherits DevExpress.XtraEditors.XtraForm
End Class
End Namespace
