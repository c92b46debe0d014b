' Plain stand-in for MB_ENGINEER.Clases.agrgproA, the dialog of the company's engineering library
' that assigns products to a group: it is not to be had here, so the dialog closes with no
' assignment (DialogResult Cancel).
Imports System.Windows.Forms

Namespace MB_ENGINEER.Clases
    Public Class agrgproA
        Inherits Form
    End Class
End Namespace
