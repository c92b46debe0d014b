' Plain stand-in for DevExpress.XtraReports.UI.XtraReport: a report component that shows its data in a plain window and prints or exports it as plain text.
Namespace DevExpress.XtraReports.UI
    Public Class XtraReport
        Inherits XtraReportBase

        Public ReadOnly Property CalculatedFields As New List(Of CalculatedField)
        Public ReadOnly Property PrintingSystem As New DevExpress.XtraPrinting.PrintingSystemBase()

        Public Sub ShowPreview()
            PreviewForm().Show()
        End Sub

        Public Sub ShowPreviewDialog()
            Using form = PreviewForm()
                form.ShowDialog()
            End Using
        End Sub

        ' A plain window with a grid of the report's rows.
        Private Function PreviewForm() As Form
            Dim form As New Form() With {.Text = If(Name <> "", Name, Me.GetType().Name), .Size = New Size(800, 600)}
            Dim grid As New DataGridView() With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}
            form.Controls.Add(grid)
            grid.DataSource = DataSource
            grid.DataMember = DataMember
            Return form
        End Function

        Public Sub Print(Optional printerName As String = "")
            Dim lines = DataLines()
            Dim nextLine = 0
            Using doc As New System.Drawing.Printing.PrintDocument()
                If printerName <> "" Then doc.PrinterSettings.PrinterName = printerName
                AddHandler doc.PrintPage,
                    Sub(s, e)
                        Dim font = SystemFonts.DefaultFont
                        Dim y As Single = e.MarginBounds.Top
                        While nextLine < lines.Count AndAlso y + font.GetHeight(e.Graphics) <= e.MarginBounds.Bottom
                            e.Graphics.DrawString(lines(nextLine), font, Brushes.Black, e.MarginBounds.Left, y)
                            y += font.GetHeight(e.Graphics)
                            nextLine += 1
                        End While
                        e.HasMorePages = nextLine < lines.Count
                    End Sub
                PrintingSystem.RaiseStartPrint(New DevExpress.XtraPrinting.PrintDocumentEventArgs(doc))
                doc.Print()
            End Using
        End Sub

        ' Writes the report's data as plain text.
        Public Sub ExportToPdf(path As String)
            IO.File.WriteAllLines(path, DataLines())
        End Sub

        ' Writes the report's data as plain tab-separated text.
        Public Sub ExportToXlsx(path As String)
            IO.File.WriteAllLines(path, DataLines())
        End Sub
    End Class
End Namespace
