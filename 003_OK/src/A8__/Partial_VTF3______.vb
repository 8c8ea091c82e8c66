' Maps rows of dbo.VTF3工務業績統計 to objects keyed by a text period and an integer person code, plus a
' name string, a count and amounts. LINQ to SQL fills the private fields directly through Storage.
' The setters compare and assign for code that changes values. Its columns follow VTF1 and VTF2
' except for the added name and the integer type of 特費成本.
Option Explicit On
Option Strict On
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace A8統計
<Table(Name:="dbo.VTF3工務業績統計")> _
Public Class VTF3工務業績統計
    Private _年月 As String
    Private _工務 As Integer
    Private _工單數 As Nullable(Of Integer)
    Private _未稅金額 As Nullable(Of Decimal)
    Private _未稅成本 As Nullable(Of Decimal)
    Private _特費成本 As Nullable(Of Integer)
    Private _工務姓名 As String
    Public Sub New()
    End Sub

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

    ''' <summary>
    ''' This is the integer key column, non-null, so a new instance reports 0.
    ''' </summary>
    <ColumnAttribute(Storage:="_工務", DbType:="Int NOT NULL")> _
    Public Property 工務() As Integer
        Get
            Return Me._工務
        End Get
        Set(ByVal value As Integer)
            If Not (Me._工務 = value) Then
                Me._工務 = value
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_工單數", DbType:="Int")> _
    Public Property 工單數() As Nullable(Of Integer)
        Get
            Return Me._工單數
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If Not Me._工單數.Equals(value) Then
                Me._工單數 = value
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_未稅金額", DbType:="Money")> _
    Public Property 未稅金額() As Nullable(Of Decimal)
        Get
            Return Me._未稅金額
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If Not Me._未稅金額.Equals(value) Then
                Me._未稅金額 = value
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_未稅成本", DbType:="Money")> _
    Public Property 未稅成本() As Nullable(Of Decimal)
        Get
            Return Me._未稅成本
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If Not Me._未稅成本.Equals(value) Then
                Me._未稅成本 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Here 特費成本 is a nullable Int, while VTF1 and VTF2 map it as Decimal(25,6) NOT NULL. Code
    ''' combining the three must convert the type and treat Nothing explicitly, and this column
    ''' holds whole numbers only.
    ''' </summary>
    <ColumnAttribute(Storage:="_特費成本", DbType:="Int")> _
    Public Property 特費成本() As Nullable(Of Integer)
        Get
            Return Me._特費成本
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If Not Me._特費成本.Equals(value) Then
                Me._特費成本 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The name string is limited to 12 characters and may be NULL, so display code should allow
    ''' Nothing.
    ''' </summary>
    <ColumnAttribute(Storage:="_工務姓名", DbType:="NVarChar(12)")> _
    Public Property 工務姓名() As String
        Get
            Return Me._工務姓名
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._工務姓名, value) = False Then
                Me._工務姓名 = value
            End If
        End Set
    End Property

End Class
End Namespace
