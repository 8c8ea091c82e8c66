' Maps rows of dbo.VTF2組別業績統計 to objects keyed by a text period and a single-character group, with
' a count and three amounts. LINQ to SQL writes the fields directly through each Storage setting
' when reading. The compare-then-assign setters apply only to application assignments. Apart from
' the key, the columns and their types match VTF1業務業績統計, so figures from both can be handled
' alike.
Option Explicit On
Option Strict On
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace A8統計
<Table(Name:="dbo.VTF2組別業績統計")> _
Public Class VTF2組別業績統計
    Private _年月 As String
    Private _組別 As Char
    Private _工單數 As Nullable(Of Integer)
    Private _未稅金額 As Nullable(Of Decimal)
    Private _未稅成本 As Nullable(Of Decimal)
    Private _特費成本 As Decimal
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
    ''' NChar(1) maps to a VB Char, so exactly one character is stored. On a new instance the field
    ''' holds Chr(0) until assigned, which differs from a space or an empty string.
    ''' </summary>
    <ColumnAttribute(Storage:="_組別", DbType:="NChar(1) NOT NULL")> _
    Public Property 組別() As Char
        Get
            Return Me._組別
        End Get
        Set(ByVal value As Char)
            If Not (Me._組別 = value) Then
                Me._組別 = value
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_工單數", DbType:="Int")> _
    Public Property 工單數() As Nullable(Of Integer)
        Get
            Return Me._工單數
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' An empty Nullable equals another empty one, so clearing an already empty count is a
            ' no-op.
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
    ''' This has the same six-decimal NOT NULL mapping as in VTF1. For example, 2.5 and 2.500000
    ''' compare equal here, so the setter skips the assignment.
    ''' </summary>
    <ColumnAttribute(Storage:="_特費成本", DbType:="Decimal(25,6) NOT NULL")> _
    Public Property 特費成本() As Decimal
        Get
            Return Me._特費成本
        End Get
        Set(ByVal value As Decimal)
            If Not (Me._特費成本 = value) Then
                Me._特費成本 = value
            End If
        End Set
    End Property
End Class
End Namespace
