Namespace Singletons
''' <summary>
''' Whether the program's save file has been written (read by DocumentsForm3). Nothing in the
''' program's files sets it, so it stays False.
''' </summary>
Module AppSaveFile
    Public guardado As Boolean
End Module
End Namespace
