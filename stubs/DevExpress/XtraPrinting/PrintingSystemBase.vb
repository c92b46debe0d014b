' Plain stand-in for DevExpress.XtraPrinting.PrintingSystemBase: a plain component raising StartPrint with the document about to print.
Namespace DevExpress.XtraPrinting
    Public Delegate Sub PrintDocumentEventHandler(sender As Object, e As PrintDocumentEventArgs)

    Public Class PrintDocumentEventArgs
        Inherits EventArgs

        Public Sub New(document As System.Drawing.Printing.PrintDocument)
            PrintDocument = document
        End Sub

        Public ReadOnly Property PrintDocument As System.Drawing.Printing.PrintDocument
    End Class

    Public Class PrintingSystemBase
        Inherits Component

        Public Event StartPrint As PrintDocumentEventHandler

        ''' <summary>
        ''' StartPrint fires only when code in this assembly calls this method, unlike DevExpress,
        ''' which raises it itself when printing starts.
        ''' </summary>
        Friend Sub RaiseStartPrint(e As PrintDocumentEventArgs)
            RaiseEvent StartPrint(Me, e)
        End Sub
    End Class
End Namespace
