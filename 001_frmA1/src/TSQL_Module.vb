' Builds T-SQL WHERE-clause fragments from plain values, runs small SQL Server queries and
' commands, and sends e-mail and SMS messages. The list helpers (TSQL_多個條件只要, 排除, 包含, 左取) feed
' each item through TSQL_條件OR or TSQL_條件AND, and the resulting text can go to TSQL_計算筆數ss條件式 as
' its WHERE clause. Every data-access function opens its own connection, using
' TOP_ConnectionBuilder.ConnectionString unless a non-empty override is passed. On an exception
' these functions log through App錯誤訊息.Write_錯誤訊息 and return a sentinel: an empty string, -1 or
' False. The two code generators read the highest existing key that starts with a prefix and add
' one to its numeric tail.
Imports System.Data.SqlClient


Public Module TSQL_Module


    ''' <summary>
    ''' Joins two condition fragments so that either may be empty. An empty or Nothing side is
    ''' dropped, and two empty sides give an empty string. Only the second side is wrapped, so "A=1"
    ''' and "B=2" give "A=1 AND ( B=2 )".
    ''' </summary>
    Public Function TSQL_條件AND(ByVal sStr1 As String, ByVal sStr2 As String) As String
        Dim s條件 As String = String.Empty '=========================== 條件 AND   
        If (Not String.IsNullOrEmpty(sStr1) And String.IsNullOrEmpty(sStr2)) Then
            s條件 = sStr1
        ElseIf (String.IsNullOrEmpty(sStr1) And Not String.IsNullOrEmpty(sStr2)) Then
            s條件 = sStr2
        ElseIf (Not String.IsNullOrEmpty(sStr1) And Not String.IsNullOrEmpty(sStr2)) Then
            s條件 = sStr1 & " AND ( " & sStr2 & " )"
        End If
        Return s條件
    End Function


    ''' <summary>
    ''' Works like TSQL_條件AND but wraps the whole pair. Chaining a, b and c gives "((a OR b) OR c)",
    ''' so the OR group stays intact when it is later ANDed with other conditions.
    ''' </summary>
    Public Function TSQL_條件OR(ByVal sStr1 As String, ByVal sStr2 As String) As String
        Dim s條件 As String = String.Empty '=========================== 條件 OR
        If (Not String.IsNullOrEmpty(sStr1) And String.IsNullOrEmpty(sStr2)) Then
            s條件 = sStr1
        ElseIf (String.IsNullOrEmpty(sStr1) And Not String.IsNullOrEmpty(sStr2)) Then
            s條件 = sStr2
        ElseIf (Not String.IsNullOrEmpty(sStr1) And Not String.IsNullOrEmpty(sStr2)) Then
            s條件 = "(" & sStr1 & " OR " & sStr2 & ")"
        End If
        Return s條件
    End Function


    ''' <summary>
    ''' Doubles single quotes so a value can sit inside a T-SQL string literal, turning "O'Brien"
    ''' into "O''Brien".
    ''' </summary>
    Public Function TSQL_修正ITEM單引號(ByVal sStr1 As String) As String
        Dim s資料 As String = sStr1 '=========================== 單引號
        If (Not String.IsNullOrEmpty(s資料)) Then
            If (s資料.Contains("'")) Then
                ' Any "''" already in the value means it counts as escaped, so nothing in it is
                ' changed, including other lone quotes. This keeps a second call from doubling the
                ' quotes again.
                If (Not s資料.Contains("''")) Then
                    s資料 = s資料.Replace("'", "''")
                End If
            End If
        End If
        Return s資料
    End Function


    ''' <summary>
    ''' Escapes LIKE wildcard characters by wrapping each in brackets, so "50%_off" becomes
    ''' "50[%][_]off". The value is left as it is if any bracketed form is already present, so a
    ''' second call does not escape it twice.
    ''' </summary>
    Public Function TSQL_修正LIKE關鍵符號(ByVal sStr1 As String) As String
        Dim s資料 As String = sStr1 '=========================== LIKE 關鍵符號
        If (Not String.IsNullOrEmpty(s資料)) Then
            If (s資料.Contains("[[]") = False) _
               AndAlso (s資料.Contains("[*]") = False) _
               AndAlso (s資料.Contains("[#]") = False) _
               AndAlso (s資料.Contains("[%]") = False) _
               AndAlso (s資料.Contains("[_]") = False) _
               Then
                ' "[" must be replaced first. If it came later, the brackets added for "*", "#",
                ' "%" and "_" would themselves be turned into "[[]".
                s資料 = s資料.Replace("[", "[[]") : s資料 = s資料.Replace("*", "[*]") : s資料 = s資料.Replace("#", "[#]")
                s資料 = s資料.Replace("%", "[%]") : s資料 = s資料.Replace("_", "[_]")
            End If
        End If
        Return s資料
    End Function


    ''' <summary>
    ''' Builds an inclusive date-range test written as #...# date literals, the form used in
    ''' DataTable and DataView filter expressions rather than in T-SQL. The two dates cover the
    ''' whole of d1 through 11:59 PM of d2.
    ''' </summary>
    Public Function TSQL_日期區間ForVB(ByVal sField As String, ByVal d1 As Date, ByVal d2 As Date) As String
        Dim s資料 As String = String.Empty '=========================== AND  日期區間
        Dim s日1 As String = d1.ToString("MM/dd/yyyy")
        Dim s日2 As String = d2.ToString("MM/dd/yyyy")
        Dim sStrFm As String = "( {0} >= #{1} 00:00 AM# AND {2} <= #{3} 11:59 PM# )"
        s資料 = String.Format(sStrFm, sField, s日1, sField, s日2)
        Return s資料
    End Function

    ''' <summary>
    ''' Builds a T-SQL BETWEEN test on yyyyMMdd literals from the start of d1 to 23:59 on d2. It is
    ''' appended to ss條件 with AND when ss條件 is not empty.
    ''' </summary>
    Public Function TSQL_日期區間ForSQL(ByVal ss條件 As String, ByVal sField As String, ByVal d1 As Date, ByVal d2 As Date) As String
        Dim s資料 As String = ""  '=========================== AND  日期區間
        Dim s日1 As String = d1.ToString("yyyyMMdd")
        Dim s日2 As String = d2.ToString("yyyyMMdd")
        Dim sStrFm As String = "{0} BETWEEN '{1} 00:00' AND '{2} 23:59'"
        If (String.IsNullOrEmpty(ss條件)) Then
            s資料 = String.Format(sStrFm, sField, s日1, s日2)
        Else
            ' The existing condition is not put in parentheses. A caller whose ss條件 contains OR
            ' must wrap it first to keep the intended grouping.
            s資料 = ss條件 & " AND " & String.Format(sStrFm, sField, s日1, s日2)
        End If
        Return s資料
    End Function


    ''' <summary>
    ''' Makes a condition that matches when the field equals any item in a comma-separated list.
    ''' With field X and "A, B,,C" the result is "((X='A' OR X='B') OR X='C')". An empty list gives
    ''' an empty string. The items are not passed through TSQL_修正ITEM單引號.
    ''' </summary>
    Public Function TSQL_多個條件只要(ByVal ss欄位名稱 As String, ByVal ss參數 As String) As String
        Dim s條件 As String = ""
        Dim s他句 As String = ss欄位名稱 & "='{0}'"
        Dim s資料 As String = "" : Dim iPoint As Integer
        ' ss參數 must not be Nothing, because calling Split on Nothing throws
        ' NullReferenceException.
        Dim apList As New List(Of String) : apList.AddRange(ss參數.Split(","c))
        For iPoint = 0 To (apList.Count - 1)
            s資料 = apList(iPoint).ToString.Trim
            ' Line breaks inside an item are removed, and blank items are skipped, so stray commas
            ' add no empty comparisons.
            s資料 = s資料.Replace(vbCrLf, "")
            If (s資料.Length > 0) Then
                s資料 = String.Format(s他句, s資料)
                s條件 = TSQL_條件OR(s條件, s資料)
            End If
        Next
        Return s條件
    End Function

    ''' <summary>
    ''' Makes a condition that excludes every listed value by ANDing "&lt;&gt;" tests. "A,B,C" on X
    ''' gives "X&lt;&gt;'A' AND ( X&lt;&gt;'B' ) AND ( X&lt;&gt;'C' )".
    ''' </summary>
    Public Function TSQL_多個條件排除(ByVal ss欄位名稱 As String, ByVal ss參數 As String) As String
        Dim s條件 As String = ""
        Dim s他句 As String = ss欄位名稱 & "<>'{0}'"
        Dim s資料 As String = "" : Dim iPoint As Integer
        Dim apList As New List(Of String) : apList.AddRange(ss參數.Split(","c))
        For iPoint = 0 To (apList.Count - 1)
            s資料 = apList(iPoint).ToString.Trim
            s資料 = s資料.Replace(vbCrLf, "")
            If (s資料.Length > 0) Then
                s資料 = String.Format(s他句, s資料)
                s條件 = TSQL_條件AND(s條件, s資料)
            End If
        Next
        Return s條件
    End Function

    ''' <summary>
    ''' Requires every listed fragment to appear somewhere in the field, because the LIKE '%item%'
    ''' tests are joined with AND. The items are not passed through TSQL_修正LIKE關鍵符號, so "%" or "_"
    ''' inside an item still act as wildcards.
    ''' </summary>
    Public Function TSQL_多個條件包含(ByVal ss欄位名稱 As String, ByVal ss參數 As String) As String
        Dim s條件 As String = ""
        Dim s他句 As String = ss欄位名稱 & " LIKE '%{0}%'"
        Dim s資料 As String = "" : Dim iPoint As Integer
        Dim apList As New List(Of String) : apList.AddRange(ss參數.Split(","c))
        For iPoint = 0 To (apList.Count - 1)
            s資料 = apList(iPoint).ToString.Trim
            s資料 = s資料.Replace(vbCrLf, "")
            If (s資料.Length > 0) Then
                s資料 = String.Format(s他句, s資料)
                s條件 = TSQL_條件AND(s條件, s資料)
            End If
        Next
        Return s條件
    End Function


    ''' <summary>
    ''' Matches fields that start with any listed prefix. It uses LIKE 'item%' tests joined with OR,
    ''' so one matching prefix is enough.
    ''' </summary>
    Public Function TSQL_多個條件左取(ByVal ss欄位名稱 As String, ByVal ss參數 As String) As String
        Dim s條件 As String = ""
        Dim s他句 As String = ss欄位名稱 & " LIKE '{0}%'"
        Dim s資料 As String = "" : Dim iPoint As Integer
        Dim apList As New List(Of String) : apList.AddRange(ss參數.Split(","c))
        For iPoint = 0 To (apList.Count - 1)
            s資料 = apList(iPoint).ToString.Trim
            s資料 = s資料.Replace(vbCrLf, "")
            If (s資料.Length > 0) Then
                s資料 = String.Format(s他句, s資料)
                s條件 = TSQL_條件OR(s條件, s資料)
            End If
        Next
        Return s條件
    End Function


    ''' <summary>
    ''' Returns the next key for a year-month and group, as prefix plus a three-digit sequence. The
    ''' prefix is dd日期 formatted as yyyyMM followed by ss組別, or by "0" when the group is blank. On
    ''' an error it returns an empty string.
    ''' </summary>
    Public Function TSQL_NEWyyyymmAxxx(ByVal ss資料表 As String, _
                                       ByVal ss欄位名稱 As String, _
                                       ByVal dd日期 As DateTime, _
                                       ByVal ss組別 As String, _
                                         Optional ByVal ssConnString As String = "") As String
        Dim s連線字串 As String = ""
        If (String.IsNullOrEmpty(ssConnString)) Then
            s連線字串 = TOP_ConnectionBuilder.ConnectionString
        Else
            s連線字串 = ssConnString
        End If
        Dim s筆數名稱 As String = ""
        Dim sTSQL = "" '======== 計算資料筆數 SQL 
        Dim s資料前面部份 As String = dd日期.ToString("yyyyMM")
        Dim s資料開頭字組 As String = ""
        ' ss組別 must not be Nothing, because Trim is called on it before any database work.
        ss組別 = ss組別.Trim
        If (String.IsNullOrEmpty(ss組別)) Then
            s資料開頭字組 = s資料前面部份 & "0"
        Else
            s資料開頭字組 = s資料前面部份 & ss組別
        End If
        ' Table and column names are formatted into the text directly, and only the prefix is
        ' passed as a parameter. The DESC string order puts the highest key first, as long as all
        ' keys with the prefix have the same length.
        sTSQL = " SELECT TOP (1) {1} FROM {0} WHERE ({1} LIKE @Prefix + N'%') ORDER BY {1} DESC "
        sTSQL = String.Format(sTSQL, ss資料表, ss欄位名稱)
        ' -----------------------------------------------------------
        Using sqlConn = New SqlConnection(s連線字串)
            Using sqlComm = New SqlCommand(sTSQL, sqlConn)
                sqlComm.Parameters.AddWithValue("@Prefix", s資料開頭字組)
                Try
                    sqlComm.CommandType = CommandType.Text
                    sqlConn.Open()
                    s筆數名稱 = CStr(sqlComm.ExecuteScalar())
                    ' ExecuteScalar gives Nothing when no row matches, and CStr then yields an
                    ' empty value, so the first key of the month ends in "001".
                    If (String.IsNullOrEmpty(s筆數名稱)) Then
                        s筆數名稱 = s資料開頭字組 & "001"
                    Else
                        ' The three characters from index 7 are read as the sequence. With the
                        ' seven-character prefix yyyyMM plus "0", a top key ending "0041" gives
                        ' 41+1 and the new key ends "0042". After 999 the format gives "1000",
                        ' which makes the key one character longer.
                        s筆數名稱 = String.Format("{0}{1:000}", s資料開頭字組, CInt(s筆數名稱.Substring(7, 3)) + 1)
                    End If
                Catch ex As Exception
                    s筆數名稱 = ""
                    App錯誤訊息.Write_錯誤訊息(ex)
                Finally
                    sqlConn.Close()
                End Try
            End Using
        End Using
        Return s筆數名稱
    End Function

    ''' <summary>
    ''' Returns the next code for a fixed left prefix by taking the highest existing code and adding
    ''' one to its numeric remainder, keeping the remainder's width. For prefix "C" and top "C0099",
    ''' the remainder "0099" becomes 100, is padded to "0100", and gives "C0100". If no row matches,
    ''' or the remainder is not numeric, the result is empty.
    ''' </summary>
    Public Function TSQL_NEW代號(ByVal ss資料表 As String, _
                                       ByVal ss欄位名稱 As String, _
                                       ByVal ss左字組 As String) As String
        Dim s連線字串 As String = TOP_ConnectionBuilder.ConnectionString
        Dim sResults As String = ""  '========================== 資料內容
        Dim sValueN As String = ""  '======== 計算資料筆數 SQL
        Dim sTSQLstr As String = " SELECT TOP (1) {1} FROM {0} WHERE ({1} LIKE @Prefix + N'%') ORDER BY {1} DESC "
        sTSQLstr = String.Format(sTSQLstr, ss資料表, ss欄位名稱)
        ' -----------------------------------------------------------
        Using sqlConn = New SqlConnection(s連線字串)
            Using sqlComm = New SqlCommand(sTSQLstr, sqlConn)
                ' A Nothing prefix is sent as an empty string, so the LIKE matches every row and
                ' the highest value in the whole column is used.
                sqlComm.Parameters.AddWithValue("@Prefix", If(ss左字組, String.Empty))
                Try
                    sqlComm.CommandType = CommandType.Text
                    sqlConn.Open()
                    sValueN = CStr(sqlComm.ExecuteScalar())

                    If (sValueN IsNot Nothing) Then
                        ' Replace removes every occurrence of the prefix, not only the leading
                        ' one, before the numeric test.
                        If (Not String.IsNullOrEmpty(ss左字組)) Then sValueN = sValueN.Replace(ss左字組, "")
                        If (IsNumeric(sValueN)) Then
                            sValueN = (Val(sValueN) + 1).ToString.PadLeft(sValueN.Length, "0"c)
                            sResults = ss左字組 & sValueN
                        Else
                            ' Returning here still disposes the command and connection, because
                            ' the enclosing Using blocks and the Finally block run on Return.
                            Return String.Empty
                        End If
                    End If
                Catch ex As Exception
                    sResults = ""
                    App錯誤訊息.Write_錯誤訊息(ex)
                Finally
                    sqlConn.Close()
                End Try
            End Using
        End Using
        Return sResults
    End Function

    ''' <summary>
    ''' Renames one code value to another in the given table and column, showing a message box and
    ''' returning False on any rule that fails. When Iss審核 is True, the old code must already exist
    ''' and the new code must not. True means the UPDATE ran without an exception, even if it
    ''' changed no rows.
    ''' </summary>
    Public Function TSQL_更改代號(ByVal ss資料表 As String, ByVal ss欄位名稱 As String, ByVal ss舊代號 As String, ByVal ss新代號 As String, ByVal Iss審核 As Boolean) As Boolean
        Dim s連線字串 As String = TOP_ConnectionBuilder.ConnectionString
        TSQL_更改代號 = False
        Dim sSQLstr As String = "UPDATE {0} SET {1} = @NewCode WHERE ({1} = @OldCode)"
        ' Each empty argument jumps to CheckNumbers, which shows a warning and returns the False
        ' value set just above. If all four are filled, control skips to DoNext.
        If (String.IsNullOrEmpty(ss資料表)) Then GoTo CheckNumbers
        If (String.IsNullOrEmpty(ss欄位名稱)) Then GoTo CheckNumbers
        If (String.IsNullOrEmpty(ss舊代號)) Then GoTo CheckNumbers
        If (String.IsNullOrEmpty(ss新代號)) Then GoTo CheckNumbers
        GoTo DoNext
