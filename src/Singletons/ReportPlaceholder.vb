' Sealed class with an empty public constructor and no state.
Imports System.Drawing.Printing

Namespace Singletons
    Public NotInheritable Class ReportPlaceholder

        Public Sub New()

        End Sub
    End Class
End Namespace
