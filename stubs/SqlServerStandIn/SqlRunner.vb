' Stand-in for SQL Server, for development and tests only: runs the T-SQL statements that PelleTec
' sends in SQLite, rewriting the T-SQL forms SQLite lacks, and gives each result column the SQL
' Server type of its declared type (or, for an expression, of its values).
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

Class StatementResult
    Public Kind As Integer ' DONE curcmd: &HC1 SELECT, &HC3 INSERT, &HC4 DELETE, &HC5 UPDATE, 0 other
    Public Count As Long
    Public Names As List(Of String) ' Nothing when the statement returns no rows
    Public Types As New List(Of String)
    Public Rows As New List(Of Object())
End Class

Module SqlRunner

    Private ReadOnly Rewrites As (Pattern As Regex, Replacement As String)() = {
        (New Regex("(\[dbo\]|\bdbo)\.", RegexOptions.IgnoreCase), ""),
        (New Regex("\bSCOPE_IDENTITY\(\)|@@IDENTITY\b", RegexOptions.IgnoreCase), "last_insert_rowid()"),
        (New Regex("\bN'"), "'")}

    Private ReadOnly Kinds As New Dictionary(Of String, Integer) From {
        {"SELECT", &HC1}, {"INSERT", &HC3}, {"DELETE", &HC4}, {"UPDATE", &HC5}}

    ' The statements of a batch: split at the semicolons outside quotes and brackets.
    Function Statements(batch As String) As List(Of String)
        Dim list As New List(Of String)
        Dim start As Integer = 0, closing As Char = ChrW(0)
        For i As Integer = 0 To batch.Length - 1
            Dim c As Char = batch(i)
            If closing <> ChrW(0) Then
                If c = closing Then closing = ChrW(0)
            ElseIf c = "'"c OrElse c = """"c Then
                closing = c
            ElseIf c = "["c Then
                closing = "]"c
            ElseIf c = ";"c Then
                list.Add(batch.Substring(start, i - start))
                start = i + 1
            End If
        Next
        list.Add(batch.Substring(start))
        Return list.Select(Function(s) s.Trim()).Where(Function(s) s <> "").ToList()
    End Function

    Function Run(db As SqliteConnection, statement As String, parameters As Dictionary(Of String, Object)) As StatementResult
        Dim result As New StatementResult
        Dim verb As String = Regex.Match(statement, "^\w+").Value.ToUpperInvariant()
        If verb = "SET" Then Return result ' SET NOCOUNT and the like: nothing to do
        Kinds.TryGetValue(verb, result.Kind)
        For Each rewrite In Rewrites
            statement = rewrite.Pattern.Replace(statement, rewrite.Replacement)
        Next
        Using cmd As SqliteCommand = db.CreateCommand()
            cmd.CommandText = statement
            If parameters IsNot Nothing Then
                For Each parameter In parameters
                    cmd.Parameters.AddWithValue(parameter.Key, parameter.Value)
                Next
            End If
            If verb <> "SELECT" Then
                result.Count = cmd.ExecuteNonQuery()
                Return result
            End If
            Dim declared As New List(Of String)
            Using reader As SqliteDataReader = cmd.ExecuteReader()
                result.Names = New List(Of String)
                For i As Integer = 0 To reader.FieldCount - 1
                    result.Names.Add(reader.GetName(i))
                    declared.Add(DeclaredType(reader, i))
                Next
                While reader.Read()
                    Dim row(reader.FieldCount - 1) As Object
                    reader.GetValues(row)
                    result.Rows.Add(row)
                End While
            End Using
            For i As Integer = 0 To declared.Count - 1
                Dim column As Integer = i
                Dim type As String = ColumnType(declared(i), result.Rows.Select(Function(r) r(column)).Where(Function(v) v IsNot DBNull.Value).ToList())
                result.Types.Add(type)
                For Each row In result.Rows
                    row(i) = ToSqlServer(row(i), type)
                Next
            Next
            result.Count = result.Rows.Count
        End Using
        Return result
    End Function

    ' The column's declared type (without its length), or "" for an expression.
    Private Function DeclaredType(reader As SqliteDataReader, i As Integer) As String
        Try
            Return reader.GetDataTypeName(i).ToLowerInvariant()
        Catch ex As InvalidOperationException
            Return ""
        End Try
    End Function

    Private Function ColumnType(declared As String, values As List(Of Object)) As String
        Select Case declared
            Case "smallint", "tinyint", "bit", "float", "money", "datetime", "uniqueidentifier", "ntext", "timestamp", "image"
                Return declared
            Case "nvarchar", "varchar", "nchar", "char"
                Return "nvarchar"
            Case "varbinary", "binary"
                Return "image"
        End Select
        ' int and INTEGER (identity) columns, and expressions such as COUNT(*): by their values.
        Dim first As Object = values.FirstOrDefault()
        If TypeOf first Is Long Then
            Return If(values.All(Function(v) CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue), "int", "bigint")
        ElseIf TypeOf first Is Double Then
            Return "float"
        ElseIf TypeOf first Is Byte() Then
            Return "image"
        ElseIf TypeOf first Is String OrElse declared = "text" Then
            Return If(values.Any(Function(v) CStr(v).Length > 4000), "ntext", "nvarchar")
        End If
        Return "int"
    End Function

    ' A SQLite value as the .NET value of its SQL Server type.
    Private Function ToSqlServer(value As Object, type As String) As Object
        If value Is DBNull.Value Then Return value
        Select Case type
            Case "int", "bigint", "smallint", "tinyint", "bit" : Return Convert.ToInt64(value, CultureInfo.InvariantCulture)
            Case "float" : Return Convert.ToDouble(value, CultureInfo.InvariantCulture)
            Case "money" : Return Convert.ToDecimal(value, CultureInfo.InvariantCulture)
            Case "datetime" : Return Date.Parse(CStr(value), CultureInfo.InvariantCulture)
            Case "uniqueidentifier" : Return Guid.Parse(CStr(value))
            Case "nvarchar", "ntext" : Return Convert.ToString(value, CultureInfo.InvariantCulture)
        End Select
        Return value ' binary
    End Function

End Module
