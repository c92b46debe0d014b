Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CompanyListForm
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

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.ClientPanel = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.DataSet1_Principal = New ElraDor.DataSet1_Principal()
        Me.EmpresasBindingSource = New Windows.Forms.BindingSource()
        Me.colIDEmpresa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreEmpresa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRFC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCalle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNInterior = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNExterior = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colColonia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMunicipio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPais = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCiudad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colControladora = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLogo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.colRegimenFiscal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmailAdministradores = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmailCopiar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreComercial = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTelefonos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.SuspendLayout()
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'DataSet1_Principal
        '
        Me.DataSet1_Principal.DataSetName = "DataSet1_Principal"
        '
        'EmpresasBindingSource
        '
        Me.EmpresasBindingSource.DataMember = "Empresas"
        Me.EmpresasBindingSource.DataSource = Me.DataSet1_Principal
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.EmpresasBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDEmpresa, Me.colNombreEmpresa, Me.colRFC, Me.colCalle, Me.colNInterior, Me.colNExterior, Me.colColonia, Me.colCP, Me.colEstado, Me.colMunicipio, Me.colPais, Me.colCiudad, Me.colControladora, Me.colLogo, Me.colRegimenFiscal, Me.colEmail, Me.colEmailAdministradores, Me.colEmailCopiar, Me.colNombreComercial, Me.colTelefonos})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'colIDEmpresa
        '
        Me.colIDEmpresa.FieldName = "IDEmpresa"
        Me.colIDEmpresa.Name = "colIDEmpresa"
        Me.colIDEmpresa.Visible = True
        Me.colIDEmpresa.VisibleIndex = 0
        '
        'colNombreEmpresa
        '
        Me.colNombreEmpresa.FieldName = "NombreEmpresa"
        Me.colNombreEmpresa.Name = "colNombreEmpresa"
        Me.colNombreEmpresa.Visible = True
        Me.colNombreEmpresa.VisibleIndex = 1
        '
        'colRFC
        '
        Me.colRFC.FieldName = "RFC"
        Me.colRFC.Name = "colRFC"
        Me.colRFC.Visible = True
        Me.colRFC.VisibleIndex = 2
        '
        'colCalle
        '
        Me.colCalle.FieldName = "Calle"
        Me.colCalle.Name = "colCalle"
        Me.colCalle.Visible = True
        Me.colCalle.VisibleIndex = 3
        '
        'colNInterior
        '
        Me.colNInterior.FieldName = "NInterior"
        Me.colNInterior.Name = "colNInterior"
        Me.colNInterior.Visible = True
        Me.colNInterior.VisibleIndex = 4
        '
        'colNExterior
        '
        Me.colNExterior.FieldName = "NExterior"
        Me.colNExterior.Name = "colNExterior"
        Me.colNExterior.Visible = True
        Me.colNExterior.VisibleIndex = 5
        '
        'colColonia
        '
        Me.colColonia.FieldName = "Colonia"
        Me.colColonia.Name = "colColonia"
        Me.colColonia.Visible = True
        Me.colColonia.VisibleIndex = 6
        '
        'colCP
        '
        Me.colCP.FieldName = "CP"
        Me.colCP.Name = "colCP"
        Me.colCP.Visible = True
        Me.colCP.VisibleIndex = 7
        '
        'colEstado
        '
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.Name = "colEstado"
        Me.colEstado.Visible = True
        Me.colEstado.VisibleIndex = 8
        '
        'colMunicipio
        '
        Me.colMunicipio.FieldName = "Municipio"
        Me.colMunicipio.Name = "colMunicipio"
        Me.colMunicipio.Visible = True
        Me.colMunicipio.VisibleIndex = 9
        '
        'colPais
        '
        Me.colPais.FieldName = "Pais"
        Me.colPais.Name = "colPais"
        Me.colPais.Visible = True
        Me.colPais.VisibleIndex = 10
        '
        'colCiudad
        '
        Me.colCiudad.FieldName = "Ciudad"
        Me.colCiudad.Name = "colCiudad"
        Me.colCiudad.Visible = True
        Me.colCiudad.VisibleIndex = 11
        '
        'colControladora
        '
        Me.colControladora.FieldName = "Controladora"
        Me.colControladora.Name = "colControladora"
        Me.colControladora.Visible = True
        Me.colControladora.VisibleIndex = 12
        '
        'colLogo
        '
        Me.colLogo.FieldName = "Logo"
        Me.colLogo.Name = "colLogo"
        Me.colLogo.Visible = True
        Me.colLogo.VisibleIndex = 13
        '
        'colRegimenFiscal
        '
        Me.colRegimenFiscal.FieldName = "RegimenFiscal"
        Me.colRegimenFiscal.Name = "colRegimenFiscal"
        Me.colRegimenFiscal.Visible = True
        Me.colRegimenFiscal.VisibleIndex = 14
        '
        'colEmail
        '
        Me.colEmail.FieldName = "Email"
        Me.colEmail.Name = "colEmail"
        Me.colEmail.Visible = True
        Me.colEmail.VisibleIndex = 15
        '
        'colEmailAdministradores
        '
        Me.colEmailAdministradores.FieldName = "EmailAdministradores"
        Me.colEmailAdministradores.Name = "colEmailAdministradores"
        Me.colEmailAdministradores.Visible = True
        Me.colEmailAdministradores.VisibleIndex = 16
        '
        'colEmailCopiar
        '
        Me.colEmailCopiar.FieldName = "EmailCopiar"
        Me.colEmailCopiar.Name = "colEmailCopiar"
        Me.colEmailCopiar.Visible = True
        Me.colEmailCopiar.VisibleIndex = 17
        '
        'colNombreComercial
        '
        Me.colNombreComercial.FieldName = "NombreComercial"
        Me.colNombreComercial.Name = "colNombreComercial"
        Me.colNombreComercial.Visible = True
        Me.colNombreComercial.VisibleIndex = 18
        '
        'colTelefonos
        '
        Me.colTelefonos.FieldName = "Telefonos"
        Me.colTelefonos.Name = "colTelefonos"
        Me.colTelefonos.Visible = True
        Me.colTelefonos.VisibleIndex = 19
        '
        'CompanyListForm
        '
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "CompanyListForm"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "CompanyListForm"
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ClientPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DataSet1_Principal As ElraDor.DataSet1_Principal
    Friend WithEvents EmpresasBindingSource As Windows.Forms.BindingSource
    Friend WithEvents colIDEmpresa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreEmpresa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRFC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCalle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNInterior As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNExterior As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colColonia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMunicipio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPais As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCiudad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colControladora As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLogo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colRegimenFiscal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmailAdministradores As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmailCopiar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreComercial As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTelefonos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
End Class
End Namespace
