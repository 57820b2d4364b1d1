' SQL Server stand-in (not SQL Server itself): one database is one SQLite file, <name>.sqlite in
' the data folder, reached through Mono.Data.Sqlite. Date-times are stored as text in one sortable
' form, yyyy-MM-dd HH:mm:ss.fff, so ordering, ranges and equality with a parameter all hold.
Imports System.Data
Imports System.Globalization
Imports Mono.Data.Sqlite

''' <summary>One statement's outcome: its columns and rows for a SELECT, else the rows it changed.</summary>
Public Class StatementResult
    Public Verb As String
    Public Columns As New List(Of String)
    ''' <summary>Each column's SQL Server type as declared, e.g. "INT" or "NVARCHAR(30)".</summary>
    Public Types As New List(Of String)
    Public Rows As New List(Of Object())
    Public Count As Long
End Class

Public Class Database
    Implements IDisposable

    Public Const DateFormat As String = "yyyy-MM-dd HH:mm:ss.fff"
    Private Shared ReadOnly DateText As New Regex("^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d(\.\d+)?$")
    Private ReadOnly conn As SqliteConnection
    ' SQLite declares every IDENTITY column INTEGER; this keeps the type the schema gave it.
    Private ReadOnly identityTypes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    Public Sub New(ByVal dataFolder As String, ByVal name As String)
        If name = "" OrElse name.IndexOfAny(Path.GetInvalidFileNameChars) >= 0 Then
            Throw New ArgumentException("Cannot open database """ & name & """.")
        End If
        Directory.CreateDirectory(dataFolder)
        conn = New SqliteConnection("Data Source=" & Path.Combine(dataFolder, name & ".sqlite"))
        conn.Open()
        Dim results As New List(Of StatementResult)
        Run("PRAGMA busy_timeout = 10000; CREATE TABLE IF NOT EXISTS StandInIdentity (TableName TEXT, ColumnName TEXT, TypeName TEXT); SELECT TableName, ColumnName, TypeName FROM StandInIdentity", Nothing, results)
        For Each row As Object() In results.Last.Rows
            identityTypes(row(0) & "." & row(1)) = CStr(row(2))
        Next
    End Sub

    ''' <summary>Runs a T-SQL script, its batches separated by GO lines, into a database.</summary>
    Public Shared Sub RunScript(ByVal dataFolder As String, ByVal database As String, ByVal script As String)
        Using db As New Database(dataFolder, database)
            For Each batch As String In Regex.Split(script, "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                db.Run(batch, Nothing, New List(Of StatementResult))
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Runs each statement of a batch in turn and adds its outcome to results; stops at the first
    ''' failure by throwing, the outcomes so far kept. Parameter names are keys in lower case.
    ''' </summary>
    Public Sub Run(ByVal sql As String, ByVal params As Dictionary(Of String, Object), ByVal results As List(Of StatementResult))
        For Each statement As String In TSql.SplitStatements(sql)
            Dim r As New StatementResult With {.Verb = TSql.Verb(statement)}
            Dim identities As New List(Of String())
            Using cmd As SqliteCommand = conn.CreateCommand
                cmd.CommandText = TSql.Translate(statement, identities)
                For Each name As String In Regex.Matches(cmd.CommandText, "@\w+").Cast(Of Match).Select(Function(m) m.Value).Distinct
                    Dim value As Object = Nothing
                    If params Is Nothing OrElse Not params.TryGetValue(name, value) Then
                        Throw New InvalidOperationException("Must declare the scalar variable """ & name & """.")
                    End If
                    cmd.Parameters.Add(New SqliteParameter(name, ToSqlite(value)))
                Next
                If r.Verb = "SELECT" OrElse r.Verb = "PRAGMA" Then
                    Read(cmd, r)
                Else
                    r.Count = cmd.ExecuteNonQuery
                End If
            End Using
            For Each id As String() In identities
                Run("INSERT INTO StandInIdentity VALUES (@t, @c, @y)", New Dictionary(Of String, Object) From {{"@t", id(0)}, {"@c", id(1)}, {"@y", id(2)}}, New List(Of StatementResult))
                identityTypes(id(0) & "." & id(1)) = id(2)
            Next
            results.Add(r)
        Next
    End Sub

    Private Sub Read(ByVal cmd As SqliteCommand, ByVal r As StatementResult)
        Using rd As SqliteDataReader = cmd.ExecuteReader
            Dim schema As DataTable = Nothing
            For i As Integer = 0 To rd.FieldCount - 1
                r.Columns.Add(rd.GetName(i))
                Dim declared As String = rd.GetDataTypeName(i)
                If declared.Equals("INTEGER", StringComparison.OrdinalIgnoreCase) Then
                    If schema Is Nothing Then schema = rd.GetSchemaTable
                    Dim key As String = schema.Rows(i)("BaseTableName") & "." & schema.Rows(i)("BaseColumnName")
                    declared = If(identityTypes.ContainsKey(key), identityTypes(key), "BIGINT")
                End If
                r.Types.Add(declared)
            Next
            While rd.Read
                Dim row(rd.FieldCount - 1) As Object
                For i As Integer = 0 To rd.FieldCount - 1
                    row(i) = rd.GetValue(i)
                Next
                r.Rows.Add(row)
            End While
        End Using
        r.Count = r.Rows.Count
        ' A computed column (COUNT(*), ISNULL(...), CASE ...) has no declared type: its values give it.
        For i As Integer = 0 To r.Types.Count - 1
            If TdsType(r.Types(i)) = "" Then
                Dim col As Integer = i
                Dim values = r.Rows.Select(Function(row) row(col)).Where(Function(v) Not IsDBNull(v)).ToList
                If values.All(Function(v) TypeOf v Is Long OrElse TypeOf v Is Integer) Then
                    r.Types(i) = If(values.All(Function(v) CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue), "INT", "BIGINT")
                ElseIf values.All(Function(v) TypeOf v Is Double OrElse TypeOf v Is Long) Then
                    r.Types(i) = "FLOAT"
                ElseIf values.All(Function(v) TypeOf v Is DateTime OrElse (TypeOf v Is String AndAlso DateText.IsMatch(CStr(v)))) Then
                    r.Types(i) = "DATETIME"
                Else
                    r.Types(i) = "NVARCHAR"
                End If
            End If
        Next
    End Sub

    ''' <summary>The SQL Server base type the stand-in sends for a declared type; "" when unknown.</summary>
    Public Shared Function TdsType(ByVal declared As String) As String
        Dim name As String = Regex.Match(declared, "^\w+").Value.ToUpperInvariant
        Select Case name
            Case "TINYINT", "SMALLINT", "INT", "BIGINT", "BIT", "DATETIME", "SMALLDATETIME", "MONEY", "DECIMAL"
                Return name
            Case "SMALLMONEY"
                Return "MONEY"
            Case "NUMERIC"
                Return "DECIMAL"
            Case "FLOAT", "REAL"
                Return "FLOAT"
            Case "NVARCHAR", "VARCHAR", "NCHAR", "CHAR", "TEXT", "NTEXT"
                Return "NVARCHAR"
        End Select
        Return ""
    End Function

    Private Shared Function ToSqlite(ByVal value As Object) As Object
        If value Is Nothing OrElse IsDBNull(value) Then Return DBNull.Value
        If TypeOf value Is DateTime Then Return CDate(value).ToString(DateFormat, CultureInfo.InvariantCulture)
        If TypeOf value Is Boolean Then Return If(CBool(value), 1L, 0L)
        If TypeOf value Is Decimal Then
            Dim d As Decimal = CDec(value)
            If d = Decimal.Truncate(d) AndAlso Math.Abs(d) < Long.MaxValue Then Return CLng(d)
            Return CDbl(d)
        End If
        If TypeOf value Is Byte OrElse TypeOf value Is Short OrElse TypeOf value Is Integer Then Return CLng(value)
        If TypeOf value Is Single Then Return CDbl(value)
        Return value
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        conn.Dispose()
    End Sub

End Class
