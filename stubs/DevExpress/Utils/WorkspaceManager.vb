' Plain stand-in for DevExpress.Utils.WorkspaceManager: a plain component.
Namespace DevExpress.Utils
    Public Class WorkspaceManager
        Inherits Component
    End Class
End Namespace
