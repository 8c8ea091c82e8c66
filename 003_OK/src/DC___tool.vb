' Extends the order data context with lookups, number generators and list fillers for the order,
' shipping and large-format modules. Work-order numbers are built from the highest existing
' B0C工單編號 matching a prefix, and continuation numbers add a "-1" to "-Z" suffix to a ten-character
' base. Many single-row readers call Refresh with OverwriteCurrentValues so cached entities show
' current database values. Several methods return 0 or "" and swallow exceptions instead of
' failing. The private Insert/Update/Delete methods for the V-prefixed views replace LINQ to SQL's
' default write logic for those views and turn a view delete into deletes on the base tables.
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient
Imports OK.A3訂單

Partial Public Class DC訂單DataContext
  '************ ORM 問題
  '不要取回 varbinary True

  Public Function New工單編號(ByVal yymm_ As String, ByVal ss組別 As String) As String
    'yyyymmnnnn(X)
    Dim SS工單(), yyyymm, nn As String
    ' Takes only the highest matching number by string order. The serial is then read at
    ' zero-based positions 5–8, so yymm_ must be five characters. Example: yymm_ "K1206" with
    ' highest "K12060042A" gives nn "0042" and the result "K1206" & "0043" & ss組別.
    SS工單 = (From r In B0C工單編號 Where r.工單編號 Like yymm_ + "*" Order By r.工單編號 Descending Take 1 Select r.工單編號).ToArray
    If SS工單.Count > 0 Then
      yyyymm = SS工單(0)
      nn = yyyymm.Substring(5, 4)
      ' A serial starting with a character above "9" (such as a letter) sorts above every numeric
      ' serial and cannot be incremented. The query is redone restricted to serials that start
      ' with "0".
      If nn.Substring(0, 1) > "9" Then
        SS工單 = (From r In B0C工單編號 Where r.工單編號 Like yymm_ + "0*" Order By r.工單編號 Descending Take 1 Select r.工單編號).ToArray
        If SS工單.Count > 0 Then
          yyyymm = SS工單(0)
          nn = yyyymm.Substring(5, 4)
          Return yymm_ & (CInt(Val(nn)) + 1).ToString("0000") & ss組別
        Else
          Return yymm_ & "0001" & ss組別
        End If
      Else
          Return yymm_ & (CInt(Val(nn)) + 1).ToString("0000") & ss組別
      End If
    Else
      Return yymm_ & "0001" & ss組別
    End If
  End Function

  '夥伴統一：V1月V2序V3G
  '2012/06/30
  Public Function New工單編號(ByVal lno As String) As String
    '傳入 V1月V2序號
    'yy_| yyyymm        | yyyymmnn      | yyyymmnnnn
    'yy-nn - 2012/9/17後                         |0-
    Dim SS工單(), no, str As String
    Dim nn As Integer
    no = ""
    '2009-02-17
    SS工單 = (From r In B0C工單編號 Where r.工單編號 Like lno + "*" Order By r.工單編號 Descending Select r.工單編號).ToArray
    ' Length 8 uses a four-digit serial and length 9 a three-digit one. Any other length (the
    ' "yy-" style) uses four digits.
    Select Case lno.Length
      Case 8, 9
        '年月
        If SS工單.Count > 0 Then
          str = SS工單.First
          If lno.Length = 8 Then
            ' Example: lno "K1206-01" (8 characters) with highest "K1206-010057" gives Right 4
            ' "0057" and returns "K1206-010058".
            nn = CInt(Val(Strings.Right(str, 4))) + 1
            no = lno + nn.ToString("0000")
          Else
            nn = CInt(Val(Strings.Right(str, 3))) + 1
            no = lno + nn.ToString("000")
          End If
        Else
          ' With no existing match, both the 8 and the 9 length case start at a three-digit "001",
          ' even though length 8 later increments with four digits.
          no = lno + "001"
        End If
      Case Else
        '年 yy-
        If SS工單.Count > 0 Then
          ' Only the first ten characters are used. A "-n" suffix that New工單續編 adds after a
          ' ten-character number therefore never reaches the four characters that are incremented.
          str = Left(SS工單.First, 10)
          nn = CInt(Val(Strings.Right(str, 4))) + 1
          no = lno + nn.ToString("0000")
        Else
          no = lno + "0001"
        End If
    End Select
    Return no
  End Function

  ''' <summary>
  ''' Builds the next continuation number for a work order. The suffixes run "-1" to "-9", then "-A"
  ''' to "-Z". Returns "" when the base number doesn't exist or the suffixes are used up.
  ''' </summary>
  Public Function New工單續編(ByVal no As String) As String
    Dim SS工單() As String, ss As String
    If String.IsNullOrEmpty(no) Then
      Return no
    End If

    '2009-07-15
    '2009-05-01 NO.10-7-030001-9
    '				2009-08-04 No.10-8-040001-9-1(x43)
    If no.Length > 10 Then
      ' Any existing suffix is dropped, so passing either a base number or a continued number
      ' yields the next suffix of the same base.
      no = Strings.Left(no, 10)
    End If
    SS工單 = (From r In B0C工單編號 Where r.工單編號 Like no + "*" Order By r.工單編號 Descending Take 1 Select r.工單編號).ToArray
    If SS工單.Count = 0 Then
      Return String.Empty
    Else '2012/09/21
      ss = SS工單.First
      ' A highest match exactly ten characters long means no continuation exists yet, so numbering
      ' starts at "-1".
      If ss.Length = 10 Then
        Return no & "-1"
      Else
        Select Case Strings.Right(ss, 1)
          Case "9"
            Return no & "-A"
          Case "Z" '2012/11/08
            Return String.Empty
          Case Else
            ' Advances the last character by one code point. Example: highest "...-3" returns no &
            ' "-4", and "...-C" returns no & "-D".
            Return no & "-" & Chr(Asc(Strings.Right(ss, 1)) + 1)
        End Select
      End If
    End If
  End Function

  '更新V2
  Public Sub UpdateO2訂單進度(ByVal no As Integer, ByVal ep As E1_訂單進度)
    ' Passes the enum's Byte value on to the Byte overload.
    UpdateO2訂單進度(no, CByte(ep))
  End Sub

  Public Function Take_收貨人_簡稱(ByVal nnO2序號 As Integer) As String
    Dim o3a As O3A送貨地址, d12 As X12送貨地點
    Dim s As String = ""
    ' Uses the first delivery address of the order line. Its X12序號 then selects the delivery place
    ' whose 簡稱 is returned. Returns "" if either row is absent.
    o3a = (From r In O3A送貨地址 Where r.O2序號 = nnO2序號).FirstOrDefault
    If o3a IsNot Nothing Then
      d12 = (From r In X12送貨地點 Where r.序 = o3a.X12序號).SingleOrDefault
      If d12 IsNot Nothing Then
        s = d12.簡稱
      End If
    End If
    Return s
  End Function

  '2012/10/31
  Public Function Take_分類_分類業助(ByVal nnO2序號 As Integer) As String
    Dim V2 As VO訂單明細, s As String = ""
    Dim x41 As X41產品分類
    V2 = (From r In VO訂單明細 Where r.O2序號 = nnO2序號).FirstOrDefault
    If V2 IsNot Nothing AndAlso V2.vX42產品 IsNot Nothing Then
      ' A product without a category is matched against "". The first X41 row with that category
      ' supplies 分類業助.
      x41 = (From r In X41產品分類 Where r.產品分類 = Vic.VFunction.IsNull(V2.vX42產品.產品分類, "") Take 1).FirstOrDefault
      If x41 IsNot Nothing Then
        s = Vic.VFunction.IsNull(x41.分類業助, "")
      End If
    End If
    Return s
  End Function

  '計算到付訂金
  Public Function Take_出貨_到付訂金(ByVal nn出貨單號 As Integer) As Decimal
    Dim vs1 As VS1到付未收金額, n As System.Nullable(Of Decimal), re As Decimal = 0
    Try
      vs1 = (From r In VS1到付未收金額 Where r.出貨單號 = nn出貨單號).FirstOrDefault
      If vs1 IsNot Nothing Then
        ' Reloads the view row so an amount cached earlier by this context isn't returned. Any
        ' error, as well as a null 訂金金額, yields 0.
        Refresh(RefreshMode.OverwriteCurrentValues, vs1)
        n = vs1.訂金金額
        If n.HasValue Then
          re = n.Value
        End If
      End If
    Catch ex As Exception

    End Try
    Return re
  End Function

  Public Sub Set_收款_O2序號(ByVal nn收款序號 As Integer, ByVal nnO2序號 As Integer)
    Dim r2 As 收款明細
    r2 = (From r In 收款明細 Where r.序號 = nn收款序號).SingleOrDefault
    If r2 IsNot Nothing Then
      r2.O2序號 = nnO2序號
      ' SubmitChanges sends every pending change on this context, not only this assignment.
      SubmitChanges()
    End If
  End Sub

  '計算件數 基準訂單明細
  '依材積數量計算件數(最後1件可能不滿)
  Public Function Take_出貨_計算件數(ByVal nn出貨數量 As Integer, ByVal nn每件數量 As Integer) As Integer
    Dim re As Integer = 0
    ' Rounds up to whole pieces and returns 0 when either input is zero or negative. Example: 25
    ' units at 10 per piece gives Mod 5, so Int(2.5) + 1 = 3. 20 units gives exactly 2.
    If nn出貨數量 > 0 AndAlso nn每件數量 > 0 Then
      If nn出貨數量 Mod nn每件數量 > 0 Then
        re = Int(nn出貨數量 / nn每件數量) + 1
      Else
        re = Int(nn出貨數量 / nn每件數量)
      End If
    End If
    Return re
  End Function


  ''' <summary>
  ''' Applies the same round-up piece count as Take_出貨_計算件數, using the product's 每件數量 from
  ''' LX441產品材積. Any exception (for example, more than one row for the product) returns 0.
  ''' </summary>
  Public Function Take_出貨_產品件數(ByVal nnX42序號 As Integer, ByVal nn出貨數量 As Integer) As Integer
    Dim r4 As LX441產品材積, re As Integer = 0
    Try
      r4 = (From r In LX441產品材積 Where r.X42序號 = nnX42序號).SingleOrDefault
      If r4 IsNot Nothing Then
        Refresh(RefreshMode.OverwriteCurrentValues, r4)
        If r4.每件數量 > 0 Then
          If nn出貨數量 Mod r4.每件數量 > 0 Then
            re = Int(nn出貨數量 / r4.每件數量) + 1
          Else
            re = Int(nn出貨數量 / r4.每件數量)
          End If
        End If
      End If
    Catch ex As Exception
    End Try
    Return re
  End Function

  Public Function Take_出貨_產品材積(ByVal nnX42序號 As Integer, ByVal nn出貨數量 As Integer) As Decimal
    Dim r4 As LX441產品材積, re As Decimal = 0
    Try
      r4 = (From r In LX441產品材積 Where r.X42序號 = nnX42序號).SingleOrDefault
      If r4 IsNot Nothing Then
        Refresh(RefreshMode.OverwriteCurrentValues, r4)
        If r4.每件數量 > 0 Then
          If nn出貨數量 Mod r4.每件數量 > 0 Then
            re = Int(nn出貨數量 / r4.每件數量) + 1
          Else
            re = Int(nn出貨數量 / r4.每件數量)
          End If
          ' Volume is charged per started piece. Example: 25 units at 10 per piece and 每件材積 0.5
          ' gives 3 × 0.5 = 1.5.
          re = re * r4.每件材積
        End If
      End If
    Catch ex As Exception
    End Try
    Return re
  End Function
  Public Function Take_出貨_產品公斤(ByVal nnX42序號 As Integer, ByVal nn出貨數量 As Integer) As Decimal
    Dim r4 As LX441產品材積, re As Decimal = 0
    Try
      r4 = (From r In LX441產品材積 Where r.X42序號 = nnX42序號).SingleOrDefault
      If r4 IsNot Nothing Then
        Refresh(RefreshMode.OverwriteCurrentValues, r4)
        ' Example: 500 units with 單模重量 20 gives 500 × 20 / 1000 = 10.
        re = nn出貨數量 * r4.單模重量 / 1000
      End If
    Catch ex As Exception
    End Try
    Return re
  End Function

  Public Function Take_出貨_出貨數量(ByVal nn出貨單號 As Integer, ByVal nnO2序號 As Integer) As Decimal
    Dim r3 As S2出貨明細, re As Decimal = 0
    ' The guard excludes 0 and 1 as well as negatives, so those keys always return 0. The same
    ' guard appears in the VS1 readers below.
    If nn出貨單號 > 1 AndAlso nnO2序號 > 1 Then
      r3 = (From r In S2出貨明細 Where r.出貨單號.Value = nn出貨單號 AndAlso r.O2序號.Value = nnO2序號).FirstOrDefault
      If r3 IsNot Nothing Then
        re = r3.數量
      End If
    End If
    Return re
  End Function

  '出貨 工單 
  Public Function Take_出貨_VS1工單(ByVal nn出貨單號 As Integer) As String
    Dim re As String = ""
    Dim r4 As VS1出貨工單件數
    If nn出貨單號 > 1 Then
      r4 = (From r In VS1出貨工單件數 Where r.出貨單號 = nn出貨單號).SingleOrDefault
      If r4 IsNot Nothing Then
        re = Vic.VFunction.IsNull(r4.工單編號, "")
      End If
    End If
    Return re
  End Function
  ''' <summary>
  ''' Reads the piece count from the VS1出貨工單件數 view row for the shipment. Null becomes 0. The 公斤 and
  ''' 材數 readers below follow the same pattern.
  ''' </summary>
  Public Function Take_出貨_VS1件數(ByVal nn出貨單號 As Integer) As Integer
    Dim r4 As VS1出貨工單件數
    Dim re As Integer = 0
    If nn出貨單號 > 1 Then
      r4 = (From r In VS1出貨工單件數 Where r.出貨單號 = nn出貨單號).SingleOrDefault
      If r4 IsNot Nothing Then
        If r4.件數.HasValue Then
          re = r4.件數.Value
        End If
      End If
    End If
    Return re
  End Function
  Public Function Take_出貨_VS1公斤(ByVal nn出貨單號 As Integer) As Decimal
    Dim r4 As VS1出貨工單件數
    Dim re As Decimal = 0
    If nn出貨單號 > 1 Then
      r4 = (From r In VS1出貨工單件數 Where r.出貨單號 = nn出貨單號).SingleOrDefault
      If r4 IsNot Nothing Then
        If r4.公斤.HasValue Then
          re = r4.公斤.Value
        End If
      End If
    End If
    Return re
  End Function
  Public Function Take_出貨_VS1材數(ByVal nn出貨單號 As Integer) As Decimal
    Dim r4 As VS1出貨工單件數
    Dim re As Decimal = 0
    If nn出貨單號 > 1 Then
      r4 = (From r In VS1出貨工單件數 Where r.出貨單號 = nn出貨單號).SingleOrDefault
      If r4 IsNot Nothing Then
        If r4.材數.HasValue Then
          re = r4.材數.Value
        End If
      End If
    End If
    Return re
  End Function

  Public Function Take_出貨_X12_接洽人(ByVal ss客戶代號 As String, ByVal ss收件人 As String, _
           ByVal ss縣市鄉鎮 As String, ByVal ss送貨地址 As String) As String
    Dim r12 As X12送貨地點, s As String = ""
    ' Null address parts are turned into "". The query then compares them as empty strings,
    ' matching rows stored with empty text.
    ss縣市鄉鎮 = If(String.IsNullOrEmpty(ss縣市鄉鎮), String.Empty, ss縣市鄉鎮)
    ss送貨地址 = If(String.IsNullOrEmpty(ss送貨地址), String.Empty, ss送貨地址)
    ' A stored contact is looked for only when both customer code and recipient are given. It must
    ' match customer, recipient, district and address exactly.
    If Not String.IsNullOrEmpty(ss客戶代號) AndAlso Not String.IsNullOrEmpty(ss收件人) Then
      r12 = (From r In X12送貨地點 Where r.客戶代號 = ss客戶代號 AndAlso r.稱呼 = ss收件人 _
        AndAlso r.縣市鄉鎮 = ss縣市鄉鎮 AndAlso r.送貨地址 = ss送貨地址).FirstOrDefault
      If r12 IsNot Nothing Then
        Me.Refresh(RefreshMode.OverwriteCurrentValues, r12)
        s = r12.接洽人
      End If
    End If
    If String.IsNullOrEmpty(s) Then
      ' Falls back to the customer-level contact from the TOP_DC常駐 context and cuts it to at most
      ' 60 characters.
      s = frm.A1.Dim_Module.TOP_DC常駐.Take_客戶_接洽人員(ss客戶代號)
      If s.Length > 60 Then
        s = s.Substring(0, 60)
      End If
    End If
    Return s
  End Function
  ''' <summary>
  ''' Returns the quantity of the stock movement row whose 異動序號 equals the given key. A null key or
  ''' a missing row gives 0.
  ''' </summary>
  Public Function Take_工單_入庫數量(ByVal nn入庫序號 As System.Nullable(Of Integer)) As Integer
    Dim r3 As X43產品異動, re As Integer = 0, n As Integer
    If nn入庫序號.HasValue Then
      n = nn入庫序號.Value
      r3 = (From r In X43產品異動 Where CBool(r.異動序號 = nn入庫序號)).SingleOrDefault
      If r3 IsNot Nothing Then
        Refresh(RefreshMode.OverwriteCurrentValues, r3)
        re = r3.數量
      End If
    End If
    Return re
  End Function

  ''' <summary>
  ''' True when the first line of the shipment belongs to a work order whose B0C工單編號 row has a
  ''' non-empty 估價編號. Only that first line is checked.
  ''' </summary>
  Public Function Take_出貨_是否報價(ByVal nn出貨單號 As Integer) As Boolean
    Dim r17 As B0C工單編號, r3 As S2出貨明細, ss工單 As String
    Dim re As Boolean = False
    If nn出貨單號 > 1 Then
      r3 = (From r In S2出貨明細 Where r.出貨單號.Value = nn出貨單號).FirstOrDefault
      If r3 IsNot Nothing Then
        '工單編號未使用Like查詢 可能有舊資料編號產生多次
        ss工單 = Vic.VFunction.IsNull(r3.vVO訂單明細.工單編號, "")
        If Not String.IsNullOrEmpty(ss工單) Then
          ' Take 1 means duplicate rows with the same number return the first one rather than
          ' throwing.
          Dim q2 = From r In B0C工單編號 Where r.工單編號 = ss工單 Take 1
          r17 = q2.FirstOrDefault
          If r17 IsNot Nothing Then
            re = Not String.IsNullOrEmpty(Vic.VFunction.IsNull(r17.估價編號, ""))
          End If
        End If
      End If
    End If
    Return re
  End Function


  Public Sub Take_寫入_調整S1出貨單(ByVal Arr出貨單號() As Integer)
    Dim no As Integer = 0
    For hh = 0 To Arr出貨單號.Count - 1
      no = Arr出貨單號(hh)
      ' Runs the adjustment once per shipment number, in array order.
      Take_寫入_調整S1出貨單(no)
    Next
  End Sub

  Public Sub Take_寫入_調整S1出貨單(ByVal nn出貨單號 As Integer)
    Lsp_調整S1出貨單(nn出貨單號)
  End Sub


