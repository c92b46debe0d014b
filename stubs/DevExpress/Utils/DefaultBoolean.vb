' Plain stand-in for DevExpress.Utils.DefaultBoolean: an enum.
Namespace DevExpress.Utils
    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum
End Namespace
