<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfig
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfig))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.btnOpenDocumentFolder = New System.Windows.Forms.Button()
        Me.txtMEzyDocPath = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbDocument = New System.Windows.Forms.RadioButton()
        Me.rbLetter = New System.Windows.Forms.RadioButton()
        Me.numMaxPerRun = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.txtMisaviaDatabase = New System.Windows.Forms.TextBox()
        Me.txtMisaviaServer = New System.Windows.Forms.TextBox()
        Me.txtMisaviaPassword = New System.Windows.Forms.TextBox()
        Me.txtMisaviaUser = New System.Windows.Forms.TextBox()
        Me.btnMisaviaAutoDetect = New System.Windows.Forms.Button()
        Me.btnMisaviaTest = New System.Windows.Forms.Button()
        Me.chkMisaviaTrusted = New System.Windows.Forms.CheckBox()
        Me.cmbBCConfigNames = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.txtMDDatabase = New System.Windows.Forms.TextBox()
        Me.txtMDServer = New System.Windows.Forms.TextBox()
        Me.txtMDPassword = New System.Windows.Forms.TextBox()
        Me.txtMDUser = New System.Windows.Forms.TextBox()
        Me.btnMDAutoDetect = New System.Windows.Forms.Button()
        Me.btnMDTest = New System.Windows.Forms.Button()
        Me.chkMDTrusted = New System.Windows.Forms.CheckBox()
        Me.cmbMD3ConfigNames = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.txtMEzyDatabase = New System.Windows.Forms.TextBox()
        Me.txtMEzyServer = New System.Windows.Forms.TextBox()
        Me.txtMEzyPassword = New System.Windows.Forms.TextBox()
        Me.txtMEzyUser = New System.Windows.Forms.TextBox()
        Me.cmbMEzyConfigNames = New System.Windows.Forms.ComboBox()
        Me.btnMEzyAutoDetect = New System.Windows.Forms.Button()
        Me.btnMngEzyTest = New System.Windows.Forms.Button()
        Me.chkMEzyTrusted = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.numMaxPerRun, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(3, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(459, 348)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.btnOpenDocumentFolder)
        Me.TabPage1.Controls.Add(Me.txtMEzyDocPath)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.numMaxPerRun)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(451, 322)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'btnOpenDocumentFolder
        '
        Me.btnOpenDocumentFolder.Location = New System.Drawing.Point(406, 278)
        Me.btnOpenDocumentFolder.Name = "btnOpenDocumentFolder"
        Me.btnOpenDocumentFolder.Size = New System.Drawing.Size(39, 23)
        Me.btnOpenDocumentFolder.TabIndex = 18
        Me.btnOpenDocumentFolder.Text = "..."
        Me.btnOpenDocumentFolder.UseVisualStyleBackColor = True
        '
        'txtMEzyDocPath
        '
        Me.txtMEzyDocPath.Location = New System.Drawing.Point(138, 280)
        Me.txtMEzyDocPath.Name = "txtMEzyDocPath"
        Me.txtMEzyDocPath.Size = New System.Drawing.Size(247, 20)
        Me.txtMEzyDocPath.TabIndex = 17
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(17, 283)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(95, 13)
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "ManageEzy Folder"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbDocument)
        Me.GroupBox1.Controls.Add(Me.rbLetter)
        Me.GroupBox1.Location = New System.Drawing.Point(307, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(139, 119)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Transfer to MD3's"
        '
        'rbDocument
        '
        Me.rbDocument.AutoSize = True
        Me.rbDocument.Location = New System.Drawing.Point(26, 83)
        Me.rbDocument.Name = "rbDocument"
        Me.rbDocument.Size = New System.Drawing.Size(74, 17)
        Me.rbDocument.TabIndex = 1
        Me.rbDocument.TabStop = True
        Me.rbDocument.Text = "Document"
        Me.rbDocument.UseVisualStyleBackColor = True
        '
        'rbLetter
        '
        Me.rbLetter.AutoSize = True
        Me.rbLetter.Location = New System.Drawing.Point(26, 41)
        Me.rbLetter.Name = "rbLetter"
        Me.rbLetter.Size = New System.Drawing.Size(52, 17)
        Me.rbLetter.TabIndex = 0
        Me.rbLetter.TabStop = True
        Me.rbLetter.Text = "Letter"
        Me.rbLetter.UseVisualStyleBackColor = True
        '
        'numMaxPerRun
        '
        Me.numMaxPerRun.Location = New System.Drawing.Point(11, 47)
        Me.numMaxPerRun.Name = "numMaxPerRun"
        Me.numMaxPerRun.Size = New System.Drawing.Size(91, 20)
        Me.numMaxPerRun.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(293, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Maximum Number of Documents to Process Per Run (0 = All)"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.txtMisaviaDatabase)
        Me.TabPage2.Controls.Add(Me.txtMisaviaServer)
        Me.TabPage2.Controls.Add(Me.txtMisaviaPassword)
        Me.TabPage2.Controls.Add(Me.txtMisaviaUser)
        Me.TabPage2.Controls.Add(Me.btnMisaviaAutoDetect)
        Me.TabPage2.Controls.Add(Me.btnMisaviaTest)
        Me.TabPage2.Controls.Add(Me.chkMisaviaTrusted)
        Me.TabPage2.Controls.Add(Me.cmbBCConfigNames)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(451, 322)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Misavia"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'txtMisaviaDatabase
        '
        Me.txtMisaviaDatabase.Location = New System.Drawing.Point(139, 109)
        Me.txtMisaviaDatabase.Name = "txtMisaviaDatabase"
        Me.txtMisaviaDatabase.Size = New System.Drawing.Size(284, 20)
        Me.txtMisaviaDatabase.TabIndex = 16
        '
        'txtMisaviaServer
        '
        Me.txtMisaviaServer.Location = New System.Drawing.Point(139, 64)
        Me.txtMisaviaServer.Name = "txtMisaviaServer"
        Me.txtMisaviaServer.Size = New System.Drawing.Size(284, 20)
        Me.txtMisaviaServer.TabIndex = 15
        '
        'txtMisaviaPassword
        '
        Me.txtMisaviaPassword.Location = New System.Drawing.Point(139, 199)
        Me.txtMisaviaPassword.Name = "txtMisaviaPassword"
        Me.txtMisaviaPassword.Size = New System.Drawing.Size(284, 20)
        Me.txtMisaviaPassword.TabIndex = 14
        Me.txtMisaviaPassword.UseSystemPasswordChar = True
        '
        'txtMisaviaUser
        '
        Me.txtMisaviaUser.Location = New System.Drawing.Point(139, 154)
        Me.txtMisaviaUser.Name = "txtMisaviaUser"
        Me.txtMisaviaUser.Size = New System.Drawing.Size(284, 20)
        Me.txtMisaviaUser.TabIndex = 13
        '
        'btnMisaviaAutoDetect
        '
        Me.btnMisaviaAutoDetect.Location = New System.Drawing.Point(139, 271)
        Me.btnMisaviaAutoDetect.Name = "btnMisaviaAutoDetect"
        Me.btnMisaviaAutoDetect.Size = New System.Drawing.Size(106, 23)
        Me.btnMisaviaAutoDetect.TabIndex = 12
        Me.btnMisaviaAutoDetect.Text = "Auto Detect"
        Me.btnMisaviaAutoDetect.UseVisualStyleBackColor = True
        '
        'btnMisaviaTest
        '
        Me.btnMisaviaTest.Location = New System.Drawing.Point(251, 271)
        Me.btnMisaviaTest.Name = "btnMisaviaTest"
        Me.btnMisaviaTest.Size = New System.Drawing.Size(106, 23)
        Me.btnMisaviaTest.TabIndex = 11
        Me.btnMisaviaTest.Text = "Test Connection"
        Me.btnMisaviaTest.UseVisualStyleBackColor = True
        '
        'chkMisaviaTrusted
        '
        Me.chkMisaviaTrusted.AutoSize = True
        Me.chkMisaviaTrusted.Location = New System.Drawing.Point(139, 248)
        Me.chkMisaviaTrusted.Name = "chkMisaviaTrusted"
        Me.chkMisaviaTrusted.Size = New System.Drawing.Size(119, 17)
        Me.chkMisaviaTrusted.TabIndex = 10
        Me.chkMisaviaTrusted.Text = "Trusted Connection"
        Me.chkMisaviaTrusted.UseVisualStyleBackColor = True
        '
        'cmbBCConfigNames
        '
        Me.cmbBCConfigNames.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBCConfigNames.FormattingEnabled = True
        Me.cmbBCConfigNames.Location = New System.Drawing.Point(139, 19)
        Me.cmbBCConfigNames.Name = "cmbBCConfigNames"
        Me.cmbBCConfigNames.Size = New System.Drawing.Size(284, 21)
        Me.cmbBCConfigNames.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(18, 202)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 13)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Password"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(18, 157)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "User"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(18, 112)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Database"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(18, 67)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Server"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(18, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Configuration Name"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.txtMDDatabase)
        Me.TabPage3.Controls.Add(Me.txtMDServer)
        Me.TabPage3.Controls.Add(Me.txtMDPassword)
        Me.TabPage3.Controls.Add(Me.txtMDUser)
        Me.TabPage3.Controls.Add(Me.btnMDAutoDetect)
        Me.TabPage3.Controls.Add(Me.btnMDTest)
        Me.TabPage3.Controls.Add(Me.chkMDTrusted)
        Me.TabPage3.Controls.Add(Me.cmbMD3ConfigNames)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(451, 322)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Medical Director 3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'txtMDDatabase
        '
        Me.txtMDDatabase.Location = New System.Drawing.Point(139, 109)
        Me.txtMDDatabase.Name = "txtMDDatabase"
        Me.txtMDDatabase.Size = New System.Drawing.Size(284, 20)
        Me.txtMDDatabase.TabIndex = 18
        '
        'txtMDServer
        '
        Me.txtMDServer.Location = New System.Drawing.Point(139, 64)
        Me.txtMDServer.Name = "txtMDServer"
        Me.txtMDServer.Size = New System.Drawing.Size(284, 20)
        Me.txtMDServer.TabIndex = 17
        '
        'txtMDPassword
        '
        Me.txtMDPassword.Location = New System.Drawing.Point(139, 199)
        Me.txtMDPassword.Name = "txtMDPassword"
        Me.txtMDPassword.Size = New System.Drawing.Size(284, 20)
        Me.txtMDPassword.TabIndex = 16
        Me.txtMDPassword.UseSystemPasswordChar = True
        '
        'txtMDUser
        '
        Me.txtMDUser.Location = New System.Drawing.Point(139, 154)
        Me.txtMDUser.Name = "txtMDUser"
        Me.txtMDUser.Size = New System.Drawing.Size(284, 20)
        Me.txtMDUser.TabIndex = 15
        '
        'btnMDAutoDetect
        '
        Me.btnMDAutoDetect.Location = New System.Drawing.Point(139, 271)
        Me.btnMDAutoDetect.Name = "btnMDAutoDetect"
        Me.btnMDAutoDetect.Size = New System.Drawing.Size(106, 23)
        Me.btnMDAutoDetect.TabIndex = 14
        Me.btnMDAutoDetect.Text = "Auto Detect"
        Me.btnMDAutoDetect.UseVisualStyleBackColor = True
        '
        'btnMDTest
        '
        Me.btnMDTest.Location = New System.Drawing.Point(251, 271)
        Me.btnMDTest.Name = "btnMDTest"
        Me.btnMDTest.Size = New System.Drawing.Size(106, 23)
        Me.btnMDTest.TabIndex = 13
        Me.btnMDTest.Text = "Test Connection"
        Me.btnMDTest.UseVisualStyleBackColor = True
        '
        'chkMDTrusted
        '
        Me.chkMDTrusted.AutoSize = True
        Me.chkMDTrusted.Location = New System.Drawing.Point(139, 248)
        Me.chkMDTrusted.Name = "chkMDTrusted"
        Me.chkMDTrusted.Size = New System.Drawing.Size(119, 17)
        Me.chkMDTrusted.TabIndex = 11
        Me.chkMDTrusted.Text = "Trusted Connection"
        Me.chkMDTrusted.UseVisualStyleBackColor = True
        '
        'cmbMD3ConfigNames
        '
        Me.cmbMD3ConfigNames.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMD3ConfigNames.FormattingEnabled = True
        Me.cmbMD3ConfigNames.Location = New System.Drawing.Point(139, 19)
        Me.cmbMD3ConfigNames.Name = "cmbMD3ConfigNames"
        Me.cmbMD3ConfigNames.Size = New System.Drawing.Size(284, 21)
        Me.cmbMD3ConfigNames.TabIndex = 6
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(18, 202)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 13)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Password"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(18, 157)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 13)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "User"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(18, 112)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 13)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Database"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(18, 67)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 13)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Server"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(18, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Configuration Name"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.txtMEzyDatabase)
        Me.TabPage4.Controls.Add(Me.txtMEzyServer)
        Me.TabPage4.Controls.Add(Me.txtMEzyPassword)
        Me.TabPage4.Controls.Add(Me.txtMEzyUser)
        Me.TabPage4.Controls.Add(Me.cmbMEzyConfigNames)
        Me.TabPage4.Controls.Add(Me.btnMEzyAutoDetect)
        Me.TabPage4.Controls.Add(Me.btnMngEzyTest)
        Me.TabPage4.Controls.Add(Me.chkMEzyTrusted)
        Me.TabPage4.Controls.Add(Me.Label17)
        Me.TabPage4.Controls.Add(Me.Label16)
        Me.TabPage4.Controls.Add(Me.Label15)
        Me.TabPage4.Controls.Add(Me.Label14)
        Me.TabPage4.Controls.Add(Me.Label13)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(451, 322)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Manage Ezy"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'txtMEzyDatabase
        '
        Me.txtMEzyDatabase.Location = New System.Drawing.Point(139, 109)
        Me.txtMEzyDatabase.Name = "txtMEzyDatabase"
        Me.txtMEzyDatabase.Size = New System.Drawing.Size(284, 20)
        Me.txtMEzyDatabase.TabIndex = 17
        '
        'txtMEzyServer
        '
        Me.txtMEzyServer.Location = New System.Drawing.Point(139, 64)
        Me.txtMEzyServer.Name = "txtMEzyServer"
        Me.txtMEzyServer.Size = New System.Drawing.Size(284, 20)
        Me.txtMEzyServer.TabIndex = 16
        '
        'txtMEzyPassword
        '
        Me.txtMEzyPassword.Location = New System.Drawing.Point(139, 199)
        Me.txtMEzyPassword.Name = "txtMEzyPassword"
        Me.txtMEzyPassword.Size = New System.Drawing.Size(284, 20)
        Me.txtMEzyPassword.TabIndex = 12
        Me.txtMEzyPassword.UseSystemPasswordChar = True
        '
        'txtMEzyUser
        '
        Me.txtMEzyUser.Location = New System.Drawing.Point(139, 154)
        Me.txtMEzyUser.Name = "txtMEzyUser"
        Me.txtMEzyUser.Size = New System.Drawing.Size(284, 20)
        Me.txtMEzyUser.TabIndex = 11
        '
        'cmbMEzyConfigNames
        '
        Me.cmbMEzyConfigNames.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMEzyConfigNames.FormattingEnabled = True
        Me.cmbMEzyConfigNames.Location = New System.Drawing.Point(139, 19)
        Me.cmbMEzyConfigNames.Name = "cmbMEzyConfigNames"
        Me.cmbMEzyConfigNames.Size = New System.Drawing.Size(284, 21)
        Me.cmbMEzyConfigNames.TabIndex = 8
        '
        'btnMEzyAutoDetect
        '
        Me.btnMEzyAutoDetect.Location = New System.Drawing.Point(139, 271)
        Me.btnMEzyAutoDetect.Name = "btnMEzyAutoDetect"
        Me.btnMEzyAutoDetect.Size = New System.Drawing.Size(106, 23)
        Me.btnMEzyAutoDetect.TabIndex = 7
        Me.btnMEzyAutoDetect.Text = "Auto Detect"
        Me.btnMEzyAutoDetect.UseVisualStyleBackColor = True
        '
        'btnMngEzyTest
        '
        Me.btnMngEzyTest.Location = New System.Drawing.Point(251, 271)
        Me.btnMngEzyTest.Name = "btnMngEzyTest"
        Me.btnMngEzyTest.Size = New System.Drawing.Size(106, 23)
        Me.btnMngEzyTest.TabIndex = 6
        Me.btnMngEzyTest.Text = "Test Connection"
        Me.btnMngEzyTest.UseVisualStyleBackColor = True
        '
        'chkMEzyTrusted
        '
        Me.chkMEzyTrusted.AutoSize = True
        Me.chkMEzyTrusted.Location = New System.Drawing.Point(139, 248)
        Me.chkMEzyTrusted.Name = "chkMEzyTrusted"
        Me.chkMEzyTrusted.Size = New System.Drawing.Size(119, 17)
        Me.chkMEzyTrusted.TabIndex = 5
        Me.chkMEzyTrusted.Text = "Trusted Connection"
        Me.chkMEzyTrusted.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(18, 202)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(53, 13)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "Password"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(18, 157)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(29, 13)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "User"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(18, 112)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(53, 13)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "Database"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(18, 67)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(38, 13)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Server"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(18, 22)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Configuration Name"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(375, 3)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(294, 3)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TabControl1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(465, 389)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.btnOK)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 357)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(459, 29)
        Me.Panel1.TabIndex = 1
        '
        'frmConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(465, 389)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmConfig"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configurations"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.numMaxPerRun, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbDocument As System.Windows.Forms.RadioButton
    Friend WithEvents rbLetter As System.Windows.Forms.RadioButton
    Friend WithEvents numMaxPerRun As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents btnMisaviaAutoDetect As System.Windows.Forms.Button
    Friend WithEvents btnMisaviaTest As System.Windows.Forms.Button
    Friend WithEvents chkMisaviaTrusted As System.Windows.Forms.CheckBox
    Friend WithEvents cmbBCConfigNames As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents txtMisaviaPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtMisaviaUser As System.Windows.Forms.TextBox
    Friend WithEvents btnMDAutoDetect As System.Windows.Forms.Button
    Friend WithEvents btnMDTest As System.Windows.Forms.Button
    Friend WithEvents chkMDTrusted As System.Windows.Forms.CheckBox
    Friend WithEvents cmbMD3ConfigNames As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtMDPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtMDUser As System.Windows.Forms.TextBox
    Friend WithEvents txtMEzyPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtMEzyUser As System.Windows.Forms.TextBox
    Friend WithEvents cmbMEzyConfigNames As System.Windows.Forms.ComboBox
    Friend WithEvents btnMEzyAutoDetect As System.Windows.Forms.Button
    Friend WithEvents btnMngEzyTest As System.Windows.Forms.Button
    Friend WithEvents chkMEzyTrusted As System.Windows.Forms.CheckBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtMisaviaDatabase As System.Windows.Forms.TextBox
    Friend WithEvents txtMisaviaServer As System.Windows.Forms.TextBox
    Friend WithEvents txtMDDatabase As System.Windows.Forms.TextBox
    Friend WithEvents txtMDServer As System.Windows.Forms.TextBox
    Friend WithEvents txtMEzyDatabase As System.Windows.Forms.TextBox
    Friend WithEvents txtMEzyServer As System.Windows.Forms.TextBox
    Friend WithEvents btnOpenDocumentFolder As System.Windows.Forms.Button
    Friend WithEvents txtMEzyDocPath As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
End Class
