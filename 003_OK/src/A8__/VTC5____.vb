' Carries rows of dbo.VTD5裝訂類別統計, grouped by process, work category, outsourcing code and month,
' into LINQ to SQL objects. Private fields are written directly through each ColumnAttribute
' Storage name when rows load. The quantity, amount and rate columns are nullable, unlike their
' counterparts in the detail classes. There is no primary key or change notification, so the type
' is for querying only.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace A8統計

''' <summary>
''' The class name and the mapped table name both start with VTD5, while the file name uses VTC5.
''' Search by the table name when tracing this mapping.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VTD5裝訂類別統計")> _
Public Class VTD5裝訂類別統計

    Private _製程名稱 As String
    
    Private _工作類別 As String
    
    Private _發包方式 As Byte
    
    Private _年月 As String

    ''' <summary>
    ''' The quantity is a nullable Int here, while the VTC detail classes hold their 數量 as
    ''' NVarChar(20) text.
    ''' </summary>
    Private _數量 As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Nullable Money. In VB, arithmetic on Nullable values gives Nothing if either side is
    ''' Nothing, so 1000 multiplied by a Nothing rate yields Nothing, not 0.
    ''' </summary>
    Private _金額 As System.Nullable(Of Decimal)

    ''' <summary>
    ''' Decimal(5,2) holds at most 999.99 with two decimal places, so a rate like 30.5 is stored as
    ''' 30.50.
    ''' </summary>
    Private _匯率 As System.Nullable(Of Decimal)

    ''' <summary>
    ''' A public parameterless constructor is required for LINQ to SQL to create instances when
    ''' loading results.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作類別", DbType:="NVarChar(50)")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Int")> _
    Public Property 數量() As System.Nullable(Of Integer)
        Get
            Return Me._數量
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals treats two Nothing values as equal and Nothing against a number as
            ' unequal, so the guard never blocks clearing a set value.
            If (Me._數量.Equals(value) = False) Then
                Me._數量 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money")> _
    Public Property 金額() As System.Nullable(Of Decimal)
        Get
            Return Me._金額
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._金額.Equals(value) = False) Then
                Me._金額 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_匯率", DbType:="Decimal(5,2)")> _
    Public Property 匯率() As System.Nullable(Of Decimal)
        Get
            Return Me._匯率
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._匯率.Equals(value) = False) Then
                Me._匯率 = value
            End If
        End Set
    End Property


End Class

End Namespace
