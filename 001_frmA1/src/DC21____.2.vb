' Adds customer lookup helpers to the data context. Each helper takes a customer code and returns
' one attribute, falling back to a typed default (empty string, 0, False or 月結一次開) when the code
' is null or empty or no row matches. The level, alert and tax-number lookups query the LSX11客戶
' table through LINQ. The rest send TOP (1) SQL to [dbo].[X11客戶資料], either through ExecuteQuery or
' on their own SqlConnection. The ExecuteQuery-based methods rethrow errors, while Take_客戶_Integer
' and Take_客戶_Boolean log them through App錯誤訊息 and return a sentinel instead.
Imports frm.A1.DC21
Imports System.Data.SqlClient
Imports Pridania
Partial Public Class DC21常駐資料DataContext
    Inherits Global.System.Data.Linq.DataContext

#Region " 牌價等級 "
    ''' <summary>
    ''' Returns the customer's 牌價等級, or an empty string when the code is empty or no customer
    ''' matches. SingleOrDefault throws if more than one LSX11客戶 row shares the code, so the lookup
    ''' expects 客戶代號 to be unique in that table.
    ''' </summary>
    Public Function Take_客戶_牌價等級(ByVal ss代號 As String) As String
        Dim temp = String.Empty

        If String.IsNullOrEmpty(ss代號) Then
            '空字串
        Else
            Dim qq = From r In Me.LSX11客戶 Where r.客戶代號 = ss代號 Select r
            Dim q = qq.SingleOrDefault
            If q IsNot Nothing Then
                ' The column is passed through VFunction.IsNull with an empty-string fallback
                ' before it is returned.
                temp = VFunction.IsNull(q.牌價等級, "")
            End If
        End If
        Return temp
    End Function

#End Region

#Region " 客戶等級 "
    ''' <summary>
    ''' Returns the stored 客戶等級. 0 stands for an empty code and for an unknown customer, so callers
    ''' cannot tell either case apart from a real level 0.
    ''' </summary>
    Public Function Take_客戶_客戶等級(ByVal ss代號 As String) As Byte
        Dim temp As Byte = 0

        If String.IsNullOrEmpty(ss代號) Then
            '空字串
        Else
            Dim qq = From r In Me.LSX11客戶 Where r.客戶代號 = ss代號 Select r
            Dim q = qq.SingleOrDefault
            If q IsNot Nothing Then
                temp = q.客戶等級
            End If
        End If
        Return temp
    End Function

    ''' <summary>
    ''' Resolves the customer's level number to a display name in two steps. The level is read from
    ''' LSX11客戶, then a raw query reads 等級名稱 from a table chosen by Mai_軟體識別, for the row whose 序
    ''' equals that level.
    ''' </summary>
    Public Function Take_客戶_等級名稱(ByVal ss代號 As String) As String
        Dim temp As String = ""

        If String.IsNullOrEmpty(ss代號) Then
            '空字串
        Else
            Dim qq = From r In Me.LSX11客戶 Where r.客戶代號 = ss代號 Select r
            Dim q = qq.SingleOrDefault
            If q IsNot Nothing Then
                Dim iiL1 As Byte = q.客戶等級
                ' C and H read the dbo level table. Any identifier other than C, H or E skips both
                ' queries, and the method returns an empty string.
                If Mai_軟體識別 = "C" OrElse Mai_軟體識別 = "H" Then
                    Dim ssSQL As String
                    ssSQL = "SELECT TOP (1) [等級名稱] FROM [dbo].[XL1客戶等級] WHERE [序] = {0}"
                    ' The Byte level is formatted straight into the SQL text, so ExecuteQuery runs
                    ' with no parameters. For level 3 the query ends in WHERE [序] = 3.
                    ssSQL = String.Format(ssSQL, iiL1)
                    Try
                        Dim qqB = Me.ExecuteQuery(Of String)(ssSQL)
                        Dim qB = qqB.ToList
                        ' With TOP (1) the count is 0 or 1. No row for that 序 leaves temp empty.
                        If qB.Count = 1 Then
                            temp = VFunction.IsNull(qB(0), "")
                        End If
                    Catch ex As Exception
                        temp = ""
                        Throw ex
                    End Try
                End If
                ' E reads the name from [box].[T24會員價格], using the same 序 match.
                If Mai_軟體識別 = "E" Then
                    Dim ssSQL As String
                    ssSQL = "SELECT TOP (1) [等級名稱] FROM [box].[T24會員價格] WHERE [序] = {0}"
                    ssSQL = String.Format(ssSQL, iiL1)
                    Try
                        Dim qqB = Me.ExecuteQuery(Of String)(ssSQL)
                        Dim qB = qqB.ToList
                        If qB.Count = 1 Then
                            temp = VFunction.IsNull(qB(0), "")
                        End If
                    Catch ex As Exception
                        temp = ""
                        Throw ex
                    End Try
                End If
            End If
        End If
        Return temp
    End Function

