Namespace Singletons
Public NotInheritable Class WarehouseGroupForm

    Public Sub New()
        InitializeComponent()
        ' Handlers are attached after InitializeComponent because that call creates the controls;
        ' attaching them earlier would hit Nothing references.
        AddHandler MyBase.Load, AddressOf WarehouseGroupForm_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler NumSucEdit.EditValueChanged, AddressOf NumSucEdit_EditValueChanged
        AddHandler NumSucEdit.ButtonClick, AddressOf NumSucEdit_ButtonClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
    End Sub

    ''' <summary>
    ''' Backing field for IDGrupo; the property stores and returns it without checks, so any Integer
    ''' is accepted, including zero or negative values.
    ''' </summary>
    Private _IDGrupo As Integer
    Public Property IDGrupo() As Integer
        Get
            Return _IDGrupo
        End Get
        Set(ByVal value As Integer)
            _IDGrupo = value
        End Set
    End Property
    ''' <summary>
    ''' The explicit values fix each mode's underlying Integer, so a FormMode that was never
    ''' assigned reads as 0, which is Add.
    ''' </summary>
    Public Enum FormMode As Integer
        Add = 0
        Edit = 1
    End Enum
    ''' <summary>
    ''' Until ModoForm is assigned, this field holds 0, which means the form starts in Add mode.
    ''' </summary>
    Private _ModoForm As FormMode
    Public Property ModoForm() As FormMode
        Get
            Return _ModoForm
        End Get
        Set(ByVal value As FormMode)
            _ModoForm = value
        End Set
    End Property

    ''' <summary>
    ''' Refresh is typed by ChangeHandler, so subscribers take no parameters and learn only that a
    ''' change happened.
    ''' </summary>
    Public Event Refresh As ChangeHandler

    ''' <summary>
    ''' Visual Basic resolves this delegate type regardless of declaration order, so Refresh above
    ''' can use it.
    ''' </summary>
    Public Delegate Sub ChangeHandler()

    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean

        ' Only Escape is special-cased; every other key goes straight to the base handling.
        Select Case keyData
            Case Keys.Escape
                ' Escape closes the window, but the key is still passed on to the base handling
                ' below.
                Me.Close()

        End Select
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Private Sub WarehouseGroupForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub NumSucEdit_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub NumSucEdit_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub
End Class
End Namespace
