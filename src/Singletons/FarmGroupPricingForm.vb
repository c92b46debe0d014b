Namespace Singletons
Public NotInheritable Class FarmGroupPricingForm
    ''' <summary>
    ''' Events are wired here with AddHandler rather than Handles clauses, so adding another
    ''' AddHandler for the same event elsewhere would make its handler run twice.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Handlers are attached after InitializeComponent, since the controls are created there
        ' and would still be Nothing before it.
        AddHandler Load, AddressOf FarmGroupPricingForm_Load
        AddHandler RibbonControl.Click, AddressOf RibbonControl_Click
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
    End Sub
    ''' <summary>
    ''' Stays 0 unless the caller sets it.
    ''' </summary>
    Public Property IDGrupo As Integer
    ''' <summary>
    ''' The default is fetched from SecondaryResource for each new form, before the constructor body
    ''' runs; a caller can overwrite it afterwards.
    ''' </summary>
    Public Property Origen As String = SecondaryResource.GetString2(1916196)

    ''' <summary>
    ''' Load fires once, just before the form first appears, so the table load runs after any
    ''' property values the caller assigned before showing it.
    ''' </summary>
    Private Sub FarmGroupPricingForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        CargarTablas(Me, DSFarm.FARM_Grupos)
    End Sub

    Private Sub RibbonControl_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' The ribbon button handlers receive the DevExpress ItemClickEventArgs, whose Item identifies
    ''' which button raised the click.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
