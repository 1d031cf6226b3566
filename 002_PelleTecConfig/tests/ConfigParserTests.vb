Imports Microsoft.Win32

Public Class ConfigParserTests

    ' ParseConfig looks in Program Files, which is /opt under Mono.
    Private ReadOnly InstallFolder As String = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "/Health Communication Network"
    Private ReadOnly BlueDataFolder As String = InstallFolder & "/Blue Chip/BlueData"
    ''' <summary>
    ''' Under this key the MD and MEzy auto-detect read one subkey per configuration, with
    ''' Description, Database, DocumentDatabase and Server values.
    ''' </summary>
    Private Const ConfigurationsKey As String = "Software\Health Communication Network\Configurations"

    ''' <summary>
    ''' Writes database.inf where the parser looks and returns a new parser; the file has to exist
    ''' before ParseConfig or the auto-detect reads it.
    ''' </summary>
    Private Function ParseDatabaseInf(ByVal lines() As String) As PelleTecConfig.ConfigParserForBC
        Directory.CreateDirectory(BlueDataFolder)
        ' database.inf is a Windows file: its lines end in CR LF.
        File.WriteAllText(BlueDataFolder & "/database.inf", String.Join(vbCrLf, lines) & vbCrLf)
        Return New PelleTecConfig.ConfigParserForBC
    End Function

    <Fact>
    Public Sub MisaviaAutoDetectFillsTheDefaultProfileAndATrustedOneForNoUser()
        Try
            ' Two profiles: BCDemo, with a server and database but no user name, and Clinic, the
            ' one DefaultDatabase names, with a user; CurrentVersion and DefaultDatabase describe
            ' the whole file.
            ParseDatabaseInf({"[CurrentVersion]", "Version=5", "[BCDemo]", "DBSQLServer=demo", "DBSQLDatabasePractice=BCDemoDb",
                              "[DefaultDatabase]", "Name=Clinic", "[Clinic]", "DBSQLServer=127.0.0.1,1433", "DBSQLDatabasePractice=Misavia", "DBSQLUsername=sa"})
            Using f As New PelleTecConfig.frmConfig
                f.Show()
                f.TabControl1.SelectedTab = f.TabPage2
                f.btnMisaviaAutoDetect.PerformClick()
                ' The file-wide sections are no profiles, and BCDemo listed first is passed over.
                Assert.Equal({"BCDemo", "Clinic"}, f.cmbBCConfigNames.Items.Cast(Of String)())
                ' The profile DefaultDatabase names is selected, and its server, database and user
                ' fill the fields, with trusted login off because a user name is given.
                Assert.Equal("Clinic", f.cmbBCConfigNames.Text)
                Assert.Equal("127.0.0.1,1433", f.txtMisaviaServer.Text)
                Assert.Equal("Misavia", f.txtMisaviaDatabase.Text)
                Assert.Equal("sa", f.txtMisaviaUser.Text)
                ' No built-in password is filled in: the user types it.
                Assert.Equal("", f.txtMisaviaPassword.Text)
                Assert.False(f.chkMisaviaTrusted.Checked)

                ' Choosing another profile refills the fields; BCDemo has no user name, so trusted
                ' login is turned on and the password stays empty.
                f.cmbBCConfigNames.Text = "BCDemo"
                Assert.Equal("BCDemoDb", f.txtMisaviaDatabase.Text)
                Assert.True(f.chkMisaviaTrusted.Checked)
                Assert.Equal("", f.txtMisaviaPassword.Text)
            End Using
        Finally
            Directory.Delete(InstallFolder, True)
        End Try
    End Sub

    <Fact>
    Public Sub DatabaseInfProfileWithoutServerFails()
        Try
            ' Clinic has no DBSQLServer line, and the server in Other must not be used for it, so
            ' parsing fails and LastError names Clinic.
            Dim parser = ParseDatabaseInf({"[Clinic]", "DBSQLDatabasePractice=Misavia", "[Other]", "DBSQLServer=elsewhere"})
            Assert.False(parser.ParseConfig())
            Assert.Equal("Can not identify Server Name for configuration 'Clinic'", parser.LastError)
        Finally
            Directory.Delete(InstallFolder, True)
        End Try
    End Sub

    <Fact>
    Public Sub MedicalDirectorAndManageEzyAutoDetectListDescriptionsAndPassOverSampleData()
        Try
            ' Each row holds a subkey name, description, database, document database and server;
            ' both entries are listed by description, but only the live one is selected.
            For Each c In {({"sample", "EVMELIX Sample Data", "SampleDb", "SampleDocs", "sample-server"}),
                           ({"live", "Clinic Live", "EVMELIX", "EVMELIX_MNGEZY", "127.0.0.1,1433"})}
                Using key As RegistryKey = Registry.LocalMachine.CreateSubKey(ConfigurationsKey & "\" & c(0))
                    key.SetValue("Description", c(1))
                    key.SetValue("Database", c(2))
                    key.SetValue("DocumentDatabase", c(3))
                    key.SetValue("Server", c(4))
                End Using
            Next
            Using f As New PelleTecConfig.frmConfig
                f.Show()
                f.TabControl1.SelectedTab = f.TabPage3
                f.btnMDAutoDetect.PerformClick()
                Assert.Equal({"EVMELIX Sample Data", "Clinic Live"}, f.cmbMD3ConfigNames.Items.Cast(Of String)())
                Assert.Equal("Clinic Live", f.cmbMD3ConfigNames.Text)
                Assert.Equal("127.0.0.1,1433", f.txtMDServer.Text)
                Assert.Equal("EVMELIX", f.txtMDDatabase.Text)
                ' The user field is filled with sa although the registry holds no user name.
                Assert.Equal("sa", f.txtMDUser.Text)
                Assert.Equal("", f.txtMDPassword.Text)

                ' The MEzy tab reads the same registry entries but takes DocumentDatabase instead
                ' of Database.
                f.TabControl1.SelectedTab = f.TabPage4
                f.btnMEzyAutoDetect.PerformClick()
                Assert.Equal({"EVMELIX Sample Data", "Clinic Live"}, f.cmbMEzyConfigNames.Items.Cast(Of String)())
                Assert.Equal("127.0.0.1,1433", f.txtMEzyServer.Text)
                Assert.Equal("EVMELIX_MNGEZY", f.txtMEzyDatabase.Text)
                ' Choosing the sample entry by its description refills server and database from
                ' that entry.
                f.cmbMEzyConfigNames.Text = "EVMELIX Sample Data"
                Assert.Equal("sample-server", f.txtMEzyServer.Text)
                Assert.Equal("SampleDocs", f.txtMEzyDatabase.Text)
            End Using
        Finally
            ' Deletes both configurations with their parent key; False ignores a tree that is
            ' already gone.
            Registry.LocalMachine.DeleteSubKeyTree("Software\Health Communication Network", False)
        End Try
    End Sub

End Class
