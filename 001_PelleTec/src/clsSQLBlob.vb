Imports System.IO
Imports System.Data.SqlClient

Public Class clsSQLBlob
  Sub SQLImageToFile(ByVal conn As SqlConnection, ByVal SourceTableName As String, ByVal SourcePrimaryKeyName As String, ByVal SourceColumnName As String, ByVal PrimaryKeyValue As Integer, ByVal DestFileName As String)
    Dim fs As FileStream = Nothing
    Dim FileData() As Byte
    Dim BytesRetrieved As Long
    Dim DataRead As SqlDataReader
    Dim cmd As SqlCommand

    Dim CommandString As String
    Const ChunkSize As Long = 10000000
    Dim CurrentPosition As Long

    ' The key is selected first, so the blob column is ordinal 1 for GetBytes.
    CommandString = "select " & SourcePrimaryKeyName & ",        " & SourceColumnName & " from   " & SourceTableName _
     & " where  " & SourcePrimaryKeyName & " = " & PrimaryKeyValue
    cmd = New SqlCommand(CommandString, conn)
    If conn.State <> ConnectionState.Open Then conn.Open()
    DataRead = cmd.ExecuteReader()
    Try
      ' With no matching row, this throws before any destination file is created or truncated.
      If Not DataRead.Read() Then Throw New InvalidOperationException("No row in " & SourceTableName & " where " & SourcePrimaryKeyName & " = " & PrimaryKeyValue)
      CurrentPosition = 0
      ReDim FileData(ChunkSize - 1)

      ' FileMode.Create replaces any existing file at DestFileName.
      fs = New FileStream(DestFileName, FileMode.Create)
      Do
        ' A chunk shorter than ChunkSize ends the loop. When the blob size is an exact multiple of
        ' it, one extra call returns 0 and writes nothing.
        BytesRetrieved = DataRead.GetBytes(1, CurrentPosition, FileData, 0, ChunkSize)
        CurrentPosition = CurrentPosition + ChunkSize
        fs.Write(FileData, 0, BytesRetrieved)
      Loop While BytesRetrieved = ChunkSize
    Finally
      ' Closed on failure too, so the file is not left locked and the connection can run its
      ' next command.
      If fs IsNot Nothing Then fs.Close()
      DataRead.Close()
    End Try
  End Sub

End Class
