' Fills an about box from the running assembly's metadata when the form loads, and closes it when
' OK is clicked. The constructor creates the designer controls and then attaches the form's
' handlers in code.
Namespace Singletons
Partial Public NotInheritable Class AboutForm2

    Public Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()


        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

        AddHandler Me.Load, AddressOf Me.AboutBox1_Load
        ' These subscriptions must follow InitializeComponent because the controls are created
        ' there, and subscribing to a control that is still Nothing would throw.
        AddHandler Me.TextBoxDescription.TextChanged, AddressOf Me.TextBoxDescription_TextChanged
        AddHandler Me.OKButton.Click, AddressOf Me.OKButton_Click
        AddHandler Me.PictureEdit1.Click, AddressOf Me.PictureEdit1_Click
        AddHandler Me.Button1.Click, AddressOf Me.Button1_Click
    End Sub

    ''' <summary>
    ''' Shows the program's name, version, company, copyright and description from its assembly.
    ''' </summary>
    Private Sub AboutBox1_Load(sender As Object, e As EventArgs)
        ' The caption and the version are formatted into fixed Spanish phrases, while the other
        ' labels take the metadata values unchanged.
        Text = String.Format("Acerca de {0}", My.Application.Info.Title)
        LabelProductName.Text = My.Application.Info.ProductName
        LabelVersion.Text = String.Format("Versión {0}", My.Application.Info.Version)
        LabelCopyright.Text = My.Application.Info.Copyright
        LabelCompanyName.Text = My.Application.Info.CompanyName
        TextBoxDescription.Text = My.Application.Info.Description
    End Sub

    Private Sub TextBoxDescription_TextChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub OKButton_Click(sender As Object, e As EventArgs)
        Close()
    End Sub

    Private Sub PictureEdit1_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
    End Sub

End Class
End Namespace
