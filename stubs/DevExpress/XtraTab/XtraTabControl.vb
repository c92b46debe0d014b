' Plain stand-in for DevExpress.XtraTab.XtraTabControl: a WinForms TabControl raising SelectedPageChanged.
Namespace DevExpress.XtraTab
    Public Class XtraTabControl
        Inherits TabControl

        Public Event SelectedPageChanged As TabPageChangedEventHandler

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(TryCast(SelectedTab, XtraTabPage)))
        End Sub
    End Class

    Public Class TabPageChangedEventArgs
        Inherits EventArgs

        Public Sub New(page As XtraTabPage)
            Me.Page = page
        End Sub

        ''' <summary>
        ''' Only the new page is given; the library's arguments also carry PrevPage, the page left.
        ''' </summary>
        Public ReadOnly Property Page As XtraTabPage
    End Class

    Public Delegate Sub TabPageChangedEventHandler(sender As Object, e As TabPageChangedEventArgs)
End Namespace
