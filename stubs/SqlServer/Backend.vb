' Stand-in for Microsoft SQL Server (part of stubs/SqlServer): the PostgreSQL side, reached through Npgsql.
' One SQL Server database is one PostgreSQL database, created (with the helpers below) on first use.
Imports Npgsql

''' <summary>What the stand-in knows of one database, shared by its sessions.</summary>
Public Class DbMeta
    Public TinyCols As New HashSet(Of String)                  ' "tableoid:attnum" of tinyint columns
    Public Names As New Dictionary(Of String, String)          ' lower-case name → spelling in the DDL
    Public Procs As New Dictionary(Of String, String)          ' "schema.name" (lower) → CREATE PROCEDURE text
    Public Loaded As Boolean

    ''' <summary>Reads the catalogue anew; the collections are swapped whole, so sessions reading them meanwhile see old or new, never half.</summary>
    Public Sub Load(conn As NpgsqlConnection)
        Dim tiny As New HashSet(Of String)
        Dim nm As New Dictionary(Of String, String)
        Dim pr As New Dictionary(Of String, String)
        Using cmd As New NpgsqlCommand("SELECT a.attrelid, a.attnum FROM pg_attribute a JOIN pg_type t ON t.oid = a.atttypid JOIN pg_namespace n ON n.oid = t.typnamespace WHERE t.typname = 'tinyint' AND n.nspname = 'public'", conn)
            Using r = cmd.ExecuteReader()
                While r.Read() : tiny.Add(CUInt(r.GetValue(0)).ToString() & ":" & r.GetInt16(1).ToString()) : End While
            End Using
        End Using
        Using cmd As New NpgsqlCommand("SELECT lower_name, name FROM public.__names", conn)
            Using r = cmd.ExecuteReader()
                While r.Read() : nm(r.GetString(0)) = r.GetString(1) : End While
            End Using
        End Using
        Using cmd As New NpgsqlCommand("SELECT name, source FROM public.__procs", conn)
            Using r = cmd.ExecuteReader()
                While r.Read() : pr(r.GetString(0)) = r.GetString(1) : End While
            End Using
        End Using
        TinyCols = tiny : Names = nm : Procs = pr
        Loaded = True
    End Sub
End Class

Public Class ResultColumn
    Public Name As String
    Public Type As TdsType
End Class

Public Class ResultSet
    Public Columns As New List(Of ResultColumn)
    Public Rows As New List(Of Object())
End Class

Public Class ExecResult
    Public Sets As New List(Of ResultSet)
    Public Affected As Integer = -1
End Class

