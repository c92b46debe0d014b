Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AccountLedgerForm2
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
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
        Me.ClientPanel = New DevExpress.XtraEditors.PanelControl()
        Me.TELLAZA = New ElraDor.TELLAZA()
        Me.CUENTAS2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.Status = New DevExpress.XtraBars.BarStaticItem()
        Me.TreeList1 = New DevExpress.XtraTreeList.TreeList()
        Me.colEjer1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colNombreCuenta1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colGrupo1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colSaldoInicialdeSubcuenta = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colReg1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colNivel1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colDebe1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colHaber1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colDebe2 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colHaber2 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colDebe3 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colHaber3 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colDebe4 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colHaber4 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colDebe5 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colHaber5 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colDebe6 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colHaber6 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colDebe7 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colHaber7 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colDebe8 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colHaber8 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colDebe9 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colHaber9 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colDebe10 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colHaber10 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colDebe111 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colHaber111 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colDebe12 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colHaber12 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colCódigo1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.col_USUARIO = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.col_FMOD = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colFechaAlta = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colPer1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colPer2 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colPer3 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colPer4 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colPer5 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colPer6 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colPer7 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colPer8 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colPer9 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colPer10 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colPer11 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colPer12 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colExt1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colExt2 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colExt3 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colExt4 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colExt5 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colExt6 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colExt7 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colExt8 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colExt9 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colExt10 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colExt11 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colExt12 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colAnual = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colExtAnual = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colNumDep = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colNumSuc1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colCodigo21 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colCodigo31 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colSubcuentaNumero = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colSaldo1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colSaldo2 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colSaldo3 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colSaldo4 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colSaldo5 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colSaldo6 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colSaldo7 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colSaldo8 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colSaldo9 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colSaldo10 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colSaldo111 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colSaldo12 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colDeudora1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colClasificacion11 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colClasificacion21 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colMostrarEstadoFinanciero1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colPromedioAnual = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colCodigo41 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colCodigo51 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colCodigo61 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colCodigo71 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colCodigo81 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colCodigo91 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colCodigo101 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colSubcuenta2 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.SuspendLayout()
        '
        'TELLAZA
        '
        Me.TELLAZA.DataSetName = "TELLAZA"
        Me.TELLAZA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CUENTAS2BindingSource
        '
        Me.CUENTAS2BindingSource.DataMember = "CUENTAS2"
        Me.CUENTAS2BindingSource.DataSource = Me.TELLAZA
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
        'Status
        '
        Me.Status.Caption = "Status"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.Status})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem4, Me.Status})
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'TreeList1
        '
        Me.TreeList1.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.colEjer1, Me.colNombreCuenta1, Me.colGrupo1, Me.colSaldoInicialdeSubcuenta, Me.colReg1, Me.colNivel1, Me.colDebe1, Me.colHaber1, Me.colDebe2, Me.colHaber2, Me.colDebe3, Me.colHaber3, Me.colDebe4, Me.colHaber4, Me.colDebe5, Me.colHaber5, Me.colDebe6, Me.colHaber6, Me.colDebe7, Me.colHaber7, Me.colDebe8, Me.colHaber8, Me.colDebe9, Me.colHaber9, Me.colDebe10, Me.colHaber10, Me.colDebe111, Me.colHaber111, Me.colDebe12, Me.colHaber12, Me.colCódigo1, Me.col_USUARIO, Me.col_FMOD, Me.colFechaAlta, Me.colPer1, Me.colPer2, Me.colPer3, Me.colPer4, Me.colPer5, Me.colPer6, Me.colPer7, Me.colPer8, Me.colPer9, Me.colPer10, Me.colPer11, Me.colPer12, Me.colExt1, Me.colExt2, Me.colExt3, Me.colExt4, Me.colExt5, Me.colExt6, Me.colExt7, Me.colExt8, Me.colExt9, Me.colExt10, Me.colExt11, Me.colExt12, Me.colAnual, Me.colExtAnual, Me.colNumDep, Me.colNumSuc1, Me.colCodigo21, Me.colCodigo31, Me.colSubcuentaNumero, Me.colSaldo1, Me.colSaldo2, Me.colSaldo3, Me.colSaldo4, Me.colSaldo5, Me.colSaldo6, Me.colSaldo7, Me.colSaldo8, Me.colSaldo9, Me.colSaldo10, Me.colSaldo111, Me.colSaldo12, Me.colDeudora1, Me.colClasificacion11, Me.colClasificacion21, Me.colMostrarEstadoFinanciero1, Me.colPromedioAnual, Me.colCodigo41, Me.colCodigo51, Me.colCodigo61, Me.colCodigo71, Me.colCodigo81, Me.colCodigo91, Me.colCodigo101, Me.colSubcuenta2})
        Me.TreeList1.DataSource = Me.CUENTAS2BindingSource
        Me.TreeList1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeList1.Name = "TreeList1"
        Me.colEjer1.FieldName = "Ejer1"
        Me.colEjer1.Visible = True
        Me.colNombreCuenta1.FieldName = "NombreCuenta1"
        Me.colNombreCuenta1.Visible = True
        Me.colGrupo1.FieldName = "Grupo1"
        Me.colGrupo1.Visible = True
        Me.colSaldoInicialdeSubcuenta.FieldName = "SaldoInicialdeSubcuenta"
        Me.colSaldoInicialdeSubcuenta.Visible = True
        Me.colReg1.FieldName = "Reg1"
        Me.colReg1.Visible = True
        Me.colNivel1.FieldName = "Nivel1"
        Me.colNivel1.Visible = True
        Me.colDebe1.FieldName = "Debe1"
        Me.colDebe1.Visible = True
        Me.colHaber1.FieldName = "Haber1"
        Me.colHaber1.Visible = True
        Me.colDebe2.FieldName = "Debe2"
        Me.colDebe2.Visible = True
        Me.colHaber2.FieldName = "Haber2"
        Me.colHaber2.Visible = True
        Me.colDebe3.FieldName = "Debe3"
        Me.colDebe3.Visible = True
        Me.colHaber3.FieldName = "Haber3"
        Me.colHaber3.Visible = True
        Me.colDebe4.FieldName = "Debe4"
        Me.colDebe4.Visible = True
        Me.colHaber4.FieldName = "Haber4"
        Me.colHaber4.Visible = True
        Me.colDebe5.FieldName = "Debe5"
        Me.colDebe5.Visible = True
        Me.colHaber5.FieldName = "Haber5"
        Me.colHaber5.Visible = True
        Me.colDebe6.FieldName = "Debe6"
        Me.colDebe6.Visible = True
        Me.colHaber6.FieldName = "Haber6"
        Me.colHaber6.Visible = True
        Me.colDebe7.FieldName = "Debe7"
        Me.colDebe7.Visible = True
        Me.colHaber7.FieldName = "Haber7"
        Me.colHaber7.Visible = True
        Me.colDebe8.FieldName = "Debe8"
        Me.colDebe8.Visible = True
        Me.colHaber8.FieldName = "Haber8"
        Me.colHaber8.Visible = True
        Me.colDebe9.FieldName = "Debe9"
        Me.colDebe9.Visible = True
        Me.colHaber9.FieldName = "Haber9"
        Me.colHaber9.Visible = True
        Me.colDebe10.FieldName = "Debe10"
        Me.colDebe10.Visible = True
        Me.colHaber10.FieldName = "Haber10"
        Me.colHaber10.Visible = True
        Me.colDebe111.FieldName = "Debe111"
        Me.colDebe111.Visible = True
        Me.colHaber111.FieldName = "Haber111"
        Me.colHaber111.Visible = True
        Me.colDebe12.FieldName = "Debe12"
        Me.colDebe12.Visible = True
        Me.colHaber12.FieldName = "Haber12"
        Me.colHaber12.Visible = True
        Me.colCódigo1.FieldName = "Código1"
        Me.colCódigo1.Visible = True
        Me.col_USUARIO.FieldName = "_USUARIO"
        Me.col_USUARIO.Visible = True
        Me.col_FMOD.FieldName = "_FMOD"
        Me.col_FMOD.Visible = True
        Me.colFechaAlta.FieldName = "FechaAlta"
        Me.colFechaAlta.Visible = True
        Me.colPer1.FieldName = "Per1"
        Me.colPer1.Visible = True
        Me.colPer2.FieldName = "Per2"
        Me.colPer2.Visible = True
        Me.colPer3.FieldName = "Per3"
        Me.colPer3.Visible = True
        Me.colPer4.FieldName = "Per4"
        Me.colPer4.Visible = True
        Me.colPer5.FieldName = "Per5"
        Me.colPer5.Visible = True
        Me.colPer6.FieldName = "Per6"
        Me.colPer6.Visible = True
        Me.colPer7.FieldName = "Per7"
        Me.colPer7.Visible = True
        Me.colPer8.FieldName = "Per8"
        Me.colPer8.Visible = True
        Me.colPer9.FieldName = "Per9"
        Me.colPer9.Visible = True
        Me.colPer10.FieldName = "Per10"
        Me.colPer10.Visible = True
        Me.colPer11.FieldName = "Per11"
        Me.colPer11.Visible = True
        Me.colPer12.FieldName = "Per12"
        Me.colPer12.Visible = True
        Me.colExt1.FieldName = "Ext1"
        Me.colExt1.Visible = True
        Me.colExt2.FieldName = "Ext2"
        Me.colExt2.Visible = True
        Me.colExt3.FieldName = "Ext3"
        Me.colExt3.Visible = True
        Me.colExt4.FieldName = "Ext4"
        Me.colExt4.Visible = True
        Me.colExt5.FieldName = "Ext5"
        Me.colExt5.Visible = True
        Me.colExt6.FieldName = "Ext6"
        Me.colExt6.Visible = True
        Me.colExt7.FieldName = "Ext7"
        Me.colExt7.Visible = True
        Me.colExt8.FieldName = "Ext8"
        Me.colExt8.Visible = True
        Me.colExt9.FieldName = "Ext9"
        Me.colExt9.Visible = True
        Me.colExt10.FieldName = "Ext10"
        Me.colExt10.Visible = True
        Me.colExt11.FieldName = "Ext11"
        Me.colExt11.Visible = True
        Me.colExt12.FieldName = "Ext12"
        Me.colExt12.Visible = True
        Me.colAnual.FieldName = "Anual"
        Me.colAnual.Visible = True
        Me.colExtAnual.FieldName = "ExtAnual"
        Me.colExtAnual.Visible = True
        Me.colNumDep.FieldName = "NumDep"
        Me.colNumDep.Visible = True
        Me.colNumSuc1.FieldName = "NumSuc1"
        Me.colNumSuc1.Visible = True
        Me.colCodigo21.FieldName = "Codigo21"
        Me.colCodigo21.Visible = True
        Me.colCodigo31.FieldName = "Codigo31"
        Me.colCodigo31.Visible = True
        Me.colSubcuentaNumero.FieldName = "SubcuentaNumero"
        Me.colSubcuentaNumero.Visible = True
        Me.colSaldo1.FieldName = "Saldo1"
        Me.colSaldo1.Visible = True
        Me.colSaldo2.FieldName = "Saldo2"
        Me.colSaldo2.Visible = True
        Me.colSaldo3.FieldName = "Saldo3"
        Me.colSaldo3.Visible = True
        Me.colSaldo4.FieldName = "Saldo4"
        Me.colSaldo4.Visible = True
        Me.colSaldo5.FieldName = "Saldo5"
        Me.colSaldo5.Visible = True
        Me.colSaldo6.FieldName = "Saldo6"
        Me.colSaldo6.Visible = True
        Me.colSaldo7.FieldName = "Saldo7"
        Me.colSaldo7.Visible = True
        Me.colSaldo8.FieldName = "Saldo8"
        Me.colSaldo8.Visible = True
        Me.colSaldo9.FieldName = "Saldo9"
        Me.colSaldo9.Visible = True
        Me.colSaldo10.FieldName = "Saldo10"
        Me.colSaldo10.Visible = True
        Me.colSaldo111.FieldName = "Saldo111"
        Me.colSaldo111.Visible = True
        Me.colSaldo12.FieldName = "Saldo12"
        Me.colSaldo12.Visible = True
        Me.colDeudora1.FieldName = "Deudora1"
        Me.colDeudora1.Visible = True
        Me.colClasificacion11.FieldName = "Clasificacion11"
        Me.colClasificacion11.Visible = True
        Me.colClasificacion21.FieldName = "Clasificacion21"
        Me.colClasificacion21.Visible = True
        Me.colMostrarEstadoFinanciero1.FieldName = "MostrarEstadoFinanciero1"
        Me.colMostrarEstadoFinanciero1.Visible = True
        Me.colPromedioAnual.FieldName = "PromedioAnual"
        Me.colPromedioAnual.Visible = True
        Me.colCodigo41.FieldName = "Codigo41"
        Me.colCodigo41.Visible = True
        Me.colCodigo51.FieldName = "Codigo51"
        Me.colCodigo51.Visible = True
        Me.colCodigo61.FieldName = "Codigo61"
        Me.colCodigo61.Visible = True
        Me.colCodigo71.FieldName = "Codigo71"
        Me.colCodigo71.Visible = True
        Me.colCodigo81.FieldName = "Codigo81"
        Me.colCodigo81.Visible = True
        Me.colCodigo91.FieldName = "Codigo91"
        Me.colCodigo91.Visible = True
        Me.colCodigo101.FieldName = "Codigo101"
        Me.colCodigo101.Visible = True
        Me.colSubcuenta2.FieldName = "Subcuenta2"
        Me.colSubcuenta2.Visible = True
        '
        'ClientPanel
        '
        Me.ClientPanel.Controls.Add(Me.TreeList1)
        Me.ClientPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientPanel.Name = "ClientPanel"
        '
        'AccountLedgerForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.ClientPanel)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "AccountLedgerForm2"
        Me.Text = "AccountLedgerForm2"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ClientPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TELLAZA As ElraDor.TELLAZA
    Friend WithEvents CUENTAS2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Status As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents TreeList1 As DevExpress.XtraTreeList.TreeList
    Friend WithEvents colEjer1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colNombreCuenta1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colGrupo1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSaldoInicialdeSubcuenta As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colReg1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colNivel1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colDebe1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colHaber1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colDebe2 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colHaber2 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colDebe3 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colHaber3 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colDebe4 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colHaber4 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colDebe5 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colHaber5 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colDebe6 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colHaber6 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colDebe7 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colHaber7 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colDebe8 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colHaber8 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colDebe9 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colHaber9 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colDebe10 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colHaber10 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colDebe111 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colHaber111 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colDebe12 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colHaber12 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCódigo1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents col_USUARIO As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents col_FMOD As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colFechaAlta As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer2 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer3 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer4 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer5 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer6 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer7 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer8 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer9 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer10 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer11 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer12 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt2 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt3 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt4 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt5 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt6 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt7 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt8 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt9 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt10 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt11 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt12 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colAnual As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExtAnual As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colNumDep As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colNumSuc1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCodigo21 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCodigo31 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSubcuentaNumero As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSaldo1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSaldo2 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSaldo3 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSaldo4 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSaldo5 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSaldo6 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSaldo7 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSaldo8 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSaldo9 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSaldo10 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSaldo111 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSaldo12 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colDeudora1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colClasificacion11 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colClasificacion21 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colMostrarEstadoFinanciero1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPromedioAnual As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCodigo41 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCodigo51 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCodigo61 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCodigo71 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCodigo81 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCodigo91 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCodigo101 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSubcuenta2 As DevExpress.XtraTreeList.Columns.TreeListColumn
End Class
End Namespace
