' Maintains the detail, group-progress and order-number tables for production orders, built on the
' LINQ to SQL data context. Per-row work on D39 serials runs in a fixed order. Lsp_調整D39採購_旗標 runs
' first. Then 旗標採購 and 旗標排程 are read back from D39工單明細 to choose the _267 and _0134 calls, D23
' group rows follow, and D21 comes last, once per distinct order. Group numbers come from the
' comma-separated 付印數量s column of D21: index 0 is skipped, and each later position with a positive
' value is a group. Most writers call SubmitChanges after each row, so each change is saved as
' soon as it is made. The New工單編號 and New工單續編 functions build the next order number by reading the
' highest existing number with the same prefix.
Imports System.Data.Linq.SqlClient
Imports Vic.Schema.East
Partial Public Class DC64東莞工單DataContext
  ''' <summary>
  ''' Picks every D39順位 serial of the order whose 計價公式 is one of these seven values and refreshes
  ''' its flags. The same seven-value list is repeated in the group overload and in
  ''' Take_寫入_調整D39採購_工單, so any change must be made in all three.
  ''' </summary>
  Public Sub Take_工單_D39_調整旗標(ByVal ss工單 As String)
    Dim arr順位() As Integer = {EI_計價順位.樣品, EI_計價順位.生管, EI_計價順位.採購, EI_計價順位.A版, EI_計價順位.確認, EI_計價順位.會議, EI_計價順位.開會}
    Dim Arr順位序號() As Integer = (From r In D39順位 Where r.工單編號 = ss工單 AndAlso arr順位.Contains(r.計價公式)).Select(Function(r) r.序號).ToArray
    For Each D39渠 In Arr順位序號
      Lsp_調整D39採購_旗標(D39渠)
    Next
  End Sub
  ''' <summary>
  ''' Same as the order-wide overload, but only for rows of one 工單組別.
  ''' </summary>
  Public Sub Take_工單_D39_調整旗標(ByVal ss工單 As String, ByVal nn組別 As Integer)
    Dim arr順位() As Integer = {EI_計價順位.樣品, EI_計價順位.生管, EI_計價順位.採購, EI_計價順位.A版, EI_計價順位.確認, EI_計價順位.會議, EI_計價順位.開會}
    Dim Arr順位序號() As Integer = (From r In D39順位 Where r.工單編號 = ss工單 AndAlso
                                   r.工單組別 = nn組別 AndAlso
                                   arr順位.Contains(r.計價公式)).Select(Function(r) r.序號).ToArray
    For Each D39渠 In Arr順位序號
      Lsp_調整D39採購_旗標(D39渠)
    Next
  End Sub
  Public Sub Take_工單_D39_調整旗標(ByVal nnD39序號 As Integer)
    Lsp_調整D39採購_旗標(nnD39序號)
  End Sub
  ''' <summary>
  ''' Unlike Take_寫入_調整D39採購, the flags, order and group come from the caller instead of the
  ''' database, no flag refresh runs first, and D21 is not touched.
  ''' </summary>
  Public Sub Take_工單_D39_修改至D23(ByVal nnD39序號 As Integer, ByVal Iss旗標待購 As Boolean, ByVal Iss旗標排程 As Boolean, ByVal ss工單編號 As String, ByVal nn工單組別 As Integer)
    Cursor.Current = Cursors.WaitCursor

    If Iss旗標待購 Then Lsp_調整D39採購_267(nnD39序號)
    If Iss旗標排程 Then Lsp_調整D39採購_0134(nnD39序號, ss工單編號, nn工單組別)
    '調D23
    If Not String.IsNullOrEmpty(ss工單編號) AndAlso nn工單組別 > 0 Then
      Lsp_調整D23組別(ss工單編號, nn工單組別)
      Lsp_調整D23組別秀出(ss工單編號, nn工單組別, nnD39序號)
    End If

    Cursor.Current = Cursors.Default
  End Sub
  ''' <summary>
  ''' Resets one group's D23 progress row, creating it if it is missing. SingleOrDefault throws if
  ''' more than one row matches the order and group.
  ''' </summary>
  Public Sub Take_工單_D23_調整組別工序(ByVal ss工單 As String, ByVal nn組別 As Integer)
    Dim r = (From ro In D23工單組別進度 Where ro.工單編號 = ss工單 AndAlso ro.工單組別 = nn組別).SingleOrDefault
    If r Is Nothing Then
      r = New DC64.D23工單組別進度
      r.工單編號 = ss工單
      r.工單組別 = nn組別
      D23工單組別進度.InsertOnSubmit(r)
      ' The insert is saved on its own, so the new row stays in the database even if a later step
      ' throws.
      Me.SubmitChanges()
    End If
    ' Clears all forty A01–A30 and C01–C10 columns, so the D23 calls below start from an empty
    ' row.
    With r
      .A01 = Nothing
      .A11 = Nothing
      .A21 = Nothing
      .C01 = Nothing
      .A02 = Nothing
      .A12 = Nothing
      .A22 = Nothing
      .C02 = Nothing
      .A03 = Nothing
      .A13 = Nothing
      .A23 = Nothing
      .C03 = Nothing
      .A04 = Nothing
      .A14 = Nothing
      .A24 = Nothing
      .C04 = Nothing
      .A05 = Nothing
      .A15 = Nothing
      .A25 = Nothing
      .C05 = Nothing
      .A06 = Nothing
      .A16 = Nothing
      .A26 = Nothing
      .C06 = Nothing
      .A07 = Nothing
      .A17 = Nothing
      .A27 = Nothing
      .C07 = Nothing
      .A08 = Nothing
      .A18 = Nothing
      .A28 = Nothing
      .C08 = Nothing
      .A09 = Nothing
      .A19 = Nothing
      .A29 = Nothing
      .C09 = Nothing
      .A10 = Nothing
      .A20 = Nothing
      .A30 = Nothing
      .C10 = Nothing
    End With
    ' The cleared values are saved before the Lsp_ calls run.
    Me.SubmitChanges()
    ' Only rows with 旗標流程 set are passed on, one serial at a time.
    Dim arrD39序號() As Integer = (From ro In D39順位 Where ro.工單編號 = ss工單 AndAlso ro.工單組別 = nn組別 AndAlso
                                   ro.旗標流程).Select(Function(rr) rr.序號).ToArray
    For Each nnD39 In arrD39序號
      Lsp_調整D23組別秀出(ss工單, nn組別, nnD39)
    Next
    Lsp_調整D23組別(ss工單, nn組別)

    ' Recomputes 前關數量 for this group last, after D23 is updated.
    Take_寫入_D39_前關數量(ss工單, nn組別)
  End Sub
  ''' <summary>
  ''' Runs the batch adjustment for every row of the order that matches the seven 計價公式 values.
  ''' </summary>
  Public Sub Take_寫入_調整D39採購_工單(ByVal ss工單 As String)
    Dim arrD39序號() As Integer
    Dim arr順位() As Integer = {EI_計價順位.樣品, EI_計價順位.生管, EI_計價順位.採購, EI_計價順位.A版, EI_計價順位.確認, EI_計價順位.會議, EI_計價順位.開會}
    arrD39序號 = (From ro In D39順位 Where ro.工單編號 = ss工單 AndAlso arr順位.Contains(ro.計價公式)).Select(Function(rr) rr.序號).ToArray
    Take_寫入_調整D39採購_ArrD39序號(arrD39序號)

  End Sub
  ''' <summary>
  ''' Runs the per-row routine with its D21 step turned off and collects the distinct order numbers.
  ''' Lsp_調整D21工單 then runs once per order instead of once per row. Example: serials 11 and 12
  ''' belong to order X and 13 to Y, so D21 is updated for X and then Y. A missing row adds an empty
  ''' string, which is passed on too.
  ''' </summary>
  Public Sub Take_寫入_調整D39採購_ArrD39序號(ByVal ArrD39序號() As Integer)
    Cursor.Current = Cursors.WaitCursor
    Dim nnD39序號 As Integer = 0
    Dim Arr工單 As List(Of String)
    Dim ss工單 As String = ""
    Arr工單 = New List(Of String)
    For ii = 0 To ArrD39序號.Count - 1
      nnD39序號 = ArrD39序號(ii)
      ss工單 = Take_寫入_調整D39採購(nnD39序號, False)
      If Arr工單.Contains(ss工單) = False Then
        Arr工單.Add(ss工單)
      End If
    Next
    Take_寫入_調整D21工單(Arr工單.ToArray)

    Cursor.Current = Cursors.Default
  End Sub
  '==============================================================
  '主要 程式 @ 調整D39
  Public Function Take_寫入_調整D39採購(ByVal nnD39序號 As Integer, ByVal Iss調整D21工單 As Boolean) As String
    Cursor.Current = Cursors.WaitCursor
    ' The two flags are read only after this call, so they reflect what it leaves in D39工單明細.
    Lsp_調整D39採購_旗標(nnD39序號)  '★=====旗標  旗標採購 + 待購+組別 + A組 + 旗標流程 (不含已發單) ============
    Dim Iss待購 As Boolean = Take_D39工單明細_旗標待購(nnD39序號)
    Dim Iss排程 As Boolean = Take_D39工單明細_旗標排程(nnD39序號)
    Dim nn組別 As Integer
    ' The order and group come from the database. An empty order or a group of 0 means the row was
    ' not found or the value was empty.
    Dim ss工單編號 As String = Take_D39工單明細_工單編號(nnD39序號)
    nn組別 = Take_D39工單明細_工單組別(nnD39序號)
    If Iss待購 Then Lsp_調整D39採購_267(nnD39序號)
    If Iss排程 Then Lsp_調整D39採購_0134(nnD39序號, ss工單編號, nn組別)
    '調D23
    If Not String.IsNullOrEmpty(ss工單編號) AndAlso nn組別 > 0 Then
      Lsp_調整D23組別(ss工單編號, nn組別)
      Lsp_調整D23組別秀出(ss工單編號, nn組別, nnD39序號)
    End If
    If Iss調整D21工單 Then
      Lsp_調整D21工單(ss工單編號)
    End If

    Cursor.Current = Cursors.Default
    Return ss工單編號
  End Function
  ''' <summary>
  ''' Reads 旗標採購 for the serial. It returns False when the serial is 0 or less or no row exists.
  ''' ExecuteQuery sends the {0} value as a query parameter.
  ''' </summary>
  Private Function Take_D39工單明細_旗標待購(ByVal nnD39 As Integer) As Boolean
    Dim rVal As Boolean = False
    If nnD39 > 0 Then
      Dim ss查詢 = "SELECT TOP (1) [旗標採購] FROM [East].[D39工單明細] WHERE [序號] = {0}"
      Try
        Dim Arr旗標待購 As List(Of Boolean) = Me.ExecuteQuery(Of Boolean)(ss查詢, nnD39).ToList
        If Arr旗標待購.Count = 1 Then
          rVal = Arr旗標待購(0)
        End If
      Catch ex As Exception
        rVal = False
        Throw ex
      End Try

    End If
    Return rVal
  End Function
  ''' <summary>
  ''' Same pattern for 旗標排程.
  ''' </summary>
  Private Function Take_D39工單明細_旗標排程(ByVal nnD39 As Integer) As Boolean
    Dim rVal As Boolean = False
    If nnD39 > 0 Then
      Dim ss查詢 = "SELECT TOP (1) [旗標排程] FROM [East].[D39工單明細] WHERE [序號] = {0}"
      Try
        Dim Arr旗標排程 As List(Of Boolean) = Me.ExecuteQuery(Of Boolean)(ss查詢, nnD39).ToList
        If Arr旗標排程.Count = 1 Then
          rVal = Arr旗標排程(0)
        End If
      Catch ex As Exception
        rVal = False
        Throw ex
      End Try
    End If
    Return rVal
  End Function
  ''' <summary>
  ''' Returns an empty string when the serial is not positive, the row is missing, or the value is
  ''' null or empty.
  ''' </summary>
  Private Function Take_D39工單明細_工單編號(ByVal nnD39 As Integer) As String
    Dim rVal As String = String.Empty
    If nnD39 > 0 Then
      Dim ss查詢 = "SELECT TOP (1) [工單編號] FROM [East].[D39工單明細] WHERE [序號] = {0}"
      Try
        Dim Ars工單 As List(Of String) = Me.ExecuteQuery(Of String)(ss查詢, nnD39).ToList
        If Ars工單.Count = 1 AndAlso Not String.IsNullOrEmpty(Ars工單(0)) Then
          rVal = Ars工單(0)
        End If
      Catch ex As Exception
        rVal = String.Empty
        Throw ex
      End Try
    End If
    Return rVal
  End Function
  ''' <summary>
  ''' Returns 0 when the serial is not positive, the row is missing, or the group is not positive.
  ''' </summary>
  Private Function Take_D39工單明細_工單組別(ByVal nnD39 As Integer) As Integer
    Dim rVal As Integer = 0
    If nnD39 > 0 Then
      Dim ss查詢 = "SELECT TOP (1) [工單組別] FROM [East].[D39工單明細] WHERE [序號] = {0}"
      Try
        Dim Arr組別 As List(Of Integer) = Me.ExecuteQuery(Of Integer)(ss查詢, nnD39).ToList
        If Arr組別.Count = 1 AndAlso Arr組別(0) > 0 Then
          rVal = Arr組別(0)
        End If
      Catch ex As Exception
        rVal = 0
        Throw ex
      End Try
    End If
    Return rVal
  End Function
  ''' <summary>
  ''' Same pattern for 項目, with empty meaning not found.
  ''' </summary>
  Private Function Take_D39工單明細_項目(ByVal nnD39 As Integer) As String
    Dim rVal As String = String.Empty
    If nnD39 > 0 Then
      Dim ss查詢 = "SELECT TOP (1) [項目] FROM [East].[D39工單明細] WHERE [序號] = {0}"
      Try
        Dim Arr項目 As List(Of String) = Me.ExecuteQuery(Of String)(ss查詢, nnD39).ToList
        If Arr項目.Count = 1 AndAlso Not String.IsNullOrEmpty(Arr項目(0)) Then
          rVal = Arr項目(0)
        End If
      Catch ex As Exception
        rVal = String.Empty
        Throw ex
      End Try
    End If
    Return rVal
  End Function
  ''' <summary>
  ''' Same pattern for D13序號, with 0 meaning not found or not positive.
  ''' </summary>
  Private Function Take_D39工單明細_D13序號(ByVal nnD39 As Integer) As Integer
    Dim rVal As Integer = 0
    If nnD39 > 0 Then
      Dim ss查詢 = "SELECT TOP (1) [D13序號] FROM [East].[D39工單明細] WHERE [序號] = {0}"
      Try
        Dim Arr序號 As List(Of Integer) = Me.ExecuteQuery(Of Integer)(ss查詢, nnD39).ToList
        If Arr序號.Count = 1 AndAlso Arr序號(0) > 0 Then
          rVal = Arr序號(0)
        End If
      Catch ex As Exception
        rVal = 0
        Throw ex
      End Try
    End If
    Return rVal
  End Function
  Public Sub Take_寫入_調整D21工單(ByVal ss工單 As String)
    Lsp_調整D21工單(ss工單)
  End Sub
  ''' <summary>
  ''' Updates D21 once for each entry, in array order, under a wait cursor.
  ''' </summary>
  Public Sub Take_寫入_調整D21工單(ByVal Arr工單() As String)
    Cursor.Current = Cursors.WaitCursor
    Dim ss工單 As String = ""
    For ii = 0 To Arr工單.Count - 1
      ss工單 = Arr工單(ii)
      Lsp_調整D21工單(ss工單)
    Next
    Cursor.Current = Cursors.Default

  End Sub
  ''' <summary>
  ''' Creates a D23 row for each group with a positive 付印數量, then refreshes flags and priorities for
  ''' the whole order. Example: "500,300,0,200" creates groups 1 and 3. CInt throws on a non-numeric
  ''' entry.
  ''' </summary>
  Public Sub Take_建立_D23組別(ByVal ss工單 As String)
    Dim ro = (From r In D21工單編號 Where r.工單編號 = ss工單).SingleOrDefault
    If Not ro Is Nothing Then
      Dim arr付印數量s() As String
      arr付印數量s = ro.付印數量s.Split(",")
      For ii = 1 To arr付印數量s.Count - 1
        If CInt(arr付印數量s(ii)) > 0 Then
          Take_建立_D23組別(ss工單, ii)
        End If
      Next
      Take_工單_D39_調整旗標(ss工單)
      Take_寫入_D39_排程順位(ss工單)
    End If
  End Sub
  ''' <summary>
  ''' Inserts only when the order and group have no row yet, so repeated calls are harmless.
  ''' </summary>
  Public Sub Take_建立_D23組別(ByVal ss工單 As String, ByVal nn組別 As Integer)
    Dim r = (From rorr In D23工單組別進度 Where rorr.工單編號 = ss工單 AndAlso rorr.工單組別 = nn組別).SingleOrDefault
    If r Is Nothing Then
      r = New DC64.D23工單組別進度
      r.工單編號 = ss工單
      r.工單組別 = nn組別
      D23工單組別進度.InsertOnSubmit(r)
      Me.SubmitChanges()
    End If
  End Sub
  ''' <summary>
  ''' Writes A-priorities group by group using the same 付印數量s rule, then writes C-priorities across
  ''' the whole order.
  ''' </summary>
  Private Sub Take_寫入_D39_排程順位(ByVal ss工單 As String)
    Dim arr付印數量s() As String
    Dim ro = (From r In D21工單編號 Where r.工單編號 = ss工單).SingleOrDefault
    If Not ro Is Nothing Then
      arr付印數量s = ro.付印數量s.Split(",")
      For ii = 1 To arr付印數量s.Count - 1
        If CInt(arr付印數量s(ii)) > 0 Then
          Take_寫入_D39_排程順位(ss工單, ii)
        End If
      Next
      Take_寫入_D39_組裝順位(ss工單)
    End If
  End Sub
  ''' <summary>
  ''' Numbers the flow rows of one group in 項目順序 order. Index ii becomes ii+1001, and its last two
  ''' digits give "A01", "A02" and so on. Only two digits are kept, so the 100th row gets "A00".
  ''' </summary>
  Public Sub Take_寫入_D39_排程順位(ByVal ss工單 As String, ByVal nn組別 As Integer)
    Dim ro() As DC64.D39順位 = (From ro2 In D39順位
                            Where ro2.工單編號 = ss工單 AndAlso
                                  ro2.工單組別 = nn組別 AndAlso
                                  ro2.旗標流程).OrderBy(Function(r) r.項目順序).ToArray
    Dim I000 As Integer
    Dim ss順位 As String = ""
    For ii = 0 To ro.Count - 1
      With ro(ii)
        I000 = ii + 1001
        ss順位 = Right(I000.ToString, 2)
        .順位 = "A" & ss順位
        Me.SubmitChanges()
      End With
    Next
  End Sub
  ''' <summary>
  ''' Same numbering with a "C" prefix. It covers assembly rows that have 旗標排程 set, across all
  ''' groups of the order.
  ''' </summary>
  Private Sub Take_寫入_D39_組裝順位(ByVal ss工單編號 As String)
    Dim ro() As DC64.D39順位 = (From ro2 In D39順位
                            Where ro2.工單編號 = ss工單編號 AndAlso
                                  ro2.計價公式 = EI_計價公式.組裝 AndAlso
                                  ro2.旗標排程).OrderBy(Function(r) r.項目順序).ToArray
    Dim I000 As Integer
    Dim ss順位 As String = ""
    For ii = 0 To ro.Count - 1
      With ro(ii)
        I000 = ii + 1001
        ss順位 = Right(I000.ToString, 2)
        .順位 = "C" & ss順位
        Me.SubmitChanges()
      End With
    Next
  End Sub

  Public Sub Take_寫入_D39_前關數量(ByVal ss工單 As String)
    Dim arr付印數量s() As String
    Dim ro = (From r In D21工單編號 Where r.工單編號 = ss工單).SingleOrDefault
    If Not ro Is Nothing Then
      arr付印數量s = ro.付印數量s.Split(",")
      For ii = 1 To arr付印數量s.Count - 1
        If CInt(arr付印數量s(ii)) > 0 Then
          Take_寫入_D39_前關數量(ss工單, ii)
        End If
      Next
    End If
  End Sub
  ''' <summary>
  ''' Each scheduled row's 前關數量 is the 完成數量 of the row before it in 項目順序, and the first row gets 0.
  ''' Example: 完成數量 500, 480, 470 gives 前關數量 0, 500, 480.
  ''' </summary>
  Public Sub Take_寫入_D39_前關數量(ByVal ss工單 As String, ByVal nn組別 As Integer)
    Dim ro() As DC64.D39順位 = (From ro2 In D39順位
                            Where ro2.工單編號 = ss工單 AndAlso
                                  ro2.工單組別 = nn組別 AndAlso
                                  ro2.旗標排程).OrderBy(Function(r) r.項目順序).ToArray
    Dim ii前關 As Integer = 0
    For ii = 0 To ro.Count - 1
      With ro(ii)
        If ii = 0 Then
          ii前關 = 0
        Else
          ii前關 = ro(ii - 1).完成數量
        End If
        .前關數量 = ii前關
        Me.SubmitChanges()
      End With
    Next
  End Sub
  ''' <summary>
  ''' Returns every D39工單明細 serial of the order, in the order the query returns them.
  ''' </summary>
  Public Function Take_D39序號_Arr(ByVal ss工單 As String) As Integer()
    Dim Arr序號() As Integer
    Dim ro() As DC64.D39工單明細
    Dim r As Integer
    Dim arr As New List(Of Integer)
    r = 0
    ro = (From r2 In D39工單明細 Where r2.工單編號 = ss工單).ToArray
    For ii = 0 To ro.Count - 1
      r = ro(ii).序號
      arr.Add(r)
    Next
    Arr序號 = arr.ToArray
    Return Arr序號
  End Function
  ''' <summary>
  ''' Collects D13序號 values from the order's D39 rows, skipping values of 0 or less. Duplicates are
  ''' kept.
  ''' </summary>
  Public Function Take_D13序號_Arr(ByVal ss工單 As String) As Integer()
    Dim Arr序號() As Integer
    Dim ro() As DC64.D39工單明細
    Dim r As Integer
    Dim arr As New List(Of Integer)
    r = 0
    ro = (From r2 In D39工單明細 Where r2.工單編號 = ss工單).ToArray
    For ii = 0 To ro.Count - 1
      r = ro(ii).D13序號
      If r > 0 Then arr.Add(r)
    Next
    Arr序號 = arr.ToArray
    Return Arr序號
  End Function
  ''' <summary>
  ''' Returns each D11序號 used by the order in D22工單製作 once.
  ''' </summary>
  Public Function Take_D11序號_Arr(ByVal ss工單 As String) As Integer()
    Dim rVal As Integer()

    rVal = (From ro2 In D22工單製作
            Where ro2.工單編號 = ss工單
            Select ro2.D11序號).Distinct.ToArray

    Return rVal
  End Function
  ''' <summary>
  ''' Returns True when the row's D47序號 is positive, and False when the row does not exist.
  ''' </summary>
  Public Function Take_製程_是否已排入(ByVal nnD39序號 As Integer, ByVal ss動作 As String, ByVal IssShow As Boolean) As Boolean
    Dim b已排入 As Boolean = False
    Dim ro = (From r In D39工單明細 Where r.序號 = nnD39序號).FirstOrDefault
    Dim s已排入 As String
    If Not ro Is Nothing Then
      ' Reloads the row and overwrites any cached values, so D47序號 reflects the database rather
      ' than an earlier read in this context.
      Me.Refresh(Data.Linq.RefreshMode.OverwriteCurrentValues, ro)

      '產生 "已排入" 代碼= [D47序號>0] 
      '產生已耗用 既是 組裝序號 > 0    (==>> 採購已發單/或組裝已關帳)
      If ro.D47序號 > 0 Then '代表已 組裝製程 已排入
        b已排入 = True
        ' With IssShow set, the user is also told which order, group and process blocks the action
        ' named by ss動作.
        If IssShow Then
          s已排入 = ro.工單編號 & "   第 " & ro.工單組別.ToString & " 组  " & Vic.VFunction.IsNull(ro.製程名稱, "") & vbLf & "已排入 .....< 请勿 " & ss動作 & " >"
          MsgBox(s已排入, MsgBoxStyle.OkOnly, "禁止操作:")
        End If
      End If
    End If
    Return b已排入
  End Function
  ''' <summary>
  ''' Returns True only when a process name is given and no D39 row matches all four values. An
  ''' empty process name gives False.
  ''' </summary>
  Public Function Take_是否製程_印刷_項目(ByVal ss工單編號 As String, ByVal nn工單組別 As Integer, ByVal ss製程名稱 As String, ByVal ss項目 As String) As Boolean
    Dim b可印 As Boolean = False
    If Not String.IsNullOrEmpty(ss製程名稱) Then
      Dim ro = (From r In D39工單明細 Where r.工單編號 = ss工單編號 AndAlso
                                            r.工單組別 = nn工單組別 AndAlso
                                            r.製程名稱 = ss製程名稱 AndAlso
                                            r.項目 = ss項目).FirstOrDefault
      b可印 = ro Is Nothing
    End If
    Return b可印
  End Function
  ''' <summary>
  ''' Same rule against VA11工單紙張, matching weight, paper name and item as well.
  ''' </summary>
  Public Function Take_是否製程_紙張(ByVal ss工單編號 As String, ByVal nn工單組別 As Integer, ByVal ss製程名稱 As String, ByVal ss磅數 As String, ByVal ss紙別名稱 As String, ByVal ss項目 As String) As Boolean
    Dim b可印 As Boolean = False
    If Not String.IsNullOrEmpty(ss製程名稱) Then
      Dim ro = (From r In VA11工單紙張 Where r.工單編號 = ss工單編號 AndAlso
                                            r.工單組別 = nn工單組別 AndAlso
                                            r.製程名稱 = ss製程名稱 AndAlso
                                            r.磅數 = ss磅數 AndAlso
                                            r.紙別名稱 = ss紙別名稱 AndAlso
                                            r.項目 = ss項目).FirstOrDefault
      b可印 = ro Is Nothing
    End If
    Return b可印
  End Function
  ''' <summary>
  ''' Same rule against VA11工單紙張, with the category compared to 摘要.
  ''' </summary>
  Public Function Take_是否製程_坑纸(ByVal ss工單編號 As String, ByVal nn工單組別 As Integer, ByVal ss製程名稱 As String, ByVal ss類別 As String) As Boolean
    Dim b可印 As Boolean = False
    If Not String.IsNullOrEmpty(ss製程名稱) Then
      Dim ro = (From r In VA11工單紙張 Where r.工單編號 = ss工單編號 AndAlso
                                            r.工單組別 = nn工單組別 AndAlso
                                            r.製程名稱 = ss製程名稱 AndAlso
                                            r.摘要 = ss類別).FirstOrDefault
      b可印 = ro Is Nothing
    End If
    Return b可印
  End Function

  ''' <summary>
  ''' Same rule against VA14工單流程, with the category compared to 類別.
  ''' </summary>
  Public Function Take_是否製程_摘要(ByVal ss工單編號 As String, ByVal nn工單組別 As Integer, ByVal ss製程名稱 As String, ByVal ss類別 As String) As Boolean
    Dim b可印 As Boolean = False
    If Not String.IsNullOrEmpty(ss製程名稱) Then
      Dim ro = (From r In VA14工單流程 Where r.工單編號 = ss工單編號 AndAlso
                                            r.工單組別 = nn工單組別 AndAlso
                                            r.製程名稱 = ss製程名稱 AndAlso
                                            r.類別 = ss類別).FirstOrDefault
      b可印 = ro Is Nothing
    End If
    Return b可印
  End Function

  ''' <summary>
  ''' With no order number, the first row for this D13序號 and 計價公式 in any order is used. The function
  ''' returns 0 when nothing matches.
  ''' </summary>
  Public Function Take_D39序號(ByVal nnD13序號 As Integer, ByVal ss工單編號 As String, ByVal ee As EI_計價公式) As Integer
    Dim rVal As Integer = 0
    Dim ro As DC64.D39工單明細
    If String.IsNullOrEmpty(ss工單編號) Then
      ro = (From r In D39工單明細
              Where r.D13序號 = nnD13序號 AndAlso
                    r.計價公式 = ee).FirstOrDefault
    Else
      ro = (From r In D39工單明細
              Where r.D13序號 = nnD13序號 AndAlso
                    r.工單編號 = ss工單編號 AndAlso
                    r.計價公式 = ee).FirstOrDefault
    End If
    If Not ro Is Nothing Then rVal = ro.序號
    Return rVal
  End Function
  ''' <summary>
  ''' Returns the order numbers linked to the D11 serial, sorted ascending.
  ''' </summary>
  Public Function Take_工單編號_Arr(ByVal nnD11序號 As Integer) As String()
    Dim Arr工單() As String
    Arr工單 = (From r In D22工單製作
               Where r.D11序號 = nnD11序號
               Select r.工單編號).ToArray
    Array.Sort(Arr工單)
    Return Arr工單
  End Function
  ''' <summary>
  ''' A null result from Lfn_Get工單流程ID模數 becomes 0, and a null item is sent as an empty string.
  ''' </summary>
  Public Function Take_工單_組別_項目_模數(ByVal ss工單 As String, ByVal nn組別 As Integer, ByVal ss項目 As String, ByVal nnD11序號 As Integer) As Decimal
    Dim d模數 As Decimal
    d模數 = 0
    d模數 = Vic.VFunction.IsNull(Lfn_Get工單流程ID模數(ss工單, nn組別, Vic.VFunction.IsNull(ss項目, ""), nnD11序號), 0)
    Return d模數
  End Function
  ''' <summary>
  ''' A null result from Lfn_Get工單流程組別模數 becomes 0.
  ''' </summary>
  Public Function Take_工單_組別_模數(ByVal ss工單 As String, ByVal nn組別 As Integer) As Decimal
    Dim d模數 As Decimal
    d模數 = 0
    d模數 = Vic.VFunction.IsNull(Lfn_Get工單流程組別模數(ss工單, nn組別), 0)
    Return d模數
  End Function
  Public Function Take_工單_流程_類別(ByVal ee計價公式 As EI_計價公式, ByVal nnD39序號 As Integer, ByVal ss工單 As String, ByVal nn組別 As Integer, ByVal ss摘要 As String) As String
    Dim rVal As String = ""
    rVal = Lfn_Get工單流程類別(ee計價公式, nnD39序號, ss工單, nn組別, ss摘要)
    Return rVal
  End Function
  Public Function Take_工單_組別_項目_D39序號(ByVal ss工單 As String, ByVal nn組別 As Integer, ByVal ss面別 As String) As Integer
    Dim rVal As Integer = 0
    rVal = Lfn_GetD39印刷序號(ss工單, nn組別, ss面別)
    Return rVal
  End Function
  ''' <summary>
  ''' Builds prefix &amp; 4-digit sequence &amp; ss組別 from the highest existing number with this
  ''' prefix. The sequence is read from Substring(5, 4), which assumes a five-character prefix.
  ''' Example: a highest value of "ABCDE0042K" gives "ABCDE0043" &amp; ss組別.
  ''' </summary>
  Public Function New工單編號(ByVal yymm_ As String, ByVal ss組別 As String) As String
    Dim ro() As String
    ro = (From r In D21工單編號
         Where r.工單編號 Like yymm_ & "*"
         Order By r.工單編號 Descending
          Select r.工單編號).Take(1).ToArray
    If ro.Count > 0 Then
      Dim ss工單 As String = ro(0)
      Dim ssID年度 As String = ss工單.Substring(5, 4)
      ' If the sequence starts above "9" in string order, the search is narrowed to numbers whose
      ' sequence starts with "0". Their highest is then incremented, or "0001" is used if there is
      ' none.
      If ssID年度.Substring(0, 1) > "9" Then
        ro = (From r In D21工單編號
                Where r.工單編號 Like yymm_ & "0*"
              Order By r.工單編號 Descending
                Select r.工單編號).Take(1).ToArray
        If ro.Count > 0 Then
          ss工單 = ro(0)
          ssID年度 = ss工單.Substring(5, 4)
          Return yymm_ & (CInt(Val(ssID年度)) + 1).ToString("0000") & ss組別
        Else
          Return yymm_ & "0001" & ss組別
        End If
      Else
        Return yymm_ & (CInt(Val(ssID年度)) + 1).ToString("0000") & ss組別
      End If
    Else
      Return yymm_ & "0001" & ss組別
    End If


  End Function
  ''' <summary>
  ''' The suffix width depends on the prefix length. Length 8 adds 1 to the last four digits and
  ''' length 9 adds 1 to the last three; with no match both give lno &amp; "001". Other lengths take
  ''' the first 10 characters of the highest match. Example: "ABCDEF" with a highest of
  ''' "ABCDEF0012-1" gives "ABCDEF0013".
  ''' </summary>
  Public Function New工單編號(ByVal lno As String) As String
    Dim ii As Integer = lno.Length
    Dim ss As String = ""
    Dim Iq工單 As IQueryable(Of String) = (From r In D21工單編號
                                          Where r.工單編號 Like lno & "*"
                                          Order By r.工單編號 Descending
                                           Select r.工單編號)
    Select Case ii
      Case 8, 9
        ' Count and First each run a separate query against the database.
        If Iq工單.Count > 0 Then
          Dim 工單 As String = Iq工單.First
          If ii = 8 Then
            Dim nn4 As Integer = CInt(Val(Microsoft.VisualBasic.Right(工單, 4))) + 1
            ss = lno & nn4.ToString("0000")
          Else
            Dim nn3 As Integer = CInt(Val(Microsoft.VisualBasic.Right(工單, 3))) + 1
            ss = lno & nn3.ToString("000")
          End If
        Else
          ss = lno & "001"
        End If
      Case Else
        If Iq工單.Count > 0 Then
          Dim 工單 As String = Microsoft.VisualBasic.Left(Iq工單.First, 10)
          Dim nn4 As Integer = CInt(Val(Microsoft.VisualBasic.Right(工單, 4))) + 1
          ss = lno & nn4.ToString("0000")
        Else
          ss = lno & "0001"
        End If
    End Select
    Return ss
  End Function
  ''' <summary>
  ''' Builds the next continuation suffix for a base number cut to 10 characters, and returns an
  ''' empty string when no number matches. Example: a highest of "ABCDEFGHIJ-3" gives
  ''' "ABCDEFGHIJ-4".
  ''' </summary>
  Public Function New工單續編(ByVal no As String) As String
    If String.IsNullOrEmpty(no) Then Return no
    If no.Length > 10 Then no = Microsoft.VisualBasic.Left(no, 10)
    Dim Iq工單 As IQueryable(Of String) = (From r In D21工單編號
                                          Where r.工單編號 Like no & "*"
                                          Order By r.工單編號 Descending).Select(Function(r) r.工單編號)
    If Iq工單.Count = 0 Then Return String.Empty
    Dim s工單 As String = Iq工單.First
    ' A bare base number with no suffix yet starts the series at "-1".
    If s工單.Length = 10 Then Return no & "-1"
    Dim s11 As String = Microsoft.VisualBasic.Right(s工單, 1)
    ' The last character steps forward by one. "9" jumps to "A", and "Z" returns an empty string,
    ' so the series ends there.
    Select Case s11
      Case "9" : Return no & "-A"
      Case "Z" : Return String.Empty
      Case Else : Return no & "-" & Chr(Asc(s11) + 1)
    End Select
  End Function

End Class