#End Region

#Region " 警示等級 "
    ''' <summary>
    ''' Returns the customer's 交易控制 value as the alert level, or 0 when the code is empty or
    ''' unmatched.
    ''' </summary>
    Public Function Take_客戶_警示等級(ByVal ss代號 As String) As Byte
        Dim temp As Byte = 0

        If String.IsNullOrEmpty(ss代號) Then
            '空字串
        Else
            Dim qq = From r In Me.LSX11客戶 Where r.客戶代號 = ss代號 Select r
            Dim q = qq.SingleOrDefault
            If q IsNot Nothing Then
                temp = q.交易控制
            End If
        End If
        Return temp
    End Function
#End Region

#Region " 統一編號 "
    ''' <summary>
    ''' Returns 統一編號 as stored, with no VFunction.IsNull fallback, or String.Empty when the code is
    ''' empty or no customer matches.
    ''' </summary>
    Public Function Take_客戶_統一編號(ByVal ss代號 As String) As String
        Dim temp = String.Empty

        If String.IsNullOrEmpty(ss代號) Then
            '空字串
        Else
            Dim qq = From r In Me.LSX11客戶 Where r.客戶代號 = ss代號 Select r
            Dim q = qq.SingleOrDefault
            If q IsNot Nothing Then
                temp = q.統一編號
            End If
        End If
        Return temp
    End Function
#End Region

#Region " 客戶資料 "

