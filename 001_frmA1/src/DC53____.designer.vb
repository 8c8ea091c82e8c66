Option Strict On
Option Explicit On

Imports System.Data.Linq.Mapping
Imports System.Data.Linq


<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="seltetra")>  _
Public Class DC53合版統計DataContext
    Inherits Global.System.Data.Linq.DataContext
    
    Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New System.Data.Linq.Mapping.AttributeMappingSource
    
    Public Sub New()
        MyBase.New(My.MySettings.Default.建明美術ConnectionString1, mappingSource)
    End Sub
    
    Public Sub New(ByVal connection As String)
        MyBase.New(connection, mappingSource)
    End Sub
    
    Public Sub New(ByVal connection As System.Data.IDbConnection)
        MyBase.New(connection, mappingSource)
    End Sub
    
    Public Sub New(ByVal connection As String, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub
    
    Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub
    
    Public ReadOnly Property VH01進貨明細() As System.Data.Linq.Table(Of DC53.VH01進貨明細)
        Get
            Return Me.GetTable(Of DC53.VH01進貨明細)
        End Get
    End Property
    
    Public ReadOnly Property VH02機台每日() As System.Data.Linq.Table(Of DC53.VH02機台每日)
        Get
            Return Me.GetTable(Of DC53.VH02機台每日)
        End Get
    End Property
    
    Public ReadOnly Property VH03機台月份() As System.Data.Linq.Table(Of DC53.VH03機台月份)
        Get
            Return Me.GetTable(Of DC53.VH03機台月份)
        End Get
    End Property
    
    Public ReadOnly Property VH04機台年度() As System.Data.Linq.Table(Of DC53.VH04機台年度)
        Get
            Return Me.GetTable(Of DC53.VH04機台年度)
        End Get
    End Property

End Class
Namespace DC53

    <Table(Name:="Gra.VH01進貨明細")> Public Class VH01進貨明細
#Region "年 Char(4)"
        Private _年 As String
        <Column(Storage:="_年", DbType:="Char(4)")> Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._年, value) = False) Then
                    Me._年 = value
                End If
            End Set
        End Property
#End Region
#Region "年月 Char(7)"
        Private _年月 As String
        <Column(Storage:="_年月", DbType:="Char(7)")> Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._年月, value) = False) Then
                    Me._年月 = value
                End If
            End Set
        End Property
#End Region
#Region "年月日 Char(10)"
        Private _年月日 As String
        <Column(Storage:="_年月日", DbType:="Char(10)")> Public Property 年月日() As String
            Get
                Return Me._年月日
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._年月日, value) = False) Then
                    Me._年月日 = value
                End If
            End Set
        End Property
#End Region
#Region "客戶代號 VarChar(8) NOT NULL"
        Private _客戶代號 As String
        <Column(Storage:="_客戶代號", CanBeNull:=False, DbType:="VarChar(8) NOT NULL")> Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶代號, value) = False) Then
                    Me._客戶代號 = value
                End If
            End Set
        End Property
#End Region
#Region "客戶簡稱 NVarChar(12) NOT NULL"
        Private _客戶簡稱 As String
        <Column(Storage:="_客戶簡稱", CanBeNull:=False, DbType:="NVarChar(12) NOT NULL")> Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶簡稱, value) = False) Then
                    Me._客戶簡稱 = value
                End If
            End Set
        End Property
#End Region
#Region "改後檔名 NVarChar(250)"
        Private _改後檔名 As String
        <Column(Storage:="_改後檔名", DbType:="NVarChar(250)")> Public Property 改後檔名() As String
            Get
                Return Me._改後檔名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._改後檔名, value) = False) Then
                    Me._改後檔名 = value
                End If
            End Set
        End Property
#End Region
#Region "新檔名 NVarChar(250)"
        Private _新檔名 As String
        <Column(Storage:="_新檔名", DbType:="NVarChar(250)")> Public Property 新檔名() As String
            Get
                Return Me._新檔名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._新檔名, value) = False) Then
                    Me._新檔名 = value
                End If
            End Set
        End Property
#End Region
#Region "服務業務 Int NOT NULL"
        Private _服務業務 As Integer
        <Column(Storage:="_服務業務", DbType:="Int NOT NULL")> Public Property 服務業務() As Integer
            Get
                Return Me._服務業務
            End Get
            Set(ByVal value As Integer)
                If (Me._服務業務 = value) Then
                Else
                    Me._服務業務 = value
                End If
            End Set
        End Property
