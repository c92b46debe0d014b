' Makes a report print a chosen number of copies. The constructor attaches SetCopies to the
' report's StartPrint event, which reads the stored count at print time, so later changes still
' apply.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Namespace Singletons
Partial Public Class ReportPrinter

#Region "Properties"

    Private _c_NumeroCopias As Integer
    Public Property _NumeroCopias() As Integer
        Get
            Return _c_NumeroCopias
        End Get
        Set(ByVal value As Integer)
            _c_NumeroCopias = value
        End Set
    End Property

#End Region

    Public Sub New(ByRef Reporte As XtraReport, ByVal Copias As Integer)
        _NumeroCopias = 1
        ' Zero or negative requests print one copy.
        If Copias <= 0 Then Copias = 1
        _NumeroCopias = Copias
        AddHandler Reporte.PrintingSystem.StartPrint, AddressOf SetCopies
    End Sub

    ''' <summary>
    ''' Gives the document about to print the number of copies asked for.
    ''' </summary>
    Private Sub SetCopies(sender As Object, e As PrintDocumentEventArgs)
        ' CShort throws OverflowException above 32767.
        e.PrintDocument.PrinterSettings.Copies = CShort(_NumeroCopias)
    End Sub
End Class
End Namespace
