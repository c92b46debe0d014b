' Provides the deposit collection window's toolbar actions. Three bar buttons each build a fresh
' deposits screen and hand it to AddToTabbedView. The other toolbar handlers and the Load handler
' have empty bodies. The form also carries an enrollment form created along with it, and a DataSet
' property.
Imports System.Security.Cryptography
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports MB.Win.Login
Imports DevExpress.XtraSpreadsheet.Commands
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports ElraDor.TELLAZA
Imports ElraDor.TELLAZATableAdapters
Imports DevExpress.XtraEditors
Imports System.Net.Sockets
Imports System.Linq.Expressions
Imports MB.ERP.Winforms
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Design
Imports MB.Win.Reporteador

Namespace Singletons

''' <summary>
''' Declared NotInheritable, so no derived form can add to or change these handlers.
''' </summary>
Public NotInheritable Class DepositCollectionForm

    ''' <summary>
    ''' The As New initializer runs when this form is constructed, so each instance owns its own
    ''' enrollment form from the start.
    ''' </summary>
    Public Property LectorHuellaF As New FingerprintEnrollForm


#Disable Warning IDE1006 ' Estilos de nombres
    ''' <summary>
    ''' Has no initializer, so it holds Nothing until some code assigns it.
    ''' </summary>
    Public Property dsOnIdentified As DataSet
#Enable Warning IDE1006 ' Estilos de nombres


#Disable Warning IDE1006 ' Estilos de nombres
    ''' <summary>
    ''' Tied to the form's Load event, but its body is empty, so loading runs no extra work.
    ''' </summary>
    Private Sub verificarHuella_Proyecto() Handles Me.Load
#Enable Warning IDE1006 ' Estilos de nombres

    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick

    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick

    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem7.ItemClick
    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
    End Sub

    Private Sub BarButtonItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem9.ItemClick
        ' A new instance is built on every click, so repeated clicks pass AddToTabbedView separate
        ' screens rather than reusing one.
        AddToTabbedView(New Facturas_de_Venta_Por_Depositar)
    End Sub

    Private Sub BarButtonItem10_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem10.ItemClick
        ' Each click passes a new screen object here as well.
        AddToTabbedView(New Depositos_Confirmados)
    End Sub

    Private Sub BarButtonItem11_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem11.ItemClick
        ' Each click passes a new screen object here as well.
        AddToTabbedView(New Depositos_Conciliados)
    End Sub


End Class
End Namespace