#End Region
#Region "服務姓名 NVarChar(12)"
        Private _服務姓名 As String
        <Column(Storage:="_服務姓名", DbType:="NVarChar(12)")> Public Property 服務姓名() As String
            Get
                Return Me._服務姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._服務姓名, value) = False) Then
                    Me._服務姓名 = value
                End If
            End Set
        End Property
#End Region
#Region "審稿人員 Int NOT NULL"
        Private _審稿人員 As Integer
        <Column(Storage:="_審稿人員", DbType:="Int NOT NULL")> Public Property 審稿人員() As Integer
            Get
                Return Me._審稿人員
            End Get
            Set(ByVal value As Integer)
                If (Me._審稿人員 = value) Then
                Else
                    Me._審稿人員 = value
                End If
            End Set
        End Property
#End Region
#Region "審稿姓名 NVarChar(12)"
        Private _審稿姓名 As String
        <Column(Storage:="_審稿姓名", DbType:="NVarChar(12)")> Public Property 審稿姓名() As String
            Get
                Return Me._審稿姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._審稿姓名, value) = False) Then
                    Me._審稿姓名 = value
                End If
            End Set
        End Property
#End Region
#Region "廠商代號 VarChar(8) NOT NULL"
        Private _廠商代號 As String
        <Column(Storage:="_廠商代號", CanBeNull:=False, DbType:="VarChar(8) NOT NULL")> Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商代號, value) = False) Then
                    Me._廠商代號 = value
                End If
            End Set
        End Property
#End Region
#Region "廠商簡稱 NVarChar(12)"
        Private _廠商簡稱 As String
        <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> Public Property 廠商簡稱() As String
            Get
                Return Me._廠商簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商簡稱, value) = False) Then
                    Me._廠商簡稱 = value
                End If
            End Set
        End Property
#End Region
#Region "採購金額 Money NOT NULL"
        Private _採購金額 As Decimal
        <Column(Storage:="_採購金額", DbType:="Money NOT NULL")> Public Property 採購金額() As Decimal
            Get
                Return Me._採購金額
            End Get
            Set(ByVal value As Decimal)
                If (Me._採購金額 = value) Then
                Else
                    Me._採購金額 = value
                End If
            End Set
        End Property
#End Region
#Region "應付月份 Char(4)"
        Private _應付月份 As String
        <Column(Storage:="_應付月份", DbType:="Char(4)")> Public Property 應付月份() As String
            Get
                Return Me._應付月份
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._應付月份, value) = False) Then
                    Me._應付月份 = value
                End If
            End Set
        End Property
#End Region
#Region "完工日期 Date"
        Private _完工日期 As System.Nullable(Of Date)
        <Column(Storage:="_完工日期", DbType:="Date")> Public Property 完工日期() As System.Nullable(Of Date)
            Get
                Return Me._完工日期
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                If (Me._完工日期.Equals(value) = False) Then
                    Me._完工日期 = value
                End If
            End Set
        End Property
#End Region
#Region "項目3 NVarChar(100)"
        Private _項目3 As String
        <Column(Storage:="_項目3", DbType:="NVarChar(100)")> Public Property 項目3() As String
            Get
                Return Me._項目3
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._項目3, value) = False) Then
                    Me._項目3 = value
                End If
            End Set
        End Property
#End Region
#Region "指定機台 NVarChar(20)"
        Private _指定機台 As String
        <Column(Storage:="_指定機台", DbType:="NVarChar(20)")> Public Property 指定機台() As String
            Get
                Return Me._指定機台
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._指定機台, value) = False) Then
                    Me._指定機台 = value
                End If
            End Set
        End Property
#End Region
#Region "合圖雕 TinyInt NOT NULL"
        Private _合圖雕 As Byte
        <Column(Storage:="_合圖雕", DbType:="TinyInt NOT NULL")> Public Property 合圖雕() As Byte
            Get
                Return Me._合圖雕
            End Get
            Set(ByVal value As Byte)
                If (Me._合圖雕 = value) Then
                Else
                    Me._合圖雕 = value
                End If
            End Set
        End Property
#End Region
#Region "進度進貨 TinyInt NOT NULL"
        Private _進度進貨 As Byte
        <Column(Storage:="_進度進貨", DbType:="TinyInt NOT NULL")> Public Property 進度進貨() As Byte
            Get
                Return Me._進度進貨
            End Get
            Set(ByVal value As Byte)
                If (Me._進度進貨 = value) Then
                Else
                    Me._進度進貨 = value
                End If
            End Set
        End Property
