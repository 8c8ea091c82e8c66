' Drives the program's jobs end to end through its own forms and modules against a SQL Server
' database, and checks the outcome both in the controls and in the tables. Shared helpers create
' the state each test needs: a fresh customer, a small gang-run catalog, delivery methods, and
' local HTTP or FTP servers. A test then shows a form, lets its Load and Shown run, and answers
' the modal dialogs it opens through a timer. Tests also share global settings and shared fields
' such as the logged-in customer, so a test that changes one sets it back in a Finally block.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports TELRAREL

''' <summary>
''' The jobs of the program (002_TELRAREL) through its own forms and modules, against the SQL Server stand-in
''' (scripts/db-up.sh has run). Each test adds a customer of its own (password 1234, balance-managed, price tier 1).
''' </summary>
Public Class TelrarelTests
    ''' <summary>
    ''' Every helper that queries the database directly opens its own connection with this string,
    ''' separately from the connection the program's forms use.
    ''' </summary>
    Private Const Cs As String = "Data Source=127.0.0.1;Initial Catalog=華山彩印;User ID=Sender;Password=x"

    ''' <summary>
    ''' xUnit builds a new instance for each test, so the program's global connection settings are
    ''' set again before every test.
    ''' </summary>
    Public Sub New()
        ' what A11華山主程式Form.Form_Load sets up, pointed at the stand-in
        Dim b As New Vic.DataV.VConnStringBuilder()
        ' The builder fields must match Cs, so that rows the tests insert are the rows the forms
        ' read.
        b.DataSource = "127.0.0.1" : b.InitialCatalog = "華山彩印" : b.UserID = "Sender" : b.Password = "x"
        b.ConnectionMode = Vic.DataV.E_登入驗證模式.SQL_Server登入
        ' Both globals are set because the program's data tiers take TOP_ConnectionBuilder while
        ' VFunction works from its own connection string.
        TOP_Module.TOP_ConnectionBuilder = b
        Vic.VFunction.ConnString = b.ConnectionString
    End Sub

    ''' <summary>
    ''' Runs one statement on a new connection and returns ExecuteScalar's result, which is the
    ''' first column of the first row, or Nothing when no row comes back.
    ''' </summary>
    Private Shared Function Sql(text As String, ParamArray values() As Object) As Object
        Using cn As New SqlConnection(Cs), cmd As New SqlCommand(text, cn)
            ' The values are bound by position as @p0, @p1 and so on, so a statement can use a
            ' value more than once, as DeliveryMethod does with @p0.
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Creates a customer with password 1234 and returns its code, which is "T" followed by the
    ''' first seven hex digits of a new GUID in upper case, eight characters in all.
    ''' </summary>
    Private Shared Function NewCustomer() As String
        Dim code = "T" & Guid.NewGuid().ToString("N").Substring(0, 7).ToUpper()
        ' The level TT is added only when it is missing, so repeated runs and tests share one
        ' level row instead of adding duplicates.
        Sql("INSERT INTO XL1客戶等級 (價格序號, 等級代碼, 等級名稱, 是否會員, 加工免費, 啟用等級, 啟用超額, 超額提醒, 超額鎖定, 提醒文字, 出貨備註, 順序) " &
            "SELECT 1, N'TT', N'測試等級', 0, 0, 1, 0, 0, 0, N'', N'', 1 WHERE NOT EXISTS (SELECT 1 FROM XL1客戶等級 WHERE 等級代碼 = N'TT')")
        ' The customer's 客戶等級 is the smallest 序 of the TT levels, so the statement still finds one
        ' level if several TT rows exist.
        Sql("INSERT INTO X11客戶資料 (客戶代號, 客戶簡稱, 客戶寶號, 營業稅別, 帳款幣別, 結帳方式, 營業稅率, 客戶等級, 大圖人員, 檔名前導, 查貨密碼, 傳檔網址, 傳檔帳號, 傳檔密碼) " &
            "SELECT @p0, N'測試客戶', N'測試客戶公司', 1, 0, 2, 0.05, MIN(序), 0, N'T', '1234', N'ftp://127.0.0.1', 'demo', 'demo' FROM XL1客戶等級 WHERE 等級代碼 = N'TT'", code)
        Return code
    End Function

    ''' <summary>The 序號 of the delivery method called name, added with the given 送貨地點 when it is not there yet.</summary>
    Private Shared Function DeliveryMethod(name As String, place As Integer) As Integer
        ' The NOT EXISTS guard makes this idempotent: the first call adds the method with the
        ' given 送貨地點, and later calls with the same name leave the existing row as it is, even if
        ' they pass a different place.
        Sql("INSERT INTO POrder.SS送貨方式 (名稱, 送貨地點, 收款, 單獨打包, 運費到付, 順序, 停用) SELECT @p0, @p1, 0, 0, 0, 1, 0 WHERE NOT EXISTS (SELECT 1 FROM POrder.SS送貨方式 WHERE 名稱 = @p0)", name, place)
        ' MIN picks one row even if the same name was ever stored twice.
        Return CInt(Sql("SELECT MIN(序號) FROM POrder.SS送貨方式 WHERE 名稱 = @p0", name))
    End Function

    ''' <summary>
    ''' Returns what the program's own login returns; on success it also fills the T_Module fields
    ''' the tests read afterwards.
    ''' </summary>
    Private Shared Function Login(code As String, password As String) As Boolean
        Return Lib_傳檔.Sub_取得_傳檔簡稱(New DC傳檔DataContext(Cs), code, password)
    End Function

    ''' <summary>Shows a form without blocking and lets its Load and Shown run.</summary>
    Private Shared Sub ShowAndPump(f As Form)
        f.Show()
        ' Twenty passes of DoEvents drain the messages Show queued, which is what lets Shown and
        ' anything it posts actually run before the test continues.
        For i = 1 To 20
            Application.DoEvents()
        Next
    End Sub

    <Fact>
    Public Sub 登入_代號密碼相符時取得客戶的傳檔資料()
        Dim code = NewCustomer()
        Assert.True(Login(code, "1234"))
        ' The price tier 1 comes from the TT level's 價格序號, through the customer's 客戶等級.
        Assert.Equal("測試客戶", T_Module.T_客戶簡稱)
        Assert.Equal("ftp://127.0.0.1", T_Module.T_傳檔網址)
        Assert.Equal(1, T_Module.T_價格序號)
    End Sub

    <Fact>
    Public Sub 登入_密碼錯誤時不登入並清空客戶()
        Dim code = NewCustomer()
        ' The fields are asserted empty, not just unchanged, so a failed login must clear any
        ' customer an earlier test left logged in.
        Assert.False(Login(code, "9999"))
        Assert.Equal("", T_Module.T_客戶代號)
        Assert.Equal("", T_Module.T_傳檔帳號)
    End Sub

    <Fact>
    Public Sub 設定參數_以儲存的代號密碼登入並顯示簡稱()
        Dim code = NewCustomer()
        ' The settings form logs in with whatever code and password are stored here, so they are
        ' set before the form is created.
        Global.TELRAREL.My.MySettings.Default.vv客戶代號 = code
        Global.TELRAREL.My.MySettings.Default.vv登入密碼 = "1234"
        Using f As New S01設定參數Form
            ShowAndPump(f)
            Assert.Equal("測試客戶", f.VicLabel傳檔簡稱.Text)
        End Using
    End Sub

    <Fact>
    Public Sub 餘額_收款減出貨顯示在工具列()
        Dim code = NewCustomer()
        ' With no shipments for the new customer, the balance is this single receipt, 1234.5.
        Sql("INSERT INTO Account.收款明細 (客戶代號, 收款日期, 金額) VALUES (@p0, GETDATE(), 1234.5)", code)
        Assert.True(Login(code, "1234"))
        Dim l1 As New ToolStripLabel(), l2 As New ToolStripLabel()
        ' The first label is passed but not checked; the second must become visible and show the
        ' amount with a thousands separator.
        Lib_傳檔.Sub_客戶目前餘額(l1, l2)
        Assert.True(l2.Available)
        Assert.Equal("1,234.5", l2.Text)
    End Sub

    <Fact>
    Public Sub 送貨選單_列出客戶的收貨地址()
        Dim code = NewCustomer()
        ' Column 0 of the grid is expected to hold 簡稱 and column 3 送貨地址.
        Sql("INSERT INTO X12送貨地點 (客戶代號, 稱呼, 簡稱, 電話, 郵遞區號, 縣市鄉鎮, 送貨地址) VALUES (@p0, N'收貨人甲', N'門市', '02-1111', '100', N'台北市中正區', N'博愛路2號')", code)
        Using f As New A10系統414送貨選單FormC(code)
            ShowAndPump(f)
            Assert.Equal("門市", f.vvDgvA.Rows(0).Cells(0).Value)
            Assert.Equal("博愛路2號", f.vvDgvA.Rows(0).Cells(3).Value)
        End Using
    End Sub

    <Fact>
    Public Sub 檔案總管_桌面子資料夾列出檔案並回上一層()
        Dim code = NewCustomer()
        ' The test works in a new subfolder of the real desktop, because the 桌面 button lists the
        ' desktop itself.
        Dim desktop = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        Dim folder = Path.Combine(desktop, "tel-" & code)
        Directory.CreateDirectory(folder)
        ' A six-byte file is written, and further down its size is expected to read "1 KB", so
        ' sizes under one kilobyte are shown as 1 KB.
        File.WriteAllText(Path.Combine(folder, "名片.cdr"), "design")
        Try
            Global.TELRAREL.My.MySettings.Default.vv客戶代號 = code
            Global.TELRAREL.My.MySettings.Default.vv登入密碼 = "1234"
            Using f As New A11華山主程式Form(False, False)
                ShowAndPump(f)
                ' A function is used so that each call reads the list as it is at that moment.
                Dim listed = Function() f.vvListFile.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray()
                ' The expected list is taken from Directory.GetFiles, so the form must list the
                ' desktop's files in the same order.
                Dim desktopFiles = Directory.GetFiles(desktop).Select(Function(p) Path.GetFileName(p)).ToArray()
                f.vvBtn桌面.PerformClick()
                Assert.Equal(desktopFiles, listed())
                ' The new folder is found among the first root node's children by the full path in
                ' its Tag; Single fails if it is missing or appears twice.
                f.vvTreeDisk.SelectedNode = f.vvTreeDisk.Nodes(0).Nodes.Cast(Of TreeNode)().Single(Function(n) CStr(n.Tag) = folder)
                Assert.Equal({"名片.cdr"}, listed())
                Assert.Equal("1 KB", f.vvListFile.Items(0).SubItems(1).Text)
                ' Going up from the subfolder must show the desktop's files again.
                f.vBtn上一層.PerformClick()
                Assert.Equal(desktopFiles, listed())
            End Using
        Finally
            ' Runs even if an assertion fails, so no test folder is left on the desktop.
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub 傳檔記錄_列出今天的上傳()
        Dim code = NewCustomer()
        ' Only files dated today are listed, so the row is stored with GETDATE().
        Sql("INSERT INTO POrder.OT傳檔 (日期, 客戶代號, 檔名, 狀態, 備註) VALUES (GETDATE(), @p0, N'T-測試客戶-名片-1V500.cdr', 0, N'單面')", code)
        Assert.True(Login(code, "1234"))
        Using f As New S03傳檔記錄Form
            ShowAndPump(f)
            ' The count is read from the binding source and the name from column 1 of the grid, so
            ' both the data and the display are checked.
            Assert.Equal(1, f.m_Bs傳檔.Count)
            Assert.Equal("T-測試客戶-名片-1V500.cdr", f.vvDgv傳擋紀錄.Rows(0).Cells(1).Value)
        End Using
    End Sub

    ''' <summary>Waits until cond holds, pumping the form's messages (WebClient raises its events through them).</summary>
    Private Shared Function PumpUntil(cond As Func(Of Boolean), seconds As Integer) As Boolean
        ' The deadline is fixed once; each pass pumps messages, tests the condition, then sleeps
        ' 50 ms.
        Dim until = Date.Now.AddSeconds(seconds)
        While Date.Now < until
            Application.DoEvents()
            If cond() Then Return True
            Threading.Thread.Sleep(50)
        End While
        ' One last check after the deadline counts a condition that became true during the final
        ' sleep.
        Return cond()
    End Function

    ''' <summary>A group with a main level (PA1, not large-format; 公版 when templated) and one product (PA2, file code M) with a price.</summary>
    Private Shared Function GangRunCatalog(templated As Boolean) As Integer
        ' Dependent rows are removed before the PP印品分類 rows under /9912/, so every test starts
        ' from the same small catalog, including any processing mappings an earlier test added.
        Sql("DELETE FROM dbo.PAB加工對應 WHERE PP序號 IN (SELECT 序號 FROM dbo.PP印品分類 WHERE 階層 LIKE N'/9912/%')")
        Sql("DELETE FROM dbo.PA3合版價格 WHERE PP序號 IN (SELECT 序號 FROM dbo.PP印品分類 WHERE 階層 LIKE N'/9912/%')")
        Sql("DELETE FROM dbo.PA2合版產品 WHERE PP序號 IN (SELECT 序號 FROM dbo.PP印品分類 WHERE 階層 LIKE N'/9912/%')")
        Sql("DELETE FROM dbo.PA1主分類 WHERE PP序號 IN (SELECT 序號 FROM dbo.PP印品分類 WHERE 階層 LIKE N'/9912/%')")
        Sql("DELETE FROM dbo.PP印品分類 WHERE 階層 LIKE N'/9912/%'")
        ' Each entry is item|level|parent, giving three levels: the group /9912/, the main
        ' category /9912/1/ and the product /9912/1/1/.
        For Each n In {"海報9912|/9912/|/", "合版海報|/9912/1/|/9912/", "A4海報|/9912/1/1/|/9912/1/"}
            Dim f = n.Split("|"c)
            Sql("INSERT INTO dbo.PP印品分類 (項目, 資料型態, 停用, 階層, 父階層, [Order]) VALUES (@p0, 0, 0, @p1, @p2, 1)", f(0), f(1), f(2))
        Next
        ' Both the group and the main category get a PA1 row with 大圖 0; templated sets 公版, which
        ' makes the dialog fetch a template picture.
        Sql("INSERT INTO dbo.PA1主分類 (PP序號, 單位, 任意數量, 價格表, 價格區分, 類型, 免運費, 說明, 點數, 價格位數, 價格取捨, 公版, 大圖) " &
            "SELECT 序號, N'盒', 0, 0, 0, 0, 0, N'', 0, 0, 0, @p0, 0 FROM dbo.PP印品分類 WHERE 階層 IN (N'/9912/', N'/9912/1/')", templated)
        ' File code M is the "-M-" part of the remote name the rename tests expect.
        Sql("INSERT INTO dbo.PA2合版產品 (PP序號, 檔名代號, 計價參考, 說明, 免運費金額) SELECT 序號, N'M', 0, N'A4海報', 0 FROM dbo.PP印品分類 WHERE 階層 = N'/9912/1/1/'")
        ' Quantity 1 costs 300 under Pa1, the price the rename tests expect for tier 1.
        Sql("INSERT INTO dbo.PA3合版價格 (PP序號, 數量, Pa1, Pb1, Pc1) SELECT 序號, 1, 300, 500, 300 FROM dbo.PP印品分類 WHERE 階層 = N'/9912/1/1/'")
        ' The group's 序號 is returned so that callers can select the group in the dialog.
        Return CInt(Sql("SELECT 序號 FROM dbo.PP印品分類 WHERE 階層 = N'/9912/'"))
    End Function

    ''' <summary>A new customer logs in and the rename dialog opens on a design file with the catalog's group chosen.</summary>
    Private Shared Sub WithRenameDialog(templated As Boolean, act As Action(Of A12華山傳檔更名Form), Optional addToCatalog As Action = Nothing)
        ' The catalog is rebuilt first so that addToCatalog can refer to the new product's 序號.
        Dim group = GangRunCatalog(templated)
        If addToCatalog IsNot Nothing Then addToCatalog()
        Assert.True(Login(NewCustomer(), "1234"))
        ' The file's base name 海報設計 appears in the remote name the dialog builds.
        Dim file = Path.Combine(Path.GetTempPath(), "海報設計.cdr")
        System.IO.File.WriteAllText(file, "design")
        ' as A11華山主程式Form.Form_Shown prepares the catalog and subp更名 opens the dialog
        Dim ds私版 As New OK.A22價目.合版DataTier(TOP_Module.TOP_ConnectionBuilder)
        ds私版.EmptyItemVisible = True
        ' EmptyItemVisible is set before the fill; the filter then keeps the non-large-format
        ' categories, which include the test group because its PA1 rows have 大圖 0.
        ds私版.FillBy大圖發佈L(False)
        ds私版.BindingSource分類(OK.A22價目.E_分類.發佈).Filter = "大圖 = 0"
        Dim ds加工 As New OK.A22價目.加工DataTier(TOP_Module.TOP_ConnectionBuilder)
        ds加工.FillAll()
        Using f As New A12華山傳檔更名Form()
            f.vSetData(ds私版, ds加工, file)
            ShowAndPump(f)
            ' Find returns the list index of the group's 序號; moving Position there selects the
            ' group, and the DoEvents after it lets the dependent lists follow.
            ds私版.BindingSource分類(OK.A22價目.E_分類.發佈).Position = ds私版.BindingSource分類(OK.A22價目.E_分類.發佈).Find("序號", group)
            Application.DoEvents()
            act(f)
        End Using
    End Sub

    <Fact>
    Public Sub 傳檔更名_選定印品後組成遠端檔名()
        WithRenameDialog(False,
            Sub(f)
                ' Choosing the group is expected to fill the three lists, each showing its only
                ' entry.
                Assert.Equal("海報9912", f.vvListBox群組.Text)
                Assert.Equal("合版海報", f.vvListBox大分類.Text)
                Assert.Equal("A4海報", f.vvListBox1.Text)
                ' The expected name joins the customer's short name, the file's base name, the
                ' main category and product names, the product's file code M and the extension
                ' .cdr.
                Assert.Equal("TT-測試客戶-海報設計_合版海報_A4海報(未指定)-M-1V1.cdr", f.VicText更名.Text)
                Assert.True(f.vvBtn確定下單.Enabled)
                ' 計算費用: the price of the quantity at the customer's tier, plus 5 % tax
                f.vvBtn計算費用.PerformClick()
                Assert.Equal("300", f.vv91Label印刷費.Text)
                Assert.Equal("315", f.vv91Label總計.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub 加工項目_勾選後計入檔名與加工費()
        WithRenameDialog(False,
            Sub(f)
                ' The handler is registered before the click, because the processing dialog opens
                ' modally inside PerformClick.
                OnNextDialog(Sub(d)
                                 Dim c = CType(d, C10傳檔11選加工項目Form)
                                 ' The item is found by its text, so Single fails if the dialog
                                 ' lists 上光9912 twice or not at all.
                                 c.Ret_LstCHK.Single(Function(x) x.Text = "上光9912").Checked = True
                                 c.vvBtn確認.PerformClick()
                             End Sub)
                f.vvBtn加工項目.PerformClick()
                Assert.Contains("上光9912", f.VicText更名.Text)
                ' 50 a sheet for one sheet, with the print price and 5 % tax: (300 + 50) × 1.05 = 367.5
                f.vvBtn計算費用.PerformClick()
                Assert.Equal("50", f.vv91Label加工費.Text)
                Assert.Equal("368", f.vv91Label總計.Text)
            End Sub,
            Sub()
                ' a processing group priced per item (計價方式 0) with one item mapped onto the product
                Sql("INSERT INTO dbo.PB1加工群組 (項目, 計價方式, 順序) VALUES (N'表面9912', 0, 1)")
                Sql("INSERT INTO dbo.PB2一般計價 (PB1序號, 項目, 單價, 單位, 計價基數, 基本價, 附加費用, 順序, 會員免費) " &
                    "SELECT MAX(序號), N'上光9912', 50, N'張', 1, 0, 0, 1, 0 FROM dbo.PB1加工群組 WHERE 項目 = N'表面9912'")
                Sql("INSERT INTO dbo.PAB加工對應 (PP序號, PB序號, 項目, 對應PB, 順序, 分組) " &
                    "SELECT 序號, (SELECT MAX(序號) FROM dbo.PB2一般計價 WHERE 項目 = N'上光9912'), N'上光9912', 1, 1, 0 FROM dbo.PP印品分類 WHERE 階層 = N'/9912/1/1/'")
            End Sub)
    End Sub

    <Fact>
    Public Sub 公版圖_從HTTP主機載入並放大()
        ' the template pictures' host (python3 -m http.server) serves <product>.jpg
        Dim dir = Path.Combine(Path.GetTempPath(), "tel-pictures-" & Guid.NewGuid().ToString("N"))
        ' The picture is 40 pixels wide, so a width of 40 later shows that the image came from
        ' this folder through the server.
        Directory.CreateDirectory(dir)
        Using bmp As New Bitmap(40, 30)
            bmp.Save(Path.Combine(dir, "A4海報.jpg"), Imaging.ImageFormat.Jpeg)
        End Using
        ' The server is started as a child process serving this folder; UseShellExecute must be
        ' off to run the interpreter directly.
        Using http = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-m http.server 8765 --bind 127.0.0.1 --directory " & dir) With {.UseShellExecute = False})
            Try
                ' The pause gives the server time to start listening before the dialog asks for
                ' the picture.
                Threading.Thread.Sleep(1500)
                ' what Form_Starting reads from the settings: the base URL; the picture is named after the product level
                Rep_SYTAREX.TOP_公版URL = "http://127.0.0.1:8765"
                SYS_系統設定.SYS.公版圖_取用分類 = 1
                WithRenameDialog(True,
                    Sub(f)
                        ' The picture is loaded asynchronously, so the test pumps messages for up
                        ' to ten seconds until the box holds an image.
                        Assert.True(PumpUntil(Function() f.vvPictureBoxA.Image IsNot Nothing, 10))
                        Assert.Equal(40, f.vvPictureBoxA.Image.Width)
                        Dim shown = False
                        OnNextDialog(Sub(d)
                                         ' The enlarged view counts only if it is the expected
                                         ' form type and its own picture box also holds an image.
                                         shown = TypeOf d Is frm.A1.A10系統41秀出網路圖檔Form AndAlso
                                             CType(d.Controls.Find("vvPictureBoxA", True)(0), PictureBox).Image IsNot Nothing
                                         d.Close()
                                     End Sub)
                        f.vvBtn放大圖片.PerformClick()
                        Assert.True(shown)
                    End Sub)
            Finally
                ' Runs whether or not the test passed, putting the shared setting back to 3 and
                ' stopping the server so its port is free for later runs.
                SYS_系統設定.SYS.公版圖_取用分類 = 3
                http.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub 出貨記錄_列出本月的出貨單()
        Dim code = NewCustomer()
        ' 應收月份 is the current year and month as four digits (yyMM), which the shipment list
        ' filters on for the current month.
        Sql("INSERT INTO POrder.S1出貨單 (客戶代號, 出貨日期, 出貨時間, 送貨方式, 送貨簽單, 出貨進度, 折讓, 代收金額, 代收處理, 手續費, 已列印, 稅率, 收件人, 應收月份) " &
            "VALUES (@p0, GETDATE(), '10:00', 0, 0, 0, 0, 0, 0, 0, 0, 0.05, N'收貨人甲', @p1)", code, Date.Today.ToString("yyMM"))
        Assert.True(Login(code, "1234"))
        Using f As New S02出貨記錄Form
            ShowAndPump(f)
            ' Column 3 of the grid is expected to show the recipient 收件人.
            Assert.Equal(1, f.m_BsVS1出貨.Count)
            Assert.Equal("收貨人甲", f.vvDgvVS1出貨.Rows(0).Cells(3).Value)
        End Using
    End Sub

    ''' <summary>Runs act on the next modal dialog (ShowDialog, MsgBox) once it is open.</summary>
    Private Shared Sub OnNextDialog(act As Action(Of Form))
        ' A WinForms Timer ticks on the UI thread, and its ticks keep arriving inside the modal
        ' loop of ShowDialog, so act runs while the dialog is open.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               ' Until a modal form is open the tick does nothing, and the timer
                               ' keeps polling every 200 ms.
                               Dim d = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal)
                               If d Is Nothing Then Return
                               ' The timer is stopped before act runs, so act can register a
                               ' further OnNextDialog, such as for a message box it causes,
                               ' without this handler firing again.
                               t.Stop()
                               act(d)
                           End Sub
        t.Start()
    End Sub

    ''' <summary>Types an address into the add / edit dialog (each box written as on leaving it) and saves.</summary>
    Private Shared Sub SaveAddress(d As Form, shortName As String, name As String, address As String, ByRef saveShown As Boolean)
        Dim f = CType(d, A10系統414送貨選單增修FormC)
        ' Setting Text in code does not push the value to the bound row, because that normally
        ' happens when the box is validated on leaving it.
        f.簡稱TextBox.Text = shortName : f.送貨稱呼TextBox.Text = name : f.送貨地址TextBox.Text = address
        ' WriteValue copies each box's text into its data source the way leaving the box would,
        ' which is what the save then stores.
        For Each c As Control In {f.簡稱TextBox, f.送貨稱呼TextBox, f.送貨地址TextBox}
            c.DataBindings(0).WriteValue()
        Next
        Dim save = CType(f.Controls.Find("vBas儲存Button", True)(0), Button)
        ' The button's bounds must lie fully inside its parent's client area, so that a save
        ' button the dialog layout cuts off fails the test.
        saveShown = save.Parent.ClientRectangle.Contains(save.Bounds)
        save.PerformClick()
    End Sub

    <Fact>
    Public Sub 送貨選單_新增修改刪除收貨地址()
        Dim code = NewCustomer()
        Sql("INSERT INTO X12送貨地點 (客戶代號, 稱呼, 簡稱, 電話, 送貨地址) VALUES (@p0, N'收貨人甲', N'門市', '02-1111', N'博愛路2號')", code)
        ' Both lambdas query the table again on each call, so they can be checked after every
        ' step.
        Dim count = Function() CInt(Sql("SELECT COUNT(*) FROM X12送貨地點 WHERE 客戶代號 = @p0", code))
        ' Returns Nothing when there is no 倉庫 row, which the final Assert.Null relies on.
        Dim addressOf倉庫 = Function() Sql("SELECT 送貨地址 FROM X12送貨地點 WHERE 客戶代號 = @p0 AND 簡稱 = N'倉庫'", code)
        Dim saveShown = False
        Using f As New A10系統414送貨選單FormC(code)
            ShowAndPump(f)
            ' 新增 opens on a new row; the listed 門市 keeps its address
            OnNextDialog(Sub(d) SaveAddress(d, "倉庫", "收貨人乙", "重慶南路1號", saveShown))
            f.vvBtn新增.PerformClick()
            Assert.True(saveShown)
            Assert.Equal(2, count())
            Assert.Equal("重慶南路1號", addressOf倉庫())
            Assert.Equal("博愛路2號", Sql("SELECT 送貨地址 FROM X12送貨地點 WHERE 客戶代號 = @p0 AND 簡稱 = N'門市'", code))
            ' a second 倉庫 is refused with a message and the dialog stays open
            Dim keptOpen = False
            OnNextDialog(Sub(d)
                             ' The inner handler closes the refusal message, so SaveAddress
                             ' returns and the state of the address dialog can be checked.
                             OnNextDialog(Sub(m) m.Close())
                             SaveAddress(d, "倉庫", "收貨人丙", "中山路3號", saveShown)
                             ' A dialog that is still visible with DialogResult None was not
                             ' closed by the refused save; the test closes it itself afterwards.
                             keptOpen = d.Visible AndAlso d.DialogResult = DialogResult.None
                             d.Close()
                         End Sub)
            f.vvBtn新增.PerformClick()
            Assert.True(keptOpen)
            Assert.Equal(2, count())
            ' 修改 and 刪除 act on the row chosen in the list
            f.vvDgvA.CurrentCell = f.vvDgvA.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = "倉庫").Cells(0)
            OnNextDialog(Sub(d) SaveAddress(d, "倉庫", "收貨人乙", "中山路3號", saveShown))
            f.vvBtn修改.PerformClick()
            Assert.Equal(2, count())
            Assert.Equal("中山路3號", addressOf倉庫())
            ' Setting DialogResult on the confirmation closes it with Yes, which lets the delete
            ' go ahead.
            OnNextDialog(Sub(d) d.DialogResult = DialogResult.Yes)
            f.vvBtn刪除.PerformClick()
            Assert.Equal(1, count())
            Assert.Null(addressOf倉庫())
        End Using
    End Sub

    <Fact>
    Public Sub 收貨地址_指定送貨時寫入一次之後沿用()
        Dim code = NewCustomer()
        ' One method with 送貨地點 2 and one with 0, keyed by name to their 序號.
        Dim methods = New Dictionary(Of String, Integer) From {{"指定9912", DeliveryMethod("指定9912", 2)}, {"宅配", DeliveryMethod("宅配", 0)}}
        Dim count = Function() CInt(Sql("SELECT COUNT(*) FROM X12送貨地點 WHERE 客戶代號 = @p0", code))
        ' the delivery fields of the order dialogs (A12, A21), filled as SetCombo送貨方式 fills them
        Using f As New Form()
            Dim method As New Vic.VicCombo(), name As New Vic.VicText(), phone As New Vic.VicText(), postcode As New Vic.VicText(), district As New Vic.VicText(), street As New Vic.VicText()
            ' The controls are placed on a shown form so that they have handles, as the order
            ' dialogs' own fields do.
            f.Controls.AddRange({method, name, phone, postcode, district, street})
            ShowAndPump(f)
            Dim dc As New OK.DC訂單DataContext(Cs)
            ' The combo is filled from the delivery methods, so its SelectedValue can be set to a
            ' method's 序號.
            dc.SetCombo送貨方式(method)
            Dim write = Function(way As String, street2 As String)
                            method.SelectedValue = methods(way)
                            name.Text = "收貨人丁" : phone.Text = "02-3333" : postcode.Text = "100" : district.Text = "台北市中正區" : street.Text = street2
                            Return Module合版更名.Sub_傳檔_寫入收貨地址(code, method, name, phone, postcode, district, street)
                        End Function
            ' The return value is the id of the stored address, greater than zero when one is
            ' written.
            Dim first = write("指定9912", "延平南路3號")
            Assert.True(first > 0)
            ' The same method and address again return the same id and add no row, so an address
            ' is written once and reused.
            Assert.Equal(first, write("指定9912", "延平南路3號"))
            Assert.Equal(1, count())
            ' A different street is a new address: a new id and a second row.
            Assert.NotEqual(first, write("指定9912", "延平南路5號"))
            Assert.Equal(2, count())
            ' a method that needs no address writes none
            Assert.Equal(0, write("宅配", "延平南路7號"))
            ' The 宅配 method, with 送貨地點 0, returned 0 and left the count at two.
            Assert.Equal(2, count())
        End Using
    End Sub

    <Fact>
    Public Sub 採購成品_指定商品後下單寫入訂單與OT傳檔()
        Dim code = NewCustomer()
        ' The code already starts with "T", so the product code is equal to the customer code,
        ' which keeps it unique for each test.
        Dim item = "T" & code.Substring(1)
        Sql("INSERT INTO Stock.M1商品材料 (料號, 品名規格, 單位, 備註, 上架, 可銷售, 單價1, 基本價1) VALUES (@p0, N'測試收納盒', N'個', N'', 1, 1, 120, 0)", item)
        Sql("UPDATE X11客戶資料 SET 接洽人員 = N'王小明', 送貨方式 = @p1 WHERE 客戶代號 = @p0", code, DeliveryMethod("宅配", 0))
        Assert.True(Login(code, "1234"))
        ' the product picker opens at Shown: the user picks the product and confirms
        OnNextDialog(Sub(d)
                         Dim picker = CType(d, C10傳檔13指定材料Form)
                         ' FindIndex gives the product's place in the binding list; moving
                         ' Position there makes it the current row the picker confirms.
                         picker.m_Bs材料.Position = picker.m_Bs材料.List.Cast(Of M1商品材料)().ToList().FindIndex(Function(m) m.料號 = item)
                         picker.vBtn確定.PerformClick()
                     End Sub)
        Using f As New A21採購商品材料Form()
            ShowAndPump(f)
            Assert.Equal(item, f.VicLabel採購料號.Text)
            f.VicNumeric數量.Value = 3
            ' The amount is 3 × 120 = 360, since 基本價1 is 0.
            Assert.Equal("360", f.VicLabel金額.Text)
            ' 確定 → the confirmation (確認下單) → the message that the order is stored
            OnNextDialog(Sub(d)
                             OnNextDialog(Sub(m) m.Close())
                             CType(d, C10傳檔12確認下單Form).vvBtn確認.PerformClick()
                         End Sub)
            f.vbtnOK.PerformClick()
        End Using
        ' The order line's 品名 is the product code and name joined by a space, with quantity 3 and
        ' amount 360.
        Assert.Equal(item & " 測試收納盒", Sql("SELECT d.品名 FROM POrder.O2訂單明細 d JOIN POrder.O1訂單 o ON o.序號 = d.O1序號 WHERE o.客戶代號 = @p0 AND d.數量 = 3 AND d.金額 = 360", code))
        Assert.Equal(item & " 測試收納盒", Sql("SELECT t.檔名 FROM POrder.OT傳檔 t JOIN POrder.O1訂單 o ON o.序號 = t.O1序號 WHERE t.客戶代號 = @p0", code))
    End Sub

    ''' <summary>
    ''' J5 from the main window: a customer with the FTP host of the tests (pyftpdlib on 127.0.0.1:21, the port the
    ''' program fixes) logs in, picks a design file, 確認檔案 opens the rename dialog, the user chooses the gang-run
    ''' product, works out the cost and confirms the order; the queue then uploads the file. check gets the folder
    ''' of the design file (its ftp subfolder is the host's) and the remote name the dialog showed.
    ''' </summary>
    Private Shared Sub SendThroughMainWindow(afterUpload As Integer, check As Action(Of String, String, String))
        ' Catalog first, then customer, whose default delivery is 宅配.
        Dim group = GangRunCatalog(False)
        Dim code = NewCustomer()
        Sql("UPDATE X11客戶資料 SET 送貨方式 = @p1 WHERE 客戶代號 = @p0", code, DeliveryMethod("宅配", 0))
        Dim dir = Path.Combine(Path.GetTempPath(), "tel-" & code)
        ' The FTP server's root is the ftp subfolder, so an upload shows up locally as
        ' dir\ftp\remote name.
        Directory.CreateDirectory(Path.Combine(dir, "ftp"))
        Dim local = Path.Combine(dir, "design.cdr")
        File.WriteAllText(local, "design")
        ' The FTP server runs as a child process with write access for the user demo/demo, the
        ' upload account NewCustomer stores.
        Using ftp = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-m pyftpdlib -i 127.0.0.1 -p 21 -w -u demo -P demo -d " & Path.Combine(dir, "ftp")) With {.UseShellExecute = False})
            Try
                ' The pause gives the server time to listen before the queue connects.
                Threading.Thread.Sleep(1500)
                Global.TELRAREL.My.MySettings.Default.vv客戶代號 = code
                Global.TELRAREL.My.MySettings.Default.vv登入密碼 = "1234"
                ' afterUpload is stored as the setting for what happens to the file after upload;
                ' the callers pass 0 to leave it and 1 to move it into a dated -OK folder.
                Global.TELRAREL.My.MySettings.Default.vv傳後動作 = afterUpload
                Using f As New A11華山主程式Form(False, False)
                    ShowAndPump(f)
                    ' Setting the label is how the test stands in for choosing the design file.
                    f.VicLabel目前檔案.Text = local
                    Dim remote = ""
                    OnNextDialog(Sub(d)
                                     Dim a12 = CType(d, A12華山傳檔更名Form)
                                     ' Setting SelectedValue selects the group by its 序號; DoEvents
                                     ' then lets the category and product lists follow before the
                                     ' cost is worked out.
                                     a12.vvListBox群組.SelectedValue = group
                                     Application.DoEvents()
                                     a12.vvBtn計算費用.PerformClick()
                                     ' The name is read before the order is confirmed, since the
                                     ' dialog closes when the order goes through.
                                     remote = a12.VicText更名.Text
                                     OnNextDialog(Sub(c) CType(c, C10傳檔12確認下單Form).vvBtn確認.PerformClick())
                                     a12.vvBtn確定下單.PerformClick()
                                 End Sub)
                    f.vbtn確認檔案.PerformClick()
                    ' The prefix check shows that the catalog's choices reached the name, whatever
                    ' follows it.
                    Assert.StartsWith("TT-測試客戶-design_合版海報_A4海報", remote)
                    check(code, dir, remote)
                End Using
            Finally
                ' Runs whether or not the test passed, putting the shared setting back and
                ' stopping the FTP server.
                Global.TELRAREL.My.MySettings.Default.vv傳後動作 = 0
                ftp.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub 傳檔佇列_確認下單後檔案上傳到FTP並寫入OT傳檔()
        SendThroughMainWindow(0,
            Sub(code, dir, remote)
                Dim sent = Path.Combine(dir, "ftp", remote)
                ' Uploading runs in the background, so the test pumps messages for up to 30
                ' seconds until both the file and exactly one OT傳檔 row exist.
                Assert.True(PumpUntil(Function() File.Exists(sent) AndAlso
                                          CInt(Sql("SELECT COUNT(*) FROM POrder.OT傳檔 WHERE 客戶代號 = @p0", code)) = 1, 30))
                Assert.Equal("design", File.ReadAllText(sent))
                ' the record keeps the name from its first "-", without the extension, and the order's items as XML
                Assert.Equal(Module合版更名.Sub_傳檔_OT檔名(remote), Sql("SELECT 檔名 FROM POrder.OT傳檔 WHERE 客戶代號 = @p0", code))
                ' The 內容 column is only checked to contain the product name.
                Assert.Contains("A4海報", CStr(Sql("SELECT 內容 FROM POrder.OT傳檔 WHERE 客戶代號 = @p0", code)))
            End Sub)
    End Sub

    <Fact>
    Public Sub 傳檔佇列_上傳成功後檔案搬到當日OK資料夾()
        SendThroughMainWindow(1,
            Sub(code, dir, remote)
                ' The target folder is named by today's date as yyyyMMdd followed by "-OK".
                Dim moved = Path.Combine(dir, Date.Now.ToString("yyyyMMdd") & "-OK", "design.cdr")
                Assert.True(PumpUntil(Function() File.Exists(moved), 30))
                ' After the move, the file no longer sits in the folder it was sent from.
                Assert.False(File.Exists(Path.Combine(dir, "design.cdr")))
                Assert.Equal("design", File.ReadAllText(Path.Combine(dir, "ftp", remote)))
            End Sub)
    End Sub

    <Fact>
    Public Sub 離開_記住用過的資料夾下次啟動列出()
        Dim code = NewCustomer()
        Dim folder = Path.Combine(Path.GetTempPath(), "tel-" & code)
        ' The location file is backed up before the test, since leaving the form overwrites it.
        Dim kept = If(File.Exists(T_Module.T_操作位置檔), File.ReadAllBytes(T_Module.T_操作位置檔), Nothing)
        Try
            Global.TELRAREL.My.MySettings.Default.vv客戶代號 = code
            Global.TELRAREL.My.MySettings.Default.vv登入密碼 = "1234"
            Using f As New A11華山主程式Form(False, False)
                ShowAndPump(f)
                ' the folder of a file sent with 確認檔案 joins the location list
                f.VicCombo目前位置.Items.Add(folder)
                ' 離開 is expected to hide the form and save the location list.
                f.vbtn離開.PerformClick()
                Assert.False(f.Visible)
            End Using
            ' A second main window, opened the way the program starts, must read the saved list
            ' back.
            Using f As New A11華山主程式Form(False, False)
                ShowAndPump(f)
                Assert.Contains(folder, f.VicCombo目前位置.Items.Cast(Of String)())
            End Using
        Finally
            ' The earlier file is restored, or the one the test wrote is deleted when there was
            ' none.
            If kept Is Nothing Then File.Delete(T_Module.T_操作位置檔) Else File.WriteAllBytes(T_Module.T_操作位置檔, kept)
        End Try
    End Sub

    <Fact>
    Public Sub 錯誤訊息_寫入記錄檔只留最近的筆數並顯示清單()
        ' The real error log is used, so its contents are backed up and put back in the Finally
        ' block.
        Dim logFile = TOP_Module.TOP_錯誤訊息檔名
        Dim kept = If(File.Exists(logFile), File.ReadAllBytes(logFile), Nothing)
        Try
            ' 51 earlier entries: the oldest one goes when the next is written
            Dim old As New frm.A1.App錯誤訊息DataSet()
            For i = 0 To 50
                Dim r = old.App錯誤訊息.NewApp錯誤訊息Row()
                r.v22錯誤訊息 = "舊訊息" & i
                old.App錯誤訊息.AddApp錯誤訊息Row(r)
            Next
            ' Entries 舊訊息0 to 舊訊息50, 51 in all, are written as the starting log.
            old.WriteXml(logFile)
            Dim listShown = False
            OnNextDialog(Sub(d)
                             listShown = TypeOf d Is frm.A1.A10系統21錯誤訊息Form
                             d.Close()
                         End Sub)
            ' Throwing and catching gives the exception a stack trace that runs through this test
            ' method.
            Try
                Throw New InvalidOperationException("測試錯誤")
            Catch ex As Exception
                App錯誤訊息.Write_錯誤訊息(ex)
            End Try
            Assert.True(listShown)
            Dim written As New frm.A1.App錯誤訊息DataSet()
            written.ReadXml(logFile)
            Dim messages = written.App錯誤訊息.Select(Function(r) r.v22錯誤訊息).ToList()
            ' Writing one entry to a log of 51 leaves 51: the new one is added and 舊訊息0, the
            ' oldest, is dropped.
            Assert.Equal(51, messages.Count)
            Assert.Equal("舊訊息1", messages.First())
            Assert.Equal("測試錯誤", messages.Last())
            ' The stored stack trace must name this test class, since the exception was thrown
            ' here.
            Assert.Contains("Tests.TelrarelTests", written.App錯誤訊息.Last().v23堆疊追蹤)
        Finally
            ' The earlier log is restored, or the test's log is deleted when there was none.
            If kept Is Nothing Then File.Delete(logFile) Else File.WriteAllBytes(logFile, kept)
        End Try
    End Sub

    <Fact>
    Public Sub 啟動旗標_簡體畫面與崇源資料庫()
        ' Load only (its Shown would log in and load the catalog)
        Dim load = Sub(f As Form) GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {EventArgs.Empty})
        Try
            ' The first constructor flag turns on simplified characters for the title and the
            ' buttons.
            Using f As New A11華山主程式Form(True, False)
                load(f)
                ' With this flag the connection keeps the test database.
                Assert.Equal("華山彩印", New SqlConnectionStringBuilder(Vic.VFunction.ConnString).InitialCatalog)
                Assert.StartsWith("华山彩印 传档系统", f.Text)
                Assert.Equal("确认档案", f.vbtn確認檔案.Text)
            End Using
        Finally
            ' The simplified-character flag is shared and stays set after the form closes, so it
            ' is cleared here whether or not the assertions passed.
            T_Module.T_是否_開啟簡体字 = False
        End Try
        ' The second flag points the connection string at another catalog and gives the window
        ' another title, with traditional characters on the buttons.
        Using f As New A11華山主程式Form(False, True)
            load(f)
            Assert.Equal("崇源彩印", New SqlConnectionStringBuilder(Vic.VFunction.ConnString).InitialCatalog)
            Assert.StartsWith("華廣彩印 傳檔系統", f.Text)
            Assert.Equal("確認檔案", f.vbtn確認檔案.Text)
        End Using
    End Sub
End Class
