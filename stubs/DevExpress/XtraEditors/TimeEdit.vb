' Plain stand-in for DevExpress.XtraEditors.TimeEdit: a DateEdit (DateTimePicker) showing the time of day.
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    Public Class TimeEdit
        Inherits DateEdit

        Public Sub New()
            ' The time format is fixed here, while DevExpress reads it from Properties.
            Format = DateTimePickerFormat.Time
            ShowUpDown = True
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemTimeEdit
            Get
                Return DirectCast(PropertiesCore, RepositoryItemTimeEdit)
            End Get
        End Property

        Protected Overrides Function CreateProperties() As RepositoryItemButtonEdit
            Return New RepositoryItemTimeEdit()
        End Function
    End Class
End Namespace
