Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraBars.Docking2010.Views.Tabbed
Imports DevExpress.XtraBars.Docking2010.Views
Imports DevExpress.XtraBars.Docking
Imports FastColoredTextBoxNS

Namespace Singletons
Public Class PortalAdminForm
    Sub New()

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()
        ' Skins are applied only after InitializeComponent has created the form's controls.
        bSkins.InitSkins(Me)

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        BSkin(Me)

    End Sub
    ''' <summary>
    ''' Holds 0 until a caller assigns it.
    ''' </summary>
    Public Property LastIndexCode As Integer


End Class
End Namespace
