' One-line helpers for strings, numbers, dates, files and comparisons. Each forwards one plain
' operation of the framework or of the Visual Basic runtime.
Imports Microsoft.VisualBasic.CompilerServices

Namespace Singletons
    Friend NotInheritable Class Sentinel0239
        Friend Shared Function Concat(ByVal first As Object, ByVal second As Object) As String
            Return String.Concat(first, second)
        End Function

        Friend Shared Function ConcatText(ByVal first As Object, ByVal second As Object) As String
            Return String.Concat(first, second)
        End Function

        Friend Shared Function Combine(ByVal first As Object, ByVal second As Object) As String
            Return String.Concat(first, second)
        End Function

        Friend Shared Function Join(ByVal first As Object, ByVal second As Object) As String
            Return String.Concat(first, second)
        End Function

        Friend Shared Function Format(ByVal first As Object, ByVal second As Object) As String
            Return String.Concat(first, second)
        End Function

        Friend Shared Function DecryptV2(ByVal first As Object, ByVal second As Object) As String
            Return String.Concat(first, second)
        End Function

        Friend Shared Function ftgt(ByVal first As Object, ByVal second As Object) As String
            Return String.Concat(first, second)
        End Function
    End Class

    Friend NotInheritable Class Marker386
        Friend Shared Function Append(ByVal first As String, ByVal second As String) As String
            Return String.Concat(first, second)
        End Function

        Friend Shared Function Apply(ByVal first As String, ByVal second As String) As String
            Return String.Concat(first, second)
        End Function

        Friend Shared Function Combine(ByVal first As String, ByVal second As String) As String
            Return String.Concat(first, second)
        End Function

        Friend Shared Function hwne(ByVal first As String, ByVal second As String) As String
            Return String.Concat(first, second)
        End Function
    End Class

    Friend NotInheritable Class PathJoiner
        Friend Shared Function Join(ByVal first As String, ByVal second As String, ByVal third As String) As String
            Return String.Concat(first, second, third)
        End Function
    End Class

    Friend NotInheritable Class SelfHolder193
        Friend Shared Function FormatPath(ByVal format As String, ByVal arg0 As Object, ByVal arg1 As Object) As String
            Return String.Format(format, arg0, arg1)
        End Function

        Friend Shared Function jnrh(ByVal format As String, ByVal arg0 As Object, ByVal arg1 As Object) As String
            Return String.Format(format, arg0, arg1)
        End Function
    End Class

    Friend NotInheritable Class SingletonHolder32718
        Friend Shared Function kfsu(ByVal format As String, ByVal args As Object()) As String
            Return String.Format(format, args)
        End Function
    End Class

    Friend NotInheritable Class SingletonHolder07935
        Friend Shared Function Replace(ByVal text As String, ByVal oldValue As String, ByVal newValue As String) As String
            Return text.Replace(oldValue, newValue)
        End Function
    End Class

    Friend NotInheritable Class SingletonHolder36430
        Friend Shared Function fstg(ByVal text As String, ByVal value As String) As Boolean
            Return text.EndsWith(value)
        End Function
    End Class

    Friend NotInheritable Class SentinelPC
        Friend Shared Function Compare(ByVal left As String, ByVal right As String, ByVal textCompare As Boolean) As Integer
            Return Operators.CompareString(left, right, textCompare)
        End Function

        Friend Shared Function CompareText(ByVal left As String, ByVal right As String, ByVal textCompare As Boolean) As Integer
            Return Operators.CompareString(left, right, textCompare)
        End Function

        Friend Shared Function hbnq(ByVal left As String, ByVal right As String, ByVal textCompare As Boolean) As Integer
            Return Operators.CompareString(left, right, textCompare)
        End Function
    End Class

    Friend NotInheritable Class CobaltPillar
        Friend Shared Function CompareValues(ByVal left As Object, ByVal right As Object, ByVal textCompare As Boolean) As Boolean
            Return Operators.ConditionalCompareObjectEqual(left, right, textCompare)
        End Function
    End Class

    Friend NotInheritable Class Sentinel0536
        Friend Shared Function GetValue(ByVal value As Object) As Object
            Return System.Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(value)
        End Function

        Friend Shared Function Unwrap(ByVal value As Object) As Object
            Return System.Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(value)
        End Function

        Friend Shared Function lhsh(ByVal value As Object) As Object
            Return System.Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(value)
        End Function
    End Class

    Friend NotInheritable Class TidalVessel
        Friend Shared Function mlbn(ByVal value As Integer) As String
            Return CStr(value)
        End Function

        Friend Shared Function GetKey(ByVal value As Integer) As String
            Return CStr(value)
        End Function

        Friend Shared Function GetString(ByVal value As Integer) As String
            Return CStr(value)
        End Function
    End Class

    Friend NotInheritable Class SingletonHolder3346
        Friend Shared Function ToDouble(ByVal text As String) As Double
            Return CDbl(text)
        End Function
    End Class

    Friend NotInheritable Class Sentinel20912
        Friend Shared Function ToDouble(ByVal value As Object) As Double
            Return CDbl(value)
        End Function
    End Class

    Friend NotInheritable Class LumenQuarry
        Friend Shared Function Add(ByVal left As Object, ByVal right As Object) As Object
            Return Operators.AddObject(left, right)
        End Function
    End Class

    Friend NotInheritable Class SingletonHolder3824
        Friend Shared Function Round(ByVal value As Double, ByVal digits As Integer) As Double
            Return Math.Round(value, digits)
        End Function
    End Class

    Friend NotInheritable Class DecimalFormatter
        Friend Shared Function Format(ByVal value As Double) As String
            Return CStr(value)
        End Function
    End Class

    Friend NotInheritable Class Holder32510
        Friend Shared Function ToText(ByVal value As Date) As String
            Return CStr(value)
        End Function
    End Class

    Friend NotInheritable Class SingletonHolder0596
        Friend Shared Function FormatDate(ByVal value As Date, ByVal format As String) As String
            Return value.ToString(format)
        End Function
    End Class

    Friend NotInheritable Class OnyxMantle
        Friend Shared Function ToDate(ByVal text As String) As Date
            Return CDate(text)
        End Function
    End Class

    Friend NotInheritable Class DateParser
        Friend Shared Function Parse(ByVal text As String) As Date
            Return CDate(text)
        End Function
    End Class

    Friend NotInheritable Class SingletonHolder18837
        Friend Shared Function GetNow() As Date
            Return Date.Now
        End Function

        Friend Shared Function hcxd() As Date
            Return Date.Now
        End Function
    End Class

    Friend NotInheritable Class InstanceHolder00610
        Friend Shared Function CreateException(ByVal message As String) As Exception
            Return New Exception(message)
        End Function

        Friend Shared Function kgft(ByVal message As String) As Exception
            Return New Exception(message)
        End Function
    End Class

    Friend NotInheritable Class Sentinel0513
        Friend Shared Function Exists(ByVal path As String) As Boolean
            Return System.IO.Directory.Exists(path)
        End Function
    End Class

    Friend NotInheritable Class Holder19410
        Friend Shared Sub CreateFolder(ByVal path As String)
            System.IO.Directory.CreateDirectory(path)
        End Sub
    End Class

    Friend NotInheritable Class InstanceHolder17334
        Friend Shared Function gplo(ByVal path As String) As Boolean
            Return System.IO.File.Exists(path)
        End Function
    End Class

    Friend NotInheritable Class InstanceHolder21634
        Friend Shared Function GetValue() As String
            Return Application.StartupPath
        End Function

        Friend Shared Function gpsp() As String
            Return Application.StartupPath
        End Function

        Friend Shared Function GetBasePath() As String
            Return Application.StartupPath
        End Function

        Friend Shared Function GetBaseValue() As String
            Return Application.StartupPath
        End Function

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

    Friend NotInheritable Class Sentinel1807
        Friend Shared Function lgvb(ByVal securityMode As Integer) As System.ServiceModel.BasicHttpBinding
            Return New System.ServiceModel.BasicHttpBinding(CType(securityMode, System.ServiceModel.BasicHttpSecurityMode))
        End Function
    End Class

    Friend NotInheritable Class SingletonHolder37729
        Friend Shared ReadOnly Property TextEncoding As System.Text.Encoding
            Get
                Return System.Text.Encoding.UTF8
            End Get
        End Property
    End Class

    Friend NotInheritable Class ColorDefaults
        Friend Shared Function GetColor() As Color
            Return Color.Empty
        End Function
    End Class

    Friend NotInheritable Class QueryKeys
        ''' <summary>
        ''' One value for the whole process, Nothing until something assigns it.
        ''' </summary>
        Friend Shared KeyNames As String()
    End Class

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
