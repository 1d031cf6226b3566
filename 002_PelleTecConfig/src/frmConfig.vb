Imports System.Configuration
Imports PelleTecConfig.clsConfig
Imports System.Data.SqlClient

Public Class frmConfig
    Const EXECONFIG_FILENAME As String = "PelleTec.exe.config"
    ''' <summary>
    ''' Built when the form is created, from the application directory joined with the file name.
    ''' Every load and save on this form goes through this one editor.
    ''' </summary>
    Private mConfigEditor As New clsConfig(My.Application.Info.DirectoryPath & "\" & EXECONFIG_FILENAME)
    Const BCSA_USER As String = "sa"

    ' object passed from configuration app to store connection setting info
    Dim oBC As ConfigParserForBC
    ''' <summary>
    ''' Shared by both the MD3 and the MEzy profile lists. Whichever of their two auto-detect
    ''' buttons ran last supplies the parser both lists look up against.
    ''' </summary>
    Dim oMD As ConfigParserForMD
    ''' <summary>
    ''' The value is typed Object, so it is converted to the field's type at run time; an object of
    ''' another type would fail at that conversion.
    ''' </summary>
    Public WriteOnly Property ConfigParserBC As Object
        Set(ByVal value As Object)
            oBC = value
        End Set
    End Property
    Public WriteOnly Property ConfigParserMD3 As Object
        Set(ByVal value As Object)
            oMD = value
        End Set
    End Property

    Private Sub frmConfig_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' NumericUpDown throws if the stored value lies outside the control's Minimum to Maximum
        ' range.
        numMaxPerRun.Value = mConfigEditor.propertyMaxDocPerRun
        txtMEzyDocPath.Text = mConfigEditor.propertyMEzyFolder

        ' Only the Letter value selects the Letter button; any other stored value shows Document.
        If mConfigEditor.propertyTransferToMD3Type = enumTransferToMD3.Letter Then
            rbLetter.Checked = True
        Else
            rbDocument.Checked = True
        End If

        GetDatabaseConnections()
    End Sub

    ''' <summary>
    ''' A trusted (integrated) connection sends no user or password, so those boxes are locked while
    ''' it is ticked. The MD and MEzy handlers below follow the same rule.
    ''' </summary>
    Private Sub chkMisaviaTrusted_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMisaviaTrusted.CheckedChanged
        If chkMisaviaTrusted.Checked Then
            txtMisaviaUser.Enabled = False
            txtMisaviaPassword.Enabled = False
        Else
            txtMisaviaUser.Enabled = True
            txtMisaviaPassword.Enabled = True
        End If
    End Sub

    Private Sub chkMDTrusted_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMDTrusted.CheckedChanged
        If chkMDTrusted.Checked Then
            txtMDUser.Enabled = False
            txtMDPassword.Enabled = False
        Else
            txtMDUser.Enabled = True
            txtMDPassword.Enabled = True
        End If
    End Sub

    Private Sub chkMngEzyTrusted_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMEzyTrusted.CheckedChanged
        If chkMEzyTrusted.Checked Then
            txtMEzyUser.Enabled = False
            txtMEzyPassword.Enabled = False
        Else
            txtMEzyUser.Enabled = True
            txtMEzyPassword.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The browser is rooted at the desktop and opens at c:\. A cancelled dialog leaves the current
    ''' path unchanged.
    ''' </summary>
    Private Sub btnOpenDocumentFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenDocumentFolder.Click
        Dim fbd As FolderBrowserDialog = New FolderBrowserDialog

        With fbd
            .RootFolder = Environment.SpecialFolder.Desktop
            .SelectedPath = "c:\"
            .Description = "Select the Manage Ezy document directory"

            If .ShowDialog() = DialogResult.OK Then
                txtMEzyDocPath.Text = .SelectedPath
            End If
        End With
    End Sub

    ''' <summary>
    ''' The test uses what is typed on the tab now, not what is saved, so settings can be checked
    ''' before pressing OK. The MD and MEzy tests work the same way.
    ''' </summary>
    Private Sub btnMisaviaTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMisaviaTest.Click
        If canConnectToSQL(GenerateMisaviaConnectionString()) Then
            MessageBox.Show("Connection OK.", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("Connection Failed. Please check settings.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub btnMDTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMDTest.Click
        If canConnectToSQL(GenerateMD3ConnectionString()) Then
            MessageBox.Show("Connection OK.", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("Connection Failed. Please check settings.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub btnMngEzyTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMngEzyTest.Click
        If canConnectToSQL(GenerateMEzyConnectionString()) Then
            MessageBox.Show("Connection OK.", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("Connection Failed. Please check settings.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' All four connections and the options are saved together, then the form closes.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        SaveConfigEditorData()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Closes without saving; edits made on the form are lost because nothing is written to the
    ''' editor before SaveConfigEditorData.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The list is cleared first, so a failed parse leaves it empty while oBC keeps any earlier
    ''' parser.
    ''' </summary>
    Private Sub btnMisaviaAutoDetect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMisaviaAutoDetect.Click
        cmbBCConfigNames.Items.Clear()
        Dim config As New ConfigParserForBC
        If config.ParseConfig() Then
            ConfigParserBC = config
            Dim ProfileNames() As String = config.BCProfileNames
            For Each sName As String In ProfileNames
                cmbBCConfigNames.Items.Add(sName)
            Next

            ' If this text matches a listed profile, the combo selects it, and the selection
            ' handler then fills the Misavia fields.
            cmbBCConfigNames.Text = config.DefaultBCProfileName

        End If
    End Sub
    ''' <summary>
    ''' The list holds each profile's description rather than its name, which is why the selection
    ''' handler looks values up by description.
    ''' </summary>
    Private Sub btnMD3AutoDetect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMDAutoDetect.Click
        cmbMD3ConfigNames.Items.Clear()
        Dim config As New ConfigParserForMD
        If config.ParseConfig() Then
            ConfigParserMD3 = config
            Dim ProfileNames() As String = config.MDProfileNames

            For Each sProfileName As String In ProfileNames
                cmbMD3ConfigNames.Items.Add(config.MDDescriptionForProfile(sProfileName))
            Next
            cmbMD3ConfigNames.Text = config.DefaultMDProfileName
        End If
    End Sub

    Private Sub btnMEzyAutoDetect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMEzyAutoDetect.Click
        cmbMEzyConfigNames.Items.Clear()
        ' This also replaces oMD, so the MD3 list, if filled earlier, now looks up against this
        ' newer parser.
        Dim config As New ConfigParserForMD
        If config.ParseConfig() Then
            ConfigParserMD3 = config
            Dim ProfileNames() As String = config.MDProfileNames

            For Each sProfileName As String In ProfileNames
                cmbMEzyConfigNames.Items.Add(config.MDDescriptionForProfile(sProfileName))
            Next
            cmbMEzyConfigNames.Text = config.DefaultMDProfileName
        End If
    End Sub

    ''' <summary>
    ''' The list can only be filled after a successful auto-detect, which also sets oBC, so the
    ''' lookups here use that parser. The selected text is a profile name.
    ''' </summary>
    Private Sub cmbBCConfigNames_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBCConfigNames.SelectedIndexChanged
        Dim sProfileName As String
        sProfileName = cmbBCConfigNames.Text
        txtMisaviaServer.Text = oBC.BCServerNameForProfile(sProfileName)
        txtMisaviaDatabase.Text = oBC.BCDatabaseNameForProfile(sProfileName)
        txtMisaviaUser.Text = oBC.BCUserNameForProfile(sProfileName)
        ' The password is emptied for the user to type; none is read from the profile. An empty
        ' user name for the profile means a trusted connection.
        txtMisaviaPassword.Text = ""
        If txtMisaviaUser.Text = "" Then
            chkMisaviaTrusted.Checked = True
        Else
            chkMisaviaTrusted.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' The combo text is a description, passed to the ForDescription lookups.
    ''' </summary>
    Private Sub cmbMD3ConfigNames_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMD3ConfigNames.SelectedIndexChanged
        Dim sProfileName As String
        sProfileName = cmbMD3ConfigNames.Text

        txtMDDatabase.Text = oMD.MDDatabaseNameForDescription(sProfileName)
        txtMDServer.Text = oMD.MDServerNameForDescription(sProfileName)
        ' MD3 profiles always switch to a SQL login as the constant user, whatever the profile
        ' holds, with the password emptied for the user to type.
        txtMDUser.Text = BCSA_USER
        txtMDPassword.Text = ""
        chkMDTrusted.Checked = False
        txtMDUser.Enabled = True
        txtMDPassword.Enabled = True

    End Sub

    ''' <summary>
    ''' Same pattern as the MD3 list, but the database comes from the MEzy lookup for the same
    ''' description.
    ''' </summary>
    Private Sub cmbMEzyConfigNames_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMEzyConfigNames.SelectedIndexChanged
        Dim sProfileName As String
        sProfileName = cmbMEzyConfigNames.Text

        txtMEzyDatabase.Text = oMD.MEzyDatabaseNameForDescription(sProfileName)
        'we use the same server name for both ME and MD
        txtMEzyServer.Text = oMD.MDServerNameForDescription(sProfileName)
        txtMEzyUser.Text = BCSA_USER
        txtMEzyPassword.Text = ""
        chkMEzyTrusted.Checked = False
        txtMEzyUser.Enabled = True
        txtMEzyPassword.Enabled = True
    End Sub

    ''' <summary>
    ''' Fills all three tabs from the stored connection strings. Each builder reads only its own
    ''' string, so an empty string leaves that tab's fields empty and unticked.
    ''' </summary>
    Private Sub GetDatabaseConnections()

        'Split connstr into key elements and display
        'Populate BC tab from configEditor settings
        Dim sqlBuilder As New SqlConnectionStringBuilder
        Dim sqlBuilderMD As New SqlConnectionStringBuilder
        Dim sqlBuilderEVMELIX As New SqlConnectionStringBuilder
        Dim sqlBuilderMEzy As New SqlConnectionStringBuilder

        sqlBuilder.ConnectionString = mConfigEditor.propertyMisaviaConnection

        txtMisaviaServer.Text = sqlBuilder.DataSource
        txtMisaviaDatabase.Text = sqlBuilder.InitialCatalog
        txtMisaviaUser.Text = sqlBuilder.UserID
        txtMisaviaPassword.Text = sqlBuilder.Password
        chkMisaviaTrusted.Checked = sqlBuilder.IntegratedSecurity

        ' Setting Checked raises CheckedChanged only when the value actually changes, so the boxes
        ' are disabled directly here as well.
        If chkMisaviaTrusted.Checked Then
            txtMisaviaUser.Enabled = False
            txtMisaviaPassword.Enabled = False
        End If

        sqlBuilderMD.ConnectionString = mConfigEditor.propertyMD3Connection
        txtMDServer.Text = sqlBuilderMD.DataSource
        txtMDDatabase.Text = sqlBuilderMD.InitialCatalog
        txtMDUser.Text = sqlBuilderMD.UserID
        txtMDPassword.Text = sqlBuilderMD.Password
        chkMDTrusted.Checked = sqlBuilderMD.IntegratedSecurity

        If chkMDTrusted.Checked Then
            txtMDUser.Enabled = False
            txtMDPassword.Enabled = False
        End If

        sqlBuilderEVMELIX.ConnectionString = mConfigEditor.propertyEVMELIXConnection
        ' Only when no MD3 connection is stored do the MD3 tab fields take the EVMELIX connection
        ' values; saving writes those fields back as both connections.
        If sqlBuilderMD.ConnectionString = "" Then
            txtMDServer.Text = sqlBuilderEVMELIX.DataSource
            txtMDDatabase.Text = sqlBuilderEVMELIX.InitialCatalog
            txtMDUser.Text = sqlBuilderEVMELIX.UserID
            txtMDPassword.Text = sqlBuilderEVMELIX.Password
            chkMDTrusted.Checked = sqlBuilderEVMELIX.IntegratedSecurity

            If chkMDTrusted.Checked Then
                txtMDUser.Enabled = False
                txtMDPassword.Enabled = False
            End If
        End If

        sqlBuilderMEzy.ConnectionString = mConfigEditor.propertyMEzyConnection
        txtMEzyServer.Text = sqlBuilderMEzy.DataSource
        txtMEzyDatabase.Text = sqlBuilderMEzy.InitialCatalog
        txtMEzyUser.Text = sqlBuilderMEzy.UserID
        txtMEzyPassword.Text = sqlBuilderMEzy.Password
        chkMEzyTrusted.Checked = sqlBuilderMEzy.IntegratedSecurity

        If chkMEzyTrusted.Checked Then
            txtMEzyUser.Enabled = False
            txtMEzyPassword.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' EVMELIX is generated from the MD3 tab, so it always gets the same string as MD3. Nothing is
    ''' written to the file until Save at the end.
    ''' </summary>
    Private Sub SaveConfigEditorData()

        mConfigEditor.propertyMisaviaConnection = GenerateMisaviaConnectionString()
        mConfigEditor.propertyMD3Connection = GenerateMD3ConnectionString()
        mConfigEditor.propertyMEzyConnection = GenerateMEzyConnectionString()

        'Misavia and MD3 currently connect to same db instance
        'Support currenty hasn't implemented access to main MD3 db so currently we cannot 
        'upload documents there. EVMELIX and MD3 connections will be the same
        'until support opens this db up for us.
        mConfigEditor.propertyEVMELIXConnection = GenerateEVMELIXConnectionString()

        ' The NumericUpDown value is a Decimal and is converted to the property's type when
        ' assigned.
        mConfigEditor.propertyMaxDocPerRun = numMaxPerRun.Value
        mConfigEditor.propertyMEzyFolder = txtMEzyDocPath.Text
        If rbLetter.Checked Then
            mConfigEditor.propertyTransferToMD3Type = enumTransferToMD3.Letter
        Else
            mConfigEditor.propertyTransferToMD3Type = enumTransferToMD3.Document
        End If

        'save all settings to file
        mConfigEditor.Save()
    End Sub

    ''' <summary>
    ''' Returns True only if Open succeeds. Any exception, including a malformed connection string
    ''' thrown by the constructor, gives False without details.
    ''' </summary>
    Private Function canConnectToSQL(ByVal sConnectionString As String)
        Dim sqlConn As New SqlConnection(sConnectionString)

        Try
            sqlConn.Open()
            sqlConn.Close()
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' For example, server S, database D and trusted ticked give "Data Source=S;Initial
    ''' Catalog=D;Integrated Security=True". Unticked, user and password are added and Integrated
    ''' Security becomes False.
    ''' </summary>
    Private Function GenerateMisaviaConnectionString()
        Dim sqlBuilder As New SqlConnectionStringBuilder

        sqlBuilder.DataSource = txtMisaviaServer.Text
        sqlBuilder.InitialCatalog = txtMisaviaDatabase.Text
        sqlBuilder.IntegratedSecurity = chkMisaviaTrusted.Checked

        ' Credentials are added only for a SQL login, so a trusted string never carries them even
        ' when the boxes still hold old text.
        If Not chkMisaviaTrusted.Checked Then
            sqlBuilder.UserID = txtMisaviaUser.Text
            sqlBuilder.Password = txtMisaviaPassword.Text
            sqlBuilder.PersistSecurityInfo = True
        End If

        Return sqlBuilder.ConnectionString

    End Function

    Private Function GenerateMD3ConnectionString()
        Dim sqlBuilder As New SqlConnectionStringBuilder

        sqlBuilder.DataSource = txtMDServer.Text
        sqlBuilder.InitialCatalog = txtMDDatabase.Text
        sqlBuilder.IntegratedSecurity = chkMDTrusted.Checked

        If Not chkMDTrusted.Checked Then
            sqlBuilder.UserID = txtMDUser.Text
            sqlBuilder.Password = txtMDPassword.Text
            sqlBuilder.PersistSecurityInfo = True
        End If

        Return sqlBuilder.ConnectionString

    End Function
    ''' <summary>
    ''' Reads the same MD3 tab fields as GenerateMD3ConnectionString, so both functions return
    ''' identical strings.
    ''' </summary>
    Private Function GenerateEVMELIXConnectionString()
        Dim sqlBuilder As New SqlConnectionStringBuilder

        sqlBuilder.DataSource = txtMDServer.Text
        sqlBuilder.InitialCatalog = txtMDDatabase.Text
        sqlBuilder.IntegratedSecurity = chkMDTrusted.Checked

        If Not chkMDTrusted.Checked Then
            sqlBuilder.UserID = txtMDUser.Text
            sqlBuilder.Password = txtMDPassword.Text
            sqlBuilder.PersistSecurityInfo = True
        End If

        Return sqlBuilder.ConnectionString

    End Function


    ''' <summary>
    ''' Uses only the MEzy tab, whose server is filled from the MD server when a profile is picked.
    ''' </summary>
    Private Function GenerateMEzyConnectionString()
        Dim sqlBuilder As New SqlConnectionStringBuilder

        sqlBuilder.DataSource = txtMEzyServer.Text
        sqlBuilder.InitialCatalog = txtMEzyDatabase.Text
        sqlBuilder.IntegratedSecurity = chkMEzyTrusted.Checked

        If Not chkMEzyTrusted.Checked Then
            sqlBuilder.UserID = txtMEzyUser.Text
            sqlBuilder.Password = txtMEzyPassword.Text
            sqlBuilder.PersistSecurityInfo = True
        End If

        Return sqlBuilder.ConnectionString

    End Function

    ''' <summary>
    ''' Letter and Document are stored through the config editor as the transfer type and mapped to
    ''' the two radio buttons on load and save.
    ''' </summary>
    Public Enum enumTransferToMD3 As Integer
        Letter = 1
        Document = 2
    End Enum

End Class
