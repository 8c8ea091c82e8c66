Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Namespace A8統計
    
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VTC5裝訂類別明細")>  _
    Public Class VTC5裝訂類別明細
        
        Private _工單編號 As String
        
        Private _工單名稱 As String
        
        Private _年月 As String
        
        Private _製程名稱 As String
        
        Private _發包方式 As Byte
        
        Private _廠商代號 As String
        
        Private _數量 As String
        
        Private _成本單價 As Decimal
        
        Private _成本金額 As Decimal
        
        Private _工作類別 As String
        
        Private _開單數量 As Integer
        
        Private _廠商簡稱 As String
        
        Private _帳款幣別 As System.Nullable(Of Byte)
        
        Private _完成日期 As System.Nullable(Of Date)
        
        Public Sub New()
            MyBase.New
        End Sub
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false)>  _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set
                If (String.Equals(Me._工單編號, value) = false) Then
                    Me._工單編號 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單名稱", DbType:="NVarChar(100)")>  _
        Public Property 工單名稱() As String
            Get
                Return Me._工單名稱
            End Get
            Set
                If (String.Equals(Me._工單名稱, value) = false) Then
                    Me._工單名稱 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月", DbType:="Char(4)")>  _
        Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set
                If (String.Equals(Me._年月, value) = false) Then
                    Me._年月 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
        Public Property 製程名稱() As String
            Get
                Return Me._製程名稱
            End Get
            Set
                If (String.Equals(Me._製程名稱, value) = false) Then
                    Me._製程名稱 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發包方式", DbType:="TinyInt NOT NULL")>  _
        Public Property 發包方式() As Byte
            Get
                Return Me._發包方式
            End Get
            Set
                If ((Me._發包方式 = value)  _
                            = false) Then
                    Me._發包方式 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")>  _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set
                If (String.Equals(Me._廠商代號, value) = false) Then
                    Me._廠商代號 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="NVarChar(20)")>  _
        Public Property 數量() As String
            Get
                Return Me._數量
            End Get
            Set
                If (String.Equals(Me._數量, value) = false) Then
                    Me._數量 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價", DbType:="SmallMoney NOT NULL")>  _
        Public Property 成本單價() As Decimal
            Get
                Return Me._成本單價
            End Get
            Set
                If ((Me._成本單價 = value)  _
                            = false) Then
                    Me._成本單價 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額", DbType:="Money NOT NULL")>  _
        Public Property 成本金額() As Decimal
            Get
                Return Me._成本金額
            End Get
            Set
                If ((Me._成本金額 = value)  _
                            = false) Then
                    Me._成本金額 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作類別", DbType:="NVarChar(50)")>  _
        Public Property 工作類別() As String
            Get
                Return Me._工作類別
            End Get
            Set
                If (String.Equals(Me._工作類別, value) = false) Then
                    Me._工作類別 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_開單數量", DbType:="Int NOT NULL")>  _
        Public Property 開單數量() As Integer
            Get
                Return Me._開單數量
            End Get
            Set
                If ((Me._開單數量 = value)  _
                            = false) Then
                    Me._開單數量 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12)")>  _
        Public Property 廠商簡稱() As String
            Get
                Return Me._廠商簡稱
            End Get
            Set
                If (String.Equals(Me._廠商簡稱, value) = false) Then
                    Me._廠商簡稱 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt")>  _
        Public Property 帳款幣別() As System.Nullable(Of Byte)
            Get
                Return Me._帳款幣別
            End Get
            Set
                If (Me._帳款幣別.Equals(value) = false) Then
                    Me._帳款幣別 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完成日期", DbType:="SmallDateTime")>  _
        Public Property 完成日期() As System.Nullable(Of Date)
            Get
                Return Me._完成日期
            End Get
            Set
                If (Me._完成日期.Equals(value) = false) Then
                    Me._完成日期 = value
                End If
            End Set
        End Property
    End Class
    
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VTD2面積類別統計")>  _
    Public Class VTD2面積類別統計
        
        Private _製程名稱 As String
        
        Private _工作類別 As String
        
        Private _發包方式 As Byte
        
        Private _年月 As String
        
        Private _數量 As System.Nullable(Of Integer)
        
        Private _金額 As System.Nullable(Of Decimal)
        
        Private _匯率 As System.Nullable(Of Decimal)
        
        Public Sub New()
            MyBase.New
        End Sub
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
        Public Property 製程名稱() As String
            Get
                Return Me._製程名稱
            End Get
            Set
                If (String.Equals(Me._製程名稱, value) = false) Then
                    Me._製程名稱 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作類別", DbType:="NVarChar(100)")>  _
        Public Property 工作類別() As String
            Get
                Return Me._工作類別
            End Get
            Set
                If (String.Equals(Me._工作類別, value) = false) Then
                    Me._工作類別 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發包方式", DbType:="TinyInt NOT NULL")>  _
        Public Property 發包方式() As Byte
            Get
                Return Me._發包方式
            End Get
            Set
                If ((Me._發包方式 = value)  _
                            = false) Then
                    Me._發包方式 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月", DbType:="Char(4)")>  _
        Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set
                If (String.Equals(Me._年月, value) = false) Then
                    Me._年月 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Int")>  _
        Public Property 數量() As System.Nullable(Of Integer)
            Get
                Return Me._數量
            End Get
            Set
                If (Me._數量.Equals(value) = false) Then
                    Me._數量 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money")>  _
        Public Property 金額() As System.Nullable(Of Decimal)
            Get
                Return Me._金額
            End Get
            Set
                If (Me._金額.Equals(value) = false) Then
                    Me._金額 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_匯率", DbType:="Decimal(5,2)")>  _
        Public Property 匯率() As System.Nullable(Of Decimal)
            Get
                Return Me._匯率
            End Get
            Set
                If (Me._匯率.Equals(value) = false) Then
                    Me._匯率 = value
                End If
            End Set
        End Property
    End Class
    
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VTD3紙張類別統計")>  _
    Public Class VTD3紙張類別統計
        
        Private _製程名稱 As String
        
        Private _工作類別 As String
        
        Private _發包方式 As Byte
        
        Private _年月 As String
        
        Private _數量 As System.Nullable(Of Integer)
        
        Private _金額 As System.Nullable(Of Decimal)
        
        Private _匯率 As System.Nullable(Of Decimal)
        
        Public Sub New()
            MyBase.New
        End Sub
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
        Public Property 製程名稱() As String
            Get
                Return Me._製程名稱
            End Get
            Set
                If (String.Equals(Me._製程名稱, value) = false) Then
                    Me._製程名稱 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作類別", DbType:="NVarChar(38)")>  _
        Public Property 工作類別() As String
            Get
                Return Me._工作類別
            End Get
            Set
                If (String.Equals(Me._工作類別, value) = false) Then
                    Me._工作類別 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發包方式", DbType:="TinyInt NOT NULL")>  _
        Public Property 發包方式() As Byte
            Get
                Return Me._發包方式
            End Get
            Set
                If ((Me._發包方式 = value)  _
                            = false) Then
                    Me._發包方式 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月", DbType:="Char(4)")>  _
        Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set
                If (String.Equals(Me._年月, value) = false) Then
                    Me._年月 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Int")>  _
        Public Property 數量() As System.Nullable(Of Integer)
            Get
                Return Me._數量
            End Get
            Set
                If (Me._數量.Equals(value) = false) Then
                    Me._數量 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money")>  _
        Public Property 金額() As System.Nullable(Of Decimal)
            Get
                Return Me._金額
            End Get
            Set
                If (Me._金額.Equals(value) = false) Then
                    Me._金額 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_匯率", DbType:="Decimal(5,2)")>  _
        Public Property 匯率() As System.Nullable(Of Decimal)
            Get
                Return Me._匯率
            End Get
            Set
                If (Me._匯率.Equals(value) = false) Then
                    Me._匯率 = value
                End If
            End Set
        End Property
    End Class
    
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VTD4印刷類別統計")>  _
    Public Class VTD4印刷類別統計
        
        Private _製程名稱 As String
        
        Private _工作類別 As String
        
        Private _發包方式 As Byte
        
        Private _年月 As String
        
        Private _數量 As System.Nullable(Of Integer)
        
        Private _金額 As System.Nullable(Of Decimal)
        
        Private _匯率 As System.Nullable(Of Decimal)
        
        Public Sub New()
            MyBase.New
        End Sub
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
        Public Property 製程名稱() As String
            Get
                Return Me._製程名稱
            End Get
            Set
                If (String.Equals(Me._製程名稱, value) = false) Then
                    Me._製程名稱 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作類別", DbType:="NVarChar(10)")>  _
        Public Property 工作類別() As String
            Get
                Return Me._工作類別
            End Get
            Set
                If (String.Equals(Me._工作類別, value) = false) Then
                    Me._工作類別 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發包方式", DbType:="TinyInt NOT NULL")>  _
        Public Property 發包方式() As Byte
            Get
                Return Me._發包方式
            End Get
            Set
                If ((Me._發包方式 = value)  _
                            = false) Then
                    Me._發包方式 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月", DbType:="Char(4)")>  _
        Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set
                If (String.Equals(Me._年月, value) = false) Then
                    Me._年月 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Int")>  _
        Public Property 數量() As System.Nullable(Of Integer)
            Get
                Return Me._數量
            End Get
            Set
                If (Me._數量.Equals(value) = false) Then
                    Me._數量 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money")>  _
        Public Property 金額() As System.Nullable(Of Decimal)
            Get
                Return Me._金額
            End Get
            Set
                If (Me._金額.Equals(value) = false) Then
                    Me._金額 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_匯率", DbType:="Decimal(5,2)")>  _
        Public Property 匯率() As System.Nullable(Of Decimal)
            Get
                Return Me._匯率
            End Get
            Set
                If (Me._匯率.Equals(value) = false) Then
                    Me._匯率 = value
                End If
            End Set
        End Property
    End Class
    
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="")>  _
    Public Class VTD類別統計
        
        Private _工作類別 As String
        
        Private _發包方式 As Byte
        
        Private _數量 As System.Nullable(Of Integer)
        
        Private _金額 As System.Nullable(Of Decimal)
        
        Public Sub New()
            MyBase.New
        End Sub
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作類別", DbType:="NVarChar(100)")>  _
        Public Property 工作類別() As String
            Get
                Return Me._工作類別
            End Get
            Set
                If (String.Equals(Me._工作類別, value) = false) Then
                    Me._工作類別 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發包方式", DbType:="TinyInt NOT NULL")>  _
        Public Property 發包方式() As Byte
            Get
                Return Me._發包方式
            End Get
            Set
                If ((Me._發包方式 = value)  _
                            = false) Then
                    Me._發包方式 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Int")>  _
        Public Property 數量() As System.Nullable(Of Integer)
            Get
                Return Me._數量
            End Get
            Set
                If (Me._數量.Equals(value) = false) Then
                    Me._數量 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money")>  _
        Public Property 金額() As System.Nullable(Of Decimal)
            Get
                Return Me._金額
            End Get
            Set
                If (Me._金額.Equals(value) = false) Then
                    Me._金額 = value
                End If
            End Set
        End Property
    End Class
    
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VTD1一般類別統計")>  _
    Public Class VTD1一般類別統計
        
        Private _製程名稱 As String
        
        Private _工作類別 As String
        
        Private _發包方式 As Byte
        
        Private _年月 As String
        
        Private _數量 As System.Nullable(Of Integer)
        
        Private _金額 As System.Nullable(Of Decimal)
        
        Private _匯率 As System.Nullable(Of Decimal)
        
        Public Sub New()
            MyBase.New
        End Sub
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
        Public Property 製程名稱() As String
            Get
                Return Me._製程名稱
            End Get
            Set
                If (String.Equals(Me._製程名稱, value) = false) Then
                    Me._製程名稱 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作類別", DbType:="NVarChar(30)")>  _
        Public Property 工作類別() As String
            Get
                Return Me._工作類別
            End Get
            Set
                If (String.Equals(Me._工作類別, value) = false) Then
                    Me._工作類別 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發包方式", DbType:="TinyInt NOT NULL")>  _
        Public Property 發包方式() As Byte
            Get
                Return Me._發包方式
            End Get
            Set
                If ((Me._發包方式 = value)  _
                            = false) Then
                    Me._發包方式 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月", DbType:="Char(4)")>  _
        Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set
                If (String.Equals(Me._年月, value) = false) Then
                    Me._年月 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Int")>  _
        Public Property 數量() As System.Nullable(Of Integer)
            Get
                Return Me._數量
            End Get
            Set
                If (Me._數量.Equals(value) = false) Then
                    Me._數量 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money")>  _
        Public Property 金額() As System.Nullable(Of Decimal)
            Get
                Return Me._金額
            End Get
            Set
                If (Me._金額.Equals(value) = false) Then
                    Me._金額 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_匯率", DbType:="Decimal(5,2)")>  _
        Public Property 匯率() As System.Nullable(Of Decimal)
            Get
                Return Me._匯率
            End Get
            Set
                If (Me._匯率.Equals(value) = false) Then
                    Me._匯率 = value
                End If
            End Set
        End Property
    End Class
    
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="POrder.VXP1客戶毛利明細")>  _
    Public Class VXP1客戶毛利明細
        
        Private _年月 As String
        
        Private _工單編號 As String
        
        Private _客戶代號 As String
        
        Private _產品編號 As String
        
        Private _訂單量 As Integer
        
        Private _製作量 As Integer
        
        Private _出庫存 As Integer
        
        Private _單價 As Decimal
        
        Private _金額 As System.Nullable(Of Decimal)
        
        Private _另計 As Decimal
        
        Private _稅別 As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月", DbType:="VarChar(8)")>  _
        Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set
                If (String.Equals(Me._年月, value) = false) Then
                    Me._年月 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false)>  _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set
                If (String.Equals(Me._工單編號, value) = false) Then
                    Me._工單編號 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set
                If (String.Equals(Me._客戶代號, value) = false) Then
                    Me._客戶代號 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品編號", DbType:="NVarChar(50)")>  _
        Public Property 產品編號() As String
            Get
                Return Me._產品編號
            End Get
            Set
                If (String.Equals(Me._產品編號, value) = false) Then
                    Me._產品編號 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單量", DbType:="Int NOT NULL")>  _
        Public Property 訂單量() As Integer
            Get
                Return Me._訂單量
            End Get
            Set
                If ((Me._訂單量 = value)  _
                            = false) Then
                    Me._訂單量 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製作量", DbType:="Int NOT NULL")>  _
        Public Property 製作量() As Integer
            Get
                Return Me._製作量
            End Get
            Set
                If ((Me._製作量 = value)  _
                            = false) Then
                    Me._製作量 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出庫存", DbType:="Int NOT NULL")>  _
        Public Property 出庫存() As Integer
            Get
                Return Me._出庫存
            End Get
            Set
                If ((Me._出庫存 = value)  _
                            = false) Then
                    Me._出庫存 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價", DbType:="SmallMoney NOT NULL")>  _
        Public Property 單價() As Decimal
            Get
                Return Me._單價
            End Get
            Set
                If ((Me._單價 = value)  _
                            = false) Then
                    Me._單價 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money")>  _
        Public Property 金額() As System.Nullable(Of Decimal)
            Get
                Return Me._金額
            End Get
            Set
                If (Me._金額.Equals(value) = false) Then
                    Me._金額 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_另計", DbType:="Money NOT NULL")>  _
        Public Property 另計() As Decimal
            Get
                Return Me._另計
            End Get
            Set
                If ((Me._另計 = value)  _
                            = false) Then
                    Me._另計 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅別", DbType:="TinyInt NOT NULL")>  _
        Public Property 稅別() As Byte
            Get
                Return Me._稅別
            End Get
            Set
                If ((Me._稅別 = value)  _
                            = false) Then
                    Me._稅別 = value
                End If
            End Set
        End Property
    End Class
    
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="POrder.VXP2客戶毛利統計")>  _
    Public Class VXP2客戶毛利統計
        
        Private _客戶代號 As String
        
        Private _年月 As String
        
        Private _未稅金額 As System.Nullable(Of Decimal)
        
        Private _未稅成本 As System.Nullable(Of Decimal)
        
        Public Sub New()
            MyBase.New
        End Sub
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set
                If (String.Equals(Me._客戶代號, value) = false) Then
                    Me._客戶代號 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月", DbType:="VarChar(8)")>  _
        Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set
                If (String.Equals(Me._年月, value) = false) Then
                    Me._年月 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅金額", DbType:="Decimal(38,7)")>  _
        Public Property 未稅金額() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅金額
            End Get
            Set
                If (Me._未稅金額.Equals(value) = false) Then
                    Me._未稅金額 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅成本", DbType:="Decimal(38,6)")>  _
        Public Property 未稅成本() As System.Nullable(Of Decimal)
            Get
                Return Me._未稅成本
            End Get
            Set
                If (Me._未稅成本.Equals(value) = false) Then
                    Me._未稅成本 = value
                End If
            End Set
        End Property
    End Class
    
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VTX1一般廠商統計")>  _
    Public Class VTX1一般廠商統計
        
        Private _製程名稱 As String
        
        Private _年月 As String
        
        Private _廠商代號 As String
        
        Private _發包方式 As Byte
        
        Private _數量 As System.Nullable(Of Integer)
        
        Private _金額 As System.Nullable(Of Decimal)
        
        Private _匯率 As System.Nullable(Of Decimal)
        
        Public Sub New()
            MyBase.New
        End Sub
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
        Public Property 製程名稱() As String
            Get
                Return Me._製程名稱
            End Get
            Set
                If (String.Equals(Me._製程名稱, value) = false) Then
                    Me._製程名稱 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月", DbType:="VarChar(8)")>  _
        Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set
                If (String.Equals(Me._年月, value) = false) Then
                    Me._年月 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")>  _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set
                If (String.Equals(Me._廠商代號, value) = false) Then
                    Me._廠商代號 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發包方式", DbType:="TinyInt NOT NULL")>  _
        Public Property 發包方式() As Byte
            Get
                Return Me._發包方式
            End Get
            Set
                If ((Me._發包方式 = value)  _
                            = false) Then
                    Me._發包方式 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Int")>  _
        Public Property 數量() As System.Nullable(Of Integer)
            Get
                Return Me._數量
            End Get
            Set
                If (Me._數量.Equals(value) = false) Then
                    Me._數量 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money")>  _
        Public Property 金額() As System.Nullable(Of Decimal)
            Get
                Return Me._金額
            End Get
            Set
                If (Me._金額.Equals(value) = false) Then
                    Me._金額 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_匯率", DbType:="Decimal(5,2)")>  _
        Public Property 匯率() As System.Nullable(Of Decimal)
            Get
                Return Me._匯率
            End Get
            Set
                If (Me._匯率.Equals(value) = false) Then
                    Me._匯率 = value
                End If
            End Set
        End Property
    End Class
    
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VTX5裝訂廠商統計")>  _
    Public Class VTX5裝訂廠商統計
        
        Private _製程名稱 As String
        
        Private _年月 As String
        
        Private _廠商代號 As String
        
        Private _發包方式 As Byte
        
        Private _數量 As System.Nullable(Of Integer)
        
        Private _金額 As System.Nullable(Of Decimal)
        
        Private _匯率 As System.Nullable(Of Decimal)
        
        Public Sub New()
            MyBase.New
        End Sub
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
        Public Property 製程名稱() As String
            Get
                Return Me._製程名稱
            End Get
            Set
                If (String.Equals(Me._製程名稱, value) = false) Then
                    Me._製程名稱 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月", DbType:="VarChar(8)")>  _
        Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set
                If (String.Equals(Me._年月, value) = false) Then
                    Me._年月 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")>  _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set
                If (String.Equals(Me._廠商代號, value) = false) Then
                    Me._廠商代號 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發包方式", DbType:="TinyInt NOT NULL")>  _
        Public Property 發包方式() As Byte
            Get
                Return Me._發包方式
            End Get
            Set
                If ((Me._發包方式 = value)  _
                            = false) Then
                    Me._發包方式 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Int")>  _
        Public Property 數量() As System.Nullable(Of Integer)
            Get
                Return Me._數量
            End Get
            Set
                If (Me._數量.Equals(value) = false) Then
                    Me._數量 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money")>  _
        Public Property 金額() As System.Nullable(Of Decimal)
            Get
                Return Me._金額
            End Get
            Set
                If (Me._金額.Equals(value) = false) Then
                    Me._金額 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_匯率", DbType:="Decimal(5,2)")>  _
        Public Property 匯率() As System.Nullable(Of Decimal)
            Get
                Return Me._匯率
            End Get
            Set
                If (Me._匯率.Equals(value) = false) Then
                    Me._匯率 = value
                End If
            End Set
        End Property
    End Class
    
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VTX2面積廠商統計")>  _
    Public Class VTX2面積廠商統計
        
        Private _製程名稱 As String
        
        Private _年月 As String
        
        Private _廠商代號 As String
        
        Private _發包方式 As Byte
        
        Private _數量 As System.Nullable(Of Integer)
        
        Private _金額 As System.Nullable(Of Decimal)
        
        Private _匯率 As System.Nullable(Of Decimal)
        
        Public Sub New()
            MyBase.New
        End Sub
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
        Public Property 製程名稱() As String
            Get
                Return Me._製程名稱
            End Get
            Set
                If (String.Equals(Me._製程名稱, value) = false) Then
                    Me._製程名稱 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月", DbType:="VarChar(8)")>  _
        Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set
                If (String.Equals(Me._年月, value) = false) Then
                    Me._年月 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")>  _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set
                If (String.Equals(Me._廠商代號, value) = false) Then
                    Me._廠商代號 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發包方式", DbType:="TinyInt NOT NULL")>  _
        Public Property 發包方式() As Byte
            Get
                Return Me._發包方式
            End Get
            Set
                If ((Me._發包方式 = value)  _
                            = false) Then
                    Me._發包方式 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Int")>  _
        Public Property 數量() As System.Nullable(Of Integer)
            Get
                Return Me._數量
            End Get
            Set
                If (Me._數量.Equals(value) = false) Then
                    Me._數量 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money")>  _
        Public Property 金額() As System.Nullable(Of Decimal)
            Get
                Return Me._金額
            End Get
            Set
                If (Me._金額.Equals(value) = false) Then
                    Me._金額 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_匯率", DbType:="Decimal(5,2)")>  _
        Public Property 匯率() As System.Nullable(Of Decimal)
            Get
                Return Me._匯率
            End Get
            Set
                If (Me._匯率.Equals(value) = false) Then
                    Me._匯率 = value
                End If
            End Set
        End Property
    End Class
    
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VTX3紙張廠商統計")>  _
    Public Class VTX3紙張廠商統計
        
        Private _製程名稱 As String
        
        Private _年月 As String
        
        Private _廠商代號 As String
        
        Private _發包方式 As Byte
        
        Private _數量 As System.Nullable(Of Integer)
        
        Private _金額 As System.Nullable(Of Decimal)
        
        Private _匯率 As System.Nullable(Of Decimal)
        
        Public Sub New()
            MyBase.New
        End Sub
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
        Public Property 製程名稱() As String
            Get
                Return Me._製程名稱
            End Get
            Set
                If (String.Equals(Me._製程名稱, value) = false) Then
                    Me._製程名稱 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月", DbType:="VarChar(8)")>  _
        Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set
                If (String.Equals(Me._年月, value) = false) Then
                    Me._年月 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")>  _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set
                If (String.Equals(Me._廠商代號, value) = false) Then
                    Me._廠商代號 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發包方式", DbType:="TinyInt NOT NULL")>  _
        Public Property 發包方式() As Byte
            Get
                Return Me._發包方式
            End Get
            Set
                If ((Me._發包方式 = value)  _
                            = false) Then
                    Me._發包方式 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Int")>  _
        Public Property 數量() As System.Nullable(Of Integer)
            Get
                Return Me._數量
            End Get
            Set
                If (Me._數量.Equals(value) = false) Then
                    Me._數量 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money")>  _
        Public Property 金額() As System.Nullable(Of Decimal)
            Get
                Return Me._金額
            End Get
            Set
                If (Me._金額.Equals(value) = false) Then
                    Me._金額 = value
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_匯率", DbType:="Decimal(5,2)")>  _
        Public Property 匯率() As System.Nullable(Of Decimal)
            Get
                Return Me._匯率
            End Get
            Set
                If (Me._匯率.Equals(value) = false) Then
                    Me._匯率 = value
                End If
            End Set
        End Property
    End Class
End Namespace
