Namespace Singletons
Public NotInheritable Class TableReference

    Private TablaErrores As System.Data.DataTable

    ''' <summary>
    ''' Only the reference is kept, so ByRef has no effect here. The caller's rows stay shared.
    ''' </summary>
    Sub New(ByRef TablaErrores As System.Data.DataTable)
        'Asignemos la variable sobre la que se va a trabajar
        Me.TablaErrores = TablaErrores
    End Sub
End Class
End Namespace
