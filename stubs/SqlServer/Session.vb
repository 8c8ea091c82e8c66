' Stand-in for Microsoft SQL Server (part of stubs/SqlServer): one client connection — PRELOGIN, LOGIN7,
' SQL batches, RPCs, transaction-manager requests and attention, answered in TDS 7.3 as SQL Server 2008 R2 would.
Imports System.Net.Sockets
Imports Npgsql

''' <summary>The tokens of one answer.</summary>
Public Class Response
    ''' <summary>
    ''' Serves one client connection. Run reads each TDS message and dispatches it by type. The
    ''' handlers write their reply tokens into a Response, and Finish sets DONE_MORE on every DONE
    ''' but the last before the reply is sent as one message. Transaction state lives in Session and
    ''' is shared with each ExecContext it creates.
    ''' </summary>
    Public ReadOnly W As New TdsWriter()
    Private ReadOnly _doneAt As New List(Of Long)
    Public Const DONE_MORE = &H1, DONE_ERROR = &H2, DONE_COUNT = &H10, DONE_ATTN = &H20
    Public Const CMD_SELECT = &HC1, CMD_INSERT = &HC3, CMD_DELETE = &HC4, CMD_UPDATE = &HC5

    Public Sub Done(token As Byte, status As Integer, curCmd As Integer, count As Long)
        W.U8(token)
        _doneAt.Add(W.Position)
        W.U16(status) : W.U16(curCmd) : W.I64(count)
    End Sub

    ''' <summary>Marks every DONE but the last as followed by more; adds a final DONE when none ends the answer.</summary>
    Public Function Finish(finalToken As Byte) As Byte()
        If _doneAt.Count = 0 OrElse W.Position <> _doneAt(_doneAt.Count - 1) + 12 Then Done(finalToken, 0, 0, 0)
        Dim b = W.ToArray()
        For j = 0 To _doneAt.Count - 2
            b(CInt(_doneAt(j))) = CByte(b(CInt(_doneAt(j))) Or DONE_MORE)
        Next
        Return b
    End Function

    Public Sub EnvChange(type As Integer, newValue As String, oldValue As String)
        Dim body As New TdsWriter()
        body.U8(type) : body.BVarchar(newValue) : body.BVarchar(oldValue)
        Dim b = body.ToArray()
        W.U8(&HE3) : W.U16(b.Length) : W.Bytes(b)
    End Sub

    Public Sub EnvChangeBytes(type As Integer, newValue As Byte(), oldValue As Byte())
        W.U8(&HE3) : W.U16(3 + newValue.Length + oldValue.Length)
        W.U8(type) : W.U8(newValue.Length) : W.Bytes(newValue) : W.U8(oldValue.Length) : W.Bytes(oldValue)
    End Sub

    Public Sub Message(token As Byte, number As Integer, cls As Integer, text As String, Optional proc As String = "")
        Dim body As New TdsWriter()
        body.I32(number) : body.U8(1) : body.U8(cls)
        body.UsVarchar(text) : body.BVarchar("TELRAREL-SQL") : body.BVarchar(proc) : body.I32(1)
        Dim b = body.ToArray()
        W.U8(token) : W.U16(b.Length) : W.Bytes(b)
    End Sub

    Public Sub [Error](number As Integer, text As String)
        Message(&HAA, number, 16, text)
    End Sub

    Public Sub ResultSet(rs As ResultSet)
        W.U8(&H81) : W.U16(rs.Columns.Count)
        For Each c In rs.Columns
            W.I32(0)         ' user type
            ' Every column is described as nullable and updatable with user type 0, unlike SQL
            ' Server, which reports each column's real flags.
            W.U16(&H9)       ' nullable, read/write
            c.Type.WriteInfo(W)
            W.BVarchar(c.Name)
        Next
        For Each row In rs.Rows
            W.U8(&HD1)
            For i = 0 To rs.Columns.Count - 1
                rs.Columns(i).Type.WriteValue(W, row(i))
            Next
        Next
    End Sub

    Public Sub ReturnStatus(v As Integer)
        W.U8(&H79) : W.I32(v)
    End Sub

    Public Sub ReturnValue(ordinal As Integer, name As String, type As TdsType, v As Object)
        W.U8(&HAC) : W.U16(ordinal) : W.BVarchar(name) : W.U8(1) : W.I32(0) : W.U16(&H9)
        type.WriteInfo(W)
        type.WriteValue(W, v)
    End Sub
End Class

