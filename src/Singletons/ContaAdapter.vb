' Runs queries described by a QueryRequest in the public _request field, which holds a Tipo, the Q
' query info, a result shape (Window or Text) and a call style (NowUI, Async or Callback). A
' TaskWorker, which is a BackgroundWorker carrying an ID, sends both DoWork and ProgressChanged to
' RunMethod. ProgressBar, ID and IgnoreErrors are options the caller sets beforehand.
Namespace Singletons
Partial Public Class QueryRunner
    Friend bw As New TaskWorker
    Public _request As New QueryRequest
    Public Class QueryRequest
        Enum ResultType
            Window
            Text
        End Enum
        Enum MethodKind
            NowUI
            [Async]
            Callback
        End Enum

#Region " Statuses "

        Public Property Tipo As Integer = PrimaryResource.GetConstant(1945592)
        Friend _values As String() = QueryKeys.KeyNames
        Public Property Q As ElraDor.IxvibexComprasQueries.IxvibexQueryInfo = New ElraDor.IxvibexComprasQueries.IxvibexQueryInfo()
#End Region

        Public Property TipoResultado As ResultType = CType(PrimaryResource.GetConstant(1945596), ResultType)
        Public Property Metodo As MethodKind = CType(PrimaryResource.GetConstant(1945600), MethodKind)
    End Class

    Sub New()
        ' BackgroundWorker raises DoWork on a thread-pool thread and ProgressChanged on the thread
        ' that started it when that thread has a synchronization context, so RunMethod is entered
        ' from both.
        AddHandler bw.DoWork, AddressOf RunMethod
        AddHandler bw.ProgressChanged, AddressOf RunMethod
    End Sub

    Private _ProgressBar As DevExpress.XtraBars.BarEditItem
    Private _ID As String = ""

    ''' <summary>
    ''' Errors are ignored by default exactly when the constant read here is nonzero.
    ''' </summary>
    Private _IgnoreErrors As Boolean = PrimaryResource.GetConstant(1333796) <> 0
    Public Property ProgressBar() As DevExpress.XtraBars.BarEditItem
        Get
            Return _ProgressBar
        End Get
        Set(ByVal value As DevExpress.XtraBars.BarEditItem)
            _ProgressBar = value
        End Set
    End Property

    Public Property ID() As String
        Get
            Return _ID
        End Get
        Set(ByVal value As String)
            _ID = value
        End Set
    End Property

    Public Property IgnoreErrors() As Boolean
        Get
            Return _IgnoreErrors
        End Get
        Set(ByVal value As Boolean)
            _IgnoreErrors = value
        End Set
    End Property


    Private Sub RunMethod(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

End Class

Friend Class TaskWorker
    Inherits System.ComponentModel.BackgroundWorker

    Public Property ID As String = ""
End Class
End Namespace
