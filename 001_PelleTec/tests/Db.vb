Imports System.Data
Imports System.Data.SqlClient

''' <summary>
''' Lays test rows in the SQL Server stand-in, whose connections the tests' App.config names.
''' </summary>
Friend Module Db

    ''' <summary>
    ''' Both strings are read under the same names the program's settings are loaded from, so the
    ''' tests and the program reach the same databases.
    ''' </summary>
    Friend ReadOnly Misavia As String = Configuration.ConfigurationManager.ConnectionStrings("PelleTec.My.MySettings.MisaviaConnection").ConnectionString
    Friend ReadOnly EVMELIX As String = Configuration.ConfigurationManager.ConnectionStrings("PelleTec.My.MySettings.EVMELIXConnection").ConnectionString

    Friend Function Execute(ByVal connectionString As String, ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Using cn As New SqlConnection(connectionString), cmd As New SqlCommand(sql, cn)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Dim result As New DataTable
            cn.Open()
            Using reader As SqlDataReader = cmd.ExecuteReader()
                result.Load(reader)
            End Using
            Return result
        End Using
    End Function

    ''' <summary>
    ''' Inserts a row from name and value pairs; every other column but a timestamp gets its type's
    ''' empty value, so the NOT NULL columns the test does not care about are filled.
    ''' </summary>
    Friend Sub Insert(ByVal connectionString As String, ByVal table As String, ByVal ParamArray pairs() As Object)
        ' Names are matched ignoring case, so a pair need not copy the table's casing; a name
        ' given twice keeps its later value, and pairs must alternate name and value.
        Dim given As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        For i As Integer = 0 To pairs.Length - 1 Step 2
            given(pairs(i)) = pairs(i + 1)
        Next
        Dim names As New List(Of String), values As New List(Of Object)
        ' A query whose WHERE is always false returns no rows but still returns every column with
        ' its .NET type, which chooses the defaults below.
        For Each column As DataColumn In Execute(connectionString, "SELECT * FROM " & table & " WHERE 1 = 0").Columns
            Dim value As Object = Nothing
            ' A named value always wins, and a name that matches no column is dropped because only
            ' the table's own columns are walked.
            If Not given.TryGetValue(column.ColumnName, value) Then
                ' A missing text column gets "", a bit False, a date today, a GUID a new one and
                ' any other type 0; byte-array columns are left out of the INSERT unless the pairs
                ' name them.
                Select Case column.DataType
                    Case GetType(String) : value = ""
                    Case GetType(Boolean) : value = False
                    Case GetType(DateTime) : value = Date.Today
                    Case GetType(Guid) : value = Guid.NewGuid
                    Case GetType(Byte()) : Continue For
                    Case Else : value = 0
                End Select
            End If
            names.Add(column.ColumnName)
            values.Add(value)
        Next
        Dim params As New List(Of String)
        For i As Integer = 0 To names.Count - 1
            params.Add("@p" & i)
        Next
        ' Values bind by position, the ith column to @pi; table and column names go into the SQL
        ' text directly.
        Execute(connectionString, "INSERT INTO " & table & " (" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", params) & ")", values.ToArray)
    End Sub

    ''' <summary>
    ''' Empties the four Misavia and four EVMELIX tables the tests fill; DMS_CONTROL is not among
    ''' them, so its row survives between tests.
    ''' </summary>
    Friend Sub Clear()
        For Each table As String In {"BCPeDocument", "BCPeDocumentFile", "BCPePatient", "BCPeSuburb"}
            Execute(Misavia, "DELETE FROM " & table)
        Next
        For Each table As String In {"CM_PATIENT", "DMS_ITEM", "DMS_MD", "MD_DOCUMENT"}
            Execute(EVMELIX, "DELETE FROM " & table)
        Next
    End Sub

    ''' <summary>A Blue Chip document with its file, above the last processed ID when id > 0.</summary>
    Friend Sub AddDocument(ByVal id As Integer, ByVal patientID As Integer, ByVal rtf As Byte(), Optional ByVal deleted As Boolean = False)
        ' Document n gets file n + 1000, for example document 9 has file 1009; the bytes are
        ' stored as FileData with file type RTF.
        Insert(Misavia, "BCPeDocument", "DocumentID", id, "PatientID", patientID, "Title", "Letter " & id, "CreateDate", 737000, "Deleted", deleted)
        Insert(Misavia, "BCPeDocumentFile", "DocumentFileID", id + 1000, "DocumentID", id, "FileData", rtf, "FileType", "RTF")
    End Sub

End Module
