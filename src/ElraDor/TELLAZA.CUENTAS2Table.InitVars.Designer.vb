Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Friend NotInheritable Class TELLAZA
    Inherits Global.System.Data.DataSet

    Partial Public NotInheritable Class CUENTAS2DataTable
        Inherits Global.System.Data.TypedTableBase(Of CUENTAS2Row)

        Private columnSubcuenta As Global.System.Data.DataColumn

        Private columnEjer As Global.System.Data.DataColumn

        Private columnNombreCuenta As Global.System.Data.DataColumn

        Private columnGrupo As Global.System.Data.DataColumn

        Private columnSaldo_Inicial_de_Subcuenta As Global.System.Data.DataColumn

        Private columnReg As Global.System.Data.DataColumn

        Private columnNivel As Global.System.Data.DataColumn

        Private columnNumSuc As Global.System.Data.DataColumn

        Private columnDebe1 As Global.System.Data.DataColumn

        Private columnHaber1 As Global.System.Data.DataColumn

        Private columnDebe2 As Global.System.Data.DataColumn

        Private columnHaber2 As Global.System.Data.DataColumn

        Private columnDebe3 As Global.System.Data.DataColumn

        Private columnHaber3 As Global.System.Data.DataColumn

        Private columnDebe4 As Global.System.Data.DataColumn

        Private columnHaber4 As Global.System.Data.DataColumn

        Private columnDebe5 As Global.System.Data.DataColumn

        Private columnHaber5 As Global.System.Data.DataColumn

        Private columnDebe6 As Global.System.Data.DataColumn

        Private columnHaber6 As Global.System.Data.DataColumn

        Private columnDebe7 As Global.System.Data.DataColumn

        Private columnHaber7 As Global.System.Data.DataColumn

        Private columnDebe8 As Global.System.Data.DataColumn

        Private columnHaber8 As Global.System.Data.DataColumn

        Private columnDebe9 As Global.System.Data.DataColumn

        Private columnHaber9 As Global.System.Data.DataColumn

        Private columnDebe10 As Global.System.Data.DataColumn

        Private columnHaber10 As Global.System.Data.DataColumn

        Private columnDebe11 As Global.System.Data.DataColumn

        Private columnHaber11 As Global.System.Data.DataColumn

        Private columnDebe12 As Global.System.Data.DataColumn

        Private columnHaber12 As Global.System.Data.DataColumn

        Private columnCódigo1 As Global.System.Data.DataColumn

        Private column_USUARIO As Global.System.Data.DataColumn

        Private column_FMOD As Global.System.Data.DataColumn

        Private columnFechaAlta As Global.System.Data.DataColumn

        Private columnPer1 As Global.System.Data.DataColumn

        Private columnPer2 As Global.System.Data.DataColumn

        Private columnPer3 As Global.System.Data.DataColumn

        Private columnPer4 As Global.System.Data.DataColumn

        Private columnPer5 As Global.System.Data.DataColumn

        Private columnPer6 As Global.System.Data.DataColumn

        Private columnPer7 As Global.System.Data.DataColumn

        Private columnPer8 As Global.System.Data.DataColumn

        Private columnPer9 As Global.System.Data.DataColumn

        Private columnPer10 As Global.System.Data.DataColumn

        Private columnPer11 As Global.System.Data.DataColumn

        Private columnPer12 As Global.System.Data.DataColumn

        Private columnExt1 As Global.System.Data.DataColumn

        Private columnExt2 As Global.System.Data.DataColumn

        Private columnExt3 As Global.System.Data.DataColumn

        Private columnExt4 As Global.System.Data.DataColumn

        Private columnExt5 As Global.System.Data.DataColumn

        Private columnExt6 As Global.System.Data.DataColumn

        Private columnExt7 As Global.System.Data.DataColumn

        Private columnExt8 As Global.System.Data.DataColumn

        Private columnExt9 As Global.System.Data.DataColumn

        Private columnExt10 As Global.System.Data.DataColumn

        Private columnExt11 As Global.System.Data.DataColumn

        Private columnExt12 As Global.System.Data.DataColumn

        Private columnAnual As Global.System.Data.DataColumn

        Private columnExtAnual As Global.System.Data.DataColumn

        Private columnNum_Dep As Global.System.Data.DataColumn

        Private columnNumSuc1 As Global.System.Data.DataColumn

        Private columnCodigo2 As Global.System.Data.DataColumn

        Private columnCodigo3 As Global.System.Data.DataColumn

        Private columnSubcuentaNumero As Global.System.Data.DataColumn

        Private columnSaldo1 As Global.System.Data.DataColumn

        Private columnSaldo2 As Global.System.Data.DataColumn

        Private columnSaldo3 As Global.System.Data.DataColumn

        Private columnSaldo4 As Global.System.Data.DataColumn

        Private columnSaldo5 As Global.System.Data.DataColumn

        Private columnSaldo6 As Global.System.Data.DataColumn

        Private columnSaldo7 As Global.System.Data.DataColumn

        Private columnSaldo8 As Global.System.Data.DataColumn

        Private columnSaldo9 As Global.System.Data.DataColumn

        Private columnSaldo10 As Global.System.Data.DataColumn

        Private columnSaldo11 As Global.System.Data.DataColumn

        Private columnSaldo12 As Global.System.Data.DataColumn

        Private columnDeudora As Global.System.Data.DataColumn

        Private columnClasificacion1 As Global.System.Data.DataColumn

        Private columnClasificacion2 As Global.System.Data.DataColumn

        Private columnMostrarEstadoFinanciero As Global.System.Data.DataColumn

        Private columnPromedioAnual As Global.System.Data.DataColumn

        Private columnCodigo4 As Global.System.Data.DataColumn

        Private columnCodigo5 As Global.System.Data.DataColumn

        Private columnCodigo6 As Global.System.Data.DataColumn

        Private columnCodigo7 As Global.System.Data.DataColumn

        Private columnCodigo8 As Global.System.Data.DataColumn

        Private columnCodigo9 As Global.System.Data.DataColumn

        Private columnCodigo10 As Global.System.Data.DataColumn

        Private columnSubcuenta2 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Friend Sub InitVars()

            Me.columnSubcuenta = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(49224))
            Me.columnEjer = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(66384))
            Me.columnNombreCuenta = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(63660))
            Me.columnGrupo = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(51948))
            Me.columnSaldo_Inicial_de_Subcuenta = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(361651))
            Me.columnReg = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(363036))
            Me.columnNivel = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(66343))
            Me.columnNumSuc = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(81014))
            Me.columnDebe1 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1589932))
            Me.columnHaber1 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1589960))
            Me.columnDebe2 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1589992))
            Me.columnHaber2 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1590020))
            Me.columnDebe3 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1590052))
            Me.columnHaber3 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1590080))
            Me.columnDebe4 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1590112))
            Me.columnHaber4 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1590140))
            Me.columnDebe5 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1590172))
            Me.columnHaber5 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1590200))
            Me.columnDebe6 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1590232))
            Me.columnHaber6 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1590260))
            Me.columnDebe7 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1590292))
            Me.columnHaber7 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1590320))
            Me.columnDebe8 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1590352))
            Me.columnHaber8 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1590380))
            Me.columnDebe9 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1590412))
            Me.columnHaber9 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1590440))
            Me.columnDebe10 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1590472))
            Me.columnHaber10 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1590504))
            Me.columnDebe11 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1590540))
            Me.columnHaber11 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1590572))
            Me.columnDebe12 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1590608))
            Me.columnHaber12 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1590640))
            Me.columnCódigo1 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1590676))
            Me.column_USUARIO = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1590712))
            Me.column_FMOD = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1590752))
            Me.columnFechaAlta = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(295958))
            Me.columnPer1 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1234654))
            Me.columnPer2 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1234663))
            Me.columnPer3 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1234672))
            Me.columnPer4 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1234681))
            Me.columnPer5 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1234690))
            Me.columnPer6 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1234699))
            Me.columnPer7 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1234708))
            Me.columnPer8 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1234717))
            Me.columnPer9 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1234726))
            Me.columnPer10 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1234735))
            Me.columnPer11 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1234746))
            Me.columnPer12 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1234757))
            Me.columnExt1 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1590966))
            Me.columnExt2 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1590990))
            Me.columnExt3 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1591014))
            Me.columnExt4 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1591038))
            Me.columnExt5 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1591062))
            Me.columnExt6 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1591086))
            Me.columnExt7 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1591110))
            Me.columnExt8 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1591134))
            Me.columnExt9 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1591158))
            Me.columnExt10 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1591182))
            Me.columnExt11 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1591210))
            Me.columnExt12 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1591238))
            Me.columnAnual = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1591266))
            Me.columnExtAnual = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1591294))
            Me.columnNum_Dep = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1591334))
            Me.columnNumSuc1 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1591368))
            Me.columnCodigo2 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1591383))
            Me.columnCodigo3 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1591419))
            Me.columnSubcuentaNumero = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1591455))
            Me.columnSaldo1 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1591523))
            Me.columnSaldo2 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1591536))
            Me.columnSaldo3 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1591568))
            Me.columnSaldo4 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1591600))
            Me.columnSaldo5 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1591632))
            Me.columnSaldo6 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1591664))
            Me.columnSaldo7 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1591696))
            Me.columnSaldo8 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1591728))
            Me.columnSaldo9 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1591760))
            Me.columnSaldo10 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1591792))
            Me.columnSaldo11 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1591828))
            Me.columnSaldo12 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(73213))
            Me.columnDeudora = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1564333))
            Me.columnClasificacion1 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(207047))
            Me.columnClasificacion2 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(136372))
            Me.columnMostrarEstadoFinanciero = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1591906))
            Me.columnPromedioAnual = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1604169))
            Me.columnCodigo4 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1604229))
            Me.columnCodigo5 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1604267))
            Me.columnCodigo6 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1604305))
            Me.columnCodigo7 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1604343))
            Me.columnCodigo8 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1604381))
            Me.columnCodigo9 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1604419))
            Me.columnCodigo10 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1604457))
            Me.columnSubcuenta2 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1603753))

        End Sub

    End Class

End Class
End Namespace
