' Stand-in for Microsoft SQL Server (part of stubs/SqlServer): runs T-SQL batches, RPCs and stored procedures.
' Control flow (IF, WHILE, BEGIN…END, RETURN), variables and procedures are run here; every other statement is
' translated (Translator) and handed on to PostgreSQL.
Imports Npgsql

Public Class Stmt
    Public Kind As String                 ' sql, declare, set, if, while, block, return, exec, begin, commit, rollback, raiserror, print, break, continue, noop, use, ddl
    Public Toks As List(Of Tok)
    Public Cond As List(Of Tok)
    Public Body As List(Of Stmt)
    Public ElseBody As List(Of Stmt)
End Class

''' <summary>Splits T-SQL into statements (T-SQL needs no semicolons between them).</summary>
Public Class StatementParser
    Private ReadOnly t As List(Of Tok)
    Private i As Integer

    Private Shared ReadOnly StartWords As New HashSet(Of String) From {
        "SELECT", "INSERT", "UPDATE", "DELETE", "DECLARE", "SET", "IF", "ELSE", "WHILE", "BEGIN", "END", "RETURN", "EXEC", "EXECUTE",
        "PRINT", "RAISERROR", "COMMIT", "ROLLBACK", "TRUNCATE", "CREATE", "ALTER", "DROP", "USE", "BREAK", "CONTINUE", "THROW", "SAVE",
        "GRANT", "DENY", "REVOKE", "MERGE", "GO"}

    Public Sub New(toks As List(Of Tok))
        t = toks
    End Sub

    Public Shared Function Parse(toks As List(Of Tok)) As List(Of Stmt)
        Dim p As New StatementParser(toks)
        Dim res As New List(Of Stmt)
        Dim first = True
        While True
            p.SkipSemis()
            If p.i >= toks.Count Then Exit While
            ' a batch may start with a procedure name alone (EXEC implied)
            If first AndAlso (toks(0).Kind = TokKind.QuotedId OrElse (toks(0).Kind = TokKind.Word AndAlso Not StartWords.Contains(toks(0).Upper) AndAlso toks(0).Upper <> "WITH")) Then
                res.Add(New Stmt With {.Kind = "exec", .Toks = toks.ToList()})
                Exit While
            End If
            first = False
            Dim s = p.ParseOne()
            If s Is Nothing Then Throw New TsqlError("Incorrect syntax near '" & toks(p.i).Text & "'.")
            res.Add(s)
        End While
        Return res
    End Function

    Private Sub SkipSemis()
        While i < t.Count AndAlso t(i).Kind = TokKind.Semi : i += 1 : End While
    End Sub

    ''' <summary>End (exclusive) of the statement or expression starting at start.</summary>
    Private Function ScanEnd(start As Integer, lead As String) As Integer
        Dim d = 0, caseD = 0
        Dim sawSet = False, sawValues = False, sawSelect = False, sawMain = False
        For j = start To t.Count - 1
            Dim k = t(j)
            If k.Kind = TokKind.LParen Then d += 1 : Continue For
            If k.Kind = TokKind.RParen Then
                If d = 0 Then Return j
                d -= 1 : Continue For
            End If
            If d > 0 Then Continue For
            If k.Kind = TokKind.Semi Then Return j
            If k.Kind <> TokKind.Word Then Continue For
            Dim u = k.Upper
            Dim prevU = If(j > start, t(j - 1).Upper, "")
            Dim atStart = j = start AndAlso lead <> ""
            Select Case u
                Case "CASE" : caseD += 1
                Case "END"
                    If caseD > 0 Then caseD -= 1 Else Return j
                Case "ELSE"
                    If caseD = 0 Then Return j
                Case "SELECT"
                    If atStart OrElse prevU = "UNION" OrElse prevU = "ALL" OrElse prevU = "EXCEPT" OrElse prevU = "INTERSECT" Then Continue For
                    If lead = "INSERT" AndAlso Not sawValues AndAlso Not sawSelect Then sawSelect = True : Continue For
                    If lead = "WITH" AndAlso Not sawMain Then sawMain = True : Continue For
                    Return j
                Case "INSERT", "UPDATE", "DELETE"
                    If atStart OrElse (prevU = "ON" AndAlso lead <> "SET") OrElse prevU = "FOR" Then Continue For
                    If lead = "WITH" AndAlso Not sawMain Then sawMain = True : Continue For
                    Return j
                Case "SET"
                    If atStart OrElse prevU = "DELETE" OrElse prevU = "UPDATE" Then Continue For
                    If lead = "UPDATE" AndAlso Not sawSet Then sawSet = True : Continue For
                    Return j
                Case "VALUES" : sawValues = True
                Case "DROP"
                    If atStart OrElse lead = "ALTER" Then Continue For
                    Return j
                Case Else
                    If StartWords.Contains(u) AndAlso Not atStart Then Return j
            End Select
        Next
        Return t.Count
    End Function

    Private Function Slice(a As Integer, b As Integer) As List(Of Tok)
        Return t.GetRange(a, b - a)
    End Function

    Private Function NextIs(ParamArray words As String()) As Boolean
        Return i < t.Count AndAlso t(i).IsWord(words)
    End Function

    Public Function ParseOne() As Stmt
        SkipSemis()
        If i >= t.Count Then Return Nothing
        Dim k = t(i)
        Dim u = k.Upper
        Select Case u
            Case "BEGIN"
                If i + 1 < t.Count AndAlso t(i + 1).IsWord("TRAN", "TRANSACTION", "DISTRIBUTED") Then
                    i += 2
                    If NextIs("TRANSACTION") Then i += 1
                    SkipName()
                    Return New Stmt With {.Kind = "begin"}
                End If
                ' BEGIN TRY … CATCH raises an error in this stub, unlike SQL Server, which runs
                ' the TRY block and passes control to the CATCH block when an error occurs.
                If i + 1 < t.Count AndAlso t(i + 1).IsWord("TRY", "CATCH") Then Throw New TsqlError("BEGIN TRY is not supported by the SQL Server stand-in.")
                i += 1
                Dim body As New List(Of Stmt)
                Do
                    SkipSemis()
                    If i >= t.Count Then Throw New TsqlError("Incorrect syntax near 'BEGIN': END expected.")
                    If NextIs("END") Then i += 1 : Exit Do
                    body.Add(ParseOne())
                Loop
                Return New Stmt With {.Kind = "block", .Body = body}
            Case "IF", "WHILE"
                i += 1
                Dim e = ScanEnd(i, "")
                Dim s As New Stmt With {.Kind = u.ToLowerInvariant(), .Cond = Slice(i, e)}
                i = e
                s.Body = New List(Of Stmt) From {ParseOne()}
                SkipSemis()
                If u = "IF" AndAlso NextIs("ELSE") Then
                    i += 1
                    s.ElseBody = New List(Of Stmt) From {ParseOne()}
                End If
                Return s
            Case "COMMIT", "ROLLBACK", "SAVE"
                i += 1
                If NextIs("TRAN", "TRANSACTION", "WORK") Then i += 1
                SkipName()
                ' SAVE TRANSACTION becomes a no-op here, unlike SQL Server, which sets a savepoint
                ' that a later ROLLBACK TRANSACTION to that name can return to.
                Return New Stmt With {.Kind = If(u = "SAVE", "noop", u.ToLowerInvariant())}
            Case "BREAK", "CONTINUE"
                i += 1
                Return New Stmt With {.Kind = u.ToLowerInvariant()}
            Case "GO"
                i += 1
                Return New Stmt With {.Kind = "noop"}
            Case "CREATE", "ALTER"
                Dim j = i + 1
                If j + 1 < t.Count AndAlso t(j).IsWord("OR") Then j += 2
                If j < t.Count AndAlso t(j).IsWord("PROC", "PROCEDURE", "FUNCTION", "VIEW", "TRIGGER") Then
                    Dim s As New Stmt With {.Kind = "ddl", .Toks = Slice(i, t.Count)}
                    i = t.Count
                    Return s
                End If
        End Select
        Dim lead = If(k.Kind = TokKind.Word, u, "")
        Dim en = ScanEnd(i, If(lead = "", "SELECT", lead))
        If en = i Then Return Nothing
        Dim st As New Stmt With {.Toks = Slice(i, en)}
        i = en
        Select Case lead
            Case "DECLARE", "RETURN", "EXEC", "EXECUTE", "PRINT", "RAISERROR", "THROW", "USE"
                st.Kind = If(lead = "EXECUTE", "exec", lead.ToLowerInvariant())
            Case "SET"
                st.Kind = If(st.Toks.Count > 1 AndAlso st.Toks(1).Kind = TokKind.Var, "set", "setopt")
            Case Else
                st.Kind = "sql"
        End Select
        Return st
    End Function

    Private Sub SkipName()
        If i < t.Count AndAlso (t(i).Kind = TokKind.Var OrElse t(i).Kind = TokKind.QuotedId OrElse (t(i).Kind = TokKind.Word AndAlso Not StartWords.Contains(t(i).Upper) AndAlso t(i).Upper <> "WITH")) Then i += 1
    End Sub
