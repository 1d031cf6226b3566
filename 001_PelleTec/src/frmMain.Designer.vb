<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LastProcessedDocIDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkAddNonExistentPatientsToMD3 = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblProcessingCount = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblDocumentsToTransfer = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dgvRecords = New System.Windows.Forms.DataGridView()
        Me.colDocumentID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDatetime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblEVMELIXConn = New System.Windows.Forms.Label()
        Me.lblBCConn = New System.Windows.Forms.Label()
        Me.bgLicenseCheck = New System.ComponentModel.BackgroundWorker()
        Me.MyEVMELIXDataSet = New PelleTec.MyEVMELIXDataSet()
        Me.CM_PATIENTTableAdapter1 = New PelleTec.MyEVMELIXDataSetTableAdapters.CM_PATIENTTableAdapter()
        Me.DMSItemTableAdapter = New PelleTec.MyEVMELIXDataSetTableAdapters.DMS_ITEMTableAdapter()
        Me.DMSMDTableAdapter = New PelleTec.MyEVMELIXDataSetTableAdapters.DMS_MDTableAdapter()
        Me.DMSMDDocumentTableAdapter = New PelleTec.MyEVMELIXDataSetTableAdapters.MD_DOCUMENTTableAdapter()
        Me.DMSControlTableAdapter = New PelleTec.MyEVMELIXDataSetTableAdapters.DMS_CONTROLTableAdapter()
        Me.QueriesTableAdapter1 = New PelleTec.myMisaviaDataSetTableAdapters.QueriesTableAdapter()
        Me.DocumentsToProcessTableAdapter1 = New PelleTec.myMisaviaDataSetTableAdapters.DocumentsToProcessTableAdapter()
        Me.MyMisaviaDataSet1 = New PelleTec.myMisaviaDataSet()
        Me.BcPeDocumentFileTableAdapter1 = New PelleTec.myMisaviaDataSetTableAdapters.BCPeDocumentFileTableAdapter()
        Me.BcPePatientTableAdapter1 = New PelleTec.myMisaviaDataSetTableAdapters.BCPePatientTableAdapter()
        Me.BcPeSuburbTableAdapter1 = New PelleTec.myMisaviaDataSetTableAdapters.BCPeSuburbTableAdapter()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgvRecords, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.MyEVMELIXDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyMisaviaDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1754, 28)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(44, 24)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(114, 24)
        Me.CloseToolStripMenuItem.Text = "&Close"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LastProcessedDocIDToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(74, 24)
        Me.SettingsToolStripMenuItem.Text = "&Settings"
        '
        'LastProcessedDocIDToolStripMenuItem
        '
        Me.LastProcessedDocIDToolStripMenuItem.Name = "LastProcessedDocIDToolStripMenuItem"
        Me.LastProcessedDocIDToolStripMenuItem.Size = New System.Drawing.Size(275, 24)
        Me.LastProcessedDocIDToolStripMenuItem.Text = "Last Processed Document ID..."
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.RegisterToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(53, 24)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(132, 24)
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'RegisterToolStripMenuItem
        '
        Me.RegisterToolStripMenuItem.Name = "RegisterToolStripMenuItem"
        Me.RegisterToolStripMenuItem.Size = New System.Drawing.Size(132, 24)
        Me.RegisterToolStripMenuItem.Text = "&Register"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkAddNonExistentPatientsToMD3)
        Me.GroupBox1.Location = New System.Drawing.Point(20, 18)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(323, 78)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Options"
        '
        'chkAddNonExistentPatientsToMD3
        '
        Me.chkAddNonExistentPatientsToMD3.AutoSize = True
        Me.chkAddNonExistentPatientsToMD3.Checked = True
        Me.chkAddNonExistentPatientsToMD3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAddNonExistentPatientsToMD3.Location = New System.Drawing.Point(24, 37)
        Me.chkAddNonExistentPatientsToMD3.Margin = New System.Windows.Forms.Padding(4)
        Me.chkAddNonExistentPatientsToMD3.Name = "chkAddNonExistentPatientsToMD3"
        Me.chkAddNonExistentPatientsToMD3.Size = New System.Drawing.Size(239, 21)
        Me.chkAddNonExistentPatientsToMD3.TabIndex = 5
        Me.chkAddNonExistentPatientsToMD3.Text = "Add non-existent patients to MD3"
        Me.chkAddNonExistentPatientsToMD3.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblTotal)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.lblProcessingCount)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Location = New System.Drawing.Point(20, 207)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(323, 82)
        Me.GroupBox3.TabIndex = 29
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Tag = ""
        Me.GroupBox3.Text = "Results"
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.lblTotal.BackColor = System.Drawing.Color.DodgerBlue
        Me.lblTotal.ForeColor = System.Drawing.Color.White
        Me.lblTotal.Location = New System.Drawing.Point(229, 38)
        Me.lblTotal.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(16, 17)
        Me.lblTotal.TabIndex = 5
        Me.lblTotal.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(167, 38)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 17)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "out of"
        '
        'lblProcessingCount
        '
        Me.lblProcessingCount.AutoSize = True
        Me.lblProcessingCount.BackColor = System.Drawing.Color.DodgerBlue
        Me.lblProcessingCount.ForeColor = System.Drawing.Color.White
        Me.lblProcessingCount.Location = New System.Drawing.Point(112, 38)
        Me.lblProcessingCount.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblProcessingCount.Name = "lblProcessingCount"
        Me.lblProcessingCount.Size = New System.Drawing.Size(16, 17)
        Me.lblProcessingCount.TabIndex = 3
        Me.lblProcessingCount.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(23, 38)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(78, 17)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Processing"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripProgressBar1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 627)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1480, 33)
        Me.StatusStrip1.TabIndex = 32
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(920, 27)
        '
        'btnStop
        '
        Me.btnStop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStop.Enabled = False
        Me.btnStop.Location = New System.Drawing.Point(20, 356)
        Me.btnStop.Margin = New System.Windows.Forms.Padding(4)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(245, 41)
        Me.btnStop.TabIndex = 35
        Me.btnStop.Text = "S&top"
        Me.btnStop.UseVisualStyleBackColor = True
        '
        'btnStart
        '
        Me.btnStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStart.Enabled = False
        Me.btnStart.Location = New System.Drawing.Point(20, 311)
        Me.btnStart.Margin = New System.Windows.Forms.Padding(4)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(245, 41)
        Me.btnStart.TabIndex = 34
        Me.btnStart.Text = "&Start Transfer"
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblDocumentsToTransfer)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(20, 103)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(246, 96)
        Me.GroupBox2.TabIndex = 36
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Tag = ""
        Me.GroupBox2.Text = "Transfer"
        '
        'lblDocumentsToTransfer
        '
        Me.lblDocumentsToTransfer.AutoSize = True
        Me.lblDocumentsToTransfer.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDocumentsToTransfer.ForeColor = System.Drawing.Color.White
        Me.lblDocumentsToTransfer.Location = New System.Drawing.Point(112, 36)
        Me.lblDocumentsToTransfer.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDocumentsToTransfer.Name = "lblDocumentsToTransfer"
        Me.lblDocumentsToTransfer.Size = New System.Drawing.Size(16, 17)
        Me.lblDocumentsToTransfer.TabIndex = 2
        Me.lblDocumentsToTransfer.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 66)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(246, 17)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "documents awaiting to be transferred."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(23, 36)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 17)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "There are "
        '
        'dgvRecords
        '
        Me.dgvRecords.AllowUserToAddRows = False
        Me.dgvRecords.AllowUserToDeleteRows = False
        Me.dgvRecords.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvRecords.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colDocumentID, Me.colStatus, Me.colDescription, Me.colDatetime})
        Me.dgvRecords.Dock = System.Windows.Forms.DockStyle.Left
        Me.dgvRecords.Location = New System.Drawing.Point(0, 0)
        Me.dgvRecords.Margin = New System.Windows.Forms.Padding(4)
        Me.dgvRecords.Name = "dgvRecords"
        Me.dgvRecords.ReadOnly = True
        Me.dgvRecords.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvRecords.Size = New System.Drawing.Size(1476, 627)
        Me.dgvRecords.TabIndex = 37
        '
        'colDocumentID
        '
        Me.colDocumentID.HeaderText = "DocumentID"
        Me.colDocumentID.MinimumWidth = 100
        Me.colDocumentID.Name = "colDocumentID"
        Me.colDocumentID.ReadOnly = True
        '
        'colStatus
        '
        Me.colStatus.HeaderText = "Status"
        Me.colStatus.MinimumWidth = 100
        Me.colStatus.Name = "colStatus"
        Me.colStatus.ReadOnly = True
        '
        'colDescription
        '
        Me.colDescription.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colDescription.HeaderText = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.ReadOnly = True
        '
        'colDatetime
        '
        Me.colDatetime.HeaderText = "Timestamp"
        Me.colDatetime.MinimumWidth = 130
        Me.colDatetime.Name = "colDatetime"
        Me.colDatetime.ReadOnly = True
        Me.colDatetime.Width = 130
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 28)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(4)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnStop)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnStart)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.dgvRecords)
        Me.SplitContainer1.Panel2.Controls.Add(Me.StatusStrip1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1754, 660)
        Me.SplitContainer1.SplitterDistance = 269
        Me.SplitContainer1.SplitterWidth = 5
        Me.SplitContainer1.TabIndex = 38
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblEVMELIXConn)
        Me.GroupBox4.Controls.Add(Me.lblBCConn)
        Me.GroupBox4.Location = New System.Drawing.Point(20, 428)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(245, 199)
        Me.GroupBox4.TabIndex = 37
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Connected to"
        '
        'lblEVMELIXConn
        '
        Me.lblEVMELIXConn.Location = New System.Drawing.Point(8, 74)
        Me.lblEVMELIXConn.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblEVMELIXConn.Name = "lblEVMELIXConn"
        Me.lblEVMELIXConn.Size = New System.Drawing.Size(299, 36)
        Me.lblEVMELIXConn.TabIndex = 2
        Me.lblEVMELIXConn.Text = "EVMELIX Conn:"
        '
        'lblBCConn
        '
        Me.lblBCConn.Location = New System.Drawing.Point(8, 20)
        Me.lblBCConn.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblBCConn.Name = "lblBCConn"
        Me.lblBCConn.Size = New System.Drawing.Size(296, 41)
        Me.lblBCConn.TabIndex = 0
        Me.lblBCConn.Text = "BC Conn:"
        '
        'bgLicenseCheck
        '
        '
        'MyEVMELIXDataSet
        '
        Me.MyEVMELIXDataSet.DataSetName = "myEVMELIXDataSet"
        Me.MyEVMELIXDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CM_PATIENTTableAdapter1
        '
        Me.CM_PATIENTTableAdapter1.ClearBeforeFill = True
        '
        'DMSItemTableAdapter
        '
        Me.DMSItemTableAdapter.ClearBeforeFill = True
        '
        'DMSMDTableAdapter
        '
        Me.DMSMDTableAdapter.ClearBeforeFill = True
        '
        'DMSMDDocumentTableAdapter
        '
        Me.DMSMDDocumentTableAdapter.ClearBeforeFill = True
        '
        'DMSControlTableAdapter
        '
        Me.DMSControlTableAdapter.ClearBeforeFill = True
        '
        'DocumentsToProcessTableAdapter1
        '
        Me.DocumentsToProcessTableAdapter1.ClearBeforeFill = True
        '
        'MyMisaviaDataSet1
        '
        Me.MyMisaviaDataSet1.DataSetName = "myMisaviaDataSet"
        Me.MyMisaviaDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BcPeDocumentFileTableAdapter1
        '
        Me.BcPeDocumentFileTableAdapter1.ClearBeforeFill = True
        '
        'BcPePatientTableAdapter1
        '
        Me.BcPePatientTableAdapter1.ClearBeforeFill = True
        '
        'BcPeSuburbTableAdapter1
        '
        Me.BcPeSuburbTableAdapter1.ClearBeforeFill = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1754, 688)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "LorbeVia Pty Ltd - PelleTec"
        Me.Text = "LorbeVia Pty Ltd - PelleTec"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.dgvRecords, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.MyEVMELIXDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyMisaviaDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegisterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkAddNonExistentPatientsToMD3 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblProcessingCount As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDocumentsToTransfer As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents QueriesTableAdapter1 As PelleTec.myMisaviaDataSetTableAdapters.QueriesTableAdapter
    Friend WithEvents DocumentsToProcessTableAdapter1 As PelleTec.myMisaviaDataSetTableAdapters.DocumentsToProcessTableAdapter
    Friend WithEvents dgvRecords As System.Windows.Forms.DataGridView
    Friend WithEvents MyMisaviaDataSet1 As PelleTec.myMisaviaDataSet
    Friend WithEvents MyEVMELIXDataSet As PelleTec.MyEVMELIXDataSet
    Friend WithEvents CMPatientTableAdapter As PelleTec.MyEVMELIXDataSetTableAdapters.CM_PATIENTTableAdapter
    Friend WithEvents DMSItemTableAdapter As PelleTec.MyEVMELIXDataSetTableAdapters.DMS_ITEMTableAdapter
    Friend WithEvents DMSMDTableAdapter As PelleTec.MyEVMELIXDataSetTableAdapters.DMS_MDTableAdapter
    Friend WithEvents DMSMDDocumentTableAdapter As PelleTec.MyEVMELIXDataSetTableAdapters.MD_DOCUMENTTableAdapter
    Friend WithEvents DMSControlTableAdapter As PelleTec.MyEVMELIXDataSetTableAdapters.DMS_CONTROLTableAdapter
    Friend WithEvents BcPeDocumentFileTableAdapter1 As PelleTec.myMisaviaDataSetTableAdapters.BCPeDocumentFileTableAdapter
    Friend WithEvents BcPePatientTableAdapter1 As PelleTec.myMisaviaDataSetTableAdapters.BCPePatientTableAdapter
    Friend WithEvents BcPeSuburbTableAdapter1 As PelleTec.myMisaviaDataSetTableAdapters.BCPeSuburbTableAdapter
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents bgLicenseCheck As System.ComponentModel.BackgroundWorker
    Friend WithEvents colDocumentID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colStatus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDescription As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDatetime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LastProcessedDocIDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblBCConn As System.Windows.Forms.Label
    Friend WithEvents CM_PATIENTTableAdapter1 As PelleTec.MyEVMELIXDataSetTableAdapters.CM_PATIENTTableAdapter
    Friend WithEvents lblEVMELIXConn As System.Windows.Forms.Label

End Class
