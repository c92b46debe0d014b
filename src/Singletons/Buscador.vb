Imports System.Data.SqlClient
Namespace Singletons
''' <summary>
''' Search window over one table of the program's database: it lists the table's rows, and the row
''' chosen (double click or Aceptar) is DataRow, with DialogResult OK.
''' </summary>
Public Class Buscador
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents AceptarBtn As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' The table name is both the table read on load and the window caption.
    ''' </summary>
    Private ReadOnly Tabla As String

    Public Property DataRow As DataRow

    Public Sub New(Tabla As String, Tipo As Integer)
        Me.Tabla = Tabla
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.AceptarBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.AceptarBtn.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.AceptarBtn.Name = "AceptarBtn"
        Me.AceptarBtn.Text = "Aceptar"
        ' The button is added after the Fill grid, so it docks first and takes the bottom strip,
        ' and the grid fills what remains.
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.AceptarBtn)
        Me.Name = "Buscador"
        Me.Text = Tabla
    End Sub

    Private Sub Buscador_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Datos As New DataTable(Tabla)
        Try
            Using Conexion As New SqlConnection(My.Settings.ValleNexConnectionString)
                ' QuoteIdentifier brackets the name, so the name is read as one identifier;
                ' Clientes becomes [Clientes].
                Using Adaptador As New SqlDataAdapter("SELECT * FROM " & New SqlCommandBuilder().QuoteIdentifier(Tabla), Conexion)
                    Adaptador.Fill(Datos)
                End Using
            End Using
        Catch ex As Exception
            ' On failure the caption shows the error and the grid still gets the empty table, so
            ' the window opens with no rows.
            Text = Tabla & ": " & ex.Message
        End Try
        GridControl1.DataSource = Datos
    End Sub

    Private Sub Elegir(sender As Object, e As EventArgs) Handles AceptarBtn.Click, GridView1.DoubleClick
        DataRow = GridView1.GetFocusedDataRow()
        ' With no focused row, DataRow is reset to Nothing and the window stays open with no
        ' result.
        If DataRow Is Nothing Then Exit Sub
        DialogResult = System.Windows.Forms.DialogResult.OK
        ' Under ShowDialog, setting DialogResult already closes the window; Close is only needed
        ' when it was shown with Show.
        If Not Modal Then Close()
    End Sub
End Class
End Namespace
