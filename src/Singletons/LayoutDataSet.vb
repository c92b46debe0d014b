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
            ' Runs after both Assign calls. The table is created under one name and then looked up
            ' by that name for each column, so PropertyAccessor.GetValue must return the same
            ' value every time.
            Dim dtAbonados As DataTable = Holder15110.AddTable(ValueHolder345.GetTables(_TotalRegistros), PropertyAccessor.GetValue(Me))
            ' The first column holds integers and the second holds strings.
            Dim dcHTCodigoPresupuesto As DataColumn = SingletonHolder02311.AddColumn(SingletonHolder1254.GetColumns(SingletonHolder15412.GetTable(ValueHolder345.GetTables(_TotalRegistros), PropertyAccessor.GetValue(Me))), SecondaryResource.GetString2(50194), Sentinel36911.GetTypeFromHandle(IntTypeProvider.GetIntegerType()))
            SingletonHolder02311.AddColumn(SingletonHolder1254.GetColumns(SingletonHolder15412.GetTable(ValueHolder345.GetTables(_TotalRegistros), PropertyAccessor.GetValue(Me))), SecondaryResource.GetString2(52238), Sentinel36911.GetTypeFromHandle(StringTypeProvider.GetStringType()))
        End Sub
    End Class
End Namespace
