' Plain stand-in for DevExpress.XtraEditors.Controls.EditorButtonCollection: a list of EditorButtons.
Namespace DevExpress.XtraEditors.Controls
    Public Class EditorButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)

        Public Sub AddRange(buttons As EditorButton())
            For Each b In buttons
                Add(b)
            Next
        End Sub
    End Class
End Namespace