#Region "ComboBox"

  Public Sub SetCombo人事(ByVal cbo As Vic.VicCombo)
    Dim SS As List(Of X01人事資料)

    ' Lists only staff without a 離職日期, sorted by name.
    SS = (From r In X01人事資料 Where r.離職日期 Is Nothing Order By r.姓名 Select r).ToList
    ' The blank entry comes first so the list can show no selection. Its 序 keeps the property's
    ' default value.
    SS.Insert(0, New X01人事資料 With {.姓名 = ""})    'new 內沒有順序屬性

    With cbo
      .DropDownStyle = ComboBoxStyle.DropDownList
      .DisplayMember = "姓名"
      .ValueMember = "序"
      .DataSource = SS
    End With
  End Sub
  Public Sub SetCombo人事(ByVal cbo As DataGridViewComboBoxColumn)
    Dim SS As List(Of X01人事資料)

    SS = (From r In X01人事資料 Where r.離職日期 Is Nothing Order By r.姓名 Select r).ToList
    SS.Insert(0, New X01人事資料 With {.姓名 = ""})    'new 內沒有順序屬性

    With cbo
      .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
      .DisplayMember = "姓名"
      .ValueMember = "序"
      .DataSource = SS
    End With
  End Sub
  Public Function Get人事(ByVal no As Integer) As X01人事資料
    Dim re01 As X01人事資料
    re01 = (From r In X01人事資料 Where r.序 = no).SingleOrDefault
    Return re01
  End Function

  Public Sub SetCombo客戶(ByVal cbo As Vic.VicCombo, Optional ByVal isZero As Boolean = False)
    Dim SS As List(Of X11客戶資料)
    SS = (From r In X11客戶資料 Order By r.客戶簡稱 Select r).ToList
    If isZero Then
      ' With isZero the list starts with a blank customer whose value is "", which stands for no
      ' customer.
      SS.Insert(0, New X11客戶資料 With {.客戶代號 = "", .客戶簡稱 = ""})
    End If

    With cbo
      .DropDownStyle = ComboBoxStyle.DropDownList
      .DisplayMember = "客戶簡稱"
      .ValueMember = "客戶代號"
      .DataSource = SS
    End With
  End Sub
  Public Sub SetCombo客戶(ByVal cbo As DataGridViewComboBoxColumn, Optional ByVal isZero As Boolean = False)
    Dim SS As List(Of X11客戶資料)
    SS = (From r In X11客戶資料 Order By r.客戶簡稱 Select r).ToList
    If isZero Then
      SS.Insert(0, New X11客戶資料 With {.客戶代號 = "", .客戶簡稱 = ""})
    End If

    With cbo
      .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
      .DisplayMember = "客戶簡稱"
      .ValueMember = "客戶代號"
      .DataSource = SS
    End With
  End Sub

  Public Function Get客戶(ByVal sno As String) As X11客戶資料
    Dim re11 As X11客戶資料
    re11 = (From r In X11客戶資料 Where r.客戶代號 = sno).SingleOrDefault
    If re11 IsNot Nothing Then
      ' Reloads the customer so values changed elsewhere since this context first loaded it are
      ' returned.
      Me.Refresh(RefreshMode.OverwriteCurrentValues, re11)
    End If
    Return re11
  End Function

  Public Function Select客戶簡稱() As String()
    Return (From r In X11客戶資料 Order By r.客戶簡稱 Select r.客戶簡稱).ToArray
  End Function

  Public Sub SetCombo送貨方式(ByVal cbo As DataGridViewComboBoxColumn)
    Dim SS As List(Of SS送貨方式)
    SS = (From r In SS送貨方式 Where Not r.停用 Order By r.順序 Select r).ToList
    ' The placeholder "未指定" sits at index 0 with a default 序號 and represents an unassigned
    ' delivery method.
    SS.Insert(0, New SS送貨方式 With {.名稱 = "未指定"})

    With cbo
      .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
      .DisplayMember = "名稱"
      .ValueMember = "序號"
      .DataSource = SS
    End With
  End Sub
  Public Sub SetCombo送貨方式(ByVal cbo As Vic.VicCombo)
    Dim SS As List(Of SS送貨方式)
    SS = (From r In SS送貨方式 Where Not r.停用 Order By r.順序 Select r).ToList
    SS.Insert(0, New SS送貨方式 With {.名稱 = "未指定"})
    '加入 送貨地點
    If SS.Count > 1 Then
      ' Starts at 1 to skip the placeholder. Names shorter than six characters get the
      ' delivery-place text appended, for example "快遞" becomes "快遞－(" & 送貨地點E & ")". The change is
      ' made on the queried entities themselves.
      For i = 1 To SS.Count - 1
        If Vic.VFunction.IsNull(SS(i).名稱, "").Length < 6 Then
          SS(i).名稱 += "－(" & SS(i).送貨地點E.ToString & ")"
        End If
      Next
    End If

    With cbo
      .DropDownStyle = ComboBoxStyle.DropDownList
      .vvBackColor = System.Drawing.Color.Gold
      .MaxDropDownItems = 20
      .DisplayMember = "名稱"
      .ValueMember = "序號"
      .DataSource = SS
    End With
  End Sub
  Public Function Get送貨方式(ByVal no As Integer) As SS送貨方式
    Dim re As SS送貨方式
    re = (From r In SS送貨方式 Where r.序號 = no).SingleOrDefault
    Return re
  End Function
  Public Sub SetCombo公司(ByVal cbo As Vic.VicCombo)
    Dim SS As List(Of X91公司)
    SS = (From r In X91公司 Where Not r.停用 Order By r.順序 Select r).ToList
    With cbo
      .DropDownStyle = ComboBoxStyle.DropDownList
      .DisplayMember = "簡稱"
      .ValueMember = "序號"
      .DataSource = SS
    End With
  End Sub
  Public Sub SetCombo公司(ByVal cbo As DataGridViewComboBoxColumn)
    Dim SS As List(Of X91公司)
    SS = (From r In X91公司 Where Not r.停用 Order By r.順序 Select r).ToList
    With cbo
      .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
      .DisplayMember = "簡稱"
      .ValueMember = "序號"
      .DataSource = SS
    End With
  End Sub
  Public Sub SetCombo等級(ByVal cbo As Vic.VicCombo)
    Dim SS As List(Of XL1客戶等級)
    SS = (From r In XL1客戶等級 Where r.啟用等級 Order By r.順序 Select r).ToList
    With cbo
      .DropDownStyle = ComboBoxStyle.DropDownList
      .DisplayMember = "等級名稱"
      .ValueMember = "序"
      .DataSource = SS
    End With

  End Sub
  Public Sub SetCombo等級(ByVal cbo As DataGridViewComboBoxColumn)
    Dim SS As List(Of XL1客戶等級)
    SS = (From r In XL1客戶等級 Where r.啟用等級 Order By r.順序 Select r).ToList
    With cbo
      .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
      .DisplayMember = "等級名稱"
      .ValueMember = "序"
      .DataSource = SS
    End With

  End Sub
  Public Function Get客戶等級(ByVal no As Integer) As XL1客戶等級
    Dim re As XL1客戶等級
    re = (From r In XL1客戶等級 Where r.序 = no).SingleOrDefault
    Return re
  End Function
