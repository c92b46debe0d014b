' Partial form that builds its controls on construction and exposes a settable face-recognition
' engine.
Imports DevExpress.Utils
Namespace Singletons
Partial Public Class VisitorLogForm

    Private History As HistoryTracker

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Property FaceMatcher As FaceRecognitionEngine

End Class
End Namespace
