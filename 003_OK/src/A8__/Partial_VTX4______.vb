' Maps rows of dbo.VTX4印刷廠商統計 to aggregated objects with process name, text period, supplier code,
' dispatch byte, quantity, amount and rate. LINQ to SQL writes fields directly through Storage
' when materializing. The setters only compare and assign. The columns match Lsp_VTX廠商統計結果 plus
' 年月, but the rate here is nullable with two decimals.
Option Explicit On
Option Strict On
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace A8統計
<Table(Name:="dbo.VTX4印刷廠商統計")> _
Public Class VTX4印刷廠商統計
    Private _製程名稱 As String
    Private _年月 As String
    Private _廠商代號 As String
    Private _發包方式 As Byte
    Private _數量 As Nullable(Of Integer)
    Private _金額 As Nullable(Of Decimal)
    ''' <summary>
    ''' 匯率 is nullable here but a plain Decimal in Lsp_VTX廠商統計結果. Copying a value across needs a
    ''' default for Nothing.
    ''' </summary>
    Private _匯率 As Nullable(Of Decimal)
    Public Sub New()
    End Sub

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

    ''' <summary>
    ''' This column is a VarChar(8) period string and may be NULL.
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

    <ColumnAttribute(Storage:="_數量", DbType:="Int")> _
    Public Property 數量() As Nullable(Of Integer)
        Get
            Return Me._數量
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If Not Me._數量.Equals(value) Then
                Me._數量 = value
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_金額", DbType:="Money")> _
    Public Property 金額() As Nullable(Of Decimal)
        Get
            Return Me._金額
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If Not Me._金額.Equals(value) Then
                Me._金額 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(5,2) holds at most 999.99 and rounds to two decimals. For example, 31.456 reads back
    ''' as 31.46.
    ''' </summary>
    <ColumnAttribute(Storage:="_匯率", DbType:="Decimal(5,2)")> _
    Public Property 匯率() As Nullable(Of Decimal)
        Get
            Return Me._匯率
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If Not Me._匯率.Equals(value) Then
                Me._匯率 = value
            End If
        End Set
    End Property

End Class
End Namespace
