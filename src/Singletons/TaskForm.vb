Namespace Singletons
Partial Public NotInheritable Class TaskForm
    Public Property _IDTarea As Integer
    Public Property _IDProyecto As Integer
    Public Property LayoutFileName As String
    Public Property Desde As Date
    Public Property Hasta As Date
    Public Property IsAddingNew As Boolean

    Public Sub New()
        InitializeComponent()
        ' Must follow InitializeComponent, which creates the bar items and worker; before it they
        ' are Nothing and AddHandler would throw.
        AddHandler FormClosed, AddressOf TaskForm_FormClosed
        AddHandler Load, AddressOf TaskForm_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler LoadInfoWorker.DoWork, AddressOf LoadInfoWorker_DoWork
        AddHandler LoadInfoWorker.ProgressChanged, AddressOf LoadInfoWorker_ProgressChanged
        AddHandler LoadInfoWorker.RunWorkerCompleted, AddressOf LoadInfoWorker_RunWorkerCompleted
    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        ' Opening help does not consume the key; it still reaches the base handler below.
        If CInt(keyData) = PrimaryResource.GetConstant(624576) Then
            SingletonHolder0087.OpenHelp(Me)
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function
End Class
End Namespace
