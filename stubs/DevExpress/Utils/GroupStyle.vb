' Plain stand-in for DevExpress.Utils.GroupStyle: an enum.
Namespace DevExpress.Utils
    Public Enum GroupStyle
        [Default]
        Title
        Light
        Card
        Inherited
    End Enum
End Namespace
