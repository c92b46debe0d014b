' One-line helpers for strings, numbers, dates, files and comparisons. Each forwards one plain
' operation of the framework or of the Visual Basic runtime.
Imports Microsoft.VisualBasic.CompilerServices

Namespace Singletons
    ''' <summary>
    ''' Forwards single calls to the framework and the Visual Basic runtime to join, format, compare
    ''' and convert text, numbers and dates, to check and create folders and to read the startup
    ''' folder. Each class is a set of shared functions that keep no state between calls. The
    ''' exceptions are the five holder classes at the end, whose shared fields keep one value per
    ''' process and start as Nothing. Conversions through CStr, CDbl and CDate follow the current
    ''' culture, so results can differ between machines.
    ''' </summary>
    Friend NotInheritable Class TextJoin
        ''' <summary>
        ''' String.Concat with objects turns each argument into text and takes Nothing as empty, so
        ''' Concat(Nothing, 5) gives "5".
        ''' </summary>
        Friend Shared Function Concat(ByVal first As Object, ByVal second As Object) As String
            Return String.Concat(first, second)
        End Function
    End Class

    Friend NotInheritable Class PathJoiner
        ''' <summary>
        ''' No separator is inserted: Join("a", "\", "b") gives "a\b", so the caller passes any
        ''' backslash as the middle part.
        ''' </summary>
        Friend Shared Function Join(ByVal first As String, ByVal second As String, ByVal third As String) As String
            Return String.Concat(first, second, third)
        End Function
    End Class

    Friend NotInheritable Class TextFormat
        ''' <summary>
        ''' Placeholders {0} and {1} take the two values, so "{0}-{1}" with "A" and "B" gives "A-B";
        ''' an index past the supplied values throws FormatException.
        ''' </summary>
        Friend Shared Function Format(ByVal pattern As String, ByVal arg0 As Object, ByVal arg1 As Object) As String
            Return String.Format(pattern, arg0, arg1)
        End Function

        Friend Shared Function Format(ByVal pattern As String, ByVal args As Object()) As String
            Return String.Format(pattern, args)
        End Function
    End Class

    Friend NotInheritable Class TextEdits
        ''' <summary>
        ''' String.Replace matches case-sensitively and replaces every occurrence; an empty or
        ''' Nothing oldValue throws, while a Nothing newValue deletes the matches.
        ''' </summary>
        Friend Shared Function Replace(ByVal text As String, ByVal oldValue As String, ByVal newValue As String) As String
            Return text.Replace(oldValue, newValue)
        End Function

        ''' <summary>
        ''' The match uses the current culture's rules, not an ordinal comparison.
        ''' </summary>
        Friend Shared Function EndsWith(ByVal text As String, ByVal value As String) As Boolean
            Return text.EndsWith(value)
        End Function

        Friend Shared Function ToText(ByVal value As Object) As String
            Return CStr(value)
        End Function
    End Class

    Friend NotInheritable Class TextComparison
        ''' <summary>
        ''' With textCompare False the comparison is binary and case-sensitive; with True it ignores
        ''' case under the current culture. Nothing counts as an empty string, and the result is
        ''' negative, zero or positive as left sorts before, equal to or after right.
        ''' </summary>
        Friend Shared Function Compare(ByVal left As String, ByVal right As String, ByVal textCompare As Boolean) As Integer
            Return Operators.CompareString(left, right, textCompare)
        End Function

        ''' <summary>
        ''' Equality follows Visual Basic's late-bound = rules: numbers of different types are
        ''' compared by value, so 1 and 1.0 are equal, and textCompare decides case sensitivity when
        ''' both values are strings.
        ''' </summary>
        Friend Shared Function CompareValues(ByVal left As Object, ByVal right As Object, ByVal textCompare As Boolean) As Boolean
            Return Operators.ConditionalCompareObjectEqual(left, right, textCompare)
        End Function
    End Class

    Friend NotInheritable Class BoxedValue
        ''' <summary>
        ''' A boxed value type comes back as a fresh boxed copy, so storing the result does not
        ''' share the box with the original; reference types come back unchanged.
        ''' </summary>
        Friend Shared Function GetObjectValue(ByVal value As Object) As Object
            Return System.Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(value)
        End Function
    End Class

    Friend NotInheritable Class NumberText
        Friend Shared Function FromInteger(ByVal value As Integer) As String
            Return CStr(value)
        End Function
    End Class

    Friend NotInheritable Class NumberParser
        ''' <summary>
        ''' CDbl reads the text with the current culture's separators and throws
        ''' InvalidCastException on text that is not a number.
        ''' </summary>
        Friend Shared Function ToDouble(ByVal text As String) As Double
            Return CDbl(text)
        End Function

        Friend Shared Function ToDouble(ByVal value As Object) As Double
            Return CDbl(value)
        End Function
    End Class

    Friend NotInheritable Class ObjectMath
        ''' <summary>
        ''' Visual Basic's late-bound + joins two strings and adds numbers in a widened type, so
        ''' Add(1, 2.5) gives 3.5 as a Double.
        ''' </summary>
        Friend Shared Function Add(ByVal left As Object, ByVal right As Object) As Object
            Return Operators.AddObject(left, right)
        End Function
    End Class

    Friend NotInheritable Class NumberRounding
        ''' <summary>
        ''' Math.Round sends a midpoint to the even digit, so Round(0.125, 2) gives 0.12; digits
        ''' outside 0 to 15 throw ArgumentOutOfRangeException.
        ''' </summary>
        Friend Shared Function Round(ByVal value As Double, ByVal digits As Integer) As Double
            Return Math.Round(value, digits)
        End Function
    End Class

    Friend NotInheritable Class DecimalFormatter
        Friend Shared Function Format(ByVal value As Double) As String
            ' CStr writes the value with the current culture's decimal separator and no fixed
            ' count of decimals.
            Return CStr(value)
        End Function
    End Class

    Friend NotInheritable Class DateText
        Friend Shared Function ToText(ByVal value As Date) As String
            ' CStr of a Date uses the short date pattern and adds the time only when it is not
            ' midnight.
            Return CStr(value)
        End Function

        Friend Shared Function FormatDate(ByVal value As Date, ByVal format As String) As String
            ' The format string follows .NET date patterns under the current culture, so
            ' "yyyyMMdd" gives eight digits with no separators.
            Return value.ToString(format)
        End Function
    End Class

    Friend NotInheritable Class DateParser
        Friend Shared Function Parse(ByVal text As String) As Date
            ' CDate parses with the current culture, so the same text can give different dates on
            ' differently configured machines; text that cannot be parsed throws
            ' InvalidCastException.
            Return CDate(text)
        End Function
    End Class

    Friend NotInheritable Class Clock
        Friend Shared Function GetNow() As Date
            ' Local time, not UTC.
            Return Date.Now
        End Function
    End Class

    Friend NotInheritable Class ExceptionFactory
        Friend Shared Function CreateException(ByVal message As String) As Exception
            Return New Exception(message)
        End Function
    End Class

    Friend NotInheritable Class PathChecks
        Friend Shared Function FolderExists(ByVal path As String) As Boolean
            ' Directory.Exists gives False rather than throwing for Nothing, an empty path, a file
            ' path or a folder the process cannot read.
            Return System.IO.Directory.Exists(path)
        End Function

        Friend Shared Sub CreateFolder(ByVal path As String)
            ' CreateDirectory also makes every missing parent folder and does nothing when the
            ' folder already exists.
            System.IO.Directory.CreateDirectory(path)
        End Sub

        Friend Shared Function FileExists(ByVal path As String) As Boolean
            ' File.Exists is False for a folder path as well as for a missing file.
            Return System.IO.File.Exists(path)
        End Function
    End Class

    Friend NotInheritable Class StartupFolder
        Friend Shared Function GetPath() As String
            Return Application.StartupPath
        End Function
    End Class

    Friend NotInheritable Class ApplicationInfo
        ''' <summary>
        ''' Each of the three functions in this class returns the startup folder path as its text.
        ''' </summary>
        Friend Shared Function GetTitleSuffix() As String
            Return Application.StartupPath
        End Function

        Friend Shared Function GetApplicationVersion() As String
            Return Application.StartupPath
        End Function

        Friend Shared Function Given_Me_Version() As String
            Return Application.StartupPath
        End Function
    End Class

    Friend NotInheritable Class ServiceBindings
        Friend Shared Function CreateBasicHttp(ByVal securityMode As Integer) As System.ServiceModel.BasicHttpBinding
            ' The integer is cast to BasicHttpSecurityMode, where 0 is None, 1 Transport, 2
            ' Message, 3 TransportWithMessageCredential and 4 TransportCredentialOnly; 1, for
            ' example, gives a binding that requires HTTPS.
            Return New System.ServiceModel.BasicHttpBinding(CType(securityMode, System.ServiceModel.BasicHttpSecurityMode))
        End Function
    End Class

    Friend NotInheritable Class ColorDefaults
        Friend Shared Function GetColor() As Color
            ' Color.Empty reports IsEmpty as True and is not equal to any named colour.
            Return Color.Empty
        End Function
    End Class

    Friend NotInheritable Class QueryKeys
        ''' <summary>
        ''' One value for the whole process, Nothing until something assigns it.
        ''' </summary>
        Friend Shared KeyNames As String()
    End Class

    ''' <summary>
    ''' The field holds a reference to the row, so later edits made through its table show up when
    ''' the row is read here.
    ''' </summary>
    Friend NotInheritable Class SharedRow
        ''' <summary>
        ''' One row for the whole process, Nothing until something assigns it.
        ''' </summary>
        Friend Shared CachedRow As DataRow
    End Class

    Friend NotInheritable Class EditItemHolder
        ''' <summary>
        ''' One bar edit item for the whole process, Nothing until something assigns it.
        ''' </summary>
        Friend Shared EditItem As Object
    End Class

    Friend NotInheritable Class ResourceKeys
        ''' <summary>
        ''' One value for the whole process, Nothing until something assigns it.
        ''' </summary>
        Friend Shared FormGuidKey As String
    End Class

    Friend NotInheritable Class SharedProgress
        ''' <summary>
        ''' One value for the whole process, Nothing until something assigns it.
        ''' </summary>
        Friend Shared ProgressIndicator As Object
    End Class
End Namespace
