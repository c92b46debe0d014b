Imports DevExpress.XtraNavBar
Imports DevExpress.XtraBars.Docking

Namespace Singletons
''' <summary>
''' Declared NotInheritable, so no other form can derive from it; it builds on the DevExpress ribbon
''' form rather than a plain Windows Forms form.
''' </summary>
Public NotInheritable Class DayCountForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Sub New()
        InitializeComponent()
        ' Attach handlers only after InitializeComponent, because the controls are Nothing until
        ' it runs.
        AddHandler Me.Load, AddressOf DayCountForm_Load
        ' Bar items raise ItemClick with ItemClickEventArgs instead of the standard Click event,
        ' which is why this handler's signature differs from the button handlers.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        ' All four date editors share one handler, which must work for whichever one raised the
        ' event.
        AddHandler DateEdit4.EditValueChanged, AddressOf DateEdit_EditValueChanged
        AddHandler DateEdit3.EditValueChanged, AddressOf DateEdit_EditValueChanged
        AddHandler DateEdit2.EditValueChanged, AddressOf DateEdit_EditValueChanged
        AddHandler DateEdit1.EditValueChanged, AddressOf DateEdit_EditValueChanged
        AddHandler RadioGroup1.SelectedIndexChanged, AddressOf RadioGroup1_SelectedIndexChanged
        ' Unlike the date editors, each button gets its own handler, so the sender need not be
        ' checked.
        AddHandler SimpleButton1.Click, AddressOf SimpleButton1_Click
        AddHandler SimpleButton2.Click, AddressOf SimpleButton2_Click
    End Sub

    ''' <summary>
    ''' Load is raised once, after the constructor has wired every handler and before the form is
    ''' first shown.
    ''' </summary>
    Private Sub DayCountForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' The sender is the DateEdit that raised the event, so casting it tells the four editors
    ''' apart.
    ''' </summary>
    Private Sub DateEdit_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub RadioGroup1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

End Class
End Namespace
