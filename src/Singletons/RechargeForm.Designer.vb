Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RechargeForm
    Inherits DevExpress.XtraEditors.XtraForm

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

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.TiposPage = New DevExpress.XtraTab.XtraTabPage()
        Me.RecargasPage = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.TelcelBtn = New DevExpress.XtraEditors.PictureEdit()
        Me.IusacelBtn = New DevExpress.XtraEditors.PictureEdit()
        Me.MovistarBtn = New DevExpress.XtraEditors.PictureEdit()
        Me.UnefonBtn = New DevExpress.XtraEditors.PictureEdit()
        Me.AttBtn = New DevExpress.XtraEditors.PictureEdit()
        Me.RecargasProductosPage = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RecargarBinding = New System.Windows.Forms.BindingSource()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.RecargasNumeroTab = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Numero2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Numero1 = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.ServiciosReferenciaPage = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.ServicioRefTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.ServicioMontoTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.ServiciosPage = New DevExpress.XtraTab.XtraTabPage()
        Me.CfeLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.TelmexBtn = New DevExpress.XtraEditors.PictureEdit()
        Me.DishBtn = New DevExpress.XtraEditors.PictureEdit()
        Me.TelcelServiciosBtn = New DevExpress.XtraEditors.PictureEdit()
        Me.IzziBtn = New DevExpress.XtraEditors.PictureEdit()
        Me.TotalplayBtn = New DevExpress.XtraEditors.PictureEdit()
        Me.CablemasBtn = New DevExpress.XtraEditors.PictureEdit()
        Me.MegacableBtn = New DevExpress.XtraEditors.PictureEdit()
        Me.SkyBtn = New DevExpress.XtraEditors.PictureEdit()
        Me.MasServiciosBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.Espere1 = New System.Windows.Forms.Label()
        Me.Espere2 = New System.Windows.Forms.Label()
        Me.OtrasCompañiasBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.RecargarBinding
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.XtraTabControl1.TabPages.Add(Me.TiposPage)
        Me.TiposPage.Text = "TiposPage"
        Me.XtraTabControl1.TabPages.Add(Me.RecargasPage)
        Me.RecargasPage.Text = "RecargasPage"
        Me.XtraTabControl1.TabPages.Add(Me.RecargasProductosPage)
        Me.RecargasProductosPage.Text = "RecargasProductosPage"
        Me.XtraTabControl1.TabPages.Add(Me.RecargasNumeroTab)
        Me.RecargasNumeroTab.Text = "RecargasNumeroTab"
        Me.XtraTabControl1.TabPages.Add(Me.ServiciosReferenciaPage)
        Me.ServiciosReferenciaPage.Text = "ServiciosReferenciaPage"
        Me.XtraTabControl1.TabPages.Add(Me.ServiciosPage)
        Me.ServiciosPage.Text = "ServiciosPage"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Name = "XtraTabControl1"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Text = "SimpleButton2"
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton2.Name = "SimpleButton2"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Text = "SimpleButton1"
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton1.Name = "SimpleButton1"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Text = "SimpleButton3"
        Me.SimpleButton3.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton3.Name = "SimpleButton3"
        '
        'TelcelBtn
        '
        Me.TelcelBtn.Dock = System.Windows.Forms.DockStyle.Top
        Me.TelcelBtn.Name = "TelcelBtn"
        '
        'IusacelBtn
        '
        Me.IusacelBtn.Dock = System.Windows.Forms.DockStyle.Top
        Me.IusacelBtn.Name = "IusacelBtn"
        '
        'MovistarBtn
        '
        Me.MovistarBtn.Dock = System.Windows.Forms.DockStyle.Top
        Me.MovistarBtn.Name = "MovistarBtn"
        '
        'UnefonBtn
        '
        Me.UnefonBtn.Dock = System.Windows.Forms.DockStyle.Top
        Me.UnefonBtn.Name = "UnefonBtn"
        '
        'AttBtn
        '
        Me.AttBtn.Dock = System.Windows.Forms.DockStyle.Top
        Me.AttBtn.Name = "AttBtn"
        '
        'LabelControl7
        '
        Me.LabelControl7.Text = "LabelControl7"
        Me.LabelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl7.Name = "LabelControl7"
        '
        'PanelControl1
        '
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Name = "PanelControl1"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Text = "SimpleButton5"
        Me.SimpleButton5.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton5.Name = "SimpleButton5"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Text = "SimpleButton4"
        Me.SimpleButton4.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton4.Name = "SimpleButton4"
        '
        'LabelControl2
        '
        Me.LabelControl2.Text = "LabelControl2"
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl2.Name = "LabelControl2"
        '
        'Numero2
        '
        Me.Numero2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Numero2.Name = "Numero2"
        '
        'LabelControl1
        '
        Me.LabelControl1.Text = "LabelControl1"
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Name = "LabelControl1"
        '
        'Numero1
        '
        Me.Numero1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Numero1.Name = "Numero1"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Text = "SimpleButton7"
        Me.SimpleButton7.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton7.Name = "SimpleButton7"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Text = "SimpleButton6"
        Me.SimpleButton6.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton6.Name = "SimpleButton6"
        '
        'LabelControl3
        '
        Me.LabelControl3.Text = "LabelControl3"
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl3.Name = "LabelControl3"
        '
        'LabelControl4
        '
        Me.LabelControl4.Text = "LabelControl4"
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl4.Name = "LabelControl4"
        '
        'ServicioRefTxt
        '
        Me.ServicioRefTxt.Dock = System.Windows.Forms.DockStyle.Top
        Me.ServicioRefTxt.Name = "ServicioRefTxt"
        '
        'LabelControl5
        '
        Me.LabelControl5.Text = "LabelControl5"
        Me.LabelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl5.Name = "LabelControl5"
        '
        'ServicioMontoTxt
        '
        Me.ServicioMontoTxt.Dock = System.Windows.Forms.DockStyle.Top
        Me.ServicioMontoTxt.Name = "ServicioMontoTxt"
        '
        'LabelControl6
        '
        Me.LabelControl6.Text = "LabelControl6"
        Me.LabelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl6.Name = "LabelControl6"
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Text = "SimpleButton8"
        Me.SimpleButton8.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton8.Name = "SimpleButton8"
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Text = "SimpleButton9"
        Me.SimpleButton9.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton9.Name = "SimpleButton9"
        '
        'CfeLogo
        '
        Me.CfeLogo.Dock = System.Windows.Forms.DockStyle.Top
        Me.CfeLogo.Name = "CfeLogo"
        '
        'SimpleButton10
        '
        Me.SimpleButton10.Text = "SimpleButton10"
        Me.SimpleButton10.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton10.Name = "SimpleButton10"
        '
        'TelmexBtn
        '
        Me.TelmexBtn.Dock = System.Windows.Forms.DockStyle.Top
        Me.TelmexBtn.Name = "TelmexBtn"
        '
        'DishBtn
        '
        Me.DishBtn.Dock = System.Windows.Forms.DockStyle.Top
        Me.DishBtn.Name = "DishBtn"
        '
        'TelcelServiciosBtn
        '
        Me.TelcelServiciosBtn.Dock = System.Windows.Forms.DockStyle.Top
        Me.TelcelServiciosBtn.Name = "TelcelServiciosBtn"
        '
        'IzziBtn
        '
        Me.IzziBtn.Dock = System.Windows.Forms.DockStyle.Top
        Me.IzziBtn.Name = "IzziBtn"
        '
        'TotalplayBtn
        '
        Me.TotalplayBtn.Dock = System.Windows.Forms.DockStyle.Top
        Me.TotalplayBtn.Name = "TotalplayBtn"
        '
        'CablemasBtn
        '
        Me.CablemasBtn.Dock = System.Windows.Forms.DockStyle.Top
        Me.CablemasBtn.Name = "CablemasBtn"
        '
        'MegacableBtn
        '
        Me.MegacableBtn.Dock = System.Windows.Forms.DockStyle.Top
        Me.MegacableBtn.Name = "MegacableBtn"
        '
        'SkyBtn
        '
        Me.SkyBtn.Dock = System.Windows.Forms.DockStyle.Top
        Me.SkyBtn.Name = "SkyBtn"
        '
        'MasServiciosBtn
        '
        Me.MasServiciosBtn.Text = "MasServiciosBtn"
        Me.MasServiciosBtn.Dock = System.Windows.Forms.DockStyle.Top
        Me.MasServiciosBtn.Name = "MasServiciosBtn"
        '
        'Espere1
        '
        Me.Espere1.Text = "Espere1"
        Me.Espere1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Espere1.Name = "Espere1"
        '
        'Espere2
        '
        Me.Espere2.Text = "Espere2"
        Me.Espere2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Espere2.Name = "Espere2"
        '
        'OtrasCompañiasBtn
        '
        Me.OtrasCompañiasBtn.Text = "OtrasCompañiasBtn"
        Me.OtrasCompañiasBtn.Dock = System.Windows.Forms.DockStyle.Top
        Me.OtrasCompañiasBtn.Name = "OtrasCompañiasBtn"
        Me.RecargasPage.Controls.Add(Me.SimpleButton2)
        Me.RecargasPage.Controls.Add(Me.SimpleButton1)
        Me.RecargasPage.Controls.Add(Me.SimpleButton3)
        Me.RecargasPage.Controls.Add(Me.TelcelBtn)
        Me.RecargasPage.Controls.Add(Me.IusacelBtn)
        Me.RecargasPage.Controls.Add(Me.MovistarBtn)
        Me.RecargasPage.Controls.Add(Me.UnefonBtn)
        Me.RecargasPage.Controls.Add(Me.AttBtn)
        Me.RecargasProductosPage.Controls.Add(Me.GridControl1)
        Me.RecargasProductosPage.Controls.Add(Me.LabelControl7)
        Me.RecargasProductosPage.Controls.Add(Me.PanelControl1)
        Me.RecargasProductosPage.Controls.Add(Me.SimpleButton5)
        Me.RecargasProductosPage.Controls.Add(Me.SimpleButton4)
        Me.RecargasNumeroTab.Controls.Add(Me.LabelControl2)
        Me.RecargasNumeroTab.Controls.Add(Me.Numero2)
        Me.RecargasNumeroTab.Controls.Add(Me.LabelControl1)
        Me.RecargasNumeroTab.Controls.Add(Me.Numero1)
        Me.RecargasNumeroTab.Controls.Add(Me.SimpleButton7)
        Me.RecargasNumeroTab.Controls.Add(Me.SimpleButton6)
        Me.RecargasNumeroTab.Controls.Add(Me.LabelControl3)
        Me.ServiciosReferenciaPage.Controls.Add(Me.LabelControl4)
        Me.ServiciosReferenciaPage.Controls.Add(Me.ServicioRefTxt)
        Me.ServiciosReferenciaPage.Controls.Add(Me.LabelControl5)
        Me.ServiciosReferenciaPage.Controls.Add(Me.ServicioMontoTxt)
        Me.ServiciosReferenciaPage.Controls.Add(Me.LabelControl6)
        Me.ServiciosReferenciaPage.Controls.Add(Me.SimpleButton8)
        Me.ServiciosReferenciaPage.Controls.Add(Me.SimpleButton9)
        Me.ServiciosPage.Controls.Add(Me.CfeLogo)
        Me.ServiciosPage.Controls.Add(Me.SimpleButton10)
        Me.ServiciosPage.Controls.Add(Me.TelmexBtn)
        Me.ServiciosPage.Controls.Add(Me.DishBtn)
        Me.ServiciosPage.Controls.Add(Me.TelcelServiciosBtn)
        Me.ServiciosPage.Controls.Add(Me.IzziBtn)
        Me.ServiciosPage.Controls.Add(Me.TotalplayBtn)
        Me.ServiciosPage.Controls.Add(Me.CablemasBtn)
        Me.ServiciosPage.Controls.Add(Me.MegacableBtn)
        Me.ServiciosPage.Controls.Add(Me.SkyBtn)
        Me.ServiciosPage.Controls.Add(Me.MasServiciosBtn)
        Me.ServiciosPage.Controls.Add(Me.Espere1)
        Me.ServiciosPage.Controls.Add(Me.Espere2)
        Me.ServiciosPage.Controls.Add(Me.OtrasCompañiasBtn)
        '
        'RechargeForm
        '
        Me.ClientSize = New System.Drawing.Size(1200, 720)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Name = "RechargeForm"
        Me.Text = "RechargeForm"
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents TiposPage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents RecargasPage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TelcelBtn As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents IusacelBtn As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents MovistarBtn As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents UnefonBtn As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents AttBtn As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents RecargasProductosPage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RecargarBinding As System.Windows.Forms.BindingSource
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RecargasNumeroTab As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Numero2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Numero1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ServiciosReferenciaPage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ServicioRefTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ServicioMontoTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ServiciosPage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents CfeLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents SimpleButton10 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TelmexBtn As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents DishBtn As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents TelcelServiciosBtn As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents IzziBtn As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents TotalplayBtn As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents CablemasBtn As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents MegacableBtn As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents SkyBtn As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents MasServiciosBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Espere1 As System.Windows.Forms.Label
    Friend WithEvents Espere2 As System.Windows.Forms.Label
    Friend WithEvents OtrasCompañiasBtn As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
