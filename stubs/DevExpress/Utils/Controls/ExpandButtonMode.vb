' Plain stand-in for DevExpress.Utils.Controls.ExpandButtonMode: an enum.
Namespace DevExpress.Utils.Controls
    Public Enum ExpandButtonMode
        Normal
        Inverted
    End Enum
End Namespace
