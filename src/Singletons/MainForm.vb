Namespace Singletons
Partial Public Class MainForm

    ''' <summary>
    ''' InitializeComponent creates every control, so it must run before any AddHandler, or the
    ''' handlers would be attached to Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Handlers are attached in the constructor, before the form is shown, so Load and the
        ' first PageAdded are not missed.
        AddHandler Load, AddressOf MainForm_Load
        ' PageAdded is raised once for each page the tabbed MDI manager adds, so the handler runs
        ' again for every child form opened after startup, not only the first.
        AddHandler XtraTabbedMdiManager1.PageAdded, AddressOf XtraTabbedMdiManager1_PageAdded
        ' DoWork runs on a pool thread and must not touch controls. RunWorkerCompleted runs back
        ' on the UI thread when the worker is started from it.
        AddHandler CargaAsync.DoWork, AddressOf CargaAsync_DoWork
        ' RunWorkerCompleted is raised once per RunWorkerAsync call, and calling RunWorkerAsync
        ' again while the worker is still busy throws InvalidOperationException.
        AddHandler CargaAsync.RunWorkerCompleted, AddressOf CargaAsync_RunWorkerCompleted
        ' Each ItemClick subscription is made only here with AddHandler, so adding it again
        ' elsewhere would make that handler run twice per click.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
        AddHandler BarButtonItem14.ItemClick, AddressOf BarButtonItem14_ItemClick
        AddHandler BarButtonItem15.ItemClick, AddressOf BarButtonItem15_ItemClick
        AddHandler BarButtonItem16.ItemClick, AddressOf BarButtonItem16_ItemClick
        AddHandler BarButtonItem17.ItemClick, AddressOf BarButtonItem17_ItemClick
        AddHandler BarButtonItem18.ItemClick, AddressOf BarButtonItem18_ItemClick
        AddHandler BarButtonItem19.ItemClick, AddressOf BarButtonItem19_ItemClick
        AddHandler BarButtonItem20.ItemClick, AddressOf BarButtonItem20_ItemClick
        ' Gallery clicks go through GalleryItemClick rather than ItemClick, so this item needs its
        ' own subscription.
        AddHandler RibbonGalleryBarItem1.GalleryItemClick, AddressOf RibbonGalleryBarItem1_GalleryItemClick
    End Sub

    ''' <summary>
    ''' Load fires once, just before the form is first shown.
    ''' </summary>
    Private Sub MainForm_Load(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' The handler declares plain EventArgs, which Visual Basic accepts through relaxed delegate
    ''' conversion, so the page-specific data in the real argument type is not reachable without a
    ''' cast.
    ''' </summary>
    Private Sub XtraTabbedMdiManager1_PageAdded(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Whatever is placed in e.Result here is what RunWorkerCompleted reads as e.Result, and an
    ''' exception thrown here is caught by the worker and handed over as e.Error instead of ending
    ''' the process.
    ''' </summary>
    Private Sub CargaAsync_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
    End Sub

    ''' <summary>
    ''' Reading e.Result when e.Error is set throws, so e.Error and e.Cancelled have to be checked
    ''' first.
    ''' </summary>
    Private Sub CargaAsync_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs)
    End Sub

    ''' <summary>
    ''' e.Item is the bar item that was clicked, and sender is the bar manager that raised the
    ''' event.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem11_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem12_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem14_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem15_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem16_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem17_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem18_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem19_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem20_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' As with PageAdded, declaring EventArgs instead of the gallery's own argument type means the
    ''' clicked gallery item can only be reached by casting e.
    ''' </summary>
    Private Sub RibbonGalleryBarItem1_GalleryItemClick(sender As Object, e As EventArgs)
    End Sub

End Class
End Namespace