#End Region
#Region "單價 Money NOT NULL"
        Private _單價 As Decimal
        <Column(Storage:="_單價", DbType:="Money NOT NULL")> Public Property 單價() As Decimal
            Get
                Return Me._單價
            End Get
            Set(ByVal value As Decimal)
                If (Me._單價 = value) Then
                Else
                    Me._單價 = value
                End If
            End Set
        End Property
#End Region
#Region "數量 Money NOT NULL"
        Private _數量 As Decimal
        <Column(Storage:="_數量", DbType:="Money NOT NULL")> Public Property 數量() As Decimal
            Get
                Return Me._數量
            End Get
            Set(ByVal value As Decimal)
                If (Me._數量 = value) Then
                Else
                    Me._數量 = value
                End If
            End Set
        End Property
#End Region
#Region "模數 Money NOT NULL"
        Private _模數 As Decimal
        <Column(Storage:="_模數", DbType:="Money NOT NULL")> Public Property 模數() As Decimal
            Get
                Return Me._模數
            End Get
            Set(ByVal value As Decimal)
                If (Me._模數 = value) Then
                Else
                    Me._模數 = value
                End If
            End Set
        End Property
#End Region
#Region "組數 Money NOT NULL"
        Private _組數 As Decimal
        <Column(Storage:="_組數", DbType:="Money NOT NULL")> Public Property 組數() As Decimal
            Get
                Return Me._組數
            End Get
            Set(ByVal value As Decimal)
                If (Me._組數 = value) Then
                Else
                    Me._組數 = value
                End If
            End Set
        End Property
#End Region
#Region "品名 NVarChar(200)"
        Private _品名 As String
        <Column(Storage:="_品名", DbType:="NVarChar(200)")> Public Property 品名() As String
            Get
                Return Me._品名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._品名, value) = False) Then
                    Me._品名 = value
                End If
            End Set
        End Property
#End Region
#Region "金額 Money NOT NULL"
        Private _金額 As Decimal
        <Column(Storage:="_金額", DbType:="Money NOT NULL")> Public Property 金額() As Decimal
            Get
                Return Me._金額
            End Get
            Set(ByVal value As Decimal)
                If (Me._金額 = value) Then
                Else
                    Me._金額 = value
                End If
            End Set
        End Property
#End Region

    End Class

    <Table(Name:="Gra.VH02機台每日")> Public Class VH02機台每日
#Region "年 Char(4)"
        Private _年 As String
        <Column(Storage:="_年", DbType:="Char(4)")> Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._年, value) = False) Then
                    Me._年 = value
                End If
            End Set
        End Property
#End Region
#Region "年月 Char(7)"
        Private _年月 As String
        <Column(Storage:="_年月", DbType:="Char(7)")> Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._年月, value) = False) Then
                    Me._年月 = value
                End If
            End Set
        End Property
#End Region
#Region "年月日 Char(10)"
        Private _年月日 As String
        <Column(Storage:="_年月日", DbType:="Char(10)")> Public Property 年月日() As String
            Get
                Return Me._年月日
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._年月日, value) = False) Then
                    Me._年月日 = value
                End If
            End Set
        End Property
#End Region
#Region "廠商簡稱 NVarChar(12)"
        Private _廠商簡稱 As String
        <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> Public Property 廠商簡稱() As String
            Get
                Return Me._廠商簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商簡稱, value) = False) Then
                    Me._廠商簡稱 = value
                End If
            End Set
        End Property
#End Region
#Region "指定機台 NVarChar(20)"
        Private _指定機台 As String
        <Column(Storage:="_指定機台", DbType:="NVarChar(20)")> Public Property 指定機台() As String
            Get
                Return Me._指定機台
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._指定機台, value) = False) Then
                    Me._指定機台 = value
                End If
            End Set
        End Property
#End Region
#Region "金額 Money"
        Private _金額 As System.Nullable(Of Decimal)
        <Column(Storage:="_金額", DbType:="Money")> Public Property 金額() As System.Nullable(Of Decimal)
            Get
                Return Me._金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._金額.Equals(value) = False) Then
                    Me._金額 = value
                End If
            End Set
        End Property
#End Region
#Region "採購金額 Money"
        Private _採購金額 As System.Nullable(Of Decimal)
        <Column(Storage:="_採購金額", DbType:="Money")> Public Property 採購金額() As System.Nullable(Of Decimal)
            Get
                Return Me._採購金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._採購金額.Equals(value) = False) Then
                    Me._採購金額 = value
                End If
            End Set
        End Property
#End Region
#Region "筆數 Int"
        Private _筆數 As System.Nullable(Of Integer)
        <Column(Storage:="_筆數", DbType:="Int")> Public Property 筆數() As System.Nullable(Of Integer)
            Get
                Return Me._筆數
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._筆數.Equals(value) = False) Then
                    Me._筆數 = value
                End If
            End Set
        End Property
