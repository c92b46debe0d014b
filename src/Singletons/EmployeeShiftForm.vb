' A form for employee shift schedules that lets the user copy one shift to every employee. On load
' it turns off constraint checking on two typed datasets. The first toolbar button asks for
' confirmation and reads the focused grid row's shift id, start date and seven days of three
' entry/exit pairs. It then detaches the grid's binding source, deletes all rows of
' RRHHEmpleadosTurnos, and inserts one row per employee held in SYSAVIA_RRHH. Finally it
' reattaches the binding and turns constraint checking back on, which the load step needs in order
' to have turned it off.
Imports DevExpress.XtraGrid.Views.Base

Namespace Singletons
Public Class EmployeeShiftForm

    Property IDEmpleado As Integer

    Private Sub OnFormLoad(sender As Object, e As EventArgs) Handles MyBase.Load

        ' With constraint checking off, rows can be loaded or edited that break keys or relations
        ' without an exception. The check runs again only when the flag is set back to True in the
        ' copy handler.
        Me.RH_DS.EnforceConstraints = False
        Me.SYSAVIA_RRHH.EnforceConstraints = False

    End Sub

    Private Sub GridView1_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GridView1.ValidateRow

    End Sub


    ''' <summary>
    ''' Every employee receives identical values. Only IDEmpleado differs between the inserted rows,
    ''' so any shift an employee had before is replaced rather than merged.
    ''' </summary>
    Private Sub OnButtonClick1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick

        ' Copiar la fila seleccionada a todos los empleados

        Dim _Result As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("Está seguro/a de Copiar el turno de la fila seleccionada a todos los Empleados?", "Pregunta", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' XtraMessageBox.Show returns a DialogResult, and DialogResult.Yes and vbYes share the
        ' same numeric value, so this comparison picks the Yes button. Choosing No skips
        ' everything below, leaving the data and the constraint flags unchanged.
        If _Result = vbYes Then

            ' Cell values come back as Object and convert implicitly. A DBNull cell makes the
            ' conversion to Integer or Date throw before anything is deleted.
            Dim _IDTurno As Integer = Me.GridView1.GetFocusedRowCellValue("IDTurno")

            ' APartirDe keeps its date and is later written with the date-time format. The 42 day
            ' fields are written with the time-only format, so only their time of day matters.
            Dim _APartirDe As Date = Me.GridView1.GetFocusedRowCellValue("APartirDe")
            Dim _LunesEntrada As Date = Me.GridView1.GetFocusedRowCellValue("LunesEntrada")
            Dim _LunesSalida As Date = Me.GridView1.GetFocusedRowCellValue("LunesSalida")
            Dim _LunesEntrada1 As Date = Me.GridView1.GetFocusedRowCellValue("LunesEntrada1")
            Dim _LunesSalida1 As Date = Me.GridView1.GetFocusedRowCellValue("LunesSalida1")
            Dim _LunesEntrada2 As Date = Me.GridView1.GetFocusedRowCellValue("LunesEntrada2")
            Dim _LunesSalida2 As Date = Me.GridView1.GetFocusedRowCellValue("LunesSalida2")

            Dim _MartesEntrada As Date = Me.GridView1.GetFocusedRowCellValue("MartesEntrada")
            Dim _MartesSalida As Date = Me.GridView1.GetFocusedRowCellValue("MartesSalida")
            Dim _MartesEntrada1 As Date = Me.GridView1.GetFocusedRowCellValue("MartesEntrada1")
            Dim _MartesSalida1 As Date = Me.GridView1.GetFocusedRowCellValue("MartesSalida1")
            Dim _MartesEntrada2 As Date = Me.GridView1.GetFocusedRowCellValue("MartesEntrada2")
            Dim _MartesSalida2 As Date = Me.GridView1.GetFocusedRowCellValue("MartesSalida2")

            Dim _MiercolesEntrada As Date = Me.GridView1.GetFocusedRowCellValue("MiercolesEntrada")
            Dim _MiercolesSalida As Date = Me.GridView1.GetFocusedRowCellValue("MiercolesSalida")
            Dim _MiercolesEntrada1 As Date = Me.GridView1.GetFocusedRowCellValue("MiercolesEntrada1")
            Dim _MiercolesSalida1 As Date = Me.GridView1.GetFocusedRowCellValue("MiercolesSalida1")
            Dim _MiercolesEntrada2 As Date = Me.GridView1.GetFocusedRowCellValue("MiercolesEntrada2")
            Dim _MiercolesSalida2 As Date = Me.GridView1.GetFocusedRowCellValue("MiercolesSalida2")

            Dim _JuevesEntrada As Date = Me.GridView1.GetFocusedRowCellValue("JuevesEntrada")
            Dim _JuevesSalida As Date = Me.GridView1.GetFocusedRowCellValue("JuevesSalida")
            Dim _JuevesEntrada1 As Date = Me.GridView1.GetFocusedRowCellValue("JuevesEntrada1")
            Dim _JuevesSalida1 As Date = Me.GridView1.GetFocusedRowCellValue("JuevesSalida1")
            Dim _JuevesEntrada2 As Date = Me.GridView1.GetFocusedRowCellValue("JuevesEntrada2")
            Dim _JuevesSalida2 As Date = Me.GridView1.GetFocusedRowCellValue("JuevesSalida2")

            Dim _ViernesEntrada As Date = Me.GridView1.GetFocusedRowCellValue("ViernesEntrada")
            Dim _ViernesSalida As Date = Me.GridView1.GetFocusedRowCellValue("ViernesSalida")
            Dim _ViernesEntrada1 As Date = Me.GridView1.GetFocusedRowCellValue("ViernesEntrada1")
            Dim _ViernesSalida1 As Date = Me.GridView1.GetFocusedRowCellValue("ViernesSalida1")
            Dim _ViernesEntrada2 As Date = Me.GridView1.GetFocusedRowCellValue("ViernesEntrada2")
            Dim _ViernesSalida2 As Date = Me.GridView1.GetFocusedRowCellValue("ViernesSalida2")

            Dim _SabadoEntrada As Date = Me.GridView1.GetFocusedRowCellValue("SabadoEntrada")
            Dim _SabadoSalida As Date = Me.GridView1.GetFocusedRowCellValue("SabadoSalida")
            Dim _SabadoEntrada1 As Date = Me.GridView1.GetFocusedRowCellValue("SabadoEntrada1")
            Dim _SabadoSalida1 As Date = Me.GridView1.GetFocusedRowCellValue("SabadoSalida1")
            Dim _SabadoEntrada2 As Date = Me.GridView1.GetFocusedRowCellValue("SabadoEntrada2")
            Dim _SabadoSalida2 As Date = Me.GridView1.GetFocusedRowCellValue("SabadoSalida2")

            Dim _DomingoEntrada As Date = Me.GridView1.GetFocusedRowCellValue("DomingoEntrada")
            Dim _DomingoSalida As Date = Me.GridView1.GetFocusedRowCellValue("DomingoSalida")
            Dim _DomingoEntrada1 As Date = Me.GridView1.GetFocusedRowCellValue("DomingoEntrada1")
            Dim _DomingoSalida1 As Date = Me.GridView1.GetFocusedRowCellValue("DomingoSalida1")
            Dim _DomingoEntrada2 As Date = Me.GridView1.GetFocusedRowCellValue("DomingoEntrada2")
            Dim _DomingoSalida2 As Date = Me.GridView1.GetFocusedRowCellValue("DomingoSalida2")

            ' The grid is detached before the table is changed in the database. DataMember is
            ' cleared first so the binding never refers to a member of a source that has become
            ' Nothing.
            RRHHEmpleadosTurnosBindingSource.DataMember = ""
            RRHHEmpleadosTurnosBindingSource.DataSource = Nothing

            ' The DELETE and the INSERTs run in one transaction: if one fails, none is kept.
            Using _Transaccion As New Transactions.TransactionScope()
            ' There is no WHERE clause, so every existing shift row for every employee is removed,
            ' not only the focused employee's.
            cConexion.SentenciaSQL("DELETE FROM RRHHEmpleadosTurnos")

            ' The loop walks the employees held in memory in SYSAVIA_RRHH, not a fresh database
            ' query. For example, with 3 rows loaded it sends 3 INSERTs, all with the same shift
            ' and times. With 0 rows the table is left empty after the DELETE.
            For i As Integer = 0 To SYSAVIA_RRHH.RRHHEmpleados.Count - 1
                ' Values are concatenated straight into the SQL text: numbers without quotes,
                ' dates and times formatted and wrapped in single quotes. Column order in the list
                ' must match the order of the concatenated values exactly, since SQL pairs them by
                ' position.
                cConexion.SentenciaSQL("INSERT INTO RRHHEmpleadosTurnos (IDEmpleado, IDTurno,APartirDe,
                LunesEntrada,LunesSalida,LunesEntrada1,LunesSalida1,LunesEntrada2,LunesSalida2,
                MartesEntrada,MartesSalida,MartesEntrada1,MartesSalida1,MartesEntrada2,MartesSalida2,
                MiercolesEntrada,MiercolesSalida,MiercolesEntrada1,MiercolesSalida1,MiercolesEntrada2,MiercolesSalida2,
                JuevesEntrada,JuevesSalida,JuevesEntrada1,JuevesSalida1,JuevesEntrada2,JuevesSalida2,
                ViernesEntrada,ViernesSalida,ViernesEntrada1,ViernesSalida1,ViernesEntrada2,ViernesSalida2,
                SabadoEntrada,SabadoSalida,SabadoEntrada1,SabadoSalida1,SabadoEntrada2,SabadoSalida2,
                DomingoEntrada,DomingoSalida,DomingoEntrada1,DomingoSalida1,DomingoEntrada2,DomingoSalida2)
                 VALUES (" & SYSAVIA_RRHH.RRHHEmpleados(i).ID & "," & _IDTurno & ",'" & Format(_APartirDe, FormatoFechaHoraBaseDatos) & "','" &
                  Format(_LunesEntrada, FormatoHoraBaseDatos) & "','" & Format(_LunesSalida, FormatoHoraBaseDatos) & "','" & Format(_LunesEntrada1, FormatoHoraBaseDatos) & "','" & Format(_LunesSalida1, FormatoHoraBaseDatos) & "','" & Format(_LunesEntrada2, FormatoHoraBaseDatos) & "','" & Format(_LunesSalida2, FormatoHoraBaseDatos) & "','" &
                  Format(_MartesEntrada, FormatoHoraBaseDatos) & "','" & Format(_MartesSalida, FormatoHoraBaseDatos) & "','" & Format(_MartesEntrada1, FormatoHoraBaseDatos) & "','" & Format(_MartesSalida1, FormatoHoraBaseDatos) & "','" & Format(_MartesEntrada2, FormatoHoraBaseDatos) & "','" & Format(_MartesSalida2, FormatoHoraBaseDatos) & "','" &
                  Format(_MiercolesEntrada, FormatoHoraBaseDatos) & "','" & Format(_MiercolesSalida, FormatoHoraBaseDatos) & "','" & Format(_MiercolesEntrada1, FormatoHoraBaseDatos) & "','" & Format(_MiercolesSalida1, FormatoHoraBaseDatos) & "','" & Format(_MiercolesEntrada2, FormatoHoraBaseDatos) & "','" & Format(_MiercolesSalida2, FormatoHoraBaseDatos) & "','" &
                  Format(_JuevesEntrada, FormatoHoraBaseDatos) & "','" & Format(_JuevesSalida, FormatoHoraBaseDatos) & "','" & Format(_JuevesEntrada1, FormatoHoraBaseDatos) & "','" & Format(_JuevesSalida1, FormatoHoraBaseDatos) & "','" & Format(_JuevesEntrada2, FormatoHoraBaseDatos) & "','" & Format(_JuevesSalida2, FormatoHoraBaseDatos) & "','" &
                  Format(_ViernesEntrada, FormatoHoraBaseDatos) & "','" & Format(_ViernesSalida, FormatoHoraBaseDatos) & "','" & Format(_ViernesEntrada1, FormatoHoraBaseDatos) & "','" & Format(_ViernesSalida1, FormatoHoraBaseDatos) & "','" & Format(_ViernesEntrada2, FormatoHoraBaseDatos) & "','" & Format(_ViernesSalida2, FormatoHoraBaseDatos) & "','" &
                  Format(_SabadoEntrada, FormatoHoraBaseDatos) & "','" & Format(_SabadoSalida, FormatoHoraBaseDatos) & "','" & Format(_SabadoEntrada1, FormatoHoraBaseDatos) & "','" & Format(_SabadoSalida1, FormatoHoraBaseDatos) & "','" & Format(_SabadoEntrada2, FormatoHoraBaseDatos) & "','" & Format(_SabadoSalida2, FormatoHoraBaseDatos) & "','" &
                  Format(_DomingoEntrada, FormatoHoraBaseDatos) & "','" & Format(_DomingoSalida, FormatoHoraBaseDatos) & "','" & Format(_DomingoEntrada1, FormatoHoraBaseDatos) & "','" & Format(_DomingoSalida1, FormatoHoraBaseDatos) & "','" & Format(_DomingoEntrada2, FormatoHoraBaseDatos) & "','" & Format(_DomingoSalida2, FormatoHoraBaseDatos) & "')")
            Next
            ' Complete must be reached before the Using block ends. If an INSERT throws first,
            ' disposal of the scope rolls the work back instead of committing it.
            _Transaccion.Complete()
            End Using

            ' DataSource is set before DataMember so the member name resolves against the dataset.
            ' The grid shows the RRHHEmpleadosTurnos table as held in memory; these steps do not
            ' refill it from the database.
            Me.RRHHEmpleadosTurnosBindingSource.DataSource = SYSAVIA_RRHH
            Me.RRHHEmpleadosTurnosBindingSource.DataMember = "RRHHEmpleadosTurnos"

            ' Setting EnforceConstraints to True checks the rows already loaded and throws a
            ' ConstraintException if any break a constraint. After a successful copy, checking
            ' stays on until the form is loaded again.
            Me.RH_DS.EnforceConstraints = True
            Me.SYSAVIA_RRHH.EnforceConstraints = True


        End If

    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ' Closes the form without saving anything itself. Any data change has already been written
        ' by the copy handler's SQL.
        Me.Close()
    End Sub
End Class
End Namespace
