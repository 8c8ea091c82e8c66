' Stand-in for Microsoft SQL Server (part of stubs/SqlServer): turns the T-SQL the program sends into PostgreSQL SQL.
' A token-level rewriter: identifiers are folded to lower case (SQL Server compares them case-insensitively),
' T-SQL functions and syntax are rewritten by the rules below, @variables become $n parameters.

Public Enum TokKind
    Word
    QuotedId
    Str
    Number
    Var
    Op
    LParen
    RParen
    Comma
    Semi
    Dot
End Enum

Public Class Tok
    Public Kind As TokKind
    Public Text As String       ' the raw text
    Public Value As String      ' identifier name / string contents
    Public Pos As Integer
    Public SpaceBefore As Boolean

    Public ReadOnly Property Upper As String
        Get
            Return If(Kind = TokKind.Word, Text.ToUpperInvariant(), "")
        End Get
    End Property
    Public Function IsWord(ParamArray words As String()) As Boolean
        Return Kind = TokKind.Word AndAlso words.Contains(Upper)
    End Function
    Public Overrides Function ToString() As String
        Return Text
    End Function
End Class

Public Class TsqlError
    Inherits Exception
    Public Number As Integer
    Public Sub New(msg As String, Optional number As Integer = 102)
        MyBase.New(msg)
        Me.Number = number
    End Sub
End Class

