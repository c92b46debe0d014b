' Plain stand-in for DevExpress.Utils.WordWrap: an enum.
Namespace DevExpress.Utils
    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum
End Namespace