Public Class Session
    Private ReadOnly _client As TcpClient
    Private ReadOnly _io As TdsPackets
    Public ReadOnly Db As New Backend()
    Public NoCount As Boolean
    Private _txId As Long
    Private Shared _nextTx As Long = 1
    Private Shared _nextSpid As Integer = 51

    Public Sub New(client As TcpClient)
        _client = client
        If client IsNot Nothing Then _io = New TdsPackets(client.GetStream())
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte, status As Byte
                Dim msg = _io.ReadMessage(type, status)
                If msg Is Nothing Then Exit Do
                ' Both reset flags roll back the open transaction, whereas SQL Server keeps it
                ' when only the skip-transaction flag 0x10 is set.
                If (status And &H18) <> 0 Then ResetConnection()
                Select Case type
                    Case &H12 : PreLogin(msg)
                    Case &H10 : Login(msg)
                    Case &H1 : Send(SqlBatch(msg))
                    Case &H3 : Send(Rpc(msg))
                    Case &HE : Send(TransactionRequest(msg))
                    ' Requests run to completion before the next message is read, so an attention
                    ' cancels nothing and is only acknowledged.
                    Case &H6
                        Dim r As New Response()
                        r.Done(&HFD, Response.DONE_ATTN, 0, 0)
                        Send(r.Finish(&HFD))
                    Case Else
                        Dim r As New Response()
                        r.Error(4014, "Unsupported TDS packet type " & type)
                        Send(r.Finish(&HFD))
                End Select
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As Exception
            Console.Error.WriteLine("session: " & ex.ToString())
        Finally
            Try
                Db.Rollback()
            Catch
            End Try
            Db.Close()
            _client.Close()
        End Try
    End Sub

    Private Sub Send(payload As Byte())
        _io.WriteMessage(&H4, payload)
    End Sub

    Private Sub ResetConnection()
        Try
            Db.Rollback()
        Catch
        End Try
        _txId = 0
        TranCount = 0
        NoCount = False
    End Sub

    ' ---------------- PRELOGIN / LOGIN7 ----------------
    Private Sub PreLogin(msg As Byte())
        ' VERSION 10.50.1600, ENCRYPTION = ENCRYPT_NOT_SUP, INSTOPT ok, THREADID, MARS off
        Dim opts = New List(Of (Byte, Byte()))
        opts.Add((0, New Byte() {10, 50, &H6, &H40, 0, 0}))
        ' Encryption is refused whatever the client asked for, so a client that requires it cannot
        ' connect, unlike SQL Server, which can negotiate it.
        opts.Add((1, New Byte() {2}))
        opts.Add((2, New Byte() {0}))
        opts.Add((3, New Byte() {0, 0, 0, 0}))
        opts.Add((4, New Byte() {0}))
        Dim w As New TdsWriter()
        Dim offset = opts.Count * 5 + 1
        For Each o In opts
            w.U8(o.Item1) : w.U8(offset >> 8) : w.U8(offset And &HFF) : w.U8(0) : w.U8(o.Item2.Length)
            offset += o.Item2.Length
        Next
        w.U8(&HFF)
        For Each o In opts : w.Bytes(o.Item2) : Next
        Send(w.ToArray())
    End Sub

    Private Sub Login(msg As Byte())
        Dim r As New TdsReader(msg)
        r.Pos = 8
        Dim packetSize = r.I32()
        Dim field = Function(off As Integer) As String
                        Dim ib = msg(off) Or (CInt(msg(off + 1)) << 8)
                        Dim cch = msg(off + 2) Or (CInt(msg(off + 3)) << 8)
                        Return Encoding.Unicode.GetString(msg, ib, cch * 2)
                    End Function
        ' Neither the user name nor the password is checked: any login whose database opens
        ' succeeds, unlike SQL Server, which authenticates it.
        Dim user = field(40)
        Dim database = field(68)
        If String.IsNullOrEmpty(database) Then database = "master"
        Dim res As New Response()
        Try
            Db.Open(database)
        Catch ex As Exception
            res.Error(4060, "Cannot open database """ & database & """ requested by the login. The login failed. (" & ex.Message & ")")
            res.Done(&HFD, Response.DONE_ERROR, 0, 0)
            Send(res.Finish(&HFD))
            Return
        End Try
        If packetSize < 512 OrElse packetSize > 32767 Then packetSize = 4096
        res.EnvChange(1, database, "master")
        res.EnvChangeBytes(7, TdsType.DefaultCollation, New Byte() {})
        res.EnvChange(2, "us_english", "")
        res.Message(&HAB, 5701, 0, "Changed database context to '" & database & "'.")
        ' LOGINACK: SQL_TSQL, TDS 7.3B, "Microsoft SQL Server" 10.50.1600
        Dim body As New TdsWriter()
        body.U8(1) : body.U8(&H73) : body.U8(&HB) : body.U8(0) : body.U8(&H3)
        body.BVarchar("Microsoft SQL Server") : body.U8(10) : body.U8(50) : body.U8(&H6) : body.U8(&H40)
        Dim b = body.ToArray()
        res.W.U8(&HAD) : res.W.U16(b.Length) : res.W.Bytes(b)
        res.EnvChange(4, packetSize.ToString(), "4096")
        res.Done(&HFD, 0, 0, 0)
        Send(res.Finish(&HFD))
        _io.PacketSize = packetSize
    End Sub

    ' ---------------- requests ----------------
    Private Shared Function SkipAllHeaders(msg As Byte()) As Integer
        If msg.Length >= 4 Then
            Dim total = BitConverter.ToInt32(msg, 0)
            If total >= 4 AndAlso total <= msg.Length AndAlso total < 65536 Then Return total
        End If
        Return 0
    End Function

    Private Function NewContext(res As Response) As ExecContext
        Return New ExecContext With {.S = Me, .Out = res}
    End Function

    Private Function SqlBatch(msg As Byte()) As Byte()
        Dim start = SkipAllHeaders(msg)
        Dim text = Encoding.Unicode.GetString(msg, start, msg.Length - start)
        Dim res As New Response()
        Dim ctx = NewContext(res)
        ctx.RunBatch(text)
        Return res.Finish(&HFD)
    End Function

    Private Function Rpc(msg As Byte()) As Byte()
        Dim r As New TdsReader(msg, SkipAllHeaders(msg))
        Dim res As New Response()
        While Not r.AtEnd
            Dim nameLen = r.U16()
            Dim proc As String
            If nameLen = &HFFFF Then
                Dim id = r.U16()
                proc = If(id = 10, "sp_executesql", If(id = 11, "sp_prepare", If(id = 12, "sp_execute", If(id = 13, "sp_prepexec", If(id = 15, "sp_unprepare", "#" & id)))))
            Else
                proc = r.Ucs2(nameLen)
            End If
            r.U16()   ' option flags
            Dim params As New List(Of RpcParam)
            While Not r.AtEnd
                Dim b = r.Data(r.Pos)
                If b = &H80 OrElse b = &HFF OrElse b = &HFE Then r.Pos += 1 : Exit While
                Dim p As New RpcParam()
                p.Name = r.BVarchar()
                p.Output = (r.U8() And 1) <> 0
                p.Type = TdsType.Read(r)
                p.Value = p.Type.ReadValue(r)
                params.Add(p)
            End While
            Dim ctx = NewContext(res)
            ctx.RunRpc(proc, params)
        End While
        Return res.Finish(&HFE)
    End Function

    Private Function TransactionRequest(msg As Byte()) As Byte()
        Dim r As New TdsReader(msg, SkipAllHeaders(msg))
        Dim kind = r.U16()
        Dim res As New Response()
        Try
            Select Case kind
                ' The isolation level and name carried by a begin request are ignored, unlike SQL
                ' Server.
                Case 5 : BeginTran(res)
                Case 7, 8
                    r.BVarchar()
                    Dim flags = If(r.AtEnd, 0, r.U8())
                    If kind = 7 Then CommitTran(res, True) Else RollbackTran(res)
                    If (flags And 1) <> 0 Then BeginTran(res)
                Case 0
                    res.EnvChangeBytes(16, New Byte() {}, New Byte() {})
                ' Other requests, such as saving a transaction, get a bare DONE and change
                ' nothing.
                Case Else
            End Select
        Catch ex As PostgresException
            res.Error(3902, ex.MessageText)
            res.Done(&HFD, Response.DONE_ERROR, 0, 0)
        End Try
        Return res.Finish(&HFD)
    End Function

    ''' <summary>@@TRANCOUNT: BEGIN TRAN nests, COMMIT ends the transaction only at the outermost level, ROLLBACK ends it at once.</summary>
    Public TranCount As Integer

    Public Sub BeginTran(res As Response)
        TranCount += 1
        If Db.InTransaction Then Return
        TranCount = 1
        Db.Begin()
        _txId = Threading.Interlocked.Increment(_nextTx)
        res.EnvChangeBytes(8, BitConverter.GetBytes(_txId), New Byte() {})
    End Sub

    Public Sub CommitTran(res As Response, Optional outermost As Boolean = False)
        If Not Db.InTransaction Then Return
        TranCount -= 1
        If TranCount > 0 AndAlso Not outermost Then Return
        TranCount = 0
        Db.Commit()
        res.EnvChangeBytes(9, New Byte() {}, BitConverter.GetBytes(_txId))
        _txId = 0
    End Sub

    Public Sub RollbackTran(res As Response)
        If Not Db.InTransaction Then Return
        TranCount = 0
        Db.Rollback()
        res.EnvChangeBytes(10, New Byte() {}, BitConverter.GetBytes(_txId))
        _txId = 0
    End Sub

    Public Sub UseDatabase(res As Response, name As String)
        Dim old = Db.Database
        Db.Open(name)
        res.EnvChange(1, name, old)
    End Sub
End Class

Public Class RpcParam
    Public Name As String
    Public Output As Boolean
    Public Type As TdsType
    Public Value As Object
End Class
