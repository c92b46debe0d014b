' Plain stand-in for DevExpress.XtraPdfViewer.PdfViewer: a Panel that names the document it is given, PDF rendering is not rebuilt.
Namespace DevExpress.XtraPdfViewer
    Public Class PdfViewer
        Inherits Panel

        ' The file is only named on the panel.
        Public Property DocumentFilePath As String = ""

        Public Sub LoadDocument(path As String)
            DocumentFilePath = path
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, DocumentFilePath, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class
End Namespace
