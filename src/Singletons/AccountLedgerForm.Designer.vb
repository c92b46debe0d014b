Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AccountLedgerForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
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
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.TELLAZA = New ElraDor.TELLAZA()
        Me.CUENTAS2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CUENTAS2TableAdapter = New SelectTableAdapter()
        Me.colSubcuenta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEjer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreCuenta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGrupo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldoInicialdeSubcuenta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReg = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNivel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumSuc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDebe1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHaber1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDebe2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHaber2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDebe3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHaber3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDebe4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHaber4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDebe5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHaber5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDebe6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHaber6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDebe7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHaber7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDebe8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHaber8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDebe9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHaber9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDebe10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHaber10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDebe11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHaber11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDebe12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHaber12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCódigo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_USUARIO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_FMOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaAlta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPer1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPer2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPer3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPer4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPer5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPer6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPer7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPer8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPer9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPer10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPer11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPer12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExt1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExt2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExt3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExt4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExt5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExt6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExt7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExt8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExt9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExt10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExt11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExt12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAnual = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExtAnual = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumDep = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumSuc1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigo2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigo3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubcuentaNumero = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldo2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldo3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldo4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldo5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldo6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldo7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldo8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldo9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldo10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldo11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldo12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDeudora = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClasificacion1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClasificacion2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMostrarEstadoFinanciero = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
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
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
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
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.CUENTAS2BindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSubcuenta, Me.colEjer, Me.colNombreCuenta, Me.colGrupo, Me.colSaldoInicialdeSubcuenta, Me.colReg, Me.colNivel, Me.colNumSuc, Me.colDebe1, Me.colHaber1, Me.colDebe2, Me.colHaber2, Me.colDebe3, Me.colHaber3, Me.colDebe4, Me.colHaber4, Me.colDebe5, Me.colHaber5, Me.colDebe6, Me.colHaber6, Me.colDebe7, Me.colHaber7, Me.colDebe8, Me.colHaber8, Me.colDebe9, Me.colHaber9, Me.colDebe10, Me.colHaber10, Me.colDebe11, Me.colHaber11, Me.colDebe12, Me.colHaber12, Me.colCódigo1, Me.col_USUARIO, Me.col_FMOD, Me.colFechaAlta, Me.colPer1, Me.colPer2, Me.colPer3, Me.colPer4, Me.colPer5, Me.colPer6, Me.colPer7, Me.colPer8, Me.colPer9, Me.colPer10, Me.colPer11, Me.colPer12, Me.colExt1, Me.colExt2, Me.colExt3, Me.colExt4, Me.colExt5, Me.colExt6, Me.colExt7, Me.colExt8, Me.colExt9, Me.colExt10, Me.colExt11, Me.colExt12, Me.colAnual, Me.colExtAnual, Me.colNumDep, Me.colNumSuc1, Me.colCodigo2, Me.colCodigo3, Me.colSubcuentaNumero, Me.colSaldo1, Me.colSaldo2, Me.colSaldo3, Me.colSaldo4, Me.colSaldo5, Me.colSaldo6, Me.colSaldo7, Me.colSaldo8, Me.colSaldo9, Me.colSaldo10, Me.colSaldo11, Me.colSaldo12, Me.colDeudora, Me.colClasificacion1, Me.colClasificacion2, Me.colMostrarEstadoFinanciero})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.colSubcuenta.FieldName = "Subcuenta"
        Me.colSubcuenta.VisibleIndex = 0
        Me.colEjer.FieldName = "Ejer"
        Me.colEjer.VisibleIndex = 1
        Me.colNombreCuenta.FieldName = "NombreCuenta"
        Me.colNombreCuenta.VisibleIndex = 2
        Me.colGrupo.FieldName = "Grupo"
        Me.colGrupo.VisibleIndex = 3
        Me.colSaldoInicialdeSubcuenta.FieldName = "SaldoInicialdeSubcuenta"
        Me.colSaldoInicialdeSubcuenta.VisibleIndex = 4
        Me.colReg.FieldName = "Reg"
        Me.colReg.VisibleIndex = 5
        Me.colNivel.FieldName = "Nivel"
        Me.colNivel.VisibleIndex = 6
        Me.colNumSuc.FieldName = "NumSuc"
        Me.colNumSuc.VisibleIndex = 7
        Me.colDebe1.FieldName = "Debe1"
        Me.colDebe1.VisibleIndex = 8
        Me.colHaber1.FieldName = "Haber1"
        Me.colHaber1.VisibleIndex = 9
        Me.colDebe2.FieldName = "Debe2"
        Me.colDebe2.VisibleIndex = 10
        Me.colHaber2.FieldName = "Haber2"
        Me.colHaber2.VisibleIndex = 11
        Me.colDebe3.FieldName = "Debe3"
        Me.colDebe3.VisibleIndex = 12
        Me.colHaber3.FieldName = "Haber3"
        Me.colHaber3.VisibleIndex = 13
        Me.colDebe4.FieldName = "Debe4"
        Me.colDebe4.VisibleIndex = 14
        Me.colHaber4.FieldName = "Haber4"
        Me.colHaber4.VisibleIndex = 15
        Me.colDebe5.FieldName = "Debe5"
        Me.colDebe5.VisibleIndex = 16
        Me.colHaber5.FieldName = "Haber5"
        Me.colHaber5.VisibleIndex = 17
        Me.colDebe6.FieldName = "Debe6"
        Me.colDebe6.VisibleIndex = 18
        Me.colHaber6.FieldName = "Haber6"
        Me.colHaber6.VisibleIndex = 19
        Me.colDebe7.FieldName = "Debe7"
        Me.colDebe7.VisibleIndex = 20
        Me.colHaber7.FieldName = "Haber7"
        Me.colHaber7.VisibleIndex = 21
        Me.colDebe8.FieldName = "Debe8"
        Me.colDebe8.VisibleIndex = 22
        Me.colHaber8.FieldName = "Haber8"
        Me.colHaber8.VisibleIndex = 23
        Me.colDebe9.FieldName = "Debe9"
        Me.colDebe9.VisibleIndex = 24
        Me.colHaber9.FieldName = "Haber9"
        Me.colHaber9.VisibleIndex = 25
        Me.colDebe10.FieldName = "Debe10"
        Me.colDebe10.VisibleIndex = 26
        Me.colHaber10.FieldName = "Haber10"
        Me.colHaber10.VisibleIndex = 27
        Me.colDebe11.FieldName = "Debe11"
        Me.colDebe11.VisibleIndex = 28
        Me.colHaber11.FieldName = "Haber11"
        Me.colHaber11.VisibleIndex = 29
        Me.colDebe12.FieldName = "Debe12"
        Me.colDebe12.VisibleIndex = 30
        Me.colHaber12.FieldName = "Haber12"
        Me.colHaber12.VisibleIndex = 31
        Me.colCódigo1.FieldName = "Código1"
        Me.colCódigo1.VisibleIndex = 32
        Me.col_USUARIO.FieldName = "_USUARIO"
        Me.col_USUARIO.VisibleIndex = 33
        Me.col_FMOD.FieldName = "_FMOD"
        Me.col_FMOD.VisibleIndex = 34
        Me.colFechaAlta.FieldName = "FechaAlta"
        Me.colFechaAlta.VisibleIndex = 35
        Me.colPer1.FieldName = "Per1"
        Me.colPer1.VisibleIndex = 36
        Me.colPer2.FieldName = "Per2"
        Me.colPer2.VisibleIndex = 37
        Me.colPer3.FieldName = "Per3"
        Me.colPer3.VisibleIndex = 38
        Me.colPer4.FieldName = "Per4"
        Me.colPer4.VisibleIndex = 39
        Me.colPer5.FieldName = "Per5"
        Me.colPer5.VisibleIndex = 40
        Me.colPer6.FieldName = "Per6"
        Me.colPer6.VisibleIndex = 41
        Me.colPer7.FieldName = "Per7"
        Me.colPer7.VisibleIndex = 42
        Me.colPer8.FieldName = "Per8"
        Me.colPer8.VisibleIndex = 43
        Me.colPer9.FieldName = "Per9"
        Me.colPer9.VisibleIndex = 44
        Me.colPer10.FieldName = "Per10"
        Me.colPer10.VisibleIndex = 45
        Me.colPer11.FieldName = "Per11"
        Me.colPer11.VisibleIndex = 46
        Me.colPer12.FieldName = "Per12"
        Me.colPer12.VisibleIndex = 47
        Me.colExt1.FieldName = "Ext1"
        Me.colExt1.VisibleIndex = 48
        Me.colExt2.FieldName = "Ext2"
        Me.colExt2.VisibleIndex = 49
        Me.colExt3.FieldName = "Ext3"
        Me.colExt3.VisibleIndex = 50
        Me.colExt4.FieldName = "Ext4"
        Me.colExt4.VisibleIndex = 51
        Me.colExt5.FieldName = "Ext5"
        Me.colExt5.VisibleIndex = 52
        Me.colExt6.FieldName = "Ext6"
        Me.colExt6.VisibleIndex = 53
        Me.colExt7.FieldName = "Ext7"
        Me.colExt7.VisibleIndex = 54
        Me.colExt8.FieldName = "Ext8"
        Me.colExt8.VisibleIndex = 55
        Me.colExt9.FieldName = "Ext9"
        Me.colExt9.VisibleIndex = 56
        Me.colExt10.FieldName = "Ext10"
        Me.colExt10.VisibleIndex = 57
        Me.colExt11.FieldName = "Ext11"
        Me.colExt11.VisibleIndex = 58
        Me.colExt12.FieldName = "Ext12"
        Me.colExt12.VisibleIndex = 59
        Me.colAnual.FieldName = "Anual"
        Me.colAnual.VisibleIndex = 60
        Me.colExtAnual.FieldName = "ExtAnual"
        Me.colExtAnual.VisibleIndex = 61
        Me.colNumDep.FieldName = "NumDep"
        Me.colNumDep.VisibleIndex = 62
        Me.colNumSuc1.FieldName = "NumSuc1"
        Me.colNumSuc1.VisibleIndex = 63
        Me.colCodigo2.FieldName = "Codigo2"
        Me.colCodigo2.VisibleIndex = 64
        Me.colCodigo3.FieldName = "Codigo3"
        Me.colCodigo3.VisibleIndex = 65
        Me.colSubcuentaNumero.FieldName = "SubcuentaNumero"
        Me.colSubcuentaNumero.VisibleIndex = 66
        Me.colSaldo1.FieldName = "Saldo1"
        Me.colSaldo1.VisibleIndex = 67
        Me.colSaldo2.FieldName = "Saldo2"
        Me.colSaldo2.VisibleIndex = 68
        Me.colSaldo3.FieldName = "Saldo3"
        Me.colSaldo3.VisibleIndex = 69
        Me.colSaldo4.FieldName = "Saldo4"
        Me.colSaldo4.VisibleIndex = 70
        Me.colSaldo5.FieldName = "Saldo5"
        Me.colSaldo5.VisibleIndex = 71
        Me.colSaldo6.FieldName = "Saldo6"
        Me.colSaldo6.VisibleIndex = 72
        Me.colSaldo7.FieldName = "Saldo7"
        Me.colSaldo7.VisibleIndex = 73
        Me.colSaldo8.FieldName = "Saldo8"
        Me.colSaldo8.VisibleIndex = 74
        Me.colSaldo9.FieldName = "Saldo9"
        Me.colSaldo9.VisibleIndex = 75
        Me.colSaldo10.FieldName = "Saldo10"
        Me.colSaldo10.VisibleIndex = 76
        Me.colSaldo11.FieldName = "Saldo11"
        Me.colSaldo11.VisibleIndex = 77
        Me.colSaldo12.FieldName = "Saldo12"
        Me.colSaldo12.VisibleIndex = 78
        Me.colDeudora.FieldName = "Deudora"
        Me.colDeudora.VisibleIndex = 79
        Me.colClasificacion1.FieldName = "Clasificacion1"
        Me.colClasificacion1.VisibleIndex = 80
        Me.colClasificacion2.FieldName = "Clasificacion2"
        Me.colClasificacion2.VisibleIndex = 81
        Me.colMostrarEstadoFinanciero.FieldName = "MostrarEstadoFinanciero"
        Me.colMostrarEstadoFinanciero.VisibleIndex = 82
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage1)
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Name = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Text = "XtraTabPage1"
        '
        'AccountLedgerForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "AccountLedgerForm"
        Me.Text = "AccountLedgerForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents TELLAZA As ElraDor.TELLAZA
    Friend WithEvents CUENTAS2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CUENTAS2TableAdapter As SelectTableAdapter
    Friend WithEvents colSubcuenta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEjer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreCuenta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldoInicialdeSubcuenta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReg As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNivel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumSuc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDebe1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHaber1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDebe2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHaber2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDebe3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHaber3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDebe4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHaber4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDebe5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHaber5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDebe6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHaber6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDebe7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHaber7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDebe8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHaber8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDebe9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHaber9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDebe10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHaber10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDebe11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHaber11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDebe12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHaber12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCódigo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_USUARIO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_FMOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaAlta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPer1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPer2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPer3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPer4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPer5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPer6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPer7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPer8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPer9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPer10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPer11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPer12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExt1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExt2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExt3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExt4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExt5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExt6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExt7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExt8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExt9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExt10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExt11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExt12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAnual As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExtAnual As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumDep As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumSuc1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigo2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigo3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubcuentaNumero As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDeudora As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClasificacion1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClasificacion2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMostrarEstadoFinanciero As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
