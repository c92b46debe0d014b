' Plain stand-in for DevExpress.Utils.HorzAlignment: an enum.
Namespace DevExpress.Utils
    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum
End Namespace
