' Plain stand-in for FastColoredTextBoxNS.FastColoredTextBox, a code editor control that is not served: a multi-line WinForms text box with no colouring.
Imports System.Windows.Forms

Namespace FastColoredTextBoxNS
    Public Class FastColoredTextBox
        Inherits TextBox

        Public Sub New()
            Multiline = True
            AcceptsTab = True
            ScrollBars = ScrollBars.Both
            WordWrap = False
        End Sub
    End Class
End Namespace
