Namespace Singletons
    Partial Friend NotInheritable Class DisposableBuffer
        Implements IDisposable

        ''' <summary>
        ''' The only field ReleaseResources clears; the string fields keep their values after
        ''' disposal.
        ''' </summary>
        Private ImageData As Byte()
        Private Set_altHead As String
        Public Set_altFoot As String
        Public Source As String
        Private Set_NroSec As String
        Private Set_TieneNumeroSecuencia As Boolean

        ''' <summary>
        ''' ImageData is released only when PrimaryResource.GetConstant returns nonzero; on zero the
        ''' buffer stays set, yet finalization is still suppressed.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            ' If ReleaseResources throws, SuppressFinalize is skipped and the finalizer can still
            ' run.
            Me.ReleaseResources(PrimaryResource.GetConstant(178836) <> 0)
            GC.SuppressFinalize(Me)
        End Sub

        Private Sub ReleaseResources(disposing As Boolean)
            ' With disposing False nothing is changed.
            If disposing Then ImageData = Nothing
        End Sub

        Public Function Decrypt(ByVal texto As String) As String
        End Function

    End Class
End Namespace
