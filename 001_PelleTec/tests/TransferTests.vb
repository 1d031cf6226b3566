Imports PelleTec
Imports Ionic.Zip

<Collection("Stand-in databases")>
Public Class TransferTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets this folder under the temp directory, which the constructor deletes and
    ''' recreates.
    ''' </summary>
    Private ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "PelleTec.Tests", "MEzy")
    ' Store.dat and SourceData.dat stand beside the program.
    Private Shared ReadOnly StoreFile As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Store.dat")
    Private Shared ReadOnly SourceDataFile As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SourceData.dat")
    ''' <summary>
    ''' Keeps, in order, the text of each dialog the timer answers, so tests can check prompts and
    ''' results by position.
    ''' </summary>
    Private ReadOnly Messages As New List(Of String)
    ''' <summary>
    ''' A Windows Forms timer ticks on the UI thread while a modal dialog's message loop runs, which
    ''' lets Tick close dialogs the transfer opens and waits on.
    ''' </summary>
    Private WithEvents Answerer As New Timer With {.Interval = 50}

    ''' <summary>
    ''' xUnit builds a new instance for each test, so before every test this resets both databases,
    ''' the folder, Store.dat, SourceData.dat and the in-memory settings, then adds suburb 3 and
    ''' patients 10 and 11.
    ''' </summary>
    Public Sub New()
        Db.Clear()
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
        Directory.CreateDirectory(Folder)
        File.Delete(StoreFile)
        File.Delete(SourceDataFile)
        PelleTec.My.MySettings.Default("MEzyFolder") = Folder
        PelleTec.My.MySettings.Default("MaxPerRun") = 0
        PelleTec.My.MySettings.Default("TransferToMD3") = "2"
        Db.Insert(Db.Misavia, "BCPeSuburb", "SuburbID", 3, "Name", "Springfield", "Postcode", "4000")
        For Each p In {({10, "Jane", "Citizen"}), ({11, "John", "Smith"})}
            Db.Insert(Db.Misavia, "BCPePatient", "PatientID", p(0), "Title", "Mx", "Given", p(1), "Surname", p(2), "Gender", "F",
                      "SuburbID", 3, "MedicareCardNo", "1234567890", "MedicareRef", "1", "MedicareValid", 693597, "DOB", 693606)
        Next
        ' Patient 10 is already in Medical Director.
        Db.Insert(Db.EVMELIX, "CM_PATIENT", "PATIENT_ID", 500, "EXTERNAL_ID", "CB10", "FIRST_NAME", "Jane ", "SURNAME", "Citizen ")
    End Sub

    ''' <summary>
    ''' Only the timer is released here; databases and files are reset by the next constructor.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Answerer.Dispose()
    End Sub

    ' Answers each message box as a user would: Yes to a question, OK to the rest; keeps its text.
    Private Sub Answerer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Answerer.Tick
        ' The open forms are copied to an array first, so closing a dialog cannot change the
        ' collection while it is walked.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray
            If TypeOf f Is frmMain Then Continue For
            ' A dialog's text is read from its private msgbox_text field when it has one,
            ' otherwise from its caption.
            Dim text = f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Messages.Add(If(text Is Nothing, f.Text, text.GetValue(f)))
            ' Text ending in a question mark is answered Yes and anything else OK; the start
            ' prompt, which ends with "transfer?", therefore gets Yes.
            f.DialogResult = If(Messages.Last.EndsWith("?"), DialogResult.Yes, DialogResult.OK)
        Next
    End Sub

    ''' <summary>
    ''' Runs one whole transfer on a new main form that is never shown, and returns it so callers
    ''' can read its grid and labels.
    ''' </summary>
    Private Function Transfer(Optional ByVal addPatients As Boolean = True, Optional ByVal trial As Boolean = False) As frmMain
        Dim form As New frmMain
        ' The form is not shown, so its Load and Start Transfer handlers are called as showing it and
        ' a click would call them. With no licence stored, Load starts a trial; a test that wants
        ' no trial ends it as a full licence would.
        Invoke(form, "frmMain_Load", form, EventArgs.Empty)
        Assert.Equal("LorbeVia Pty Ltd - PelleTec (Trial)", form.Text)
        ' gIsTrial is private, so the flag Load set is overwritten by reflection with the caller's
        ' choice.
        form.GetType.GetField("gIsTrial", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(form, trial)
        form.chkAddNonExistentPatientsToMD3.Checked = addPatients
        ' The timer runs only around the Start handler, because that handler blocks on its dialogs
        ' until they are answered.
        Answerer.Start()
        Invoke(form, "btnStart_Click", form.btnStart, EventArgs.Empty)
        Answerer.Stop()
        Return form
    End Function

    ''' <summary>
    ''' Calls a private event handler by name with the sender and arguments the event would pass.
    ''' </summary>
    Private Sub Invoke(ByVal form As frmMain, ByVal handler As String, ByVal ParamArray args() As Object)
        form.GetType.GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, args)
    End Sub

    ''' <summary>
    ''' Joins the first three cells of each row as "ID result message", skipping the empty new-row
    ''' placeholder.
    ''' </summary>
    Private Function Grid(ByVal form As frmMain) As String()
        Dim rows As New List(Of String)
        For Each r As DataGridViewRow In form.dgvRecords.Rows
            If Not r.IsNewRow Then rows.Add(CStr(r.Cells(0).Value) & " " & CStr(r.Cells(1).Value) & " " & CStr(r.Cells(2).Value))
        Next
        Return rows.ToArray
    End Function

    ''' <summary>
    ''' Lists the IDs of documents marked exported, in ascending order.
    ''' </summary>
    Private Function Exported() As Integer()
        Return Db.Execute(Db.Misavia, "SELECT DocumentID FROM BCPeDocument WHERE Exported = 1 ORDER BY DocumentID").Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))).ToArray
    End Function

    <Fact>
    Public Sub TwoDocumentsAreTransferredFiledAndLogged()
        Dim rtf1 = Text.Encoding.ASCII.GetBytes("{\rtf1 first letter}")
        Dim rtf2 = Text.Encoding.ASCII.GetBytes("{\rtf1 second letter}")
        Db.AddDocument(101, 10, rtf1)
        Db.AddDocument(102, 11, rtf2)

        Dim form = Transfer()

        ' Each document adds one success row, in ID order.
        Assert.Equal({"101 SUCCESS Successfully imported document.", "102 SUCCESS Successfully imported document."}, Grid(form))
        Assert.Equal("Make sure Blue Chip and Medical Director 3 is closed on all computers." & vbCrLf & "Do you wish to start the document transfer?", Messages(0))
        Assert.Equal("Transfer completed.", Messages.Last)
        Assert.Equal("0", form.lblDocumentsToTransfer.Text)
        Assert.Equal("2", form.lblTotal.Text)
        Assert.Equal({101, 102}, Exported())

        ' The new patient comes from the Blue Chip patient and suburb.
        Dim patient = Db.Execute(Db.EVMELIX, "SELECT PATIENT_ID, FIRST_NAME, SURNAME, UR_NO, CITY, POSTCODE, DOB, MEDICARE_EXPIRY_DATE, CHART_NO FROM CM_PATIENT WHERE EXTERNAL_ID = @p0", "CB11").Rows(0)
        ' CITY and POSTCODE come from suburb 3, UR_NO repeats the external ID, and CHART_NO is
        ' expected as BC2MD3.
        Assert.Equal({"John", "Smith", "CB11", "Springfield", "4000", "BC2MD3"}, {patient(1), patient(2), patient(3), patient(4), patient(5), patient(8)})
        Assert.Equal(New Date(1900, 1, 11), patient(6))
        Assert.Equal(New Date(1900, 1, 2), patient(7))

        ' Joining the three EVMELIX tables on the item ID checks that each filed document has its
        ' item, its patient link and its document row; ordering by file name puts b_101 first.
        Dim items = Db.Execute(Db.EVMELIX, "SELECT i.ITEM_ID, i.FILENAME, i.SUBFOLDER, i.FILESIZE, m.PATIENT_ID, m.PATIENT_NAME, m.TYPE, m.SUBJECT, d.CATEGORY FROM DMS_ITEM i JOIN DMS_MD m ON m.ITEM_ID = i.ITEM_ID JOIN MD_DOCUMENT d ON d.DMS_ITEM_ID = i.ITEM_ID ORDER BY i.FILENAME").Rows
        Assert.Equal(2, items.Count)
        ' Document 101's patient 10 already existed as PATIENT_ID 500, so its item is linked to
        ' that row rather than to a new patient.
        Assert.Equal({"b_101.zip", "00000001", "500", "Jane Citizen", "Document", "Letter 101", "2"}, {items(0)(1), items(0)(2), CStr(items(0)(4)), items(0)(5), items(0)(6), items(0)(7), CStr(items(0)(8))})
        ' Document 102 points at the patient just created from patient 11.
        Assert.Equal(patient(0), items(1)(4))
        Assert.Equal("John Smith", items(1)(5))

        For Each doc In {(101, rtf1), (102, rtf2)}
            ' Each zip is filed in the subfolder DMS_ITEM records, and no copy stays in the temp folder.
            Dim zipPath = IO.Path.Combine(Folder, "00000001", "b_" & doc.Item1 & ".zip")
            Assert.False(File.Exists(IO.Path.Combine(IO.Path.GetTempPath(), "b_" & doc.Item1 & ".rtf")))
            Assert.False(File.Exists(IO.Path.Combine(IO.Path.GetTempPath(), "b_" & doc.Item1 & ".zip")))
            ' Subtracting 101 maps document 101 to row 0 and 102 to row 1; FILESIZE must equal the
            ' zip's size on disk.
            Assert.Equal(New FileInfo(zipPath).Length, CLng(items(doc.Item1 - 101)(3)))
            ' Each zip holds a single entry, the RTF named after its document, and the bytes
            ' extracted with the password must equal the stored file data.
            Using zip = ZipFile.Read(zipPath), content As New MemoryStream
                Dim entry = zip.Entries.Single
                Assert.Equal("b_" & doc.Item1 & ".rtf", entry.FileName)
                entry.ExtractWithPassword(content, "<ZIP_PASSWORD>")
                Assert.Equal(doc.Item2, content.ToArray)
            End Using
        Next

        ' Store.dat holds the last processed ID as plain text, here the highest one transferred.
        Assert.Equal("102", File.ReadAllText(StoreFile))
        ' The first 15 characters of each log line are dropped before comparing; what remains
        ' marks the batch start, one line per document with its patient ID, and the batch finish.
        Dim log = File.ReadAllLines(SourceDataFile).Select(Function(l) l.Substring(15)).ToArray
        Assert.Equal({"^BATCH START^^", "^101^10^", "^102^11^", "^BATCH FINISH^^"}, log)
    End Sub

    <Fact>
    Public Sub EachCheckedFailureStopsTheRun()
        ' Document 101's patient 11 is not in EVMELIX, so with adding turned off the run stops at
        ' its first failure and 102 is never tried.
        Db.AddDocument(101, 11, {1})
        Db.AddDocument(102, 10, {2})
        Assert.Equal({"101 FAILED Misavia patient does not exist in Medical Director."}, Grid(Transfer(addPatients:=False)))
        Assert.Empty(Exported())
        ' A run that stopped on its first document leaves Store.dat unwritten.
        Assert.False(File.Exists(StoreFile))

        ' A file with no data fails at export, and again on the next run of the same window.
        Db.Execute(Db.Misavia, "UPDATE BCPeDocumentFile SET FileData = NULL WHERE DocumentID = @p0", 101)
        ' After one full transfer the Start handler runs again on the same form, so the grid gains
        ' a second failure row.
        Dim form = Transfer()
        Answerer.Start()
        Invoke(form, "btnStart_Click", form.btnStart, EventArgs.Empty)
        Answerer.Stop()
        Assert.Equal({"101 FAILED Failed to export Misavia document.", "101 FAILED Failed to export Misavia document."}, Grid(form))
        ' Restoring one byte of data lets 101 get past export in the next step.
        Db.Execute(Db.Misavia, "UPDATE BCPeDocumentFile SET FileData = @p0 WHERE DocumentID = 101", New Byte() {1})

        Directory.CreateDirectory(IO.Path.Combine(Folder, "00000001"))
        ' An empty file already at the zip's destination makes the move fail.
        File.WriteAllText(IO.Path.Combine(Folder, "00000001", "b_101.zip"), "")
        Assert.Equal({"101 FAILED Failed to move zip file to ManageEzy directory."}, Grid(Transfer()))
        Assert.Empty(Exported())

        File.Delete(IO.Path.Combine(Folder, "00000001", "b_101.zip"))
        Db.Execute(Db.Misavia, "DELETE FROM BCPePatient WHERE PatientID = @p0", 10)
        ' With the blocking file gone, 101 succeeds; deleting patient 10 makes 102 fail, and 101
        ' stays exported.
        Assert.Equal({"101 SUCCESS Successfully imported document.", "102 FAILED Patient was not found in BCPePatient table."}, Grid(Transfer()))
        Assert.Equal({101}, Exported())

        Db.Execute(Db.Misavia, "DELETE FROM BCPeDocument WHERE DocumentID = @p0", 102)
        Messages.Clear()
        Assert.Empty(Grid(Transfer()))
        ' Messages(1) is the first dialog after the start prompt: with 102 gone and 101 exported,
        ' nothing is left to transfer, so the grid stays empty.
        Assert.Equal("Your Medical Director documents is most up to date.", Messages(1))

        ' With no DMS_CONTROL row the run ends with its error, Stop is disabled again and the batch is closed.
        Db.Execute(Db.EVMELIX, "DELETE FROM DMS_CONTROL")
        Try
            Messages.Clear()
            form = Transfer()
            Assert.StartsWith("Exception occured in DoTransferDocuments:", Messages(1))
            Assert.False(form.btnStop.Enabled)
            Assert.EndsWith("^BATCH FINISH^^", File.ReadAllLines(SourceDataFile).Last)
        Finally
            ' Db.Clear leaves DMS_CONTROL alone, so without this row it would stay missing for
            ' later tests.
            Db.Insert(Db.EVMELIX, "DMS_CONTROL", "SUBFOLDER_COUNT", 1, "LEAFLET_SUBFOLDER_COUNT", 1)
        End Try
    End Sub

    <Fact>
    Public Sub MaxPerRunAndTheTrialLimitEndTheRun()
        ' Thirty-one documents for patient 10, each with a one-byte file.
        For id As Integer = 1 To 31
            Db.AddDocument(id, 10, {CByte(id)})
        Next
        PelleTec.My.MySettings.Default("MaxPerRun") = 2
        Dim form = Transfer()
        ' A limit of 2 per run files two documents and leaves 29 waiting.
        Assert.Equal(2, Grid(form).Length)
        Assert.Equal("2", form.lblTotal.Text)
        Assert.Equal("29", form.lblDocumentsToTransfer.Text)

        PelleTec.My.MySettings.Default("MaxPerRun") = 0
        ' Store.dat, the Exported flags and the folder are reset so all 31 are candidates again;
        ' in trial mode the run ends after 30, and Store.dat records 30.
        File.Delete(StoreFile)
        Db.Execute(Db.Misavia, "UPDATE BCPeDocument SET Exported = 0")
        Directory.Delete(Folder, True)
        Directory.CreateDirectory(Folder)
        form = Transfer(trial:=True)
        Assert.Equal(30, Grid(form).Length)
        Assert.Equal("30", File.ReadAllText(StoreFile))
    End Sub

    <Fact>
    Public Sub LastProcessedDocumentIDIsStoredBesideTheProgram()
        ' With no Store.dat the last ID reads as 0, while text that is not a number throws
        ' FormatException instead of reading as 0.
        Assert.Equal(0, ReadLastProcessedDocumentID())
        SaveLastProcessedDocumentID(42)
        Assert.Equal("42", File.ReadAllText(StoreFile))
        Assert.Equal(42, ReadLastProcessedDocumentID())
        File.WriteAllText(StoreFile, "forty")
        Assert.Throws(Of FormatException)(Function() ReadLastProcessedDocumentID())
    End Sub

End Class