#End Region

    End Class

    <Table(Name:="Gra.VH03機台月份")> Public Class VH03機台月份
#Region "年 Char(4)"
        Private _年 As String
        <Column(Storage:="_年", DbType:="Char(4)")> Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._年, value) = False) Then
                    Me._年 = value
                End If
            End Set
        End Property
#End Region
#Region "年月 Char(7)"
        Private _年月 As String
        <Column(Storage:="_年月", DbType:="Char(7)")> Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._年月, value) = False) Then
                    Me._年月 = value
                End If
            End Set
        End Property
#End Region
#Region "廠商簡稱 NVarChar(12)"
        Private _廠商簡稱 As String
        <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> Public Property 廠商簡稱() As String
            Get
                Return Me._廠商簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商簡稱, value) = False) Then
                    Me._廠商簡稱 = value
                End If
            End Set
        End Property
#End Region
#Region "指定機台 NVarChar(20)"
        Private _指定機台 As String
        <Column(Storage:="_指定機台", DbType:="NVarChar(20)")> Public Property 指定機台() As String
            Get
                Return Me._指定機台
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._指定機台, value) = False) Then
                    Me._指定機台 = value
                End If
            End Set
        End Property
#End Region
#Region "金額 Money"
        Private _金額 As System.Nullable(Of Decimal)
        <Column(Storage:="_金額", DbType:="Money")> Public Property 金額() As System.Nullable(Of Decimal)
            Get
                Return Me._金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._金額.Equals(value) = False) Then
                    Me._金額 = value
                End If
            End Set
        End Property
#End Region
#Region "採購金額 Money"
        Private _採購金額 As System.Nullable(Of Decimal)
        <Column(Storage:="_採購金額", DbType:="Money")> Public Property 採購金額() As System.Nullable(Of Decimal)
            Get
                Return Me._採購金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._採購金額.Equals(value) = False) Then
                    Me._採購金額 = value
                End If
            End Set
        End Property
#End Region
#Region "筆數 Int"
        Private _筆數 As System.Nullable(Of Integer)
        <Column(Storage:="_筆數", DbType:="Int")> Public Property 筆數() As System.Nullable(Of Integer)
            Get
                Return Me._筆數
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._筆數.Equals(value) = False) Then
                    Me._筆數 = value
                End If
            End Set
        End Property
#End Region

    End Class

    <Table(Name:="Gra.VH04機台年度")> Public Class VH04機台年度
#Region "年 Char(4)"
        Private _年 As String
        <Column(Storage:="_年", DbType:="Char(4)")> Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._年, value) = False) Then
                    Me._年 = value
                End If
            End Set
        End Property
#End Region
#Region "廠商簡稱 NVarChar(12)"
        Private _廠商簡稱 As String
        <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> Public Property 廠商簡稱() As String
            Get
                Return Me._廠商簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商簡稱, value) = False) Then
                    Me._廠商簡稱 = value
                End If
            End Set
        End Property
#End Region
#Region "指定機台 NVarChar(20)"
        Private _指定機台 As String
        <Column(Storage:="_指定機台", DbType:="NVarChar(20)")> Public Property 指定機台() As String
            Get
                Return Me._指定機台
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._指定機台, value) = False) Then
                    Me._指定機台 = value
                End If
            End Set
        End Property
#End Region
#Region "金額 Money"
        Private _金額 As System.Nullable(Of Decimal)
        <Column(Storage:="_金額", DbType:="Money")> Public Property 金額() As System.Nullable(Of Decimal)
            Get
                Return Me._金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._金額.Equals(value) = False) Then
                    Me._金額 = value
                End If
            End Set
        End Property
#End Region
#Region "採購金額 Money"
        Private _採購金額 As System.Nullable(Of Decimal)
        <Column(Storage:="_採購金額", DbType:="Money")> Public Property 採購金額() As System.Nullable(Of Decimal)
            Get
                Return Me._採購金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._採購金額.Equals(value) = False) Then
                    Me._採購金額 = value
                End If
            End Set
        End Property
#End Region
#Region "筆數 Int"
        Private _筆數 As System.Nullable(Of Integer)
        <Column(Storage:="_筆數", DbType:="Int")> Public Property 筆數() As System.Nullable(Of Integer)
            Get
                Return Me._筆數
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._筆數.Equals(value) = False) Then
                    Me._筆數 = value
                End If
            End Set
        End Property
#End Region

    End Class

End Namespace
