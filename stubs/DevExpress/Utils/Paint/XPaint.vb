' Plain stand-in for DevExpress.Utils.Paint.XPaint: a plain class.
Namespace DevExpress.Utils.Paint
    Public Class XPaint
    End Class
End Namespace
