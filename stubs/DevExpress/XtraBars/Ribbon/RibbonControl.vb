' Plain stand-in for DevExpress.XtraBars.Ribbon.RibbonControl: a control docked at the top showing each page as a tab whose tool strip holds its groups' items.
Namespace DevExpress.XtraBars.Ribbon
    Public Enum RibbonQuickAccessToolbarLocation
        Above
        Below
    End Enum

    Public Class RibbonControl
        Inherits Control

        Private ReadOnly _tabs As New TabControl() With {.Dock = DockStyle.Fill}
        ' The pages on the tabs, in tab order.
        Private ReadOnly _shown As New List(Of RibbonPage)
        Private ReadOnly _merged As New List(Of RibbonControl)
        Private _selectedPage As RibbonPage

        Public Sub New()
            Manager = New RibbonBarManager(Me)
            Dock = DockStyle.Top
            Height = 90
            Controls.Add(_tabs)
            AddHandler _tabs.SelectedIndexChanged, Sub() If _tabs.SelectedIndex >= 0 Then SelectedPage = _shown(_tabs.SelectedIndex)
            AddHandler _tabs.Click, Sub() OnClick(EventArgs.Empty)
        End Sub

        Public ReadOnly Property Appearance As New RibbonAppearances()
        Public ReadOnly Property ExpandCollapseItem As New BarButtonItem()
        Public ReadOnly Property Manager As RibbonBarManager

        Public ReadOnly Property Items As BarItems
            Get
                Return Manager.Items
            End Get
        End Property
        Public ReadOnly Property Pages As New List(Of RibbonPage)
        Public ReadOnly Property PageCategories As New List(Of RibbonPageCategory)
        Public ReadOnly Property RepositoryItems As New List(Of DevExpress.XtraEditors.Repository.RepositoryItem)
        Public Property MaxItemId As Integer
        ''' <summary>
        ''' ShowMinimizeButton, ShowToolbarCustomizeItem, ToolbarLocation and ApplicationCaption are
        ''' only stored, and this stub draws no minimize button, quick access toolbar or caption,
        ''' unlike DevExpress.
        ''' </summary>
        Public Property ShowMinimizeButton As Boolean = True
        Public Property ShowToolbarCustomizeItem As Boolean = True
        Public Property StatusBar As RibbonStatusBar
        Public Property ToolbarLocation As RibbonQuickAccessToolbarLocation
        Public Property ApplicationCaption As String = ""

        Public Event SelectedPageChanged As EventHandler

        Public Property SelectedPage As RibbonPage
            Get
                Return _selectedPage
            End Get
            Set(value As RibbonPage)
                If value Is _selectedPage Then Return
                _selectedPage = value
                Dim index = _shown.IndexOf(value)
                If index >= 0 AndAlso _tabs.SelectedIndex <> index Then _tabs.SelectedIndex = index
                RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ' Shows the pages of the other ribbon after this one's own.
        Public Sub MergeRibbon(other As RibbonControl)
            If other Is Nothing OrElse _merged.Contains(other) Then Return
            _merged.Add(other)
            If IsHandleCreated Then ShowPages()
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            ShowPages()
        End Sub

        Private Sub ShowPages()
            _tabs.TabPages.Clear()
            _shown.Clear()
            ' Category pages show as plain tabs after the ribbon's own pages, with no category
            ' header, unlike DevExpress; pages added after the handle exists appear only when a
            ' new ribbon is merged.
            Dim all = Pages.Concat(PageCategories.SelectMany(Function(c) c.Pages)).
                Concat(_merged.SelectMany(Function(r) r.Pages))
            For Each page In all
                Dim strip As New ToolStrip() With {.Dock = DockStyle.Fill, .GripStyle = ToolStripGripStyle.Hidden}
                For Each group In page.Groups
                    If strip.Items.Count > 0 Then strip.Items.Add(New ToolStripSeparator())
                    For Each item In group.ItemLinks
                        strip.Items.Add(item.CreateButton(True))
                    Next
                Next
                Dim tab As New TabPage(page.Text)
                tab.Controls.Add(strip)
                _tabs.TabPages.Add(tab)
                _shown.Add(page)
            Next
            If _shown.Count > 0 AndAlso Not _shown.Contains(_selectedPage) Then SelectedPage = _shown(0)
        End Sub
    End Class
End Namespace
