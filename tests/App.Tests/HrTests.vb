' The HR screens as their menu rows open them, and the rules they rest on.
Public Class HrTests

    Private Shared Function WaitForCaption(form As Form, first As String) As String
        Dim sw = Diagnostics.Stopwatch.StartNew()
        While form.Text = first AndAlso sw.ElapsedMilliseconds < 60000
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return form.Text
    End Function

    ' The payroll screen loads its catalogues in its worker; with no database server here the
    ' load ends at the connection error, shown in the caption, and the screen stays up.
    <Fact>
    Public Sub PayrollFormLoadEndsAtConnectionErrorInCaption()
        Dim form As New Singletons.PayrollForm()
        form.Show()
        Dim caption = WaitForCaption(form, "PayrollForm")
        Assert.NotEqual("PayrollForm", caption)
        Assert.True(form.Visible)
        Assert.Equal(0, form.SYSAVIA_RRHH.Puestos.Count)
        form.Close()
    End Sub

    ' The applicant screen and the fingerprint enrolment screen open with their controls.
    <Fact>
    Public Sub ApplicantAndFingerprintScreensOpen()
        Dim applicant As New Singletons.ApplicantForm()
        applicant.Show()
        Application.DoEvents()
        Assert.NotEmpty(applicant.RibbonControl.Pages)
        Assert.True(applicant.GridControl1.Visible)
        applicant.Close()
        Dim enroll As New Singletons.FingerprintEnrollForm()
        enroll.Show()
        Application.DoEvents()
        Assert.True(enroll.PictureEdit1.Visible)
        enroll.Close()
    End Sub

    ' A branch's name is the text after the dash of the program's branch ("number-name").
    <Fact>
    Public Sub BranchInfoTakesNameAfterDash()
        Singletons.HrHelpers.Sistema.Suc = "12-Centro"
        Try
            Assert.Equal("Centro", New Singletons.BranchInfo().NombreSucursal)
        Finally
            Singletons.HrHelpers.Sistema.Suc = ""
        End Try
    End Sub

    ' The tax table's rate buttons open the rate dialog for their type: button 2 for type 3.
    <Fact>
    Public Sub TaxTableRateButtonOpensRateDialogForItsType()
        Dim form As New Singletons.TaxTableForm()
        form.Show()
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    closer.Stop()
                                    My.Forms.Tasa.Close()
                                End Sub
        closer.Start()
        form.BarButtonItem2.PerformClick()
        Assert.Equal(3, My.Forms.Tasa.TipoTasa)
        form.Close()
    End Sub

End Class
