' Closes the window when Escape is pressed and exposes a selected product ID and a branch number,
' defaulting to an empty string and zero.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors

Namespace Singletons
Public NotInheritable Class FarmGroupForm2

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Only Escape gets special handling here.
        Select Case keyData
            Case Keys.Escape
                Me.Close()
        End Select

        ' Every key, Escape included, still goes to the base handler after the Close call, so
        ' standard dialog key processing is kept.
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Public Property IDProductoSelected As String = ""
    Public Property NumSuc As Integer = 0
    Dim myLeerCotizacion As Boolean = False


End Class
End Namespace
