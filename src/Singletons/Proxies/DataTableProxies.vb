' One-line helpers that the typed DataTables call while they build their columns and keys.
' Each forwards one plain System.Data operation.
Namespace Singletons
    Friend NotInheritable Class StringTypeProvider
        ''' <summary>
        ''' Returns the runtime handle of String; ColumnSetup.GetTypeFromHandle turns any of these
        ''' handles back into the Type that a column is created with.
        ''' </summary>
        Friend Shared Function GetStringType() As RuntimeTypeHandle
            Return GetType(String).TypeHandle
        End Function
    End Class

    Friend NotInheritable Class IntTypeProvider
        Friend Shared Function GetIntegerType() As RuntimeTypeHandle
            Return GetType(Integer).TypeHandle
        End Function
    End Class

    Friend NotInheritable Class DecimalTypeProvider
        Friend Shared Function GetDecimalType() As RuntimeTypeHandle
            Return GetType(Decimal).TypeHandle
        End Function
    End Class

    Friend NotInheritable Class BoolTypeProvider
        Friend Shared Function GetBoolType() As RuntimeTypeHandle
            Return GetType(Boolean).TypeHandle
        End Function
    End Class

    Friend NotInheritable Class DateTypeProvider
        Friend Shared Function GetDateType() As RuntimeTypeHandle
            Return GetType(Date).TypeHandle
        End Function
    End Class

    Friend NotInheritable Class AmountTypeProvider
        ''' <summary>
        ''' Hands out the same Decimal handle as DecimalTypeProvider, so amount columns are plain
        ''' Decimal columns.
        ''' </summary>
        Friend Shared Function GetAmountType() As RuntimeTypeHandle
            Return GetType(Decimal).TypeHandle
        End Function
    End Class

    Friend NotInheritable Class ColumnSetup
        Friend Shared Function GetTypeFromHandle(ByVal handle As RuntimeTypeHandle) As Type
            Return Type.GetTypeFromHandle(handle)
        End Function

        ''' <summary>
        ''' With a non-empty expr, the column is computed from that expression and is read-only. The
        ''' MappingType decides how the column is written to XML, for example as an Element or an
        ''' Attribute.
        ''' </summary>
        Friend Shared Function CreateColumn(ByVal columnName As String, ByVal dataType As Type, ByVal expr As String, ByVal type As MappingType) As DataColumn
            Return New DataColumn(columnName, dataType, expr, type)
        End Function

        Friend Shared Function GetColumns(ByVal table As DataTable) As DataColumnCollection
            Return table.Columns
        End Function

        ''' <summary>
        ''' Creates the column, adds it and returns it in one step; a name already in the collection
        ''' raises a DuplicateNameException.
        ''' </summary>
        Friend Shared Function AddColumn(ByVal columns As DataColumnCollection, ByVal columnName As String, ByVal type As Type) As DataColumn
            Return columns.Add(columnName, type)
        End Function

        Friend Shared Sub SetAutoIncrement(ByVal column As DataColumn, ByVal value As Boolean)
            column.AutoIncrement = value
        End Sub

        ''' <summary>
        ''' Seed and step together decide the values that new rows get: seed -1 with step -1 gives
        ''' -1, -2, -3. They take effect only on a column whose AutoIncrement is True.
        ''' </summary>
        Friend Shared Sub SetAutoIncrementSeed(ByVal column As DataColumn, ByVal value As Long)
            column.AutoIncrementSeed = value
        End Sub

        Friend Shared Sub SetAutoIncrementStep(ByVal column As DataColumn, ByVal value As Long)
            column.AutoIncrementStep = value
        End Sub

        Friend Shared Sub SetReadOnly(ByVal column As DataColumn, ByVal value As Boolean)
            column.ReadOnly = value
        End Sub

        ''' <summary>
        ''' Setting True adds a unique constraint on this column to its table, so it fails when the
        ''' rows already hold duplicate values there.
        ''' </summary>
        Friend Shared Sub SetUnique(ByVal column As DataColumn, ByVal value As Boolean)
            column.Unique = value
        End Sub

        ''' <summary>
        ''' A value of -1 means no limit; a longer string put into the column is rejected.
        ''' </summary>
        Friend Shared Sub SetMaxLength(ByVal column As DataColumn, ByVal value As Integer)
            column.MaxLength = value
        End Sub

        ''' <summary>
        ''' New rows hold this value in the column until something else is assigned.
        ''' </summary>
        Friend Shared Sub SetDefaultValue(ByVal column As DataColumn, ByVal value As Object)
            column.DefaultValue = value
        End Sub
    End Class

    Friend NotInheritable Class ColumnAdder
        Friend Shared Sub AddColumn(ByVal columns As DataColumnCollection, ByVal column As DataColumn)
            columns.Add(column)
        End Sub
    End Class

    Friend NotInheritable Class ColumnArrayFactory
        ''' <summary>
        ''' Length n gives an upper bound of n - 1, and so n slots: 2 gives slots 0 and 1, and 0
        ''' gives an empty array.
        ''' </summary>
        Friend Shared Function CreateColumnArray(ByVal length As Integer) As DataColumn()
            Return New DataColumn(length - 1) {}
        End Function
    End Class

    Friend NotInheritable Class TableSetup
        Friend Shared Sub Clear(ByVal table As DataTable)
            table.Clear()
        End Sub

        Friend Shared Function GetConstraints(ByVal table As DataTable) As ConstraintCollection
            Return table.Constraints
        End Function

        ''' <summary>
        ''' With isPrimaryKey True, adding the constraint through AddConstraint makes these columns
        ''' the table's primary key. DataRowCollection.Find, as InvoiceData.FindRow uses it, needs
        ''' such a key.
        ''' </summary>
        Friend Shared Function CreateUniqueConstraint(ByVal name As String, ByVal columns As DataColumn(), ByVal isPrimaryKey As Boolean) As UniqueConstraint
            Return New UniqueConstraint(name, columns, isPrimaryKey)
        End Function

        Friend Shared Sub AddConstraint(ByVal constraints As ConstraintCollection, ByVal constraint As Constraint)
            constraints.Add(constraint)
        End Sub

        ''' <summary>
        ''' Removing a key that the collection does not hold leaves the collection unchanged.
        ''' </summary>
        Friend Shared Sub RemoveExtendedProperty(ByVal properties As PropertyCollection, ByVal key As Object)
            properties.Remove(key)
        End Sub

        Friend Shared Function GetTables(ByVal dataSet As DataSet) As DataTableCollection
            Return dataSet.Tables
        End Function

        Friend Shared Function AddTable(ByVal tables As DataTableCollection, ByVal name As String) As DataTable
            Return tables.Add(name)
        End Function

        ''' <summary>
        ''' Returns Nothing when no table of the data set has that name.
        ''' </summary>
        Friend Shared Function GetTable(ByVal tables As DataTableCollection, ByVal name As String) As DataTable
            Return tables(name)
        End Function

        ''' <summary>
        ''' Returns the matching rows as a new array, for example for a filter such as "Cantidad
        ''' &gt; 0"; RowCounter.Count gives the array's length.
        ''' </summary>
        Friend Shared Function SelectRows(ByVal table As DataTable, ByVal filterExpression As String) As DataRow()
            Return table.Select(filterExpression)
        End Function

        Friend Shared Function ReadXml(ByVal table As DataTable, ByVal fileName As String) As XmlReadMode
            Return table.ReadXml(fileName)
        End Function
    End Class

    Friend NotInheritable Class ColumnReadOnlySetter
        ''' <summary>
        ''' False makes the column reject DBNull, so a row that holds no value there fails when it
        ''' is added.
        ''' </summary>
        Friend Shared Sub SetAllowDBNull(ByVal column As DataColumn, ByVal value As Boolean)
            column.AllowDBNull = value
        End Sub
    End Class

    Friend NotInheritable Class ExtendedPropertyAccessor
        ''' <summary>
        ''' This is late bound, so any object with an ExtendedProperties member works, such as a
        ''' DataSet, DataTable or DataColumn. TableSetup.RemoveExtendedProperty then edits the
        ''' collection returned here.
        ''' </summary>
        Friend Shared Function GetExtendedProperties(ByVal target As Object) As PropertyCollection
            Return target.ExtendedProperties
        End Function
    End Class

    Friend NotInheritable Class RowCounter
        Friend Shared Function Count(ByVal rows As DataRow()) As Integer
            Return rows.Length
        End Function
    End Class

    Friend NotInheritable Class RowFieldReader
        ''' <summary>
        ''' Returns DBNull.Value for a null field; a column name that the row's table lacks raises
        ''' an ArgumentException.
        ''' </summary>
        Friend Shared Function Read(ByVal row As DataRow, ByVal columnName As String) As Object
            Return row(columnName)
        End Function
    End Class
End Namespace
