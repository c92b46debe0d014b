Imports System.ComponentModel
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChequeRegisterForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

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
        Me.RibbonControl1 = New RibbonControl()
        Me.RibbonPage1 = New RibbonPage()
        Me.RibbonPageGroup1 = New RibbonPageGroup()
        Me.RibbonStatusBar1 = New RibbonStatusBar()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Desde = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.Hasta = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.SYSAVIA = New ElraDor.TELLAZA()
        Me.CHEQUESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDCheque = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumSuc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImporte = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBeneficiario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCuentaBancaria = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoMovimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumeroCheque = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDDocumento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaAutorizado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaFirmado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCategoria1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCategoria2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colConcepto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoCambio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMoneda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPolNum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaCobrado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSubcuenta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colConceptoAdic = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReferencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReferencia2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDebe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHaber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClassArea = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClassDepartamento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClassIETU = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClassISR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClassObra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.Status = New DevExpress.XtraBars.BarStaticItem()
        Me.Sucursal = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DataSet1_Principal1 = New ElraDor.DataSet1_Principal()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SuspendLayout()
        '
        'SYSAVIA
        '
        Me.SYSAVIA.DataSetName = "TELLAZA"
        Me.SYSAVIA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataSet1_Principal1
        '
        Me.DataSet1_Principal1.DataSetName = "DataSet1_Principal"
        Me.DataSet1_Principal1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CHEQUESBindingSource
        '
        Me.CHEQUESBindingSource.DataMember = "CHEQUES"
        Me.CHEQUESBindingSource.DataSource = Me.SYSAVIA
        '
        'Desde
        '
        Me.Desde.Caption = "Desde"
        Me.Desde.Edit = Me.RepositoryItemDateEdit1
        '
        'Hasta
        '
        Me.Hasta.Caption = "Hasta"
        Me.Hasta.Edit = Me.RepositoryItemDateEdit2
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        '
        'Status
        '
        Me.Status.Caption = "Status"
        '
        'Sucursal
        '
        Me.Sucursal.Caption = "Sucursal"
        Me.Sucursal.Edit = Me.RepositoryItemLookUpEdit1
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
        'RibbonControl1
        '
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.Desde, Me.Hasta, Me.BarButtonItem1, Me.Status, Me.Sucursal, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4})
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemDateEdit1, Me.RepositoryItemDateEdit2, Me.RepositoryItemLookUpEdit1})
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.Desde, Me.Hasta, Me.BarButtonItem1})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.Status, Me.Sucursal, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4})
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.CHEQUESBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDCheque, Me.colFecha, Me.colNumSuc, Me.colImporte, Me.colBeneficiario, Me.colCuentaBancaria, Me.colTipoMovimiento, Me.colNumeroCheque, Me.colIDDocumento, Me.colFechaAutorizado, Me.colFechaFirmado, Me.colCategoria1, Me.colCategoria2, Me.colFecha1, Me.colFecha2, Me.colNValor1, Me.colNValor2, Me.colConcepto, Me.colEstado, Me.colTipoCambio, Me.colMoneda, Me.colPolNum, Me.colFechaCobrado})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.colIDCheque.FieldName = "IDCheque"
        Me.colIDCheque.VisibleIndex = 0
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.VisibleIndex = 1
        Me.colNumSuc.FieldName = "NumSuc"
        Me.colNumSuc.VisibleIndex = 2
        Me.colImporte.FieldName = "Importe"
        Me.colImporte.VisibleIndex = 3
        Me.colBeneficiario.FieldName = "Beneficiario"
        Me.colBeneficiario.VisibleIndex = 4
        Me.colCuentaBancaria.FieldName = "CuentaBancaria"
        Me.colCuentaBancaria.VisibleIndex = 5
        Me.colTipoMovimiento.FieldName = "TipoMovimiento"
        Me.colTipoMovimiento.VisibleIndex = 6
        Me.colNumeroCheque.FieldName = "NumeroCheque"
        Me.colNumeroCheque.VisibleIndex = 7
        Me.colIDDocumento.FieldName = "IDDocumento"
        Me.colIDDocumento.VisibleIndex = 8
        Me.colFechaAutorizado.FieldName = "FechaAutorizado"
        Me.colFechaAutorizado.VisibleIndex = 9
        Me.colFechaFirmado.FieldName = "FechaFirmado"
        Me.colFechaFirmado.VisibleIndex = 10
        Me.colCategoria1.FieldName = "Categoria1"
        Me.colCategoria1.VisibleIndex = 11
        Me.colCategoria2.FieldName = "Categoria2"
        Me.colCategoria2.VisibleIndex = 12
        Me.colFecha1.FieldName = "Fecha1"
        Me.colFecha1.VisibleIndex = 13
        Me.colFecha2.FieldName = "Fecha2"
        Me.colFecha2.VisibleIndex = 14
        Me.colNValor1.FieldName = "NValor1"
        Me.colNValor1.VisibleIndex = 15
        Me.colNValor2.FieldName = "NValor2"
        Me.colNValor2.VisibleIndex = 16
        Me.colConcepto.FieldName = "Concepto"
        Me.colConcepto.VisibleIndex = 17
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.VisibleIndex = 18
        Me.colTipoCambio.FieldName = "TipoCambio"
        Me.colTipoCambio.VisibleIndex = 19
        Me.colMoneda.FieldName = "Moneda"
        Me.colMoneda.VisibleIndex = 20
        Me.colPolNum.FieldName = "PolNum"
        Me.colPolNum.VisibleIndex = 21
        Me.colFechaCobrado.FieldName = "FechaCobrado"
        Me.colFechaCobrado.VisibleIndex = 22
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSubcuenta, Me.GridColumn1, Me.colConceptoAdic, Me.colReferencia, Me.colReferencia2, Me.colDebe, Me.colHaber, Me.colClassArea, Me.colClassDepartamento, Me.colClassIETU, Me.colClassISR, Me.colClassObra, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7})
        Me.GridView2.Name = "GridView2"
        Me.colSubcuenta.FieldName = "Subcuenta"
        Me.colSubcuenta.VisibleIndex = 0
        Me.colConceptoAdic.FieldName = "ConceptoAdic"
        Me.colConceptoAdic.VisibleIndex = 2
        Me.colReferencia.FieldName = "Referencia"
        Me.colReferencia.VisibleIndex = 3
        Me.colReferencia2.FieldName = "Referencia2"
        Me.colReferencia2.VisibleIndex = 4
        Me.colDebe.FieldName = "Debe"
        Me.colDebe.VisibleIndex = 5
        Me.colHaber.FieldName = "Haber"
        Me.colHaber.VisibleIndex = 6
        Me.colClassArea.FieldName = "ClassArea"
        Me.colClassArea.VisibleIndex = 7
        Me.colClassDepartamento.FieldName = "ClassDepartamento"
        Me.colClassDepartamento.VisibleIndex = 8
        Me.colClassIETU.FieldName = "ClassIETU"
        Me.colClassIETU.VisibleIndex = 9
        Me.colClassISR.FieldName = "ClassISR"
        Me.colClassISR.VisibleIndex = 10
        Me.colClassObra.FieldName = "ClassObra"
        Me.colClassObra.VisibleIndex = 11
        '
        'ChequeRegisterForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Ribbon = Me.RibbonControl1
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Name = "ChequeRegisterForm"
        Me.Text = "ChequeRegisterForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonControl1 As RibbonControl
    Friend WithEvents RibbonPage1 As RibbonPage
    Friend WithEvents RibbonPageGroup1 As RibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As RibbonStatusBar
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Desde As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents Hasta As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents SYSAVIA As ElraDor.TELLAZA
    Friend WithEvents CHEQUESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDCheque As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumSuc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImporte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBeneficiario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCuentaBancaria As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoMovimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumeroCheque As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDDocumento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaAutorizado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaFirmado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCategoria1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCategoria2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colConcepto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoCambio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMoneda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPolNum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaCobrado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSubcuenta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colConceptoAdic As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReferencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReferencia2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDebe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHaber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClassArea As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClassDepartamento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClassIETU As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClassISR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClassObra As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Status As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents Sucursal As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataSet1_Principal1 As ElraDor.DataSet1_Principal
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
