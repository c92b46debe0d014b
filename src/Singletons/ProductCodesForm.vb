' A dialog form that carries a product ID string and closes when F3 is pressed; its Load event is
' wired in the constructor to a handler that currently does nothing.
Imports System.Data.SqlClient
Imports ElraDor.MBDA
Imports DevExpress.XtraGrid.Views.Grid

Namespace Singletons
Public Class ProductCodesForm

    Public Sub New()
        InitializeComponent()
        AddHandler Load, AddressOf ProductCodesForm_Load
    End Sub

#Region "/* Declaraciones */"
    Public Property IDProducto As String
#End Region

#Region "/* Propiedades */"

#End Region

#Region "/* Eventos */"
#End Region

#Region "/* Métodos */"

#End Region

#Region "/* Metodos WebServices / SignalR */"
#End Region

#Region "/* Tasks */"

#End Region

#Region "/* Funciones */"
#End Region

#Region "/* SubRutinas */"

#End Region

    Protected Overloads Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        Select Case keyData
            ' F3 closes the form, but the key still falls through to the base call below.
            Case Keys.F3
                Close()
        End Select
        ' Every key, F3 included, reaches the base class so its standard dialog keys keep working.
        Return MyBase.ProcessDialogKey(keyData)
    End Function


    Private Sub ProductCodesForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
End Class
End Namespace
