' Maps a table or view through LINQ to SQL to objects with a supplier-code text column, a dispatch
' byte, a nullable quantity and a nullable Money amount. LINQ to SQL sets the private fields
' through Storage on reads, and the setters compare and assign.
Option Explicit On
Option Strict On
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace A8統計
''' <summary>
''' Without a Name, LINQ to SQL uses the class name VTX廠商統計 as the database object name.
''' </summary>
<Table()> _
Public Class VTX廠商統計
    Private _工作類別 As String
    Private _發包方式 As Byte
    Private _數量 As Nullable(Of Integer)
    Private _金額 As Nullable(Of Decimal)
    Public Sub New()
    End Sub

    ''' <summary>
    ''' The property 廠商代號 reads and writes the field _工作類別, and the Storage setting points LINQ to
    ''' SQL at that same field. A rename must keep the field and the Storage value in step.
    ''' </summary>
    <ColumnAttribute(Storage:="_工作類別", DbType:="VarChar(8)")> _
    Public Property 廠商代號() As String
        Get
            Return Me._工作類別
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._工作類別, value) = False Then
                Me._工作類別 = value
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
End Class
End Namespace