Public Class Backend
    Public Shared PgConnection As String = "Host=127.0.0.1;Port=5433;Username=postgres"
    Private Shared ReadOnly Metas As New Dictionary(Of String, DbMeta)
    Private Shared ReadOnly CreateLock As New Object()

    Public Conn As NpgsqlConnection
    Public Tx As NpgsqlTransaction
    Public Database As String
    Public Meta As DbMeta

    ''' <summary>The helpers every database gets: schema dbo, T-SQL's tinyint, SCOPE_IDENTITY, string +, bit = int …</summary>
    Public Const Prelude As String = "
CREATE SCHEMA IF NOT EXISTS dbo;
CREATE TABLE public.__names (lower_name text PRIMARY KEY, name text NOT NULL);
CREATE TABLE public.__procs (name text PRIMARY KEY, source text NOT NULL);
CREATE TABLE public.__schema (hash text);
CREATE DOMAIN public.tinyint AS smallint CHECK (VALUE BETWEEN 0 AND 255);
CREATE FUNCTION public.scope_identity() RETURNS numeric LANGUAGE plpgsql VOLATILE AS $$BEGIN RETURN lastval(); EXCEPTION WHEN others THEN RETURN NULL; END$$;
CREATE OPERATOR public.+ (LEFTARG = text, RIGHTARG = text, FUNCTION = textcat);
CREATE FUNCTION public.ts_plus_days(timestamp, numeric) RETURNS timestamp LANGUAGE sql IMMUTABLE AS 'SELECT $1 + $2 * INTERVAL ''1 day''';
CREATE FUNCTION public.ts_minus_days(timestamp, numeric) RETURNS timestamp LANGUAGE sql IMMUTABLE AS 'SELECT $1 - $2 * INTERVAL ''1 day''';
CREATE OPERATOR public.+ (LEFTARG = timestamp, RIGHTARG = numeric, FUNCTION = public.ts_plus_days);
CREATE OPERATOR public.- (LEFTARG = timestamp, RIGHTARG = numeric, FUNCTION = public.ts_minus_days);
CREATE FUNCTION public.bool_eq_int(boolean, integer) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT $1 = ($2 <> 0)';
CREATE FUNCTION public.bool_ne_int(boolean, integer) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT $1 <> ($2 <> 0)';
CREATE FUNCTION public.int_eq_bool(integer, boolean) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT ($1 <> 0) = $2';
CREATE FUNCTION public.int_ne_bool(integer, boolean) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT ($1 <> 0) <> $2';
CREATE OPERATOR public.= (LEFTARG = boolean, RIGHTARG = integer, FUNCTION = public.bool_eq_int);
CREATE OPERATOR public.<> (LEFTARG = boolean, RIGHTARG = integer, FUNCTION = public.bool_ne_int);
CREATE OPERATOR public.= (LEFTARG = integer, RIGHTARG = boolean, FUNCTION = public.int_eq_bool);
CREATE OPERATOR public.<> (LEFTARG = integer, RIGHTARG = boolean, FUNCTION = public.int_ne_bool);
CREATE AGGREGATE public.sum(integer) (SFUNC = int4pl, STYPE = integer);
CREATE FUNCTION public.sum_int2(integer, smallint) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT CASE WHEN $2 IS NULL THEN $1 ELSE COALESCE($1, 0) + $2 END';
CREATE AGGREGATE public.sum(smallint) (SFUNC = public.sum_int2, STYPE = integer);
CREATE AGGREGATE public.max(boolean) (SFUNC = boolor_statefunc, STYPE = boolean);
CREATE AGGREGATE public.min(boolean) (SFUNC = booland_statefunc, STYPE = boolean);
CREATE FUNCTION public.tsql_trunc(integer) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT $1';
CREATE FUNCTION public.tsql_trunc(bigint) RETURNS bigint LANGUAGE sql IMMUTABLE AS 'SELECT $1';
CREATE FUNCTION public.tsql_trunc(smallint) RETURNS smallint LANGUAGE sql IMMUTABLE AS 'SELECT $1';
CREATE FUNCTION public.tsql_trunc(numeric) RETURNS numeric LANGUAGE sql IMMUTABLE AS 'SELECT trunc($1)';
CREATE FUNCTION public.tsql_trunc(double precision) RETURNS double precision LANGUAGE sql IMMUTABLE AS 'SELECT trunc($1)';
CREATE FUNCTION public.tsql_trunc(real) RETURNS double precision LANGUAGE sql IMMUTABLE AS 'SELECT trunc($1)';
CREATE FUNCTION public.tsql_trunc(boolean) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT CASE WHEN $1 THEN 1 ELSE 0 END';
CREATE FUNCTION public.tsql_trunc(text) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT trim($1)';
CREATE FUNCTION public.tsql_isnull(anycompatible, anycompatible) RETURNS anycompatible LANGUAGE sql IMMUTABLE AS 'SELECT COALESCE($1, $2)';
CREATE FUNCTION public.tsql_isnull(text, text) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT COALESCE($1, $2)';
CREATE FUNCTION public.tsql_isnull(boolean, integer) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT COALESCE($1, $2 <> 0)';
UPDATE pg_cast SET castcontext = 'a' WHERE castsource = 'integer'::regtype AND casttarget = 'boolean'::regtype;
"

    Public Shared Function PgName(db As String) As String
        Return db.ToLowerInvariant()
    End Function

    Private Shared Function ConnString(pgDb As String) As String
        Dim b As New NpgsqlConnectionStringBuilder(PgConnection)
        b.Database = pgDb
        b.SearchPath = "dbo,public,pg_catalog"
        b.IncludeErrorDetail = True
        b.Enlist = False
        b.Pooling = False      ' SqlClient pools on its side; a database rebuilt by the loader leaves no stale connections here
        Return b.ConnectionString
    End Function

    ''' <summary>Creates the PostgreSQL database of a SQL Server database the first time it is named.</summary>
    Public Shared Sub EnsureDatabase(db As String)
        Dim name = PgName(db)
        SyncLock CreateLock
            Using c As New NpgsqlConnection(ConnString("postgres"))
                c.Open()
                Using cmd As New NpgsqlCommand("SELECT 1 FROM pg_database WHERE datname = $1", c)
                    cmd.Parameters.Add(New NpgsqlParameter With {.Value = name})
                    If cmd.ExecuteScalar() IsNot Nothing Then Return
                End Using
                Using cmd As New NpgsqlCommand("CREATE DATABASE """ & name.Replace("""", """""") & """ ENCODING 'UTF8' TEMPLATE template0", c)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            Try
                Using c As New NpgsqlConnection(ConnString(name))
                    c.Open()
                    Using cmd As New NpgsqlCommand(Prelude, c)
                        cmd.ExecuteNonQuery()
                    End Using
                End Using
            Catch
                DropDatabase(db)
                Throw
            End Try
        End SyncLock
    End Sub

    Public Shared Sub DropDatabase(db As String)
        SyncLock CreateLock
            NpgsqlConnection.ClearAllPools()
            Using c As New NpgsqlConnection(ConnString("postgres"))
                c.Open()
                Using cmd As New NpgsqlCommand("DROP DATABASE IF EXISTS """ & PgName(db).Replace("""", """""") & """ WITH (FORCE)", c)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            SyncLock Metas
                Metas.Remove(PgName(db))
            End SyncLock
        End SyncLock
    End Sub

    Public Sub Open(db As String)
        EnsureDatabase(db)
        Dim c As New NpgsqlConnection(ConnString(PgName(db)))
        c.Open()
        If Conn IsNot Nothing Then
            If Tx IsNot Nothing Then Tx.Rollback() : Tx = Nothing
            Conn.Dispose()
        End If
        Conn = c
        Database = db
        SyncLock Metas
            If Not Metas.TryGetValue(PgName(db), Meta) Then Meta = New DbMeta() : Metas(PgName(db)) = Meta
        End SyncLock
        Meta.Load(Conn)        ' the loader may have rebuilt the database since
    End Sub

    Public Sub Close()
        If Conn IsNot Nothing Then Conn.Dispose() : Conn = Nothing
    End Sub

    ' ---------------- transactions ----------------
    Public ReadOnly Property InTransaction As Boolean
        Get
            Return Tx IsNot Nothing
        End Get
    End Property
    Public Sub Begin()
        If Tx Is Nothing Then Tx = Conn.BeginTransaction()
    End Sub
    Public Sub Commit()
        If Tx IsNot Nothing Then Tx.Commit() : Tx = Nothing
    End Sub
    Public Sub Rollback()
        If Tx IsNot Nothing Then Tx.Rollback() : Tx = Nothing
    End Sub

    Private Sub Plain(sql As String)
        Using cmd As New NpgsqlCommand(sql, Conn, Tx)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' ---------------- statements ----------------

    ''' <summary>Runs one PostgreSQL statement; inside a transaction a failing statement leaves the transaction usable (as in SQL Server).</summary>
    Public Function Exec(sql As String, params As List(Of NpgsqlParameter), names As Dictionary(Of String, String)) As ExecResult
        If Tx Is Nothing Then Return Run(sql, params, names)
        ' Unlike SQL Server, which rolls the whole transaction back on some errors (a deadlock
        ' victim, for one), here any PostgresException from the statement is undone alone, back to
        ' its savepoint, and the transaction carries on.
        Plain("SAVEPOINT tds_stmt")
        Try
            Dim r = Run(sql, params, names)
            Plain("RELEASE SAVEPOINT tds_stmt")
            Return r
        Catch ex As PostgresException
            Plain("ROLLBACK TO SAVEPOINT tds_stmt")
            Throw
        End Try
    End Function

    Private Function Run(sql As String, params As List(Of NpgsqlParameter), names As Dictionary(Of String, String)) As ExecResult
        Dim res As New ExecResult()
        Using cmd As New NpgsqlCommand(sql, Conn, Tx)
            If params IsNot Nothing Then
                For Each p In params : cmd.Parameters.Add(p) : Next
            End If
            Using r = cmd.ExecuteReader()
                Do
                    If r.FieldCount > 0 Then res.Sets.Add(ReadSet(r, names))
                Loop While r.NextResult()
                res.Affected = r.RecordsAffected
            End Using
        End Using
        Return res
    End Function

    Private Function ReadSet(r As NpgsqlDataReader, names As Dictionary(Of String, String)) As ResultSet
        Dim rs As New ResultSet()
        Dim n = r.FieldCount
        Dim schema = r.GetColumnSchema()
        While r.Read()
            Dim row(n - 1) As Object
            For i = 0 To n - 1
                Try
                    row(i) = r.GetValue(i)
                Catch ex As InvalidCastException
                    row(i) = r.GetFieldValue(Of String)(i)
                Catch ex As OverflowException
                    row(i) = r.GetFieldValue(Of String)(i)
                End Try
            Next
            rs.Rows.Add(row)
        End While
        For i = 0 To n - 1
            Dim col = schema(i)
            Dim name = r.GetName(i)
            Dim spelled As String = Nothing
            If names IsNot Nothing AndAlso names.TryGetValue(name, spelled) Then
                name = spelled
            ElseIf Meta.Names.TryGetValue(name, spelled) Then
                name = spelled
            End If
            If name = "?column?" Then name = ""
            Dim tiny = col.ColumnAttributeNumber.HasValue AndAlso col.TableOID <> 0 AndAlso
                Meta.TinyCols.Contains(col.TableOID.ToString() & ":" & col.ColumnAttributeNumber.Value.ToString())
            rs.Columns.Add(New ResultColumn With {.Name = name, .Type = TypeOf_(r.GetDataTypeName(i), col, rs.Rows, i, tiny)})
        Next
        Return rs
    End Function

    ''' <summary>The SQL Server type a PostgreSQL result column is sent as.</summary>
    Private Shared Function TypeOf_(pgType As String, col As Schema.NpgsqlDbColumn, rows As List(Of Object()), i As Integer, tiny As Boolean) As TdsType
        Dim baseType = pgType
        Dim p = baseType.IndexOf("("c)
        If p > 0 Then baseType = baseType.Substring(0, p).Trim()
        Select Case baseType
            Case "integer" : Return New TdsType(TdsType.INTN, 4)
            Case "bigint" : Return New TdsType(TdsType.INTN, 8)
            Case "smallint" : Return New TdsType(TdsType.INTN, If(tiny, 1, 2))
            Case "boolean" : Return New TdsType(TdsType.BITN, 1)
            Case "real" : Return New TdsType(TdsType.FLTN, 4)
            Case "double precision" : Return New TdsType(TdsType.FLTN, 8)
            Case "money" : Return New TdsType(TdsType.MONEYN, 8)
            Case "numeric"
                Dim prec = If(col.NumericPrecision, 0)
                Dim scale = If(col.NumericScale, -1)
                ' A numeric column with no declared precision is sent as decimal(38, s), where s
                ' is the largest scale among the values read, capped at 10. SQL Server instead
                ' reports the column's own declared precision and scale. Example: values 1.5 and
                ' 2.125 give decimal(38, 3).
                If prec <= 0 OrElse prec > 38 Then
                    scale = 0
                    For Each row In rows
                        If TypeOf row(i) Is Decimal Then scale = Math.Max(scale, (Decimal.GetBits(DirectCast(row(i), Decimal))(3) >> 16) And &HFF)
                    Next
                    prec = 38 : scale = Math.Min(scale, 10)
                End If
                Return New TdsType(TdsType.DECIMALN, 17, CByte(prec), CByte(Math.Max(0, scale)))
            ' Both PostgreSQL timestamp kinds are reported as the 8-byte datetime type, so a SQL
            ' Server datetime2 or datetimeoffset column cannot be told apart from datetime here.
            Case "timestamp without time zone", "timestamp with time zone", "timestamp", "timestamptz"
                Return New TdsType(TdsType.DATETIMN, 8)
            Case "date" : Return New TdsType(TdsType.DATEN, 3)
            Case "time without time zone", "time" : Return New TdsType(TdsType.TIMEN, 5, 0, 7)
            Case "uuid" : Return New TdsType(TdsType.GUIDTYPE, 16)
            Case "bytea"
                Dim big = rows.Any(Function(row) TypeOf row(i) Is Byte() AndAlso DirectCast(row(i), Byte()).Length > 8000)
                Return New TdsType(TdsType.BIGVARBIN, If(big, &HFFFF, 8000))
        End Select
        ' Every column of a type not listed above, text included, is sent as NVARCHAR with its
        ' values turned to text. SQL Server would report varchar, char or xml with their declared
        ' lengths; here only nvarchar of 8000 bytes, or the large form when a value exceeds 4000
        ' characters, reaches the client.
        For Each row In rows
            If row(i) IsNot Nothing AndAlso Not TypeOf row(i) Is DBNull AndAlso Not TypeOf row(i) Is String Then row(i) = TdsType.AsText(row(i))
        Next
        Dim long_ = rows.Any(Function(row) TypeOf row(i) Is String AndAlso DirectCast(row(i), String).Length > 4000)
        Return New TdsType(TdsType.NVARCHAR, If(long_, &HFFFF, 8000))
    End Function

    ''' <summary>A parameter for a value of the given PostgreSQL type ("unknown" lets PostgreSQL take the type from the context, as SQL Server converts strings).</summary>
    Public Shared Function Param(pgType As String, v As Object) As NpgsqlParameter
        Dim p As New NpgsqlParameter()
        Dim baseType = pgType
        Dim k = baseType.IndexOf("("c)
        If k > 0 Then baseType = baseType.Substring(0, k)
        If baseType = "public.tinyint" Then baseType = "smallint"
        If v Is Nothing OrElse TypeOf v Is DBNull Then
            p.Value = DBNull.Value
            p.NpgsqlDbType = If(DbTypes.ContainsKey(baseType), DbTypes(baseType), NpgsqlTypes.NpgsqlDbType.Unknown)
            Return p
        End If
        Select Case baseType
            Case "integer" : p.Value = Convert.ToInt32(v)
            Case "bigint" : p.Value = Convert.ToInt64(v)
            Case "smallint" : p.Value = Convert.ToInt16(v)
            Case "boolean" : p.Value = TdsType.AsBool(v)
            Case "numeric" : p.Value = Convert.ToDecimal(v, Globalization.CultureInfo.InvariantCulture)
            Case "real" : p.Value = Convert.ToSingle(v, Globalization.CultureInfo.InvariantCulture)
            Case "double precision" : p.Value = Convert.ToDouble(v, Globalization.CultureInfo.InvariantCulture)
            Case "timestamp", "date"
                p.Value = DateTime.SpecifyKind(TdsType.AsDate(v), DateTimeKind.Unspecified)
            Case "timestamptz" : p.Value = DateTime.SpecifyKind(TdsType.AsDate(v), DateTimeKind.Utc)
            Case "time" : p.Value = If(TypeOf v Is TimeSpan, v, TdsType.AsDate(v).TimeOfDay)
            Case "uuid" : p.Value = If(TypeOf v Is Guid, v, New Guid(v.ToString()))
            ' A bytea parameter given something other than bytes stores the UTF-8 bytes of its
            ' text, whereas SQL Server turning an nvarchar string into varbinary gives its UTF-16
            ' bytes.
            Case "bytea" : p.Value = If(TypeOf v Is Byte(), v, Encoding.UTF8.GetBytes(v.ToString()))
            Case Else
                p.Value = TdsType.AsText(v)
                p.NpgsqlDbType = NpgsqlTypes.NpgsqlDbType.Unknown
                Return p
        End Select
        p.NpgsqlDbType = DbTypes(baseType)
        Return p
    End Function

    Private Shared ReadOnly DbTypes As New Dictionary(Of String, NpgsqlTypes.NpgsqlDbType) From {
        {"integer", NpgsqlTypes.NpgsqlDbType.Integer}, {"bigint", NpgsqlTypes.NpgsqlDbType.Bigint}, {"smallint", NpgsqlTypes.NpgsqlDbType.Smallint},
        {"boolean", NpgsqlTypes.NpgsqlDbType.Boolean}, {"numeric", NpgsqlTypes.NpgsqlDbType.Numeric}, {"real", NpgsqlTypes.NpgsqlDbType.Real},
        {"double precision", NpgsqlTypes.NpgsqlDbType.Double}, {"timestamp", NpgsqlTypes.NpgsqlDbType.Timestamp}, {"date", NpgsqlTypes.NpgsqlDbType.Date},
        {"timestamptz", NpgsqlTypes.NpgsqlDbType.TimestampTz}, {"time", NpgsqlTypes.NpgsqlDbType.Time}, {"uuid", NpgsqlTypes.NpgsqlDbType.Uuid},
        {"bytea", NpgsqlTypes.NpgsqlDbType.Bytea}}
End Class
