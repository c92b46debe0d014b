' A designer-hostable user control whose inner panel shows the control's text as its title only
' while ShowTitle is on. ShowTitle keeps the flag, and ColocarBordes copies the text, or an empty
' string, onto RestaurantPanel. ColocarBordes runs once in the constructor after
' InitializeComponent, because RestaurantPanel must exist by then, and again each time ShowTitle
' is set.
Imports System.ComponentModel
Imports System.Windows.Forms.Design

Namespace Singletons
#Region "SERVICIO MODULO RESTAURANT"
    <Designer(GetType(ParentControlDesigner))> _
    <ToolboxItem(True)> _
    Partial Public NotInheritable Class TitledPanel
        Inherits UserControl

        Public Event Selection As SelectionHandler
        Public Event Change As ChangeHandler
        Public Event Confirm As ConfirmHandler

        Private _Contextual As New TableLayout

        Private bShowTitle As Boolean = False

        Public Sub New()

            ' This call is required by the Windows Form Designer.
            InitializeComponent()

            ' Add any initialization after the InitializeComponent() call.

            ColocarBordes()

        End Sub

        <Category("Propiedades")> _
        <Browsable(True)> _
        <Description("Muestra el titulo del control.")> _
        <RefreshProperties(RefreshProperties.All)> _
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)> _
        Public Property ShowTitle() As Boolean
            Get
                Return bShowTitle
            End Get
            Set(ByVal Value As Boolean)
                ' The flag must be stored before ColocarBordes runs, because that method reads
                ' bShowTitle to decide the title.
                bShowTitle = Value
                ColocarBordes()

                Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' The panel's frame shows the control's text as its title only while ShowTitle is set.
        ''' </summary>
        Private Sub ColocarBordes()
            ' Copies Me.Text at call time. Within this class only the constructor and the
            ' ShowTitle setter call this, so a later change to Text appears only after ShowTitle
            ' is set again.
            RestaurantPanel.Text = If(bShowTitle, Me.Text, "")
        End Sub

        Public Delegate Sub SelectionHandler(ByVal sender As Object, ByVal e As EventArgs)
        Public Delegate Sub ChangeHandler(ByVal sender As Object, ByVal e As EventArgs)
        Public Delegate Sub ConfirmHandler(ByVal sender As Object, ByVal e As EventArgs)

    End Class
#End Region
End Namespace
