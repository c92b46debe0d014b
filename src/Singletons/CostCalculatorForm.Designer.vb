Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTab
Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CostCalculatorForm
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If components IsNot Nothing Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents XtraTabControl1 As XtraTabControl
    Friend WithEvents XtraTabPage1 As XtraTabPage
    Friend WithEvents Cerv_CostoCaja As ButtonEdit
    Friend WithEvents LabelControl1 As LabelControl
    Friend WithEvents Cerv_TotalCajas As ButtonEdit
    Friend WithEvents LabelControl2 As LabelControl
    Friend WithEvents Cerv_DescuentoGlobal As ButtonEdit
    Friend WithEvents LabelControl4 As LabelControl
    Friend WithEvents Cerv_DescuentoCaja As ButtonEdit
    Friend WithEvents LabelControl3 As LabelControl
    Friend WithEvents Cerv_CostoUnitarioLbl As LabelControl
    Friend WithEvents Cerv_CantidadPorCaja As ButtonEdit
    Friend WithEvents LabelControl5 As LabelControl
    Friend WithEvents BarManager1 As BarManager
    Friend WithEvents Bar1 As Bar
    Friend WithEvents BarButtonItem1 As BarButtonItem
    Friend WithEvents barDockControlTop As BarDockControl
    Friend WithEvents barDockControlBottom As BarDockControl
    Friend WithEvents barDockControlLeft As BarDockControl
    Friend WithEvents barDockControlRight As BarDockControl
    Friend WithEvents XtraTabPage2 As XtraTabPage
    Friend WithEvents Simple_TasaIEPStxt As ButtonEdit
    Friend WithEvents LabelControl8 As LabelControl
    Friend WithEvents Simple_TasaIVAtxt As ButtonEdit
    Friend WithEvents LabelControl7 As LabelControl
    Friend WithEvents Simple_TotalProductoTxt As ButtonEdit
    Friend WithEvents LabelControl6 As LabelControl
    Friend WithEvents LabelControl9 As LabelControl
    Friend WithEvents Simple_CalcularIVAIEPS As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents Simple_CantidadTxt As ButtonEdit
    Friend WithEvents LabelControl11 As LabelControl
    Friend WithEvents Simple_ResultadoLabel As LabelControl
    Friend WithEvents Simple_DescuentoTxt As ButtonEdit
    Friend WithEvents LabelControl12 As LabelControl
    Friend WithEvents Simple_PaquetesTxt As ButtonEdit
    Friend WithEvents LabelControl10 As LabelControl
    Friend WithEvents Simple_SubtotalTxt As ButtonEdit
    Friend WithEvents Simple_UnidadesPaqTxt As ButtonEdit
    Friend WithEvents LabelControl13 As LabelControl
    Friend WithEvents LabelControl16 As LabelControl
    Friend WithEvents Simple_SubTotalSinIEPSTxt As ButtonEdit
    Friend WithEvents LabelControl15 As LabelControl
    Friend WithEvents XtraTabPage3 As XtraTabPage
    Friend WithEvents MargenU_CostoSITxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MargenUtil_CostoLbl As LabelControl
    Friend WithEvents MargenU_PorcSITxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl18 As LabelControl
    Friend WithEvents MargenU_UtilidadSITxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl19 As LabelControl
    Friend WithEvents MargenU_VentaSITxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl17 As LabelControl
    Friend WithEvents MargenU_VentaCITxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MargenU_CostoCITxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl21 As LabelControl
    Friend WithEvents LabelControl20 As LabelControl
    Friend WithEvents XtraTabPage4 As XtraTabPage
    Friend WithEvents Factor_Importacion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl25 As LabelControl
    Friend WithEvents Factor_Maniobras As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl24 As LabelControl
    Friend WithEvents LabelControl22 As LabelControl
    Friend WithEvents Factor_Flete As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl23 As LabelControl
    Friend WithEvents LabelControl26 As LabelControl
    Friend WithEvents LabelControl27 As LabelControl
    Friend WithEvents LabelControl28 As LabelControl
    Friend WithEvents XtraTabPage5 As XtraTabPage
    Friend WithEvents LabelControl29 As LabelControl
    Friend WithEvents CostoUnidad_Cantidad As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As LabelControl
    Friend WithEvents CostoUnidad_Importe As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CostoUnidad_PresentacionUnidad As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl30 As LabelControl
    Friend WithEvents LabelControl31 As LabelControl
    Friend WithEvents CostoUnidad_Precio As DevExpress.XtraEditors.TextEdit
End Class
End Namespace
