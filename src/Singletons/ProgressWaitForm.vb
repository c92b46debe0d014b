' A wait form whose caption and description setters hand each value to the base implementation
' first and then copy it onto the progress panel. Commands pass straight to the base.
Namespace Singletons
Partial Public NotInheritable Class ProgressWaitForm

    Public Sub New()
        InitializeComponent()
        ' Panel auto-height is switched on only when the resource constant is nonzero.
        Me.progressPanel1.AutoHeight = PrimaryResource.GetConstant(1859752) <> 0
    End Sub

#Region "Implementation of IWaitForm"

    Public Overrides Sub SetCaption(ByVal caption As String)
        MyBase.SetCaption(caption)
        Me.progressPanel1.Caption = caption
    End Sub
    Public Overrides Sub SetDescription(ByVal description As String)
        MyBase.SetDescription(description)
        Me.progressPanel1.Description = description
    End Sub
    ''' <summary>
    ''' No command is handled here beyond the base implementation.
    ''' </summary>
    Public Overrides Sub ProcessCommand(ByVal cmd As [Enum], ByVal arg As Object)
        MyBase.ProcessCommand(cmd, arg)
    End Sub

    Public Enum WaitFormStage
        None = 0
    End Enum
#End Region
End Class
End Namespace
