' Rules the shell's jobs rest on: the configuration document that XmlConfiguration reads.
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

End Class
