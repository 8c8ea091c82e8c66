' Carries rows of dbo.VTB製程統計 into LINQ to SQL objects. Each row holds one process's month,
' outsourcing code, currency, amount and rate. As in the other statistics classes, each
' ColumnAttribute names a private field as Storage, so loading bypasses the setters. With no
' primary key and no change events, the type is for queries only.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace A8統計

''' <summary>
''' The schema and name must match the database object exactly, or queries fail when they run.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VTB製程統計")> _
Public Class VTB製程統計

    Private _製程名稱 As String

    ''' <summary>
    ''' This month column is VarChar(4), not the Char(4) used in the VTC classes. Its values come
    ''' back without space padding, so they can differ from those columns in a direct string
    ''' comparison.
    ''' </summary>
    Private _年月 As String

    Private _發包方式 As Byte

    ''' <summary>
    ''' A nullable currency code: Nothing means NULL, and a present value fits in 0 to 255.
    ''' </summary>
    Private _帳款幣別 As System.Nullable(Of Byte)

    Private _金額 As System.Nullable(Of Decimal)

    ''' <summary>
    ''' Decimal(5,2) allows at most 999.99 with two decimals. Nullable arithmetic in VB gives
    ''' Nothing when this is Nothing.
    ''' </summary>
    Private _匯率 As System.Nullable(Of Decimal)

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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月", DbType:="VarChar(4)")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt")> _
    Public Property 帳款幣別() As System.Nullable(Of Byte)
        Get
            Return Me._帳款幣別
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If (Me._帳款幣別.Equals(value) = False) Then
                Me._帳款幣別 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money")> _
    Public Property 金額() As System.Nullable(Of Decimal)
        Get
            Return Me._金額
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Nullable Equals treats two Nothing values as equal, so only a real change, including
            ' clearing a value, is written.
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