CheckNumbers: : MsgBox("參數請勿空白!!...", MsgBoxStyle.OkOnly, "禁止操作:") : Return TSQL_更改代號
DoNext:
        If (Iss審核) Then
            If (TSQL_計算筆數String(ss資料表, ss欄位名稱, ss舊代號) = 0) Then MsgBox("舊 代號 不存在，無法變更 !!", MsgBoxStyle.OkOnly, "禁止操作:") : Return TSQL_更改代號
            If (TSQL_計算筆數String(ss資料表, ss欄位名稱, ss新代號) > 0) Then MsgBox("新 代號 已存在，不能變更 !!", MsgBoxStyle.OkOnly, "禁止操作:") : Return TSQL_更改代號
        End If
        ' This test comes after the audit checks. With Iss審核 set and an old code equal to an
        ' existing new code, the "new code already exists" message appears first.
        If (ss舊代號 = ss新代號) Then MsgBox("(新/舊) 代號 請勿相同 ...", MsgBoxStyle.Critical, "禁止操作:") : Return TSQL_更改代號
        ' -----------------------------------------------------------------------------
        sSQLstr = String.Format(sSQLstr, ss資料表, ss欄位名稱)
        Using sqlConn = New SqlConnection(s連線字串)
            Using sqlComm = New SqlCommand(sSQLstr, sqlConn)
                sqlComm.Parameters.AddWithValue("@OldCode", ss舊代號)
                sqlComm.Parameters.AddWithValue("@NewCode", ss新代號)
                Try
                    sqlComm.CommandType = CommandType.Text
                    sqlConn.Open()
                    sqlComm.ExecuteNonQuery()
                    TSQL_更改代號 = True
                Catch ex As Exception : App錯誤訊息.Write_錯誤訊息(ex)
                Finally
                    sqlConn.Close()
                End Try
            End Using
        End Using
        Return TSQL_更改代號
    End Function

    ''' <summary>
    ''' Counts rows whose column equals a string, passed as a parameter so the value needs no quote
    ''' escaping. A Nothing value is sent as an empty string. It returns -1 on an error, which
    ''' callers can tell apart from 0.
    ''' </summary>
    Public Function TSQL_計算筆數String(ByVal ss資料表 As String, _
                                         ByVal ss欄位名稱 As String, _
                                         ByVal ss資料 As String, _
                                         Optional ByVal ssConnString As String = "") As Integer
        Dim s連線字串 As String = ""
        If (String.IsNullOrEmpty(ssConnString)) Then
            s連線字串 = TOP_ConnectionBuilder.ConnectionString
        Else
            s連線字串 = ssConnString
        End If
        Dim iResults As Integer = 0
        Dim sTSQLstr As String = "SELECT Count(*) AS iCount FROM {0} WHERE ({1} = @Value)"
        sTSQLstr = String.Format(sTSQLstr, ss資料表, ss欄位名稱)
        ' -----------------------------------------------------------
        Using sqlConn = New SqlConnection(s連線字串)
            Using sqlComm = New SqlCommand(sTSQLstr, sqlConn)
                sqlComm.Parameters.AddWithValue("@Value", If(ss資料, String.Empty))
                Try
                    sqlComm.CommandType = CommandType.Text
                    sqlConn.Open()
                    iResults = CInt(sqlComm.ExecuteScalar())
                Catch ex As Exception
                    iResults = -1
                    App錯誤訊息.Write_錯誤訊息(ex)
                Finally
                    sqlConn.Close()
                End Try
            End Using
        End Using
        Return iResults
    End Function
    ''' <summary>
    ''' Works like TSQL_計算筆數String for an integer key. The number is written straight into the SQL
    ''' text, so it needs no parameter.
    ''' </summary>
    Public Function TSQL_計算筆數Integer(ByVal ss資料表 As String, _
                                             ByVal ss欄位名稱 As String, _
                                             ByVal nn資料 As Integer, _
                                             Optional ByVal ssConnString As String = "") As Integer
        Dim s連線字串 As String = ""
        If (String.IsNullOrEmpty(ssConnString)) Then
            s連線字串 = TOP_ConnectionBuilder.ConnectionString
        Else
            s連線字串 = ssConnString
        End If
        Dim iResults As Integer = 0
        Dim sTSQLstr As String = "SELECT Count(*) AS iCount FROM {0} WHERE ({1} = {2})"
        sTSQLstr = String.Format(sTSQLstr, ss資料表, ss欄位名稱, nn資料)
        ' -----------------------------------------------------------
        Using sqlConn = New SqlConnection(s連線字串)
            Using sqlComm = New SqlCommand(sTSQLstr, sqlConn)
                Try
                    sqlComm.CommandType = CommandType.Text
                    sqlConn.Open()
                    iResults = CInt(sqlComm.ExecuteScalar())
                Catch ex As Exception
                    iResults = -1
                    App錯誤訊息.Write_錯誤訊息(ex)
                Finally
                    sqlConn.Close()
                End Try
            End Using
        End Using
        Return iResults
    End Function
    ''' <summary>
    ''' Counts rows matching a WHERE clause given as text, such as the output of the condition
    ''' builders above. An empty condition produces "WHERE ()", which SQL Server rejects, so the
    ''' result is -1.
    ''' </summary>
    Public Function TSQL_計算筆數ss條件式(ByVal ss資料表名稱 As String, ByVal ss條件式 As String, Optional ByVal ssConnString As String = "") As Integer
        Dim s連線字串 As String = ""
        If (String.IsNullOrEmpty(ssConnString)) Then
            s連線字串 = TOP_ConnectionBuilder.ConnectionString
        Else
            s連線字串 = ssConnString
        End If
        Dim iResults As Integer = 0
        Dim byResults As Boolean = False
        ' ----------------------------------------------- 
        Dim sTSQLstr As String = "SELECT COUNT(*) AS iCount FROM {0} WHERE ({1})"
        sTSQLstr = String.Format(sTSQLstr, ss資料表名稱, ss條件式)
        ' ----------------------------------------------- 
        Using sqlConn = New SqlConnection(s連線字串)
            Using sqlComm = New SqlCommand(sTSQLstr, sqlConn)
                Try
                    sqlComm.CommandType = CommandType.Text
                    sqlConn.Open()
                    iResults = CInt(sqlComm.ExecuteScalar())
                Catch ex As Exception
                    iResults = -1
                    App錯誤訊息.Write_錯誤訊息(ex)
                Finally
                    sqlConn.Close()
                End Try
            End Using
        End Using
        Return iResults
    End Function


    ''' <summary>
    ''' Runs any statement text on the default connection and returns the number of rows it
    ''' affected, or -1 after logging an exception. ADO.NET also reports -1 for statements that are
    ''' not INSERT, UPDATE or DELETE, so -1 alone does not prove a failure.
    ''' </summary>
    Public Function TSQL_ExecuteNonQuery(ByVal ssSQL As String) As Integer
        Dim s連線字串 As String = TOP_ConnectionBuilder.ConnectionString
        Dim iResults As Integer = 0
        Using sqlConn = New SqlConnection(s連線字串)
            Using sqlComm = New SqlCommand(ssSQL, sqlConn)
                Try
                    sqlComm.CommandType = CommandType.Text
                    sqlConn.Open()
                    iResults = sqlComm.ExecuteNonQuery
                Catch ex As Exception
                    iResults = -1
                    App錯誤訊息.Write_錯誤訊息(ex)
                Finally
                    sqlConn.Close()
                End Try
            End Using
        End Using
        Return iResults
    End Function


    ''' <summary>
    ''' Treats a table as present if a COUNT(*) on it succeeds, so an empty table still returns
    ''' True.
    ''' </summary>
    Public Function TSQL_資料表_是否存在(ByVal ssConnStr As String, ByVal ssTabName As String) As Boolean
        Dim iResults As Integer = 0
        Dim bResults As Boolean = False
        Dim ssSQL As String = "SELECT COUNT(*) AS iCount FROM " & ssTabName
        Using sqlConn = New SqlConnection(ssConnStr)
            Using sqlComm = New SqlCommand(ssSQL, sqlConn)
                Try
                    sqlComm.CommandType = CommandType.Text
                    sqlConn.Open()
                    iResults = CInt(sqlComm.ExecuteScalar())
                    bResults = True
                Catch ex As Exception
                    ' Any exception gives False without logging, including a bad connection string
                    ' or an unreachable server, not only a missing table.
                    iResults = 0
                Finally
                    sqlConn.Close()
                End Try
            End Using
        End Using
        Return bResults
    End Function


End Module


''' <summary>
''' Holds SMTP settings (A fields) and one message (B fields). The caller fills the fields and then
''' calls Send_郵件主本.
''' </summary>
Public Class eMail_Class
    Public A1寄件人eMail As String : Public A2smtpServer As String : Public A3Port As Integer
    Public A4PassWord As String : Public A5EnableSSL As Boolean
    Public A6郵件標題 As String : Public A7郵件副本 As String
    Public B1收件人eMail As String : Public B2主旨 As String
    Public B3附檔 As String : Public B4訊息 As String

    Sub New()
        A1寄件人eMail = "@" : A2smtpServer = "" : A3Port = 0 : A4PassWord = "" : A5EnableSSL = False : A6郵件標題 = "" : A7郵件副本 = ""
        B1收件人eMail = "" : B2主旨 = "" : B3附檔 = "" : B4訊息 = ""
    End Sub

    ''' <summary>
    ''' Sends only when a recipient is set. It returns an empty string on success or when there is
    ''' no recipient, and otherwise the exception message from sending.
    ''' </summary>
    Public Function Send_郵件主本() As String
        Dim sExa_Message = ""
        If (Not String.IsNullOrEmpty(B1收件人eMail)) Then
            sExa_Message = Send_Going(B1收件人eMail)
        End If
        Return sExa_Message
    End Function


    ''' <summary>
    ''' Builds the SMTP client and message from the fields and sends it, returning the send error
    ''' text or an empty string.
    ''' </summary>
    Private Function Send_Going(ByVal ss收件人mail As String) As String
        Dim sExa_Message = ""
        Dim client As New Net.Mail.SmtpClient(A2smtpServer)
        ' When the port is zero or less, SmtpClient keeps its own default port.
        If (A3Port > 0) Then : client.Port = A3Port : End If
        ' The login name is the part of the sender address before "@". For the default "@" this is
        ' an empty string.
        Dim sUserName As String = A1寄件人eMail.Split("@"c)(0)
        Dim basicAuth As New Net.NetworkCredential(sUserName, A4PassWord)
        client.Credentials = basicAuth
        client.EnableSsl = A5EnableSSL
        ' ----------------------------------------------------------
        Dim m_Sender As New Net.Mail.MailAddress(A1寄件人eMail, A6郵件標題)
        Dim m_Recipient As New Net.Mail.MailAddress(ss收件人mail)
        ' ----------------------------------------------------------
        Dim m_Message As New Net.Mail.MailMessage(m_Sender, m_Recipient) ' Create new MailMessage
        m_Message.Subject = B2主旨 ' Set Subject
        m_Message.Body = B4訊息 ' Set the Message Body
        Dim attachment As System.Net.Mail.Attachment = Nothing
        If (Not String.IsNullOrEmpty(B3附檔)) Then
            ' B3附檔 holds file paths separated by semicolons. The Attachment constructor runs
            ' outside the Try block, so an unreadable path throws to the caller instead of being
            ' returned as a message.
            Dim aRR附檔 As String() = B3附檔.Split(";"c)
            For iPoint As Integer = 0 To (aRR附檔.Length - 1)
                attachment = New Net.Mail.Attachment(aRR附檔(iPoint))
                m_Message.Attachments.Add(attachment)
            Next
        End If
        Try
            Cursor.Current = Cursors.WaitCursor
            ' The wait cursor is shown only during the blocking send. Finally restores it even
            ' when sending fails.
            client.Send(m_Message)
            sExa_Message = ""
        Catch ex As Exception
            sExa_Message = ex.Message
        Finally
            Cursor.Current = Cursors.Default
        End Try
        client = Nothing : basicAuth = Nothing : m_Sender = Nothing : m_Recipient = Nothing : m_Message = Nothing
        If (attachment IsNot Nothing) Then attachment = Nothing
        Return sExa_Message
    End Function
End Class
''' <summary>
''' 行動電話發送時的格式與資料
''' </summary>
''' <remarks></remarks>
Public Class Mobile_Class
    Public A1簡訊平台 As Integer = 0               ' 0:台灣簡訊
    Public A2簡訊帳號 As String = ""               ' 簡訊服務公司帳號
    Public A3簡訊密碼 As String = ""               ' 簡訊服務公司密碼
    Public A4使用者 As String = ""

    Public B1客戶代號Arr As String() = {}         ' 客戶代號陣列
    Public B2客戶職稱Arr As String() = {}         ' 客戶職稱陣列(非必要)
    Public B3客戶姓名Arr As String() = {}         ' 客戶姓名陣列
    Public B4手機號碼Arr As String() = {}         ' 客戶手機陣列
    Public B5文字內容Arr As String() = {}          ' 發送文字陣列

    ''' <summary>
    ''' Both Select branches call the same sender, so every A1簡訊平台 value currently behaves the same
    ''' as 0.
    ''' </summary>
    Public Function Send_發送簡訊() As String
        Dim sExa_Message As String = "00000"
        Select Case A1簡訊平台
            Case 0
                sExa_Message = Send_台灣簡訊_發送S()
            Case Else
                sExa_Message = Send_台灣簡訊_發送S()
        End Select
        Return sExa_Message
    End Function

    ''' <summary>
    ''' Sends one SMS per entry of the parallel B arrays and returns the status code from the last
    ''' message sent, or "00000" if none was sent.
    ''' </summary>
    Private Function Send_台灣簡訊_發送S() As String
        Dim sExa_Message As String = "00000"
        Dim ss客號 As String : Dim ss職稱 As String
        Dim ss姓名 As String : Dim ss手機 As String
        Dim ss文字 As String
        ' The loop is bounded by B1客戶代號Arr. Each of the other four arrays must be at least that
        ' long, or indexing throws IndexOutOfRangeException.
        For iPoint As Integer = 0 To (B1客戶代號Arr.Count - 1)
            ss客號 = B1客戶代號Arr(iPoint) : ss職稱 = B2客戶職稱Arr(iPoint)
            ' The phone number is stripped of spaces, dots, dashes, underscores and parentheses,
            ' so "(12) 345-678" becomes "12345678".
            ss姓名 = B3客戶姓名Arr(iPoint) : ss手機 = B4手機號碼Arr(iPoint).Replace(" ", "").Replace(".", "").Replace("-", "").Replace("_", "").Replace("(", "").Replace(")", "") : ss文字 = B5文字內容Arr(iPoint)
            If (Not String.IsNullOrEmpty(A2簡訊帳號)) Then
                If (Not String.IsNullOrEmpty(A3簡訊密碼)) Then
                    If (Not String.IsNullOrEmpty(ss手機)) Then
                        If (Not String.IsNullOrEmpty(ss文字)) Then
                            ' A message goes out only when the account, password, cleaned number
                            ' and text are all non-empty. Entries that are skipped leave the
                            ' previous status in place.
                            sExa_Message = Send_台灣簡訊_發送1(ss手機, ss文字, ss客號, ss職稱, ss姓名)
                        End If
                    End If
                End If
            End If
        Next
        Return sExa_Message
    End Function

    ''' <summary>
    ''' Sends one SMS through an HTTP GET and then records the attempt, with the returned status
    ''' code, in the X16發送簡訊 table.
    ''' </summary>
    Private Function Send_台灣簡訊_發送1(ByVal ssMobile As String, ByVal ssMassage As String, ByVal ss客號 As String, ByVal ss職稱 As String, ByVal ss姓名 As String) As String
        ' ----------------------------------------------------------------
        Dim sExa_Message As String = "00000"
        Dim ssurl As String = "http://api.twsms.com/smsSend.php?"
        ' The values are inserted into the query string as given, with no URL encoding applied
        ' here.
        Dim sqs As String = "username={0}&password={1}&mobile={2}&longsms=Y&message={3}"
        sqs = String.Format(sqs, A2簡訊帳號, A3簡訊密碼, ssMobile, ssMassage)
        ' -------
        Dim myRequest As Net.WebClient = New Net.WebClient()
        Dim myStream As System.IO.Stream = myRequest.OpenRead(ssurl & sqs)
        Dim resultSend As System.IO.StreamReader = New System.IO.StreamReader(myStream)
        Dim Str1 As String = resultSend.ReadToEnd()
        ' The status is the five characters from index 15 of the response. A response shorter than
        ' 20 characters makes Substring throw.
        sExa_Message = Str1.Substring(15, 5) ' 00000
        ' -------
        Using dcNew = New DC12客戶資料DataContext(Pridania.VFunction.ConnString)
            Dim dbNewRec = New DC12.X16發送簡訊
            With dbNewRec
                .客戶代號 = ss客號 : .使用者 = A4使用者
                .發送手機 = ssMobile : .發送文字 = ssMassage
                .發送職稱 = ss職稱 : .發送姓名 = ss姓名
                .發送時間 = Pridania.Mai_Module.Mai_現在時間() : .狀態碼 = sExa_Message
            End With
            dcNew.X16發送簡訊.InsertOnSubmit(dbNewRec)
            dcNew.SubmitChanges()
        End Using
        Return sExa_Message
    End Function
End Class
