Imports System.Reflection

' The menu job: a module tile of MainMenuForm opens RibbonMainForm2 with its Area; its SystemMenuForm
' shows that Area's rows of SystemMenu.xml as tiles, and a tile opens the screen its FormName names.
Public Class MenuTests

    ''' <summary>
    ''' Calls a non-public instance method by name. GetMethod returns Nothing for an unknown name,
    ''' so a misspelt handler name fails with NullReferenceException.
    ''' </summary>
    Private Shared Sub Invoke(target As Object, name As String, ParamArray args As Object())
        target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, args)
    End Sub

    ''' <summary>
    ''' Finds the row handle of the first tile whose FormName matches and passes it to the view's
    ''' ItemClick handler. It then returns the MDI children of the menu's parent, which is where an
    ''' opened screen lands. First throws InvalidOperationException when no tile matches.
    ''' </summary>
    Private Shared Function ClickTile(menu As Singletons.SystemMenuForm, formName As String) As Form()
        Dim view = menu.TileView1
        Dim handle = Enumerable.Range(0, view.RowCount).First(Function(i) CType(view.GetDataRow(i), ElraDor.EJECUVITO_DS.SystemMenuRow).FormName = formName)
        Invoke(menu, "TileView1_ItemClick", view, New DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs(New DevExpress.XtraGrid.Views.Tile.TileViewItem(handle)))
        Return menu.MdiParent.MdiChildren
    End Function

    <Fact>
    Public Sub ModuleTileOpensItsMenuAndATileOpensItsScreen()
        Dim start As New Singletons.MainMenuForm()
        ' Calling the tile handler directly opens the module window without MainMenuForm ever
        ' being shown. Exactly one RibbonMainForm2 must be open afterwards, or Single throws.
        Invoke(start, "ContabilidadBtn_ItemClick", start.ContabilidadBtn, Nothing)
        Dim modulo = Application.OpenForms.OfType(Of Singletons.RibbonMainForm2)().Single()
        Try
            ' Singletons.Principal must point to the module window that was just opened, and its
            ' Area must be the module of the tile that was clicked.
            Assert.Same(modulo, Singletons.Principal)
            Assert.Equal("Contabilidad", modulo.Area)
            Dim menu = modulo.MdiChildren.OfType(Of Singletons.SystemMenuForm)().Single()
            Dim rows = Enumerable.Range(0, menu.TileView1.RowCount).Select(Function(i) CType(menu.TileView1.GetDataRow(i), ElraDor.EJECUVITO_DS.SystemMenuRow)).ToList()
            ' The menu lists the rows of its own Area together with the General rows. Their
            ' distinct module names, sorted, must be exactly Contabilidad and General.
            Assert.Equal({"Contabilidad", "General"}, rows.Select(Function(r) r.ModuleName).Distinct().OrderBy(Function(a) a).ToArray())
            Assert.Contains(ClickTile(menu, "AboutForm2"), Function(f) TypeOf f Is Singletons.AboutForm2)
        Finally
            ' Closing both windows in Finally keeps a failed assert from leaving a RibbonMainForm2
            ' open, which would make the next test's Single throw.
            modulo.Close()
            start.Close()
        End Try
    End Sub

    ' A report's row shows the report's preview window instead of an MDI screen.
    <Fact>
    Public Sub ReportRowShowsItsPreview()
        Dim start As New Singletons.MainMenuForm()
        Invoke(start, "ContabilidadBtn_ItemClick", start.ContabilidadBtn, Nothing)
        Dim modulo = Application.OpenForms.OfType(Of Singletons.RibbonMainForm2)().Single()
        Try
            Dim menu = modulo.MdiChildren.OfType(Of Singletons.SystemMenuForm)().Single()
            Dim before = Application.OpenForms.Cast(Of Form)().ToList()
            ClickTile(menu, "ListingReport")
            ' The preview is the one form that the click opened and that was not already open;
            ' Single fails if the click opened no form or more than one.
            Dim preview = Application.OpenForms.Cast(Of Form)().Except(before).Single()
            Assert.IsType(Of DataGridView)(preview.Controls(0))
            preview.Close()
        Finally
            modulo.Close()
            start.Close()
        End Try
    End Sub

    ' The fixed-assets tile lists CustodyForm, the screen of the fixed-assets DataSet.
    <Fact>
    Public Sub FixedAssetsTileListsCustodyForm()
        Dim start As New Singletons.MainMenuForm()
        Invoke(start, "ActivosFijosBtn_ItemClick", start.ActivosFijosBtn, Nothing)
        Dim modulo = Application.OpenForms.OfType(Of Singletons.RibbonMainForm2)().Single()
        Try
            Dim menu = modulo.MdiChildren.OfType(Of Singletons.SystemMenuForm)().Single()
            ' The test only checks that CustodyForm is listed among the tiles; nothing is clicked.
            Assert.Contains(Enumerable.Range(0, menu.TileView1.RowCount), Function(i) CType(menu.TileView1.GetDataRow(i), ElraDor.EJECUVITO_DS.SystemMenuRow).FormName = "CustodyForm")
        Finally
            modulo.Close()
            start.Close()
        End Try
    End Sub

    ' A screen whose constructor takes only optional parameters (AdministrationForm2) is built: what stops
    ' it is its own code, not a missing default constructor.
    <Fact>
    Public Sub RowBuildsScreenWithOptionalConstructorParameters()
        Dim start As New Singletons.MainMenuForm()
        Invoke(start, "RoomSoftItem_ItemClick", start.RoomSoftItem, Nothing)
        Dim modulo = Application.OpenForms.OfType(Of Singletons.RibbonMainForm2)().Single()
        Dim fallo As Exception = Nothing
        ' The timer looks for an ErrorDialog every 200 ms and keeps running until one appears. It
        ' then records the dialog's exception and closes the dialog, which lets the click return
        ' if the dialog was shown modally.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    Dim dialogo = Application.OpenForms.OfType(Of Singletons.ErrorDialog)().FirstOrDefault()
                                    If dialogo Is Nothing Then Exit Sub
                                    closer.Stop()
                                    fallo = dialogo._exception
                                    dialogo.Close()
                                End Sub
        Try
            closer.Start()
            Dim pantallas = ClickTile(modulo.MdiChildren.OfType(Of Singletons.SystemMenuForm)().Single(), "AdministrationForm2")
            ' Only MissingMethodException fails the test, since it means the screen could not be
            ' built. Any other error comes from the screen's own code and is allowed.
            Assert.False(TypeOf fallo Is MissingMethodException, fallo?.ToString())
            ' The test passes if an error was caught or if an AdministrationForm2 reached the MDI
            ' children.
            Assert.True(fallo IsNot Nothing OrElse pantallas.OfType(Of Singletons.AdministrationForm2)().Any())
        Finally
            closer.Stop()
            modulo.Close()
            start.Close()
        End Try
    End Sub

End Class
