' Module fields create a shared skin, tooltip controller, XmlConfig and ConfigLoader when the
' module is first used; ConfigLoader loads configuration files then.
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils

Namespace Singletons
Public Module UiDefaults
    Public WithEvents MySkin As DefaultLookAndFeel = New DefaultLookAndFeel()
    Public WithEvents MyToolTip As DefaultToolTipController = New DefaultToolTipController()
    Public InitControles As XmlConfig = New XmlConfig()
    Public Settings As ConfigLoader = New ConfigLoader()
End Module
End Namespace