Public Module Lexer
    Private Function IsIdStart(c As Char) As Boolean
        Return Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c OrElse AscW(c) > 127
    End Function
    Private Function IsIdPart(c As Char) As Boolean
        Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "#"c OrElse c = "$"c OrElse c = "@"c OrElse AscW(c) > 127
    End Function

    ''' <summary>Splits T-SQL into significant tokens (whitespace and comments dropped).</summary>
    Public Function Tokenize(sql As String) As List(Of Tok)
        Dim res As New List(Of Tok)
        Dim i = 0
        Dim n = sql.Length
        Dim space = False
        While i < n
            Dim c = sql(i)
            If Char.IsWhiteSpace(c) Then i += 1 : space = True : Continue While
            If c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> vbLf(0) : i += 1 : End While
                space = True : Continue While
            End If
            If c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim depth = 0
                Do
                    If i + 1 < n AndAlso sql(i) = "/"c AndAlso sql(i + 1) = "*"c Then depth += 1 : i += 2 : Continue Do
                    If i + 1 < n AndAlso sql(i) = "*"c AndAlso sql(i + 1) = "/"c Then depth -= 1 : i += 2 : If depth = 0 Then Exit Do Else Continue Do
                    i += 1
                Loop While i < n
                space = True : Continue While
            End If
            Dim t As New Tok With {.Pos = i, .SpaceBefore = space}
            space = False
            Dim start = i
            If c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                i += 1
                Dim sb As New StringBuilder()
                While i < n
                    If sql(i) = "'"c Then
                        If i + 1 < n AndAlso sql(i + 1) = "'"c Then sb.Append("'"c) : i += 2 : Continue While
                        Exit While
                    End If
                    sb.Append(sql(i)) : i += 1
                End While
                If i >= n Then Throw New TsqlError("Unclosed quotation mark after the character string '" & sb.ToString() & "'.", 105)
                i += 1
                t.Kind = TokKind.Str : t.Value = sb.ToString()
            ElseIf c = "["c Then
                i += 1
                Dim sb As New StringBuilder()
                While i < n
                    If sql(i) = "]"c Then
                        If i + 1 < n AndAlso sql(i + 1) = "]"c Then sb.Append("]"c) : i += 2 : Continue While
                        Exit While
                    End If
                    sb.Append(sql(i)) : i += 1
                End While
                ' An unclosed bracket identifier simply runs to the end of the text here, while
                ' SQL Server rejects it with an unclosed-quotation error.
                i += 1
                t.Kind = TokKind.QuotedId : t.Value = sb.ToString()
            ElseIf c = """"c Then
                i += 1
                Dim sb As New StringBuilder()
                While i < n
                    If sql(i) = """"c Then
                        If i + 1 < n AndAlso sql(i + 1) = """"c Then sb.Append(""""c) : i += 2 : Continue While
                        Exit While
                    End If
                    sb.Append(sql(i)) : i += 1
                End While
                ' Double-quoted text is always read as an identifier here, whereas SQL Server
                ' reads it as a string literal when QUOTED_IDENTIFIER is OFF.
                i += 1
                t.Kind = TokKind.QuotedId : t.Value = sb.ToString()
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                If c = "0"c AndAlso i + 1 < n AndAlso (sql(i + 1) = "x"c OrElse sql(i + 1) = "X"c) Then
                    i += 2
                    While i < n AndAlso Uri.IsHexDigit(sql(i)) : i += 1 : End While
                Else
                    While i < n AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c) : i += 1 : End While
                    If i < n AndAlso (sql(i) = "e"c OrElse sql(i) = "E"c) AndAlso i + 1 < n AndAlso (Char.IsDigit(sql(i + 1)) OrElse sql(i + 1) = "-"c OrElse sql(i + 1) = "+"c) Then
                        i += 2
                        While i < n AndAlso Char.IsDigit(sql(i)) : i += 1 : End While
                    End If
                End If
                t.Kind = TokKind.Number
            ElseIf c = "@"c Then
                i += 1
                While i < n AndAlso IsIdPart(sql(i)) : i += 1 : End While
                t.Kind = TokKind.Var
            ElseIf IsIdStart(c) Then
                While i < n AndAlso IsIdPart(sql(i)) : i += 1 : End While
                t.Kind = TokKind.Word
            ElseIf c = "("c Then
                i += 1 : t.Kind = TokKind.LParen
            ElseIf c = ")"c Then
                i += 1 : t.Kind = TokKind.RParen
            ElseIf c = ","c Then
                i += 1 : t.Kind = TokKind.Comma
            ElseIf c = ";"c Then
                i += 1 : t.Kind = TokKind.Semi
            ElseIf c = "."c Then
                i += 1 : t.Kind = TokKind.Dot
            Else
                Dim two = If(i + 1 < n, sql.Substring(i, 2), "")
                If {"<=", ">=", "<>", "!=", "!<", "!>", "+=", "-=", "*=", "/=", "|=", "&=", "::"}.Contains(two) Then i += 2 Else i += 1
                t.Kind = TokKind.Op
            End If
            t.Text = sql.Substring(start, i - start)
            If t.Value Is Nothing Then t.Value = t.Text
            res.Add(t)
        End While
        If res.Any(Function(x) x.Kind = TokKind.Op AndAlso (x.Text = "&" OrElse x.Text = "|" OrElse x.Text = "^")) Then Return BitPrecedence(res)
        Return res
    End Function

    Private ReadOnly Separators As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "AND", "OR", "NOT", "WHERE", "FROM", "SELECT", "SET", "THEN", "ELSE", "WHEN", "END", "AS", "ON", "IS", "IN", "LIKE", "BETWEEN",
        "ORDER", "GROUP", "BY", "HAVING", "UNION", "ASC", "DESC", "JOIN", "INNER", "LEFT", "RIGHT", "OUTER", "CROSS", "FULL", "CASE",
        "VALUES", "INTO", "UPDATE", "DELETE", "INSERT", "ESCAPE", "EXISTS", "RETURN", "IF", "WHILE", "BEGIN", "DECLARE", "EXEC", "EXECUTE", "TOP", "DISTINCT"}

    ''' <summary>T-SQL gives + - &amp; | ^ one precedence, left to right; PostgreSQL binds + - tighter.
    ''' Runs mixing them get explicit parentheses: a | b ^ c + d → ((a | b) ^ c) + d.</summary>
    Private Function BitPrecedence(t As List(Of Tok)) As List(Of Tok)
        Dim res As New List(Of Tok)
        Dim i = 0
        Dim lp = Function() New Tok With {.Kind = TokKind.LParen, .Text = "(", .Value = "("}
        Dim rp = Function() New Tok With {.Kind = TokKind.RParen, .Text = ")", .Value = ")"}
        Dim isAddOp = Function(k As Tok) k.Kind = TokKind.Op AndAlso (k.Text = "+" OrElse k.Text = "-" OrElse k.Text = "&" OrElse k.Text = "|" OrElse k.Text = "^")
        While i < t.Count
            ' read a run: operand (op operand)*
            Dim operands As New List(Of List(Of Tok))
            Dim ops As New List(Of Tok)
            Do
                Dim opnd As New List(Of Tok)
                Dim j = i
                While j < t.Count
                    Dim k = t(j)
                    If k.Kind = TokKind.LParen Then
                        Dim d = 0, e = j
                        For e = j To t.Count - 1
                            If t(e).Kind = TokKind.LParen Then d += 1
                            If t(e).Kind = TokKind.RParen Then d -= 1 : If d = 0 Then Exit For
                        Next
                        If e >= t.Count Then e = t.Count - 1
                        opnd.Add(k)
                        opnd.AddRange(BitPrecedence(t.GetRange(j + 1, e - j - 1)))
                        If t(e).Kind = TokKind.RParen Then opnd.Add(t(e))
                        j = e + 1 : Continue While
                    End If
                    If k.Kind = TokKind.RParen OrElse k.Kind = TokKind.Comma OrElse k.Kind = TokKind.Semi Then Exit While
                    If k.Kind = TokKind.Op AndAlso Not (k.Text = "*" OrElse k.Text = "/" OrElse k.Text = "%" OrElse k.Text = "~") Then
                        If Not (isAddOp(k) AndAlso opnd.Count = 0) Then Exit While    ' a leading sign belongs to the operand
                    End If
                    If k.Kind = TokKind.Word AndAlso Separators.Contains(k.Text) AndAlso Not (j + 1 < t.Count AndAlso t(j + 1).Kind = TokKind.LParen AndAlso (k.IsWord("LEFT", "RIGHT"))) Then Exit While
                    opnd.Add(k) : j += 1
                End While
                i = j
                operands.Add(opnd)
                If opnd.Count > 0 AndAlso i < t.Count AndAlso isAddOp(t(i)) Then ops.Add(t(i)) : i += 1 Else Exit Do
            Loop
            If ops.Count >= 2 AndAlso ops.Any(Function(o) o.Text <> "+" AndAlso o.Text <> "-") Then
                For n = 1 To ops.Count - 1 : res.Add(lp()) : Next
                res.AddRange(operands(0))
                For n = 0 To ops.Count - 1
                    res.Add(ops(n)) : res.AddRange(operands(n + 1))
                    If n < ops.Count - 1 Then res.Add(rp())
                Next
            Else
                For n = 0 To operands.Count - 1
                    res.AddRange(operands(n))
                    If n < ops.Count Then res.Add(ops(n))
                Next
            End If
            ' the token that ended the run (a comparison, a comma, a keyword …)
            If i < t.Count Then res.Add(t(i)) : i += 1
        End While
        Return res
    End Function
End Module

''' <summary>Translates token ranges of T-SQL to PostgreSQL text.</summary>
Public Class Translator
    ''' <summary>Gives the $n placeholder of a T-SQL variable (@x, @@ROWCOUNT …).</summary>
    Public Bind As Func(Of String, String)
    ''' <summary>lower-case name → spelling seen in the statement (to give result columns their SQL Server names).</summary>
    Public ReadOnly Names As New Dictionary(Of String, String)
    ''' <summary>Inside CREATE TABLE / DDL: types keep tinyint as the tinyint domain.</summary>
    Public Ddl As Boolean

    ' PostgreSQL reserved words that T-SQL lets stand as bare names
    Private Shared ReadOnly PgReserved As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "analyse", "analyze", "array", "asymmetric", "both", "deferrable", "do", "initially", "lateral", "leading", "limit",
        "localtime", "localtimestamp", "offset", "only", "placing", "returning", "symmetric", "trailing", "variadic", "window",
        "current_catalog", "current_role", "current_schema", "false", "true", "verbose", "freeze", "ilike", "isnull", "notnull",
        "similar", "concurrently", "binary", "collation", "tablesample", "overlaps"}

    Private Shared ReadOnly TableHints As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "NOLOCK", "ROWLOCK", "UPDLOCK", "HOLDLOCK", "READPAST", "TABLOCK", "TABLOCKX", "XLOCK", "NOWAIT", "READUNCOMMITTED",
        "READCOMMITTED", "REPEATABLEREAD", "SERIALIZABLE", "PAGLOCK", "NOEXPAND", "INDEX", "FASTFIRSTROW"}

    Public Shared Function Quote(name As String) As String
        Return """" & name.ToLowerInvariant().Replace("""", """""") & """"
    End Function

    Public Shared Function Lit(s As String) As String
        Return "'" & s.Replace("'", "''") & "'"
    End Function

    Private Sub Remember(name As String)
        Dim k = name.ToLowerInvariant()
        If k <> name OrElse Not Names.ContainsKey(k) Then Names(k) = name
    End Sub

    ''' <summary>Index of the token closing the parenthesis opened at i.</summary>
    Public Shared Function Closing(t As List(Of Tok), i As Integer) As Integer
        Dim d = 0
        For j = i To t.Count - 1
            If t(j).Kind = TokKind.LParen Then d += 1
            If t(j).Kind = TokKind.RParen Then d -= 1 : If d = 0 Then Return j
        Next
        Throw New TsqlError("Incorrect syntax near '('.")
    End Function

    ''' <summary>Splits t[a..b) at top-level commas.</summary>
    Public Shared Function SplitArgs(t As List(Of Tok), a As Integer, b As Integer) As List(Of (Integer, Integer))
        Dim res As New List(Of (Integer, Integer))
        Dim d = 0, s = a
        For j = a To b - 1
            If t(j).Kind = TokKind.LParen Then d += 1
            If t(j).Kind = TokKind.RParen Then d -= 1
            If t(j).Kind = TokKind.Comma AndAlso d = 0 Then res.Add((s, j)) : s = j + 1
        Next
        If b > a Then res.Add((s, b))
        Return res
    End Function

    Public Function Translate(t As List(Of Tok)) As String
        Return Translate(t, 0, t.Count)
    End Function

    ''' <summary>Translates t[a..b) as one scope (a statement or the inside of parentheses).</summary>
    Public Function Translate(t As List(Of Tok), a As Integer, b As Integer) As String
        Dim sb As New StringBuilder()
        Dim limit As String = Nothing
        Dim i = a
        Dim inSelect = False
        Dim afterTop = -1
        While i < b
            Dim k = t(i)
            Dim nxt = If(i + 1 < b, t(i + 1), Nothing)
            Dim prev = If(i > a, t(i - 1), Nothing)
            If k.IsWord("SELECT") Then inSelect = True
            If k.IsWord("FROM", "INTO", "WHERE", "UNION", "EXCEPT", "INTERSECT", "ORDER", "GROUP") Then inSelect = False
            ' SELECT name = expr, … (T-SQL's alias form) → expr AS name
            If inSelect AndAlso prev IsNot Nothing AndAlso (prev.Kind = TokKind.Comma OrElse prev.IsWord("SELECT", "DISTINCT") OrElse i = afterTop) AndAlso
               (k.Kind = TokKind.QuotedId OrElse (k.Kind = TokKind.Word AndAlso Not Keywords.Contains(k.Text))) AndAlso
               nxt IsNot Nothing AndAlso nxt.Kind = TokKind.Op AndAlso nxt.Text = "=" Then
                Dim e = i + 2, d = 0
                While e < b
                    If t(e).Kind = TokKind.LParen Then d += 1
                    If t(e).Kind = TokKind.RParen Then d -= 1
                    If d = 0 AndAlso (t(e).Kind = TokKind.Comma OrElse t(e).IsWord("FROM", "INTO", "WHERE", "UNION", "ORDER", "GROUP")) Then Exit While
                    e += 1
                End While
                Remember(k.Value)
                sb.Append(" "c).Append(Translate(t, i + 2, e).Trim()).Append(" AS ").Append(Quote(k.Value))
                i = e : Continue While
            End If
            Select Case k.Kind
                Case TokKind.Word
                    Dim u = k.Upper
                    If u = "TOP" AndAlso prev IsNot Nothing AndAlso prev.IsWord("SELECT", "DISTINCT", "ALL") Then
                        Dim e As Integer
                        Dim cnt As String
                        If nxt.Kind = TokKind.LParen Then
                            e = Closing(t, i + 1)
                            cnt = Translate(t, i + 2, e)
                        Else
                            e = i + 1
                            cnt = Translate(t, i + 1, i + 2)
                        End If
                        i = e + 1
                        ' TOP n PERCENT is dropped entirely, so every row comes back, unlike SQL
                        ' Server, which returns that percentage of the rows.
                        If i < b AndAlso t(i).IsWord("PERCENT") Then
                            i += 1
                        Else
                            limit = cnt
                        End If
                        ' WITH TIES is skipped, so only the LIMIT count is returned, while SQL
                        ' Server also returns rows tied with the last one on the ORDER BY values.
                        If i + 1 < b AndAlso t(i).IsWord("WITH") AndAlso t(i + 1).IsWord("TIES") Then i += 2
                        afterTop = i
                        Continue While
                    End If
                    ' WITH (NOLOCK …) hints are discarded with no locking effect, unlike SQL
                    ' Server, which changes locking and isolation for that table.
                    If u = "WITH" AndAlso nxt IsNot Nothing AndAlso nxt.Kind = TokKind.LParen AndAlso i + 2 < b AndAlso t(i + 2).Kind = TokKind.Word AndAlso TableHints.Contains(t(i + 2).Text) Then
                        i = Closing(t, i + 1) + 1 : Continue While
                    End If
                    If nxt IsNot Nothing AndAlso nxt.Kind = TokKind.LParen AndAlso (prev Is Nothing OrElse prev.Kind <> TokKind.Dot) Then
                        Dim e = Closing(t, i + 1)
                        Dim f = TranslateFunction(u, t, i + 2, e)
                        If f IsNot Nothing Then
                            sb.Append(" "c).Append(f)
                            i = e + 1 : Continue While
                        End If
                    End If
                    ' A COLLATE clause and its collation name are dropped, so comparisons keep
                    ' PostgreSQL's collation, whereas SQL Server applies the named collation.
                    If u = "COLLATE" AndAlso nxt IsNot Nothing Then i += 2 : Continue While
                    ' CROSS APPLY → CROSS JOIN LATERAL; OUTER APPLY (…) AS x → LEFT JOIN LATERAL (…) AS x ON true
                    If (u = "CROSS" OrElse u = "OUTER") AndAlso nxt IsNot Nothing AndAlso nxt.IsWord("APPLY") Then
                        sb.Append(If(u = "CROSS", " CROSS JOIN LATERAL", " LEFT JOIN LATERAL"))
                        i += 2
                        If u = "OUTER" Then
                            Dim j = i
                            If j < b AndAlso t(j).Kind = TokKind.LParen Then
                                j = Closing(t, j) + 1
                            Else
                                While j + 1 < b AndAlso t(j + 1).Kind = TokKind.Dot : j += 2 : End While
                                j += 1
                                If j < b AndAlso t(j).Kind = TokKind.LParen Then j = Closing(t, j) + 1
                            End If
                            If j < b AndAlso t(j).IsWord("AS") Then j += 1
                            If j < b AndAlso (t(j).Kind = TokKind.QuotedId OrElse (t(j).Kind = TokKind.Word AndAlso Not Keywords.Contains(t(j).Text))) Then j += 1
                            sb.Append(" ").Append(Translate(t, i, j).Trim()).Append(" ON true")
                            i = j
                        End If
                        Continue While
                    End If
                    If PgReserved.Contains(k.Text) AndAlso Not (nxt IsNot Nothing AndAlso nxt.Kind = TokKind.LParen) Then
                        Remember(k.Text)
                        sb.Append(" "c).Append(Quote(k.Text))
                    Else
                        If IsNameLike(k) Then Remember(k.Text)
                        If k.Text.StartsWith("#") Then sb.Append(" "c).Append(Quote(k.Text)) Else sb.Append(" "c).Append(k.Text)
                    End If
                Case TokKind.QuotedId
                    Remember(k.Value)
                    If prev IsNot Nothing AndAlso prev.Kind = TokKind.Dot Then sb.Append(Quote(k.Value)) Else sb.Append(" "c).Append(Quote(k.Value))
                Case TokKind.Str
                    sb.Append(" "c).Append(Lit(k.Value))
                Case TokKind.Number
                    ' Hex literals of up to 8 digits become plain integers here, whereas SQL
                    ' Server types every 0x literal as varbinary.
                    If k.Text.StartsWith("0x", StringComparison.OrdinalIgnoreCase) AndAlso k.Text.Length <= 10 AndAlso k.Text.Length > 2 Then
                        ' short binary constants are used as numbers (flags & 0x10)
                        sb.Append(" "c).Append(Convert.ToInt64(k.Text.Substring(2), 16).ToString())
                    ElseIf k.Text.StartsWith("0x", StringComparison.OrdinalIgnoreCase) Then
                        sb.Append(" '\x").Append(k.Text.Substring(2)).Append("'::bytea")
                    Else
                        sb.Append(" "c).Append(k.Text)
                    End If
                Case TokKind.Var
                    sb.Append(" "c).Append(Bind(k.Text))
                Case TokKind.Op
                    Select Case k.Text
                        Case "^" : sb.Append(" #")
                        Case "!<" : sb.Append(" >=")
                        Case "!>" : sb.Append(" <=")
                        Case Else : sb.Append(" "c).Append(k.Text)
                    End Select
                Case TokKind.LParen
                    Dim e = Closing(t, i)
                    ' a table hint after a table name: (NOLOCK)
                    If i + 1 < e AndAlso t(i + 1).Kind = TokKind.Word AndAlso TableHints.Contains(t(i + 1).Text) AndAlso e = i + 2 Then
                        i = e + 1 : Continue While
                    End If
                    sb.Append(" (").Append(Translate(t, i + 1, e)).Append(" )")
                    i = e + 1 : Continue While
                Case TokKind.RParen
                    Throw New TsqlError("Incorrect syntax near ')'.")
                Case TokKind.Comma
                    sb.Append(","c)
                Case TokKind.Semi
                    sb.Append(";"c)
                Case TokKind.Dot
                    sb.Append("."c)
            End Select
            ' names after a dot stick to it
            If k.Kind = TokKind.Dot AndAlso i + 1 < b AndAlso t(i + 1).Kind = TokKind.Word Then
                Remember(t(i + 1).Text)
                sb.Append(If(PgReserved.Contains(t(i + 1).Text), Quote(t(i + 1).Text), t(i + 1).Text))
                i += 2 : Continue While
            End If
            i += 1
        End While
        If limit IsNot Nothing Then sb.Append(" LIMIT ").Append(limit)
        Return sb.ToString().Replace(" .", ".")
    End Function

    Private Shared ReadOnly Keywords As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "SELECT", "FROM", "WHERE", "AND", "OR", "NOT", "IN", "IS", "NULL", "LIKE", "BETWEEN", "EXISTS", "AS", "ON", "JOIN", "INNER",
        "LEFT", "RIGHT", "FULL", "OUTER", "CROSS", "GROUP", "BY", "ORDER", "HAVING", "ASC", "DESC", "UNION", "ALL", "DISTINCT", "CASE",
        "WHEN", "THEN", "ELSE", "END", "INSERT", "INTO", "VALUES", "UPDATE", "SET", "DELETE", "WITH", "OVER", "PARTITION", "DEFAULT",
        "ESCAPE", "EXCEPT", "INTERSECT", "ANY", "SOME", "CREATE", "TABLE", "VIEW", "PRIMARY", "KEY", "CONSTRAINT", "REFERENCES",
        "FOREIGN", "UNIQUE", "CHECK", "INDEX", "ALTER", "ADD", "DROP", "COLUMN", "SCHEMA", "FUNCTION", "PROCEDURE", "RETURNS", "RETURN",
        "BEGIN", "IF", "DECLARE", "EXEC", "EXECUTE", "TOP", "PERCENT", "TIES", "ROWS", "RANGE", "PRECEDING", "FOLLOWING", "UNBOUNDED",
        "CURRENT", "ROW", "FIRST", "NEXT", "OFFSET", "FETCH", "ONLY", "TRUNCATE", "CASCADE", "NO", "ACTION", "OUTPUT", "INSERTED", "DELETED"}

    Private Shared Function IsNameLike(k As Tok) As Boolean
        Return Not Keywords.Contains(k.Text)
    End Function

    ' ---------------- types ----------------

    ''' <summary>Reads a T-SQL type at t[i] (name, optional (n[,m]) ), returns the PostgreSQL type; i moves past it.</summary>
    Public Function ReadType(t As List(Of Tok), ByRef i As Integer, Optional ddl As Boolean = False) As String
        Dim name As String
        If t(i).Kind = TokKind.QuotedId Then name = t(i).Value Else name = t(i).Text
        i += 1
        ' schema-qualified type (sys.int …)
        If i + 1 < t.Count AndAlso t(i).Kind = TokKind.Dot Then
            name = If(t(i + 1).Kind = TokKind.QuotedId, t(i + 1).Value, t(i + 1).Text) : i += 2
        End If
        If name.Equals("double", StringComparison.OrdinalIgnoreCase) AndAlso i < t.Count AndAlso t(i).IsWord("PRECISION") Then i += 1 : name = "float"
        If (name.Equals("char", StringComparison.OrdinalIgnoreCase) OrElse name.Equals("character", StringComparison.OrdinalIgnoreCase)) AndAlso i < t.Count AndAlso t(i).IsWord("VARYING") Then i += 1 : name = "varchar"
        Dim args As New List(Of String)
        If i < t.Count AndAlso t(i).Kind = TokKind.LParen Then
            Dim e = Closing(t, i)
            For Each r In SplitArgs(t, i + 1, e)
                args.Add(String.Join("", t.Skip(r.Item1).Take(r.Item2 - r.Item1).Select(Function(x) x.Text)))
            Next
            i = e + 1
        End If
        Return MapType(name, args, ddl)
    End Function

    Public Shared Function MapType(name As String, args As List(Of String), ddl As Boolean) As String
        Dim a0 = If(args.Count > 0, args(0), Nothing)
        Dim isMax = a0 IsNot Nothing AndAlso a0.Equals("max", StringComparison.OrdinalIgnoreCase)
        Select Case name.ToLowerInvariant()
            Case "int", "integer" : Return "integer"
            Case "bigint" : Return "bigint"
            Case "smallint" : Return "smallint"
            ' Outside DDL, tinyint becomes smallint, which accepts values outside 0 to 255, where
            ' SQL Server raises an overflow error.
            Case "tinyint" : Return If(ddl, "public.tinyint", "smallint")
            Case "bit" : Return "boolean"
            Case "decimal", "numeric", "dec"
                If args.Count = 0 Then Return "numeric(18,0)"
                Return "numeric(" & String.Join(",", args) & ")"
            Case "money" : Return "numeric(19,4)"
            Case "smallmoney" : Return "numeric(10,4)"
            Case "float"
                If a0 IsNot Nothing AndAlso Integer.Parse(a0) <= 24 Then Return "real"
                Return "double precision"
            Case "real" : Return "real"
            ' Both types map to millisecond timestamps. SQL Server rounds datetime to 1/300-second
            ' steps and keeps smalldatetime only to the minute.
            Case "datetime", "smalldatetime" : Return "timestamp(3)"
            Case "datetime2" : Return "timestamp"
            Case "datetimeoffset" : Return "timestamptz"
            Case "date" : Return "date"
            Case "time" : Return "time"
            Case "char", "nchar", "character"
                ' A char without a length becomes variable-width varchar(30) outside DDL, while
                ' SQL Server's CAST to char gives a blank-padded char(30).
                Return If(a0 Is Nothing, If(ddl, "char(1)", "varchar(30)"), "char(" & a0 & ")")
            Case "varchar", "nvarchar", "sysname"
                If name.ToLowerInvariant() = "sysname" Then Return "varchar(128)"
                If a0 Is Nothing Then Return If(ddl, "varchar(1)", "varchar(30)")
                If isMax Then Return "text"
                Return "varchar(" & a0 & ")"
            Case "text", "ntext", "xml", "sql_variant" : Return "text"
            ' timestamp and rowversion become plain bytea with no value generated on write, unlike
            ' SQL Server, which fills and bumps them automatically.
            Case "binary", "varbinary", "image", "timestamp", "rowversion" : Return "bytea"
            Case "uniqueidentifier" : Return "uuid"
        End Select
        Throw New TsqlError("Column, parameter, or variable: cannot find data type " & name & ".", 2715)
    End Function

    ' ---------------- functions ----------------

    Private Function Arg(t As List(Of Tok), r As (Integer, Integer)) As String
        Return Translate(t, r.Item1, r.Item2).Trim()
    End Function

    Private Shared Function DatePart(t As List(Of Tok), r As (Integer, Integer)) As String
        Dim p = t(r.Item1).Value.ToLowerInvariant()
        Select Case p
            Case "year", "yy", "yyyy" : Return "year"
            Case "quarter", "qq", "q" : Return "quarter"
            Case "month", "mm", "m" : Return "month"
            Case "dayofyear", "dy", "y" : Return "doy"
            Case "day", "dd", "d" : Return "day"
            ' PostgreSQL's 'week' is the ISO 8601 week number, while SQL Server counts weeks from
            ' 1 January using the DATEFIRST start day, so results differ near year ends.
            Case "week", "wk", "ww" : Return "week"
            Case "weekday", "dw", "w" : Return "dow"
            Case "hour", "hh" : Return "hour"
            Case "minute", "mi", "n" : Return "minute"
            Case "second", "ss", "s" : Return "second"
            Case "millisecond", "ms" : Return "millisecond"
        End Select
        ' Dateparts such as microsecond, nanosecond, iso_week and tzoffset fail with error 155
        ' here, though SQL Server accepts them.
        Throw New TsqlError("'" & p & "' is not a recognized datepart option.", 155)
    End Function

    Private Shared ReadOnly DateStyles As New Dictionary(Of Integer, String) From {
        {1, "MM/DD/YY"}, {101, "MM/DD/YYYY"}, {2, "YY.MM.DD"}, {102, "YYYY.MM.DD"}, {3, "DD/MM/YY"}, {103, "DD/MM/YYYY"},
        {4, "DD.MM.YY"}, {104, "DD.MM.YYYY"}, {5, "DD-MM-YY"}, {105, "DD-MM-YYYY"}, {8, "HH24:MI:SS"}, {108, "HH24:MI:SS"},
        {10, "MM-DD-YY"}, {110, "MM-DD-YYYY"}, {11, "YY/MM/DD"}, {111, "YYYY/MM/DD"}, {12, "YYMMDD"}, {112, "YYYYMMDD"},
        {14, "HH24:MI:SS:MS"}, {114, "HH24:MI:SS:MS"}, {20, "YYYY-MM-DD HH24:MI:SS"}, {120, "YYYY-MM-DD HH24:MI:SS"},
        {21, "YYYY-MM-DD HH24:MI:SS.MS"}, {121, "YYYY-MM-DD HH24:MI:SS.MS"}, {23, "YYYY-MM-DD"}, {126, "YYYY-MM-DD""T""HH24:MI:SS.MS"}}

    ''' <summary>CAST(x AS type) / CONVERT(type, x, style) in PostgreSQL.</summary>
    Private Function CastTo(x As String, pgType As String, Optional style As Integer = -1) As String
        Dim isString = pgType = "text" OrElse pgType.StartsWith("varchar") OrElse pgType.StartsWith("char")
        ' Styles not in DateStyles, including the default 0 and 100, fall through to a plain cast.
        ' That gives PostgreSQL's text form instead of SQL Server's "mon dd yyyy hh:miAM".
        If isString AndAlso style >= 0 AndAlso DateStyles.ContainsKey(style) Then
            Dim s = "to_char(CAST(" & x & " AS timestamp), '" & DateStyles(style) & "')"
            Dim m = RegularExpressions.Regex.Match(pgType, "\((\d+)\)")
            If m.Success Then s = "left(" & s & ", " & m.Groups(1).Value & ")"
            Return s
        End If
        If pgType.StartsWith("timestamp") AndAlso style >= 0 Then
            Return "CAST(regexp_replace(CAST(" & x & " AS text), '^(\d{4})[./](\d{1,2})[./](\d{1,2})', '\1-\2-\3') AS " & pgType & ")"
        End If
        ' Going through text means a bit value like 2 fails to convert, whereas SQL Server turns
        ' any nonzero number into 1.
        If pgType = "boolean" Then Return "CAST(CAST(" & x & " AS text) AS boolean)"
        ' SQL Server truncates towards zero where PostgreSQL rounds
        If pgType = "integer" OrElse pgType = "bigint" OrElse pgType = "smallint" OrElse pgType = "public.tinyint" Then Return "CAST(public.tsql_trunc(" & x & ") AS " & pgType & ")"
        Return "CAST(" & x & " AS " & pgType & ")"
    End Function

    Private Function TranslateFunction(u As String, t As List(Of Tok), a As Integer, b As Integer) As String
        Dim args = SplitArgs(t, a, b)
        Dim A0 = Function() Arg(t, args(0))
        Dim A1 = Function() Arg(t, args(1))
        Dim A2 = Function() Arg(t, args(2))
        Select Case u
            Case "ISNULL" : Return "public.tsql_isnull(" & A0() & ", " & A1() & ")"
            ' LOCALTIMESTAMP stays fixed for the whole PostgreSQL transaction, while SQL Server
            ' evaluates GETDATE for each statement.
            Case "GETDATE", "SYSDATETIME", "CURRENT_TIMESTAMP" : Return "LOCALTIMESTAMP"
            Case "GETUTCDATE", "SYSUTCDATETIME" : Return "(now() AT TIME ZONE 'UTC')"
            Case "LEN" : Return "length(rtrim(CAST(" & A0() & " AS text)))"
            ' octet_length counts UTF-8 bytes, so DATALENGTH(N'abc') gives 3 here against SQL
            ' Server's 6 for UTF-16 nvarchar.
            Case "DATALENGTH" : Return "octet_length(" & A0() & ")"
            Case "SUBSTRING" : Return "substring(CAST(" & A0() & " AS text), " & A1() & ", " & A2() & ")"
            Case "CHARINDEX"
                If args.Count = 3 Then
                    ' strpos is case-sensitive, while CHARINDEX under SQL Server's default
                    ' case-insensitive collation finds 'A' in 'abc'.
                    Dim s = "strpos(substr(" & A1() & ", " & A2() & "), " & A0() & ")"
                    Return "(CASE WHEN " & s & " > 0 THEN " & s & " + (" & A2() & ") - 1 ELSE 0 END)"
                End If
                Return "strpos(" & A1() & ", " & A0() & ")"
            Case "REPLICATE" : Return "repeat(" & A0() & ", " & A1() & ")"
            Case "SPACE" : Return "repeat(' ', " & A0() & ")"
            Case "CHAR", "NCHAR" : If args.Count = 1 Then Return "chr(" & A0() & ")"
            Case "UNICODE" : Return "ascii(" & A0() & ")"
            ' STR ignores its length and decimal arguments and gives plain text. SQL Server rounds
            ' and right-justifies to 10 characters by default.
            Case "STR" : Return "CAST(" & A0() & " AS text)"
            Case "NEWID" : Return "gen_random_uuid()"
            Case "SCOPE_IDENTITY" : Return "public.scope_identity()"
            ' The table argument is ignored and the session's scope identity is returned. SQL
            ' Server gives the last identity generated for that table in any session.
            Case "IDENT_CURRENT" : Return "public.scope_identity()"
            Case "OBJECT_ID"
                If t(args(0).Item1).Kind <> TokKind.Str Then Return Nothing
                Dim parts = t(args(0).Item1).Value.Split("."c).Select(Function(x) x.Trim("["c, "]"c, """"c).ToLowerInvariant()).ToList()
                If parts.Count = 1 Then parts.Insert(0, "dbo")
                While parts.Count > 2 : parts.RemoveAt(0) : End While
                Dim rel = Lit(String.Join(".", parts.Select(Function(x) """" & x.Replace("""", """""") & """")))
                Return "COALESCE(CAST(CAST(to_regclass(" & rel & ") AS oid) AS integer), (SELECT 1 FROM public.__procs WHERE name = " & Lit(String.Join(".", parts)) & "))"
            Case "DB_NAME" : Return "current_database()"
            ' A fixed 'dbo' is returned and any argument is ignored, where SQL Server returns the
            ' real user or login name.
            Case "USER_NAME", "SUSER_SNAME", "SUSER_NAME", "CURRENT_USER" : Return "'dbo'"
            ' An empty string comes back, while SQL Server reports the client's workstation or
            ' application name.
            Case "HOST_NAME", "APP_NAME" : Return "''"
            Case "COUNT" : Return "CAST(count(" & Translate(t, a, b) & ") AS integer)"
            Case "COUNT_BIG" : Return "count(" & Translate(t, a, b) & ")"
            Case "ROUND"
                ' Any third argument truncates here. SQL Server truncates only when that argument
                ' is nonzero, so ROUND(x, n, 0) still rounds there.
                If args.Count = 3 Then Return "trunc(CAST(" & A0() & " AS numeric), " & A1() & ")"
                If args.Count = 2 Then Return "round(CAST(" & A0() & " AS numeric), " & A1() & ")"
            Case "IIF" : Return "(CASE WHEN " & A0() & " THEN " & A1() & " ELSE " & A2() & " END)"
            ' Only plain decimals match, so '1e5' or '$' give 0 here, whereas SQL Server's
            ' ISNUMERIC returns 1 for exponents and currency symbols.
            Case "ISNUMERIC" : Return "(CASE WHEN CAST(" & A0() & " AS text) ~ '^\s*[-+]?([0-9]+\.?[0-9]*|\.[0-9]+)\s*$' THEN 1 ELSE 0 END)"
            Case "YEAR", "MONTH", "DAY" : Return "CAST(date_part('" & u.ToLowerInvariant() & "', CAST(" & A0() & " AS timestamp)) AS integer)"
            Case "DATEPART"
                Dim p = DatePart(t, args(0))
                Dim e = "CAST(date_part('" & If(p = "millisecond", "milliseconds", p) & "', CAST(" & A1() & " AS timestamp)) AS integer)"
                ' Adding 1 makes Sunday 1, which matches SQL Server only under DATEFIRST 7; SET
                ' DATEFIRST has no effect here.
                If p = "dow" Then e = "(" & e & " + 1)"
                If p = "millisecond" Then e = "(" & e & " % 1000)"
                Return e
            Case "DATENAME"
                Dim p = DatePart(t, args(0))
                If p = "month" Then Return "trim(to_char(CAST(" & A1() & " AS timestamp), 'Month'))"
                If p = "dow" Then Return "trim(to_char(CAST(" & A1() & " AS timestamp), 'Day'))"
                Return "CAST(date_part('" & p & "', CAST(" & A1() & " AS timestamp)) AS text)"
            Case "DATEADD"
                Dim p = DatePart(t, args(0))
                Dim iv = If(p = "doy" OrElse p = "dow", "1 day", If(p = "quarter", "3 months", "1 " & p))
                ' A fractional count scales the interval here, while SQL Server's DATEADD
                ' truncates the number first, so 1.5 days adds 1 day there.
                Return "(CAST(" & A2() & " AS timestamp) + (" & A1() & ") * INTERVAL '" & iv & "')"
            Case "DATEDIFF"
                Dim p = DatePart(t, args(0))
                Dim x = "CAST(" & A1() & " AS timestamp)", y = "CAST(" & A2() & " AS timestamp)"
                Select Case p
                    Case "year" : Return "CAST(date_part('year', " & y & ") - date_part('year', " & x & ") AS integer)"
                    Case "quarter" : Return "CAST((date_part('year', " & y & ") - date_part('year', " & x & ")) * 4 + date_part('quarter', " & y & ") - date_part('quarter', " & x & ") AS integer)"
                    Case "month" : Return "CAST((date_part('year', " & y & ") - date_part('year', " & x & ")) * 12 + date_part('month', " & y & ") - date_part('month', " & x & ") AS integer)"
                    Case "day", "doy", "dow" : Return "(CAST(" & y & " AS date) - CAST(" & x & " AS date))"
                    Case "week" : Return "CAST(floor(((CAST(" & y & " AS date) - CAST(date_part('dow', " & y & ") AS integer)) - (CAST(" & x & " AS date) - CAST(date_part('dow', " & x & ") AS integer))) / 7.0) AS integer)"
                    Case "hour", "minute", "second"
                        Dim div = If(p = "hour", "3600", If(p = "minute", "60", "1"))
                        Return "CAST(floor(extract(epoch FROM (date_trunc('" & p & "', " & y & ") - date_trunc('" & p & "', " & x & "))) / " & div & ") AS integer)"
                    Case "millisecond" : Return "CAST(floor(extract(epoch FROM (" & y & " - " & x & ")) * 1000) AS integer)"
                End Select
            ' TRY_CAST and TRY_CONVERT are translated as the plain casts, so a bad value raises an
            ' error instead of giving NULL as in SQL Server.
            Case "CAST", "TRY_CAST"
                ' x AS type
                Dim asAt = -1, d = 0
                For j = a To b - 1
                    If t(j).Kind = TokKind.LParen Then d += 1
                    If t(j).Kind = TokKind.RParen Then d -= 1
                    If d = 0 AndAlso t(j).IsWord("AS") Then asAt = j
                Next
                If asAt < 0 Then Return Nothing
                Dim ti = asAt + 1
                Dim ty = ReadType(t, ti, Ddl)
                Return CastTo(Translate(t, a, asAt).Trim(), ty)
            Case "CONVERT", "TRY_CONVERT"
                Dim ti = args(0).Item1
                Dim ty = ReadType(t, ti, Ddl)
                Dim style = -1
                If args.Count = 3 Then Integer.TryParse(t(args(2).Item1).Text, style)
                Return CastTo(A1(), ty, style)
        End Select
        Return Nothing
    End Function
End Class
