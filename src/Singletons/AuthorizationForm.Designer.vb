Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public NotInheritable Class AuthorizationForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.SeguridadDS = New ElraDor.SeguridadDS()
        Me.SEGURIDADAutorizadosBindingSource = New System.Windows.Forms.BindingSource()
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.colIDAutorizado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombres = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colApellidoPaterno = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colApellidoMaterno = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmpresa = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoAutorizado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDContrato = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCreatedBy = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCreatedTime = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAutorizadoPor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAutorizadoFecha = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaAlta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaBaja = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDSuite = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDContrato2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colVehiculo_Tipo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colVehiculo_Placa = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colVehiculo_Marca = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colVehiculo_Modelo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colVehiculo_Color = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLunes = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMartes = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMiercoles = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colJueves = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colViernes = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSabado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDomingo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colHorarioEntrada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colHorarioSalida = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colVigente = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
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
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3})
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
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'SeguridadDS
        '
        Me.SeguridadDS.DataSetName = "SeguridadDS"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.SEGURIDADAutorizadosBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDAutorizado, Me.colNombres, Me.colApellidoPaterno, Me.colApellidoMaterno, Me.colEmpresa, Me.colTipoAutorizado, Me.colIDContrato, Me.colCreatedBy, Me.colCreatedTime, Me.colAutorizadoPor, Me.colAutorizadoFecha, Me.colFechaAlta, Me.colFechaBaja, Me.colIDSuite, Me.colIDContrato2, Me.colVehiculo_Tipo, Me.colVehiculo_Placa, Me.colVehiculo_Marca, Me.colVehiculo_Modelo, Me.colVehiculo_Color, Me.colLunes, Me.colMartes, Me.colMiercoles, Me.colJueves, Me.colViernes, Me.colSabado, Me.colDomingo, Me.colHorarioEntrada, Me.colHorarioSalida, Me.colVigente})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'colIDAutorizado
        '
        Me.colIDAutorizado.FieldName = "IDAutorizado"
        Me.colIDAutorizado.Name = "colIDAutorizado"
        Me.colIDAutorizado.Visible = True
        Me.colIDAutorizado.VisibleIndex = 0
        '
        'colNombres
        '
        Me.colNombres.FieldName = "Nombres"
        Me.colNombres.Name = "colNombres"
        Me.colNombres.Visible = True
        Me.colNombres.VisibleIndex = 1
        '
        'colApellidoPaterno
        '
        Me.colApellidoPaterno.FieldName = "ApellidoPaterno"
        Me.colApellidoPaterno.Name = "colApellidoPaterno"
        Me.colApellidoPaterno.Visible = True
        Me.colApellidoPaterno.VisibleIndex = 2
        '
        'colApellidoMaterno
        '
        Me.colApellidoMaterno.FieldName = "ApellidoMaterno"
        Me.colApellidoMaterno.Name = "colApellidoMaterno"
        Me.colApellidoMaterno.Visible = True
        Me.colApellidoMaterno.VisibleIndex = 3
        '
        'colEmpresa
        '
        Me.colEmpresa.FieldName = "Empresa"
        Me.colEmpresa.Name = "colEmpresa"
        Me.colEmpresa.Visible = True
        Me.colEmpresa.VisibleIndex = 4
        '
        'colTipoAutorizado
        '
        Me.colTipoAutorizado.FieldName = "TipoAutorizado"
        Me.colTipoAutorizado.Name = "colTipoAutorizado"
        Me.colTipoAutorizado.Visible = True
        Me.colTipoAutorizado.VisibleIndex = 5
        '
        'colIDContrato
        '
        Me.colIDContrato.FieldName = "IDContrato"
        Me.colIDContrato.Name = "colIDContrato"
        Me.colIDContrato.Visible = True
        Me.colIDContrato.VisibleIndex = 6
        '
        'colCreatedBy
        '
        Me.colCreatedBy.FieldName = "CreatedBy"
        Me.colCreatedBy.Name = "colCreatedBy"
        Me.colCreatedBy.Visible = True
        Me.colCreatedBy.VisibleIndex = 7
        '
        'colCreatedTime
        '
        Me.colCreatedTime.FieldName = "CreatedTime"
        Me.colCreatedTime.Name = "colCreatedTime"
        Me.colCreatedTime.Visible = True
        Me.colCreatedTime.VisibleIndex = 8
        '
        'colAutorizadoPor
        '
        Me.colAutorizadoPor.FieldName = "AutorizadoPor"
        Me.colAutorizadoPor.Name = "colAutorizadoPor"
        Me.colAutorizadoPor.Visible = True
        Me.colAutorizadoPor.VisibleIndex = 9
        '
        'colAutorizadoFecha
        '
        Me.colAutorizadoFecha.FieldName = "AutorizadoFecha"
        Me.colAutorizadoFecha.Name = "colAutorizadoFecha"
        Me.colAutorizadoFecha.Visible = True
        Me.colAutorizadoFecha.VisibleIndex = 10
        '
        'colFechaAlta
        '
        Me.colFechaAlta.FieldName = "FechaAlta"
        Me.colFechaAlta.Name = "colFechaAlta"
        Me.colFechaAlta.Visible = True
        Me.colFechaAlta.VisibleIndex = 11
        '
        'colFechaBaja
        '
        Me.colFechaBaja.FieldName = "FechaBaja"
        Me.colFechaBaja.Name = "colFechaBaja"
        Me.colFechaBaja.Visible = True
        Me.colFechaBaja.VisibleIndex = 12
        '
        'colIDSuite
        '
        Me.colIDSuite.FieldName = "IDSuite"
        Me.colIDSuite.Name = "colIDSuite"
        Me.colIDSuite.Visible = True
        Me.colIDSuite.VisibleIndex = 13
        '
        'colIDContrato2
        '
        Me.colIDContrato2.FieldName = "IDContrato2"
        Me.colIDContrato2.Name = "colIDContrato2"
        Me.colIDContrato2.Visible = True
        Me.colIDContrato2.VisibleIndex = 14
        '
        'colVehiculo_Tipo
        '
        Me.colVehiculo_Tipo.FieldName = "Vehiculo_Tipo"
        Me.colVehiculo_Tipo.Name = "colVehiculo_Tipo"
        Me.colVehiculo_Tipo.Visible = True
        Me.colVehiculo_Tipo.VisibleIndex = 15
        '
        'colVehiculo_Placa
        '
        Me.colVehiculo_Placa.FieldName = "Vehiculo_Placa"
        Me.colVehiculo_Placa.Name = "colVehiculo_Placa"
        Me.colVehiculo_Placa.Visible = True
        Me.colVehiculo_Placa.VisibleIndex = 16
        '
        'colVehiculo_Marca
        '
        Me.colVehiculo_Marca.FieldName = "Vehiculo_Marca"
        Me.colVehiculo_Marca.Name = "colVehiculo_Marca"
        Me.colVehiculo_Marca.Visible = True
        Me.colVehiculo_Marca.VisibleIndex = 17
        '
        'colVehiculo_Modelo
        '
        Me.colVehiculo_Modelo.FieldName = "Vehiculo_Modelo"
        Me.colVehiculo_Modelo.Name = "colVehiculo_Modelo"
        Me.colVehiculo_Modelo.Visible = True
        Me.colVehiculo_Modelo.VisibleIndex = 18
        '
        'colVehiculo_Color
        '
        Me.colVehiculo_Color.FieldName = "Vehiculo_Color"
        Me.colVehiculo_Color.Name = "colVehiculo_Color"
        Me.colVehiculo_Color.Visible = True
        Me.colVehiculo_Color.VisibleIndex = 19
        '
        'colLunes
        '
        Me.colLunes.FieldName = "Lunes"
        Me.colLunes.Name = "colLunes"
        Me.colLunes.Visible = True
        Me.colLunes.VisibleIndex = 20
        '
        'colMartes
        '
        Me.colMartes.FieldName = "Martes"
        Me.colMartes.Name = "colMartes"
        Me.colMartes.Visible = True
        Me.colMartes.VisibleIndex = 21
        '
        'colMiercoles
        '
        Me.colMiercoles.FieldName = "Miercoles"
        Me.colMiercoles.Name = "colMiercoles"
        Me.colMiercoles.Visible = True
        Me.colMiercoles.VisibleIndex = 22
        '
        'colJueves
        '
        Me.colJueves.FieldName = "Jueves"
        Me.colJueves.Name = "colJueves"
        Me.colJueves.Visible = True
        Me.colJueves.VisibleIndex = 23
        '
        'colViernes
        '
        Me.colViernes.FieldName = "Viernes"
        Me.colViernes.Name = "colViernes"
        Me.colViernes.Visible = True
        Me.colViernes.VisibleIndex = 24
        '
        'colSabado
        '
        Me.colSabado.FieldName = "Sabado"
        Me.colSabado.Name = "colSabado"
        Me.colSabado.Visible = True
        Me.colSabado.VisibleIndex = 25
        '
        'colDomingo
        '
        Me.colDomingo.FieldName = "Domingo"
        Me.colDomingo.Name = "colDomingo"
        Me.colDomingo.Visible = True
        Me.colDomingo.VisibleIndex = 26
        '
        'colHorarioEntrada
        '
        Me.colHorarioEntrada.FieldName = "HorarioEntrada"
        Me.colHorarioEntrada.Name = "colHorarioEntrada"
        Me.colHorarioEntrada.Visible = True
        Me.colHorarioEntrada.VisibleIndex = 27
        '
        'colHorarioSalida
        '
        Me.colHorarioSalida.FieldName = "HorarioSalida"
        Me.colHorarioSalida.Name = "colHorarioSalida"
        Me.colHorarioSalida.Visible = True
        Me.colHorarioSalida.VisibleIndex = 28
        '
        'colVigente
        '
        Me.colVigente.FieldName = "Vigente"
        Me.colVigente.Name = "colVigente"
        Me.colVigente.Visible = True
        Me.colVigente.VisibleIndex = 29
        '
        'AuthorizationForm
        '
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "AuthorizationForm"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "AuthorizationForm"
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents SeguridadDS As ElraDor.SeguridadDS
    Friend WithEvents SEGURIDADAutorizadosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colIDAutorizado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombres As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colApellidoPaterno As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colApellidoMaterno As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmpresa As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoAutorizado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDContrato As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCreatedBy As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCreatedTime As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAutorizadoPor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAutorizadoFecha As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaAlta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaBaja As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDSuite As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDContrato2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colVehiculo_Tipo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colVehiculo_Placa As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colVehiculo_Marca As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colVehiculo_Modelo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colVehiculo_Color As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLunes As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMartes As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMiercoles As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colJueves As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colViernes As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSabado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDomingo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colHorarioEntrada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colHorarioSalida As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colVigente As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
