' The hotel, audit and farm screens: each loads the tables its grids show, and a missing server
' shows its error in the caption.
Public Class HotelTests

    ''' <summary>
    ''' Pumps the message loop every 20 ms until Listo returns True or 60 seconds pass. It returns
    ''' in either case, so each caller asserts the outcome itself.
    ''' </summary>
    Private Shared Sub Esperar(ByVal Listo As Func(Of Boolean))
        Dim Limite = Now.AddSeconds(60)
        While Not Listo() AndAlso Now < Limite
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    <Fact>
    Public Sub HotelCheckInFormLoadWorkerFillsCheckInsOrShowsServerError()
        Using form As New Singletons.HotelCheckInForm()
            Dim Caption = form.Text
            form.Show()
            ' The wait ends on either outcome of the background load: rows in HOT_CheckInInfo, or
            ' a caption that differs from the first one because it carries the server error.
            Esperar(Function() form.Text <> Caption OrElse form.DS_HOTEL.HOT_CheckInInfo.Count > 0)
            Assert.Same(form.HOTCheckInInfoRoomsBindingSource, form.GridControl1.DataSource)
            Assert.True(form.DS_HOTEL.HOT_CheckInInfo.Count > 0 OrElse form.Text <> Caption)
        End Using
    End Sub

    <Fact>
    Public Sub RoomsFormLoadReadsRoomsOrShowsServerError()
        Using form As New Singletons.RoomsForm()
            Dim Caption = form.Text
            form.Show()
            Application.DoEvents()
            Assert.Same(form.HOTRoomsBindingSource1, form.GridControl4.DataSource)
            Assert.True(form.DS_HOTEL.HOT_Rooms.Count > 0 OrElse form.Text <> Caption)
        End Using
    End Sub

    <Fact>
    Public Sub CheckInMovementsFormEscapeClosesTheScreen()
        Dim form As New Singletons.CheckInMovementsForm()
        form.Show()
        Application.DoEvents()
        ' ProcessDialogKey is protected, so reflection calls it with Escape as the key. The test
        ' passes only if the form is disposed afterwards, which is what Close does to a form shown
        ' without a modal loop.
        Dim Tecla = GetType(Singletons.CheckInMovementsForm).GetMethod("ProcessDialogKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Tecla.Invoke(form, New Object() {Keys.Escape})
        Assert.True(form.IsDisposed)
    End Sub

End Class
