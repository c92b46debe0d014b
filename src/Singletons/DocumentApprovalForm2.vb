' Defines a sealed class whose parameterless constructor runs InitializeComponent on creation.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.OleDb
Namespace Singletons
Public NotInheritable Class DocumentApprovalForm2
    Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
