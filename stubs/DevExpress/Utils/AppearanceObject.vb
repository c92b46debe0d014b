' Plain stand-in for DevExpress.Utils.AppearanceObject: a plain class holding a control's colours, font and text options.
Namespace DevExpress.Utils
    Public Class AppearanceObject
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public ReadOnly Property TextOptions As New TextOptions()
        Public ReadOnly Property Options As New AppearanceOptions()
    End Class

    Public Class AppearanceOptions
        Public Property UseForeColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class
End Namespace
