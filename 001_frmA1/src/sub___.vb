' Extends the LINQ to SQL data context with helpers for shop-floor tables, and every write submits
' to the database at once. D44 holds names per process, read in 序 order and replaced as a whole.
' D45 holds one settings row per computer, keyed by My.Computer.Name. A D48 shift row is matched
' by process, vendor code, shift and a yyyy-MM-dd date string. Take_加入一筆D48班別 opens it and
' Take_加入一筆D48班別_下班 closes it. D49 rows tie a D48 shift to a D39 work-order detail, and
' Take_製程_是否有D49完工 checks them before an action is allowed.
Imports frm.A1.DC67

Partial Class DC67東莞現場DataContext
    Inherits System.Data.Linq.DataContext


    ''' <summary>
    ''' Fills the combo with the process's names in 序 order. DropDownList allows only listed names,
    ''' and the first name is preselected when the list is not empty.
    ''' </summary>
    Sub Take_D44姓名_機長_ComBox(ByVal ss制程 As String, ByVal cbo As Vic.VicCombo)
        Dim sr = From r In D44現場姓名 Where r.製程名稱 = ss制程 Order By r.序 Select r.姓名
        Dim ss() = sr.ToArray

        With cbo
            .Items.Clear()
            .Items.AddRange(ss)
            .DropDownStyle = ComboBoxStyle.DropDownList
            .vvBackColor = Color.Gold
            .MaxDropDownItems = 20
            If .Items.Count > 0 Then .SelectedIndex = 0
        End With
    End Sub

    ''' <summary>
    ''' Counts the D44 rows for the process; the ordering has no effect on the count.
    ''' </summary>
    Function Take_D44姓名_笔数(ByVal ss制程 As String) As Integer
        Dim ss66 = From r In D44現場姓名 Where r.製程名稱 = ss制程 Order By r.序
        Dim s63 = From r In ss66 Select r
        Return s63.Count
    End Function

    Function Take_D44姓名_取出(ByVal ss制程 As String) As String()

        ' An empty or null process returns every name across all processes, still in 序 order.
        If String.IsNullOrEmpty(ss制程) Then
            Dim s63 = From r In D44現場姓名 Order By r.序 Select r.姓名
            Take_D44姓名_取出 = s63.ToArray
        Else
            Dim s63 = From r In D44現場姓名 Where r.製程名稱 = ss制程 Order By r.序 Select r.姓名
            Take_D44姓名_取出 = s63.ToArray
        End If
    End Function

    ''' <summary>
    ''' Replaces the process's whole name list: old rows are deleted first, then each non-empty
    ''' entry is inserted in array order. False is returned only for an empty process.
    ''' </summary>
    Function Take_D44姓名_寫入(ByVal ss制程 As String, ByVal ssArr() As String) As Boolean
        If String.IsNullOrEmpty(ss制程) Then Return False

        Dim s66 = From r In D44現場姓名 Where r.製程名稱 = ss制程
        Dim o66() As D44現場姓名 = s66.ToArray

        If o66.Count > 0 Then
            D44現場姓名.DeleteAllOnSubmit(o66)
            SubmitChanges()
        End If


        If ssArr.Count > 0 Then
            Dim ss姓名 As String = ""
            For i As Integer = 0 To ssArr.Count - 1
                ss姓名 = ssArr(i)
                If String.IsNullOrEmpty(ss姓名) = False Then
                    Dim n66 As New D44現場姓名
                    n66.製程名稱 = ss制程
                    n66.姓名 = ss姓名
                    D44現場姓名.InsertOnSubmit(n66)
                    SubmitChanges()
                End If
            Next
        End If
        Return True
    End Function


    Function Take_D45現場_取出() As D45現場電腦
        Dim o66 As D45現場電腦 = Nothing
        Dim ss電腦名稱 As String = My.Computer.Name

        ' Returns the row for this computer, or Nothing when it has none.
        Dim s66 = From r In D45現場電腦 Where r.電腦名稱 = ss電腦名稱
        Take_D45現場_取出 = s66.FirstOrDefault
    End Function

    Function Take_D45現場_寫入(ByVal ss制程 As String, ByVal ss廠代 As String) As Boolean
        Cursor.Current = Cursors.WaitCursor
        Dim o65() As D45現場電腦
        Dim IsOK As Boolean = False
        Dim ss電腦名稱 As String = My.Computer.Name
        Dim s66 = From r In D45現場電腦 Where r.電腦名稱 = ss電腦名稱
        o65 = s66.ToArray

        ' An empty process removes this computer's rows, and the result is True only if some were
        ' deleted.
        If String.IsNullOrEmpty(ss制程) Then
            If o65.Count > 0 Then
                D45現場電腦.DeleteAllOnSubmit(o65)
                SubmitChanges()
                IsOK = True
            End If
        Else
            ' Leaves exactly one row for the computer. With no row one is inserted, with one row
            ' it is updated, and with several all are deleted and a single new row is inserted.
            Select Case o65.Count
                Case 0
                    Dim n65 As New D45現場電腦
                    n65.電腦名稱 = ss電腦名稱
                    n65.製程名稱 = ss制程
                    n65.廠商代號 = ss廠代
                    D45現場電腦.InsertOnSubmit(n65)
                    SubmitChanges()
                    IsOK = True
                Case 1
                    Dim n65 As D45現場電腦 = o65(0)
                    n65.製程名稱 = ss制程
                    n65.廠商代號 = ss廠代
                    SubmitChanges()
                    IsOK = True
                Case Else
                    D45現場電腦.DeleteAllOnSubmit(o65)
                    SubmitChanges()
                    Dim n65 As New D45現場電腦
                    n65.電腦名稱 = ss電腦名稱
                    n65.製程名稱 = ss制程
                    n65.廠商代號 = ss廠代
                    D45現場電腦.InsertOnSubmit(n65)
                    SubmitChanges()
                    IsOK = True
            End Select
        End If
        Cursor.Current = Cursors.Default

        Return IsOK
    End Function

    Function Take_D45現場_是否本機() As Boolean
        Dim IsOK As Boolean = False
        Dim ss電腦名稱 As String = My.Computer.Name
        Dim s66 = From r In D45現場電腦 Where r.電腦名稱 = ss電腦名稱
        ' True when at least one row exists for this computer.
        IsOK = (s66.FirstOrDefault Is Nothing = False)
        Take_D45現場_是否本機 = IsOK
    End Function

    Function Take_加入一筆D48班別(ByVal ss製程 As String, ByVal ss廠代 As String, ByVal ss班別 As String, ByVal dd日期 As Date, ByVal dd上班時間 As Date) As Integer
        Dim ssYY As String = dd日期.ToString("yyyy-MM-dd")
        Take_加入一筆D48班別 = 0
        ' Looks for an existing shift row so that repeated calls for the same process, vendor,
        ' shift and day do not create duplicates.
        Dim o66 As D48現場班別 = (From r In D48現場班別 Where r.製程名稱 = ss製程 AndAlso r.廠商代號 = ss廠代 AndAlso r.班別 = ss班別 AndAlso r.日期S = ssYY).FirstOrDefault
        If o66 Is Nothing Then '寫入 新一筆
            o66 = New D48現場班別
            o66.製程名稱 = ss製程
            o66.班別 = ss班別
            o66.廠商代號 = ss廠代
            o66.姓名 = ""
            o66.上班時間 = dd上班時間
            D48現場班別.InsertOnSubmit(o66)
            SubmitChanges()
        End If
        ' Returns 序 of the found row or of the row just submitted.
        Take_加入一筆D48班別 = o66.序
    End Function

    Function Take_加入一筆D48班別_下班(ByVal ss製程 As String, ByVal ss廠代 As String, ByVal ss班別 As String, ByVal dd下班時間 As Date) As Integer
        Dim ss日期 As String = ""

        ' Off times before 09:00 are booked to the previous day. For example, 02:30 on the 5th
        ' looks up the shift dated the 4th, so a night shift closes the row it opened.
        If dd下班時間.Hour < 9 Then
            ss日期 = dd下班時間.AddDays(-1).ToString("yyyy-MM-dd")
        Else
            ss日期 = dd下班時間.ToString("yyyy-MM-dd")
        End If

        Take_加入一筆D48班別_下班 = 0
        Dim o66 As D48現場班別 = (From r In D48現場班別 Where r.製程名稱 = ss製程 AndAlso r.廠商代號 = ss廠代 AndAlso r.班別 = ss班別 AndAlso r.日期S = ss日期).FirstOrDefault
        If o66 IsNot Nothing Then
            o66.下班時間 = dd下班時間
            ' Minutes are worked out from the stored start time and this end time, using the SYS
            ' lunch-break parameters. If no shift matches, nothing is written and 0 is returned.
            o66.分鐘數 = Data_Module.Data_計算_印刷工時(o66.上班時間, o66.下班時間, SYS.參數_C7午休時間, SYS.參數_C8午休結束)
            SubmitChanges()
            Take_加入一筆D48班別_下班 = o66.序
        End If
    End Function


    '首筆 完工
    Sub Take_加入一筆D49完工(ByVal nnD48 As Integer, ByVal D39 As DC64.D39工單明細, ByVal Iss完成 As Boolean)
        ' Marking complete inserts a row only when none exists for this shift and detail, so
        ' repeated calls add nothing. Unmarking deletes the existing row.
        Dim o65 As D49現場明細 = (From r In D49現場明細 Where r.D48序號 = nnD48 AndAlso r.D39序號 = D39.序號).FirstOrDefault

        If Iss完成 Then
            If o65 Is Nothing Then
                o65 = New D49現場明細
                o65.D48序號 = nnD48
                o65.D39序號 = D39.序號
                ' The quantity is parsed with Val and rounded by CInt, so "12.6" is stored as 13.
                o65.完成數量 = CInt(Val(D39.數量))
                o65.完工金額 = D39.成本金額
                o65.完工 = True
                D49現場明細.InsertOnSubmit(o65)
                SubmitChanges()
            End If
        Else '取消 完工
            If o65 IsNot Nothing Then
                D49現場明細.DeleteOnSubmit(o65)
                SubmitChanges()
            End If
        End If
    End Sub

    '是否有 完工
    Function Take_製程_是否有D49完工(ByVal nnD39序號 As Integer, ByVal ss動作 As String, ByVal IssShow As Boolean) As Boolean
        Take_製程_是否有D49完工 = False
        ' Only the first D49 row for the detail is checked. The result is True only if its D48
        ' shift still exists, and the message shows that shift's date and the blocked action.
        Dim o66 As D49現場明細 = (From r In D49現場明細 Where r.D39序號 = nnD39序號).FirstOrDefault
        If o66 IsNot Nothing Then
            Dim nnD48 As Integer = o66.D48序號
            Dim o48 As D48現場班別 = (From r In D48現場班別 Where r.序 = nnD48).FirstOrDefault
            Take_製程_是否有D49完工 = (o48 IsNot Nothing)
            If o48 IsNot Nothing Then
                If IssShow Then
                    MsgBox("< " & o48.日期S & " > 已完工 .....< 请勿 " & ss動作 & " >", , "禁止操作:")
                End If

            End If
        End If
    End Function


    '動態重編序號
    Sub Take_D47現場_已排_重編序號(ByVal dd日期 As Date, ByVal ss制程 As String, ByVal ss廠代 As String, ByVal ss班別 As String)

        Dim nn序號 As Integer = 0

        ' Tb22 rows for the day, process, vendor and shift, in their current 順序.
        Dim o63() As Tb22已排 = (From r In Tb22已排 Where r.日期 = dd日期 AndAlso r.製程名稱 = ss制程 AndAlso r.廠商代號 = ss廠代 AndAlso r.班別 = ss班別 Order By r.順序).ToArray

        For i As Integer = 0 To o63.Count - 1
            nn序號 = o63(i).D47序號
            '排序，進入 D47資料表
            Dim o47 As D47現場排程 = (From r In D47現場排程 Where r.序 = nn序號 Select r).SingleOrDefault
            If o47 IsNot Nothing Then
                ' Renumbers in steps of 10, so three rows become 10, 20 and 30. A missing D47 row
                ' is skipped but still uses its slot.
                o47.順序 = CInt(i + 1) * 10
            End If
        Next
        ' All renumbered rows are saved in one submit.
        SubmitChanges()

    End Sub

End Class
