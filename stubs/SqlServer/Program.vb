' Stands in for Microsoft SQL Server: the listener and the database engine behind it. Every statement that a client
' sends is run by SQLite (Mono.Data.Sqlite) in one database file, created from src/Database/Schema.sql when new.
' Usage: mono SqlServer.exe <dbfile> [port]   (port 1433 by default; listens on 127.0.0.1 only)
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text.RegularExpressions
Imports System.Threading
Imports Mono.Data.Sqlite

Module Program
    Friend DbPath As String
    Friend Db As SqliteConnection
    Friend ReadOnly DbLock As New Object
    Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture

    Function Main(args() As String) As Integer
        If args.Length < 1 Then Console.Error.WriteLine("usage: SqlServer.exe <dbfile> [port]") : Return 2
        DbPath = Path.GetFullPath(args(0))
        Dim port = If(args.Length > 1, Integer.Parse(args(1)), 1433)
        Dim isNew = Not File.Exists(DbPath) OrElse New FileInfo(DbPath).Length = 0
        OpenDb()
        If isNew Then CreateSchema()
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port & ", database " & DbPath)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim t As New Thread(AddressOf New Session(client).Run)
            t.IsBackground = True
            t.Start()
        Loop
    End Function

    Sub OpenDb()
        Db = New SqliteConnection("Data Source=" & DbPath)
        Db.Open()
    End Sub

    ' Runs the schema script, then adds triggers that refuse text in numeric columns, as SQL Server's conversion would.
    Sub CreateSchema()
        Dim sql As String
        Using s = Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream("Schema.sql"), rd As New StreamReader(s)
            sql = rd.ReadToEnd()
        End Using
        ' Text compares without regard to case, as under SQL Server's default collation (Latin1_General_CI_AS).
        sql = Regex.Replace(sql, "nvarchar\(\d+\)", "$0 COLLATE NOCASE", RegexOptions.IgnoreCase)
        Using cmd As New SqliteCommand(sql, Db)
            cmd.ExecuteNonQuery()
        End Using
        Dim triggers As New List(Of String)
        Dim tables As New List(Of String)
        Using cmd As New SqliteCommand("SELECT name FROM sqlite_master WHERE type='table'", Db), r = cmd.ExecuteReader()
            While r.Read() : tables.Add(r.GetString(0)) : End While
        End Using
        For Each t In tables
            Using cmd As New SqliteCommand("PRAGMA table_info([" & t & "])", Db), r = cmd.ExecuteReader()
                While r.Read()
                    Dim col = r.GetString(1), typ = r.GetString(2).ToLowerInvariant()
                    Dim bad As String = Nothing, msg As String = Nothing
                    If typ.StartsWith("decimal") Then bad = "typeof(NEW.[" & col & "]) IN ('text','blob')" : msg = "Error converting data type nvarchar to numeric."
                    ' An INT column here refuses any non-integer value, so a decimal parameter of
                    ' 1.5 aborts the statement, where SQL Server converts it to int and stores 1.
                    If typ = "int" Then bad = "typeof(NEW.[" & col & "]) NOT IN ('integer','null')" : msg = "Conversion failed when converting the nvarchar value to data type int."
                    If bad Is Nothing Then Continue While
                    For Each ev In {"INSERT", "UPDATE"}
                        triggers.Add("CREATE TRIGGER [" & t & "_" & col & "_" & ev & "] AFTER " & ev & " ON [" & t & "] WHEN " & bad &
                                     " BEGIN SELECT RAISE(ABORT, '" & msg & "'); END")
                    Next
                End While
            End Using
        Next
        For Each tr In triggers
            Using cmd As New SqliteCommand(tr, Db)
                cmd.ExecuteNonQuery()
            End Using
        Next
    End Sub

    ' One column of a result set as it goes out in COLMETADATA.
    Friend Class Col
        Public Name As String
        Public Kind As Char          ' S nvarchar, D decimal, I int, L bigint, F float, B varbinary(max)
        Public MaxLen As Integer = 8000
        Public Prec As Byte = 18, Scale As Byte = 2
    End Class

    Private ReadOnly Tokens As New Regex("'(?:[^']|'')*'|\[[^\]]*\]|@\w+|\w+|\s+|.", RegexOptions.Singleline)
    Private ReadOnly SetRx As New Regex("^\s*SET\s+\w+(\s*,\s*\w+)*\s+(ON|OFF)\b\s*", RegexOptions.IgnoreCase)
    Private ReadOnly UseRx As New Regex("^\s*USE\s+\S+\s*$", RegexOptions.IgnoreCase)
    Private ReadOnly DeleteTopRx As New Regex("^\s*DELETE\s+TOP\s*\(\s*(\d+)\s*\)\s+FROM\s+(\w+)\s+WHERE\s+(.*)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
    Private ReadOnly DiskRx As New Regex("^\s*(BACKUP|RESTORE)\s+DATABASE\s+\S+\s+(TO|FROM)\s+DISK\s*=\s*(N?'((?:[^']|'')*)'|(@\w+))", RegexOptions.IgnoreCase)

    ' Runs a batch (or the statement of an sp_executesql call) and writes its token stream.
    Sub Execute(sql As String, prms As Dictionary(Of String, Object), w As TokenWriter, inProc As Boolean)
        Dim doneTok As Byte = If(inProc, CByte(&HFF), CByte(&HFD))
        Dim mark = w.Length
        Try
            For Each stmt In SplitStatements(sql, prms)
                Do While SetRx.IsMatch(stmt) : stmt = SetRx.Replace(stmt, "", 1) : Loop
                Dim m = DiskRx.Match(stmt)
                If m.Success Then
                    Dim file = If(m.Groups(5).Success, CStr(prms(m.Groups(5).Value.ToLowerInvariant())), m.Groups(4).Value.Replace("''", "'"))
                    If m.Groups(1).Value.ToUpperInvariant() = "BACKUP" Then Backup(file) Else Restore(file)
                    w.Done(doneTok, 1, 0, 0)
                ElseIf stmt.Trim() = "" OrElse UseRx.IsMatch(stmt) Then
                    w.Done(doneTok, 1, 0, 0)
                Else
                    ' DELETE TOP (n) FROM t WHERE c: the first n rows that c finds, by rowid.
                    RunSqlite(DeleteTopRx.Replace(stmt, "DELETE FROM $2 WHERE rowid IN (SELECT rowid FROM $2 WHERE $3 LIMIT $1)"), prms, w, doneTok)
                End If
            Next
            If inProc Then
                w.ReturnStatus(0)
                w.Done(&HFE, 0, &HE0, 0)
            ElseIf w.LastDone < 0 Then
                w.Done(&HFD, 0, 0, 0)
            Else
                w.EndLastDone()
            End If
        Catch ex As Exception
            ' The first error stops the whole batch and drops the tokens of its earlier
            ' statements, though those have already changed the database. SQL Server goes on after
            ' a statement-ending error such as a duplicate key and sends the earlier results.
            w.Truncate(mark)
            ' Every error carries number 50000 (from SQLite) or 50001 (any other), where SQL
            ' Server gives each error its own number, such as 2627 for a duplicate primary key.
            w.ErrorToken(If(TypeOf ex Is SqliteException, 50000, 50001), ErrorText(ex))
            w.Done(If(inProc, CByte(&HFE), CByte(&HFD)), 2, 0, 0)
        End Try
    End Sub

    Private Function ErrorText(ex As Exception) As String
        ' Mono.Data.Sqlite puts a generic first line ("SQLite error", "Abort due to constraint violation") before SQLite's text.
        Dim lines = ex.Message.Replace(vbCr, "").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Return If(TypeOf ex Is SqliteException AndAlso lines.Length > 1, String.Join(" ", lines.Skip(1)), ex.Message)
    End Function

    ' Splits on ";" outside literals and turns T-SQL string "+" (next to a literal or a string parameter) into "||".
    Private Function SplitStatements(sql As String, prms As Dictionary(Of String, Object)) As List(Of String)
        Dim toks = Tokens.Matches(sql).Cast(Of Match)().Select(Function(x) x.Value).ToList()
        Dim isStr = Function(i As Integer) As Boolean
                        If i < 0 OrElse i >= toks.Count Then Return False
                        Dim t = toks(i)
                        If t.StartsWith("'") Then Return True
                        Return t.StartsWith("@") AndAlso prms.ContainsKey(t.ToLowerInvariant()) AndAlso TypeOf prms(t.ToLowerInvariant()) Is String
                    End Function
        Dim result As New List(Of String)
        Dim sb As New Text.StringBuilder
        For i = 0 To toks.Count - 1
            If toks(i) = ";" Then result.Add(sb.ToString()) : sb.Clear() : Continue For
            If toks(i) = "+" Then
                Dim p = i - 1, n = i + 1
                While p >= 0 AndAlso toks(p).Trim() = "" : p -= 1 : End While
                While n < toks.Count AndAlso toks(n).Trim() = "" : n += 1 : End While
                ' Each "+" beside a literal or string parameter becomes text joining, so '1' + 2
                ' gives '12' here, while SQL Server converts '1' to int and gives 3.
                If isStr(p) OrElse isStr(n) Then sb.Append("||") : Continue For
            End If
            sb.Append(toks(i))
        Next
        result.Add(sb.ToString())
        Return result.Where(Function(s) s.Trim() <> "").ToList()
    End Function

    Private Function ToSqlite(v As Object) As Object
        If v Is Nothing Then Return DBNull.Value
        If TypeOf v Is Decimal Then Return DirectCast(v, Decimal).ToString(Inv)
        ' DateTime parameters are stored as text "yyyy/MM/dd" (the program's own date format), with " HH:mm:ss" when not midnight.
        If TypeOf v Is DateTime Then
            Dim d = DirectCast(v, DateTime)
            Return If(d.TimeOfDay = TimeSpan.Zero, d.ToString("yyyy\/MM\/dd", Inv), d.ToString("yyyy\/MM\/dd HH:mm:ss", Inv))
        End If
        If TypeOf v Is Boolean Then Return If(DirectCast(v, Boolean), 1L, 0L)
        If TypeOf v Is Guid Then Return v.ToString()
        Return v
    End Function

    Private Sub RunSqlite(stmt As String, prms As Dictionary(Of String, Object), w As TokenWriter, doneTok As Byte)
        Dim first = Regex.Match(stmt, "^\s*(\w+)").Groups(1).Value.ToUpperInvariant()
        SyncLock DbLock
            Using cmd As New SqliteCommand(stmt, Db)
                For Each p In prms
                    If Regex.IsMatch(stmt, Regex.Escape(p.Key) & "\b", RegexOptions.IgnoreCase) Then cmd.Parameters.Add(New SqliteParameter(p.Key, ToSqlite(p.Value)))
                Next
                If first = "SELECT" OrElse first = "WITH" OrElse first = "PRAGMA" OrElse first = "VALUES" Then
                    Dim cols As New List(Of Col), rows As New List(Of Object())
                    Using r = cmd.ExecuteReader()
                        For i = 0 To r.FieldCount - 1
                            cols.Add(ColFromDecl(r.GetName(i), If(r.GetDataTypeName(i), "")))
                        Next
                        While r.Read()
                            Dim row(r.FieldCount - 1) As Object
                            For i = 0 To r.FieldCount - 1
                                If r.IsDBNull(i) Then row(i) = DBNull.Value : Continue For
                                Try
                                    row(i) = r.GetValue(i)
                                Catch ex As Exception
                                    row(i) = r.GetString(i)
                                End Try
                            Next
                            rows.Add(row)
                        End While
                    End Using
                    For i = 0 To cols.Count - 1
                        Dim k = i
                        ' A column with no declared type, such as SUM(x), takes its type from its
                        ' first non-null value, and an all-NULL column goes out as nvarchar. SQL
                        ' Server fixes an expression's type from the query, not the rows.
                        If cols(i).Kind = "?"c Then
                            Dim v = rows.Select(Function(x) x(k)).FirstOrDefault(Function(x) Not TypeOf x Is DBNull)
                            cols(i).Kind = If(TypeOf v Is Long OrElse TypeOf v Is Integer, "L"c, If(TypeOf v Is Double, "F"c, If(TypeOf v Is Decimal, "D"c, If(TypeOf v Is Byte(), "B"c, "S"c))))
                        End If
                        For Each row In rows
                            row(i) = Coerce(row(i), cols(i).Kind)
                        Next
                    Next
                    w.ColMetadata(cols)
                    For Each row In rows
                        w.Row(cols, row)
                    Next
                    w.Done(doneTok, &H11US, &HC1US, rows.Count)
                Else
                    Dim n = cmd.ExecuteNonQuery()
                    Dim curCmd = If(first = "INSERT", &HC3, If(first = "DELETE", &HC4, If(first = "UPDATE", &HC5, 0)))
                    w.Done(doneTok, If(curCmd = 0, &H1US, &H11US), CUShort(curCmd), If(curCmd = 0, 0, n))
                End If
            End Using
        End SyncLock
    End Sub

    ' The schema's declared types back to SQL Server's: nvarchar(n), decimal(p,s), int; image as varbinary(max).
    Private Function ColFromDecl(name As String, decl As String) As Col
        Dim c As New Col With {.Name = name, .Kind = "?"c}
        Dim d = decl.ToLowerInvariant()
        Dim nums = Regex.Matches(d, "\d+").Cast(Of Match)().Select(Function(x) Integer.Parse(x.Value)).ToList()
        If d.Contains("char") OrElse d.Contains("text") Then
            c.Kind = "S"c : If nums.Count > 0 AndAlso nums(0) <= 4000 Then c.MaxLen = nums(0) * 2
        ElseIf d.StartsWith("decimal") OrElse d.StartsWith("numeric") OrElse d.Contains("money") Then
            c.Kind = "D"c : If nums.Count = 2 Then c.Prec = CByte(nums(0)) : c.Scale = CByte(nums(1))
        ElseIf d = "bigint" Then
            c.Kind = "L"c
        ElseIf d.Contains("int") OrElse d = "bit" Then
            c.Kind = "I"c
        ElseIf d.Contains("float") OrElse d.Contains("real") OrElse d.Contains("double") Then
            c.Kind = "F"c
        ElseIf d.Contains("image") OrElse d.Contains("binary") OrElse d.Contains("blob") Then
            c.Kind = "B"c
        End If
        Return c
    End Function

    Private Function Coerce(v As Object, kind As Char) As Object
        If TypeOf v Is DBNull Then Return v
        Try
            Select Case kind
                Case "S"c : Return If(TypeOf v Is Byte(), Text.Encoding.UTF8.GetString(DirectCast(v, Byte())), Convert.ToString(v, Inv))
                Case "D"c : Return Convert.ToDecimal(v, Inv)
                Case "I"c : Return Convert.ToInt32(v, Inv)
                Case "L"c : Return Convert.ToInt64(v, Inv)
                Case "F"c : Return Convert.ToDouble(v, Inv)
                Case Else : Return If(TypeOf v Is Byte(), v, Text.Encoding.UTF8.GetBytes(Convert.ToString(v, Inv)))
            End Select
        Catch ex As Exception
            Throw New InvalidOperationException(If(kind = "D"c, "Error converting data type nvarchar to numeric.", "Conversion failed when converting the value '" & Convert.ToString(v, Inv) & "' to the column's type."))
        End Try
    End Function

    ' BACKUP DATABASE x TO DISK = 'path': a copy of the database file. Statements run one at a time on one SQLite
    ' connection, with no transaction left open, so the file is whole between statements.
    Private Sub Backup(file As String)
        SyncLock DbLock
            IO.File.Copy(DbPath, file, True)
        End SyncLock
    End Sub

    ' RESTORE DATABASE x FROM DISK = 'path': that copy becomes the live database (other sessions see it at their next statement).
    Private Sub Restore(file As String)
        ' SQL Server refuses RESTORE while other connections use the database; here the file is
        ' replaced under them.
        SyncLock DbLock
            If Not IO.File.Exists(file) Then Throw New IOException("Cannot open backup device '" & file & "'. Operating system error 2(The system cannot find the file specified.).")
            Db.Close()
            Try
                IO.File.Copy(file, DbPath, True)
            Finally
                OpenDb()
            End Try
        End SyncLock
    End Sub
End Module
