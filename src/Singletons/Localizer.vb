Namespace Singletons
''' <summary>
''' The program's text localizer (AppGlobals.LocalizerGlobal). The screens name it under several
''' names (TextLocalizer, TextLocalizer2, FormLocalizer ...); they point here.
''' </summary>
Public Class Localizer
End Class
End Namespace
