Imports PelleTec

<Collection("Stand-in databases")>
Public Class DataTests

    <Fact>
    Public Sub DocumentsToProcessAreTheFiledUndeletedOnesAboveTheLastID()
        ' Clearing first makes the counts below exact; the shared xUnit collection keeps these
        ' tests from running alongside the other database tests.
        Db.Clear()
        Db.AddDocument(5, 1, {1})
        Db.AddDocument(7, 1, {2}, deleted:=True)
        Db.AddDocument(9, 1, {3})
        Db.AddDocument(8, 1, {4})
        ' Document 10 gets no file row, unlike the documents AddDocument creates, so it must not
        ' come back even though it is above every last ID used here.
        Db.Insert(Db.Misavia, "BCPeDocument", "DocumentID", 10, "PatientID", 1, "Title", "No file")

        Dim ds As New myMisaviaDataSet
        Dim adapter As New myMisaviaDataSetTableAdapters.DocumentsToProcessTableAdapter
        ' With last ID 5, document 5 is not above it, 7 is deleted and 10 has no file, which
        ' leaves 8 and 9; the next assertion expects them in ascending ID order.
        Assert.Equal(2, adapter.Fill(ds.DocumentsToProcess, 5))
        Assert.Equal({8, 9}, ds.DocumentsToProcess.Select(Function(r) r.DocumentID))
        ' AddDocument numbers each file as its document ID plus 1000, so the second row, document
        ' 9, carries file 1009.
        Assert.Equal(1009, ds.DocumentsToProcess(1).DocumentFileID)
        Assert.Equal(2, New myMisaviaDataSetTableAdapters.QueriesTableAdapter().GetDocumentsToProcess(5))
        ' With last ID 0, document 5 also qualifies, giving three.
        Assert.Equal(3, New myMisaviaDataSetTableAdapters.QueriesTableAdapter().GetDocumentsToProcess(0))

        ds.DocumentsToProcess(0).Exported = True
        ' Only the edited row is passed to Update, so document 9's Exported flag must stay false.
        Assert.Equal(1, adapter.Update(ds.DocumentsToProcess(0)))
        Assert.Equal(True, Db.Execute(Db.Misavia, "SELECT Exported FROM BCPeDocument WHERE DocumentID = @p0", 8).Rows(0)(0))
        Assert.Equal(False, Db.Execute(Db.Misavia, "SELECT Exported FROM BCPeDocument WHERE DocumentID = @p0", 9).Rows(0)(0))
    End Sub

    <Fact>
    Public Sub InsertedDmsItemReadsBackItsNewID()
        Db.Clear()
        Dim ds As New MyEVMELIXDataSet
        Dim adapter As New MyEVMELIXDataSetTableAdapters.DMS_ITEMTableAdapter
        Dim ids As New List(Of Integer)
        For Each name As String In {"b_1.zip", "b_2.zip"}
            Dim row As MyEVMELIXDataSet.DMS_ITEMRow = ds.DMS_ITEM.NewDMS_ITEMRow
            row.FILENAME = name
            row.SUBFOLDER = "00000001"
            row.FILEDATE = Date.Today
            row.FILESIZE = 10
            row.GROUP_ID = 3
            row.DOCUMENT_DATE = Date.Today
            row.DATE_ENTERED = Date.Today
            ' MD_GUID is stored as text, a GUID in braces and upper case, while DMS_ITEM_GUID
            ' takes the Guid value itself.
            row.MD_GUID = "{" & Guid.NewGuid.ToString.ToUpper & "}"
            row.DMS_ITEM_GUID = Guid.NewGuid
            row.DELETED = False
            ds.DMS_ITEM.Rows.Add(row)
            ' Updating once per added row writes that row and, as the assertions require, puts the
            ' database-assigned ITEM_ID back into it; reading FILENAME by that ID proves the row
            ' read back is the stored one.
            Assert.Equal(1, adapter.Update(ds.DMS_ITEM))
            ids.Add(row.ITEM_ID)
            Assert.Equal(name, Db.Execute(Db.EVMELIX, "SELECT FILENAME FROM DMS_ITEM WHERE ITEM_ID = @p0", row.ITEM_ID).Rows(0)(0))
        Next
        Assert.NotEqual(ids(0), ids(1))
    End Sub

End Class
