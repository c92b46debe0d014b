Imports System.IO
Imports Singletons

' The jobs of the tools and reports part: its screens open, the calculator, keypad and countdown
' work their keys and clock, the download form fetches its list, and the offline sync job runs on
' the scheduler.
Public Class ToolsTests

    <Fact>
    Public Sub ToolScreensOpenWithTheirControls()
        ' Each screen only has to show and hold at least one control, and each is closed before
        ' the next one opens. CodeEditorForm is given its code through _Codigo before it is shown.
        For Each form As Form In New Form() {New CodeEditorForm() With {._Codigo = "x = 1"}, New DashboardDesignerForm(), New DataLayoutForm(),
                                             New GridReportForm(), New PdfViewerForm2(), New PictureInfoForm(), New SignatureForm(),
                                             New CameraCaptureForm(), New wefrm_LinkTerceroDrive(), New MemoDialog(), New DownloadProgressForm()}
            form.Show()
            Application.DoEvents()
            Assert.True(form.Visible)
            Assert.NotEmpty(form.Controls)
            form.Close()
        Next
    End Sub

    <Fact>
    Public Sub CalculatorAddsAndSubtractsWhatItsKeysType()
        Dim form As New CalculatorForm()
        form.Show()
        ' The keys spell out 12 + 3 - 5.5 +. Working through them, 12 + 3 gives 15, and 15 - 5.5
        ' gives 9.5; the final plus key shows the running result, 9.5, in both Operacion and
        ' TextEdit1.
        For Each key In {form.B1, form.B2, form.BSum, form.B3, form.BMinus, form.B5, form.BDot, form.B5, form.BSum}
            key.PerformClick()
        Next
        Assert.Equal(9.5, form.Operacion)
        Assert.Equal("9.5", CStr(form.TextEdit1.EditValue))
        form.Close()
    End Sub

    <Fact>
    Public Sub KeypadTypesItsKeys()
        Dim form As New KeypadForm()
        form.Show()
        form.SimpleButton7.PerformClick()
        form.SimpleButton2.PerformClick()
        ' Each keypad button appends its own text to the window caption, so pressing 7 and then 2
        ' gives the two texts joined in that order.
        Assert.Equal(form.SimpleButton7.Text & form.SimpleButton2.Text, form.GetWindowCaption())
        form.Close()
    End Sub

    <Fact>
    Public Sub CountdownStopsAtZero()
        ' Starting from 2 seconds, three ticks raise 1, then 0, then 0 again: the count never goes
        ' below zero. By the end the timer is disabled and the gauge shows "0".
        Dim form As New CountdownForm() With {.Segundos = 2}
        Dim heard As New List(Of Integer)
        AddHandler form.SecondsChanged, Sub(s) heard.Add(s)
        form.Show()
        Assert.True(form.Timer1.Enabled)
        ' Timer1_Tick is invoked through reflection so that the test does not wait for real
        ' seconds.
        Dim tick = GetType(CountdownForm).GetMethod("Timer1_Tick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        For i = 1 To 3
            tick.Invoke(form, {form.Timer1, EventArgs.Empty})
        Next
        Assert.Equal({1, 0, 0}, heard)
        Assert.Equal("0", form.digitalGauge3.Text)
        Assert.False(form.Timer1.Enabled)
        form.Close()
    End Sub

    <Fact>
    Public Sub DownloadFormFetchesItsListAndSkipsWhatExists()
        ' a.txt is served through a file URI. b.txt does not exist yet, so it is downloaded;
        ' kept.txt already exists and DescargaSoloSiNoExiste is True, so it keeps its text "local"
        ' and raises no FileDownStarting. The event reports the file name only, not the full path.
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        File.WriteAllText(Path.Combine(folder, "a.txt"), "uno")
        File.WriteAllText(Path.Combine(folder, "kept.txt"), "local")
        Dim form As New DownloadForm() With {.DescargaSoloSiNoExiste = True}
        form.ListadoArchivos.Add(New DownloadForm.FileEntry(New Uri(Path.Combine(folder, "a.txt")).AbsoluteUri, Path.Combine(folder, "b.txt")))
        form.ListadoArchivos.Add(New DownloadForm.FileEntry(New Uri(Path.Combine(folder, "a.txt")).AbsoluteUri, Path.Combine(folder, "kept.txt")))
        Dim started As New List(Of String)
        AddHandler form.FileDownStarting, Sub(name) started.Add(name)
        ' The files are checked right after Show with no wait, so the test rests on the downloads
        ' having finished by the time Show returns.
        form.Show()
        Assert.Equal("uno", File.ReadAllText(Path.Combine(folder, "b.txt")))
        Assert.Equal("local", File.ReadAllText(Path.Combine(folder, "kept.txt")))
        Assert.Equal({"b.txt"}, started)
        Assert.True(form.Completed AndAlso form.Descargado)
        form.Close()
    End Sub

    <Fact>
    Public Sub OfflineSyncJobRunsOnTheSchedulerAndMovesWhatItRead()
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        ' The offline folders point into a fresh temporary folder. The synchronized folder is a
        ' format pattern, so files that are read are moved into a folder named after today's date
        ' in yyyyMMdd form.
        GetCarpetas.Concar_Carpeta_Offline = Path.Combine(folder, "Offline")
        GetCarpetas.Concar_Carpeta_Offline_Errores = Path.Combine(folder, "Errores")
        GetCarpetas.Concar_Carpeta_Offline_Sincronizada = Path.Combine(folder, "{0:yyyyMMdd}")
        Directory.CreateDirectory(GetCarpetas.Concar_Carpeta_Offline)
        Dim ds As New DataSet("Config")
        ds.Tables.Add("Valores").Columns.Add("Clave")
        ' good.xml is a DataSet written as XML and bad.xml is not XML at all. Only the file that
        ' reads is moved; bad.xml must still be in the Offline folder afterwards.
        ds.WriteXml(Path.Combine(GetCarpetas.Concar_Carpeta_Offline, "good.xml"))
        File.WriteAllText(Path.Combine(GetCarpetas.Concar_Carpeta_Offline, "bad.xml"), "not xml")
        ' SincronizarCadaSegunos set to 1 makes the job run every second once Iniciar is called.
        ' The test polls for the moved file for up to 10 seconds.
        Dim settings As New OfflineSyncSettings() With {.IsActivo = True, .SincronizarCadaSegunos = 1}
        settings.Iniciar()
        Dim synced = Path.Combine(folder, Date.Today.ToString("yyyyMMdd"), "good.xml")
        Dim waited = Stopwatch.StartNew()
        While Not File.Exists(synced) AndAlso waited.Elapsed.TotalSeconds < 10
            Threading.Thread.Sleep(100)
        End While
        Assert.True(File.Exists(synced))
        Assert.True(File.Exists(Path.Combine(GetCarpetas.Concar_Carpeta_Offline, "bad.xml")))
    End Sub

End Class
