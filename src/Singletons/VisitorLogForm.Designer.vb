Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VisitorLogForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.SeguridadDS = New ElraDor.SeguridadDS()
        Me.SEGURIDADRegistrosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIDEventoCaseta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDSuite = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombres = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colApellidoPaterno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colApellidoMaterno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaEntrada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaSalida = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoEvento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIdentificacionTipo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIdentificacionNumero = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIdentificacionArchivo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAcompañante1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAcompañante2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAcompañante3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVisitaMotivo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVisitaPersona = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDGafete = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVehiculoTipo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVehiculoPlaca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVehiculoMarca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVehiculoModelo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVehiculoColor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreCompleto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.StatusBarX = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.StatusPlacaLbl = New DevExpress.XtraEditors.LabelControl()
        Me.StatusVigenciaLbl = New DevExpress.XtraEditors.LabelControl()
        Me.TimerStatus = New System.Windows.Forms.Timer(Me.components)
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.SuspendLayout()
        '
        'SeguridadDS
        '
        Me.SeguridadDS.DataSetName = "SeguridadDS"
        Me.SeguridadDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Me.RepositoryItemDateEdit1
        '
        'BarEditItem2
        '
        Me.BarEditItem2.Caption = "BarEditItem2"
        Me.BarEditItem2.Edit = Me.RepositoryItemDateEdit2
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        '
        'StatusBarX
        '
        Me.StatusBarX.Caption = "StatusBarX"
        Me.StatusBarX.Edit = Me.RepositoryItemProgressBar1
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem4, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem5, Me.BarEditItem1, Me.BarEditItem2, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.StatusBarX, Me.BarButtonItem10})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemDateEdit1, Me.RepositoryItemDateEdit2, Me.RepositoryItemProgressBar1})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2, Me.RibbonPageGroup3, Me.RibbonPageGroup1, Me.RibbonPageGroup4})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem4, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem5, Me.BarEditItem1, Me.BarEditItem2, Me.BarButtonItem6})
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem7})
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem8})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem9, Me.StatusBarX, Me.BarButtonItem10})
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDEventoCaseta, Me.colIDSuite, Me.colNombres, Me.colApellidoPaterno, Me.colApellidoMaterno, Me.colFechaEntrada, Me.colFechaSalida, Me.colTipoEvento, Me.colIdentificacionTipo, Me.colIdentificacionNumero, Me.colIdentificacionArchivo, Me.colAcompañante1, Me.colAcompañante2, Me.colAcompañante3, Me.colVisitaMotivo, Me.colVisitaPersona, Me.colIDGafete, Me.colVehiculoTipo, Me.colVehiculoPlaca, Me.colVehiculoMarca, Me.colVehiculoModelo, Me.colVehiculoColor, Me.colNombreCompleto})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.colIDEventoCaseta.FieldName = "IDEventoCaseta"
        Me.colIDEventoCaseta.VisibleIndex = 0
        Me.colIDSuite.FieldName = "IDSuite"
        Me.colIDSuite.VisibleIndex = 1
        Me.colNombres.FieldName = "Nombres"
        Me.colNombres.VisibleIndex = 2
        Me.colApellidoPaterno.FieldName = "ApellidoPaterno"
        Me.colApellidoPaterno.VisibleIndex = 3
        Me.colApellidoMaterno.FieldName = "ApellidoMaterno"
        Me.colApellidoMaterno.VisibleIndex = 4
        Me.colFechaEntrada.FieldName = "FechaEntrada"
        Me.colFechaEntrada.VisibleIndex = 5
        Me.colFechaSalida.FieldName = "FechaSalida"
        Me.colFechaSalida.VisibleIndex = 6
        Me.colTipoEvento.FieldName = "TipoEvento"
        Me.colTipoEvento.VisibleIndex = 7
        Me.colIdentificacionTipo.FieldName = "IdentificacionTipo"
        Me.colIdentificacionTipo.VisibleIndex = 8
        Me.colIdentificacionNumero.FieldName = "IdentificacionNumero"
        Me.colIdentificacionNumero.VisibleIndex = 9
        Me.colIdentificacionArchivo.FieldName = "IdentificacionArchivo"
        Me.colIdentificacionArchivo.VisibleIndex = 10
        Me.colAcompañante1.FieldName = "Acompañante1"
        Me.colAcompañante1.VisibleIndex = 11
        Me.colAcompañante2.FieldName = "Acompañante2"
        Me.colAcompañante2.VisibleIndex = 12
        Me.colAcompañante3.FieldName = "Acompañante3"
        Me.colAcompañante3.VisibleIndex = 13
        Me.colVisitaMotivo.FieldName = "VisitaMotivo"
        Me.colVisitaMotivo.VisibleIndex = 14
        Me.colVisitaPersona.FieldName = "VisitaPersona"
        Me.colVisitaPersona.VisibleIndex = 15
        Me.colIDGafete.FieldName = "IDGafete"
        Me.colIDGafete.VisibleIndex = 16
        Me.colVehiculoTipo.FieldName = "VehiculoTipo"
        Me.colVehiculoTipo.VisibleIndex = 17
        Me.colVehiculoPlaca.FieldName = "VehiculoPlaca"
        Me.colVehiculoPlaca.VisibleIndex = 18
        Me.colVehiculoMarca.FieldName = "VehiculoMarca"
        Me.colVehiculoMarca.VisibleIndex = 19
        Me.colVehiculoModelo.FieldName = "VehiculoModelo"
        Me.colVehiculoModelo.VisibleIndex = 20
        Me.colVehiculoColor.FieldName = "VehiculoColor"
        Me.colVehiculoColor.VisibleIndex = 21
        Me.colNombreCompleto.FieldName = "NombreCompleto"
        Me.colNombreCompleto.VisibleIndex = 22
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel1.Width = 300
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Text = "DockPanel1"
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        '
        'DockPanel2
        '
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel2.Width = 300
        Me.DockPanel2.Name = "DockPanel2"
        Me.DockPanel2.Text = "DockPanel2"
        '
        'DockPanel2_Container
        '
        Me.DockPanel2_Container.Controls.Add(Me.StatusPlacaLbl)
        Me.DockPanel2_Container.Controls.Add(Me.StatusVigenciaLbl)
        Me.DockPanel2_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.StatusPlacaLbl.Name = "StatusPlacaLbl"
        Me.StatusPlacaLbl.Text = "StatusPlacaLbl"
        Me.StatusPlacaLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.StatusVigenciaLbl.Name = "StatusVigenciaLbl"
        Me.StatusVigenciaLbl.Text = "StatusVigenciaLbl"
        Me.StatusVigenciaLbl.Dock = System.Windows.Forms.DockStyle.Top
        '
        'VisitorLogForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "VisitorLogForm"
        Me.Text = "VisitorLogForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents SeguridadDS As ElraDor.SeguridadDS
    Friend WithEvents SEGURIDADRegistrosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIDEventoCaseta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDSuite As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombres As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colApellidoPaterno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colApellidoMaterno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaEntrada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaSalida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoEvento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIdentificacionTipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIdentificacionNumero As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIdentificacionArchivo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAcompañante1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAcompañante2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAcompañante3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVisitaMotivo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVisitaPersona As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDGafete As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVehiculoTipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVehiculoPlaca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVehiculoMarca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVehiculoModelo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVehiculoColor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreCompleto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StatusBarX As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents StatusPlacaLbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StatusVigenciaLbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TimerStatus As System.Windows.Forms.Timer
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
