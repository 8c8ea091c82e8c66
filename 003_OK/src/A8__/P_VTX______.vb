' Holds one result row of process name, supplier code, dispatch byte, quantity, amount and rate,
' using LINQ to SQL column mappings. Each Storage setting lets LINQ to SQL write the private field
' directly when it builds an object from query results, so the setters run only for assignments
' made by application code. Every setter compares before it assigns and keeps no other state.
Option Explicit On
Option Strict On
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Namespace A8統計
''' <summary>
''' This class carries no Table attribute, so DataContext.GetTable cannot use it. Its Column
''' attributes only describe the shape of a result row.
''' </summary>
Public Class Lsp_VTX廠商統計結果
    Private _製程名稱 As String
    Private _廠商代號 As String
    Private _發包方式 As Byte
    Private _數量 As Nullable(Of Integer)
    Private _金額 As Nullable(Of Decimal)
    Private _匯率 As Decimal
    Public Sub New()
    End Sub

    <ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 製程名稱() As String
        Get
            Return Me._製程名稱
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side, so the first assignment on
            ' a new instance does not throw. The comparison is ordinal and case-sensitive.
            If String.Equals(Me._製程名稱, value) = False Then
                Me._製程名稱 = value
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
            ' Nullable Equals treats two empty values as equal, so Nothing over Nothing changes
            ' nothing, while Nothing against 0 counts as a difference.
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

    <ColumnAttribute(Storage:="_匯率", DbType:="Decimal(0,0) NOT NULL")> _
    Public Property 匯率() As Decimal
        Get
            Return Me._匯率
        End Get
        Set(ByVal value As Decimal)
            If Not (Me._匯率 = value) Then
                Me._匯率 = value
            End If
        End Set
    End Property
End Class
End Namespace
