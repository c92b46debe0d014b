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

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.XtraTabControl1 = New XtraTabControl()
        Me.XtraTabPage1 = New XtraTabPage()
        Me.Cerv_CostoCaja = New ButtonEdit()
        Me.LabelControl1 = New LabelControl()
        Me.Cerv_TotalCajas = New ButtonEdit()
        Me.LabelControl2 = New LabelControl()
        Me.Cerv_DescuentoGlobal = New ButtonEdit()
        Me.LabelControl4 = New LabelControl()
        Me.Cerv_DescuentoCaja = New ButtonEdit()
        Me.LabelControl3 = New LabelControl()
        Me.Cerv_CostoUnitarioLbl = New LabelControl()
        Me.Cerv_CantidadPorCaja = New ButtonEdit()
        Me.LabelControl5 = New LabelControl()
        Me.BarManager1 = New BarManager(Me.components)
        Me.Bar1 = New Bar()
        Me.BarButtonItem1 = New BarButtonItem()
        Me.barDockControlTop = New BarDockControl()
        Me.barDockControlBottom = New BarDockControl()
        Me.barDockControlLeft = New BarDockControl()
        Me.barDockControlRight = New BarDockControl()
        Me.XtraTabPage2 = New XtraTabPage()
        Me.Simple_TasaIEPStxt = New ButtonEdit()
        Me.LabelControl8 = New LabelControl()
        Me.Simple_TasaIVAtxt = New ButtonEdit()
        Me.LabelControl7 = New LabelControl()
        Me.Simple_TotalProductoTxt = New ButtonEdit()
        Me.LabelControl6 = New LabelControl()
        Me.LabelControl9 = New LabelControl()
        Me.Simple_CalcularIVAIEPS = New DevExpress.XtraEditors.ToggleSwitch()
        Me.Simple_CantidadTxt = New ButtonEdit()
        Me.LabelControl11 = New LabelControl()
        Me.Simple_ResultadoLabel = New LabelControl()
        Me.Simple_DescuentoTxt = New ButtonEdit()
        Me.LabelControl12 = New LabelControl()
        Me.Simple_PaquetesTxt = New ButtonEdit()
        Me.LabelControl10 = New LabelControl()
        Me.Simple_SubtotalTxt = New ButtonEdit()
        Me.Simple_UnidadesPaqTxt = New ButtonEdit()
        Me.LabelControl13 = New LabelControl()
        Me.LabelControl16 = New LabelControl()
        Me.Simple_SubTotalSinIEPSTxt = New ButtonEdit()
        Me.LabelControl15 = New LabelControl()
        Me.XtraTabPage3 = New XtraTabPage()
        Me.MargenU_CostoSITxt = New DevExpress.XtraEditors.TextEdit()
        Me.MargenUtil_CostoLbl = New LabelControl()
        Me.MargenU_PorcSITxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl18 = New LabelControl()
        Me.MargenU_UtilidadSITxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl19 = New LabelControl()
        Me.MargenU_VentaSITxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New LabelControl()
        Me.MargenU_VentaCITxt = New DevExpress.XtraEditors.TextEdit()
        Me.MargenU_CostoCITxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl21 = New LabelControl()
        Me.LabelControl20 = New LabelControl()
        Me.XtraTabPage4 = New XtraTabPage()
        Me.Factor_Importacion = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl25 = New LabelControl()
        Me.Factor_Maniobras = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl24 = New LabelControl()
        Me.LabelControl22 = New LabelControl()
        Me.Factor_Flete = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl23 = New LabelControl()
        Me.LabelControl26 = New LabelControl()
        Me.LabelControl27 = New LabelControl()
        Me.LabelControl28 = New LabelControl()
        Me.XtraTabPage5 = New XtraTabPage()
        Me.LabelControl29 = New LabelControl()
        Me.CostoUnidad_Cantidad = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New LabelControl()
        Me.CostoUnidad_Importe = New DevExpress.XtraEditors.TextEdit()
        Me.CostoUnidad_PresentacionUnidad = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl30 = New LabelControl()
        Me.LabelControl31 = New LabelControl()
        Me.CostoUnidad_Precio = New DevExpress.XtraEditors.TextEdit()
        Me.SuspendLayout()
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.AddRange(New System.Windows.Forms.Control() {Me.barDockControlTop, Me.barDockControlBottom, Me.barDockControlLeft, Me.barDockControlRight})
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1})
        '
        'Bar1
        '
        Me.Bar1.BarName = "Bar1"
        Me.Bar1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1})
        Me.Bar1.Text = "Bar1"
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Manager = Me.BarManager1
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage1)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage2)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage3)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage4)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage5)
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Name = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.Cerv_CostoCaja)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl1)
        Me.XtraTabPage1.Controls.Add(Me.Cerv_TotalCajas)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl2)
        Me.XtraTabPage1.Controls.Add(Me.Cerv_DescuentoGlobal)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage1.Controls.Add(Me.Cerv_DescuentoCaja)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl3)
        Me.XtraTabPage1.Controls.Add(Me.Cerv_CostoUnitarioLbl)
        Me.XtraTabPage1.Controls.Add(Me.Cerv_CantidadPorCaja)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Text = "XtraTabPage1"
        Me.Cerv_CostoCaja.Name = "Cerv_CostoCaja"
        Me.Cerv_CostoCaja.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "LabelControl1"
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Cerv_TotalCajas.Name = "Cerv_TotalCajas"
        Me.Cerv_TotalCajas.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Text = "LabelControl2"
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Cerv_DescuentoGlobal.Name = "Cerv_DescuentoGlobal"
        Me.Cerv_DescuentoGlobal.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Text = "LabelControl4"
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Cerv_DescuentoCaja.Name = "Cerv_DescuentoCaja"
        Me.Cerv_DescuentoCaja.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Text = "LabelControl3"
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Cerv_CostoUnitarioLbl.Name = "Cerv_CostoUnitarioLbl"
        Me.Cerv_CostoUnitarioLbl.Text = "Cerv_CostoUnitarioLbl"
        Me.Cerv_CostoUnitarioLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.Cerv_CantidadPorCaja.Name = "Cerv_CantidadPorCaja"
        Me.Cerv_CantidadPorCaja.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Text = "LabelControl5"
        Me.LabelControl5.Dock = System.Windows.Forms.DockStyle.Top
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.Simple_TasaIEPStxt)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl8)
        Me.XtraTabPage2.Controls.Add(Me.Simple_TasaIVAtxt)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl7)
        Me.XtraTabPage2.Controls.Add(Me.Simple_TotalProductoTxt)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl6)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl9)
        Me.XtraTabPage2.Controls.Add(Me.Simple_CalcularIVAIEPS)
        Me.XtraTabPage2.Controls.Add(Me.Simple_CantidadTxt)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl11)
        Me.XtraTabPage2.Controls.Add(Me.Simple_ResultadoLabel)
        Me.XtraTabPage2.Controls.Add(Me.Simple_DescuentoTxt)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl12)
        Me.XtraTabPage2.Controls.Add(Me.Simple_PaquetesTxt)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl10)
        Me.XtraTabPage2.Controls.Add(Me.Simple_SubtotalTxt)
        Me.XtraTabPage2.Controls.Add(Me.Simple_UnidadesPaqTxt)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl13)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl16)
        Me.XtraTabPage2.Controls.Add(Me.Simple_SubTotalSinIEPSTxt)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl15)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Text = "XtraTabPage2"
        Me.Simple_TasaIEPStxt.Name = "Simple_TasaIEPStxt"
        Me.Simple_TasaIEPStxt.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Text = "LabelControl8"
        Me.LabelControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Simple_TasaIVAtxt.Name = "Simple_TasaIVAtxt"
        Me.Simple_TasaIVAtxt.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Text = "LabelControl7"
        Me.LabelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Simple_TotalProductoTxt.Name = "Simple_TotalProductoTxt"
        Me.Simple_TotalProductoTxt.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Text = "LabelControl6"
        Me.LabelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Text = "LabelControl9"
        Me.LabelControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Simple_CalcularIVAIEPS.Name = "Simple_CalcularIVAIEPS"
        Me.Simple_CalcularIVAIEPS.Dock = System.Windows.Forms.DockStyle.Top
        Me.Simple_CantidadTxt.Name = "Simple_CantidadTxt"
        Me.Simple_CantidadTxt.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Text = "LabelControl11"
        Me.LabelControl11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Simple_ResultadoLabel.Name = "Simple_ResultadoLabel"
        Me.Simple_ResultadoLabel.Text = "Simple_ResultadoLabel"
        Me.Simple_ResultadoLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.Simple_DescuentoTxt.Name = "Simple_DescuentoTxt"
        Me.Simple_DescuentoTxt.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Text = "LabelControl12"
        Me.LabelControl12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Simple_PaquetesTxt.Name = "Simple_PaquetesTxt"
        Me.Simple_PaquetesTxt.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Text = "LabelControl10"
        Me.LabelControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Simple_SubtotalTxt.Name = "Simple_SubtotalTxt"
        Me.Simple_SubtotalTxt.Dock = System.Windows.Forms.DockStyle.Top
        Me.Simple_UnidadesPaqTxt.Name = "Simple_UnidadesPaqTxt"
        Me.Simple_UnidadesPaqTxt.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Text = "LabelControl13"
        Me.LabelControl13.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Text = "LabelControl16"
        Me.LabelControl16.Dock = System.Windows.Forms.DockStyle.Top
        Me.Simple_SubTotalSinIEPSTxt.Name = "Simple_SubTotalSinIEPSTxt"
        Me.Simple_SubTotalSinIEPSTxt.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Text = "LabelControl15"
        Me.LabelControl15.Dock = System.Windows.Forms.DockStyle.Top
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.MargenU_CostoSITxt)
        Me.XtraTabPage3.Controls.Add(Me.MargenUtil_CostoLbl)
        Me.XtraTabPage3.Controls.Add(Me.MargenU_PorcSITxt)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl18)
        Me.XtraTabPage3.Controls.Add(Me.MargenU_UtilidadSITxt)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl19)
        Me.XtraTabPage3.Controls.Add(Me.MargenU_VentaSITxt)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl17)
        Me.XtraTabPage3.Controls.Add(Me.MargenU_VentaCITxt)
        Me.XtraTabPage3.Controls.Add(Me.MargenU_CostoCITxt)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl21)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl20)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Text = "XtraTabPage3"
        Me.MargenU_CostoSITxt.Name = "MargenU_CostoSITxt"
        Me.MargenU_CostoSITxt.Dock = System.Windows.Forms.DockStyle.Top
        Me.MargenUtil_CostoLbl.Name = "MargenUtil_CostoLbl"
        Me.MargenUtil_CostoLbl.Text = "MargenUtil_CostoLbl"
        Me.MargenUtil_CostoLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MargenU_PorcSITxt.Name = "MargenU_PorcSITxt"
        Me.MargenU_PorcSITxt.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Text = "LabelControl18"
        Me.LabelControl18.Dock = System.Windows.Forms.DockStyle.Top
        Me.MargenU_UtilidadSITxt.Name = "MargenU_UtilidadSITxt"
        Me.MargenU_UtilidadSITxt.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Text = "LabelControl19"
        Me.LabelControl19.Dock = System.Windows.Forms.DockStyle.Top
        Me.MargenU_VentaSITxt.Name = "MargenU_VentaSITxt"
        Me.MargenU_VentaSITxt.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Text = "LabelControl17"
        Me.LabelControl17.Dock = System.Windows.Forms.DockStyle.Top
        Me.MargenU_VentaCITxt.Name = "MargenU_VentaCITxt"
        Me.MargenU_VentaCITxt.Dock = System.Windows.Forms.DockStyle.Top
        Me.MargenU_CostoCITxt.Name = "MargenU_CostoCITxt"
        Me.MargenU_CostoCITxt.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Text = "LabelControl21"
        Me.LabelControl21.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Text = "LabelControl20"
        Me.LabelControl20.Dock = System.Windows.Forms.DockStyle.Top
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.Factor_Importacion)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl25)
        Me.XtraTabPage4.Controls.Add(Me.Factor_Maniobras)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl24)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl22)
        Me.XtraTabPage4.Controls.Add(Me.Factor_Flete)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl23)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl26)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl27)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl28)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Text = "XtraTabPage4"
        Me.Factor_Importacion.Name = "Factor_Importacion"
        Me.Factor_Importacion.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Text = "LabelControl25"
        Me.LabelControl25.Dock = System.Windows.Forms.DockStyle.Top
        Me.Factor_Maniobras.Name = "Factor_Maniobras"
        Me.Factor_Maniobras.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Text = "LabelControl24"
        Me.LabelControl24.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Text = "LabelControl22"
        Me.LabelControl22.Dock = System.Windows.Forms.DockStyle.Top
        Me.Factor_Flete.Name = "Factor_Flete"
        Me.Factor_Flete.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Text = "LabelControl23"
        Me.LabelControl23.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Text = "LabelControl26"
        Me.LabelControl26.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Text = "LabelControl27"
        Me.LabelControl27.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Text = "LabelControl28"
        Me.LabelControl28.Dock = System.Windows.Forms.DockStyle.Top
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.LabelControl29)
        Me.XtraTabPage5.Controls.Add(Me.CostoUnidad_Cantidad)
        Me.XtraTabPage5.Controls.Add(Me.LabelControl14)
        Me.XtraTabPage5.Controls.Add(Me.CostoUnidad_Importe)
        Me.XtraTabPage5.Controls.Add(Me.CostoUnidad_PresentacionUnidad)
        Me.XtraTabPage5.Controls.Add(Me.LabelControl30)
        Me.XtraTabPage5.Controls.Add(Me.LabelControl31)
        Me.XtraTabPage5.Controls.Add(Me.CostoUnidad_Precio)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Text = "XtraTabPage5"
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Text = "LabelControl29"
        Me.LabelControl29.Dock = System.Windows.Forms.DockStyle.Top
        Me.CostoUnidad_Cantidad.Name = "CostoUnidad_Cantidad"
        Me.CostoUnidad_Cantidad.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Text = "LabelControl14"
        Me.LabelControl14.Dock = System.Windows.Forms.DockStyle.Top
        Me.CostoUnidad_Importe.Name = "CostoUnidad_Importe"
        Me.CostoUnidad_Importe.Dock = System.Windows.Forms.DockStyle.Top
        Me.CostoUnidad_PresentacionUnidad.Name = "CostoUnidad_PresentacionUnidad"
        Me.CostoUnidad_PresentacionUnidad.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Text = "LabelControl30"
        Me.LabelControl30.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Text = "LabelControl31"
        Me.LabelControl31.Dock = System.Windows.Forms.DockStyle.Top
        Me.CostoUnidad_Precio.Name = "CostoUnidad_Precio"
        Me.CostoUnidad_Precio.Dock = System.Windows.Forms.DockStyle.Top
        '
        'CostCalculatorForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Name = "CostCalculatorForm"
        Me.Text = "CostCalculatorForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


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
