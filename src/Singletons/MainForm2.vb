' Partial form class that keeps a file path string and a DataSet as public properties, and in its
' constructor wires the form's Load event, three bar button clicks and a grid click to private
' handler methods.
Imports System.Data.OleDb
Imports DevExpress

Namespace Singletons
Partial Public NotInheritable Class MainForm2

    Public Sub New()
        InitializeComponent()
        ' InitializeComponent has to run first, because it sets up BarButtonItem1 to
        ' BarButtonItem3 and GridControl1, and AddHandler on a control that is still Nothing would
        ' throw.
        AddHandler Me.Load, AddressOf MainForm2_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler GridControl1.Click, AddressOf GridControl1_Click
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
    End Sub

    ''' <summary>
    ''' Field initializers run before the constructor body, so Archivo already holds the value built
    ''' from StartupFolder.GetPath() before any handler runs. Setting the property replaces that
    ''' value.
    ''' </summary>
    Private m_Archivo As String = TextJoin.Concat("", StartupFolder.GetPath())
    Public Property Archivo() As String
        Get
            Return Me.m_Archivo
        End Get
        Set(ByVal value As String)
            Me.m_Archivo = value
        End Set
    End Property
    ''' <summary>
    ''' Starts as an empty DataSet rather than Nothing. The setter swaps the whole reference, so
    ''' code still holding the previous DataSet won't see the new one.
    ''' </summary>
    Private m_Data As DataSet = New DataSet()
    Public Property Data() As DataSet
        Get
            Return Me.m_Data
        End Get
        Set(ByVal value As DataSet)
            Me.m_Data = value
        End Set
    End Property


    Private Sub MainForm2_Load(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