#Region " String "
    ''' <summary>
    ''' Reads any single column of [dbo].[X11客戶資料] as a string for one customer. The column name is
    ''' spliced into the SQL inside brackets with each ] doubled, so a]b becomes [a]]b] and stays
    ''' one identifier. The code goes through ExecuteQuery's {0} placeholder, which LINQ to SQL
    ''' sends as a parameter.
    ''' </summary>
    Public Function Take_客戶_String(ByVal ss代號 As String, ByVal ss欄位名稱 As String) As String
        Dim temp As String = String.Empty
        If String.IsNullOrEmpty(ss代號) Then
            '空字串
        Else
            Dim ssSQL As String
            ssSQL = "SELECT TOP (1) [" & Replace(ss欄位名稱, "]", "]]") & "] FROM [dbo].[X11客戶資料] WHERE [客戶代號] = {0}"
            Try
                Dim qqB = Me.ExecuteQuery(Of String)(ssSQL, ss代號)
                Dim qB = qqB.ToList
                ' ToList buffers the result so it can be counted. A count of 0 means no customer
                ' row and leaves String.Empty.
                If qB.Count = 1 Then
                    temp = VFunction.IsNull(qB(0), "")
                End If
            Catch ex As Exception
                temp = String.Empty
                Throw ex
            End Try
        End If
        Return temp
    End Function

    Public Function Take_客戶_Integer(ByVal ss代號 As String, ByVal ss欄位名稱 As String) As Integer
        Dim ssConn As String
        Dim temp As Integer = 0
        ssConn = Me.Connection.ConnectionString
        If String.IsNullOrEmpty(ss代號) Then
            '空字串
        Else
            Dim ssSQL As String
            ssSQL = "SELECT TOP (1) [" & Replace(ss欄位名稱, "]", "]]") & "] FROM [dbo].[X11客戶資料] WHERE [客戶代號] = @客戶代號"
            Using cn As New SqlConnection(ssConn)
                Using cmd As New SqlCommand(ssSQL, cn)
                    Try
                        cmd.CommandType = CommandType.Text
                        cmd.Parameters.AddWithValue("@客戶代號", ss代號)
                        cn.Open()
                        ' When no row matches, ExecuteScalar returns Nothing, which CInt turns
                        ' into 0. A NULL column arrives as DBNull, which CInt cannot convert, so
                        ' that case lands in the Catch.
                        temp = CInt(cmd.ExecuteScalar())
                    Catch ex As Exception
                        ' Unlike the ExecuteQuery methods, failures are logged and not rethrown,
                        ' and -1 is returned in their place.
                        temp = -1
                        App錯誤訊息.Write_錯誤訊息(ex)
                    Finally
                        cn.Close()
                    End Try
                End Using
            End Using
        End If
        Return temp
    End Function

    ''' <summary>
    ''' Boolean version of Take_客戶_Integer, using the same separate connection, parameter and
    ''' bracket-escaped column.
    ''' </summary>
    Public Function Take_客戶_Boolean(ByVal ss代號 As String, ByVal ss欄位名稱 As String) As Boolean
        Dim ssConn As String
        Dim temp As Boolean = False
        ssConn = Me.Connection.ConnectionString
        If String.IsNullOrEmpty(ss代號) Then
            '空字串
        Else
            Dim ssSQL As String
            ssSQL = "SELECT TOP (1) [" & Replace(ss欄位名稱, "]", "]]") & "] FROM [dbo].[X11客戶資料] WHERE [客戶代號] = @客戶代號"
            Using cn As New SqlConnection(ssConn)
                Using cmd As New SqlCommand(ssSQL, cn)
                    Try
                        cmd.CommandType = CommandType.Text
                        cmd.Parameters.AddWithValue("@客戶代號", ss代號)
                        cn.Open()
                        ' No row gives Nothing, which CBool turns into False. DBNull raises an
                        ' exception that is caught, so False covers a missing customer, a null
                        ' column and a failed query alike.
                        temp = CBool(cmd.ExecuteScalar())
                    Catch ex As Exception
                        temp = False
                        App錯誤訊息.Write_錯誤訊息(ex)
                    Finally
                        cn.Close()
                    End Try
                End Using
            End Using
        End If
        Return temp
    End Function

    ''' <summary>
    ''' Each of these one-line wrappers returns whatever Take_客戶_String yields for the code and the
    ''' column argument it passes. An empty code therefore returns String.Empty without touching the
    ''' database.
    ''' </summary>
    Public Function Take_客戶_INVOICE首碼(ByVal ss代號 As String) As String
        Return Me.Take_客戶_String(ss代號, "")
    End Function
    Public Function Take_客戶_寶號(ByVal ss代號 As String) As String
        Return Me.Take_客戶_String(ss代號, "")
    End Function
    Public Function Take_客戶_發票抬頭(ByVal ss代號 As String) As String
        Return Me.Take_客戶_String(ss代號, "")
    End Function
    Public Function Take_客戶_接洽人員(ByVal ss代號 As String) As String
        Return Me.Take_客戶_String(ss代號, "")
    End Function
    Public Function Take_客戶_郵遞區號(ByVal ss代號 As String) As String
        Return Me.Take_客戶_String(ss代號, "")
    End Function

    Public Function Take_客戶_電話(ByVal ss代號 As String) As String
        Return Me.Take_客戶_String(ss代號, "")
    End Function

    Public Function Take_客戶_傳真(ByVal ss代號 As String) As String
        Return Me.Take_客戶_String(ss代號, "")
    End Function

    Public Function Take_客戶_縣市鄉鎮(ByVal ss代號 As String) As String
        Return Me.Take_客戶_String(ss代號, "")
    End Function


    Public Function Take_客戶_公司地址(ByVal ss代號 As String) As String
        Return Me.Take_客戶_String(ss代號, "")
    End Function

    Public Function Take_客戶_支付方式(ByVal ss代號 As String) As String
        Return Me.Take_客戶_String(ss代號, "")
    End Function
#End Region

#Region " Enum "
    ''' <summary>
    ''' Reads 發票方式 as a Byte and casts it to E0_發票方式. 月結一次開 is returned for an empty code or no row.
    ''' The CType cast accepts any Byte, even one that matches no enum member.
    ''' </summary>
    Public Function Take_客戶_發票方式E(ByVal ss代號 As String) As E0_發票方式
        Dim temp As E0_發票方式 = E0_發票方式.月結一次開
        If String.IsNullOrEmpty(ss代號) Then
            '空字串
        Else
            Dim ssSQL As String
            ssSQL = "SELECT TOP (1) [發票方式] FROM [dbo].[X11客戶資料] WHERE [客戶代號] = {0}"
            Try
                Dim qqB = Me.ExecuteQuery(Of Byte)(ssSQL, ss代號)
                Dim qB = qqB.ToList
                If qB.Count = 1 Then
                    ' The enum value comes straight from the stored byte with no range check.
                    temp = CType(qB(0), E0_發票方式)
                End If
            Catch ex As Exception
                temp = E0_發票方式.月結一次開
                Throw ex
            End Try
        End If
        Return temp
    End Function

#End Region

#Region " Byte "
    ''' <summary>
    ''' Returns 帳單格式, giving 0 for an empty code, no row or a stored 0. Query errors are rethrown.
    ''' </summary>
    Public Function Take_客戶_帳單格式(ByVal ss代號 As String) As Byte
        Dim temp As Byte = 0
        If String.IsNullOrEmpty(ss代號) Then
            '空字串
        Else
            Dim ssSQL As String
            ssSQL = "SELECT TOP (1) [帳單格式] FROM [dbo].[X11客戶資料] WHERE [客戶代號] = {0}"
            Try
                Dim qqB = Me.ExecuteQuery(Of Byte)(ssSQL, ss代號)
                Dim qB = qqB.ToList
                If qB.Count = 1 AndAlso qB(0) > 0 Then
                    temp = qB(0)
                End If
            Catch ex As Exception
                temp = 0
                Throw ex
            End Try
        End If
        Return temp
    End Function

    ''' <summary>
    ''' Same lookup as Take_客戶_帳單格式, applied to the 帳單排序 column.
    ''' </summary>
    Public Function Take_客戶_帳單排序(ByVal ss代號 As String) As Byte
        Dim temp As Byte = 0
        If String.IsNullOrEmpty(ss代號) Then
            '空字串
        Else
            Dim ssSQL As String
            ssSQL = "SELECT TOP (1) [帳單排序] FROM [dbo].[X11客戶資料] WHERE [客戶代號] = {0}"
            Try
                Dim qqB = Me.ExecuteQuery(Of Byte)(ssSQL, ss代號)
                Dim qB = qqB.ToList
                If qB.Count = 1 AndAlso qB(0) > 0 Then
                    temp = qB(0)
                End If
            Catch ex As Exception
                temp = 0
                Throw ex
            End Try
        End If
        Return temp
    End Function


#End Region

#Region " Int32 key "
    ''' <summary>
    ''' Reads the 開發業務 staff id and turns it into a name through Take_員工_姓名, but only when the id is
    ''' positive. An id of 0 or below gives String.Empty. Take_客戶_開發序號 reads the same column but
    ''' returns the id itself.
    ''' </summary>
    Public Function Take_客戶_開發業務(ByVal ss代號 As String) As String
        Dim temp As String = String.Empty

        If String.IsNullOrEmpty(ss代號) Then
            '空字串
        Else

            Dim ssSQL As String
            ssSQL = "SELECT TOP (1) [開發業務] FROM [dbo].[X11客戶資料] WHERE [客戶代號] = {0}"
            Try
                Dim qqB = Me.ExecuteQuery(Of Int32)(ssSQL, ss代號)
                Dim qB = qqB.ToList
                If qB.Count = 1 AndAlso qB(0) > 0 Then
                    ' The name comes from a second lookup, so any exception Take_員工_姓名 raises is
                    ' caught here and rethrown.
                    temp = Me.Take_員工_姓名(qB(0))
                End If
            Catch ex As Exception
                temp = String.Empty
                Throw ex
            End Try
        End If
        Return temp
    End Function

    ''' <summary>
    ''' Name lookup for the 服務業務 id, built the same way as Take_客戶_開發業務. Take_客戶_服務序號 returns the
    ''' raw id.
    ''' </summary>
    Public Function Take_客戶_服務業務(ByVal ss代號 As String) As String
        Dim temp As String = String.Empty

        If String.IsNullOrEmpty(ss代號) Then
            '空字串
        Else

            Dim ssSQL As String
            ssSQL = "SELECT TOP (1) [服務業務] FROM [dbo].[X11客戶資料] WHERE [客戶代號] = {0}"
            Try
                Dim qqB = Me.ExecuteQuery(Of Int32)(ssSQL, ss代號)
                Dim qB = qqB.ToList
                If qB.Count = 1 AndAlso qB(0) > 0 Then
                    temp = Me.Take_員工_姓名(qB(0))
                End If
            Catch ex As Exception
                temp = String.Empty
                Throw ex
            End Try
        End If
        Return temp
    End Function

    ''' <summary>
    ''' Name lookup for the 助理業務 id, following the same positive-id rule. Take_客戶_助理序號 returns the
    ''' raw id.
    ''' </summary>
    Public Function Take_客戶_助理業務(ByVal ss代號 As String) As String
        Dim temp As String = String.Empty

        If String.IsNullOrEmpty(ss代號) Then
            '空字串
        Else

            Dim ssSQL As String
            ssSQL = "SELECT TOP (1) [助理業務] FROM [dbo].[X11客戶資料] WHERE [客戶代號] = {0}"
            Try
                Dim qqB = Me.ExecuteQuery(Of Int32)(ssSQL, ss代號)
                Dim qB = qqB.ToList
                If qB.Count = 1 AndAlso qB(0) > 0 Then
                    temp = Me.Take_員工_姓名(qB(0))
                End If
            Catch ex As Exception
                temp = String.Empty
                Throw ex
            End Try
        End If
        Return temp
    End Function

    ''' <summary>
    ''' Name lookup for the 美工人員 id. Take_客戶_美工序號 returns the raw id.
    ''' </summary>
    Public Function Take_客戶_美工人員(ByVal ss代號 As String) As String
        Dim temp As String = String.Empty

        If String.IsNullOrEmpty(ss代號) Then
            '空字串
        Else

            Dim ssSQL As String
            ssSQL = "SELECT TOP (1) [美工人員] FROM [dbo].[X11客戶資料] WHERE [客戶代號] = {0}"
            Try
                Dim qqB = Me.ExecuteQuery(Of Int32)(ssSQL, ss代號)
                Dim qB = qqB.ToList
                If qB.Count = 1 AndAlso qB(0) > 0 Then
                    temp = Me.Take_員工_姓名(qB(0))
                End If
            Catch ex As Exception
                temp = String.Empty
                Throw ex
            End Try
        End If
        Return temp
    End Function


    ''' <summary>
    ''' Name lookup for the 大圖人員 id. It is the only staff column in this group with no matching
    ''' id-returning method.
    ''' </summary>
    Public Function Take_客戶_大圖人員(ByVal ss代號 As String) As String
        Dim temp As String = String.Empty

        If String.IsNullOrEmpty(ss代號) Then
            '空字串
        Else

            Dim ssSQL As String
            ssSQL = "SELECT TOP (1) [大圖人員] FROM [dbo].[X11客戶資料] WHERE [客戶代號] = {0}"
            Try
                Dim qqB = Me.ExecuteQuery(Of Int32)(ssSQL, ss代號)
                Dim qB = qqB.ToList
                If qB.Count = 1 AndAlso qB(0) > 0 Then
                    temp = Me.Take_員工_姓名(qB(0))
                End If
            Catch ex As Exception
                temp = String.Empty
                Throw ex
            End Try
        End If
        Return temp
    End Function


    ''' <summary>
    ''' Returns the raw 開發業務 id. Any value that is not positive maps to 0, so a stored -5 returns 0,
    ''' the same as a missing customer.
    ''' </summary>
    Public Function Take_客戶_開發序號(ByVal ss代號 As String) As Int32
        Dim temp As Int32 = 0

        If String.IsNullOrEmpty(ss代號) Then
            '空字串
        Else

            Dim ssSQL As String
            ssSQL = "SELECT TOP (1) [開發業務] FROM [dbo].[X11客戶資料] WHERE [客戶代號] = {0}"
            Try
                Dim qqB = Me.ExecuteQuery(Of Int32)(ssSQL, ss代號)
                Dim qB = qqB.ToList
                If qB.Count = 1 AndAlso qB(0) > 0 Then
                    temp = qB(0)
                End If
            Catch ex As Exception
                temp = 0
                Throw ex
            End Try
        End If
        Return temp
    End Function

    ''' <summary>
    ''' Raw 服務業務 id, with the same positive-only rule and a default of 0.
    ''' </summary>
    Public Function Take_客戶_服務序號(ByVal ss代號 As String) As Int32
        Dim temp As Int32 = 0

        If String.IsNullOrEmpty(ss代號) Then
            '空字串
        Else

            Dim ssSQL As String
            ssSQL = "SELECT TOP (1) [服務業務] FROM [dbo].[X11客戶資料] WHERE [客戶代號] = {0}"
            Try
                Dim qqB = Me.ExecuteQuery(Of Int32)(ssSQL, ss代號)
                Dim qB = qqB.ToList
                If qB.Count = 1 AndAlso qB(0) > 0 Then
                    temp = qB(0)
                End If
            Catch ex As Exception
                temp = 0
                Throw ex
            End Try
        End If
        Return temp
    End Function

    ''' <summary>
    ''' Raw 助理業務 id, with the same positive-only rule and a default of 0.
    ''' </summary>
    Public Function Take_客戶_助理序號(ByVal ss代號 As String) As Int32
        Dim temp As Int32 = 0

        If String.IsNullOrEmpty(ss代號) Then
            '空字串
        Else

            Dim ssSQL As String
            ssSQL = "SELECT TOP (1) [助理業務] FROM [dbo].[X11客戶資料] WHERE [客戶代號] = {0}"
            Try
                Dim qqB = Me.ExecuteQuery(Of Int32)(ssSQL, ss代號)
                Dim qB = qqB.ToList
                If qB.Count = 1 AndAlso qB(0) > 0 Then
                    temp = qB(0)
                End If
            Catch ex As Exception
                temp = 0
                Throw ex
            End Try
        End If
        Return temp
    End Function

    ''' <summary>
    ''' Raw 美工人員 id, with the same positive-only rule and a default of 0.
    ''' </summary>
    Public Function Take_客戶_美工序號(ByVal ss代號 As String) As Int32
        Dim temp As Int32 = 0

        If String.IsNullOrEmpty(ss代號) Then
            '空字串
        Else

            Dim ssSQL As String
            ssSQL = "SELECT TOP (1) [美工人員] FROM [dbo].[X11客戶資料] WHERE [客戶代號] = {0}"
            Try
                Dim qqB = Me.ExecuteQuery(Of Int32)(ssSQL, ss代號)
                Dim qB = qqB.ToList
                If qB.Count = 1 AndAlso qB(0) > 0 Then
                    temp = qB(0)
                End If
            Catch ex As Exception
                temp = 0
                Throw ex
            End Try
        End If
        Return temp
    End Function


#End Region

#End Region


End Class
