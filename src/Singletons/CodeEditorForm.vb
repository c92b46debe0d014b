' Shows code in an editor window: the caller sets _Codigo, and optionally _CodigoTipo and
' _Seccion, before showing the form, the Load handler copies _Codigo into FastColoredTextBox1, and
' Escape closes it as cancelled.
Namespace Singletons
Public Class CodeEditorForm
    Sub New()

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        AddHandler Me.FormClosed, AddressOf CodeEditorForm_FormClosed
        AddHandler Me.Load, AddressOf CodeEditorForm_Load
        ' The bar buttons exist only once InitializeComponent has run, so their handlers are
        ' attached after it.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
    End Sub

    Public Enum CodeKind
        Kind0
        Kind1
        Kind2
        Kind3
        Kind4
    End Enum

    Public Enum SectionKind
        Section0
        Section1
        Section2
    End Enum

    Public Property _Codigo As String
    ''' <summary>
    ''' Both kinds default to values read through PrimaryResource and cast to the enums.
    ''' </summary>
    Public Property _CodigoTipo As CodeKind = CType(PrimaryResource.GetConstant(1333532), CodeKind)
    Public Property _Seccion As SectionKind = CType(PrimaryResource.GetConstant(1333536), SectionKind)

    Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
        Select Case keyData
            Case Keys.Escape
                ' Setting Cancel first lets a ShowDialog caller tell an Escape close apart from
                ' any other; the key still reaches the base handling afterwards.
                Me.DialogResult = DialogResult.Cancel
                Me.Close()
        End Select
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    ''' <summary>
    ''' The editor opens on the code the caller handed in.
    ''' </summary>
    Private Sub CodeEditorForm_Load(sender As Object, e As EventArgs)
        FastColoredTextBox1.Text = _Codigo
    End Sub

    Private Sub CodeEditorForm_FormClosed(sender As Object, e As FormClosedEventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub
End Class
End Namespace
