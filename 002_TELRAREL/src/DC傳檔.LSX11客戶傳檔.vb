' Maps each row of the view dbo.LSX11客戶傳檔 to one LSX11客戶傳檔 object through LINQ to SQL attribute
' mapping, so a DataContext query over this type returns customer rows keyed by 客戶代號. The DbType
' and CanBeNull of each Column attribute set what a property can hold: NOT NULL numbers and bits
' arrive as plain Integer, Byte, Decimal and Boolean that can never be Nothing, while text columns
' without NOT NULL may come back as Nothing.
Imports System.Data.Linq.Mapping

''' <summary>
''' The customer as the upload program sees it (view dbo.LSX11客戶傳檔 over X11客戶資料 and its price tier):
''' the login checks 查貨密碼, the rest fills the T_ globals and the A21 order.
''' </summary>
<Table(Name:="dbo.LSX11客戶傳檔")>
Partial Public Class LSX11客戶傳檔
    ''' <summary>
    ''' LINQ to SQL needs a key member to track identity; with 客戶代號 as the key, two queries for the
    ''' same code within one DataContext give back the same object.
    ''' </summary>
    <Column(DbType:="VarChar(8) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> Public Property 客戶代號 As String
    <Column(DbType:="NVarChar(20)")> Public Property 查貨密碼 As String
    <Column(DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> Public Property 客戶簡稱 As String
    <Column(DbType:="NVarChar(50)")> Public Property 傳檔網址 As String
    <Column(DbType:="NVarChar(20)")> Public Property 傳檔帳號 As String
    <Column(DbType:="NVarChar(20)")> Public Property 傳檔密碼 As String
    <Column(DbType:="Int NOT NULL")> Public Property 美工人員 As Integer
    <Column(DbType:="Bit NOT NULL")> Public Property 不秀金額 As Boolean
    <Column(DbType:="TinyInt NOT NULL")> Public Property 結帳方式 As Byte
    <Column(DbType:="NVarChar(200)")> Public Property 客戶出貨備註 As String
    <Column(DbType:="VarChar(20)")> Public Property 電話 As String
    <Column(DbType:="VarChar(5)")> Public Property 郵遞區號 As String
    <Column(DbType:="NVarChar(10)")> Public Property 縣市鄉鎮 As String
    <Column(DbType:="NVarChar(60)")> Public Property 公司地址 As String
    <Column(DbType:="TinyInt NOT NULL")> Public Property 營業稅別 As Byte
    ''' <summary>
    ''' Decimal(5,2) keeps two decimals and at most three digits before the point, so the largest
    ''' rate it can hold is 999.99.
    ''' </summary>
    <Column(DbType:="Decimal(5,2) NOT NULL")> Public Property 營業稅率 As Decimal
    <Column(DbType:="NVarChar(10) NOT NULL", CanBeNull:=False)> Public Property 檔名前導 As String
    <Column(DbType:="Int NOT NULL")> Public Property 送貨方式 As Integer
    <Column(DbType:="NVarChar(20) NOT NULL", CanBeNull:=False)> Public Property 等級名稱 As String
    <Column(DbType:="Bit NOT NULL")> Public Property 啟用等級 As Boolean
    <Column(DbType:="Int NOT NULL")> Public Property 價格序號 As Integer
    <Column(DbType:="NVarChar(MAX)")> Public Property 接洽人員 As String
    <Column(DbType:="Int NOT NULL")> Public Property 服務業務 As Integer
    <Column(DbType:="Int NOT NULL")> Public Property 助理業務 As Integer
    <Column(DbType:="TinyInt NOT NULL")> Public Property 送貨簽單 As Byte
    <Column(DbType:="TinyInt NOT NULL")> Public Property 發票方式 As Byte
    <Column(DbType:="NVarChar(8)")> Public Property 支付方式 As String
    <Column(DbType:="Bit NOT NULL")> Public Property 不印單價 As Boolean
End Class
