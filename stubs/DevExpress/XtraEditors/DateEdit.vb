' Plain stand-in for DevExpress.XtraEditors.DateEdit: a WinForms DateTimePicker whose EditValue is its date, or Nothing when empty.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    Public Class DateEdit
        Inherits DateTimePicker

        Private _properties As RepositoryItemButtonEdit
        ''' <summary>
        ''' The picker always shows some date, so only this flag marks the editor empty, where
        ''' DevExpress's DateEdit shows a blank box.
        ''' </summary>
        Private _isNull As Boolean = True
        Private _applying As Boolean

        Public Event EditValueChanged As EventHandler
        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler

        Public Property MenuManager As Object
        Public Property StyleController As Object

        Public ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return DirectCast(PropertiesCore, RepositoryItemDateEdit)
            End Get
        End Property

        Protected ReadOnly Property PropertiesCore As RepositoryItemButtonEdit
            Get
                If _properties Is Nothing Then
                    _properties = CreateProperties()
                    _properties.OwnerEdit = Me
                End If
                Return _properties
            End Get
        End Property

        Protected Overridable Function CreateProperties() As RepositoryItemButtonEdit
            Return New RepositoryItemDateEdit()
        End Function

        ' Nothing, DBNull or a date the picker can't show leave the editor empty.
        Public Property EditValue As Object
            Get
                If _isNull Then Return Nothing
                Return Value
            End Get
            Set(v As Object)
                Dim wasNull = _isNull
                Dim before = Value
                If v Is Nothing OrElse IsDBNull(v) OrElse (TypeOf v Is String AndAlso CStr(v) = "") Then
                    _isNull = True
                Else
                    Dim d = Convert.ToDateTime(v)
                    _isNull = d < MinDate OrElse d > MaxDate
                    If Not _isNull Then
                        _applying = True
                        Value = d
                        _applying = False
                    End If
                End If
                If wasNull <> _isNull OrElse before <> Value Then OnEditValueChanged(EventArgs.Empty)
            End Set
        End Property

        Public Property DateTime As Date
            Get
                Return If(_isNull, Date.MinValue, Value)
            End Get
            Set(v As Date)
                EditValue = v
            End Set
        End Property

        Protected Overrides Sub OnValueChanged(e As EventArgs)
            MyBase.OnValueChanged(e)
            If _applying Then Return
            ' A change by the user always yields a date, because the picker cannot be cleared,
            ' while DevExpress's DateEdit lets the user clear it, for example with Ctrl+Delete.
            _isNull = False
            OnEditValueChanged(e)
        End Sub

        Protected Overridable Sub OnEditValueChanged(e As EventArgs)
            RaiseEvent EditValueChanged(Me, e)
            PropertiesCore.RaiseEditValueChanged(Me, e)
        End Sub

        ' The drop-down button: ButtonPressed and ButtonClick name the Combo button.
        Protected Overrides Sub OnDropDown(e As EventArgs)
            MyBase.OnDropDown(e)
            Dim args As New ButtonPressedEventArgs(New EditorButton(ButtonPredefines.Combo))
            RaiseEvent ButtonPressed(Me, args)
            RaiseEvent ButtonClick(Me, args)
            PropertiesCore.RaiseButtonClick(Me, args.Button)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            PropertiesCore.RaiseKeyDown(Me, e)
        End Sub
    End Class
End Namespace
