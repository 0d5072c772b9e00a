' Stand-in for SQL Server (not the vendor's code): runs the T-SQL that IsZekasi sends on SQLite. Each
' database is one SQLite file in the data folder; db..table and db.dbo.table reach it, an unqualified name
' the connection's current database. Only the T-SQL that the program and its schema use is mapped.
Imports Mono.Data.Sqlite

''' <summary>What one statement gave: its columns and rows, or the count of rows it changed.</summary>
Public Class StatementResult
    Public Columns As String()
    Public ColumnTypes As Type()
    Public Rows As New List(Of Object())
    Public RowCount As Integer
    Public Verb As String
    Public ReadOnly Property HasRows As Boolean
        Get
            Return Columns IsNot Nothing
        End Get
    End Property
End Class

Public Class Engine
    Implements IDisposable
    Private ReadOnly dataFolder As String
    Private connection As SqliteConnection
    Private ReadOnly attached As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    Public Property Database As String

    Public Sub New(dataFolder As String, database As String)
        Me.dataFolder = dataFolder
        Use(database)
    End Sub

    Private Function FileOf(database As String) As String
        Return Path.Combine(dataFolder, database.ToUpperInvariant() & ".db")
    End Function

    ''' <summary>Makes the database current, as USE does.</summary>
    Public Sub Use(database As String)
        If connection IsNot Nothing Then connection.Dispose()
        attached.Clear()
        Me.Database = database
        connection = New SqliteConnection("Data Source=" & FileOf(database) & ";Version=3;Default Timeout=10")
        connection.Open()
    End Sub

    ''' <summary>Runs a batch: its statements one after another, each with the batch's parameters.</summary>
    Public Function Execute(batch As String, parameters As IDictionary(Of String, Object)) As List(Of StatementResult)
        Dim results As New List(Of StatementResult)
        For Each statement In SplitStatements(Regex.Replace(batch, "--[^\r\n]*", ""))
            Dim use = Regex.Match(statement, "^\s*USE\s+\[?(\w+)\]?\s*$", RegexOptions.IgnoreCase)
            If use.Success Then
                Me.Use(use.Groups(1).Value)
                Continue For
            End If
            results.Add(Run(Translate(statement), parameters))
        Next
        Return results
    End Function

    Private Function Run(sql As String, parameters As IDictionary(Of String, Object)) As StatementResult
        Using command = connection.CreateCommand()
            command.CommandText = sql
            For Each parameter In parameters
                If Regex.IsMatch(sql, Regex.Escape(parameter.Key) & "\b", RegexOptions.IgnoreCase) Then
                    command.Parameters.Add(New SqliteParameter(parameter.Key, If(parameter.Value, DBNull.Value)))
                End If
            Next
            Dim result As New StatementResult With {.Verb = Regex.Match(sql, "^\s*(\w+)").Groups(1).Value.ToUpperInvariant()}
            Using reader = command.ExecuteReader()
                If reader.FieldCount = 0 Then
                    result.RowCount = Math.Max(reader.RecordsAffected, 0)
                    Return result
                End If
                result.Columns = Enumerable.Range(0, reader.FieldCount).Select(Function(i) reader.GetName(i)).ToArray()
                result.ColumnTypes = Enumerable.Range(0, reader.FieldCount).Select(Function(i) reader.GetFieldType(i)).ToArray()
                While reader.Read()
                    Dim values(reader.FieldCount - 1) As Object
                    For i = 0 To reader.FieldCount - 1
                        values(i) = If(reader.IsDBNull(i), Nothing, If(result.ColumnTypes(i) Is GetType(Boolean), Bit(reader, i), reader.GetValue(i)))
                    Next
                    result.Rows.Add(values)
                End While
                result.RowCount = result.Rows.Count
            End Using
            Return result
        End Using
    End Function

    ''' <summary>A BIT column's value: stored as 0/1, or as the text 'True'/'False' that SQL Server would have converted.</summary>
    Private Shared Function Bit(reader As SqliteDataReader, i As Integer) As Boolean
        Try
            Return Boolean.Parse(reader.GetString(i))
        Catch ex As Exception
            Return CBool(reader.GetValue(i))
        End Try
    End Function

    ''' <summary>Splits a batch at the semicolons that stand outside strings and brackets.</summary>
    Public Shared Function SplitStatements(batch As String) As List(Of String)
        Dim statements As New List(Of String)
        Dim current As New StringBuilder
        Dim quote As Char = Nothing
        For Each c In batch
            If quote <> Nothing Then
                If c = quote Then quote = Nothing
            ElseIf c = "'"c Then
                quote = "'"c
            ElseIf c = "["c Then
                quote = "]"c
            ElseIf c = ";"c Then
                statements.Add(current.ToString())
                current.Clear()
                Continue For
            End If
            current.Append(c)
        Next
        statements.Add(current.ToString())
        Return statements.Where(Function(s) s.Trim() <> "").ToList()
    End Function

    ''' <summary>Maps the T-SQL that this program uses onto SQLite.</summary>
    Private Function Translate(sql As String) As String
        sql = Regex.Replace(sql, "\bWITH\s*\(\s*NOLOCK\s*\)", "", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\bISNULL\s*\(", "IFNULL(", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\bSCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\b(BIG)?INT\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "^(\s*DELETE)\s+(?!FROM\b)", "$1 FROM ", RegexOptions.IgnoreCase)
        Return Regex.Replace(sql, "\[?\b(\w+)\]?\s*\.\s*(?:\[?dbo\]?)?\s*\.\s*(\[?\w+\]?)", AddressOf Qualified)
    End Function

    ''' <summary>db..table: the table in that database's file, attached to this connection under its name.</summary>
    Private Function Qualified(match As Match) As String
        Dim database = match.Groups(1).Value
        If String.Equals(database, Me.Database, StringComparison.OrdinalIgnoreCase) Then Return "main." & match.Groups(2).Value
        If attached.Add(database) Then
            Using command = connection.CreateCommand()
                command.CommandText = "ATTACH DATABASE @file AS [" & database & "]"
                command.Parameters.Add(New SqliteParameter("@file", FileOf(database)))
                command.ExecuteNonQuery()
            End Using
        End If
        Return "[" & database & "]." & match.Groups(2).Value
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        connection.Dispose()
    End Sub
End Class
