' Copies stored documents from a source SQL database into a target document-management database,
' one document at a time, from a single Windows form. Start runs DoTransferDocuments on the UI
' thread. For each pending document it finds the file and patient rows, finds or creates the
' matching CM_PATIENT row, exports the stored file to a temp RTF and zips it with a password. It
' then inserts DMS_ITEM, DMS_MD and MD_DOCUMENT rows, copies the zip into a configured folder and
' marks the source row exported. iLastProcessedDocumentID is the shared position: it is read at
' load, passed to the fill and count queries, and advanced and saved only after a document fully
' succeeds. A background licence check must finish before Start is enabled, and anything short of
' a full licence caps each run.
Imports Ionic.Zip
Imports System.Data.SqlClient
Imports System.Management
Imports System.IO

Public Class frmMain

    ''' <summary>
    ''' Values 1 and 2 are written into LOCATION_ID, CATEGORY and DOCUMENT_TYPE in the target rows
    ''' and compared against the TransferToMD3 setting, so the numbers themselves matter, not just
    ''' the names.
    ''' </summary>
    Enum enumDocumentType
        Letter = 1
        Document = 2
    End Enum

    Dim mLicWebManager As LicWebManager
    ''' <summary>
    ''' Set in Load when the stored licence isn't full; DoTransferDocuments reads it to cap each run
    ''' at TRIAL_LIMIT documents.
    ''' </summary>
    Dim gIsTrial As Boolean = False
    Const TRIAL_LIMIT As Integer = 30

    ''' <summary>
    ''' Position marker shared by the load, the transfer loop, the count label and the manual-edit
    ''' menu; it is passed to the fill and count queries and moves forward only after a document has
    ''' been fully transferred and flagged.
    ''' </summary>
    Private iLastProcessedDocumentID As Integer = 0


    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Starts the web licence check off the UI thread; btnStart is enabled only when it
        ' completes, so a transfer can't begin before the check finishes.
        bgLicenseCheck.RunWorkerAsync()

        ' Anything short of a full licence runs as a trial, limited to TRIAL_LIMIT documents.
        If LicManager.Instance.ValidateStoredLicense <> LicencingStatusType.licStatusFull Then
            gIsTrial = True
            ' Me.Tag holds the plain window title, so the suffix can be removed later by setting
            ' Text back to Tag.
            Me.Text = Me.Tag & " (Trial)"
        End If

        ' Only database, server and login name are shown; see HumanReadableConnString.
        lblBCConn.Text = "Blue Chip: " & HumanReadableConnString(My.Settings.MisaviaConnection)
        lblEVMELIXConn.Text = "EVMELIX: " & HumanReadableConnString(My.Settings.EVMELIXConnection)

        'load the last processed DocumentID from the text file
        iLastProcessedDocumentID = ReadLastProcessedDocumentID()

        'update the 'Documents to transfer' label
        UpdateDocumentsToProcessLabel()

        ' A "-register" argument opens the licence form straight away, with the same close
        ' handling as the menu item.
        If WasRegistrationRequested() Then RegisterToolStripMenuItem.PerformClick()

    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub


    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click


        Dim f As New frmAbout
        f.Show()


    End Sub

    Private Sub RegisterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegisterToolStripMenuItem.Click

        Dim f As New frmLicenceDetails
        f.Show()
        ' The handler runs when the licence form closes, so the main form reacts to whatever
        ' licence was saved there.
        AddHandler f.FormClosed, AddressOf LicenceFormClosed

    End Sub

    Private Sub LicenceFormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)

        ' Closing the licence form without a full licence closes the main form as well.
        If LicManager.Instance.ValidateStoredLicense <> LicencingStatusType.licStatusFull Then
            Me.Close()
        End If
        gIsTrial = False
        Me.Text = Me.Tag
    End Sub

    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click

        If MessageBox.Show("Make sure Blue Chip and Medical Director 3 is closed on all computers." & vbCrLf &
                           "Do you wish to start the document transfer?",
                           "Pre Transfer Check", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then

            btnStart.Enabled = False
            btnStop.Enabled = True

            ' WriteSourceDataDetails is called with (1, 1) before the run, with each successful
            ' DocumentID and PatientID during it, and with (0, 0) afterwards.
            WriteSourceDataDetails.Write(1, 1)

            ' Anything DoTransferDocuments doesn't catch itself, such as an empty DMS_CONTROL
            ' table, is logged and shown here, and the buttons are still reset below.
            Try
                DoTransferDocuments()
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "DoTransferDocuments failed")
                MsgBox("Exception occured in DoTransferDocuments: " & vbCrLf & ex.Message)
            End Try

            WriteSourceDataDetails.Write(0, 0)

            btnStart.Enabled = True
            btnStop.Enabled = False

            ' Refreshes the pending count with the position the loop may have advanced.
            UpdateDocumentsToProcessLabel()

            MessageBox.Show("Transfer completed.", "", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

    End Sub

    Private Sub btnStop_Click(sender As Object, e As EventArgs) Handles btnStop.Click

        ' End stops the process at once, so the run is abandoned mid-document and the button and
        ' WriteSourceDataDetails resets in btnStart_Click don't run.
        If MessageBox.Show("Do you want to interrupt the process?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then End

    End Sub


    Private Sub chkIncExportedDocs_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        UpdateDocumentsToProcessLabel()

    End Sub

    ''' <summary>
    ''' Runs on the UI thread and processes documents in the order the fill returns them. Each
    ''' helper reports failure by returning False or Nothing; on the first failure a FAILED row is
    ''' added to dgvRecords and the loop exits, leaving later documents and the stored position
    ''' untouched for the next run.
    ''' </summary>
    Private Sub DoTransferDocuments()

        Dim bLimitReached As Boolean = False
        Dim sPath As String = System.IO.Path.GetTempPath()

        ToolStripProgressBar1.Value = 0

        lblProcessingCount.Text = 0
        lblTotal.Text = 0

        Dim iCount As Integer = 0
        Dim dmsControlDT As MyEVMELIXDataSet.DMS_CONTROLDataTable = Me.DMSControlTableAdapter.GetData
        ' SUBFOLDER_COUNT from the first DMS_CONTROL row is padded to eight digits, e.g. 42
        ' becomes "00000042"; that one name is used for every document in the run, both in
        ' DMS_ITEM.SUBFOLDER and as the folder the zip is copied to.
        Dim subFolder As String = String.Format("{0}", dmsControlDT(0).SUBFOLDER_COUNT).PadLeft(8, "0")

        Me.DocumentsToProcessTableAdapter1.Fill(Me.MyMisaviaDataSet1.DocumentsToProcess, iLastProcessedDocumentID)
        If Me.MyMisaviaDataSet1.DocumentsToProcess.Rows.Count = 0 Then
            MessageBox.Show("Your Medical Director documents is most up to date.", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If


        'if it's a trial version don't allow more than TRIAL_LIMIT documents to be processed at a time
        If gIsTrial = True Then
            bLimitReached = True
            ToolStripProgressBar1.Maximum = TRIAL_LIMIT
        Else
            'if the process has been run with a Maximum process limit count...
            Select Case My.Settings.MaxPerRun
                ' A MaxPerRun of 0 means no limit. With 20 pending rows, a limit of 50 falls in
                ' the second case and all 20 run; a limit of 10 falls to Case Else, the bar
                ' maximum becomes 10 and the loop exits on the 11th row. A limit of exactly 20
                ' also reaches Case Else, but the rows run out first.
                Case 0
                    ToolStripProgressBar1.Maximum = Me.MyMisaviaDataSet1.DocumentsToProcess.Count
                Case Is > Me.MyMisaviaDataSet1.DocumentsToProcess.Count
                    ToolStripProgressBar1.Maximum = Me.MyMisaviaDataSet1.DocumentsToProcess.Count
                Case Else
                    bLimitReached = True
                    ToolStripProgressBar1.Maximum = My.Settings.MaxPerRun
            End Select
        End If

        Dim newCMPatientRow As MyEVMELIXDataSet.CM_PATIENTRow
        lblTotal.Text = ToolStripProgressBar1.Maximum

        For Each rowDocumentsToProcess As MyMisaviaDataSet.DocumentsToProcessRow In Me.MyMisaviaDataSet1.DocumentsToProcess

            iCount += 1

            ' Lets the form repaint and handle clicks, including Stop, while the loop holds the UI
            ' thread.
            Application.DoEvents()

            ' In a trial both checks apply, so a nonzero MaxPerRun below TRIAL_LIMIT cuts the run
            ' shorter still. iCount is raised before the check, so with a limit of 30 the 31st row
            ' exits before any work is done on it.
            If bLimitReached = True Then
                If gIsTrial = True Then
                    If iCount > TRIAL_LIMIT Then Exit For
                End If
                If My.Settings.MaxPerRun <> 0 Then
                    If iCount > My.Settings.MaxPerRun Then Exit For
                End If
            End If

            ToolStripProgressBar1.Value += 1
            lblProcessingCount.Text = ToolStripProgressBar1.Value

            Dim rowBCPeDocumentFile As MyMisaviaDataSet.BCPeDocumentFileRow = Nothing
            ' Only the first matching row is used; none means the document record is missing and
            ' the run stops.
            Me.BcPeDocumentFileTableAdapter1.FillByDocumentID(Me.MyMisaviaDataSet1.BCPeDocumentFile, rowDocumentsToProcess.DocumentID)
            If Me.MyMisaviaDataSet1.BCPeDocumentFile.Rows.Count > 0 Then
                rowBCPeDocumentFile = Me.MyMisaviaDataSet1.BCPeDocumentFile.Rows(0)
            End If
            If rowBCPeDocumentFile Is Nothing Then
                dgvRecords.Rows.Add(New String() {rowDocumentsToProcess.DocumentID, "FAILED", "Document was not found in BCPeDocumentFile table.", DateTime.Now})
                Exit For
            End If

            Dim rowBCPePatient As MyMisaviaDataSet.BCPePatientRow = Nothing
            Me.BcPePatientTableAdapter1.FillByPatientID(Me.MyMisaviaDataSet1.BCPePatient, rowDocumentsToProcess.PatientID)
            If Me.MyMisaviaDataSet1.BCPePatient.Rows.Count > 0 Then
                rowBCPePatient = Me.MyMisaviaDataSet1.BCPePatient.Rows(0)
            End If
            If rowBCPePatient Is Nothing Then
                dgvRecords.Rows.Add(New String() {rowDocumentsToProcess.DocumentID, "FAILED", "Patient was not found in BCPePatient table.", DateTime.Now})
                Exit For
            End If

            Dim CMPatientRow As MyEVMELIXDataSet.CM_PATIENTRow = Nothing
            ' Target patients are matched on "CB" plus the source PatientID, the same value
            ' InsertMDPatient writes to EXTERNAL_ID, so a patient created in one run is found in
            ' later ones.
            Me.CM_PATIENTTableAdapter1.FillByExternalID(Me.MyEVMELIXDataSet.CM_PATIENT, "CB" & rowDocumentsToProcess.PatientID)
            If Me.MyEVMELIXDataSet.CM_PATIENT.Rows.Count > 0 Then
                CMPatientRow = Me.MyEVMELIXDataSet.CM_PATIENT.Rows(0)
            End If

            newCMPatientRow = Nothing
            If CMPatientRow Is Nothing Then
                ' The checkbox decides whether a missing target patient is created or the run
                ' stops.
                If chkAddNonExistentPatientsToMD3.Checked Then
                    newCMPatientRow = InsertMDPatient(rowBCPePatient)
                    If newCMPatientRow Is Nothing Then
                        Me.dgvRecords.Rows.Add(New String() {rowDocumentsToProcess.DocumentID, "FAILED", "Failed to insert Medical Director patient.", DateTime.Now})
                        Exit For
                    End If
                Else
                    'Patient not found and we are not adding non-existent patients to MD3.
                    Me.dgvRecords.Rows.Add(New String() {rowDocumentsToProcess.DocumentID, "FAILED", "Misavia patient does not exist in Medical Director.", DateTime.Now})
                    Exit For
                End If
            End If

            ' Names come from DocumentID, e.g. 1234 gives b_1234.rtf and b_1234.zip in the temp
            ' folder; the branches below add a separator only when the temp path lacks a trailing
            ' backslash.
            Dim sFilename As String = "b_" & rowDocumentsToProcess.DocumentID & ".rtf"
            Dim sZipFilename As String = "b_" & rowDocumentsToProcess.DocumentID & ".zip"

            Dim sRTFPath, sZIPPath As String
            If sPath.EndsWith("\") Then
                sRTFPath = sPath & sFilename
            Else
                sRTFPath = sPath & "\" & sFilename
            End If
            If sPath.EndsWith("\") Then
                sZIPPath = sPath & sZipFilename
            Else
                sZIPPath = sPath & "\" & sZipFilename
            End If

            If ExportDocument(rowDocumentsToProcess.DocumentFileID, sRTFPath) = False Then
                Me.dgvRecords.Rows.Add(New String() {rowDocumentsToProcess.DocumentID, "FAILED", "Failed to export Misavia document.", DateTime.Now})
                Exit For
            End If

            If ZipFile(sRTFPath, sZIPPath) = False Then
                Me.dgvRecords.Rows.Add(New String() {rowDocumentsToProcess.DocumentID, "FAILED", "Failed to compress Misavia document.", DateTime.Now})
                Exit For
            End If
            ' Only the password-protected zip is needed from here on, so the plain RTF goes now.
            File.Delete(sRTFPath)

            ' Whichever patient row was found or just created supplies PATIENT_ID and the name for
            ' DMS_MD.
            Dim pCM_Patient As MyEVMELIXDataSet.CM_PATIENTRow
            If newCMPatientRow Is Nothing Then
                pCM_Patient = CMPatientRow
            Else
                pCM_Patient = newCMPatientRow
            End If
            If PushToManageEzy(sRTFPath, sZIPPath, sZipFilename, pCM_Patient, rowDocumentsToProcess, subFolder) = False Then
                Me.dgvRecords.Rows.Add(New String() {rowDocumentsToProcess.DocumentID, "FAILED", "Failed to push to ManageEzy.", DateTime.Now})
                Exit For
            End If

            ' The temp zip is deleted only after a copy has reached the destination folder.
            If Not Me.MoveToManageEzyFolder(sZIPPath, sZipFilename, subFolder) Then
                Me.dgvRecords.Rows.Add(New String() {rowDocumentsToProcess.DocumentID, "FAILED", "Failed to move zip file to ManageEzy directory.", DateTime.Now})
                Exit For
            End If
            File.Delete(sZIPPath)

            ' Flagging the row, saving the position and updating the in-memory ID happen only
            ' here, after the file is in place, so a failure at any earlier step lets the next run
            ' retry the same document.
            Try
                rowDocumentsToProcess.Exported = True
                Me.DocumentsToProcessTableAdapter1.Update(rowDocumentsToProcess)

                SaveLastProcessedDocumentID(rowDocumentsToProcess.DocumentID)
                iLastProcessedDocumentID = rowDocumentsToProcess.DocumentID
                WriteSourceDataDetails.Write(rowDocumentsToProcess.DocumentID, rowDocumentsToProcess.PatientID)

                dgvRecords.Rows.Add(New String() {rowDocumentsToProcess.DocumentID, "SUCCESS", "Successfully imported document.", DateTime.Now})

            Catch ex As Exception

                My.Application.Log.WriteException(ex, TraceEventType.Critical, "DoTransferDocuments failed")
                Me.dgvRecords.Rows.Add(New String() {rowDocumentsToProcess.DocumentID, "FAILED", "Failed to set exported flag on record.", DateTime.Now})
                Exit For
            End Try

        Next

    End Sub

    ''' <summary>
    ''' Builds a CM_PATIENT row from the source patient and saves it at once through the adapter,
    ''' returning the row, or Nothing after logging and showing the error. Fields with no source
    ''' value get fixed defaults.
    ''' </summary>
    Private Function InsertMDPatient(ByVal row As MyMisaviaDataSet.BCPePatientRow) As MyEVMELIXDataSet.CM_PATIENTRow

        Dim newPatient As MyEVMELIXDataSet.CM_PATIENTRow = Me.MyEVMELIXDataSet.CM_PATIENT.NewCM_PATIENTRow

        Try
            Dim rowBCPeSuburb As MyMisaviaDataSet.BCPeSuburbRow = Nothing
            ' The suburb is optional; when it isn't found, the city and postcode fields are left
            ' unset and the rest of the row is still saved.
            Me.BcPeSuburbTableAdapter1.FillBySuburbID(Me.MyMisaviaDataSet1.BCPeSuburb, row.SuburbID)
            If Me.MyMisaviaDataSet1.BCPeSuburb.Rows.Count > 0 Then
                rowBCPeSuburb = Me.MyMisaviaDataSet1.BCPeSuburb.Rows(0)
            End If

            With newPatient

                ' Both IDs use the "CB" prefix that DoTransferDocuments searches on.
                .EXTERNAL_ID = "CB" & row.PatientID
                .UR_NO = "CB" & row.PatientID

                .TITLE = row.Title
                .FIRST_NAME = row.Given
                .SURNAME = row.Surname
                .GENDER_CODE = row.Gender
                .STATUS_CODE = "A"
                .INTERPRETER_REQUIRED = False
                .PREFERRED_MAILING_ADDRESS = "R"
                .CM_PATIENT_GUID = Guid.NewGuid
                .OCCUPATION_ID = 0
                ' The source stores an opt-out, so the flag is inverted: SMSOptOut True gives
                ' RECEIVE_SMS False.
                If row.SMSOptOut = True Then
                    .RECEIVE_SMS = False
                Else : .RECEIVE_SMS = True
                End If

                .MEDICARE_NO = row.MedicareCardNo
                .MEDICARE_INDEX = row.MedicareRef
                ' Stored dates are day counts: the result is 1900-01-01 plus (value - 693596)
                ' days, so 693596 gives 1900-01-01 and 693597 gives 1900-01-02. Zero or less
                ' leaves the field unset.
                If row.MedicareValid > 0 Then
                    .MEDICARE_EXPIRY_DATE = DateAdd(DateInterval.Day, row.MedicareValid - 693596, New DateTime(1900, 1, 1))
                End If
                If row.DOB > 0 Then
                    .DOB = DateAdd(DateInterval.Day, row.DOB - 693596, New DateTime(1900, 1, 1))
                End If


                .ATSI = 9

                .PHONE_HOME = row.Phone
                .PHONE_WORK = row.AltPhone
                .PHONE_MOBILE = row.MobilePhone
                .STREET_LINE_1 = row.Address1
                .STREET_LINE_2 = row.Address2
                .P_STREET_LINE_1 = row.Address1
                .P_STREET_LINE_2 = row.Address2
                If Not rowBCPeSuburb Is Nothing Then
                    .CITY = rowBCPeSuburb.Name
                    .POSTCODE = rowBCPeSuburb.Postcode
                    .P_CITY = rowBCPeSuburb.Name
                    .P_POSTCODE = rowBCPeSuburb.Postcode
                End If

                .STAMP_CREATED_DATETIME = Now.Date
                .STAMP_USER_ID = 0
                .STAMP_ACTION_CODE = "A"
                .STAMP_DATETIME = Now.Date
                .CHART_NO = "BC2MD3"

                .PCEHR_UPLOAD_CONSENT = False
                .TRANSGENDER = False
                .MEDICARE_GENDER_CODE = row.Gender


            End With

            Me.MyEVMELIXDataSet.CM_PATIENT.Rows.Add(newPatient)
            ' Saving here makes the patient row exist before the document rows that carry its
            ' PATIENT_ID are inserted.
            Me.CM_PATIENTTableAdapter1.Update(Me.MyEVMELIXDataSet.CM_PATIENT)


        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "InsertMDPatient failed")
            MsgBox("Exception occured in InsertMDPatient: " & vbCrLf & ex.Message)
            Return Nothing
        End Try

        Return newPatient

    End Function

    ''' <summary>
    ''' Streams the FileData column of the BCPeDocumentFile row with that DocumentFileID to RTFPath
    ''' through clsSQLBlob, over the documents adapter's connection; any exception is logged and
    ''' reported as False.
    ''' </summary>
    Private Function ExportDocument(ByVal DocumentFileID As Integer, ByVal RTFPath As String) As Boolean

        Dim imageConverter As clsSQLBlob = New clsSQLBlob

        Try

            imageConverter.SQLImageToFile(Me.DocumentsToProcessTableAdapter1.Connection,
                                          "BCPeDocumentFile", "DocumentFileID",
                                          "FileData",
                                          DocumentFileID, RTFPath)

            Return True

        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "ExportDocument failed")
            Return False
        End Try

    End Function

    Private Function ZipFile(ByVal RTFPath As String, ByVal ZipPath As String) As Boolean

        Try
            ' The password is set before the file is added because Ionic.Zip encrypts entries with
            ' the password in effect when they are added; the empty archive path puts the file at
            ' the zip's root.
            Using Zip As New Ionic.Zip.ZipFile()
                Zip.Password = "<ZIP_PASSWORD>"
                Zip.AddFile(RTFPath, "")
                Zip.Save(ZipPath)
            End Using

            Return True
        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "ZipFile failed")
            Return False
        End Try

    End Function


    ''' <summary>
    ''' Inserts three linked rows in order. DMS_MD and MD_DOCUMENT both take DMS_ItemRow.ITEM_ID, so
    ''' DMS_ITEM is saved first. The zip must already exist at ZIPPath, because its length becomes
    ''' FILESIZE.
    ''' </summary>
    Private Function PushToManageEzy(ByVal RTFPath As String, ByVal ZIPPath As String, ByVal ZipFileName As String, ByVal CM_PatientRow As MyEVMELIXDataSet.CM_PATIENTRow, ByVal rowDocumentsToProcess As MyMisaviaDataSet.DocumentsToProcessRow, ByVal MNGEzySubFolder As String) As Boolean

        Try

            Dim DMS_ItemRow As MyEVMELIXDataSet.DMS_ITEMRow = Me.MyEVMELIXDataSet.DMS_ITEM.NewDMS_ITEMRow
            Dim DMS_MDRow As MyEVMELIXDataSet.DMS_MDRow = Me.MyEVMELIXDataSet.DMS_MD.NewDMS_MDRow
            Dim MDDocumentRow As MyEVMELIXDataSet.MD_DOCUMENTRow = Me.MyEVMELIXDataSet.MD_DOCUMENT.NewMD_DOCUMENTRow
            Dim filesize As Long = My.Computer.FileSystem.GetFileInfo(ZIPPath).Length
            Dim CreateDateDayOne As New DateTime(1, 1, 1)


            'Build/Insert the DMS_ITEM record
            DMS_ItemRow.FILENAME = ZipFileName
            DMS_ItemRow.SUBFOLDER = MNGEzySubFolder
            ' CreateDate is a day count from 0001-01-01 where 1 is that day itself, e.g. 1 gives
            ' 0001-01-01 and 32 gives 0001-02-01; the same date fills FILEDATE, DOCUMENT_DATE,
            ' DATE_ENTERED and DOCUMENT_DATETIME.
            DMS_ItemRow.FILEDATE = DateAdd(DateInterval.Day, rowDocumentsToProcess.CreateDate - 1, CreateDateDayOne)
            ' CInt throws on a zip over Integer.MaxValue bytes, which the Catch turns into False.
            DMS_ItemRow.FILESIZE = CInt(filesize)
            DMS_ItemRow.GROUP_ID = 3
            DMS_ItemRow.DOCUMENT_DATE = DateAdd(DateInterval.Day, rowDocumentsToProcess.CreateDate - 1, CreateDateDayOne)
            DMS_ItemRow.DATE_ENTERED = DateAdd(DateInterval.Day, rowDocumentsToProcess.CreateDate - 1, CreateDateDayOne)
            ' MD_GUID is stored as a braced upper-case string, unlike the Guid-typed GUID columns.
            DMS_ItemRow.MD_GUID = "{" & Guid.NewGuid.ToString.ToUpper() & "}"
            DMS_ItemRow.DMS_ITEM_GUID = Guid.NewGuid
            DMS_ItemRow.DELETED = False

            Me.MyEVMELIXDataSet.DMS_ITEM.Rows.Add(DMS_ItemRow)
            Me.DMSItemTableAdapter.Update(Me.MyEVMELIXDataSet.DMS_ITEM)

            'Built/insert the DMS_MD record
            DMS_MDRow.ITEM_ID = DMS_ItemRow.ITEM_ID
            DMS_MDRow.PATIENT_ID = CM_PatientRow.PATIENT_ID
            DMS_MDRow.PATIENT_NAME = CM_PatientRow.FIRST_NAME.Trim & " " & CM_PatientRow.SURNAME.Trim
            DMS_MDRow.TO_RESOURCE_ID = 0
            DMS_MDRow.TO_RESOURCE_NAME = ""
            DMS_MDRow.FROM_RESOURCE_ID = 0
            DMS_MDRow.FROM_RESOURCE_NAME = ""
            ' A TransferToMD3 of 1 files the document as a Letter; any other value, not only 2,
            ' files it as a Document.
            If My.Settings.TransferToMD3 = enumDocumentType.Letter Then
                DMS_MDRow.TYPE = "Letter"
            Else
                DMS_MDRow.TYPE = "Document"
            End If
            DMS_MDRow.SUBJECT = rowDocumentsToProcess.Title
            DMS_MDRow.DESCRIPTION = ""
            If My.Settings.TransferToMD3 = enumDocumentType.Letter Then
                DMS_MDRow.LOCATION_ID = enumDocumentType.Letter
            Else
                DMS_MDRow.LOCATION_ID = enumDocumentType.Document
            End If
            DMS_MDRow.HOLDING_LOCATION_ID = 0
            DMS_MDRow.INPUT_SOURCE_ID = 2
            DMS_MDRow.USERNAME = ""
            DMS_MDRow.STAMP_USER_ID = 0
            DMS_MDRow.DMS_MD_GUID = Guid.NewGuid

            Me.MyEVMELIXDataSet.DMS_MD.Rows.Add(DMS_MDRow)
            Me.DMSMDTableAdapter.Update(Me.MyEVMELIXDataSet.DMS_MD)

            'Build/insert the MD_DOCUMENT record
            MDDocumentRow.DMS_ITEM_ID = DMS_ItemRow.ITEM_ID
            MDDocumentRow.DOCUMENT_TRAY = 1
            If My.Settings.TransferToMD3 = enumDocumentType.Letter Then
                MDDocumentRow.CATEGORY = enumDocumentType.Letter
                MDDocumentRow.DOCUMENT_TYPE = enumDocumentType.Letter
            Else
                MDDocumentRow.CATEGORY = enumDocumentType.Document
                MDDocumentRow.DOCUMENT_TYPE = enumDocumentType.Document
            End If
            MDDocumentRow.DOCUMENT_DATETIME = DateAdd(DateInterval.Day, rowDocumentsToProcess.CreateDate - 1, CreateDateDayOne)
            MDDocumentRow.SUBJECT = DMS_MDRow.SUBJECT
            MDDocumentRow.DESCRIPTION = DMS_MDRow.DESCRIPTION
            MDDocumentRow.DOCUMENT_FROM = ""
            MDDocumentRow.STAMP_CREATED_DATE = Now.Date
            MDDocumentRow.STAMP_USER_ID = DMS_MDRow.STAMP_USER_ID
            MDDocumentRow.STAMP_ACTION_CODE = "A"
            MDDocumentRow.STAMP_DATETIME = Now.Date
            MDDocumentRow.HOLDING_BAY = False
            MDDocumentRow.PRINTED = False
            MDDocumentRow.CHECKED = True
            MDDocumentRow.MD_DOCUMENT_GUID = Guid.NewGuid

            Me.MyEVMELIXDataSet.MD_DOCUMENT.Rows.Add(MDDocumentRow)
            Me.DMSMDDocumentTableAdapter.Update(Me.MyEVMELIXDataSet.MD_DOCUMENT)

            Return True

        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "Push to ManageEzy failed")
            MsgBox("Exception occured in PushToManageEzy: " & vbCrLf & ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Copies rather than moves; the caller deletes the temp zip afterwards.
    ''' </summary>
    Private Function MoveToManageEzyFolder(ByVal ZipPath As String, ByVal ZipFileName As String, ByVal MNGEzySubfolder As String)

        Dim sPath As String = My.Settings.MEzyFolder
        If Not sPath.EndsWith("\") Then
            sPath = sPath & "\"
        End If

        ' The zip is filed in the subfolder that DMS_ITEM records for it.
        sPath = sPath & MNGEzySubfolder

        Try
            ' CreateDirectory does nothing when the folder exists, so the first document of a run
            ' creates it and the rest reuse it.
            Directory.CreateDirectory(sPath)
            ' Overwrite is False, so a zip of the same name already in the folder makes the copy
            ' throw and the method return False.
            File.Copy(ZipPath, sPath & "\" & ZipFileName, False)
            Return True
        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "MoveToManageEzyFolder failed")
            Return False
        End Try

    End Function

    Private Sub UpdateDocumentsToProcessLabel()
        ' Pending count, taken from the same position ID that the transfer fill uses.
        lblDocumentsToTransfer.Text = CStr(Me.QueriesTableAdapter1.GetDocumentsToProcess(iLastProcessedDocumentID))

    End Sub

    Private Sub bgLicenseCheck_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgLicenseCheck.DoWork

        ' Runs on the worker thread and touches no controls; the Start button is changed only in
        ' RunWorkerCompleted.
        mLicWebManager = New LicWebManager
        mLicWebManager.CallUpWebServices()

    End Sub

    Private Sub bgLicenseCheck_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgLicenseCheck.RunWorkerCompleted

        btnStart.Enabled = True

    End Sub

    Private Function WasRegistrationRequested() As Boolean
        For Each s As String In My.Application.CommandLineArgs()
            If s.Equals("-register", System.StringComparison.OrdinalIgnoreCase) Then
                Return True
            End If
        Next
        Return False
    End Function

    Private Sub LastProcessedDocIDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LastProcessedDocIDToolStripMenuItem.Click
        Dim txt As String = iLastProcessedDocumentID.ToString
        ' InputBox returns an empty string both on Cancel and on an empty entry, so either leaves
        ' the value alone.
        txt = InputBox("Enter the last processed Blue Chip Document ID", , txt)

        If txt = "" Then
            'Cancel was pressed
            Exit Sub
        End If

        'validate it, and if Ok then write it out to the settings file
        Dim iNewID As Integer = 0
        ' Text that isn't a valid Integer is ignored silently and the old ID kept; the label is
        ' refreshed either way.
        If Integer.TryParse(txt, iNewID) Then
            iLastProcessedDocumentID = iNewID
            SaveLastProcessedDocumentID(iLastProcessedDocumentID)
        End If

        'update the 'Documents to transfer' label
        lblDocumentsToTransfer.Text = CStr(Me.QueriesTableAdapter1.GetDocumentsToProcess(iLastProcessedDocumentID))

    End Sub

    ''' <summary>
    ''' Parses the connection string and returns "catalog on server" plus either "(IS)" for
    ''' integrated security or "as &lt;user&gt;", so no password is shown; e.g. Data
    ''' Source=S1;Initial Catalog=DB;Integrated Security=True gives "DB on S1 (IS)". A malformed
    ''' string makes the builder's constructor throw.
    ''' </summary>
    Private Function HumanReadableConnString(ByVal sConn As String) As String

        Dim scsb As New System.Data.SqlClient.SqlConnectionStringBuilder(sConn)

        If scsb.IntegratedSecurity Then
            Return String.Format("{0} on {1} (IS)", scsb.InitialCatalog, scsb.DataSource)
        Else
            Return String.Format("{0} on {1} as {2}", scsb.InitialCatalog, scsb.DataSource, scsb.UserID)
        End If

    End Function

End Class
