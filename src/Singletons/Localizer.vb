Namespace Singletons
''' <summary>
''' The program's text localizer (AppGlobals.LocalizerGlobal). The screens name it under several
''' names (TextLocalizer, TextLocalizer2, FormLocalizer ...); they point here. No translation table
''' is part of the program's files, so every text stays in the program's own language.
''' </summary>
Public Class Localizer

    Public Sub New()
    End Sub

    ''' <summary>
    ''' A screen's localizer: the texts are the same for every screen.
    ''' </summary>
    Public Sub New(owner As Control)
    End Sub

    ''' <summary>
    ''' The text for a key: with no translation table it is the default text.
    ''' </summary>
    Public Function Translate(key As String, defaultText As String) As String
        Return defaultText
    End Function
End Class
End Namespace
