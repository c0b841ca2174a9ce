Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

''' <summary>The kinds of result column that the stand-in sends.</summary>
Public Enum ColumnKind
    Int
    NVarChar
    VarBinary
End Enum

''' <summary>What one statement gave: a result set (Columns set) or a count of changed rows.</summary>
Public Class StatementResult
    Public Columns As List(Of KeyValuePair(Of String, ColumnKind))
    Public ReadOnly Rows As New List(Of Object())
    Public RowCount As Integer
    Public IsSelect As Boolean
End Class

''' <summary>
''' The SQLite file behind the stand-in. T-SQL is handed on as it is but for what SQLite lacks:
''' SCOPE_IDENTITY(), INT IDENTITY(seed, step) and the (MAX) sizes.
''' </summary>
Public Class SqliteDatabase
    Private ReadOnly connection As SqliteConnection

    Public Sub New(databaseFile As String, schemaFile As String)
        Dim isNew As Boolean = Not File.Exists(databaseFile)
        connection = New SqliteConnection("Data Source=" & databaseFile)
        connection.Open()
        If isNew Then
            For Each statement As String In Split(File.ReadAllText(schemaFile))
                Run(statement, New Dictionary(Of String, Object))
            Next
        End If
    End Sub

    ''' <summary>The statements of a batch: split at semicolons outside quotes and brackets.</summary>
    Public Shared Function Split(sql As String) As List(Of String)
        Dim statements As New List(Of String)
        Dim current As New StringBuilder()
        Dim closing As Char = Nothing
        For Each c As Char In sql
            If closing <> Nothing Then
                If c = closing Then closing = Nothing
            ElseIf c = "'"c OrElse c = """"c Then
                closing = c
            ElseIf c = "["c Then
                closing = "]"c
            ElseIf c = ";"c Then
                If current.ToString().Trim() <> "" Then statements.Add(current.ToString().Trim())
                current.Clear()
                Continue For
            End If
            current.Append(c)
        Next
        If current.ToString().Trim() <> "" Then statements.Add(current.ToString().Trim())
        Return statements
    End Function

    Private Shared Function Translate(statement As String) As String
        ' Unlike SQL Server's SCOPE_IDENTITY, last_insert_rowid belongs to the connection, and
        ' this one connection serves every client, so another client's insert between two
        ' statements can change it.
        statement = Regex.Replace(statement, "\bSCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()", RegexOptions.IgnoreCase)
        ' The seed and step are dropped, so new rows are numbered by SQLite's own rule and not
        ' from the seed and increment that SQL Server would use.
        statement = Regex.Replace(statement, "\bINT\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)", "INTEGER", RegexOptions.IgnoreCase)
        Return Regex.Replace(statement, "\(\s*MAX\s*\)", "", RegexOptions.IgnoreCase)
    End Function

    ''' <summary>
    ''' Runs one statement with the parameters it names (@name, values or Nothing for NULL).
    ''' SQLite's errors come out as SqliteException.
    ''' </summary>
    Public Function Run(statement As String, parameters As Dictionary(Of String, Object)) As StatementResult
        SyncLock connection
            Using command As SqliteCommand = connection.CreateCommand()
                command.CommandText = Translate(statement)
                For Each parameter As KeyValuePair(Of String, Object) In parameters
                    If Regex.IsMatch(statement, Regex.Escape(parameter.Key) & "\b", RegexOptions.IgnoreCase) Then
                        command.Parameters.Add(New SqliteParameter(parameter.Key, If(parameter.Value, DBNull.Value)))
                    End If
                Next
                Using reader As SqliteDataReader = command.ExecuteReader()
                    Dim result As New StatementResult()
                    If reader.FieldCount = 0 Then
                        result.RowCount = Math.Max(reader.RecordsAffected, 0)
                        Return result
                    End If
                    result.IsSelect = True
                    While reader.Read()
                        Dim values(reader.FieldCount - 1) As Object
                        reader.GetValues(values)
                        result.Rows.Add(values)
                    End While
                    result.RowCount = result.Rows.Count
                    result.Columns = New List(Of KeyValuePair(Of String, ColumnKind))
                    For i As Integer = 0 To reader.FieldCount - 1
                        result.Columns.Add(New KeyValuePair(Of String, ColumnKind)(reader.GetName(i), KindOf(reader.GetDataTypeName(i), result.Rows, i)))
                    Next
                    Return result
                End Using
            End Using
        End SyncLock
    End Function

    ''' <summary>From the declared type, or for an expression from its first value.</summary>
    Private Shared Function KindOf(declaredType As String, rows As List(Of Object()), index As Integer) As ColumnKind
        Dim declared As String = If(declaredType, "").ToUpperInvariant()
        If declared = "" Then
            Dim first As Object = rows.Select(Function(row) row(index)).FirstOrDefault(Function(value) Not IsDBNull(value))
            If TypeOf first Is Long OrElse TypeOf first Is Integer Then Return ColumnKind.Int
            If TypeOf first Is Byte() Then Return ColumnKind.VarBinary
            Return ColumnKind.NVarChar
        End If
        ' Every column is reported as one of three kinds, so a declared type such as datetime or
        ' bit comes back as text or int, where SQL Server would report the declared type.
        If declared.Contains("INT") Then Return ColumnKind.Int
        If declared.Contains("BINARY") OrElse declared.Contains("BLOB") OrElse declared.Contains("IMAGE") Then Return ColumnKind.VarBinary
        Return ColumnKind.NVarChar
    End Function
End Class
