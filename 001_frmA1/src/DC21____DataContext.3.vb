' Extends the LINQ to SQL data context with lookup helpers. Some read one named column from the
' personnel table by 序 or 代號 through raw SQL. Others turn a date into a four-character year-month
' code, optionally moved to the next month after a customer's or supplier's cut-off day, or map
' values between the paper, print-spec and finished-product tables. Empty input or no matching row
' yields an empty string, an empty Date?, or 1 for the cut count; failed SQL queries are rethrown
' to the caller.
Partial Public Class DC21常駐資料DataContext
    Inherits Global.System.Data.Linq.DataContext

  '=== 綜合 序
  Public Function Take_員工_String(ByVal nn序 As Integer, ByVal ss欄位名稱 As String) As String
    Take_員工_String = String.Empty       ' 字串
    If Not String.IsNullOrEmpty(nn序) Then
      ' The column name is wrapped in brackets with any ] doubled, so it is read as one
      ' identifier; the integer key is formatted straight into the text.
      Dim ss As String = "SELECT TOP (1) [" & Replace(ss欄位名稱, "]", "]]") & "] FROM [dbo].[X01人事資料] WHERE [序] = {0}"
      ss = String.Format(ss, nn序)
      Try
        Dim q = Me.ExecuteQuery(Of String)(ss).ToList
        ' TOP (1) returns at most one row, so zero rows leaves the empty-string default.
        If q.Count = 1 Then
          Take_員工_String = Vic.VFunction.IsNull(q(0), "")
        End If
      Catch ex As Exception
        Take_員工_String = String.Empty
        Throw ex
      End Try
    End If
  End Function

  '=== 員工 代號
  Public Function Take_員工_DateTime(ByVal ss代號 As String, ByVal ss欄位名稱 As String) As Date?
    Take_員工_DateTime = New Date?              ' 日期
    If Not String.IsNullOrEmpty(ss代號) Then
      Dim ss As String = "SELECT TOP (1) [" & Replace(ss欄位名稱, "]", "]]") & "] FROM [dbo].[X01人事資料] WHERE [代號] = {0}"
      Try
        ' Here {0} is passed as a query parameter bound to ss代號, unlike the integer overloads,
        ' which format the number into the SQL text.
        Dim q = Me.ExecuteQuery(Of Date?)(ss, ss代號).ToList
        If q.Count = 1 Then
          ' A database NULL in the column keeps the empty Date? default.
          If q(0) IsNot Nothing Then Take_員工_DateTime = q(0)
        End If
      Catch ex As Exception
        Take_員工_DateTime = New Date?
        Throw ex
      End Try
    End If
  End Function
  '=== 員工 序號
  Public Function Take_員工_DateTime(ByVal nn序 As Integer, ByVal ss欄位名稱 As String) As Date?
    Take_員工_DateTime = New Date?              ' 日期
    If Not String.IsNullOrEmpty(nn序) Then
      Dim ss As String = "SELECT TOP (1) [" & Replace(ss欄位名稱, "]", "]]") & "] FROM [dbo].[X01人事資料] WHERE [序] = {0}"
      ss = String.Format(ss, nn序)
      Try
        Dim q = Me.ExecuteQuery(Of Date?)(ss).ToList
        If q.Count = 1 Then
          If q(0) IsNot Nothing Then Take_員工_DateTime = q(0)
        End If
      Catch ex As Exception
        Take_員工_DateTime = New Date?
        Throw ex
      End Try
    End If
  End Function

  '=== 月份
  '--- 正常月份 
  Public Function Take_月份_正常(ByVal dDate As DateTime?) As String
    Take_月份_正常 = String.Empty
    If dDate.HasValue Then
      Dim sAr, sMo As String
      ' The last two digits of a four-digit year, e.g. 2024 gives "24"; a year below 1000 is too
      ' short and Substring throws.
      sAr = dDate.Value.Year.ToString.Substring(2, 2)
      ' Adding 1000 zero-pads the month: March gives 1003, and characters 2–3 are "03".
      sMo = (dDate.Value.Month + 1000).ToString.Substring(2, 2)
      Take_月份_正常 = sAr & sMo
    End If
  End Function
  '--- 客戶月份  
  Public Function Take_月份_客戶(ByVal dDate As DateTime?, ByVal ss客戶代號 As String) As String
    Take_月份_客戶 = String.Empty
    If dDate.HasValue AndAlso Not String.IsNullOrEmpty(ss客戶代號) Then
      Dim sAr, sMo As String
      Dim drCU As DC21.LSX11客戶 = Nothing
      Dim nn結帳日 As Integer = 0

      '--- 客戶 資料
      drCU = Take_客戶_Row(ss客戶代號)
      ' A missing customer row leaves the cut-off day at 0, which skips the adjustment below.
      If drCU IsNot Nothing Then nn結帳日 = drCU.結帳日
      '--- 月份 調整
      If nn結帳日 > 0 Then
        ' Days after the cut-off belong to the next month: with cut-off 25, 2024-12-28 becomes
        ' 2025-01-28 and gives "2501", while the 25th itself stays "2412".
        If dDate.Value.Day > nn結帳日 Then
          dDate = dDate.Value.AddMonths(1)
        End If
      End If
      sAr = dDate.Value.Year.ToString.Substring(2, 2)
      sMo = (dDate.Value.Month + 1000).ToString.Substring(2, 2)
      Take_月份_客戶 = sAr & sMo
    End If
  End Function
  '--- 廠商月份
  Public Function Take_月份_廠商(ByVal dDate As DateTime?, ByVal ss廠商代號 As String) As String
    Take_月份_廠商 = String.Empty
    If dDate.HasValue AndAlso Not String.IsNullOrEmpty(ss廠商代號) Then
      Dim sAr, sMo As String
      Dim drSX As DC21.LSX21廠商 = Nothing
      Dim nn結帳日 As Integer = 0

      '--- 廠商 資料
      drSX = Take_廠商_Row(ss廠商代號)
      ' Same cut-off rule as the customer version, read from the supplier row.
      If drSX IsNot Nothing Then nn結帳日 = drSX.結帳日
      '--- 月份 調整
      If nn結帳日 > 0 Then
        If dDate.Value.Day > nn結帳日 Then
          dDate = dDate.Value.AddMonths(1)
        End If
      End If
      sAr = dDate.Value.Year.ToString.Substring(2, 2)
      sMo = (dDate.Value.Month + 1000).ToString.Substring(2, 2)
      Take_月份_廠商 = sAr & sMo
    End If
  End Function

  '=== 規格 來紙
  Public Function Get來紙規格1(ByVal ss來紙尺寸 As String) As String
    Get來紙規格1 = ""
    If Not String.IsNullOrEmpty(ss來紙尺寸) Then
      ' FirstOrDefault without ordering, so when several rows share a size, which match wins is
      ' not fixed.
      Dim fi = (From r In Me.L11來紙規格 Where r.來紙尺寸 = ss來紙尺寸).FirstOrDefault
      If fi IsNot Nothing Then Get來紙規格1 = Vic.VFunction.IsNull(fi.來紙規格, "")
    End If
  End Function
  Public Function Get來紙規格2(ByVal ss付印規格 As String) As String
    Get來紙規格2 = ""
    If Not String.IsNullOrEmpty(ss付印規格) Then
      ' Maps a print spec to the paper spec stored on the print-spec row, not on the paper table.
      Dim fi = (From r In Me.L12付印規格 Where r.付印規格 = ss付印規格).FirstOrDefault
      If fi IsNot Nothing Then Get來紙規格2 = Vic.VFunction.IsNull(fi.來紙規格, "")
    End If
  End Function
  Public Function Get來紙尺寸(ByVal ss來紙規格 As String) As String
    Get來紙尺寸 = ""
    If Not String.IsNullOrEmpty(ss來紙規格) Then
      ' Reverse of Get來紙規格1: a paper spec back to its paper size.
      Dim fi = (From r In Me.L11來紙規格 Where r.來紙規格 = ss來紙規格).FirstOrDefault
      If fi IsNot Nothing Then Get來紙尺寸 = Vic.VFunction.IsNull(fi.來紙尺寸, "")
    End If
  End Function

  '=== 規格 付印
  Public Function Get付印尺寸(ByVal ss付印規格 As String) As String
    Get付印尺寸 = ""
    If Not String.IsNullOrEmpty(ss付印規格) Then
      Dim fi = (From r In Me.L12付印規格 Where r.付印規格 = ss付印規格).FirstOrDefault
      If fi IsNot Nothing Then Get付印尺寸 = Vic.VFunction.IsNull(fi.付印尺寸, "")
    End If
  End Function

  '=== 付印 開紙
  Public Function Get裁切開數(ByVal ss付印規格 As String) As Integer
    Get裁切開數 = 1
    If Not String.IsNullOrEmpty(ss付印規格) Then
      Dim fi = (From r In Me.L12付印規格 Where r.付印規格 = ss付印規格).FirstOrDefault
      If fi IsNot Nothing Then
        ' A NULL count becomes 0 and is then raised to 1, so the result is never below 1.
        Get裁切開數 = Vic.VFunction.IsNull(fi.裁切開數, 0)
        Get裁切開數 = IIf(Get裁切開數 < 1, 1, Get裁切開數)
      End If
    End If
  End Function

  '=== 成品 尺寸
  Public Function Get成品尺寸(ByVal ss成品規格 As String) As String
    Get成品尺寸 = ""
    If Not String.IsNullOrEmpty(ss成品規格) Then
      ' Sorted by 每台頁數 descending, so the row with the most pages wins when several share one
      ' product spec.
      Dim sr = (From r In Me.L13成品規格 Where r.成品規格 = ss成品規格 Select r Order By r.每台頁數 Descending).ToList
      If sr.Count > 0 Then Get成品尺寸 = Vic.VFunction.IsNull(sr(0).成品尺寸, "")
    End If
  End Function
  Public Function Get成品規格(ByVal ss成品尺寸 As String) As String
    Get成品規格 = ""
    If Not String.IsNullOrEmpty(ss成品尺寸) Then
      ' Reverse lookup with no ordering, so the first matching row decides.
      Dim fi = (From r In Me.L13成品規格 Where r.成品尺寸 = ss成品尺寸).FirstOrDefault
      If fi IsNot Nothing Then Get成品規格 = Vic.VFunction.IsNull(fi.成品規格, "")
    End If
  End Function

  '=== 出貨 付印
  Public Function Get付印規格1(ByVal ss付印尺寸 As String) As String
    Get付印規格1 = ""
    If Not String.IsNullOrEmpty(ss付印尺寸) Then
      ' A print size back to its print spec; the first matching row decides.
      Dim fi = (From r In Me.L12付印規格 Where r.付印尺寸 = ss付印尺寸).FirstOrDefault
      If fi IsNot Nothing Then Get付印規格1 = Vic.VFunction.IsNull(fi.付印規格, "")
    End If
  End Function
  Public Function Get付印規格2(ByVal ss成品規格 As String) As String
    Get付印規格2 = ""
    If Not String.IsNullOrEmpty(ss成品規格) Then
      ' Same ordering as Get成品尺寸, so both read their values from the same row.
      Dim sr = (From r In Me.L13成品規格 Where r.成品規格 = ss成品規格 Select r Order By r.每台頁數 Descending).ToList
      If sr.Count > 0 Then Get付印規格2 = Vic.VFunction.IsNull(sr(0).付印規格, "")
    End If
  End Function

End Class
