Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingsForm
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

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.ComboBoxEdit1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.ComboBoxEdit2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.ComboBoxEdit3 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SpinEdit2 = New DevExpress.XtraEditors.SpinEdit()
        Me.SpinEdit1 = New DevExpress.XtraEditors.SpinEdit()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.ComboBoxEdit4 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl4 = New DevExpress.XtraLayout.LayoutControl()
        Me.ComboBoxEdit5 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup7 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl5 = New DevExpress.XtraLayout.LayoutControl()
        Me.ComboBoxEdit6 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup8 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup9 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage()
        Me.NumSucActualTx = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.Skin_Color2 = New DevExpress.XtraEditors.ColorPickEdit()
        Me.Skin_Color1 = New DevExpress.XtraEditors.ColorPickEdit()
        Me.Skin_Colorear = New DevExpress.XtraEditors.CheckEdit()
        Me.Skin_touch = New DevExpress.XtraEditors.SpinEdit()
        Me.LayoutControl6 = New DevExpress.XtraLayout.LayoutControl()
        Me.LayoutControlGroup10 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.VentasDiasRegistros = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup11 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.XtraTabPage8 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl7 = New DevExpress.XtraLayout.LayoutControl()
        Me.RH_Reloj_Modelo = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.RH_Reloj_Activo = New DevExpress.XtraEditors.CheckEdit()
        Me.RH_Reloj_IP = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup12 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.RH_Reloj_RFC = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.SincronizarMinutos = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup13 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.NominaFormatoRecibo = New DevExpress.XtraEditors.CheckEdit()
        Me.LayoutControlGroup14 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.Status = New DevExpress.XtraBars.BarStaticItem()
        Me.CompatbilidadCombo = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup15 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup16 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ButtonEdit1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.LayoutControlGroup17 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.XtraTabPage9 = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Bascula_Baund = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Bascula_Puerto = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Bascula_Bits = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Bascula_check01 = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.Bascula_Marca = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.MonederoCombo = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup18 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl8 = New DevExpress.XtraLayout.LayoutControl()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem24 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup19 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem25 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem26 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem27 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup20 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.XtraTabPage10 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl9 = New DevExpress.XtraLayout.LayoutControl()
        Me.EVO_TimeoutTxt = New DevExpress.XtraEditors.TextEdit()
        Me.EVO_Puerto = New DevExpress.XtraEditors.TextEdit()
        Me.EVO_Host = New DevExpress.XtraEditors.TextEdit()
        Me.EVO_ContraseñaTxt = New DevExpress.XtraEditors.TextEdit()
        Me.EVO_UsuarioTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup21 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem28 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem29 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem30 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem31 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem33 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EVO_Conf_SocketPort = New DevExpress.XtraEditors.TextEdit()
        Me.EVO_Conf_SocketIP = New DevExpress.XtraEditors.TextEdit()
        Me.EVO_Conf_TerminalDolares = New DevExpress.XtraEditors.TextEdit()
        Me.EVO_Conf_TerminalPesos = New DevExpress.XtraEditors.TextEdit()
        Me.EVO_Conf_NegocioDolares = New DevExpress.XtraEditors.TextEdit()
        Me.EVO_Conf_NegocioPesos = New DevExpress.XtraEditors.TextEdit()
        Me.EVO_Conf_Llave = New DevExpress.XtraEditors.TextEdit()
        Me.EVO_Conf_Timeout = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup22 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup23 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem34 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem35 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem36 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem37 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem38 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem39 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem40 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem41 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EVO_Conf_HttpPort = New DevExpress.XtraEditors.TextEdit()
        Me.EVO_Conf_HttpAddres = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem42 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem43 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EVO_Conf_PuertoCOM = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem44 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.EVO_Conf_Puerto = New DevExpress.XtraEditors.TextEdit()
        Me.EVO_Conf_Host = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem32 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem45 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.ChecarConexionCheck = New DevExpress.XtraEditors.CheckEdit()
        Me.LayoutControlItem46 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Bascula_TipoRead = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Bascular_String = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.IdiomaCombo = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup24 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem47 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SuspendLayout()
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'Status
        '
        Me.Status.Caption = "Status"
        Me.Status.Name = "Status"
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
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem3, Me.BarButtonItem4, Me.Status, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem5, Me.BarButtonItem6})
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl1.Pages.Add(Me.RibbonPage2)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.Status)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.Root
        '
        'Root
        '
        Me.Root.Name = "Root"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage1)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage2)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage3)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage4)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage5)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage6)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage7)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage8)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage9)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage10)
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
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Text = "XtraTabPage2"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Text = "XtraTabPage3"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Text = "XtraTabPage4"
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Text = "XtraTabPage5"
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Text = "XtraTabPage6"
        '
        'XtraTabPage7
        '
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.Text = "XtraTabPage7"
        '
        'XtraTabPage8
        '
        Me.XtraTabPage8.Name = "XtraTabPage8"
        Me.XtraTabPage8.Text = "XtraTabPage8"
        '
        'XtraTabPage9
        '
        Me.XtraTabPage9.Name = "XtraTabPage9"
        Me.XtraTabPage9.Text = "XtraTabPage9"
        '
        'XtraTabPage10
        '
        Me.XtraTabPage10.Name = "XtraTabPage10"
        Me.XtraTabPage10.Text = "XtraTabPage10"
        '
        'ComboBoxEdit1
        '
        Me.ComboBoxEdit1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ComboBoxEdit1.Name = "ComboBoxEdit1"
        '
        'ComboBoxEdit2
        '
        Me.ComboBoxEdit2.Dock = System.Windows.Forms.DockStyle.Top
        Me.ComboBoxEdit2.Name = "ComboBoxEdit2"
        '
        'ComboBoxEdit3
        '
        Me.ComboBoxEdit3.Dock = System.Windows.Forms.DockStyle.Top
        Me.ComboBoxEdit3.Name = "ComboBoxEdit3"
        '
        'TextEdit1
        '
        Me.TextEdit1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextEdit1.Name = "TextEdit1"
        '
        'SpinEdit2
        '
        Me.SpinEdit2.Dock = System.Windows.Forms.DockStyle.Top
        Me.SpinEdit2.Name = "SpinEdit2"
        '
        'SpinEdit1
        '
        Me.SpinEdit1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SpinEdit1.Name = "SpinEdit1"
        '
        'ComboBoxEdit4
        '
        Me.ComboBoxEdit4.Dock = System.Windows.Forms.DockStyle.Top
        Me.ComboBoxEdit4.Name = "ComboBoxEdit4"
        '
        'ComboBoxEdit5
        '
        Me.ComboBoxEdit5.Dock = System.Windows.Forms.DockStyle.Top
        Me.ComboBoxEdit5.Name = "ComboBoxEdit5"
        '
        'ComboBoxEdit6
        '
        Me.ComboBoxEdit6.Dock = System.Windows.Forms.DockStyle.Top
        Me.ComboBoxEdit6.Name = "ComboBoxEdit6"
        '
        'NumSucActualTx
        '
        Me.NumSucActualTx.Dock = System.Windows.Forms.DockStyle.Top
        Me.NumSucActualTx.Name = "NumSucActualTx"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Text = "SimpleButton1"
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton1.Name = "SimpleButton1"
        '
        'Skin_Color2
        '
        Me.Skin_Color2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Skin_Color2.Name = "Skin_Color2"
        '
        'Skin_Color1
        '
        Me.Skin_Color1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Skin_Color1.Name = "Skin_Color1"
        '
        'Skin_Colorear
        '
        Me.Skin_Colorear.Text = "Skin_Colorear"
        Me.Skin_Colorear.Dock = System.Windows.Forms.DockStyle.Top
        Me.Skin_Colorear.Name = "Skin_Colorear"
        '
        'Skin_touch
        '
        Me.Skin_touch.Dock = System.Windows.Forms.DockStyle.Top
        Me.Skin_touch.Name = "Skin_touch"
        '
        'VentasDiasRegistros
        '
        Me.VentasDiasRegistros.Dock = System.Windows.Forms.DockStyle.Top
        Me.VentasDiasRegistros.Name = "VentasDiasRegistros"
        '
        'RH_Reloj_Modelo
        '
        Me.RH_Reloj_Modelo.Dock = System.Windows.Forms.DockStyle.Top
        Me.RH_Reloj_Modelo.Name = "RH_Reloj_Modelo"
        '
        'RH_Reloj_Activo
        '
        Me.RH_Reloj_Activo.Text = "RH_Reloj_Activo"
        Me.RH_Reloj_Activo.Dock = System.Windows.Forms.DockStyle.Top
        Me.RH_Reloj_Activo.Name = "RH_Reloj_Activo"
        '
        'RH_Reloj_IP
        '
        Me.RH_Reloj_IP.Dock = System.Windows.Forms.DockStyle.Top
        Me.RH_Reloj_IP.Name = "RH_Reloj_IP"
        '
        'RH_Reloj_RFC
        '
        Me.RH_Reloj_RFC.Dock = System.Windows.Forms.DockStyle.Top
        Me.RH_Reloj_RFC.Name = "RH_Reloj_RFC"
        '
        'SincronizarMinutos
        '
        Me.SincronizarMinutos.Dock = System.Windows.Forms.DockStyle.Top
        Me.SincronizarMinutos.Name = "SincronizarMinutos"
        '
        'NominaFormatoRecibo
        '
        Me.NominaFormatoRecibo.Text = "NominaFormatoRecibo"
        Me.NominaFormatoRecibo.Dock = System.Windows.Forms.DockStyle.Top
        Me.NominaFormatoRecibo.Name = "NominaFormatoRecibo"
        '
        'CompatbilidadCombo
        '
        Me.CompatbilidadCombo.Dock = System.Windows.Forms.DockStyle.Top
        Me.CompatbilidadCombo.Name = "CompatbilidadCombo"
        '
        'ButtonEdit1
        '
        Me.ButtonEdit1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonEdit1.Name = "ButtonEdit1"
        '
        'LabelControl6
        '
        Me.LabelControl6.Text = "LabelControl6"
        Me.LabelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl6.Name = "LabelControl6"
        '
        'LabelControl5
        '
        Me.LabelControl5.Text = "LabelControl5"
        Me.LabelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl5.Name = "LabelControl5"
        '
        'Bascula_Baund
        '
        Me.Bascula_Baund.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bascula_Baund.Name = "Bascula_Baund"
        '
        'Bascula_Puerto
        '
        Me.Bascula_Puerto.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bascula_Puerto.Name = "Bascula_Puerto"
        '
        'LabelControl7
        '
        Me.LabelControl7.Text = "LabelControl7"
        Me.LabelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl7.Name = "LabelControl7"
        '
        'Bascula_Bits
        '
        Me.Bascula_Bits.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bascula_Bits.Name = "Bascula_Bits"
        '
        'Bascula_check01
        '
        Me.Bascula_check01.Text = "Bascula_check01"
        Me.Bascula_check01.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bascula_check01.Name = "Bascula_check01"
        '
        'LabelControl8
        '
        Me.LabelControl8.Text = "LabelControl8"
        Me.LabelControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl8.Name = "LabelControl8"
        '
        'Bascula_Marca
        '
        Me.Bascula_Marca.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bascula_Marca.Name = "Bascula_Marca"
        '
        'MonederoCombo
        '
        Me.MonederoCombo.Dock = System.Windows.Forms.DockStyle.Top
        Me.MonederoCombo.Name = "MonederoCombo"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Text = "SimpleButton2"
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton2.Name = "SimpleButton2"
        '
        'EVO_TimeoutTxt
        '
        Me.EVO_TimeoutTxt.Dock = System.Windows.Forms.DockStyle.Top
        Me.EVO_TimeoutTxt.Name = "EVO_TimeoutTxt"
        '
        'EVO_Puerto
        '
        Me.EVO_Puerto.Dock = System.Windows.Forms.DockStyle.Top
        Me.EVO_Puerto.Name = "EVO_Puerto"
        '
        'EVO_Host
        '
        Me.EVO_Host.Dock = System.Windows.Forms.DockStyle.Top
        Me.EVO_Host.Name = "EVO_Host"
        '
        'EVO_ContraseñaTxt
        '
        Me.EVO_ContraseñaTxt.Dock = System.Windows.Forms.DockStyle.Top
        Me.EVO_ContraseñaTxt.Name = "EVO_ContraseñaTxt"
        '
        'EVO_UsuarioTxt
        '
        Me.EVO_UsuarioTxt.Dock = System.Windows.Forms.DockStyle.Top
        Me.EVO_UsuarioTxt.Name = "EVO_UsuarioTxt"
        '
        'EVO_Conf_SocketPort
        '
        Me.EVO_Conf_SocketPort.Dock = System.Windows.Forms.DockStyle.Top
        Me.EVO_Conf_SocketPort.Name = "EVO_Conf_SocketPort"
        '
        'EVO_Conf_SocketIP
        '
        Me.EVO_Conf_SocketIP.Dock = System.Windows.Forms.DockStyle.Top
        Me.EVO_Conf_SocketIP.Name = "EVO_Conf_SocketIP"
        '
        'EVO_Conf_TerminalDolares
        '
        Me.EVO_Conf_TerminalDolares.Dock = System.Windows.Forms.DockStyle.Top
        Me.EVO_Conf_TerminalDolares.Name = "EVO_Conf_TerminalDolares"
        '
        'EVO_Conf_TerminalPesos
        '
        Me.EVO_Conf_TerminalPesos.Dock = System.Windows.Forms.DockStyle.Top
        Me.EVO_Conf_TerminalPesos.Name = "EVO_Conf_TerminalPesos"
        '
        'EVO_Conf_NegocioDolares
        '
        Me.EVO_Conf_NegocioDolares.Dock = System.Windows.Forms.DockStyle.Top
        Me.EVO_Conf_NegocioDolares.Name = "EVO_Conf_NegocioDolares"
        '
        'EVO_Conf_NegocioPesos
        '
        Me.EVO_Conf_NegocioPesos.Dock = System.Windows.Forms.DockStyle.Top
        Me.EVO_Conf_NegocioPesos.Name = "EVO_Conf_NegocioPesos"
        '
        'EVO_Conf_Llave
        '
        Me.EVO_Conf_Llave.Dock = System.Windows.Forms.DockStyle.Top
        Me.EVO_Conf_Llave.Name = "EVO_Conf_Llave"
        '
        'EVO_Conf_Timeout
        '
        Me.EVO_Conf_Timeout.Dock = System.Windows.Forms.DockStyle.Top
        Me.EVO_Conf_Timeout.Name = "EVO_Conf_Timeout"
        '
        'EVO_Conf_HttpPort
        '
        Me.EVO_Conf_HttpPort.Dock = System.Windows.Forms.DockStyle.Top
        Me.EVO_Conf_HttpPort.Name = "EVO_Conf_HttpPort"
        '
        'EVO_Conf_HttpAddres
        '
        Me.EVO_Conf_HttpAddres.Dock = System.Windows.Forms.DockStyle.Top
        Me.EVO_Conf_HttpAddres.Name = "EVO_Conf_HttpAddres"
        '
        'EVO_Conf_PuertoCOM
        '
        Me.EVO_Conf_PuertoCOM.Dock = System.Windows.Forms.DockStyle.Top
        Me.EVO_Conf_PuertoCOM.Name = "EVO_Conf_PuertoCOM"
        '
        'EVO_Conf_Puerto
        '
        Me.EVO_Conf_Puerto.Dock = System.Windows.Forms.DockStyle.Top
        Me.EVO_Conf_Puerto.Name = "EVO_Conf_Puerto"
        '
        'EVO_Conf_Host
        '
        Me.EVO_Conf_Host.Dock = System.Windows.Forms.DockStyle.Top
        Me.EVO_Conf_Host.Name = "EVO_Conf_Host"
        '
        'ChecarConexionCheck
        '
        Me.ChecarConexionCheck.Text = "ChecarConexionCheck"
        Me.ChecarConexionCheck.Dock = System.Windows.Forms.DockStyle.Top
        Me.ChecarConexionCheck.Name = "ChecarConexionCheck"
        '
        'MemoEdit1
        '
        Me.MemoEdit1.Dock = System.Windows.Forms.DockStyle.Top
        Me.MemoEdit1.Name = "MemoEdit1"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Text = "SimpleButton3"
        Me.SimpleButton3.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton3.Name = "SimpleButton3"
        '
        'LabelControl1
        '
        Me.LabelControl1.Text = "LabelControl1"
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Name = "LabelControl1"
        '
        'Bascula_TipoRead
        '
        Me.Bascula_TipoRead.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bascula_TipoRead.Name = "Bascula_TipoRead"
        '
        'LabelControl2
        '
        Me.LabelControl2.Text = "LabelControl2"
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl2.Name = "LabelControl2"
        '
        'Bascular_String
        '
        Me.Bascular_String.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bascular_String.Name = "Bascular_String"
        '
        'IdiomaCombo
        '
        Me.IdiomaCombo.Dock = System.Windows.Forms.DockStyle.Top
        Me.IdiomaCombo.Name = "IdiomaCombo"
        Me.XtraTabPage1.Controls.Add(Me.LayoutControl1)
        Me.XtraTabPage2.Controls.Add(Me.LayoutControl2)
        Me.XtraTabPage3.Controls.Add(Me.LayoutControl3)
        Me.XtraTabPage4.Controls.Add(Me.LayoutControl4)
        Me.XtraTabPage5.Controls.Add(Me.LayoutControl5)
        Me.XtraTabPage6.Controls.Add(Me.LayoutControl6)
        Me.XtraTabPage7.Controls.Add(Me.LayoutControl7)
        Me.XtraTabPage8.Controls.Add(Me.LayoutControl8)
        Me.XtraTabPage9.Controls.Add(Me.LayoutControl9)
        '
        'SettingsForm
        '
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.IdiomaCombo)
        Me.Controls.Add(Me.Bascular_String)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.Bascula_TipoRead)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.MemoEdit1)
        Me.Controls.Add(Me.ChecarConexionCheck)
        Me.Controls.Add(Me.EVO_Conf_Host)
        Me.Controls.Add(Me.EVO_Conf_Puerto)
        Me.Controls.Add(Me.EVO_Conf_PuertoCOM)
        Me.Controls.Add(Me.EVO_Conf_HttpAddres)
        Me.Controls.Add(Me.EVO_Conf_HttpPort)
        Me.Controls.Add(Me.EVO_Conf_Timeout)
        Me.Controls.Add(Me.EVO_Conf_Llave)
        Me.Controls.Add(Me.EVO_Conf_NegocioPesos)
        Me.Controls.Add(Me.EVO_Conf_NegocioDolares)
        Me.Controls.Add(Me.EVO_Conf_TerminalPesos)
        Me.Controls.Add(Me.EVO_Conf_TerminalDolares)
        Me.Controls.Add(Me.EVO_Conf_SocketIP)
        Me.Controls.Add(Me.EVO_Conf_SocketPort)
        Me.Controls.Add(Me.EVO_UsuarioTxt)
        Me.Controls.Add(Me.EVO_ContraseñaTxt)
        Me.Controls.Add(Me.EVO_Host)
        Me.Controls.Add(Me.EVO_Puerto)
        Me.Controls.Add(Me.EVO_TimeoutTxt)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.MonederoCombo)
        Me.Controls.Add(Me.Bascula_Marca)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.Bascula_check01)
        Me.Controls.Add(Me.Bascula_Bits)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.Bascula_Puerto)
        Me.Controls.Add(Me.Bascula_Baund)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.ButtonEdit1)
        Me.Controls.Add(Me.CompatbilidadCombo)
        Me.Controls.Add(Me.NominaFormatoRecibo)
        Me.Controls.Add(Me.SincronizarMinutos)
        Me.Controls.Add(Me.RH_Reloj_RFC)
        Me.Controls.Add(Me.RH_Reloj_IP)
        Me.Controls.Add(Me.RH_Reloj_Activo)
        Me.Controls.Add(Me.RH_Reloj_Modelo)
        Me.Controls.Add(Me.VentasDiasRegistros)
        Me.Controls.Add(Me.Skin_touch)
        Me.Controls.Add(Me.Skin_Colorear)
        Me.Controls.Add(Me.Skin_Color1)
        Me.Controls.Add(Me.Skin_Color2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.NumSucActualTx)
        Me.Controls.Add(Me.ComboBoxEdit6)
        Me.Controls.Add(Me.ComboBoxEdit5)
        Me.Controls.Add(Me.ComboBoxEdit4)
        Me.Controls.Add(Me.SpinEdit1)
        Me.Controls.Add(Me.SpinEdit2)
        Me.Controls.Add(Me.TextEdit1)
        Me.Controls.Add(Me.ComboBoxEdit3)
        Me.Controls.Add(Me.ComboBoxEdit2)
        Me.Controls.Add(Me.ComboBoxEdit1)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.StandaloneBarDockControl1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "SettingsForm"
        Me.Ribbon = Me.RibbonControl1
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "SettingsForm"
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ComboBoxEdit1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents ComboBoxEdit2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents ComboBoxEdit3 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SpinEdit2 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEdit1 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl3 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents ComboBoxEdit4 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl4 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents ComboBoxEdit5 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents XtraTabPage6 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl5 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents ComboBoxEdit6 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlGroup8 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup9 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents XtraTabPage7 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents NumSucActualTx As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Skin_Color2 As DevExpress.XtraEditors.ColorPickEdit
    Friend WithEvents Skin_Color1 As DevExpress.XtraEditors.ColorPickEdit
    Friend WithEvents Skin_Colorear As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Skin_touch As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LayoutControl6 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup10 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents VentasDiasRegistros As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup11 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents XtraTabPage8 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl7 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents RH_Reloj_Modelo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents RH_Reloj_Activo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RH_Reloj_IP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup12 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents RH_Reloj_RFC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents SincronizarMinutos As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup13 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents NominaFormatoRecibo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlGroup14 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Status As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents CompatbilidadCombo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlGroup15 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup16 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem20 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ButtonEdit1 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LayoutControlGroup17 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem21 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents XtraTabPage9 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Bascula_Baund As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Bascula_Puerto As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Bascula_Bits As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Bascula_check01 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Bascula_Marca As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents MonederoCombo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlGroup18 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem22 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControl8 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem24 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup19 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem25 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem26 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem27 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup20 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents XtraTabPage10 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl9 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents EVO_TimeoutTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EVO_Puerto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EVO_Host As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EVO_ContraseñaTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EVO_UsuarioTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup21 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem28 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem29 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem30 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem31 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem33 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EVO_Conf_SocketPort As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EVO_Conf_SocketIP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EVO_Conf_TerminalDolares As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EVO_Conf_TerminalPesos As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EVO_Conf_NegocioDolares As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EVO_Conf_NegocioPesos As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EVO_Conf_Llave As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EVO_Conf_Timeout As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup22 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup23 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem34 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem35 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem36 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem37 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem38 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem39 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem40 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem41 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EVO_Conf_HttpPort As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EVO_Conf_HttpAddres As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem42 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem43 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EVO_Conf_PuertoCOM As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem44 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents EVO_Conf_Puerto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EVO_Conf_Host As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem32 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem45 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ChecarConexionCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem46 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Bascula_TipoRead As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Bascular_String As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents IdiomaCombo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlGroup24 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem47 As DevExpress.XtraLayout.LayoutControlItem
End Class
End Namespace
