' Plain stand-in for DevExpress.Utils.Trimming: an enum.
Namespace DevExpress.Utils
    Public Enum Trimming
        [Default]
        None
        Character
        Word
        EllipsisCharacter
        EllipsisWord
        EllipsisPath
    End Enum
End Namespace
