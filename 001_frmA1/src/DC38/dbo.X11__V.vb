' Maps rows of dbo.X11客戶V to plain objects for LINQ to SQL queries. Unlike F31發票期別V in this
' namespace, the class implements no change-notification interface, and its setters only compare
' and store. No column is marked IsPrimaryKey, so a DataContext can read these objects but cannot
' insert, update or delete them through SubmitChanges.
Imports System.Data.Linq.Mapping


Namespace DC38

<Table(Name:="dbo.X11客戶V")> _
Public Class X11客戶V

    Private _客戶代號 As String

    Private _客戶簡稱 As String

    Private _客戶寶號 As String

    Private _客戶分類 As String

    Private _營業稅別 As Byte

    Private _統一編號 As String

    Private _帳款幣別 As Byte

    Private _營業稅率 As Decimal

    Private _暫停交易 As System.Nullable(Of Date)

    Private _發票抬頭 As String
    ''' <summary>
    ''' NOT NULL and CanBeNull False, with at most 8 characters, so every row read carries a value
    ''' here.
    ''' </summary>
    <Column(Storage:="_客戶代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶代號, value) = False) Then

                Me._客戶代號 = value

            End If
        End Set
    End Property

    <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶簡稱, value) = False) Then

                Me._客戶簡稱 = value

            End If
        End Set
    End Property

    ''' <summary>
    ''' Although typed as String, this column allows NULL, so a read row may hold Nothing here and
    ''' callers must allow for it.
    ''' </summary>
    <Column(Storage:="_客戶寶號", DbType:="NVarChar(40)")> _
    Public Property 客戶寶號() As String
        Get
            Return Me._客戶寶號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶寶號, value) = False) Then

                Me._客戶寶號 = value

            End If
        End Set
    End Property

    <Column(Storage:="_客戶分類", DbType:="NVarChar(8)")> _
    Public Property 客戶分類() As String
        Get
            Return Me._客戶分類
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶分類, value) = False) Then

                Me._客戶分類 = value

            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt maps to Byte, giving a range of 0 to 255.
    ''' </summary>
    <Column(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")> _
    Public Property 營業稅別() As Byte
        Get
            Return Me._營業稅別
        End Get
        Set(ByVal value As Byte)
            If ((Me._營業稅別 = value) _
                        = False) Then

                Me._營業稅別 = value

            End If
        End Set
    End Property

    <Column(Storage:="_統一編號", DbType:="NVarChar(20)")> _
    Public Property 統一編號() As String
        Get
            Return Me._統一編號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._統一編號, value) = False) Then

                Me._統一編號 = value

            End If
        End Set
    End Property

    <Column(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL")> _
    Public Property 帳款幣別() As Byte
        Get
            Return Me._帳款幣別
        End Get
        Set(ByVal value As Byte)
            If ((Me._帳款幣別 = value) _
                        = False) Then

                Me._帳款幣別 = value

            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(5,2) allows two decimal places, with 999.99 as the largest value.
    ''' </summary>
    <Column(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")> _
    Public Property 營業稅率() As Decimal
        Get
            Return Me._營業稅率
        End Get
        Set(ByVal value As Decimal)
            If ((Me._營業稅率 = value) _
                        = False) Then

                Me._營業稅率 = value

            End If
        End Set
    End Property

    ''' <summary>
    ''' Holds Nothing when the column is NULL. Nullable.Equals treats two Nothing values as equal,
    ''' and a date versus Nothing as different.
    ''' </summary>
    <Column(Storage:="_暫停交易", DbType:="Date")> _
    Public Property 暫停交易() As System.Nullable(Of Date)
        Get
            Return Me._暫停交易
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._暫停交易.Equals(value) = False) Then

                Me._暫停交易 = value

            End If
        End Set
    End Property

    <Column(Storage:="_發票抬頭", DbType:="NVarChar(40)")> _
    Public Property 發票抬頭() As String
        Get
            Return Me._發票抬頭
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._發票抬頭, value) = False) Then

                Me._發票抬頭 = value

            End If
        End Set
    End Property

End Class

End Namespace
