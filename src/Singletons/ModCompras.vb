Namespace Singletons
''' <summary>
''' The purchasing screens' shared caption and icon (DocumentRelationsForm takes them). Nothing in
''' the program's files sets them: the caption stays empty and the form keeps its default icon.
''' </summary>
Module ModCompras
    Public aempre As String = ""
    Public Icono As Icon
End Module
End Namespace
