' Holds the form's class-level state: a nested ID-and-quantity pair, the selected data row, a
' HistoryTracker reference, the scanner's last value and reading flag, a validation flag and a
' text field.
Imports DevExpress.XtraBars
Imports MbDataSet.DocumentosDataTable
Imports MbDataSet.DetalleDocumentosRow
Imports MbDataSet.DocumentosLotesDataTable
Imports MbDataSet.DetalleDocumentosLotesDataTable
Imports MbDataSet.DocumentosIncidenciasDataTable
Imports MbDataSet.DetalleDocumentosIncidenciasDataTable
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns

Namespace Singletons
Public Class PurchaseReceiptForm2

#Region "Variables de Clase"

    ''' <summary>
    ''' Pairs an integer ID with a Double quantity, so fractional amounts can be kept per ID.
    ''' </summary>
    Public Class ItemQuantity
        Public Property ID As Integer
        Public Property Cantidad As Double
    End Class
    Public Property drSelected As DataRow

    Private frm As HistoryTracker

    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so comparing it needs no null check before
    ''' anything is stored.
    ''' </summary>
    Private Property LastScanned As String = ""
    ''' <summary>
    ''' Defaults to False until code sets it.
    ''' </summary>
    Private Property LeyendoScanner As Boolean

    Public Property ValidarContraRequisicion As Boolean

    Public Property IncidenciasListadoStr As String

#End Region


End Class
End Namespace
