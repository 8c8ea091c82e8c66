' Stand-in for Microsoft SQL Server: a small TDS server on 127.0.0.1:1433 that Mono's System.Data.SqlClient logs in to,
' handing each statement on to PostgreSQL (through Npgsql) after turning its T-SQL into PostgreSQL SQL.
' Usage:
'   SqlServer [--port 1433] [--pg "Host=127.0.0.1;Port=5433;Username=postgres"]       serve
'   SqlServer --load db/schema.sql --database 華山彩印 [--database 崇源彩印] [--reset]   load a T-SQL script (GO-separated)
Imports System.Net
Imports System.Net.Sockets
Imports System.Security.Cryptography

''' <summary>
''' Parses the arguments and takes one of three paths: --check runs each statement of a file in a
''' rolled-back transaction against the first --database, --load loads a script into each
''' --database, and with neither it serves every TCP client on the loopback port on its own
''' background thread.
''' </summary>
Module Program
    Function Main(args As String()) As Integer
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Dim port = 1433
        Dim load As String = Nothing
        Dim dbs As New List(Of String)
        Dim reset = False
        Dim check As String = Nothing
        Dim i = 0
        While i < args.Length
            Select Case args(i)
                Case "--port" : i += 1 : port = Integer.Parse(args(i))
                Case "--pg" : i += 1 : Backend.PgConnection = args(i)
                Case "--load" : i += 1 : load = args(i)
                Case "--database" : i += 1 : dbs.Add(args(i))
                Case "--reset" : reset = True
                Case "--check" : i += 1 : check = args(i)
                Case Else
                    Console.Error.WriteLine("unknown argument " & args(i)) : Return 2
            End Select
            i += 1
        End While
        If check IsNot Nothing Then Return CheckScript(check, dbs(0))
        If load IsNot Nothing Then
            For Each db In dbs
                If Not LoadScript(load, db, reset) Then Return 1
            Next
            Return 0
        End If
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port)
        Do
            Dim client = listener.AcceptTcpClient()
            client.NoDelay = True
            Dim th As New Threading.Thread(Sub() Call New Session(client).Run()) With {.IsBackground = True}
            th.Start()
        Loop
    End Function

    ''' <summary>Runs each statement of a file (statements separated by lines starting with --@@) in a transaction that is rolled back; prints the failures.</summary>
    Function CheckScript(path As String, db As String) As Integer
        Dim s As New Session(Nothing)
        s.Db.Open(db)
        Dim failed = 0, total = 0
        For Each part In File.ReadAllText(path).Split(New String() {"--@@ "}, StringSplitOptions.RemoveEmptyEntries)
            Dim nl = part.IndexOf(ControlChars.Lf)
            Dim where = part.Substring(0, nl).Trim()
            Dim sql = part.Substring(nl + 1)
            Dim ctx As New ExecContext With {.S = s, .Out = New Response(), .AutoDeclare = True}
            total += 1
            s.Db.Begin()
            If Not sql.Trim().Contains(" ") AndAlso Not sql.Trim().Contains(ControlChars.Lf) Then sql = "EXEC " & sql
            ctx.RunBatch(sql)
            s.Db.Rollback()
            If ctx.Errors.Count > 0 Then
                failed += 1
                Console.WriteLine("== " & where & ControlChars.Lf & sql.Trim() & ControlChars.Lf & "   -> " & String.Join(" | ", ctx.Errors))
            End If
        Next
        Console.WriteLine(failed & " of " & total & " statements failed")
        Return If(failed = 0, 0, 1)
    End Function

    ''' <summary>Loads a GO-separated T-SQL script into a database, unless the database already holds this very script.</summary>
    Function LoadScript(path As String, db As String, reset As Boolean) As Boolean
        Dim text = File.ReadAllText(path)
        Dim hash = Convert.ToHexString(SHA256.HashData(Encoding.UTF8.GetBytes(Backend.Prelude & text)))
        Dim s As New Session(Nothing)
        Backend.EnsureDatabase(db)
        s.Db.Open(db)
        Using cmd As New Npgsql.NpgsqlCommand("SELECT hash FROM public.__schema", s.Db.Conn)
            Dim old = TryCast(cmd.ExecuteScalar(), String)
            If old = hash AndAlso Not reset Then
                Console.WriteLine(db & ": schema up to date")
                s.Db.Close()
                Return True
            End If
        End Using
        s.Db.Close()
        Backend.DropDatabase(db)
        Backend.EnsureDatabase(db)
        s.Db.Open(db)
        ' Only a bare GO separates batches here, unlike sqlcmd, which also accepts a count such as
        ' GO 5 and repeats the batch that many times.
        Dim batches = RegularExpressions.Regex.Split(text, "^\s*GO\s*;?\s*$", RegularExpressions.RegexOptions.Multiline Or RegularExpressions.RegexOptions.IgnoreCase)
        Dim failed = 0
        Dim line = 1
        For Each b In batches
            If b.Trim() <> "" Then
                Dim ctx As New ExecContext With {.S = s, .Out = New Response()}
                ctx.RunBatch(b)
                If failed > 20 Then Console.Error.WriteLine(db & ": too many failures, loading stopped") : Exit For
                For Each e In ctx.Errors
                    Dim first = b.Trim().Split(ControlChars.Lf)(0).Trim()
                    Console.Error.WriteLine(db & ": batch near line " & line & " (" & first & "): " & e)
                    failed += 1
                Next
            End If
            line += b.Count(Function(c) c = ControlChars.Lf) + 1
        Next
        If failed = 0 Then
            Using cmd As New Npgsql.NpgsqlCommand("DELETE FROM public.__schema; INSERT INTO public.__schema VALUES ('" & hash & "')", s.Db.Conn)
                cmd.ExecuteNonQuery()
            End Using
        End If
        s.Db.Close()
        Console.WriteLine(db & ": loaded " & path & If(failed = 0, "", " with " & failed & " failing batches"))
        Return failed = 0
    End Function
End Module
