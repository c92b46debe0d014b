' Holds a product id, image bytes, a file name and a target PictureEdit, and owns a cancellable
' BackgroundWorker whose work and completion handlers are attached in the constructor and which
' Dispose releases.
Namespace Singletons
Partial Public Class ProductImageLoader
    Implements IDisposable

    Public Property IDProducto As String
    Public Property Imagen As Byte()
    Public Property ImagenFileName As String
    Public Property StoreLocal As Boolean
    Public Property PictureEdit As DevExpress.XtraEditors.PictureEdit
    ''' <summary>
    ''' No member uses a Handles clause for this field, so its events are wired by the AddHandler
    ''' calls in the constructor.
    ''' </summary>
    Private WithEvents CargaAsync As ComponentModel.BackgroundWorker
    Private _cancel_carga_asincrona As Boolean

    Public Sub New()
        Me.IDProducto = ""
        Me.ImagenFileName = ""
        Me.StoreLocal = True
        Me.PictureEdit = Nothing
        Me.CargaAsync = New ComponentModel.BackgroundWorker
        ' CancelAsync on the worker throws InvalidOperationException unless this is True.
        Me.CargaAsync.WorkerSupportsCancellation = True
        AddHandler CargaAsync.DoWork, AddressOf CargaAsync_DoWork
        AddHandler CargaAsync.RunWorkerCompleted, AddressOf CargaAsync_RunWorkerCompleted
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Me.Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

    ''' <summary>
    ''' Releases the worker only when disposing is True, which is the case when it is called through
    ''' the public Dispose.
    ''' </summary>
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If disposing Then CargaAsync.Dispose()
    End Sub

    Private Sub CargaAsync_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
    End Sub

    Private Sub CargaAsync_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
    End Sub
End Class
End Namespace