End Class

Public Class Variable
    Public Name As String
    Public PgType As String = "text"
    Public Value As Object = DBNull.Value
    Public TdsType As TdsType
End Class

''' <summary>A stored procedure as written in T-SQL.</summary>
Public Class ProcDef
    Public Name As String
    Public Params As New List(Of (Name As String, PgType As String, DefaultToks As List(Of Tok), Output As Boolean))
    Public Body As List(Of Tok)

    Public Shared Function Parse(source As String) As ProcDef
        Dim t = Tokenize(source)
        Dim i = 1
        If t(i).IsWord("OR") Then i += 2
        i += 1 ' PROC
        Dim pd As New ProcDef()
        Dim qn = ExecContext.ReadQualifiedName(t, i)
        pd.Name = qn
        Dim paren = i < t.Count AndAlso t(i).Kind = TokKind.LParen
        If paren Then i += 1
        Dim tr As New Translator()
        While i < t.Count AndAlso t(i).Kind = TokKind.Var
            Dim name = t(i).Text : i += 1
            If t(i).IsWord("AS") Then i += 1
            Dim ty = tr.ReadType(t, i)
            Dim def As List(Of Tok) = Nothing
            Dim isOut = False
            If i < t.Count AndAlso t(i).Kind = TokKind.Op AndAlso t(i).Text = "=" Then
                i += 1
                Dim s = i
                If t(i).Kind = TokKind.Op AndAlso t(i).Text = "-" Then i += 1
                i += 1
                def = t.GetRange(s, i - s)
            End If
            While i < t.Count AndAlso t(i).IsWord("OUTPUT", "OUT", "READONLY")
                If Not t(i).IsWord("READONLY") Then isOut = True
                i += 1
            End While
            pd.Params.Add((name, ty, def, isOut))
            If i < t.Count AndAlso t(i).Kind = TokKind.Comma Then i += 1
        End While
        If paren AndAlso i < t.Count AndAlso t(i).Kind = TokKind.RParen Then i += 1
        If i < t.Count AndAlso t(i).IsWord("WITH") Then
            i += 1
            While i < t.Count AndAlso Not t(i).IsWord("AS") : i += 1 : End While
        End If
        If i >= t.Count OrElse Not t(i).IsWord("AS") Then Throw New TsqlError("Incorrect syntax near the procedure's parameters.")
        pd.Body = t.GetRange(i + 1, t.Count - i - 1)
        Return pd
    End Function
End Class

Public Class ReturnSignal
    Inherits Exception
End Class

''' <summary>Runs statements for one request (a batch, an RPC or a procedure body).</summary>
Public Class ExecContext
    Public S As Session
    Public Out As Response
    Public Vars As New Dictionary(Of String, Variable)(StringComparer.OrdinalIgnoreCase)
    Public InProc As Boolean
    Public RowCount As Integer
    Public ReturnValue As Integer = 0
    Public Depth As Integer
    Public ReadOnly Errors As New List(Of String)
    ''' <summary>--check mode: undeclared variables stand as NULL.</summary>
    Public AutoDeclare As Boolean

    Private ReadOnly Property Db As Backend
        Get
            Return S.Db
        End Get
    End Property

    Private ReadOnly Property DoneToken As Byte
        Get
            Return If(InProc, CByte(&HFF), CByte(&HFD))
        End Get
    End Property

    ' ---------------- entry points ----------------

    Public Sub RunBatch(text As String)
        ' Any error stops the rest of the batch here. SQL Server instead continues with the next
        ' statement after statement-level errors such as a constraint violation.
        Try
            Dim stmts = StatementParser.Parse(Tokenize(text))
            RunList(stmts)
        Catch ex As ReturnSignal
        Catch ex As Exception
            ReportError(ex)
        End Try
    End Sub

    Public Sub RunRpc(proc As String, params As List(Of RpcParam))
        Dim bare = proc.ToLowerInvariant()
        Dim dot = bare.LastIndexOf("."c)
        If dot >= 0 Then bare = bare.Substring(dot + 1)
        bare = bare.Trim("["c, "]"c)
        Dim status = 0
        Dim failed = False
        Try
            Select Case bare
                Case "sp_executesql"
                    Dim sql = CStr(params(0).Value)
                    For Each p In params.Skip(2)
                        Vars(p.Name) = New Variable With {.Name = p.Name, .PgType = p.Type.PgType(), .Value = p.Value, .TdsType = p.Type}
                    Next
                    InProc = True
                    Try
                        RunList(StatementParser.Parse(Tokenize(sql)))
                    Catch ex As ReturnSignal
                    End Try
                    Out.ReturnStatus(0)
                    Dim ord = 0
                    For Each p In params
                        If p.Output Then Out.ReturnValue(ord, p.Name, p.Type, Vars(p.Name).Value)
                        ord += 1
                    Next
                ' sp_reset_connection does nothing in this stub. SQL Server resets the session
                ' state on this call, including open transactions, temporary tables and SET
                ' options.
                Case "sp_reset_connection"
                Case Else
                    Dim args As New List(Of (Name As String, Value As Object, PgType As String, Output As Boolean))
                    For Each p In params
                        args.Add((p.Name, p.Value, p.Type.PgType(), p.Output))
                    Next
                    Dim outs As Dictionary(Of String, Object) = Nothing
                    status = CallProc(proc, args, outs)
                    Out.ReturnStatus(status)
                    Dim ord = 0
                    For Each p In params
                        If p.Output Then Out.ReturnValue(ord, p.Name, p.Type, If(outs.ContainsKey(p.Name), outs(p.Name), DBNull.Value))
                        ord += 1
                    Next
            End Select
        Catch ex As Exception
            ReportError(ex, True)
            failed = True
        End Try
        Out.Done(&HFE, If(failed, Response.DONE_ERROR, 0), 0, 0)
    End Sub

    Private Sub ReportError(ex As Exception, Optional inRpc As Boolean = False)
        Dim number = 50000, msg = ex.Message
        If TypeOf ex Is PostgresException Then
            Dim pe = DirectCast(ex, PostgresException)
            msg = pe.MessageText
            Select Case pe.SqlState
                ' Apart from duplicate keys, the message text here is PostgreSQL's own and only
                ' the error number is mapped. SQL Server sends its own wording for these errors.
                Case "23505" : number = 2627 : msg = "Violation of PRIMARY KEY or UNIQUE KEY constraint '" & pe.ConstraintName & "'. Cannot insert duplicate key. " & pe.MessageText
                Case "23503" : number = 547
                Case "23502" : number = 515
                Case "42P01" : number = 208
                Case "42703" : number = 207
                Case "42601" : number = 102
                Case "42883" : number = 195
                Case "22012" : number = 8134
                Case "40P01" : number = 1205
            End Select
        ElseIf TypeOf ex Is TsqlError Then
            number = DirectCast(ex, TsqlError).Number
        Else
            Console.Error.WriteLine("error: " & ex.ToString())
        End If
        Errors.Add(msg)
        Out.Error(number, msg)
        If Not inRpc Then Out.Done(&HFD, Response.DONE_ERROR, 0, 0)
    End Sub

    ' ---------------- statements ----------------

    Private Sub RunList(stmts As List(Of Stmt))
        For Each st In stmts
            RunStmt(st)
        Next
    End Sub

    Private Class LoopSignal
        Inherits Exception
        Public Break As Boolean
    End Class

    Private Sub RunStmt(st As Stmt)
        Select Case st.Kind
            Case "block" : RunList(st.Body)
            Case "if"
                If Truth(st.Cond) Then
                    RunList(st.Body)
                ElseIf st.ElseBody IsNot Nothing Then
                    RunList(st.ElseBody)
                End If
            Case "while"
                Dim guard = 0
                While Truth(st.Cond)
                    guard += 1
                    ' A WHILE loop that passes a million iterations raises an error here. SQL
                    ' Server sets no iteration limit on WHILE.
                    If guard > 1000000 Then Throw New TsqlError("WHILE loop runs too long.")
                    Try
                        RunList(st.Body)
                    Catch ex As LoopSignal
                        If ex.Break Then Exit While
                    End Try
                End While
            Case "break" : Throw New LoopSignal With {.Break = True}
            Case "continue" : Throw New LoopSignal With {.Break = False}
            Case "return"
                If st.Toks.Count > 1 Then
                    Dim v = Eval(st.Toks.GetRange(1, st.Toks.Count - 1), "integer")
                    ReturnValue = If(TypeOf v Is DBNull, 0, Convert.ToInt32(v))
                End If
                Throw New ReturnSignal()
            Case "declare" : DeclareVars(st.Toks)
            Case "set" : SetVar(st.Toks)
            Case "setopt"
                ' SET NOCOUNT is the only session option honoured here; every other SET option is
                ' parsed and ignored. SQL Server applies options such as ANSI_NULLS, XACT_ABORT or
                ' DATEFORMAT.
                If st.Toks.Count >= 3 AndAlso st.Toks(1).IsWord("NOCOUNT") Then S.NoCount = st.Toks(2).IsWord("ON")
            Case "begin" : S.BeginTran(Out)
            Case "commit" : S.CommitTran(Out)
            Case "rollback" : S.RollbackTran(Out)
            ' PRINT sends nothing to the client here. SQL Server returns the printed text as an
            ' informational message.
            Case "noop", "print"
            Case "use"
                Dim i = 1
                S.UseDatabase(Out, If(st.Toks(1).Kind = TokKind.QuotedId, st.Toks(1).Value, st.Toks(1).Text))
            Case "raiserror", "throw" : RaiseError(st.Toks)
            Case "exec" : ExecStmt(st.Toks)
            Case "ddl" : Ddl(st.Toks)
            Case Else : SqlStmt(st.Toks)
        End Select
    End Sub

    ''' <summary>A translator that binds @variables as $n parameters of the statement.</summary>
    Private Function NewTranslator(params As List(Of NpgsqlParameter)) As Translator
        Dim bound As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Dim tr As New Translator()
        tr.Bind = Function(name As String) As String
                      Dim ph As String = Nothing
                      If bound.TryGetValue(name, ph) Then Return ph
                      Dim u = name.ToUpperInvariant()
                      Select Case u
                          Case "@@IDENTITY" : Return "public.scope_identity()"
                          Case "@@ROWCOUNT" : params.Add(Backend.Param("integer", RowCount))
                          ' @@ERROR is always 0 in this stub. SQL Server gives the number of the
                          ' last error raised by the previous statement.
                          Case "@@ERROR" : Return "0"
                          Case "@@TRANCOUNT" : params.Add(Backend.Param("integer", If(Db.InTransaction, S.TranCount, 0)))
                          ' @@VERSION is a fixed text here. SQL Server reports the build actually
                          ' running.
                          Case "@@VERSION" : Return "'Microsoft SQL Server 2008 R2 (stand-in on PostgreSQL)'"
                          ' @@SPID yields the PostgreSQL backend process id. SQL Server yields its
                          ' own session id.
                          Case "@@SPID" : Return "pg_backend_pid()"
                          ' @@FETCH_STATUS is fixed at -1 here, because cursors are not run. SQL
                          ' Server reports the status of the session's last FETCH.
                          Case "@@FETCH_STATUS" : Return "-1"
                          Case Else
                              Dim v As Variable = Nothing
                              If Not Vars.TryGetValue(name, v) AndAlso AutoDeclare Then v = New Variable With {.Name = name} : Vars(name) = v
                              If v Is Nothing Then Throw New TsqlError("Must declare the scalar variable """ & name & """.", 137)
                              params.Add(Backend.Param(v.PgType, v.Value))
                              ' a NULL of no fixed type is written as NULL (PostgreSQL cannot type "$1 IS NULL" of an unknown parameter)
                              If params(params.Count - 1).NpgsqlDbType = NpgsqlTypes.NpgsqlDbType.Unknown AndAlso TypeOf v.Value Is DBNull Then params.RemoveAt(params.Count - 1) : Return "NULL"
                              ' a value of no fixed type gets a placeholder per use, so that each use takes its type from its context
                              If params(params.Count - 1).NpgsqlDbType = NpgsqlTypes.NpgsqlDbType.Unknown Then Return "$" & params.Count.ToString()
                      End Select
                      ph = "$" & params.Count.ToString()
                      bound(name) = ph
                      Return ph
                  End Function
        Return tr
    End Function

    ''' <summary>Value of a T-SQL expression (run as SELECT in PostgreSQL).</summary>
    Private Function Eval(expr As List(Of Tok), Optional pgType As String = Nothing) As Object
        Dim ps As New List(Of NpgsqlParameter)
        Dim tr = NewTranslator(ps)
        Dim sql = tr.Translate(expr)
        If pgType IsNot Nothing Then sql = "CAST((" & sql & ") AS " & pgType & ")"
        Dim r = Db.Exec("SELECT " & sql, ps, Nothing)
        If r.Sets.Count = 0 OrElse r.Sets(0).Rows.Count = 0 Then Return DBNull.Value
        Return r.Sets(0).Rows(0)(0)
    End Function

    Private Function Truth(cond As List(Of Tok)) As Boolean
        Dim ps As New List(Of NpgsqlParameter)
        Dim tr = NewTranslator(ps)
        Dim r = Db.Exec("SELECT CASE WHEN " & tr.Translate(cond) & " THEN 1 ELSE 0 END", ps, Nothing)
        Return Convert.ToInt32(r.Sets(0).Rows(0)(0)) = 1
    End Function

    Private Sub DeclareVars(t As List(Of Tok))
        Dim i = 1
        Dim tr As New Translator()
        While i < t.Count
            Dim name = t(i).Text : i += 1
            If i < t.Count AndAlso t(i).IsWord("AS") Then i += 1
            ' Table variables and cursors raise an error here. SQL Server supports both in
            ' DECLARE.
            If i < t.Count AndAlso t(i).IsWord("TABLE", "CURSOR") Then Throw New TsqlError("Table variables and cursors are not supported by the SQL Server stand-in.")
            Dim ty = tr.ReadType(t, i)
            Dim v As New Variable With {.Name = name, .PgType = ty}
            If i < t.Count AndAlso t(i).Kind = TokKind.Op AndAlso t(i).Text = "=" Then
                i += 1
                Dim e = ArgEnd(t, i)
                v.Value = Eval(t.GetRange(i, e - i), ty)
                i = e
            End If
            Vars(name) = v
            If i < t.Count AndAlso t(i).Kind = TokKind.Comma Then i += 1
        End While
    End Sub

    Private Shared Function ArgEnd(t As List(Of Tok), i As Integer) As Integer
        Dim d = 0
        For j = i To t.Count - 1
            If t(j).Kind = TokKind.LParen Then d += 1
            If t(j).Kind = TokKind.RParen Then d -= 1
            If d = 0 AndAlso t(j).Kind = TokKind.Comma Then Return j
        Next
        Return t.Count
    End Function

    Private Function GetVar(name As String) As Variable
        Dim v As Variable = Nothing
        If Not Vars.TryGetValue(name, v) Then Throw New TsqlError("Must declare the scalar variable """ & name & """.", 137)
        Return v
    End Function

    Private Sub SetVar(t As List(Of Tok))
        Dim v = GetVar(t(1).Text)
        Dim op = t(2).Text
        Dim expr = t.GetRange(3, t.Count - 3)
        If op <> "=" Then
            ' @x += e  →  @x + (e)
            Dim combined As New List(Of Tok) From {t(1), New Tok With {.Kind = TokKind.Op, .Text = op.Substring(0, 1), .Value = op.Substring(0, 1)}, New Tok With {.Kind = TokKind.LParen, .Text = "("}}
            combined.AddRange(expr)
            combined.Add(New Tok With {.Kind = TokKind.RParen, .Text = ")"})
            expr = combined
        End If
        v.Value = Eval(expr, v.PgType)
    End Sub

    Private Sub RaiseError(t As List(Of Tok))
        Dim msg = "Error"
        Dim sev = 16
        If t.Count > 1 Then
            Dim i = 1
            If t(i).Kind = TokKind.LParen Then i += 1
            If t(0).IsWord("THROW") Then
                Dim args = Translator.SplitArgs(t, 1, t.Count)
                ' THROW keeps only its message here and always reports number 50000 at severity
                ' 16. SQL Server uses the error number given as THROW's first argument.
                If args.Count >= 2 Then msg = Convert.ToString(Eval(t.GetRange(args(1).Item1, args(1).Item2 - args(1).Item1)))
            Else
                Dim e = ArgEnd(t, i)
                ' RAISERROR arguments after the severity are not substituted into the message
                ' here. SQL Server formats %s and %d style markers in the message with those
                ' arguments.
                msg = Convert.ToString(Eval(t.GetRange(i, e - i)))
                If e + 1 < t.Count Then Integer.TryParse(t(e + 1).Text, sev)
            End If
        End If
        ' RAISERROR at severity 10 or lower sends nothing here. SQL Server sends such a call to
        ' the client as an informational message.
        If sev > 10 Then Throw New TsqlError(msg, 50000)
    End Sub

    ' ---------------- SQL statements ----------------

    Private Sub SqlStmt(t As List(Of Tok))
        Dim first = t(0).Upper
        If first = "CREATE" OrElse first = "ALTER" OrElse first = "DROP" Then
            DdlStatement(t)
            Return
        End If
        If first = "SELECT" AndAlso IsAssignSelect(t) Then
            AssignSelect(t)
            Return
        End If
        Dim verb = first
        If first = "WITH" Then
            verb = "SELECT"
            For Each k In t
                If k.IsWord("INSERT", "UPDATE", "DELETE") Then verb = k.Upper : Exit For
            Next
        End If
        t = Rewrite(t)
        Dim ps As New List(Of NpgsqlParameter)
        Dim tr = NewTranslator(ps)
        Dim sql = tr.Translate(t)
        Dim r = Db.Exec(sql, ps, tr.Names)
        For Each rs In r.Sets
            Out.ResultSet(rs)
            Out.Done(DoneToken, If(S.NoCount, 0, Response.DONE_COUNT), Response.CMD_SELECT, rs.Rows.Count)
            RowCount = rs.Rows.Count
        Next
        If r.Sets.Count = 0 Then
            Dim cmd = If(verb = "INSERT", Response.CMD_INSERT, If(verb = "UPDATE", Response.CMD_UPDATE, If(verb = "DELETE", Response.CMD_DELETE, 0)))
            RowCount = Math.Max(0, r.Affected)
            If cmd <> 0 Then Out.Done(DoneToken, If(S.NoCount, 0, Response.DONE_COUNT), cmd, RowCount)
        End If
    End Sub

    Private Shared Function IsAssignSelect(t As List(Of Tok)) As Boolean
        Dim i = 1
        If i < t.Count AndAlso t(i).IsWord("TOP") Then Return False
        Return i + 1 < t.Count AndAlso t(i).Kind = TokKind.Var AndAlso t(i + 1).Kind = TokKind.Op AndAlso t(i + 1).Text = "="
    End Function

    ''' <summary>SELECT @a = x, @b = y FROM …: the last row's values go to the variables.</summary>
    Private Sub AssignSelect(t As List(Of Tok))
        Dim targets As New List(Of String)
        Dim rest As New List(Of Tok) From {t(0)}
        Dim i = 1
        Dim d = 0
        Dim itemStart = True
        While i < t.Count
            Dim k = t(i)
            If d = 0 AndAlso itemStart AndAlso k.Kind = TokKind.Var AndAlso i + 1 < t.Count AndAlso t(i + 1).Kind = TokKind.Op AndAlso t(i + 1).Text = "=" Then
                targets.Add(k.Text) : i += 2 : itemStart = False : Continue While
            End If
            itemStart = False
            If k.Kind = TokKind.LParen Then d += 1
            If k.Kind = TokKind.RParen Then d -= 1
            If d = 0 AndAlso k.Kind = TokKind.Comma Then itemStart = True
            If d = 0 AndAlso k.IsWord("FROM") Then rest.AddRange(t.GetRange(i, t.Count - i)) : Exit While
            rest.Add(k)
            i += 1
        End While
        Dim ps As New List(Of NpgsqlParameter)
        Dim tr = NewTranslator(ps)
        Dim r = Db.Exec(tr.Translate(Rewrite(rest)), ps, Nothing)
        Dim rows = r.Sets(0).Rows
        RowCount = rows.Count
        If rows.Count = 0 Then Return
        Dim last = rows(rows.Count - 1)
        For j = 0 To targets.Count - 1
            Dim v = GetVar(targets(j))
            v.Value = Coerce(last(j), v.PgType)
        Next
    End Sub

    Private Shared Function Coerce(v As Object, pgType As String) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        Try
            Return Backend.Param(pgType, v).Value
        Catch
            Return v
        End Try
    End Function

    ''' <summary>Statement shapes T-SQL has and PostgreSQL lacks: INSERT without INTO, DELETE without FROM, UPDATE/DELETE … FROM … JOIN.</summary>
    Private Function Rewrite(t As List(Of Tok)) As List(Of Tok)
        If t.Count < 2 Then Return t
        Dim first = t(0).Upper
        If first = "INSERT" AndAlso Not t(1).IsWord("INTO") Then
            t = t.ToList() : t.Insert(1, W("INTO"))
        End If
        If first = "UPDATE" Then Return RewriteUpdate(t)
        If first = "DELETE" Then Return RewriteDelete(t)
        Return t
    End Function

    Private Shared Function W(text As String) As Tok
        Return New Tok With {.Kind = TokKind.Word, .Text = text, .Value = text}
    End Function

    Private Shared Function TopLevelIndex(t As List(Of Tok), word As String, from As Integer) As Integer
        Dim d = 0
        For j = from To t.Count - 1
            If t(j).Kind = TokKind.LParen Then d += 1
            If t(j).Kind = TokKind.RParen Then d -= 1
            If d = 0 AndAlso t(j).IsWord(word) Then Return j
        Next
        Return -1
    End Function

    ''' <summary>Reads a (possibly qualified) name; returns it as "a.b" with the parts' raw values.</summary>
    Public Shared Function ReadQualifiedName(t As List(Of Tok), ByRef i As Integer) As String
        Dim parts As New List(Of String)
        Do
            parts.Add(t(i).Value) : i += 1
            If i < t.Count AndAlso t(i).Kind = TokKind.Dot Then i += 1 Else Exit Do
        Loop
        Return String.Join(".", parts)
    End Function

    ''' <summary>Finds in a FROM list (t[a..b)) the alias by which the target table (name or alias) is reached, and the table's tokens.</summary>
    Private Shared Function FindTarget(t As List(Of Tok), target As List(Of Tok), a As Integer, b As Integer, ByRef tableToks As List(Of Tok)) As String
        Dim tname = String.Join(".", target.Where(Function(x) x.Kind <> TokKind.Dot).Select(Function(x) x.Value.ToLowerInvariant()))
        Dim lastPart = target(target.Count - 1).Value.ToLowerInvariant()
        Dim j = a
        Dim d = 0
        While j < b
            If t(j).Kind = TokKind.LParen Then d += 1
            If t(j).Kind = TokKind.RParen Then d -= 1
            If d = 0 AndAlso (t(j).Kind = TokKind.Word OrElse t(j).Kind = TokKind.QuotedId) AndAlso (j = a OrElse t(j - 1).IsWord("JOIN") OrElse t(j - 1).Kind = TokKind.Comma) Then
                Dim s = j
                Dim name = ReadQualifiedName(t, j)
                Dim tokens = t.GetRange(s, j - s)
                Dim alias_ As String = Nothing
                If j < b AndAlso t(j).IsWord("AS") Then j += 1
                If j < b AndAlso (t(j).Kind = TokKind.QuotedId OrElse (t(j).Kind = TokKind.Word AndAlso Not t(j).IsWord("JOIN", "INNER", "LEFT", "RIGHT", "FULL", "CROSS", "OUTER", "ON", "WHERE", "WITH"))) Then
                    alias_ = t(j).Value : j += 1
                End If
                Dim lname = name.ToLowerInvariant()
                If (alias_ IsNot Nothing AndAlso alias_.ToLowerInvariant() = tname) OrElse lname = tname OrElse lname.EndsWith("." & tname) OrElse (alias_ Is Nothing AndAlso lname.Split("."c).Last() = lastPart) Then
                    tableToks = tokens
                    Return If(alias_, name.Split("."c).Last())
                End If
                Continue While
            End If
            j += 1
        End While
        Return Nothing
    End Function

    Private Function RewriteUpdate(t As List(Of Tok)) As List(Of Tok)
        Dim setAt = TopLevelIndex(t, "SET", 1)
        Dim fromAt = TopLevelIndex(t, "FROM", setAt + 1)
        If setAt < 0 OrElse fromAt < 0 Then Return t
        Dim whereAt = TopLevelIndex(t, "WHERE", fromAt + 1)
        Dim fromEnd = If(whereAt < 0, t.Count, whereAt)
        Dim target = t.GetRange(1, setAt - 1)
        Dim tableToks As List(Of Tok) = Nothing
        Dim alias_ = FindTarget(t, target, fromAt + 1, fromEnd, tableToks)
        If alias_ Is Nothing Then Return t
        ' UPDATE <table> AS __u SET col = … FROM <from list> WHERE __u.ctid = alias.ctid AND (…)
        Dim res As New List(Of Tok) From {W("UPDATE")}
        res.AddRange(tableToks)
        res.Add(W("AS")) : res.Add(W("__u")) : res.Add(W("SET"))
        ' SET a.x = … → SET x = …
        Dim j = setAt + 1
        While j < fromAt
            If (t(j).Kind = TokKind.Word OrElse t(j).Kind = TokKind.QuotedId) AndAlso j + 2 < fromAt AndAlso t(j + 1).Kind = TokKind.Dot AndAlso (t(j - 1).Kind = TokKind.Comma OrElse j = setAt + 1) AndAlso t(j + 3).Kind = TokKind.Op Then
                j += 2 : Continue While
            End If
            res.Add(t(j)) : j += 1
        End While
        res.Add(W("FROM"))
        res.AddRange(t.GetRange(fromAt + 1, fromEnd - fromAt - 1))
        res.AddRange(Tokenize(" WHERE __u.ctid = "))
        res.Add(New Tok With {.Kind = TokKind.QuotedId, .Value = alias_, .Text = alias_})
        res.AddRange(Tokenize(".ctid"))
        If whereAt >= 0 Then
            res.Add(W("AND")) : res.Add(New Tok With {.Kind = TokKind.LParen, .Text = "("})
            res.AddRange(t.GetRange(whereAt + 1, t.Count - whereAt - 1))
            res.Add(New Tok With {.Kind = TokKind.RParen, .Text = ")"})
        End If
        Return res
    End Function

    Private Function RewriteDelete(t As List(Of Tok)) As List(Of Tok)
        Dim i = 1
        If t(i).IsWord("TOP") Then Return t
        If Not t(i).IsWord("FROM") Then
            ' DELETE name … : name is the target
            Dim s = i
            ReadQualifiedName(t, i)
            Dim target = t.GetRange(s, i - s)
            If i < t.Count AndAlso t(i).IsWord("FROM") Then
                Dim whereAt = TopLevelIndex(t, "WHERE", i + 1)
                Dim fromEnd = If(whereAt < 0, t.Count, whereAt)
                Dim tableToks As List(Of Tok) = Nothing
                Dim alias_ = FindTarget(t, target, i + 1, fromEnd, tableToks)
                If alias_ Is Nothing Then Throw New TsqlError("Invalid object name in DELETE.", 208)
                Dim res As New List(Of Tok) From {W("DELETE"), W("FROM")}
                res.AddRange(tableToks)
                res.Add(W("AS")) : res.Add(W("__u")) : res.Add(W("USING"))
                res.AddRange(t.GetRange(i + 1, fromEnd - i - 1))
                res.AddRange(Tokenize(" WHERE __u.ctid = "))
                res.Add(New Tok With {.Kind = TokKind.QuotedId, .Value = alias_, .Text = alias_})
                res.AddRange(Tokenize(".ctid"))
                If whereAt >= 0 Then
                    res.Add(W("AND")) : res.Add(New Tok With {.Kind = TokKind.LParen, .Text = "("})
                    res.AddRange(t.GetRange(whereAt + 1, t.Count - whereAt - 1))
                    res.Add(New Tok With {.Kind = TokKind.RParen, .Text = ")"})
                End If
                Return res
            End If
            Dim r2 = t.ToList() : r2.Insert(1, W("FROM"))
            Return r2
        End If
        ' DELETE FROM t FROM t JOIN … (rare): leave as is
        Return t
    End Function

    ' ---------------- EXEC and procedures ----------------

    Private Sub ExecStmt(t As List(Of Tok))
        Dim i = If(t(0).IsWord("EXEC", "EXECUTE"), 1, 0)
        Dim retVar As String = Nothing
        If i + 1 < t.Count AndAlso t(i).Kind = TokKind.Var AndAlso t(i + 1).Kind = TokKind.Op AndAlso t(i + 1).Text = "=" Then
            retVar = t(i).Text : i += 2
        End If
        If t(i).Kind = TokKind.LParen Then
            ' EXEC (@sql): dynamic SQL runs in a scope of its own
            Dim text = Convert.ToString(Eval(t.GetRange(i, t.Count - i)))
            Dim inner As New ExecContext With {.S = S, .Out = Out, .InProc = InProc, .Depth = Depth + 1}
            Try
                inner.RunList(StatementParser.Parse(Tokenize(text)))
            Catch ex As ReturnSignal
            End Try
            RowCount = inner.RowCount
            Return
        End If
        Dim name = ReadQualifiedName(t, i)
        Dim args As New List(Of (Name As String, Value As Object, PgType As String, Output As Boolean))
        Dim outTargets As New Dictionary(Of String, String)
        Dim pos = 0
        While i < t.Count
            Dim e = ArgEnd(t, i)
            Dim a = t.GetRange(i, e - i)
            i = e + 1
            Dim pname As String = Nothing
            If a.Count >= 2 AndAlso a(0).Kind = TokKind.Var AndAlso a(1).Kind = TokKind.Op AndAlso a(1).Text = "=" Then
                pname = a(0).Text : a = a.GetRange(2, a.Count - 2)
            End If
            Dim isOut = a.Count > 1 AndAlso a(a.Count - 1).IsWord("OUTPUT", "OUT")
            If isOut Then a = a.GetRange(0, a.Count - 1)
            If a.Count = 1 AndAlso a(0).IsWord("DEFAULT") Then pos += 1 : Continue While
            Dim value As Object
            Dim ty = "text"
            If a.Count = 1 AndAlso a(0).Kind = TokKind.Var AndAlso Not a(0).Text.StartsWith("@@") Then
                Dim v = GetVar(a(0).Text)
                value = v.Value : ty = v.PgType
                If isOut Then outTargets(If(pname, "#" & pos)) = a(0).Text
            Else
                value = Eval(a)
                ty = PgTypeOf(value)
            End If
            args.Add((If(pname, "#" & pos), value, ty, isOut))
            pos += 1
        End While
        Dim outs As Dictionary(Of String, Object) = Nothing
        Dim status = CallProc(name, args, outs)
        For Each kv In outTargets
            If outs.ContainsKey(kv.Key) Then GetVar(kv.Value).Value = outs(kv.Key)
        Next
        If retVar IsNot Nothing Then GetVar(retVar).Value = status
    End Sub

    Private Shared Function PgTypeOf(v As Object) As String
        If TypeOf v Is Integer Then Return "integer"
        If TypeOf v Is Long Then Return "bigint"
        If TypeOf v Is Short Then Return "smallint"
        If TypeOf v Is Decimal Then Return "numeric"
        If TypeOf v Is Double Then Return "double precision"
        If TypeOf v Is Single Then Return "real"
        If TypeOf v Is Boolean Then Return "boolean"
        If TypeOf v Is DateTime Then Return "timestamp"
        If TypeOf v Is Guid Then Return "uuid"
        If TypeOf v Is Byte() Then Return "bytea"
        Return "text"
    End Function

    ''' <summary>Runs a stored procedure kept as T-SQL; args named "@x" or positional "#n". Returns its RETURN value.</summary>
    Public Function CallProc(name As String, args As List(Of (Name As String, Value As Object, PgType As String, Output As Boolean)), ByRef outs As Dictionary(Of String, Object)) As Integer
        outs = New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Dim key = ProcKey(name)
        Dim source As String = Nothing
        If Not Db.Meta.Procs.TryGetValue(key, source) Then
            Dim bare = key.Split("."c).Last()
            If bare = "sp_executesql" AndAlso args.Count > 0 Then
                ' EXEC sp_executesql @stmt, N'@a int, …', @a = … : the statement runs with the named values
                Dim inner As New ExecContext With {.S = S, .Out = Out, .InProc = True, .Depth = Depth + 1}
                For Each a In args.Skip(2)
                    inner.Vars(a.Name) = New Variable With {.Name = a.Name, .PgType = a.PgType, .Value = a.Value}
                Next
                Try
                    inner.RunList(StatementParser.Parse(Tokenize(Convert.ToString(args(0).Value))))
                Catch ex As ReturnSignal
                End Try
                For Each a In args.Skip(2)
                    If a.Output Then outs(a.Name) = inner.Vars(a.Name).Value
                Next
                RowCount = inner.RowCount
                Return 0
            End If
            ' catalogue procedures of a schema script do nothing here
            If {"sp_addextendedproperty", "sp_updateextendedproperty", "sp_dropextendedproperty", "sp_settriggerorder", "sp_reset_connection"}.Contains(bare) Then Return 0
            Throw New TsqlError("Could not find stored procedure '" & name & "'.", 2812)
        End If
        If Depth > 32 Then Throw New TsqlError("Maximum stored procedure nesting level exceeded (limit 32).", 217)
        Dim pd = ProcDef.Parse(source)
        Dim ctx As New ExecContext With {.S = S, .Out = Out, .InProc = True, .Depth = Depth + 1}
        For idx = 0 To pd.Params.Count - 1
            Dim p = pd.Params(idx)
            Dim v As New Variable With {.Name = p.Name, .PgType = p.PgType}
            Dim found = args.FindIndex(Function(a) a.Name.Equals(p.Name, StringComparison.OrdinalIgnoreCase) OrElse a.Name = "#" & idx)
            If found >= 0 Then
                v.Value = Coerce(args(found).Value, p.PgType)
            ElseIf p.DefaultToks IsNot Nothing Then
                v.Value = Coerce(Eval(p.DefaultToks), p.PgType)
            ElseIf Not p.Output Then
                Throw New TsqlError("Procedure or function '" & pd.Name & "' expects parameter '" & p.Name & "', which was not supplied.", 201)
            End If
            ctx.Vars(p.Name) = v
        Next
        Try
            ctx.RunList(StatementParser.Parse(pd.Body))
        Catch ex As ReturnSignal
        End Try
        For idx = 0 To pd.Params.Count - 1
            Dim p = pd.Params(idx)
            If p.Output Then
                outs(p.Name) = ctx.Vars(p.Name).Value
                outs("#" & idx) = ctx.Vars(p.Name).Value
            End If
        Next
        Return ctx.ReturnValue
    End Function

    Private Shared Function ProcKey(name As String) As String
        Dim parts = name.ToLowerInvariant().Split("."c).ToList()
        While parts.Count > 2 : parts.RemoveAt(0) : End While
        If parts.Count = 1 Then parts.Insert(0, "dbo")
        Return String.Join(".", parts)
    End Function

    ' ---------------- DDL ----------------

    Private Sub Remember(names As Dictionary(Of String, String))
        For Each kv In names
            Using cmd As New NpgsqlCommand("INSERT INTO public.__names VALUES ($1, $2) ON CONFLICT (lower_name) DO UPDATE SET name = EXCLUDED.name", Db.Conn, Db.Tx)
                cmd.Parameters.Add(New NpgsqlParameter With {.Value = kv.Key})
                cmd.Parameters.Add(New NpgsqlParameter With {.Value = kv.Value})
                cmd.ExecuteNonQuery()
            End Using
        Next
    End Sub

    Private Sub RunDdl(sql As String, names As Dictionary(Of String, String))
        Db.Exec(sql, Nothing, Nothing)
        If names IsNot Nothing Then Remember(names)
        Db.Meta.Load(Db.Conn)
    End Sub

    ''' <summary>CREATE/ALTER PROCEDURE, FUNCTION, VIEW, TRIGGER (each alone in its batch).</summary>
    Private Sub Ddl(t As List(Of Tok))
        Dim i = 1
        Dim isAlter = t(0).IsWord("ALTER")
        If t(i).IsWord("OR") Then i += 2 : isAlter = True
        Dim what = t(i).Upper : i += 1
        Dim nameStart = i
        Dim name = ReadQualifiedName(t, i)
        Select Case what
            Case "PROC", "PROCEDURE"
                Dim source = String.Join(" ", t.Select(Function(x) x.Text))
                ProcDef.Parse(source)
                Using cmd As New NpgsqlCommand("INSERT INTO public.__procs VALUES ($1, $2) ON CONFLICT (name) DO UPDATE SET source = EXCLUDED.source", Db.Conn, Db.Tx)
                    cmd.Parameters.Add(New NpgsqlParameter With {.Value = ProcKey(name)})
                    cmd.Parameters.Add(New NpgsqlParameter With {.Value = RebuildSource(t)})
                    cmd.ExecuteNonQuery()
                End Using
                Db.Meta.Load(Db.Conn)
            Case "VIEW"
                Dim tr As New Translator With {.Bind = AddressOf NoVariables}
                Dim asAt = TopLevelIndex(t, "AS", i)
                Dim target = tr.Translate(t, nameStart, i).Trim()
                Dim cols = If(t(i).Kind = TokKind.LParen, tr.Translate(t, i, asAt), "")
                Dim body = tr.Translate(t, asAt + 1, t.Count)
                ' ALTER VIEW is run as DROP … CASCADE followed by CREATE. This also drops views
                ' that depend on it, whereas SQL Server's ALTER VIEW leaves dependents in place.
                Dim sql = If(isAlter, "DROP VIEW IF EXISTS " & target & " CASCADE; ", "") & "CREATE VIEW " & target & cols & " AS " & body
                RunDdl(sql, tr.Names)
            Case "FUNCTION"
                CreateFunction(t, nameStart, i, isAlter)
            Case "TRIGGER"
                ' Triggers are only noted on the error stream and never created here. SQL Server
                ' creates them and fires them on data changes.
                Console.Error.WriteLine("note: trigger " & name & " ignored by the SQL Server stand-in")
        End Select
    End Sub

    Private Shared Function NoVariables(v As String) As String
        Throw New TsqlError("Variables are not allowed here (" & v & ").", 137)
    End Function

    Private Shared Function RebuildSource(t As List(Of Tok)) As String
        Dim sb As New StringBuilder()
        For Each k In t
            Select Case k.Kind
                Case TokKind.Str : sb.Append(" N'").Append(k.Value.Replace("'", "''")).Append("'"c)
                Case TokKind.QuotedId : sb.Append(" [").Append(k.Value.Replace("]", "]]")).Append("]"c)
                Case Else : sb.Append(" "c).Append(k.Text)
            End Select
        Next
        Return sb.ToString().Trim()
    End Function

    Private Sub CreateFunction(t As List(Of Tok), nameStart As Integer, i As Integer, isAlter As Boolean)
        Dim tr As New Translator()
        Dim target = tr.Translate(t, nameStart, i).Trim()
        Dim params As New List(Of (Name As String, Type As String))
        If t(i).Kind <> TokKind.LParen Then Throw New TsqlError("Incorrect syntax near the function name.")
        Dim close = Translator.Closing(t, i)
        i += 1
        While i < close
            Dim pn = t(i).Text : i += 1
            If t(i).IsWord("AS") Then i += 1
            Dim ty = tr.ReadType(t, i)
            If i < close AndAlso t(i).Kind = TokKind.Op AndAlso t(i).Text = "=" Then i += 2
            While i < close AndAlso t(i).IsWord("READONLY") : i += 1 : End While
            params.Add((pn, ty))
            If i < close AndAlso t(i).Kind = TokKind.Comma Then i += 1
        End While
        i = close + 1
        If Not t(i).IsWord("RETURNS") Then Throw New TsqlError("Incorrect syntax: RETURNS expected.")
        i += 1
        Dim bind = Function(v As String) As String
                       Dim k = params.FindIndex(Function(p) p.Name.Equals(v, StringComparison.OrdinalIgnoreCase))
                       If k < 0 Then Throw New TsqlError("Must declare the scalar variable """ & v & """.", 137)
                       Return "$" & (k + 1).ToString()
                   End Function
        tr.Bind = bind
        Dim sig = target & "(" & String.Join(", ", params.Select(Function(p) p.Type)) & ")"
        Dim drop = "DROP FUNCTION IF EXISTS " & sig & " CASCADE; "
        If t(i).IsWord("TABLE") Then
            ' inline table-valued: RETURNS TABLE AS RETURN (SELECT …)
            i += 1
            While Not t(i).IsWord("AS") : i += 1 : End While
            i += 1
            If Not t(i).IsWord("RETURN") Then Throw New TsqlError("Only inline table-valued functions (RETURNS TABLE AS RETURN (SELECT …)) are supported.")
            i += 1
            Dim body = tr.Translate(t, i, t.Count).Trim()
            Dim rt = target.Substring(0, target.Length - 1) & "__rt"""
            If Not target.EndsWith("""") Then rt = target & "__rt"
            Dim nulls = New Translator With {.Bind = Function(v) "CAST(NULL AS " & params(params.FindIndex(Function(p) p.Name.Equals(v, StringComparison.OrdinalIgnoreCase))).Type & ")"}
            Dim viewBody = nulls.Translate(t, i, t.Count).Trim()
            Dim sql = drop & "DROP VIEW IF EXISTS " & rt & " CASCADE; CREATE VIEW " & rt & " AS SELECT * FROM " & viewBody & " AS x WHERE false; " &
                "CREATE FUNCTION " & sig & " RETURNS SETOF " & rt & " LANGUAGE sql STABLE AS $tsql$ SELECT * FROM " & body & " AS x $tsql$"
            RunDdl(sql, tr.Names)
            Return
        End If
        ' Multi-statement table-valued functions raise an error here. Scalar functions are
        ' accepted only when their body is a single RETURN, whereas SQL Server allows full
        ' statement bodies in both.
        If t(i).Kind = TokKind.Var Then Throw New TsqlError("Multi-statement table-valued functions are not supported by the SQL Server stand-in.")
        Dim retType = tr.ReadType(t, i)
        While Not t(i).IsWord("AS") : i += 1 : End While
        i += 1
        Dim e = t.Count
        If t(i).IsWord("BEGIN") Then
            i += 1
            e -= 1
            While e > i AndAlso t(e).Kind = TokKind.Semi : e -= 1 : End While
            If Not t(e).IsWord("END") Then Throw New TsqlError("Incorrect syntax: END expected.")
        End If
        While i < e AndAlso t(i).Kind = TokKind.Semi : i += 1 : End While
        If Not t(i).IsWord("RETURN") Then Throw New TsqlError("Only scalar functions whose body is one RETURN are supported by the SQL Server stand-in.")
        i += 1
        While e > i AndAlso t(e - 1).Kind = TokKind.Semi : e -= 1 : End While
        Dim expr = tr.Translate(t, i, e).Trim()
        RunDdl(drop & "CREATE FUNCTION " & sig & " RETURNS " & retType & " LANGUAGE sql STABLE AS $tsql$ SELECT CAST((" & expr & ") AS " & retType & ") $tsql$", tr.Names)
    End Sub

    ''' <summary>CREATE TABLE / SCHEMA / INDEX, ALTER TABLE, DROP … outside procedures.</summary>
    Private Sub DdlStatement(t As List(Of Tok))
        Dim tr As New Translator With {.Ddl = True, .Bind = AddressOf NoVariables}
        Dim what = t(1).Upper
        If t(0).IsWord("CREATE") AndAlso what = "SCHEMA" Then
            ' CREATE SCHEMA succeeds silently when the schema already exists here. SQL Server
            ' raises an error in that case.
            RunDdl("CREATE SCHEMA IF NOT EXISTS " & Translator.Quote(t(2).Value), New Dictionary(Of String, String) From {{t(2).Value.ToLowerInvariant(), t(2).Value}})
            Return
        End If
        If t(0).IsWord("CREATE") AndAlso what = "TABLE" Then
            Dim i = 2
            Dim target = tr.Translate(t, 2, SkipName(t, i)).Trim()
            i = SkipName(t, 2)
            Dim close = Translator.Closing(t, i)
            Dim parts As New List(Of String)
            For Each r In Translator.SplitArgs(t, i + 1, close)
                Dim el = ColumnOrConstraint(t.GetRange(r.Item1, r.Item2 - r.Item1), tr)
                If el <> "" Then parts.Add(el)
            Next
            Dim temp = target.StartsWith("""#")
            RunDdl("CREATE " & If(temp, "TEMP ", "") & "TABLE " & target & " (" & String.Join(", ", parts) & ")", tr.Names)
            Return
        End If
        If t(0).IsWord("ALTER") AndAlso what = "TABLE" Then
            Dim i = SkipName(t, 2)
            Dim target = tr.Translate(t, 2, i).Trim()
            While i < t.Count AndAlso t(i).IsWord("WITH", "CHECK", "NOCHECK") AndAlso Not (t(i).IsWord("CHECK") AndAlso i + 1 < t.Count AndAlso t(i + 1).IsWord("CONSTRAINT") AndAlso Not t(i - 1).IsWord("WITH", "NOCHECK")) : i += 1 : End While
            ' ALTER TABLE … CHECK or NOCHECK CONSTRAINT is ignored here. SQL Server enables or
            ' disables the constraint.
            If i < t.Count AndAlso t(i).IsWord("CHECK", "NOCHECK") Then Return    ' ALTER TABLE t CHECK CONSTRAINT x
            If i < t.Count AndAlso t(i).IsWord("ADD") Then
                Dim parts As New List(Of String)
                For Each r In Translator.SplitArgs(t, i + 1, t.Count)
                    Dim el = ColumnOrConstraint(t.GetRange(r.Item1, r.Item2 - r.Item1), tr)
                    If el <> "" Then parts.Add(If(el.StartsWith("CONSTRAINT") OrElse el.StartsWith("PRIMARY") OrElse el.StartsWith("FOREIGN") OrElse el.StartsWith("UNIQUE") OrElse el.StartsWith("CHECK"), "ADD ", "ADD COLUMN ") & el)
                Next
                If parts.Count > 0 Then RunDdl("ALTER TABLE " & target & " " & String.Join(", ", parts), tr.Names)
                Return
            End If
            RunDdl("ALTER TABLE " & target & " " & tr.Translate(t, i, t.Count), tr.Names)
            Return
        End If
        If t(0).IsWord("CREATE") AndAlso (what = "INDEX" OrElse what = "UNIQUE" OrElse what = "CLUSTERED" OrElse what = "NONCLUSTERED") Then
            Dim i = 1
            Dim isUnique = False
            While Not t(i).IsWord("INDEX")
                If t(i).IsWord("UNIQUE") Then isUnique = True
                i += 1
            End While
            i += 2 ' INDEX name
            If Not t(i).IsWord("ON") Then Return
            i += 1
            Dim s = i
            i = SkipName(t, i)
            Dim target = tr.Translate(t, s, i).Trim()
            Dim close = Translator.Closing(t, i)
            Dim cols = tr.Translate(t, i + 1, close)
            Dim include = ""
            If close + 1 < t.Count AndAlso t(close + 1).IsWord("INCLUDE") Then
                Dim c2 = Translator.Closing(t, close + 2)
                include = " INCLUDE (" & tr.Translate(t, close + 3, c2) & ")"
            End If
            ' The index is created without the name given in the statement. SQL Server keeps that
            ' name, so a later DROP INDEX by name can find it.
            RunDdl("CREATE " & If(isUnique, "UNIQUE ", "") & "INDEX ON " & target & " (" & cols & ")" & include, Nothing)
            Return
        End If
        If t(0).IsWord("DROP") AndAlso (what = "PROC" OrElse what = "PROCEDURE") Then
            Dim i = 2
            If t(i).IsWord("IF") Then i += 2
            Using cmd As New NpgsqlCommand("DELETE FROM public.__procs WHERE name = $1", Db.Conn, Db.Tx)
                cmd.Parameters.Add(New NpgsqlParameter With {.Value = ProcKey(ReadQualifiedName(t, i))})
                cmd.ExecuteNonQuery()
            End Using
            Db.Meta.Load(Db.Conn)
            Return
        End If
        If t(0).IsWord("DROP") AndAlso (what = "TABLE" OrElse what = "VIEW" OrElse what = "FUNCTION") Then
            Dim i = 2
            Dim ifExists = t(i).IsWord("IF")
            If ifExists Then i += 2
            ' DROP TABLE, VIEW and FUNCTION always run as IF EXISTS with CASCADE here. SQL Server
            ' raises an error for a missing object and refuses to drop a table still referenced by
            ' a foreign key.
            RunDdl("DROP " & what & " IF EXISTS " & tr.Translate(t, i, t.Count) & " CASCADE", Nothing)
            Return
        End If
        RunDdl(tr.Translate(t), tr.Names)
    End Sub

    Private Shared Function SkipName(t As List(Of Tok), i As Integer) As Integer
        ReadQualifiedName(t, i)
        Return i
    End Function

    ''' <summary>One element of CREATE TABLE ( … ): a column definition or a table constraint.</summary>
    Private Function ColumnOrConstraint(el As List(Of Tok), tr As Translator) As String
        ' drop what PostgreSQL has no use for
        Dim clean As New List(Of Tok)
        Dim i = 0
        While i < el.Count
            Dim k = el(i)
            ' CLUSTERED, NONCLUSTERED, ROWGUIDCOL, SPARSE, COLLATE, storage options and filegroup
            ' clauses are dropped here. SQL Server applies them.
            If k.IsWord("CLUSTERED", "NONCLUSTERED", "ROWGUIDCOL", "SPARSE") Then i += 1 : Continue While
            If k.IsWord("NOT") AndAlso i + 2 < el.Count AndAlso el(i + 1).IsWord("FOR") Then i += 3 : Continue While
            If k.IsWord("COLLATE") Then i += 2 : Continue While
            If k.IsWord("WITH") AndAlso i + 1 < el.Count AndAlso el(i + 1).Kind = TokKind.LParen Then i = Translator.Closing(el, i + 1) + 1 : Continue While
            If k.IsWord("WITH") AndAlso i + 1 < el.Count AndAlso el(i + 1).IsWord("FILLFACTOR") Then i += 4 : Continue While
            If k.IsWord("ON") AndAlso i + 1 < el.Count AndAlso (el(i + 1).Kind = TokKind.QuotedId OrElse el(i + 1).IsWord("PRIMARY")) AndAlso Not (i > 0 AndAlso el(i - 1).IsWord("REFERENCES")) Then i += 2 : Continue While
            If k.IsWord("TEXTIMAGE_ON") Then i += 2 : Continue While
            clean.Add(k) : i += 1
        End While
        If clean.Count = 0 Then Return ""
        ' ASC/DESC inside key column lists
        If clean(0).IsWord("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK") Then
            Dim outToks = clean.Where(Function(x, j) Not (x.IsWord("ASC", "DESC") AndAlso j > 0 AndAlso Not clean.Take(j).Any(Function(y) y.IsWord("CHECK")))).ToList()
            Return tr.Translate(outToks).Trim()
        End If
        If clean(0).IsWord("INDEX") Then Return ""
        ' column: name type [IDENTITY(s,i)] rest
        Dim name = tr.Translate(clean, 0, 1).Trim()
        Dim p = 1
        ' Computed columns raise an error in this stub. SQL Server accepts them in CREATE and
        ' ALTER TABLE.
        If p < clean.Count AndAlso clean(p).IsWord("AS") Then Throw New TsqlError("Computed columns are not supported by the SQL Server stand-in.")
        Dim ty = tr.ReadType(clean, p, True)
        Dim sb As New StringBuilder(name & " " & ty)
        If p < clean.Count AndAlso clean(p).IsWord("IDENTITY") Then
            p += 1
            Dim seed = "1", inc = "1"
            If p < clean.Count AndAlso clean(p).Kind = TokKind.LParen Then
                Dim c = Translator.Closing(clean, p)
                Dim args = Translator.SplitArgs(clean, p + 1, c)
                If args.Count = 2 Then
                    seed = String.Join("", clean.Skip(args(0).Item1).Take(args(0).Item2 - args(0).Item1).Select(Function(x) x.Text))
                    inc = String.Join("", clean.Skip(args(1).Item1).Take(args(1).Item2 - args(1).Item1).Select(Function(x) x.Text))
                End If
                p = c + 1
            End If
            sb.Append(" GENERATED BY DEFAULT AS IDENTITY (START WITH " & seed & " INCREMENT BY " & inc & ")")
        End If
        If p < clean.Count Then sb.Append(" ").Append(tr.Translate(clean, p, clean.Count).Trim())
        Return sb.ToString()
    End Function
End Class
