' Plain stand-in for DevExpress.XtraEditors.SpinEdit: a WinForms NumericUpDown whose EditValue is its Value.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    Public Class SpinEdit
        Inherits NumericUpDown

        Private _properties As RepositoryItemSpinEdit

        Public Event EditValueChanged As EventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler

        Public Property MenuManager As Object
        Public Property StyleController As Object

        Public Sub New()
            DecimalPlaces = 2
            Properties.ApplyLimits()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                If _properties Is Nothing Then
                    _properties = New RepositoryItemSpinEdit()
                    _properties.OwnerEdit = Me
                End If
                Return _properties
            End Get
        End Property

        ' Nothing and DBNull show 0.
        Public Property EditValue As Object
            Get
                ' Always a Decimal, so a Nothing given to the setter reads back as 0, unlike
                ' DevExpress, where EditValue can stay null.
                Return Value
            End Get
            Set(v As Object)
                Value = If(v Is Nothing OrElse IsDBNull(v), 0D, Convert.ToDecimal(v))
            End Set
        End Property

        Protected Overrides Sub OnValueChanged(e As EventArgs)
            MyBase.OnValueChanged(e)
            RaiseEvent EditValueChanged(Me, e)
            Properties.RaiseEditValueChanged(Me, e)
        End Sub

        Public Overrides Sub UpButton()
            MyBase.UpButton()
            Press(ButtonPredefines.SpinUp)
        End Sub

        Public Overrides Sub DownButton()
            MyBase.DownButton()
            Press(ButtonPredefines.SpinDown)
        End Sub

        Private Sub Press(kind As ButtonPredefines)
            Dim args As New ButtonPressedEventArgs(New EditorButton(kind))
            RaiseEvent ButtonPressed(Me, args)
            Properties.RaiseButtonClick(Me, args.Button)
        End Sub
    End Class
End Namespace
