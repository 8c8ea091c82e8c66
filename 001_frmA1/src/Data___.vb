''' <summary>
''' Loads product category lists and looks up price or machine rows through LINQ to SQL data
''' contexts. It also fills date combos with distinct activation dates, newest first, and reads the
''' chosen date back. Each tiered price lookup finds rows with an activation date on or before a
''' given date and a quantity tier at or below the requested quantity. Among those it takes the
''' latest date, then the largest such tier, and falls back to the smallest positive tier when none
''' fit. Every lookup opens and disposes its own data context, so returned rows are not attached to
''' a live context. Combo items are "yyyy-MM-dd" strings, and Data_建明_啟用日期_取出 parses them by fixed
''' character positions, so the fill and read methods must keep that format.
''' </summary>
<HideModuleName()>
Public Module Data_建明
    Public Sub Data_建明_載入TopH分類()
        ' The wait form is created outside Try so that Finally can close it whether or not loading
        ' ran.
        Dim f顯示等待狀態Form = New A10系統14顯示等待狀態Form
        Try
            ' Loading happens once per session: when TopH_LstQ1 already has rows, none of the
            ' three lists is reloaded.
            If TopH_LstQ1.Count = 0 Then
                f顯示等待狀態Form.Show("載入中 請稍候 ...")
                Cursor.Current = Cursors.WaitCursor
                ' 停用 < 2 keeps rows whose value is 0 or 1, while the third list compares 停用 as a
                ' boolean.
                TopH_LstQ1 = (From r In TopH_商品DC.PP印品1分類1 Where r.停用 < 2 Order By r.順序).ToList
                TopH_LstQ2 = (From r In TopH_商品DC.PP印品2分類2 Where r.停用 < 2 Order By r.順序).ToList
                TopH_LstQ3 = (From r In TopH_商品DC.PP印品3分類3 Where Not r.停用 Order By r.順序).ToList
            End If
        Catch ex As Exception
            ' Errors are reported and swallowed, so lists loaded before the failure stay filled
            ' and later ones keep their old contents.
            App錯誤訊息.Write_錯誤訊息(ex)
        Finally
            f顯示等待狀態Form.Close()
            Cursor.Current = Cursors.Default
        End Try
    End Sub
    Public Sub Data_建明_啟用日期_PA5廠商採購(cbo As Vic.VicCombo)
        Using DC17 = New DC17階層價目DataContext(Vic.VFunction.ConnString)
            Dim nns = (From r In DC17.PA5廠商採購
                       Order By r.啟用日期
                       Select r.啟用日期).Distinct.ToArray
            With cbo
                .Items.Clear()
                .DropDownStyle = ComboBoxStyle.DropDownList
                .vvBackColor = Color.Gold
                .MaxDropDownItems = 20
                ' The reversed loop puts the newest date at index 0: ascending distinct dates A <
                ' B < C become items C, B, A.
                For i As Integer = nns.Length - 1 To 0 Step -1
                    .Items.Add(nns(i).ToString("yyyy-MM-dd"))
                Next
            End With
            ' With an empty table, today's date is added so that SelectedIndex = 0 has an item to
            ' select.
            If cbo.Items.Count = 0 Then cbo.Items.Add(Vic.Mai_現在時間().ToString("yyyy-MM-dd"))
            cbo.SelectedIndex = 0
        End Using
    End Sub
    Public Sub Data_建明_啟用日期_PA3合版價格(cbo As Vic.VicCombo)
        Using DC17 = New DC17階層價目DataContext(Vic.VFunction.ConnString)
            Dim nns = (From r In DC17.PA3合版價格
                       Order By r.啟用日期
                       Select r.啟用日期).Distinct.ToArray
            ' Sorting here guarantees ascending order before the reversed loop, whatever order
            ' Distinct returns.
            Array.Sort(nns)

            With cbo
                .Items.Clear()
                .DropDownStyle = ComboBoxStyle.DropDownList
                .vvBackColor = Color.Gold
                .MaxDropDownItems = 20
                For i As Integer = nns.Length - 1 To 0 Step -1
                    .Items.Add(nns(i).ToString("yyyy-MM-dd"))
                Next
            End With
            If cbo.Items.Count = 0 Then cbo.Items.Add(Vic.Mai_現在時間().ToString("yyyy-MM-dd"))
            cbo.SelectedIndex = 0
        End Using
    End Sub
    Public Sub Data_建明_啟用日期_D03價格(cbo As Vic.VicCombo)
        Using DC52 = New DC52合版訂單DataContext(Vic.VFunction.ConnString)
            Dim nns = (From r In DC52.D03價格
                       Order By r.啟用日期
                       Select r.啟用日期).Distinct.ToArray
            With cbo
                .Items.Clear()
                .DropDownStyle = ComboBoxStyle.DropDownList
                .vvBackColor = Color.Gold
                .MaxDropDownItems = 20
                For i As Integer = nns.Length - 1 To 0 Step -1
                    .Items.Add(nns(i).ToString("yyyy-MM-dd"))
                Next
            End With
            If cbo.Items.Count = 0 Then cbo.Items.Add(Vic.Mai_現在時間().ToString("yyyy-MM-dd"))
            cbo.SelectedIndex = 0
        End Using
    End Sub
    ''' <summary>
    ''' The item must be a "yyyy-MM-dd" string: characters 0–3, 5–6 and 8–9 become year, month and
    ''' day through implicit string-to-integer conversion. A missing selection fails here.
    ''' </summary>
    Public Function Data_建明_啟用日期_取出(cbo As Vic.VicCombo) As DateTime
        Dim yyyy As Integer = cbo.SelectedItem.Substring(0, 4)
        Dim mm As Integer = cbo.SelectedItem.Substring(5, 2)
        Dim dd As Integer = cbo.SelectedItem.Substring(8, 2)
        Return New Date(yyyy, mm, dd)
    End Function
    ''' <summary>
    ''' A temporary combo reuses the fill logic, so the result is the latest PA3 activation date, or
    ''' today when the table is empty.
    ''' </summary>
    Public Function Data_建明_啟用日期_取出PA3合版價格_最近日期() As DateTime
        Dim n_fmNow As Date = Vic.Mai_現在時間().Date
        Dim cbo As New Vic.VicCombo
        Data_建明_啟用日期_PA3合版價格(cbo)
        n_fmNow = Data_建明_啟用日期_取出(cbo)
        Return n_fmNow
    End Function
    Friend Class ClassData_建明_PA5廠商採購
        Public n啟用日期 As DateTime
        Public nnPP序號 As Integer
        Public nn數量 As Decimal
        Public ss廠商代號 As String
    End Class
    ''' <summary>
    ''' Example with tiers 100, 500 and 1000 on the latest date not after dd啟用日期: quantity 700 keeps
    ''' 100 and 500 and returns 500. Quantity 50 matches no tier, so the fallback returns the 100
    ''' row. Date outranks quantity, so the latest date wins even if an older date has a closer
    ''' tier.
    ''' </summary>
    Public Function Data_建明_PA5廠商採購(nnPP序號 As Integer, ss廠商代號 As String, nn數量 As Decimal, dd啟用日期 As DateTime) As DC17.PA5廠商採購
        Dim a As New ClassData_建明_PA5廠商採購
        a.ss廠商代號 = ss廠商代號
        a.n啟用日期 = dd啟用日期
        a.nnPP序號 = nnPP序號
        a.nn數量 = nn數量
        Dim n_row As DC17.PA5廠商採購 = Nothing
        Using DC17 = New DC17階層價目DataContext(Vic.VFunction.ConnString)
            ' A serial of zero or less skips every query and returns Nothing.
            If a.nnPP序號 > 0 Then
                Dim r = (From iT In DC17.PA5廠商採購
                           Where iT.PP序號 = a.nnPP序號
                           Where iT.廠商代號 = a.ss廠商代號
                           Where iT.啟用日期 <= a.n啟用日期
                           Where iT.數量 <= a.nn數量).ToArray
                If r.Length > 0 Then
                    ' The predicate skips tiers whose quantity is zero or negative, so a
                    ' 0-quantity row never wins the first branch.
                    n_row = (From iT In r
                            Order By iT.啟用日期 Descending,
                            iT.數量 Descending
                                   Select iT).FirstOrDefault(Function(k) k.數量 > 0)
                Else
                    ' This branch is reached only when every tier exceeds the requested quantity.
                    ' Ordering quantity ascending picks the smallest positive tier.
                    r = (From iT In DC17.PA5廠商採購
                            Where iT.PP序號 = a.nnPP序號
                            Where iT.廠商代號 = a.ss廠商代號
                            Where iT.啟用日期 <= a.n啟用日期
                            Where iT.數量 > 0).ToArray
                    ' When no positive row exists on or before the date, n_row stays Nothing.
                    n_row = (From iT In r
                        Order By iT.啟用日期 Descending,
                        iT.數量
                             Select iT).FirstOrDefault(Function(k) k.數量 > 0)
                End If
            End If
        End Using
        Return n_row
    End Function

    Friend Class ClassData_建明_PA3合版價格
        Public n啟用日期 As DateTime
        Public nnPP序號 As Integer
        Public nn數量 As Decimal
    End Class
    Public Function Data_建明_PA3合版價格(nnPP序號 As Integer, nn數量 As Decimal, dd啟用日期 As DateTime) As DC17.PA3合版價格
        Dim a As New ClassData_建明_PA3合版價格
        a.nnPP序號 = nnPP序號
        a.n啟用日期 = dd啟用日期 'fmCombo
        a.nn數量 = nn數量
        Dim n_row As DC17.PA3合版價格 = Nothing
        Using DC17 = New DC17階層價目DataContext(Vic.VFunction.ConnString)
            If a.nnPP序號 > 0 Then
                Dim r = (From iT In DC17.PA3合版價格
                           Where iT.PP序號 = a.nnPP序號
                           Where iT.啟用日期 <= a.n啟用日期
                           Where iT.數量 <= a.nn數量).ToArray
                If r.Length > 0 Then
                    n_row = (From iT In r
                            Order By iT.啟用日期 Descending,
                            iT.數量 Descending
                                   Select iT).FirstOrDefault(Function(k) k.數量 > 0)
                Else
                    r = (From iT In DC17.PA3合版價格
                           Where iT.PP序號 = a.nnPP序號
                           Where iT.啟用日期 <= a.n啟用日期
                           Where iT.數量 > 0).ToArray
                    n_row = (From iT In r
                        Order By iT.啟用日期 Descending,
                        iT.數量
                             Select iT).FirstOrDefault(Function(k) k.數量 > 0)
                End If
                ' Third attempt, reached when no row passes the date filter: the cutoff becomes
                ' the latest date among positive rows, which in effect drops the date limit. Tiers
                ' are then matched against the quantity only.
                If n_row Is Nothing Then
                    Dim rr = (From iT In DC17.PA3合版價格
                  Where iT.PP序號 = a.nnPP序號
                  Where iT.數量 > 0).Select(Function(k) k.啟用日期).Distinct.ToArray
                    If rr.Count > 0 Then
                        Array.Sort(rr)
                        ' After the ascending sort, the last element is the latest activation
                        ' date.
                        a.n啟用日期 = rr(rr.Count - 1)
                        r = (From iT In DC17.PA3合版價格
                               Where iT.PP序號 = a.nnPP序號
                               Where iT.啟用日期 <= a.n啟用日期
                               Where iT.數量 <= a.nn數量).ToArray
                        ' Unlike the earlier branches, this attempt has no smallest-tier fallback,
                        ' so a quantity below every tier still returns Nothing.
                        If r.Length > 0 Then
                            n_row = (From iT In r
                                    Order By iT.啟用日期 Descending,
                                    iT.數量 Descending
                                           Select iT).FirstOrDefault(Function(k) k.數量 > 0)
                        End If
                    End If
                End If
            End If
        End Using
        Return n_row
    End Function

    Friend Class ClassData_建明_D03價格
        Public n現在日期 As DateTime
        Public nnD02 As Integer
        Public nn數量 As Decimal
    End Class
    ''' <summary>
    ''' Uses the same date-then-tier rule and smallest-tier fallback as the PA5 lookup, keyed by
    ''' D02序號 instead of vendor and serial.
    ''' </summary>
    Public Function Data_建明_D03價格(nnD02 As Integer, nn數量 As Decimal, dd現在日期 As DateTime) As DC52.D03價格
        Dim a As New ClassData_建明_D03價格
        a.nnD02 = nnD02
        a.n現在日期 = dd現在日期 'fmCombo
        a.nn數量 = nn數量
        Dim n_row As DC52.D03價格 = Nothing
        Using DC52 = New DC52合版訂單DataContext(Vic.VFunction.ConnString)
            If a.nnD02 > 0 Then
                Dim r = (From iT In DC52.D03價格
                           Where iT.D02序號 = a.nnD02
                           Where iT.啟用日期 <= a.n現在日期
                           Where iT.數量 <= a.nn數量).ToArray
                If r.Length > 0 Then
                    n_row = (From iT In r
                            Order By iT.啟用日期 Descending,
                            iT.數量 Descending
                                   Select iT).FirstOrDefault(Function(k) k.數量 > 0)
                Else
                    r = (From iT In DC52.D03價格
                           Where iT.D02序號 = a.nnD02
                           Where iT.啟用日期 <= a.n現在日期
                           Where iT.數量 > 0).ToArray
                    n_row = (From iT In r
                        Order By iT.啟用日期 Descending,
                        iT.數量
                             Select iT).FirstOrDefault(Function(k) k.數量 > 0)
                End If
            End If
        End Using
        Return n_row
    End Function

    Friend Class ClassData_建明_D02機台
        Public nnD02 As Integer
    End Class
    Public Function Data_建明_D02機台(nnD02 As Integer) As DC52.D02機台
        Dim a As New ClassData_建明_D02機台
        a.nnD02 = nnD02
        Dim n_row As DC52.D02機台 = Nothing
        Using DC52 = New DC52合版訂單DataContext(Vic.VFunction.ConnString)
            If a.nnD02 > 0 Then
                ' SingleOrDefault returns Nothing when no machine has this 序 and throws when more
                ' than one does.
                n_row = (From r In DC52.D02機台
                Where r.序 = a.nnD02).SingleOrDefault
            End If
        End Using
        Return n_row
    End Function

    Public Function Data_建明_是否_選地址(ss出貨方式 As String) As Boolean
        ' Returns False for empty input, "送公司", "宅配到府" or any value containing "自取", and True
        ' otherwise; for example "門市自取" gives False.
        Return Not (String.IsNullOrEmpty(ss出貨方式) OrElse ss出貨方式 = "送公司" OrElse ss出貨方式 = "宅配到府" OrElse ss出貨方式.Contains("自取"))
    End Function

End Module
