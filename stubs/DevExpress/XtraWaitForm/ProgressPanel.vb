' Plain stand-in for DevExpress.XtraWaitForm.ProgressPanel: a WinForms Panel showing a caption over a description.
Namespace DevExpress.XtraWaitForm
    Public Class ProgressPanel
        Inherits Panel

        Private ReadOnly _caption As New Label With {.Dock = DockStyle.Top, .AutoSize = True, .Font = New Font(SystemFonts.DefaultFont, FontStyle.Bold)}
        Private ReadOnly _description As New Label With {.Dock = DockStyle.Top, .AutoSize = True}

        Public Sub New()
            Controls.Add(_description)
            Controls.Add(_caption)
        End Sub

        ''' <summary>
        ''' Stored but ignored here; in the library it makes the panel's height fit its content.
        ''' </summary>
        Public Property AutoHeight As Boolean

        Public Property Caption As String
            Get
                Return _caption.Text
            End Get
            Set(value As String)
                _caption.Text = value
            End Set
        End Property

        Public Property Description As String
            Get
                Return _description.Text
            End Get
            Set(value As String)
                _description.Text = value
            End Set
        End Property
    End Class
End Namespace
