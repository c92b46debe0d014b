' Gathers program-wide settings and helpers in one module: path properties computed once when the
' module initializes, holder classes that pair an id or code with a name (often with a DataRow),
' two three-value enums, a class of shared string fields, and conversion and message functions.
' MostrarMensaje and the Evaluate and Execute overloads only forward to ShowMessage,
' ValorConFormato or ConvertirFecha. Which one runs depends on the argument types. Text
' conversions go through IfNull, so Nothing and DBNull read as empty text.
Namespace Singletons
Public Module AppSettings
    Public Property RespuestaPositiva As String = ""
    Public Property ArchivoDatos As String = ""
    ''' <summary>
    ''' Application.StartupPath is the folder of the running executable, read once during module
    ''' initialization.
    ''' </summary>
    Public Property LogErrores As String = Application.StartupPath & ""
    Public Property LOGOFile As String = ""
    Public Property LOGOFile_Local As String = ""
    ''' <summary>
    ''' Runs during module initialization, after LOGOFile's initializer, so LOGO takes LOGOFile's
    ''' value at that moment; later assignments to LOGOFile do not change LOGO.
    ''' </summary>
    Public Property LOGO As String = Application.StartupPath & "" & GetLogoFileName()
    Public Property Ruta_Data As String = Application.StartupPath & ""
    ''' <summary>
    ''' LocalApplicationData belongs to the current Windows user, so these two paths differ per
    ''' account and stay fixed after initialization.
    ''' </summary>
    Public Property ArchivoLocalData As String = GetLocalDataFolder() & ""
    Public Property ArchivoLocalDataConfig As String = GetLocalDataFolder() & ""
    Private _storedValueOne As String
    Private _storedValueTwo As String

    Public Class SelectionOption
        Public Property Index As Integer = 0
        Property Valor As String = ""
        Property Descripcion As String = ""
    End Class

    Public Class MovementType
        Property TipoMovimiento As String = ""
        Property NombreMovimiento As String = ""
    End Class

    ''' <summary>
    ''' Like the other holder classes, keeps a DataRow beside its id and name; it stays Nothing
    ''' until assigned.
    ''' </summary>
    Public Class ProductItem
        Property IDProducto As String = ""
        Property NombreProducto As String = ""
        Property ProductRow As DataRow = Nothing
    End Class

    Public Class DateRange
        Property Desde As Date
        Property Hasta As Date
    End Class

    Public Class DateFilter
        Property Fecha As Date
    End Class

    Public Class BranchItem
        ''' <summary>
        ''' Nothing assigned to an Integer is 0, so these ids start at 0.
        ''' </summary>
        Property NumSuc As Integer = Nothing
        Property NombreSucursal As String = ""
        Property drSucursal As DataRow = Nothing
    End Class

    Public Class ClientFilter
        Property IDCliente As Integer = Nothing
        Property NombreCliente As String = ""
        Property RFC As String = ""
        Property dr As DataRow = Nothing
        ''' <summary>
        ''' Date properties left unset hold Date.MinValue.
        ''' </summary>
        Property Desde As Date
        Property Hasta As Date
    End Class

    Public Class EmployeeItem
        Property IDEmpleado As Integer = Nothing
        Property NombreEmpleado As String = ""
    End Class

    Public Class CatalogItem
        Property IDCatalogo1 As String = ""
        Property NombreCat As String = ""
        Property dr As DataRow = Nothing
    End Class

    Public Class BankAccountItem
        Property CuentaBancaria As String = ""
        Property NombreBanco As String = ""
        Property dr As DataRow = Nothing
    End Class

    Public Class GroupItem
        Property IDGrupo As Integer = Nothing
        Property NombreGrupo As String = ""
        Property SelectedDataRow As DataRow = Nothing
    End Class

    Public Class WarehouseItem
        Property Almacen As String = ""
        Property NombreAlmacen As String = ""
        Property SelectedDataRow As DataRow = Nothing
    End Class

    Public Enum SortOrder
        First = 0
        Second = 1
        Third = 2
    End Enum

    Public Enum OutputFormat
        First = 0
        Second = 1
        Third = 2
    End Enum


    ''' <summary>
    ''' The $ type character makes each of these 22 fields a String; being Shared, each holds one
    ''' value for the whole program and is Nothing until assigned.
    ''' </summary>
    Public Class ConfigKeys
        Public Shared _keyOne$
        Public Shared _keyTwo$
        Public Shared _keyThree$
        Public Shared _keyFour$
        Public Shared _keyFive$
        Public Shared _keySix$
        Public Shared _keySeven$
        Public Shared _keyEight$
        Public Shared _keyNine$
        Public Shared _keyTen$
        Public Shared _keyEleven$
        Public Shared _keyTwelve$
        Public Shared _keyThirteen$
        Public Shared _keyFourteen$
        Public Shared _keyFifteen$
        Public Shared _keySixteen$
        Public Shared _keySeventeen$
        Public Shared _keyEighteen$
        Public Shared _keyNineteen$
        Public Shared _keyTwenty$
        Public Shared _keyTwentyOne$
        Public Shared _keyTwentyTwo$

    End Class

    Public Function GetLogoFileName() As String
        Return LOGOFile
    End Function

    ''' <summary>
    ''' The folder of this user's local application data.
    ''' </summary>
    Public Function GetLocalDataFolder() As String
        Return Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
    End Function

    ''' <summary>
    ''' The value as text, or the default text when it is Nothing or DBNull.
    ''' </summary>
    Public Function IfNull(ByVal value As Object, ByVal defaultValue As String) As String
        ' OrElse stops at Nothing, so ToString is never called on a null reference; DBNull is
        ' caught before its ToString runs.
        If value Is Nothing OrElse IsDBNull(value) Then Return defaultValue
        Return value.ToString()
    End Function

    ''' <summary>
    ''' The program's version.
    ''' </summary>
    Public Function GetVersion() As String
        Return My.Application.Info.Version.ToString()
    End Function

    Public Function ShowMessage(ByVal msg As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
        ' The caption is the application's title, and the result is the button the user pressed.
        Return DevExpress.XtraEditors.XtraMessageBox.Show(msg, My.Application.Info.Title, buttons, icon)
    End Function

    ''' <summary>
    ''' Joins two values as text (a DBNull joins as an empty text).
    ''' </summary>
    Public Function Concat(ByVal first As Object, ByVal second As Object) As String
        ' Concat(DBNull.Value, 5) gives "" & "5", that is "5".
        Return IfNull(first, "") & IfNull(second, "")
    End Function

    Public Function FormatText(ByVal format As String, ByVal args As Object()) As String
        ' FormatText("{0}-{1}", {"A", 2}) gives "A-2"; a placeholder index beyond the array's
        ' length throws FormatException.
        Return String.Format(format, args)
    End Function

    Public Function MostrarMensaje(ByVal msg As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
        Return ShowMessage(msg, buttons, icon)
    End Function

    ''' <summary>
    ''' The number that a document's text holds (invariant culture); an empty text is 0.
    ''' </summary>
    Public Function ValorConFormato(ByVal texto As Object, ByVal decimales As Object, ByVal formato As String) As Double
        ' Only texto affects the result: Nothing and DBNull become "", which returns 0.
        Dim Valor As String = IfNull(texto, "")
        If Valor = "" Then Return 0
        ' Invariant culture reads "." as decimal point and allows "," grouping, so "1,234.5" gives
        ' 1234.5; a blank such as " " is not "" and throws FormatException.
        Return Double.Parse(Valor, Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' The date that a document's text holds (invariant culture).
    ''' </summary>
    Public Function ConvertirFecha(ByVal texto As String, ByVal opcion1 As Boolean, ByVal opcion2 As Boolean, ByVal formato As String) As Date
        ' Only texto is read; invariant culture puts month before day, and unreadable text throws
        ' FormatException.
        Return Date.Parse(texto, Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' The three Evaluate overloads differ only in parameter types, so the arguments pick between a
    ''' message box, a number and a date.
    ''' </summary>
    Public Function Evaluate(ByVal msg As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
        Return ShowMessage(msg, buttons, icon)
    End Function

    Public Function Evaluate(ByVal texto As Object, ByVal decimales As Object, ByVal formato As String) As Double
        Return ValorConFormato(texto, decimales, formato)
    End Function

    Public Function Evaluate(ByVal texto As String, ByVal opcion1 As Boolean, ByVal opcion2 As Boolean, ByVal formato As String) As Date
        Return ConvertirFecha(texto, opcion1, opcion2, formato)
    End Function

    Public Function Execute(ByVal msg As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
        Return ShowMessage(msg, buttons, icon)
    End Function

    Public Function Execute(ByVal texto As Object, ByVal decimales As Object, ByVal formato As String) As Double
        Return ValorConFormato(texto, decimales, formato)
    End Function

End Module
End Namespace
