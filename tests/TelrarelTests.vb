Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports TELRAREL

''' <summary>
''' The jobs of the program (002_TELRAREL) through its own forms and modules, against the SQL Server stand-in
''' (scripts/db-up.sh has run). Each test adds a customer of its own (password 1234, balance-managed, price tier 1).
''' </summary>
Public Class TelrarelTests
    Private Const Cs As String = "Data Source=127.0.0.1;Initial Catalog=華山彩印;User ID=Sender;Password=x"

    Public Sub New()
        ' what A11華山主程式Form.Form_Load sets up, pointed at the stand-in
        Dim b As New Vic.DataV.VConnStringBuilder()
        b.DataSource = "127.0.0.1" : b.InitialCatalog = "華山彩印" : b.UserID = "Sender" : b.Password = "x"
        b.ConnectionMode = Vic.DataV.E_登入驗證模式.SQL_Server登入
        TOP_Module.TOP_ConnectionBuilder = b
        Vic.VFunction.ConnString = b.ConnectionString
    End Sub

    Private Shared Function Sql(text As String, ParamArray values() As Object) As Object
        Using cn As New SqlConnection(Cs), cmd As New SqlCommand(text, cn)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Shared Function NewCustomer() As String
        Dim code = "T" & Guid.NewGuid().ToString("N").Substring(0, 7).ToUpper()
        Sql("INSERT INTO XL1客戶等級 (價格序號, 等級代碼, 等級名稱, 是否會員, 加工免費, 啟用等級, 啟用超額, 超額提醒, 超額鎖定, 提醒文字, 出貨備註, 順序) " &
            "SELECT 1, N'TT', N'測試等級', 0, 0, 1, 0, 0, 0, N'', N'', 1 WHERE NOT EXISTS (SELECT 1 FROM XL1客戶等級 WHERE 等級代碼 = N'TT')")
        Sql("INSERT INTO X11客戶資料 (客戶代號, 客戶簡稱, 客戶寶號, 營業稅別, 帳款幣別, 結帳方式, 營業稅率, 客戶等級, 大圖人員, 檔名前導, 查貨密碼, 傳檔網址, 傳檔帳號, 傳檔密碼) " &
            "SELECT @p0, N'測試客戶', N'測試客戶公司', 1, 2, 2, 0.05, MIN(序), 0, N'T', '1234', N'ftp://127.0.0.1', 'demo', 'demo' FROM XL1客戶等級 WHERE 等級代碼 = N'TT'", code)
        Return code
    End Function


    ''' <summary>Shows a form without blocking and lets its Load and Shown run.</summary>
    Private Shared Sub ShowAndPump(f As Form)
        f.Show()
        For i = 1 To 20
            Application.DoEvents()
        Next
    End Sub

    <Fact>
    Public Sub 送貨選單_列出客戶的收貨地址()
        Dim code = NewCustomer()
        Sql("INSERT INTO X12送貨地點 (客戶代號, 稱呼, 簡稱, 電話, 郵遞區號, 縣市鄉鎮, 送貨地址) VALUES (@p0, N'收貨人甲', N'門市', '02-1111', '100', N'台北市中正區', N'博愛路2號')", code)
        Using f As New A10系統414送貨選單FormC(code)
            ShowAndPump(f)
            Assert.Equal("門市", f.vvDgvA.Rows(0).Cells(0).Value)
            Assert.Equal("博愛路2號", f.vvDgvA.Rows(0).Cells(3).Value)
        End Using
    End Sub
End Class
