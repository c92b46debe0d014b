' Plain stand-in for DevExpress.XtraEditors.Controls.ButtonPredefines: an enum.
Namespace DevExpress.XtraEditors.Controls
    ''' <summary>
    ''' Only some DevExpress members appear.
    ''' </summary>
    Public Enum ButtonPredefines
        Glyph
        Combo
        Ellipsis
        Delete
        OK
        Plus
        Minus
        Search
        Clear
        SpinUp
        SpinDown
    End Enum
End Namespace
