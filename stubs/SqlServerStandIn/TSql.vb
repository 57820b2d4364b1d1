' SQL Server stand-in (not SQL Server itself): turns the T-SQL that the project's own statements
' use into SQLite's dialect. It carries only the constructs those statements need.
Friend Module TSql

    Private Const Ic As RegexOptions = RegexOptions.IgnoreCase

    ''' <summary>
    ''' Splits a batch into statements at semicolons outside quotes and comments. Comments are
    ''' dropped, and so is the N of N'...' literals.
    ''' </summary>
    Public Function SplitStatements(ByVal sql As String) As List(Of String)
        Dim list As New List(Of String)
        Dim sb As New StringBuilder
        Dim i As Integer = 0
        While i < sql.Length
            Dim c As Char = sql(i)
            Dim nx As Char = If(i + 1 < sql.Length, sql(i + 1), ChrW(0))
            If c = "'"c OrElse c = """"c OrElse c = "["c Then
                Dim close As Char = If(c = "["c, "]"c, c)
                Dim j As Integer = i + 1
                While j < sql.Length
                    If sql(j) = close Then
                        If j + 1 < sql.Length AndAlso sql(j + 1) = close Then
                            j += 2
                            Continue While
                        End If
                        Exit While
                    End If
                    j += 1
                End While
                j = Math.Min(j + 1, sql.Length)
                sb.Append(sql, i, j - i)
                i = j
            ElseIf c = "-"c AndAlso nx = "-"c Then
                While i < sql.Length AndAlso sql(i) <> vbLf
                    i += 1
                End While
            ElseIf c = "/"c AndAlso nx = "*"c Then
                Dim j As Integer = sql.IndexOf("*/", i + 2)
                i = If(j < 0, sql.Length, j + 2)
                sb.Append(" ")
            ElseIf c = ";"c Then
                If sb.ToString.Trim <> "" Then list.Add(sb.ToString.Trim)
                sb.Clear()
                i += 1
            ElseIf (c = "N"c OrElse c = "n"c) AndAlso nx = "'"c AndAlso (i = 0 OrElse Not (Char.IsLetterOrDigit(sql(i - 1)) OrElse sql(i - 1) = "_"c)) Then
                i += 1
            Else
                sb.Append(c)
                i += 1
            End If
        End While
        If sb.ToString.Trim <> "" Then list.Add(sb.ToString.Trim)
        Return list
    End Function

    ''' <summary>The statement's first word in capitals: SELECT, INSERT, UPDATE, DELETE, CREATE...</summary>
    Public Function Verb(ByVal statement As String) As String
        Return Regex.Match(statement, "^\W*(\w+)").Groups(1).Value.ToUpperInvariant
    End Function

    ''' <summary>
    ''' Translates one statement. IDENTITY columns of a CREATE TABLE become SQLite's
    ''' INTEGER PRIMARY KEY AUTOINCREMENT; each is added to identities as {table, column, type}.
    ''' Parameter names come out in lower case, since T-SQL matches them without regard to case.
    ''' </summary>
    Public Function Translate(ByVal statement As String, ByVal identities As List(Of String())) As String
        Dim s As String = statement.Trim
        s = Regex.Replace(s, "(\[dbo\]|\bdbo)\s*\.\s*", "", Ic)
        s = Regex.Replace(s, "@\w+", Function(m) m.Value.ToLowerInvariant)
        If Regex.IsMatch(s, "^CREATE\s+TABLE\b", Ic) Then
            Dim table As String = Regex.Match(s, "^CREATE\s+TABLE\s+\[?(\w+)", Ic).Groups(1).Value
            s = Regex.Replace(s, "\(\s*MAX\s*\)", "", Ic)
            Return Regex.Replace(s, "(\[?\w+\]?)\s+(\w+)\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)(\s+NOT\s+NULL)?\s+PRIMARY\s+KEY",
                Function(m)
                    identities.Add({table, m.Groups(1).Value.Trim("["c, "]"c), m.Groups(2).Value.ToUpperInvariant})
                    Return m.Groups(1).Value & " INTEGER PRIMARY KEY AUTOINCREMENT"
                End Function, Ic)
        End If
        s = Regex.Replace(s, "\bISNULL\s*\(", "IFNULL(", Ic)
        s = Regex.Replace(s, "\bSCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()", Ic)
        ' DATEPART(dw, x) counts Sunday as 1, as SQL Server does with its default first day.
        s = Regex.Replace(s, "\bDATEPART\s*\(\s*(dw|weekday)\s*,\s*([^()]+?)\s*\)", "(CAST(strftime('%w', $2) AS INTEGER) + 1)", Ic)
        Dim top As Match = Regex.Match(s, "^SELECT\s+(DISTINCT\s+)?TOP\s*\(\s*(\d+)\s*\)", Ic)
        If top.Success Then
            s = "SELECT " & top.Groups(1).Value & s.Substring(top.Length) & " LIMIT " & top.Groups(2).Value
        End If
        Return NestJoins(NameColumns(s))
    End Function

    ''' <summary>
    ''' Names each plain column of the select list as T-SQL does (tblID.IdxID is "IdxID"); SQLite
    ''' would name one reached through a parenthesised join "IdxID:1".
    ''' </summary>
    Private Function NameColumns(ByVal s As String) As String
        Dim head As Match = Regex.Match(s, "^SELECT\s+(DISTINCT\s+)?", Ic)
        If Not head.Success Then Return s
        Dim depth As Integer() = Depths(s)
        Dim from As Match = TopLevel(s, depth, "\bFROM\b", head.Length)
        Dim last As Integer = If(from Is Nothing, s.Length, from.Index)
        Dim items As New List(Of String)
        Dim start As Integer = head.Length
        For i As Integer = head.Length To last
            If i = last OrElse (s(i) = ","c AndAlso depth(i) = 0) Then
                Dim item As String = s.Substring(start, i - start)
                Dim plain As Match = Regex.Match(item, "^\s*(?:\[?\w+\]?\s*\.\s*)?\[?(\w+)\]?\s*$")
                items.Add(If(plain.Success, item.TrimEnd & " AS [" & plain.Groups(1).Value & "] ", item))
                start = i + 1
            End If
        Next
        Return head.Value & String.Join(",", items) & s.Substring(last)
    End Function

    ''' <summary>Each character's depth in parentheses; -1 inside a quoted literal.</summary>
    Private Function Depths(ByVal s As String) As Integer()
        Dim depth(s.Length) As Integer
        Dim level As Integer = 0
        Dim quoted As Boolean = False
        For i As Integer = 0 To s.Length - 1
            If s(i) = "'"c Then quoted = Not quoted
            If Not quoted AndAlso s(i) = "("c Then level += 1
            If Not quoted AndAlso s(i) = ")"c Then level -= 1
            depth(i) = If(quoted, -1, level)
        Next
        Return depth
    End Function

    ''' <summary>The first match at depth 0 from start on, or Nothing.</summary>
    Private Function TopLevel(ByVal s As String, ByVal depth As Integer(), ByVal pattern As String, ByVal start As Integer) As Match
        Return Regex.Matches(s, pattern, Ic).Cast(Of Match).FirstOrDefault(Function(m) m.Index >= start AndAlso depth(m.Index) = 0)
    End Function

    ''' <summary>
    ''' T-SQL lets an ON close an earlier JOIN ("A RIGHT JOIN B INNER JOIN C ON x ON y"); SQLite
    ''' needs that inner part in parentheses ("A RIGHT JOIN (B INNER JOIN C ON x) ON y").
    ''' </summary>
    Private Function NestJoins(ByVal s As String) As String
        Dim depth As Integer() = Depths(s)
        Dim from As Match = TopLevel(s, depth, "\bFROM\b", 0)
        If from Is Nothing Then Return s
        Dim first As Integer = from.Index + from.Length
        Dim after As Match = TopLevel(s, depth, "\b(WHERE|GROUP\s+BY|ORDER\s+BY|HAVING|LIMIT)\b", first)
        Dim last As Integer = If(after Is Nothing, s.Length, after.Index)
        Dim parts() As String = Regex.Split(s.Substring(first, last - first), "(\b(?:(?:INNER|CROSS|(?:LEFT|RIGHT|FULL)(?:\s+OUTER)?)\s+)?JOIN\b|\bON\b)", Ic)
        Dim out As New List(Of String) From {parts(0)}
        Dim open As New Stack(Of Integer)
        For i As Integer = 1 To parts.Length - 1 Step 2
            If parts(i).ToUpperInvariant = "ON" Then
                Dim start As Integer = open.Pop
                If out.Skip(start).Any(Function(p) p.ToUpperInvariant.EndsWith("JOIN")) Then
                    out.Insert(start, " (")
                    out.Add(") ")
                End If
                out.Add(parts(i))
            Else
                out.Add(parts(i))
                open.Push(out.Count)
            End If
            out.Add(parts(i + 1))
        Next
        Return s.Substring(0, first) & String.Concat(out) & s.Substring(last)
    End Function

End Module
