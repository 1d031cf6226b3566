''' <summary>
''' Drives the configuration form against the PelleTec.exe.config beside the tests. The first test
''' saves a known MD3 connection, opens the form and checks that each tab shows the stored values.
''' It then edits fields across the tabs, clicks OK and reads the file back through the
''' configuration class to confirm each setting, including that EVMELIX and MD3 are both written
''' from the MD3 tab; Finally restores the file's original text. The second test calls the form's
''' private connection-string builder and connection check by reflection, expecting success only
''' with the right login and an existing database.
''' </summary>
Public Class FormTests

    <Fact>
    Public Sub FormShowsTheConfigBesideItAndOkSavesEverySetting()
        Dim path As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PelleTec.exe.config")
        Dim original As String = File.ReadAllText(path)
        Try
            Dim stored As New PelleTecConfig.clsConfig(path)
            stored.propertyMD3Connection = "Data Source=127.0.0.1,1433;Initial Catalog=MD3Live;Integrated Security=True"
            stored.Save()
            Using f As New PelleTecConfig.frmConfig
                f.Show()
                Assert.Equal(0D, f.numMaxPerRun.Value)
                Assert.Equal("C:\ManageEzy\EVMELIX\Document", f.txtMEzyDocPath.Text)
                Assert.True(f.rbDocument.Checked)
                Assert.Equal("MisaVia20180305", f.txtMisaviaDatabase.Text)
                Assert.True(f.chkMisaviaTrusted.Checked)
                Assert.False(f.txtMisaviaUser.Enabled)
                ' The MD3 tab shows the stored MD3 connection, not the EVMELIX one.
                Assert.Equal("MD3Live", f.txtMDDatabase.Text)
                Assert.Equal("EVMELIX_MNGEZY", f.txtMEzyDatabase.Text)

                f.chkMisaviaTrusted.Checked = False
                Assert.True(f.txtMisaviaUser.Enabled)
                f.txtMisaviaServer.Text = "127.0.0.1,1433"
                f.txtMisaviaUser.Text = "sa"
                f.txtMisaviaPassword.Text = "secret"
                f.chkMEzyTrusted.Checked = True
                Assert.False(f.txtMEzyPassword.Enabled)
                f.numMaxPerRun.Value = 7
                f.rbLetter.Checked = True
                f.txtMEzyDocPath.Text = "/srv/mezy"
                f.btnOK.PerformClick()
                Assert.False(f.Visible)
            End Using

            Dim saved As New PelleTecConfig.clsConfig(path)
            Dim misavia As New Data.SqlClient.SqlConnectionStringBuilder(saved.propertyMisaviaConnection)
            Assert.Equal("127.0.0.1,1433", misavia.DataSource)
            Assert.Equal("MisaVia20180305", misavia.InitialCatalog)
            Assert.False(misavia.IntegratedSecurity)
            Assert.Equal("sa", misavia.UserID)
            Assert.Equal("secret", misavia.Password)
            ' EVMELIX and MD3 are both saved from the MD3 tab's fields.
            Assert.Equal("MD3Live", New Data.SqlClient.SqlConnectionStringBuilder(saved.propertyEVMELIXConnection).InitialCatalog)
            Assert.Equal(saved.propertyMD3Connection, saved.propertyEVMELIXConnection)
            Assert.True(New Data.SqlClient.SqlConnectionStringBuilder(saved.propertyMEzyConnection).IntegratedSecurity)
            Assert.Equal(7, saved.propertyMaxDocPerRun)
            Assert.Equal(1, saved.propertyTransferToMD3Type)
            Assert.Equal("/srv/mezy", saved.propertyMEzyFolder)
        Finally
            File.WriteAllText(path, original)
        End Try
    End Sub

    <Fact>
    Public Sub TestConnectionReachesTheStandInOnlyWithRightLoginAndDatabase()
        Using f As New PelleTecConfig.frmConfig
            Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Dim canConnect = Function() CBool(GetType(PelleTecConfig.frmConfig).GetMethod("canConnectToSQL", flags).Invoke(f,
                                 {GetType(PelleTecConfig.frmConfig).GetMethod("GenerateMisaviaConnectionString", flags).Invoke(f, Nothing)}))
            f.txtMisaviaServer.Text = "127.0.0.1,1433"
            f.txtMisaviaDatabase.Text = "Misavia"
            f.chkMisaviaTrusted.Checked = False
            f.txtMisaviaUser.Text = "sa"
            f.txtMisaviaPassword.Text = "PelleTec-dev-1"
            Assert.True(canConnect())
            f.txtMisaviaPassword.Text = "wrong"
            Assert.False(canConnect())
            f.txtMisaviaPassword.Text = "PelleTec-dev-1"
            f.txtMisaviaDatabase.Text = "NoSuchDatabase"
            Assert.False(canConnect())
        End Using
    End Sub

End Class
