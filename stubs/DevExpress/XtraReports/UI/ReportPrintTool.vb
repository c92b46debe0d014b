' Plain stand-in for DevExpress.XtraReports.UI.ReportPrintTool: a plain class that shows and prints the report it is given.
Namespace DevExpress.XtraReports.UI
    Public Class ReportPrintTool
        Public Sub New(report As XtraReport)
            Me.Report = report
        End Sub

        Public ReadOnly Property Report As XtraReport

        Public ReadOnly Property PrintingSystem As DevExpress.XtraPrinting.PrintingSystemBase
            Get
                Return Report.PrintingSystem
            End Get
        End Property

        Public Sub ShowPreview()
            Report.ShowPreview()
        End Sub

        Public Sub ShowPreviewDialog()
            Report.ShowPreviewDialog()
        End Sub

        Public Sub Print(Optional printerName As String = "")
            Report.Print(printerName)
        End Sub
    End Class
End Namespace
