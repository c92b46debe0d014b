' Plain stand-in for DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit: a RepositoryItemButtonEdit holding a spin editor's limits.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit

        Private _minValue As Decimal
        Private _maxValue As Decimal

        ' Both limits 0 mean no limit.
        Public Property MinValue As Decimal
            Get
                Return _minValue
            End Get
            Set(value As Decimal)
                _minValue = value
                ApplyLimits()
            End Set
        End Property

        Public Property MaxValue As Decimal
            Get
                Return _maxValue
            End Get
            Set(value As Decimal)
                _maxValue = value
                ApplyLimits()
            End Set
        End Property

        Friend Sub ApplyLimits()
            Dim box = TryCast(OwnerEdit, NumericUpDown)
            If box Is Nothing Then Return
            If _minValue = 0D AndAlso _maxValue = 0D Then
                box.Minimum = Decimal.MinValue
                box.Maximum = Decimal.MaxValue
            Else
                box.Minimum = _minValue
                box.Maximum = Math.Max(_minValue, _maxValue)
            End If
        End Sub
    End Class
End Namespace
