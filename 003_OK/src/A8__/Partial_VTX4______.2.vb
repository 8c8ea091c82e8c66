' Maps rows of dbo.VTC4印刷類別明細 to detail objects with order, process, supplier, cost, print and
' completion columns. The field set largely repeats VTA製程業績明細 and adds 工作類別, but several
' nullability and length rules differ. Code that copies between the two types must account for
' those differences. LINQ to SQL fills fields through Storage on reads, and the setters only
' compare and assign.
Option Explicit On
Option Strict On
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace A8統計
''' <summary>
''' The mapped name differs from the class name, and LINQ to SQL uses only the Name value in the SQL
''' it generates.
''' </summary>
<Table(Name:="dbo.VTC4印刷類別明細")> _
Public Class VTC4印刷類別明細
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
    Private _開單數量 As Nullable(Of Integer)
    Private _廠商簡稱 As String
    Private _帳款幣別 As Nullable(Of Byte)
    Private _摘要 As String
    Private _印刷方式 As Byte
    Private _付印規格 As String
    Private _付印尺寸 As String
    Private _項目 As String
    Private _完成日期 As Nullable(Of Date)
    Public Sub New()
    End Sub

    ''' <summary>
    ''' This is the only string column here declared NOT NULL besides 製程名稱. A new object still
    ''' starts with Nothing.
    ''' </summary>
    <ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 工單編號() As String
        Get
            Return Me._工單編號
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._工單編號, value) = False Then
                Me._工單編號 = value
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_工單名稱", DbType:="NVarChar(100)")> _
    Public Property 工單名稱() As String
        Get
            Return Me._工單名稱
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._工單名稱, value) = False Then
                Me._工單名稱 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(8) does not pad, whereas the VTA type's 年月 is Char(4). Values read from the two
    ''' types can differ by trailing spaces and by length.
    ''' </summary>
    <ColumnAttribute(Storage:="_年月", DbType:="VarChar(8)")> _
    Public Property 年月() As String
        Get
            Return Me._年月
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._年月, value) = False Then
                Me._年月 = value
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 製程名稱() As String
        Get
            Return Me._製程名稱
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._製程名稱, value) = False Then
                Me._製程名稱 = value
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_發包方式", DbType:="TinyInt NOT NULL")> _
    Public Property 發包方式() As Byte
        Get
            Return Me._發包方式
        End Get
        Set(ByVal value As Byte)
            If Not (Me._發包方式 = value) Then
                Me._發包方式 = value
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._廠商代號, value) = False Then
                Me._廠商代號 = value
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_數量", DbType:="NVarChar(20)")> _
    Public Property 數量() As String
        Get
            Return Me._數量
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._數量, value) = False Then
                Me._數量 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallMoney keeps four decimals and a limited range. For example, 3.14159 reads back as
    ''' 3.1416.
    ''' </summary>
    <ColumnAttribute(Storage:="_成本單價", DbType:="SmallMoney NOT NULL")> _
    Public Property 成本單價() As Decimal
        Get
            Return Me._成本單價
        End Get
        Set(ByVal value As Decimal)
            If Not (Me._成本單價 = value) Then
                Me._成本單價 = value
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_成本金額", DbType:="Money NOT NULL")> _
    Public Property 成本金額() As Decimal
        Get
            Return Me._成本金額
        End Get
        Set(ByVal value As Decimal)
            If Not (Me._成本金額 = value) Then
                Me._成本金額 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This nullable text is capped at 10 characters and has no counterpart in VTA製程業績明細.
    ''' </summary>
    <ColumnAttribute(Storage:="_工作類別", DbType:="NVarChar(10)")> _
    Public Property 工作類別() As String
        Get
            Return Me._工作類別
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._工作類別, value) = False Then
                Me._工作類別 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike the NOT NULL Integer in VTA製程業績明細, this count is nullable. Use GetValueOrDefault or
    ''' check HasValue before arithmetic, because Nothing plus an integer yields Nothing.
    ''' </summary>
    <ColumnAttribute(Storage:="_開單數量", DbType:="Int")> _
    Public Property 開單數量() As Nullable(Of Integer)
        Get
            Return Me._開單數量
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If Not Me._開單數量.Equals(value) Then
                Me._開單數量 = value
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> _
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._廠商簡稱, value) = False Then
                Me._廠商簡稱 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' HasValue distinguishes a stored 0 from a NULL column.
    ''' </summary>
    <ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt")> _
    Public Property 帳款幣別() As Nullable(Of Byte)
        Get
            Return Me._帳款幣別
        End Get
        Set(ByVal value As Nullable(Of Byte))
            If Not Me._帳款幣別.Equals(value) Then
                Me._帳款幣別 = value
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_摘要", DbType:="NVarChar(160)")> _
    Public Property 摘要() As String
        Get
            Return Me._摘要
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._摘要, value) = False Then
                Me._摘要 = value
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_印刷方式", DbType:="TinyInt NOT NULL")> _
    Public Property 印刷方式() As Byte
        Get
            Return Me._印刷方式
        End Get
        Set(ByVal value As Byte)
            If Not (Me._印刷方式 = value) Then
                Me._印刷方式 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' 付印規格 and 付印尺寸 accept NULL here, while the VTA mapping declares them NOT NULL.
    ''' </summary>
    <ColumnAttribute(Storage:="_付印規格", DbType:="NVarChar(14)")> _
    Public Property 付印規格() As String
        Get
            Return Me._付印規格
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._付印規格, value) = False Then
                Me._付印規格 = value
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_付印尺寸", DbType:="NVarChar(18)")> _
    Public Property 付印尺寸() As String
        Get
            Return Me._付印尺寸
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._付印尺寸, value) = False Then
                Me._付印尺寸 = value
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_項目", DbType:="NVarChar(10)")> _
    Public Property 項目() As String
        Get
            Return Me._項目
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._項目, value) = False Then
                Me._項目 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Minute precision applies on the database side, so seconds set here are rounded once the row
    ''' is saved and read back.
    ''' </summary>
    <ColumnAttribute(Storage:="_完成日期", DbType:="SmallDateTime")> _
    Public Property 完成日期() As Nullable(Of Date)
        Get
            Return Me._完成日期
        End Get
        Set(ByVal value As Nullable(Of Date))
            If Not Me._完成日期.Equals(value) Then
                Me._完成日期 = value
            End If
        End Set
    End Property

End Class
End Namespace
