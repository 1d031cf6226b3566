' Appends one caret-delimited, timestamped line per call to SourceData.dat beside the application,
' recording batch start, batch finish or a document and patient ID pair.
Imports System.IO

Module WriteSourceDataDetails
    Const FileName As String = "SourceData.dat"

    Friend Sub Write(ByVal XDocumentID As Integer, ByVal XPatientID As Integer)
        Dim wStream As New System.IO.StreamWriter((My.Application.Info.DirectoryPath & "\" & FileName), True)
        Dim SLine As String = "ONGOING"
        ' IDs (1,1) mean START and (0,0) mean FINISH; any other pair, e.g. (5,7), writes
        ' ^timestamp^5^7^.
        If XDocumentID = 1 And XPatientID = 1 Then
            SLine = "START"
        End If
        If XDocumentID = 0 And XPatientID = 0 Then
            SLine = "FINISH"
        End If


        Select Case (SLine)
            Case "START"
                wStream.WriteLine("^" & Date.Now.ToString("yyyyMMddHHmmss") & "^BATCH START^^")
            Case "FINISH"
                wStream.WriteLine("^" & Date.Now.ToString("yyyyMMddHHmmss") & "^BATCH FINISH^^")
            Case Else
                wStream.WriteLine("^" & Date.Now.ToString("yyyyMMddHHmmss") & "^" & XDocumentID.ToString & "^" & XPatientID.ToString & "^")
        End Select
        ' Closing flushes the line to disk.
        wStream.Close()
    End Sub

End Module
