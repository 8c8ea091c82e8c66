' Maps each row of the dbo.VTA製程業績明細 table or view to an object through LINQ to SQL attributes.
' LINQ to SQL fills the private fields directly through each Storage setting, so a queried row
' holds exactly what the database returned, including padding and rounding from the column types.
' Application code that sets properties goes through compare-then-assign setters that do nothing
' else. The instance keeps no relation to other types and no change-tracking state of its own.
Option Explicit On
Option Strict On
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace A8統計
''' <summary>
''' The Name must match the database object exactly, because LINQ to SQL builds its SQL from this
''' name and not from the class name.
''' </summary>
<Table(Name:="dbo.VTA製程業績明細")> _
Public Class VTA製程業績明細
    Private _工單編號 As String
    Private _工單名稱 As String
    Private _年月 As String
    Private _完成日期 As Nullable(Of Date)
    Private _製程名稱 As String
    Private _發包方式 As Byte
    Private _廠商代號 As String
    Private _廠商簡稱 As String
    Private _數量 As String
    Private _開單數量 As Integer
    Private _成本單價 As Decimal
    Private _成本金額 As Decimal
    Private _帳款幣別 As Nullable(Of Byte)
    Private _摘要 As String
    Private _印刷方式 As Byte
    Private _付印規格 As String
    Private _付印尺寸 As String
    Private _項目 As String
    Public Sub New()
    End Sub

    ''' <summary>
    ''' CanBeNull False tells LINQ to SQL that the column never holds NULL. The field itself is
    ''' still Nothing on a freshly constructed instance until something assigns it.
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
    ''' Char(4) is fixed length, so SQL Server pads shorter values with spaces. For example, a
    ''' three-character value reads back with a trailing space, and String.Equals against the
    ''' unpadded text then returns False.
    ''' </summary>
    <ColumnAttribute(Storage:="_年月", DbType:="Char(4)")> _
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

    ''' <summary>
    ''' SmallDateTime keeps only minutes. For example, a time of 10:15:40 stored here reads back as
    ''' 10:16, so comparisons against the original Date value can fail.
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
    ''' This quantity is text of up to 20 characters, not a number. Any arithmetic needs a parse
    ''' step that can fail on non-numeric content.
    ''' </summary>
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
    ''' NOT NULL maps to a plain Integer, so a new instance holds 0 until it is set. The copy in
    ''' VTC4印刷類別明細 is nullable, so code moving values between the two types must handle Nothing.
    ''' </summary>
    <ColumnAttribute(Storage:="_開單數量", DbType:="Int NOT NULL")> _
    Public Property 開單數量() As Integer
        Get
            Return Me._開單數量
        End Get
        Set(ByVal value As Integer)
            If Not (Me._開單數量 = value) Then
                Me._開單數量 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallMoney keeps four decimal places within about plus or minus 214,748. A larger unit price
    ''' cannot be stored even though Decimal accepts it.
    ''' </summary>
    <ColumnAttribute(Storage:="_成本單價", DbType:="SmallMoney NOT NULL")> _
    Public Property 成本單價() As Decimal
        Get
            Return Me._成本單價
        End Get
        Set(ByVal value As Decimal)
            ' Decimal equality ignores scale, so assigning 1.00 over a stored 1.0 is treated as no
            ' change and the field keeps scale one.
            If Not (Me._成本單價 = value) Then
                Me._成本單價 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money also keeps four decimals. For example, 12.34567 written to the database reads back as
    ''' 12.3457.
    ''' </summary>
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
    ''' The nullable Byte covers the full TinyInt range 0 to 255 plus NULL. HasValue separates a
    ''' stored 0 from a missing value.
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
    ''' Both this column and 付印尺寸 are NOT NULL here, while VTC4印刷類別明細 maps the same names as
    ''' nullable. A Nothing value copied from there would violate this mapping.
    ''' </summary>
    <ColumnAttribute(Storage:="_付印規格", DbType:="NVarChar(14) NOT NULL", CanBeNull:=False)> _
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

    <ColumnAttribute(Storage:="_付印尺寸", DbType:="NVarChar(18) NOT NULL", CanBeNull:=False)> _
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

End Class
End Namespace
