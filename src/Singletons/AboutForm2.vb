Namespace Singletons
Partial Public NotInheritable Class AboutForm2

    Public Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()


        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

        AddHandler Me.Load, AddressOf Me.AboutBox1_Load
        ' This is attached after InitializeComponent, so text set by the designer does not raise
        ' this handler.
        AddHandler Me.TextBoxDescription.TextChanged, AddressOf Me.TextBoxDescription_TextChanged
        AddHandler Me.OKButton.Click, AddressOf Me.OKButton_Click
        AddHandler Me.PictureEdit1.Click, AddressOf Me.PictureEdit1_Click
        AddHandler Me.Button1.Click, AddressOf Me.Button1_Click
    End Sub

End Class
End Namespace
