' Carries rows of dbo.VTC3紙張類別明細 into LINQ to SQL objects. Private fields are filled directly
' during loading, through the Storage names on each ColumnAttribute. The columns follow
' VTC1一般類別明細, including a non-nullable 開單數量, but 工作類別 is declared narrower. The type has no
' primary key and no change notifications, so LINQ to SQL uses it for reading and will not submit
' inserts, updates or deletes for it.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace A8統計

''' <summary>
''' The schema and name must match the database object. A mismatch surfaces as an error when a query
''' runs, not at compile time.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VTC3紙張類別明細")> _
Public Class VTC3紙張類別明細
    Private _工單編號 As String

    Private _工單名稱 As String

    ''' <summary>
    ''' Char(4) pads values to four characters with spaces, so trim before comparing a short value.
    ''' </summary>
    Private _年月 As String

    Private _製程名稱 As String

    ''' <summary>
    ''' TinyInt NOT NULL mapped to Byte, so valid values are 0 to 255 and a NULL cannot be loaded.
    ''' </summary>
    Private _發包方式 As Byte

    Private _廠商代號 As String

    ''' <summary>
    ''' Stored as NVarChar(20) text. It must be converted before summing or numeric sorting, since
    ''' text "10" sorts before "9".
    ''' </summary>
    Private _數量 As String

    ''' <summary>
    ''' SmallMoney NOT NULL gives four decimal places within roughly plus or minus 214,748.
    ''' </summary>
    Private _成本單價 As Decimal

    Private _成本金額 As Decimal

    Private _工作類別 As String

    ''' <summary>
    ''' Unlike the nullable version in VTC2面積類別明細, this is a plain Integer for an Int NOT NULL
    ''' column.
    ''' </summary>
    Private _開單數量 As Integer

    Private _廠商簡稱 As String

    Private _帳款幣別 As System.Nullable(Of Byte)

    Private _完成日期 As System.Nullable(Of Date)

    ''' <summary>
    ''' LINQ to SQL needs this parameterless constructor to create instances before filling their
    ''' fields.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 工單編號() As String
        Get
            Return Me._工單編號
        End Get
        Set(ByVal value As String)
            ' Shared String.Equals handles Nothing on either side without throwing and compares
            ' text ordinally. The setter has no side effects, so the guard only skips rewriting
            ' the same value.
            If (String.Equals(Me._工單編號, value) = False) Then
                Me._工單編號 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單名稱", DbType:="NVarChar(100)")> _
    Public Property 工單名稱() As String
        Get
            Return Me._工單名稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._工單名稱, value) = False) Then
                Me._工單名稱 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月", DbType:="Char(4)")> _
    Public Property 年月() As String
        Get
            Return Me._年月
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._年月, value) = False) Then
                Me._年月 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 製程名稱() As String
        Get
            Return Me._製程名稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._製程名稱, value) = False) Then
                Me._製程名稱 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發包方式", DbType:="TinyInt NOT NULL")> _
    Public Property 發包方式() As Byte
        Get
            Return Me._發包方式
        End Get
        Set(ByVal value As Byte)
            If ((Me._發包方式 = value) _
                        = False) Then
                Me._發包方式 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商代號, value) = False) Then
                Me._廠商代號 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="NVarChar(20)")> _
    Public Property 數量() As String
        Get
            Return Me._數量
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._數量, value) = False) Then
                Me._數量 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價", DbType:="SmallMoney NOT NULL")> _
    Public Property 成本單價() As Decimal
        Get
            Return Me._成本單價
        End Get
        Set(ByVal value As Decimal)
            If ((Me._成本單價 = value) _
                        = False) Then
                Me._成本單價 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額", DbType:="Money NOT NULL")> _
    Public Property 成本金額() As Decimal
        Get
            Return Me._成本金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._成本金額 = value) _
                        = False) Then
                Me._成本金額 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Declared as NVarChar(38), narrower than the NVarChar(100) used for this column in VTC1一般類別明細
    ''' and VTC2面積類別明細. Code that copies text between these classes must not assume the longer width
    ''' fits here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作類別", DbType:="NVarChar(38)")> _
    Public Property 工作類別() As String
        Get
            Return Me._工作類別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._工作類別, value) = False) Then
                Me._工作類別 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_開單數量", DbType:="Int NOT NULL")> _
    Public Property 開單數量() As Integer
        Get
            Return Me._開單數量
        End Get
        Set(ByVal value As Integer)
            If ((Me._開單數量 = value) _
                        = False) Then
                Me._開單數量 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> _
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商簡稱, value) = False) Then
                Me._廠商簡稱 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt")> _
    Public Property 帳款幣別() As System.Nullable(Of Byte)
        Get
            Return Me._帳款幣別
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            ' Nullable Equals counts Nothing and Nothing as equal, and Nothing and a value as
            ' unequal, so setting Nothing after a value clears it.
            If (Me._帳款幣別.Equals(value) = False) Then
                Me._帳款幣別 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable SmallDateTime: Nothing means NULL, and a present value is kept only to the minute.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完成日期", DbType:="SmallDateTime")> _
    Public Property 完成日期() As System.Nullable(Of Date)
        Get
            Return Me._完成日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._完成日期.Equals(value) = False) Then
                Me._完成日期 = value
            End If
        End Set
    End Property
End Class

End Namespace
