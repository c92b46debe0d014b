Namespace Singletons
    
    '''<summary>
    '''Table adapter of the CUENTAS2 table that AccountBalanceReport5 and AccountLedgerForm declares; nothing calls it yet.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public NotInheritable Class SelectTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    '''<summary>
    '''Table adapter of the Documentos table that AccountingRibbonForm2 declares; nothing calls it yet.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public NotInheritable Class TiposMovimientoTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
End Namespace
