' Holds the DataTable given to the constructor and a ShowMensajesError flag that starts as True.
Namespace Singletons
Public NotInheritable Class ErrorDisplayOptions

    Private TablaErrores As System.Data.DataTable

    Private _ShowMensajesError As Boolean

    Sub New(ByRef TablaErrores As System.Data.DataTable)
        'Asignemos la variable sobre la que se va a trabajar

        Me.ShowMensajesError = True
        ' The field keeps the object itself, so reassigning the caller's ByRef variable later does
        ' not change it.
        Me.TablaErrores = TablaErrores
    End Sub

    Public Property ShowMensajesError() As Boolean
        Get
            Return Me._ShowMensajesError
        End Get
        Set(ByVal value As Boolean)
            Me._ShowMensajesError = value
        End Set
    End Property

End Class
End Namespace
