' Defines an exception that shows its message in an OK message box while it is being constructed,
' before any code throws or catches it.
Namespace Singletons
#Region "#Clases Anidadas"
Public NotInheritable Class MessageBoxException : Inherits System.ApplicationException

#Region "#Constructors"
    Public Sub New(ByVal msg As String, Optional ByVal icon As System.Windows.Forms.MessageBoxIcon = Windows.Forms.MessageBoxIcon.Error)
        MyBase.New(msg)
        Dim res As Windows.Forms.DialogResult = AppSettings.ShowMessage(msg, Windows.Forms.MessageBoxButtons.OK, icon)
    End Sub
#End Region

End Class
#End Region
End Namespace
