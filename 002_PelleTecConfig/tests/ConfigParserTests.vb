Imports Microsoft.Win32

Public Class ConfigParserTests

    ' ParseConfig looks in Program Files, which is /opt under Mono.
    Private ReadOnly InstallFolder As String = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "/Health Communication Network"
    Private ReadOnly BlueDataFolder As String = InstallFolder & "/Blue Chip/BlueData"
    Private Const ConfigurationsKey As String = "Software\Health Communication Network\Configurations"

    Private Function ParseDatabaseInf(ByVal lines() As String) As PelleTecConfig.ConfigParserForBC
        Directory.CreateDirectory(BlueDataFolder)
        ' database.inf is a Windows file: its lines end in CR LF.
        File.WriteAllText(BlueDataFolder & "/database.inf", String.Join(vbCrLf, lines) & vbCrLf)
        Return New PelleTecConfig.ConfigParserForBC
    End Function

    <Fact>
    Public Sub DatabaseInfProfilesLeaveOutFileWideSectionsAndPassOverBCDemo()
        Try
            Dim parser = ParseDatabaseInf({"[CurrentVersion]", "Version=5", "[BCDemo]", "DBSQLServer=demo", "DBSQLDatabasePractice=BCDemoDb",
                                           "[DefaultDatabase]", "Name=Clinic", "[Clinic]", "DBSQLServer=127.0.0.1,1433", "DBSQLDatabasePractice=Misavia", "DBSQLUsername=sa"})
            Assert.True(parser.ParseConfig(), parser.LastError)
            Assert.Equal({"BCDemo", "Clinic"}, parser.BCProfileNames)
            Assert.Equal("Clinic", parser.DefaultBCProfileName)
            Assert.Equal("127.0.0.1,1433", parser.BCServerNameForProfile("Clinic"))
            Assert.Equal("Misavia", parser("Clinic"))
            Assert.Equal("sa", parser.BCUserNameForProfile("Clinic"))
            Assert.Equal("BCDemoDb", parser("bcdemo"))
            Assert.Equal("", parser.BCUserNameForProfile("BCDemo"))
        Finally
            Directory.Delete(InstallFolder, True)
        End Try
    End Sub

    <Fact>
    Public Sub DatabaseInfProfileWithoutServerFails()
        Try
            Dim parser = ParseDatabaseInf({"[Clinic]", "DBSQLDatabasePractice=Misavia", "[Other]", "DBSQLServer=elsewhere"})
            Assert.False(parser.ParseConfig())
            Assert.Equal("Can not identify Server Name for configuration 'Clinic'", parser.LastError)
        Finally
            Directory.Delete(InstallFolder, True)
        End Try
    End Sub

    <Fact>
    Public Sub RegistryConfigurationsPassOverSampleData()
        Try
            For Each c In {({"sample", "EVMELIX Sample Data", "SampleDb", "SampleDocs", "sample-server"}),
                           ({"live", "Clinic Live", "EVMELIX", "EVMELIX_MNGEZY", "127.0.0.1,1433"})}
                Using key As RegistryKey = Registry.LocalMachine.CreateSubKey(ConfigurationsKey & "\" & c(0))
                    key.SetValue("Description", c(1))
                    key.SetValue("Database", c(2))
                    key.SetValue("DocumentDatabase", c(3))
                    key.SetValue("Server", c(4))
                End Using
            Next
            Dim parser As New PelleTecConfig.ConfigParserForMD
            Assert.True(parser.ParseConfig())
            ' Mono's registry keeps key names in lower case.
            Assert.Equal({"sample", "live"}, parser.MDProfileNames)
            Assert.Equal("Clinic Live", parser.DefaultMDProfileName)
            Assert.Equal("Clinic Live", parser("live"))
            Assert.Equal("EVMELIX", parser.MDDatabaseNameForDescription("Clinic Live"))
            Assert.Equal("EVMELIX_MNGEZY", parser.MEzyDatabaseNameForDescription("Clinic Live"))
            Assert.Equal("127.0.0.1,1433", parser.MDServerNameForDescription("Clinic Live"))
            Assert.Equal("", parser.MDServerNameForDescription("Unknown"))
        Finally
            Registry.LocalMachine.DeleteSubKeyTree("Software\Health Communication Network", False)
        End Try
    End Sub

End Class
