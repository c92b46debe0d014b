' A form that owns a fresh MbDataSet and, once its designer components exist, routes its Load
' event and tile pane element clicks to its own handlers.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraGrid

Namespace Singletons
Public NotInheritable Class MainRibbonForm3

    Friend _mbDataSet As ElraDor.MbDataSet = New ElraDor.MbDataSet

    Public Sub New()
        InitializeComponent()
        AddHandler Me.Load, AddressOf MainRibbonForm3_Load
        ' Attached after InitializeComponent because TileNavPane1 only exists once the designer
        ' code has run.
        AddHandler TileNavPane1.ElementClick, AddressOf TileNavPane1_ElementClick
    End Sub

    Private Sub MainRibbonForm3_Load(sender As Object, e As EventArgs)
    End Sub

    Private Sub TileNavPane1_ElementClick(sender As Object, e As EventArgs)
    End Sub

End Class
End Namespace
