' Maps database rows to classes through LINQ to SQL attributes. The shipment-cost class is bound
' to a table, while the two Lsp_ classes carry Column mappings but no Table attribute, so they
' describe result rows rather than tables. Each Storage names the auto-property's backing field,
' which is the property name with a leading underscore, so the mapper reads and writes that field
' directly. Two unmapped read-only properties derive gross profit and margin from the untaxed
' amount and cost.
Imports System.Data.Linq.Mapping
Namespace DC27
<Table(Name:="dbo.VTS2出貨成本明細")>
Public Class VTS2出貨成本明細
    <Column(Storage:="_S2序號", DbType:="Int NOT NULL")>
    Public Property S2序號 As Integer
    <Column(Storage:="_O2序號", DbType:="Int")>
    Public Property O2序號 As Integer?
    <Column(Storage:="_出貨日期", DbType:="Date NOT NULL")>
    Public Property 出貨日期 As Date
    <Column(Storage:="_出貨單號", DbType:="Int")>
    Public Property 出貨單號 As Integer?
    <Column(Storage:="_X42序號", DbType:="Int NOT NULL")>
    Public Property X42序號 As Integer
    <Column(Storage:="_產品編號", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)>
    Public Property 產品編號 As String
    <Column(Storage:="_計價數量", DbType:="Decimal(14,4) NOT NULL")>
    Public Property 計價數量 As Decimal
    <Column(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=False)>
    Public Property 工單編號 As String
    <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)>
    Public Property 客戶代號 As String
    <Column(Storage:="_服務業務", DbType:="Int NOT NULL")>
    Public Property 服務業務 As Integer
    <Column(Storage:="_助理業務", DbType:="Int NOT NULL")>
    Public Property 助理業務 As Integer
    <Column(Storage:="_訂單號碼", DbType:="VarChar(30) NOT NULL", CanBeNull:=False)>
    Public Property 訂單號碼 As String
    <Column(Storage:="_單價", DbType:="Money NOT NULL")>
    Public Property 單價 As Decimal
    <Column(Storage:="_成本單價", DbType:="Money NOT NULL")>
    Public Property 成本單價 As Decimal
    <Column(Storage:="_未稅成本", DbType:="Money")>
    Public Property 未稅成本 As Decimal?
    <Column(Storage:="_未稅金額", DbType:="Decimal(16,2)")>
    Public Property 未稅金額 As Decimal?
    <Column(Storage:="_計價單價", DbType:="Money NOT NULL")>
    Public Property 計價單價 As Decimal
    <Column(Storage:="_應收月份", DbType:="Char(4)")>
    Public Property 應收月份 As String

    ''' <summary>
    ''' Converts the Decimal difference to Integer on return, which rounds half to even: 1000.50
    ''' minus 600.25 gives 400.25 and returns 400. If either value is Nothing it returns 0 instead
    ''' of a null.
    ''' </summary>
    Public ReadOnly Property 未稅毛利 As Integer
        Get
            If Me.未稅金額 IsNot Nothing AndAlso Me.未稅成本 IsNot Nothing Then
                Return 未稅金額 - 未稅成本
            End If
            Return 0
        End Get
    End Property

    ''' <summary>
    ''' Whole-percent margin built on the already rounded 未稅毛利: amount 1000 and cost 600 give 400 /
    ''' 1000 * 100 = 40. It stays 0 when either value is Nothing or the amount is not positive,
    ''' which also keeps the divisor non-zero.
    ''' </summary>
    Public ReadOnly Property 毛利率 As Integer
        Get
            Dim ss As Integer = 0
            If Me.未稅金額 IsNot Nothing AndAlso Me.未稅成本 IsNot Nothing Then
                If Me.未稅金額 > 0 Then
                    ' The Decimal result is rounded to Integer as it is assigned to ss, so 333 /
                    ' 1000 * 100 = 33.3 becomes 33.
                    ss = Me.未稅毛利 / Me.未稅金額 * 100
                    ss = System.Math.Round(ss, 0, MidpointRounding.AwayFromZero)
                End If
            End If
            Return ss
        End Get
    End Property
End Class

''' <summary>
''' Nullable properties follow the columns that the mapping lets be NULL.
''' </summary>
Public Class Lsp_訂單統計_客戶結果
    <Column(Storage:="_客戶代號", DbType:="VarChar(8)")>
    Public Property 客戶代號 As String
    <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12)")>
    Public Property 客戶簡稱 As String
    <Column(Storage:="_服務業務", DbType:="Int")>
    Public Property 服務業務 As Integer?
    <Column(Storage:="_服務姓名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)>
    Public Property 服務姓名 As String
    <Column(Storage:="_帳款幣別", DbType:="TinyInt")>
    Public Property 帳款幣別 As Byte?
    <Column(Storage:="_匯率", DbType:="Money")>
    Public Property 匯率 As Decimal?
    <Column(Storage:="_金額", DbType:="Int")>
    Public Property 金額 As Integer?
    <Column(Storage:="_金額決算", DbType:="Int")>
    Public Property 金額決算 As Integer?
    <Column(Storage:="_筆數", DbType:="Int")>
    Public Property 筆數 As Integer?
End Class
Public Class Lsp_訂單統計_業務結果
    <Column(Storage:="_服務業務", DbType:="Int")>
    Public Property 服務業務 As Integer?
    <Column(Storage:="_服務姓名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)>
    Public Property 服務姓名 As String
    <Column(Storage:="_金額", DbType:="Int")>
    Public Property 金額 As Integer?
    <Column(Storage:="_筆數", DbType:="Int")>
    Public Property 筆數 As Integer?
End Class

End Namespace
