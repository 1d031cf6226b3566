''' <summary>
''' Keeps the last processed document ID as text in Store.dat in the application's folder. Saving
''' overwrites the file; reading returns 0 when the file is missing and throws if its text isn't an
''' integer.
''' </summary>
Module modStorage

  Const FileName = "Store.dat"

  Friend Sub SaveLastProcessedDocumentID(ByVal iDocumentID As Integer)
    My.Computer.FileSystem.WriteAllText(My.Application.Info.DirectoryPath & "\" & FileName, iDocumentID, False)
  End Sub
  Friend Function ReadLastProcessedDocumentID() As Integer
    If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\" & FileName) Then
      Dim sData As String = My.Computer.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & "\" & FileName)
      Return Integer.Parse(sData)
    Else
      Return 0
    End If

  End Function

End Module