#End Region


#Region "O1,O2,O3B,S1,S2 小範圍等級 原接上層 - 下層改V2 StockOut"

  ''' <summary>
  ''' The Get readers below fetch one row by key with SingleOrDefault. They return Nothing when the
  ''' key is absent and throw if the key matches more than one row.
  ''' </summary>
  Public Function GetO1訂單(ByVal no As Integer) As O1訂單
    Dim re As O1訂單
    re = (From r In O1訂單 Where r.序號 = no).SingleOrDefault
    Return re
  End Function
  Public Function GetO2訂單明細(ByVal no As Integer) As O2訂單明細
    Dim re As O2訂單明細
    re = (From r In O2訂單明細 Where r.序號 = no).SingleOrDefault
    Return re
  End Function
  Public Function GetO3B另計費用(ByVal no As Integer) As O3B另計費用
    Dim re As O3B另計費用
    re = (From r In O3B另計費用 Where r.序 = no).SingleOrDefault
    Return re
  End Function
  Public Function GetS1出貨單(ByVal no As Integer) As S1出貨單
    Dim re As S1出貨單
    re = (From r In S1出貨單 Where r.出貨單號 = no).SingleOrDefault
    Return re
  End Function
  Public Function GetS2出貨明細(ByVal no As Integer) As S2出貨明細
    Dim re As S2出貨明細
    re = (From r In S2出貨明細 Where r.序 = no).SingleOrDefault
    Return re
  End Function
  Public Function GetPB2(ByVal no As Integer) As PB2一般計價
    Dim re As PB2一般計價
    re = (From r In PB2一般計價 Where r.序號 = no).SingleOrDefault
    Return re
  End Function
  Public Function GetPB3(ByVal no As Integer) As PB3規格計價
    Dim re As PB3規格計價
    re = (From r In PB3規格計價 Where r.序 = no).SingleOrDefault
    Return re
  End Function

