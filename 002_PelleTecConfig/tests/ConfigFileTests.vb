''' <summary>
''' Checks the configuration class against a temporary copy of the shipped PelleTec.exe.config, so
''' the file beside the tests is never changed; each test deletes its copy in Finally. The first
''' test reads the shipped values, sets all seven settings and saves. It then rereads the file
''' through a new instance to prove each setting was written back, including a folder path with an
''' ampersand and angle brackets that must survive being stored in XML. The second test shows that
''' reading an integer setting absent from the file throws InvalidCastException rather than
''' returning a default.
''' </summary>
Public Class ConfigFileTests

    Private Function CopyOfShippedConfig() As String
        Dim path As String = IO.Path.GetTempFileName()
        File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PelleTec.exe.config"), path, True)
        Return path
    End Function

    <Fact>
    Public Sub SaveWritesEverySettingBackIntoTheFile()
        Dim path As String = CopyOfShippedConfig()
        Try
            Dim config As New PelleTecConfig.clsConfig(path)
            Assert.Contains("MisaVia20180305", config.propertyMisaviaConnection)
            Assert.Equal(0, config.propertyMaxDocPerRun)
            Assert.Equal(2, config.propertyTransferToMD3Type)

            config.propertyMisaviaConnection = "Data Source=127.0.0.1,1433;Initial Catalog=Misavia;User ID=sa"
            config.propertyEVMELIXConnection = "Data Source=a;Initial Catalog=EVMELIX"
            config.propertyMD3Connection = "Data Source=b;Initial Catalog=MD3"
            config.propertyMEzyConnection = "Data Source=c;Initial Catalog=MEzy"
            config.propertyMaxDocPerRun = 25
            config.propertyMEzyFolder = "/tmp/M&E <docs>"
            config.propertyTransferToMD3Type = 1
            config.Save()

            Dim reread As New PelleTecConfig.clsConfig(path)
            Assert.Equal("Data Source=127.0.0.1,1433;Initial Catalog=Misavia;User ID=sa", reread.propertyMisaviaConnection)
            Assert.Equal("Data Source=a;Initial Catalog=EVMELIX", reread.propertyEVMELIXConnection)
            Assert.Equal("Data Source=b;Initial Catalog=MD3", reread.propertyMD3Connection)
            Assert.Equal("Data Source=c;Initial Catalog=MEzy", reread.propertyMEzyConnection)
            Assert.Equal(25, reread.propertyMaxDocPerRun)
            Assert.Equal("/tmp/M&E <docs>", reread.propertyMEzyFolder)
            Assert.Equal(1, reread.propertyTransferToMD3Type)
        Finally
            File.Delete(path)
        End Try
    End Sub

    <Fact>
    Public Sub MissingSettingMakesItsIntegerGetterThrow()
        Dim path As String = CopyOfShippedConfig()
        Try
            Dim config As New PelleTecConfig.clsConfig(path)
            ' TransferToEVMELIX is not in the shipped file.
            Assert.Throws(Of InvalidCastException)(Function() config.propertyTransferToEVMELIXType)
        Finally
            File.Delete(path)
        End Try
    End Sub

End Class
