' Rules the shell's jobs rest on: the configuration document that XmlConfiguration reads, and
' ConfigLoader's settings file with its backup.
Public Class ShellRulesTests

    <Fact>
    Public Sub XmlConfigurationReadsVersionAndPrefixesAndRejectsAMissingFile()
        Dim archivo = IO.Path.GetTempFileName()
        Try
            IO.File.WriteAllText(archivo, "<c:Comprobante xmlns:c=""urn:c"" Version=""4.0""><c:Emisor Nombre=""A""/></c:Comprobante>")
            Dim config As New Singletons.XmlConfiguration(archivo)
            Assert.Equal("4.0", config.VersionStr)
            Assert.Equal("A", config.Document.SelectSingleNode("/c:Comprobante/c:Emisor/@Nombre", config.NSM).Value)
        Finally
            IO.File.Delete(archivo)
        End Try
        Assert.ThrowsAny(Of Exception)(Function() New Singletons.XmlConfiguration(archivo))
    End Sub

    ' A settings file that no longer reads is restored from its backup instead of both being
    ' deleted.
    <Fact>
    Public Sub ConfigLoaderRestoresAnUnreadableFileFromItsBackup()
        Dim archivos As New Singletons.ConfigLoader()
        IO.File.WriteAllText(archivos._backupPath, "<configuracion><banco><usuario>ana</usuario></banco></configuracion>")
        IO.File.WriteAllText(archivos._primaryPath, "<configuracion>")
        Assert.Equal("ana", New Singletons.ConfigLoader().GetValue("banco", "usuario"))
    End Sub

End Class
