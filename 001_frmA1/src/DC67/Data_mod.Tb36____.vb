' Maps rows of East.Tb36機台日期 for LINQ to SQL with plain properties whose setters store a value
' only when it differs and raise no events. No column is marked IsPrimaryKey, so LINQ to SQL
' treats these objects as read-only: they can be queried, but inserts, updates and deletes through
' this type fail. 日期SS builds display text from 日期S and 星期N.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports Vic

Namespace DC67
<Table(Name:="East.Tb36機台日期")> _
Public Class Tb36機台日期

    Public Sub New()

    End Sub

    Private _年度S As String
    <Column(Storage:="_年度S", DbType:="VarChar(8)")> _
    Public Property 年度S() As String
        Get
            Return Me._年度S
        End Get
        Set(ByVal value As String)
            ' With no change events here, the comparison only skips a redundant assignment; the
            ' stored result is the same either way.
            If String.Equals(Me._年度S, value) = False Then
                Me._年度S = value
            End If
        End Set
    End Property
    Private _月份S As String
    <Column(Storage:="_月份S", DbType:="VarChar(10)")> _
    Public Property 月份S() As String
        Get
            Return Me._月份S
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._月份S, value) = False Then
                Me._月份S = value
            End If
        End Set
    End Property
    Private _日期S As String
    <Column(Storage:="_日期S", DbType:="Char(10)")> _
    Public Property 日期S() As String
        Get
            Return Me._日期S
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._日期S, value) = False Then
                Me._日期S = value
            End If
        End Set
    End Property
    Private _星期N As Nullable(Of Integer)
    <Column(Storage:="_星期N", DbType:="Int")> _
    Public Property 星期N() As Nullable(Of Integer)
        Get
            Return Me._星期N
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If Me._星期N.Equals(value) = False Then
                Me._星期N = value
            End If
        End Set
    End Property

    Private _廠商簡稱 As String
    <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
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
    ''' <summary>
    ''' Unlike the Int NOT NULL column of the same name in Tb31完工明細, these numeric columns are
    ''' nullable, so NULL arrives as Nothing and callers must test HasValue before reading Value.
    ''' </summary>
    Private _完工數量 As Nullable(Of Integer)
    <Column(Storage:="_完工數量", DbType:="Int")> _
    Public Property 完工數量() As Nullable(Of Integer)
        Get
            Return Me._完工數量
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If Me._完工數量.Equals(value) = False Then
                Me._完工數量 = value
            End If
        End Set
    End Property

    Private _完工金額 As Nullable(Of Decimal)
    <Column(Storage:="_完工金額", DbType:="Money")> _
    Public Property 完工金額() As Nullable(Of Decimal)
        Get
            Return Me._完工金額
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If Me._完工金額.Equals(value) = False Then
                Me._完工金額 = value
            End If
        End Set
    End Property

    Private _印刷版數 As Nullable(Of Integer)
    <Column(Storage:="_印刷版數", DbType:="Int")> _
    Public Property 印刷版數() As Nullable(Of Integer)
        Get
            Return Me._印刷版數
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If Me._印刷版數.Equals(value) = False Then
                Me._印刷版數 = value
            End If
        End Set
    End Property
    Private _分鐘數 As Nullable(Of Integer)
    <Column(Storage:="_分鐘數", DbType:="Int")> _
    Public Property 分鐘數() As Nullable(Of Integer)
        Get
            Return Me._分鐘數
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If Me._分鐘數.Equals(value) = False Then
                Me._分鐘數 = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Unmapped display property: 星期N selects a parenthesised suffix that is appended to 日期S.
    ''' </summary>
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 日期SS() As String
        Get
            ' With 0 passed as the fallback for a missing 星期N, every value outside 1 to 6 falls to
            ' Case Else. For example, 星期N = 3 appends (三), while 0 or 7 appends (日).
            Select Case Vic.VFunction.IsNull(Me._星期N, 0)
                Case 1
                    Return Me._日期S & "(一)"
                Case 2
                    Return Me._日期S & "(二)"
                Case 3
                    Return Me._日期S & "(三)"
                Case 4
                    Return Me._日期S & "(四)"
                Case 5
                    Return Me._日期S & "(五)"
                Case 6
                    Return Me._日期S & "(六)"
                Case Else
                    ' If 日期S is Nothing, & treats it as an empty string, so the result is just the
                    ' suffix.
                    Return Me._日期S & "(日)"
            End Select
        End Get
    End Property
End Class
End Namespace
