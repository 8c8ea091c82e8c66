' Adds lookup helpers to this LINQ to SQL data context that turn codes, short names or recipient
' names into delivery places, customers and suppliers. Each reader starts from a default (0, empty
' string, Nothing, False or a fixed enum value) and replaces it only when a matching row is found.
' The customer and supplier row readers try the code first, then the short name, and turn away
' rows whose 暫停交易 is set by showing a critical message box. The two supplier left-part helpers
' pair up: one cuts a short name at its first hyphen, and the other finds a supplier by such a
' fragment.
Partial Public Class DC21常駐資料DataContext
    Inherits System.Data.Linq.DataContext

    ''' <summary>
    ''' Returns the 序 of the first X12送貨地點 row matching both customer code and short name. Callers
    ''' get 0 both for an empty argument and for no match, so 0 means "not found".
    ''' </summary>
    Public Function Take_送貨_X12序號(ByVal ss客戶代號 As String, ByVal ss送貨簡稱 As String) As Integer
      Take_送貨_X12序號 = 0
      If Not (String.IsNullOrEmpty(ss客戶代號) OrElse String.IsNullOrEmpty(ss送貨簡稱)) Then
         Dim row = X12送貨地點.FirstOrDefault(Function(r) r.客戶代號 = ss客戶代號 AndAlso r.簡稱 = ss送貨簡稱)
         If row IsNot Nothing Then
            Take_送貨_X12序號 = row.序
         End If
      End If
    End Function

    ''' <summary>
    ''' Same lookup as the short-name version, but it matches the recipient column 稱呼 instead of 簡稱.
    ''' </summary>
    Public Function Take_送貨_X12序號_收件人(ByVal ss客戶代號 As String, ByVal ss收件人 As String) As Integer
      Take_送貨_X12序號_收件人 = 0
      If Not (String.IsNullOrEmpty(ss客戶代號) OrElse String.IsNullOrEmpty(ss收件人)) Then
        Dim row = X12送貨地點.FirstOrDefault(Function(r) r.客戶代號 = ss客戶代號 AndAlso r.稱呼 = ss收件人)
        If row IsNot Nothing Then
          Take_送貨_X12序號_收件人 = row.序
        End If
      End If
    End Function

    Public Function Take_送貨_是否存在(ByVal ss客戶代號 As String, ByVal ss送貨簡稱 As String) As Boolean
      Take_送貨_是否存在 = False
      ' Unlike the two 序 readers, there is no empty check here, so an empty or Nothing argument
      ' goes into the query unchanged.
      Dim row = X12送貨地點.FirstOrDefault(Function(r) r.客戶代號 = ss客戶代號 AndAlso r.簡稱 = ss送貨簡稱)
      Take_送貨_是否存在 = Not (row Is Nothing)
    End Function


    ' Customer readers on LSX11客戶, written from their callers after the supplier ones here.
    Public Function Take_客戶_Row(ByVal ss代號或簡稱 As String) As DC21.LSX11客戶
      Take_客戶_Row = Nothing
      If Not String.IsNullOrEmpty(ss代號或簡稱) Then
        ' The code is tried before the short name, so text that equals one customer's code and
        ' another's short name resolves to the code's owner. SingleOrDefault throws if more than
        ' one row matches either test.
        Take_客戶_Row = LSX11客戶.SingleOrDefault(Function(r) r.客戶代號 = ss代號或簡稱)
        If Take_客戶_Row Is Nothing Then
          Take_客戶_Row = LSX11客戶.SingleOrDefault(Function(r) r.客戶簡稱 = ss代號或簡稱)
        End If
      End If
      If Take_客戶_Row IsNot Nothing Then
        ' Any value in 暫停交易 counts as suspended. The message box is shown here, so a Nothing
        ' result can mean either not found or suspended.
        If Take_客戶_Row.暫停交易.HasValue Then
          MsgBox("客戶代號: < " & Take_客戶_Row.客戶代號 & "> 已 暫停交易 ...   ", vbCritical, "禁止操作:")
          Take_客戶_Row = Nothing
        End If
      End If
    End Function

    Public Function Take_客戶_簡稱(ByVal ss代號 As String) As String
      Take_客戶_簡稱 = ""
      If Not String.IsNullOrEmpty(ss代號) Then
        Dim row = LSX11客戶.SingleOrDefault(Function(r) r.客戶代號 = ss代號)
        If row IsNot Nothing Then Take_客戶_簡稱 = row.客戶簡稱
      End If
    End Function

    Public Function Take_客戶_幣別E(ByVal ss代號 As String) As E0_幣別      '[帳款幣別] E0
      ' The default is the settlement currency from SYS, used when the code is empty or unknown.
      Take_客戶_幣別E = Dim_Module.SYS.參數A_E1決算幣別
      If Not String.IsNullOrEmpty(ss代號) Then
        Dim row = LSX11客戶.SingleOrDefault(Function(r) r.客戶代號 = ss代號)
        If row IsNot Nothing Then Take_客戶_幣別E = CType(row.帳款幣別, E0_幣別)
      End If
    End Function

    Public Function Take_客戶_東莞_帳單分帳E(ByVal ss代號 As String) As EI_訂單分帳      '[業務歸屬] as 分帳E
      ' X稅票 is returned when the code is empty or no customer matches.
      Take_客戶_東莞_帳單分帳E = EI_訂單分帳.X稅票
      If Not String.IsNullOrEmpty(ss代號) Then
        Dim row = LSX11客戶.SingleOrDefault(Function(r) r.客戶代號 = ss代號)
        If row IsNot Nothing Then Take_客戶_東莞_帳單分帳E = row.分帳E
      End If
    End Function

    Public Function Take_廠商_Row(ByVal ss代號或簡稱 As String) As DC21.LSX21廠商
      Take_廠商_Row = Nothing
      If Not String.IsNullOrEmpty(ss代號或簡稱) Then
        Take_廠商_Row = LSX21廠商.SingleOrDefault(Function(r) r.廠商代號 = ss代號或簡稱)
        If Take_廠商_Row Is Nothing Then
          Take_廠商_Row = LSX21廠商.SingleOrDefault(Function(r) r.廠商簡稱 = ss代號或簡稱)
        End If
      End If
      If Take_廠商_Row IsNot Nothing Then
        If Take_廠商_Row.暫停交易.HasValue Then
          MsgBox("廠商代號: < " & Take_廠商_Row.廠商代號 & "> 已 暫停交易 ...   ", vbCritical, "禁止操作:")
          Take_廠商_Row = Nothing
        End If
      End If
    End Function

    ''' <summary>
    ''' Same code-then-short-name lookup and suspension check as Take_廠商_Row, run against LSX21廠商H
    ''' and its row type.
    ''' </summary>
    Public Function Take_廠商_RowH(ByVal ss代號或簡稱 As String) As DC21.LSX21廠商H
      Take_廠商_RowH = Nothing
      If Not String.IsNullOrEmpty(ss代號或簡稱) Then
        Take_廠商_RowH = LSX21廠商H.SingleOrDefault(Function(r) r.廠商代號 = ss代號或簡稱)
        If Take_廠商_RowH Is Nothing Then
          Take_廠商_RowH = LSX21廠商H.SingleOrDefault(Function(r) r.廠商簡稱 = ss代號或簡稱)
        End If
      End If
      If Take_廠商_RowH IsNot Nothing Then
        If Take_廠商_RowH.暫停交易.HasValue Then
          MsgBox("廠商代號: < " & Take_廠商_RowH.廠商代號 & "> 已 暫停交易 ...   ", vbCritical, "禁止操作:")
          Take_廠商_RowH = Nothing
        End If
      End If
    End Function

    Public Function Take_廠商_代號(ByVal ss簡稱 As String) As String
      Take_廠商_代號 = ""
      If Not String.IsNullOrEmpty(ss簡稱) Then
        Dim row = LSX21廠商.SingleOrDefault(Function(r) r.廠商簡稱 = ss簡稱)
        If row IsNot Nothing Then
          Take_廠商_代號 = row.廠商代號
        End If
      End If
    End Function


    Public Function Take_廠商_簡稱Array(ByVal Iss本機自動完成 As Boolean) As String()
      Take_廠商_簡稱Array = {}
      ' Returns an empty array unless the SYS setting or the caller's flag is on. Names are read
      ' through TOP_DC常駐, not this instance, skipping suspended suppliers and sorted by short
      ' name.
      If SYS.自動完成_廠商簡稱 OrElse Iss本機自動完成 Then
        Take_廠商_簡稱Array = (From r In TOP_DC常駐.LSX21廠商
                               Where r.暫停交易 Is Nothing Order By r.廠商簡稱
                               Select r.廠商簡稱).ToArray
      End If

    End Function

    Public Function Take_廠商_簡稱(ByVal ss代號 As String) As String
      Take_廠商_簡稱 = ""
      If Not String.IsNullOrEmpty(ss代號) Then
        Dim row = LSX21廠商.SingleOrDefault(Function(r) r.廠商代號 = ss代號)
        If row IsNot Nothing Then
          Take_廠商_簡稱 = row.廠商簡稱
        End If
      End If
    End Function

    Public Function Take_廠商_簡稱左(ByVal ss代號 As String) As String
      Dim S02 As String = String.Empty
      Dim S簡稱裝 As String = String.Empty
      If Not String.IsNullOrEmpty(ss代號) Then
        ' An empty code leaves S簡稱裝 empty, so the result is "". When the lookup yields nothing,
        ' the code itself is cut instead.
        S簡稱裝 = Take_廠商_String(ss代號, "")
        If String.IsNullOrEmpty(S簡稱裝) Then S簡稱裝 = ss代號
      End If
      ' The cut is at the first hyphen only: "ABC-2-9" gives "ABC", "ABC" stays whole, and "-X"
      ' gives "".
      If S簡稱裝.Contains("-") Then
        Dim j = S簡稱裝.IndexOf("-")
        S02 = S簡稱裝.Substring(0, j)
      Else
        S02 = S簡稱裝
      End If
      Take_廠商_簡稱左 = S02
    End Function

    Public Function Take_廠商左_廠商代號(ByVal ss簡稱左 As String) As String
      Take_廠商左_廠商代號 = String.Empty
      If Not String.IsNullOrEmpty(ss簡稱左) Then
        ' This is a substring match anywhere in the short name, and the query has no Order By. So
        ' "AB" may return the code of a supplier named "XAB-1" if that row comes first.
        Dim R1 = LSX21廠商.FirstOrDefault(Function(r) r.廠商簡稱.Contains(ss簡稱左))
        If R1 IsNot Nothing Then
          Take_廠商左_廠商代號 = R1.廠商代號
        End If
      End If
    End Function


 End Class
