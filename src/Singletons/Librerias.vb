Namespace Singletons
    ''' <summary>
    ''' Shared helpers of the bank screens: numbered messages and the state of a form's bar buttons.
    ''' </summary>
    Friend Module Librerias
        ''' <summary>
        ''' The message of a number; the messages are hidden like the program's other strings.
        ''' </summary>
        Friend Function ObtieneMensaje(ByVal id As Integer) As String
            Return SecondaryResource.GetString2(id)
        End Function

        ''' <summary>
        ''' Enables or disables the form's bar buttons named in the comma-separated list, or all of
        ''' them for "All".
        ''' </summary>
        Friend Sub BarButtonState(ByVal form As Form, ByVal names As String, ByVal state As Boolean)
            For Each ribbon In form.Controls.OfType(Of DevExpress.XtraBars.Ribbon.RibbonControl)()
                For Each item As DevExpress.XtraBars.BarItem In ribbon.Items
                    If names = "All" OrElse names.Split(","c).Contains(item.Name) Then item.Enabled = state
                Next
            Next
        End Sub
    End Module
End Namespace
