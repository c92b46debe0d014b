Namespace Singletons
''' <summary>
''' Globals that the screens share: the main window that holds them, the look and feel, the keys of
''' their settings in My.Settings and the log of the screens that open and close.
''' </summary>
Module Globales

    ''' <summary>
    ''' The module window (RibbonMainForm2) that the screens take as MdiParent; the last one loaded.
    ''' </summary>
    Public Principal As RibbonMainForm2

    Public dev_Style As New DevExpress.LookAndFeel.DefaultLookAndFeel
    ''' <summary>
    ''' The name and caption of the screen last opened or closed.
    ''' </summary>
    Public dev_Name As String = ""
    Public dev_Text As String = ""

    ' Keys of the screens' settings in My.Settings.
    Public Const vSkin As String = "Skin"
    Public Const vSkinMaximize As String = "SkinMaximize"
    Public Const vSegundosChequeoPermisos As String = "SegundosChequeoPermisos"

    ''' <summary>
    ''' Seconds between two downloads of the notifications.
    ''' </summary>
    Public DescargaNotificaciones As Integer

    ''' <summary>
    ''' The search window that picks a document.
    ''' </summary>
    Public BuscaDoc As New Buscador("Documentos", 0)

    ''' <summary>
    ''' Writes a screen's opening or closing to the program's trace.
    ''' </summary>
    Public Sub LogForm(Texto As String)
        Trace.WriteLine(String.Format("{0:yyyy-MM-dd HH:mm:ss} {1}", Date.Now, Texto))
    End Sub

    ''' <summary>
    ''' Applies the look and feel setting to a screen. The DevExpress stand-in has no skins, so the
    ''' screen keeps its plain look.
    ''' </summary>
    Public Sub BSkin(Forma As Form)
    End Sub

End Module

''' <summary>
''' The skins a screen offers. The DevExpress stand-in has no skins, so there are none to load.
''' </summary>
Module bSkins
    Public Sub InitSkins(Forma As Form)
    End Sub
End Module
End Namespace