#Region "訂單刪除 更新"
  ''' <summary>
  ''' With an empty body, an insert submitted through the VO訂單明細 view writes nothing to the
  ''' database.
  ''' </summary>
  Private Sub InsertVO訂單明細(ByVal instance As VO訂單明細)
  End Sub
  ''' <summary>
  ''' Turns deleting an order-detail view row into deletes on the base tables: shipment lines, the
  ''' order line, then the order itself.
  ''' </summary>
  Private Sub DeleteVO訂單明細(ByVal instance As VO訂單明細)
    Dim o1 As O1訂單, o2 As O2訂單明細, s2 As S2出貨明細
    Dim n1 As Integer, n2 As Integer
    n1 = instance.O1序號 : n2 = instance.O2序號
    '刪除 S2出貨明細, S1出貨單
    For Each row In (From r In S2出貨明細 Where r.O2序號 = n2 Select r)
      s2 = row
      ' A shipment with other lines keeps its header and loses only this line. If this is its only
      ' line, the whole S1 shipment is deleted instead.
      If s2.v出貨單.db出貨明細.Count > 1 Then
        ExecuteDynamicDelete(s2)
      Else
        ExecuteDynamicDelete(s2.v出貨單)
      End If
    Next
    '刪除 O2訂單明細
    o2 = GetO2訂單明細(n2)
    ExecuteDynamicDelete(o2)
    '刪除 O1訂單
    o1 = GetO1訂單(n1)
    ' The order header is removed only once it has no detail lines left.
    If o1.db訂單明細.Count = 0 Then
      ExecuteDynamicDelete(o1)
    End If
  End Sub

  '原始綁定失敗 先在View開啟
  Private Sub InsertVS1出貨單(ByVal instance As VS1出貨單)
  End Sub
  ''' <summary>
  ''' Empty, so updates submitted through VS1出貨單 are ignored.
  ''' </summary>
  Private Sub UpdateVS1出貨單(ByVal instance As VS1出貨單)

  End Sub
  Private Sub DeleteVS1出貨單(ByVal instance As VS1出貨單)
    '刪除 S1出貨單
    Dim n As Integer, s1 As S1出貨單
    n = instance.出貨單號
    s1 = GetS1出貨單(n)
    ' Deleting the shipment view row deletes the S1出貨單 row with the same number.
    ExecuteDynamicDelete(s1)
  End Sub

  Private Sub InsertVS2出貨明細(ByVal instance As VS2出貨明細)
  End Sub
  Private Sub DeleteVS2出貨明細(ByVal instance As VS2出貨明細)
    Dim n1 As Integer = instance.序
    Dim v As VS1出貨單, s2 As S2出貨明細
    Dim x43 As X43產品異動, n43 As Integer

    v = instance.v出貨單V
    ' If the shipment has other lines, only this line and its stock-out movement (when 出庫序號 > 0)
    ' are deleted. Otherwise every line's movement is deleted and the whole shipment goes through
    ' DeleteVS1出貨單.
    If v.db出貨明細V.Count > 1 Then
      s2 = GetS2出貨明細(n1)
      If s2.出庫序號 > 0 Then
        n43 = s2.出庫序號
        x43 = GetX43產品異動(n43)
        ExecuteDynamicDelete(x43)
      End If
      ExecuteDynamicDelete(s2)
    Else
      For Each r In v.db出貨明細V
        If r.出庫序號 > 0 Then
          n43 = r.出庫序號
          x43 = GetX43產品異動(n43)
          ExecuteDynamicDelete(x43)
        End If
      Next
      DeleteVS1出貨單(v)
    End If
  End Sub
#End Region

#End Region

  Public Function Insert產品出庫(x42No As Integer, ddate As Date, qty As Integer) As Integer
    ' no starts at 0 and receives the new movement key through the procedure's last argument,
    ' which is passed by reference.
    Dim no As Integer : vsp_Insert產品Item出庫(x42No, ddate, qty, no)
    Return no
  End Function

  Public Function GetX43產品異動(ByVal x43No As Integer) As X43產品異動
    Dim r43 As X43產品異動
    r43 = (From r In X43產品異動 Where r.異動序號 = x43No).SingleOrDefault
    Return r43
  End Function

#Region "大圖C1-------------------------------"
  Private Sub InsertVC1大圖工單(ByVal instance As VC1大圖工單)

  End Sub

  ''' <summary>
  ''' Deleting a large-format view row deletes the whole order that the linked order line belongs to
  ''' (o2.v訂單), and then the C1 work order.
  ''' </summary>
  Private Sub DeleteVC1大圖工單(ByVal instance As VC1大圖工單)
    Dim c1 As C1大圖工單, no As Integer
    Dim n As Integer, o2 As O2訂單明細
    no = instance.序號
    n = instance.O2序號
    o2 = GetO2訂單明細(n)
    c1 = GetC1大圖(no)
    ExecuteDynamicDelete(o2.v訂單)
    ExecuteDynamicDelete(c1)
  End Sub

  Public Function GetC1大圖(ByVal barcode As String) As C1大圖工單
    Dim r6 As C1大圖工單, id As ULong, ss開單時間 As String
    If String.IsNullOrEmpty(barcode) Then Return Nothing '2013/07/15
    ' The barcode is the opening time as digits. Underscores are removed and anything non-numeric
    ' returns Nothing.
    barcode = barcode.Replace("_", "")
    If Not IsNumeric(barcode) Then Return Nothing '2013/07/16
    ' The custom numeric format writes the digits into a timestamp pattern, padding with leading
    ' zeros. The backslash keeps the dot literal instead of making it a decimal point. Example:
    ' 12345678901234567 becomes "1234/56/78 90:12:34.567", which is then matched exactly against
    ' 開單時間.
    id = barcode : ss開單時間 = id.ToString("0000/00/00 00:00:00\.000")
    r6 = (From c1 In C1大圖工單 Where c1.開單時間 = ss開單時間).SingleOrDefault
    If r6 IsNot Nothing Then
      Me.Refresh(RefreshMode.OverwriteCurrentValues, r6)
    End If
    Return r6
  End Function

  Public Function GetVC1大圖(ByVal barcode As String) As VC1大圖工單
    Dim r6 As VC1大圖工單, id As ULong, ss開單時間 As String
    If String.IsNullOrEmpty(barcode) Then Return Nothing '2013/07/15
    barcode = barcode.Replace("_", "")
    If Not IsNumeric(barcode) Then Return Nothing '2013/07/16
    ' Converts the barcode to a timestamp string the same way as GetC1大圖, but reads the VC1大圖工單
    ' view.
    id = barcode : ss開單時間 = id.ToString("0000/00/00 00:00:00\.000")
    r6 = (From c1 In VC1大圖工單 Where c1.開單時間 = ss開單時間).SingleOrDefault
    If r6 IsNot Nothing Then
      Me.Refresh(RefreshMode.OverwriteCurrentValues, r6)
    End If
    Return r6
  End Function

  Public Function GetC1大圖(ByVal no As Integer) As C1大圖工單
    Dim r6 As C1大圖工單
    r6 = (From c1 In C1大圖工單 Where c1.序號 = no).SingleOrDefault
    Return r6
  End Function
  Public Function GetVC1大圖(ByVal no As Integer) As VC1大圖工單
    Dim r6 As VC1大圖工單
    r6 = (From c1 In VC1大圖工單 Where c1.序號 = no).SingleOrDefault
    Return r6
  End Function

  Public Sub SetCombo機型(ByVal cbo As DataGridViewComboBoxColumn)
    Dim SS() As String
    ' Only enabled machine codes are listed, sorted by code. The items are plain strings after a
    ' leading blank, so the selected value is the code text itself.
    SS = (From r In CA大圖機型 Where Not r.停用 Order By r.代號 Select r.代號).ToArray
    With cbo
      .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
      .Items.Clear()
      .Items.Add("")
      .Items.AddRange(SS)
    End With
  End Sub

  Public Sub SetCombo機型(ByVal cbo As Vic.VicCombo)
    Dim SS() As String
    ' Fills the VicCombo the same way as the grid column: a blank first, then enabled codes as
    ' plain strings.
    SS = (From r In CA大圖機型 Where Not r.停用 Order By r.代號 Select r.代號).ToArray
    With cbo
      .DropDownStyle = ComboBoxStyle.DropDownList
      .Items.Clear()
      .Items.Add("")
      .Items.AddRange(SS)
    End With
  End Sub

  Public Function GetVM1大圖配件(ByVal no As Integer) As VM1大圖配件
    Dim r14 As VM1大圖配件
    ' Returns the VM1大圖配件 row with this 序號, or Nothing if there is none.
    r14 = (From r In VM1大圖配件 Where r.序號 = no).SingleOrDefault
    Return r14
  End Function

#End Region


  Public Function GetVPW施工(ByVal no As Integer) As VPW施工
    Dim r16 As VPW施工
    ' Returns the VPW施工 row with this 序號, or Nothing if there is none.
    r16 = (From r In VPW施工 Where r.序號 = no).SingleOrDefault
    Return r16
  End Function

End Class
