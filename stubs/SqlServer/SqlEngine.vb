' Stands in for Microsoft SQL Server: runs the T-SQL that the library sends on one in-memory SQLite
' database, translating only the T-SQL that the library's SQL uses.
'
' Stored forms, chosen so that =, BETWEEN, >= and ORDER BY give what SQL Server gives:
'   uniqueidentifier  upper-case text
'   datetime          "yyyy-MM-dd HH:mm:ss.fffffff"
'   datetimeoffset    the UTC instant in that form, then " +hh:mm" (compared on the instant alone)
'   bit               0 or 1
' Character columns compare without regard to case or trailing spaces; char(n) values are not padded.

''' <summary>What one statement gave back: its rows, if it was a SELECT, or the rows it touched.</summary>
Public Class StatementResult
    Public Const SelectCommand As Integer = &HC1
    Public Const InsertCommand As Integer = &HC3
    Public Const DeleteCommand As Integer = &HC4
    Public Const UpdateCommand As Integer = &HC5

    Public Command As Integer
    Public Count As Long
    Public Names As String()
    Public Types As String()
    Public Rows As New List(Of Object())
End Class

Public Class SqlEngine

    Private Const StoredDate As String = "yyyy-MM-dd HH:mm:ss.fffffff"

    Private ReadOnly connection As SqliteConnection

    Public Sub New()
        connection = New SqliteConnection("Data Source=:memory:;Foreign Keys=True")
        connection.Open()
        connection.CreateCollation("SQLTEXT", Function(a, b) String.Compare(a.TrimEnd(" "c), b.TrimEnd(" "c), StringComparison.OrdinalIgnoreCase))
        connection.CreateCollation("SQLDTO", Function(a, b) String.CompareOrdinal(Left(a, StoredDate.Length), Left(b, StoredDate.Length)))
        connection.CreateFunction("getdate", Function() Now.ToString(StoredDate, CultureInfo.InvariantCulture), False)
        connection.CreateFunction("adddays", Function(value As String, days As Long) AsDate(value).AddDays(days).ToString(StoredDate, CultureInfo.InvariantCulture), True)
        connection.CreateFunction("convert", Function(type As String, value As Object) ConvertValue(type, value, Nothing), True)
        connection.CreateFunction("convert", Function(type As String, value As Object, style As Object) ConvertValue(type, value, style), True)
    End Sub

    ''' <summary>Runs a batch of statements with the given parameters, one result for each statement.
    ''' A failing statement raises its exception, leaving the results of those before it.</summary>
    Public Sub Run(sql As String, parameters As IDictionary(Of String, Object), results As List(Of StatementResult))
        ' All connections share this one lock and one database, so statements from different
        ' clients run one at a time, where SQL Server runs them concurrently.
        SyncLock connection
            For Each statement In SplitStatements(sql)
                results.Add(Execute(statement, parameters))
            Next
        End SyncLock
    End Sub

    Private Function Execute(statement As String, parameters As IDictionary(Of String, Object)) As StatementResult
        statement = Regex.Replace(statement, "^(\s*--.*\n)*", "")
        Dim identity = Regex.Match(statement, "\[?(\w+)\]?\s+int\s+IDENTITY\s*\(\s*1\s*,\s*1\s*\)(\s+NOT\s+NULL)?", RegexOptions.IgnoreCase)
        If identity.Success Then statement = statement.Remove(identity.Index, identity.Length).Insert(identity.Index, identity.Groups(1).Value & " int")
        Dim sql = Translate(statement)
        Dim result As New StatementResult()
        Using command As New SqliteCommand(sql, connection)
            For Each parameter In parameters
                command.Parameters.AddWithValue(parameter.Key.ToLowerInvariant(), If(ToStored(parameter.Value), DBNull.Value))
            Next
            Select Case Regex.Match(sql, "^\s*\(*\s*(\w+)").Groups(1).Value.ToUpperInvariant()
                Case "SELECT"
                    result.Command = StatementResult.SelectCommand
                    ReadRows(command, result)
                Case "INSERT"
                    result.Command = StatementResult.InsertCommand
                Case "DELETE"
                    result.Command = StatementResult.DeleteCommand
                Case "UPDATE"
                    result.Command = StatementResult.UpdateCommand
            End Select
            If result.Command <> StatementResult.SelectCommand Then result.Count = command.ExecuteNonQuery()
        End Using
        If identity.Success Then
            Dim table = Regex.Match(sql, "CREATE\s+TABLE\s+\[?(\w+)\]?", RegexOptions.IgnoreCase).Groups(1).Value
            Dim column = identity.Groups(1).Value
            ' Only int IDENTITY(1,1) is recognised. The trigger numbers a new row one above the
            ' current largest value, so after the highest row is deleted its number is handed out
            ' again. SQL Server instead keeps counting from where it left off and does not reuse
            ' values.
            Using trigger As New SqliteCommand(String.Format("CREATE TRIGGER identity_{0} AFTER INSERT ON {0} WHEN NEW.{1} IS NULL BEGIN UPDATE {0} SET {1} = (SELECT IFNULL(MAX({1}), 0) + 1 FROM {0}) WHERE rowid = NEW.rowid; END", table, column), connection)
                trigger.ExecuteNonQuery()
            End Using
        End If
        Return result
    End Function

    Private Shared Sub ReadRows(command As SqliteCommand, result As StatementResult)
        Using reader = command.ExecuteReader()
            Dim count = reader.FieldCount
            result.Names = New String(count - 1) {}
            result.Types = New String(count - 1) {}
            For i = 0 To count - 1
                result.Names(i) = reader.GetName(i)
                Try
                    result.Types(i) = Regex.Replace(reader.GetDataTypeName(i).ToLowerInvariant(), "\s*\(.*$", "")
                Catch ex As InvalidOperationException
                    result.Types(i) = ""
                End Try
            Next
            While reader.Read()
                Dim values = New Object(count - 1) {}
                reader.GetValues(values)
                result.Rows.Add(values)
            End While
        End Using
        For i = 0 To result.Types.Length - 1
            Dim ordinal = i
            ' An expression column is typed from the values it returned. One with no rows or only
            ' NULLs goes out as nvarchar, while SQL Server reports the expression's own type
            ' whatever the rows hold.
            If Not {"uniqueidentifier", "datetime", "datetimeoffset", "int", "bit", "char", "varchar", "nvarchar", "nchar", "text", "ntext"}.Contains(result.Types(i)) Then
                result.Types(i) = InferType(result.Rows.Select(Function(row) row(ordinal)))
            End If
            For Each row In result.Rows
                row(i) = FromStored(row(i), result.Types(i))
            Next
        Next
        result.Count = result.Rows.Count
    End Sub

    ''' <summary>The SQL Server type of an expression column, from the values it holds.</summary>
    Private Shared Function InferType(values As IEnumerable(Of Object)) As String
        Dim present = values.Where(Function(value) Not IsDBNull(value)).ToList()
        If present.Count > 0 AndAlso present.All(Function(value) TypeOf value Is Long) Then
            Return If(present.All(Function(value) CLng(value) >= Integer.MinValue AndAlso CLng(value) <= Integer.MaxValue), "int", "bigint")
        End If
        If present.Count > 0 AndAlso present.All(Function(value) TypeOf value Is Long OrElse TypeOf value Is Double) Then Return "float"
        Return "nvarchar"
    End Function

    ''' <summary>Turns a stored SQLite value into the .NET value of its SQL Server type.</summary>
    Private Shared Function FromStored(value As Object, type As String) As Object
        If IsDBNull(value) Then Return value
        Select Case type
            Case "uniqueidentifier"
                Return Guid.Parse(CStr(value))
            Case "datetime"
                Return AsDate(value)
            Case "datetimeoffset"
                Return AsDateTimeOffset(CStr(value))
            Case "int"
                Return CInt(value)
            Case "bigint"
                Return CLng(value)
            Case "float"
                Return CDbl(value)
            Case "bit"
                Return CLng(value) <> 0
            Case Else
                Return CStr(value)
        End Select
    End Function

    ''' <summary>Turns a parameter's .NET value into the form that the database stores.</summary>
    Public Shared Function ToStored(value As Object) As Object
        If TypeOf value Is Guid Then Return CType(value, Guid).ToString("D").ToUpperInvariant()
        If TypeOf value Is Date Then Return CDate(value).ToString(StoredDate, CultureInfo.InvariantCulture)
        If TypeOf value Is DateTimeOffset Then
            Dim moment = CType(value, DateTimeOffset)
            Return moment.UtcDateTime.ToString(StoredDate, CultureInfo.InvariantCulture) & moment.ToString(" zzz", CultureInfo.InvariantCulture)
        End If
        If TypeOf value Is Boolean Then Return If(CBool(value), 1L, 0L)
        Return value
    End Function

    Private Shared Function AsDateTimeOffset(stored As String) As DateTimeOffset
        Dim utc = Date.ParseExact(Left(stored, StoredDate.Length), StoredDate, CultureInfo.InvariantCulture)
        Dim offset = If(stored.Length > StoredDate.Length, TimeSpan.Parse(stored.Substring(StoredDate.Length + 1).TrimStart("+"c), CultureInfo.InvariantCulture), TimeSpan.Zero)
        Return New DateTimeOffset(utc.Ticks, TimeSpan.Zero).ToOffset(offset)
    End Function

    ''' <summary>The wall-clock date and time of a stored date, or of a date written as text.</summary>
    Private Shared Function AsDate(value As Object) As Date
        Dim text = CStr(value)
        Dim stored As Date
        If Date.TryParseExact(text, StoredDate, CultureInfo.InvariantCulture, DateTimeStyles.None, stored) Then Return stored
        If text.Length > StoredDate.Length AndAlso Date.TryParseExact(Left(text, StoredDate.Length), StoredDate, CultureInfo.InvariantCulture, DateTimeStyles.None, stored) Then
            Return AsDateTimeOffset(text).DateTime
        End If
        Return Date.Parse(text, CultureInfo.GetCultureInfo("en-US"))
    End Function

    ''' <summary>CONVERT(type, value[, style]) for the types and the style (101, mm/dd/yyyy) that the SQL uses.</summary>
    Private Shared Function ConvertValue(type As String, value As Object, style As Object) As Object
        If value Is Nothing OrElse IsDBNull(value) Then Return Nothing
        Select Case type.ToLowerInvariant()
            Case "datetime"
                Return AsDate(value).ToString(StoredDate, CultureInfo.InvariantCulture)
            Case "varchar", "nvarchar", "char", "nchar"
                ' Any style other than 101 is ignored and the stored text comes back unchanged,
                ' unlike SQL Server, which formats dates by each style it defines.
                If style IsNot Nothing AndAlso CLng(style) = 101 Then Return AsDate(value).ToString("MM/dd/yyyy", CultureInfo.InvariantCulture)
                Return CStr(value)
            Case Else
                Return value
        End Select
    End Function

    ''' <summary>Splits a batch at the semicolons that stand outside string literals.</summary>
    Private Shared Iterator Function SplitStatements(sql As String) As IEnumerable(Of String)
        Dim start = 0
        Dim quoted = False
        For i = 0 To sql.Length - 1
            If sql(i) = "'"c Then quoted = Not quoted
            If sql(i) = ";"c AndAlso Not quoted Then
                If sql.Substring(start, i - start).Trim().Length > 0 Then Yield sql.Substring(start, i - start)
                start = i + 1
            End If
        Next
        If sql.Substring(start).Trim().Length > 0 Then Yield sql.Substring(start)
    End Function

    ''' <summary>Rewrites the T-SQL that SQLite lacks, outside string literals.</summary>
    Private Shared Function Translate(sql As String) As String
        Dim parts = Regex.Split(sql, "('(?:[^']|'')*')")
        Dim createsTable = Regex.IsMatch(sql, "^\s*CREATE\s+TABLE", RegexOptions.IgnoreCase)
        For i = 0 To parts.Length - 1 Step 2
            Dim part = parts(i)
            part = Regex.Replace(part, "\[dbo\]\.|\bdbo\.", "", RegexOptions.IgnoreCase)
            ' Only GETDATE() minus a whole number is turned into day arithmetic. SQL Server counts
            ' any number added to or taken from a datetime as days, which other forms here do not
            ' get.
            part = Regex.Replace(part, "\bgetdate\s*\(\s*\)\s*-\s*(\d+)", "adddays(getdate(), -$1)", RegexOptions.IgnoreCase)
            part = Regex.Replace(part, "\bconvert\s*\(\s*(\w+)\s*,", "convert('$1',", RegexOptions.IgnoreCase)
            part = Regex.Replace(part, "@\w+", Function(m) m.Value.ToLowerInvariant())
            If i > 0 Then part = Regex.Replace(part, "^\s*\+", " ||")
            If i < parts.Length - 1 Then part = Regex.Replace(part, "\+\s*$", "|| ")
            If i < parts.Length - 1 Then part = Regex.Replace(part, "\bN$", "")
            If createsTable Then
                part = Regex.Replace(part, "\(\s*max\s*\)", "", RegexOptions.IgnoreCase)
                part = Regex.Replace(part, "\b(n?(?:var)?char|n?text|uniqueidentifier)\b(\s*\(\s*\d+\s*\))?", "$0 COLLATE SQLTEXT", RegexOptions.IgnoreCase)
                part = Regex.Replace(part, "\bdatetimeoffset\b(\s*\(\s*\d\s*\))?", "$0 COLLATE SQLDTO", RegexOptions.IgnoreCase)
            End If
            parts(i) = part
        Next
        Return String.Concat(parts)
    End Function

End Class
