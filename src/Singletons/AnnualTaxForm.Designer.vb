Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AnnualTaxForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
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
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SYSAVIA_RRHH2 = New ElraDor.SYSAVIA_RRHH2()
        Me.RRHHDecAnualBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colEjercicio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDEmpleado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colISRGravado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colISRExento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDesde = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHasta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubsidioCorrespondido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubsidioOtorgado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colISRRetenido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIMSSRetenido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCalculaISR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colISR_LimInf = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colISR_Porc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colISR_CuotaFija = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colISRCalculadoAnual = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Final = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.RRHHPrestacionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colExentaISR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExentaIMSS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDeduccion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIntegraSalario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClassSistema = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMostrar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDEmpresa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrestacionBase = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreCorto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClassDIM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombrePrestacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDPrestacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.Status = New DevExpress.XtraBars.BarStaticItem()
        Me.colClassDIMExento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageCategory1 = New DevExpress.XtraBars.Ribbon.RibbonPageCategory()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.colResultado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldoPorAplicar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldoPorRetener = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldoFavorEjerAntAplicado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImportePercepciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SuspendLayout()
        '
        'SYSAVIA_RRHH2
        '
        Me.SYSAVIA_RRHH2.DataSetName = "SYSAVIA_RRHH2"
        Me.SYSAVIA_RRHH2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Me.RepositoryItemDateEdit1
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        '
        'Status
        '
        Me.Status.Caption = "Status"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "BarButtonItem11"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarEditItem1, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.Status, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.PageCategories.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageCategory() {Me.RibbonPageCategory1})
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemDateEdit1})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarEditItem1, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.Status, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11})
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridControl2.Name = "GridControl2"
        '
        'GridControl3
        '
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        Me.GridControl3.Name = "GridControl3"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colEjercicio, Me.colIDEmpleado, Me.colISRGravado, Me.colISRExento, Me.colDesde, Me.colHasta, Me.colSubsidioCorrespondido, Me.colSubsidioOtorgado, Me.colISRRetenido, Me.colIMSSRetenido, Me.colCalculaISR, Me.colISR_LimInf, Me.colISR_Porc, Me.colISR_CuotaFija})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.colEjercicio.FieldName = "Ejercicio"
        Me.colEjercicio.VisibleIndex = 0
        Me.colIDEmpleado.FieldName = "IDEmpleado"
        Me.colIDEmpleado.VisibleIndex = 1
        Me.colISRGravado.FieldName = "ISRGravado"
        Me.colISRGravado.VisibleIndex = 2
        Me.colISRExento.FieldName = "ISRExento"
        Me.colISRExento.VisibleIndex = 3
        Me.colDesde.FieldName = "Desde"
        Me.colDesde.VisibleIndex = 4
        Me.colHasta.FieldName = "Hasta"
        Me.colHasta.VisibleIndex = 5
        Me.colSubsidioCorrespondido.FieldName = "SubsidioCorrespondido"
        Me.colSubsidioCorrespondido.VisibleIndex = 6
        Me.colSubsidioOtorgado.FieldName = "SubsidioOtorgado"
        Me.colSubsidioOtorgado.VisibleIndex = 7
        Me.colISRRetenido.FieldName = "ISRRetenido"
        Me.colISRRetenido.VisibleIndex = 8
        Me.colIMSSRetenido.FieldName = "IMSSRetenido"
        Me.colIMSSRetenido.VisibleIndex = 9
        Me.colCalculaISR.FieldName = "CalculaISR"
        Me.colCalculaISR.VisibleIndex = 10
        Me.colISR_LimInf.FieldName = "ISR_LimInf"
        Me.colISR_LimInf.VisibleIndex = 11
        Me.colISR_Porc.FieldName = "ISR_Porc"
        Me.colISR_Porc.VisibleIndex = 12
        Me.colISR_CuotaFija.FieldName = "ISR_CuotaFija"
        Me.colISR_CuotaFija.VisibleIndex = 13
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.colISRCalculadoAnual, Me.Final, Me.colExentaISR, Me.colExentaIMSS, Me.colDeduccion, Me.colIntegraSalario, Me.colClassSistema, Me.colMostrar, Me.colIDEmpresa, Me.colPrestacionBase, Me.colNombreCorto, Me.colClassDIM, Me.colNombrePrestacion, Me.colIDPrestacion, Me.colClassDIMExento, Me.colResultado, Me.colSaldoPorAplicar, Me.colSaldoPorRetener, Me.colSaldoFavorEjerAntAplicado, Me.colImportePercepciones})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        Me.colISRCalculadoAnual.FieldName = "ISRCalculadoAnual"
        Me.colISRCalculadoAnual.VisibleIndex = 1
        Me.colExentaISR.FieldName = "ExentaISR"
        Me.colExentaISR.VisibleIndex = 3
        Me.colExentaIMSS.FieldName = "ExentaIMSS"
        Me.colExentaIMSS.VisibleIndex = 4
        Me.colDeduccion.FieldName = "Deduccion"
        Me.colDeduccion.VisibleIndex = 5
        Me.colIntegraSalario.FieldName = "IntegraSalario"
        Me.colIntegraSalario.VisibleIndex = 6
        Me.colClassSistema.FieldName = "ClassSistema"
        Me.colClassSistema.VisibleIndex = 7
        Me.colMostrar.FieldName = "Mostrar"
        Me.colMostrar.VisibleIndex = 8
        Me.colIDEmpresa.FieldName = "IDEmpresa"
        Me.colIDEmpresa.VisibleIndex = 9
        Me.colPrestacionBase.FieldName = "PrestacionBase"
        Me.colPrestacionBase.VisibleIndex = 10
        Me.colNombreCorto.FieldName = "NombreCorto"
        Me.colNombreCorto.VisibleIndex = 11
        Me.colClassDIM.FieldName = "ClassDIM"
        Me.colClassDIM.VisibleIndex = 12
        Me.colNombrePrestacion.FieldName = "NombrePrestacion"
        Me.colNombrePrestacion.VisibleIndex = 13
        Me.colIDPrestacion.FieldName = "IDPrestacion"
        Me.colIDPrestacion.VisibleIndex = 14
        Me.colClassDIMExento.FieldName = "ClassDIMExento"
        Me.colClassDIMExento.VisibleIndex = 15
        Me.colResultado.FieldName = "Resultado"
        Me.colResultado.VisibleIndex = 16
        Me.colSaldoPorAplicar.FieldName = "SaldoPorAplicar"
        Me.colSaldoPorAplicar.VisibleIndex = 17
        Me.colSaldoPorRetener.FieldName = "SaldoPorRetener"
        Me.colSaldoPorRetener.VisibleIndex = 18
        Me.colSaldoFavorEjerAntAplicado.FieldName = "SaldoFavorEjerAntAplicado"
        Me.colSaldoFavorEjerAntAplicado.VisibleIndex = 19
        Me.colImportePercepciones.FieldName = "ImportePercepciones"
        Me.colImportePercepciones.VisibleIndex = 20
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage1)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage2)
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Name = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Text = "XtraTabPage1"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GridControl1)
        Me.XtraTabPage2.Controls.Add(Me.SplitContainerControl1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Text = "XtraTabPage2"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl2)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridControl3)
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SplitContainerControl1.Height = 200
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'AnnualTaxForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "AnnualTaxForm"
        Me.Text = "AnnualTaxForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SYSAVIA_RRHH2 As ElraDor.SYSAVIA_RRHH2
    Friend WithEvents RRHHDecAnualBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colEjercicio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDEmpleado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISRGravado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISRExento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDesde As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHasta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubsidioCorrespondido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubsidioOtorgado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISRRetenido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIMSSRetenido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCalculaISR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISR_LimInf As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISR_Porc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISR_CuotaFija As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISRCalculadoAnual As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Final As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RRHHPrestacionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colExentaISR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExentaIMSS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDeduccion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIntegraSalario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClassSistema As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMostrar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDEmpresa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrestacionBase As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreCorto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClassDIM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombrePrestacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDPrestacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Status As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents colClassDIMExento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageCategory1 As DevExpress.XtraBars.Ribbon.RibbonPageCategory
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents colResultado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldoPorAplicar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldoPorRetener As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldoFavorEjerAntAplicado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImportePercepciones As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
