' Builds an in-memory DataSet holding one table with an integer column and a string column. The
' constructor first sets NombreTabla and LayoutName from the same resource string. It then adds
' the table under the value PropertyAccessor.GetValue returns for this instance.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid

Namespace Singletons
    Public NotInheritable Class LayoutDataSet
        Private _TotalRegistros As System.Data.DataSet
        Public Property NombreTabla As String
        Public Property LayoutName As String
        Public Sub New()
            ScreenSettings.SetNombreTabla(Me, SecondaryResource.GetString2(463115))
            ScreenSettings.SetLayoutName(Me, SecondaryResource.GetString2(463115))
            _TotalRegistros = New System.Data.DataSet
            Dim dtAbonados As DataTable = TableSetup.AddTable(TableSetup.GetTables(_TotalRegistros), PropertyAccessor.GetValue(Me))
            ' The table is looked up again by that same value, so the name it was added under and
            ' these lookups must stay in step.
            Dim dcHTCodigoPresupuesto As DataColumn = ColumnSetup.AddColumn(ColumnSetup.GetColumns(TableSetup.GetTable(TableSetup.GetTables(_TotalRegistros), PropertyAccessor.GetValue(Me))), SecondaryResource.GetString2(50194), ColumnSetup.GetTypeFromHandle(IntTypeProvider.GetIntegerType()))
            ColumnSetup.AddColumn(ColumnSetup.GetColumns(TableSetup.GetTable(TableSetup.GetTables(_TotalRegistros), PropertyAccessor.GetValue(Me))), SecondaryResource.GetString2(52238), ColumnSetup.GetTypeFromHandle(StringTypeProvider.GetStringType()))
        End Sub
    End Class
End Namespace
