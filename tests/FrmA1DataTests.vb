Imports frm.A1

''' <summary>
''' frm.A1's LINQ to SQL DataContext jobs against the SQL Server stand-in (scripts/db-up.sh loads db/schema.sql into 華山彩印).
''' </summary>
Public Class FrmA1DataTests
    Private Const CS As String = "Data Source=127.0.0.1;Initial Catalog=華山彩印;User ID=sa;Password=sa"

    Public Sub New()
        Vic.VFunction.ConnString = CS
    End Sub

    Private Shared Function NewKey(prefix As String) As String
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, 6)
    End Function

    ' S6 change log: without 連續記錄修改 a record keeps one 修改 row, which the latest change overwrites.
    <Fact>
    Public Sub ChangeLog_SingleMode_KeepsOnlyTheLatestChange()
        Dim key = NewKey("T")
        Dim_Module.SYS.東莞_運行_啟用連續記錄修改 = False
        Lib_異動_鎖定.Add_異動紀錄(Lib_異動_鎖定.E0_SQLTable.X11客戶資料, key, Vic.E_DataAction.修改, "first")
        Lib_異動_鎖定.Add_異動紀錄(Lib_異動_鎖定.E0_SQLTable.X11客戶資料, key, Vic.E_DataAction.修改, "second")
        Using dc As New DC221加入異動紀錄DataContext(CS)
            Dim rows = dc.Get_異動_修改C_List(Lib_異動_鎖定.E0_SQLTable.X11客戶資料, key)
            Assert.Single(rows)
            Assert.Equal("second", rows(0).備註)
        End Using
    End Sub

    ' S6 change log: with 連續記錄修改 every change of a record is kept.
    <Fact>
    Public Sub ChangeLog_ContinuousMode_KeepsEveryChange()
        Dim key = NewKey("T")
        Dim_Module.SYS.東莞_運行_啟用連續記錄修改 = True
        Try
            Lib_異動_鎖定.Add_異動紀錄(Lib_異動_鎖定.E0_SQLTable.X11客戶資料, key, Vic.E_DataAction.修改, "first")
            Lib_異動_鎖定.Add_異動紀錄(Lib_異動_鎖定.E0_SQLTable.X11客戶資料, key, Vic.E_DataAction.修改, "second")
        Finally
            Dim_Module.SYS.東莞_運行_啟用連續記錄修改 = False
        End Try
        Using dc As New DC221加入異動紀錄DataContext(CS)
            Dim memos = dc.Get_異動_修改C_List(Lib_異動_鎖定.E0_SQLTable.X11客戶資料, key).Select(Function(r) r.備註).OrderBy(Function(s) s).ToArray()
            Assert.Equal({"first", "second"}, memos)
        End Using
    End Sub

    ' S1/M5 print methods: inserted and deleted through DC11; DC21 counts back plates only for double-sided printing.
    <Fact>
    Public Sub PrintMethod_BackPlatesCountOnlyForDoubleSided()
        Dim n雙 = NewKey("D"), n單 = NewKey("S")
        Using dc As New DC11系統設定DataContext(CS)
            Dim a As New DC11.印刷方式 With {.印刷名稱 = n雙, .印刷方式 = CByte(Vic.E0_印刷方式.雙面), .前版數 = 4, .後版數 = 4}
            Dim b As New DC11.印刷方式 With {.印刷名稱 = n單, .印刷方式 = CByte(Vic.E0_印刷方式.單面), .前版數 = 4, .後版數 = 4}
            dc.印刷方式.InsertAllOnSubmit({a, b})
            dc.SubmitChanges()
            Using dc21 As New DC21常駐資料DataContext(CS)
                Assert.Equal(4, dc21.Take_印刷方式_後版數(n雙))
                Assert.Equal(0, dc21.Take_印刷方式_後版數(n單))
            End Using
            dc.印刷方式.DeleteAllOnSubmit({a, b})
            dc.SubmitChanges()
        End Using
        Using dc As New DC11系統設定DataContext(CS)
            Assert.False(dc.印刷方式.Any(Function(r) r.印刷名稱 = n雙 OrElse r.印刷名稱 = n單))
        End Using
    End Sub

    ' S2 working-day calendar: a date listed in X33假日日期 is not a working day; under the 週休二日 rule (shifts not taken
    ' per employee) neither is a Saturday, while an unlisted weekday is.
    <Fact>
    Public Sub Calendar_HolidayRowAndWeekendRule()
        Dim d = New Date(2200 + New Random().Next(700), 3, 1)
        While d.DayOfWeek <> DayOfWeek.Wednesday : d = d.AddDays(1) : End While
        Dim_Module.SYS.薪資_刷卡_取用上班別 = 1
        Dim_Module.SYS.薪資_例假_例假定義 = E36_例假定義.週休二日
        Using dc As New DC11系統設定DataContext(CS)
            Dim h As New DC11.X33假日日期 With {.假日日期 = d, .假日名稱 = "國定假日", .工作日 = False}
            dc.X33假日日期.InsertOnSubmit(h)
            dc.SubmitChanges()
            Try
                Assert.False(dc.Take_例假定義_是否工作日(d))
                Assert.True(dc.Take_例假定義_是否工作日(d.AddDays(1)))
                Assert.False(dc.Take_例假定義_是否工作日(d.AddDays(3)))
            Finally
                Dim_Module.SYS.薪資_刷卡_取用上班別 = 0
                dc.X33假日日期.DeleteOnSubmit(h)
                dc.SubmitChanges()
            End Try
        End Using
    End Sub

    ' M7 product master: the highest code of a prefix is taken in text order, so 9 beats 10.
    <Fact>
    Public Sub Product_HighestCodeOfAPrefixInTextOrder()
        Dim p = NewKey("P")
        Using dc As New DC15產品資料DataContext(CS)
            Dim rows = {"1", "9", "10"}.Select(Function(c) New DC15.X42產品資料 With {.產品編號 = p & c, .客戶代號 = "DEMO01"}).ToArray()
            dc.X42產品資料.InsertAllOnSubmit(rows)
            dc.SubmitChanges()
            Try
                Assert.Equal(p & "9", dc.Take_Get產品編號最大值(p))
            Finally
                dc.X42產品資料.DeleteAllOnSubmit(rows)
                dc.SubmitChanges()
            End Try
        End Using
    End Sub

    ' O1 orders: a new order number is today's date and the first four-digit sequence the customer has not used yet.
    <Fact>
    Public Sub Order_NewNumberSkipsTheCustomersUsedOnes()
        Dim cust = NewKey("C")
        Dim today = Vic.Mai_Module.Mai_現在時間().ToString("yyyyMMdd")
        Using dc As New DC27訂單出貨DataContext(CS)
            Assert.Equal(today & "0001", dc.Take_新訂單號碼(cust, 0))
            Dim o As New DC27.O1訂單 With {.訂單號碼 = today & "0001", .客戶代號 = cust, .訂單日期 = Date.Today}
            dc.O1訂單.InsertOnSubmit(o)
            dc.SubmitChanges()
            Try
                Assert.Equal(today & "0002", dc.Take_新訂單號碼(cust, 0))
            Finally
                dc.O1訂單.DeleteOnSubmit(o)
                dc.SubmitChanges()
            End Try
        End Using
    End Sub

    ' A SubmitChanges that fails part-way leaves nothing behind: the insert before the failing one is rolled back.
    <Fact>
    Public Sub SubmitChanges_Failure_RollsBackEarlierInserts()
        Dim n = NewKey("R")
        Using dc As New DC11系統設定DataContext(CS)
            dc.印刷方式.InsertOnSubmit(New DC11.印刷方式 With {.印刷名稱 = n, .前版數 = 1, .後版數 = 1})
            dc.印刷方式.InsertOnSubmit(New DC11.印刷方式 With {.印刷名稱 = Nothing, .前版數 = 1, .後版數 = 1})
            Assert.ThrowsAny(Of Exception)(Sub() dc.SubmitChanges())
        End Using
        Using dc As New DC11系統設定DataContext(CS)
            Assert.False(dc.印刷方式.Any(Function(r) r.印刷名稱 = n))
        End Using
    End Sub
End Class
