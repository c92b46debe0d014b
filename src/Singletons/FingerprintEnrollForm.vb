' An XtraForm that holds an AttendanceSession, a reader callback taking ReaderEventArgs plus an
' object, flags for enrolment state, and events that hand captured fingerprints to subscribers as
' one string or a string array.
Imports System.Drawing.Imaging
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.TextBox
Imports DevExpress.XtraEditors

Namespace Singletons
Partial Public NotInheritable Class FingerprintEnrollForm
    Inherits XtraForm

    Private FuncionesBio As AttendanceSession

    ''' <summary>
    ''' Declared Friend, so other code in the same assembly can assign the handler.
    ''' </summary>
    Friend _readerCallback As Action(Of AttendanceSession.ReaderEventArgs, Object)

    Public Property EnrolarDedos As Integer
    Public Property Enrolar As Boolean
    Public Property IsEnroling As Boolean
    Public Property CloseOnFinish As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub
#Region " Enrolador Dedos de la mano"
    Public Delegate Sub FingerprintCapturedHandler(ByVal Huella As String)
    Public Delegate Sub FingerprintsCapturedHandler(ByVal Huellas() As String)

    Public Event FingerprintCaptured As FingerprintCapturedHandler
    Public Event FingerprintsCaptured As FingerprintsCapturedHandler
#End Region

End Class
End Namespace
