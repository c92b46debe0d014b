' Declares the AccountLedgerForm class in the Singletons namespace; this declaration holds no
' members.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports System.Data.SqlClient


Namespace Singletons
Public Class AccountLedgerForm

End Class
End Namespace
