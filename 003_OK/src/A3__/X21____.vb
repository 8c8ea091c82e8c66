' Maps the dbo.X21廠商資料 table for LINQ to SQL as one flat record keyed by 廠商代號. It holds names,
' cheque and invoice titles, tax and billing codes, contact details, notes, a pause date and a
' binary image. There are no associations, and the constructor sets nothing. A new instance starts
' with Nothing strings, zero bytes and decimal, and a Nothing date and image. Every setter
' compares the stored and new value with a test suited to its type. Only when they differ does it
' raise PropertyChanging, write the field and raise PropertyChanged with the property name.
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace A3訂單
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X21廠商資料")> _
Public Class X21廠商資料
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Shared by all instances; the empty name means a changing handler cannot tell which column is
    ''' about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _廠商代號 As String

    Private _廠商簡稱 As String

    Private _廠商寶號 As String

    Private _廠商分類 As String

    Private _支票抬頭 As String

    Private _發票抬頭 As String

    Private _統一編號 As String

    Private _負責人 As String

    Private _電話 As String

    Private _傳真 As String

    Private _接洽人員 As String

    Private _郵遞區號 As String

    Private _縣市鄉鎮 As String

    Private _公司地址 As String

    Private _公司網址 As String

    Private _電子信箱 As String

    Private _備註 As String

    ''' <summary>
    ''' The four Byte fields map TinyInt NOT NULL columns, so each holds 0 to 255 and starts at 0
    ''' rather than Nothing.
    ''' </summary>
    Private _營業稅別 As Byte

    Private _營業稅率 As Decimal

    Private _帳款幣別 As Byte

    Private _結帳日 As Byte

    Private _發包方式 As Byte

    ''' <summary>
    ''' _暫停交易 is the only nullable value-type field here; every other value field always holds a
    ''' number.
    ''' </summary>
    Private _暫停交易 As Nullable(Of Date)

    ''' <summary>
    ''' System.Data.Linq.Binary is immutable, so changing the image means assigning a new Binary
    ''' instead of editing bytes in place.
    ''' </summary>
    Private _標示圖 As System.Data.Linq.Binary

    Private _採購備註 As String

    Private _廠商表尾 As String

    ''' <summary>
    ''' With no EntityRef or EntitySet fields, the class needs no association wiring, so nothing is
    ''' initialized here.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Primary key in a non-Unicode VarChar column; the setter does not check the 8-character
    ''' limit, so a longer code is accepted here and only the database can reject it when changes
    ''' are submitted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set
            ' String.Equals is ordinal and case-sensitive, and Nothing differs from an empty
            ' string, so changing "a1" to "A1" or Nothing to "" raises both events.
            If (String.Equals(Me._廠商代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull False marks the short name as required and the column allows 12 characters, yet
    ''' the setter itself accepts Nothing or any length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set
            If (String.Equals(Me._廠商簡稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._廠商簡稱 = value
                Me.SendPropertyChanged("廠商簡稱")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商寶號", DbType:="NVarChar(40)")> _
    Public Property 廠商寶號() As String
        Get
            Return Me._廠商寶號
        End Get
        Set
            If (String.Equals(Me._廠商寶號, value) = False) Then
                Me.SendPropertyChanging()
                Me._廠商寶號 = value
                Me.SendPropertyChanged("廠商寶號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商分類", DbType:="NVarChar(200)")> _
    Public Property 廠商分類() As String
        Get
            Return Me._廠商分類
        End Get
        Set
            If (String.Equals(Me._廠商分類, value) = False) Then
                Me.SendPropertyChanging()
                Me._廠商分類 = value
                Me.SendPropertyChanged("廠商分類")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_支票抬頭", DbType:="NVarChar(40)")> _
    Public Property 支票抬頭() As String
        Get
            Return Me._支票抬頭
        End Get
        Set
            If (String.Equals(Me._支票抬頭, value) = False) Then
                Me.SendPropertyChanging()
                Me._支票抬頭 = value
                Me.SendPropertyChanged("支票抬頭")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票抬頭", DbType:="NVarChar(40)")> _
    Public Property 發票抬頭() As String
        Get
            Return Me._發票抬頭
        End Get
        Set
            If (String.Equals(Me._發票抬頭, value) = False) Then
                Me.SendPropertyChanging()
                Me._發票抬頭 = value
                Me.SendPropertyChanged("發票抬頭")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_統一編號", DbType:="VarChar(20)")> _
    Public Property 統一編號() As String
        Get
            Return Me._統一編號
        End Get
        Set
            If (String.Equals(Me._統一編號, value) = False) Then
                Me.SendPropertyChanging()
                Me._統一編號 = value
                Me.SendPropertyChanged("統一編號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_負責人", DbType:="NVarChar(8)")> _
    Public Property 負責人() As String
        Get
            Return Me._負責人
        End Get
        Set
            If (String.Equals(Me._負責人, value) = False) Then
                Me.SendPropertyChanging()
                Me._負責人 = value
                Me.SendPropertyChanged("負責人")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電話", DbType:="NVarChar(32)")> _
    Public Property 電話() As String
        Get
            Return Me._電話
        End Get
        Set
            If (String.Equals(Me._電話, value) = False) Then
                Me.SendPropertyChanging()
                Me._電話 = value
                Me.SendPropertyChanged("電話")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳真", DbType:="NVarChar(32)")> _
    Public Property 傳真() As String
        Get
            Return Me._傳真
        End Get
        Set
            If (String.Equals(Me._傳真, value) = False) Then
                Me.SendPropertyChanging()
                Me._傳真 = value
                Me.SendPropertyChanged("傳真")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(MAX) carries no fixed length, so 接洽人員, 備註, 採購備註 and 廠商表尾 can hold long multi-line
    ''' text.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_接洽人員", DbType:="NVarChar(MAX)")> _
    Public Property 接洽人員() As String
        Get
            Return Me._接洽人員
        End Get
        Set
            If (String.Equals(Me._接洽人員, value) = False) Then
                Me.SendPropertyChanging()
                Me._接洽人員 = value
                Me.SendPropertyChanged("接洽人員")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_郵遞區號", DbType:="VarChar(6)")> _
    Public Property 郵遞區號() As String
        Get
            Return Me._郵遞區號
        End Get
        Set
            If (String.Equals(Me._郵遞區號, value) = False) Then
                Me.SendPropertyChanging()
                Me._郵遞區號 = value
                Me.SendPropertyChanged("郵遞區號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_縣市鄉鎮", DbType:="NVarChar(20)")> _
    Public Property 縣市鄉鎮() As String
        Get
            Return Me._縣市鄉鎮
        End Get
        Set
            If (String.Equals(Me._縣市鄉鎮, value) = False) Then
                Me.SendPropertyChanging()
                Me._縣市鄉鎮 = value
                Me.SendPropertyChanged("縣市鄉鎮")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公司地址", DbType:="NVarChar(60)")> _
    Public Property 公司地址() As String
        Get
            Return Me._公司地址
        End Get
        Set
            If (String.Equals(Me._公司地址, value) = False) Then
                Me.SendPropertyChanging()
                Me._公司地址 = value
                Me.SendPropertyChanged("公司地址")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公司網址", DbType:="NVarChar(60)")> _
    Public Property 公司網址() As String
        Get
            Return Me._公司網址
        End Get
        Set
            If (String.Equals(Me._公司網址, value) = False) Then
                Me.SendPropertyChanging()
                Me._公司網址 = value
                Me.SendPropertyChanged("公司網址")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電子信箱", DbType:="NVarChar(60)")> _
    Public Property 電子信箱() As String
        Get
            Return Me._電子信箱
        End Get
        Set
            If (String.Equals(Me._電子信箱, value) = False) Then
                Me.SendPropertyChanging()
                Me._電子信箱 = value
                Me.SendPropertyChanged("電子信箱")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(MAX)")> _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set
            If (String.Equals(Me._備註, value) = False) Then
                Me.SendPropertyChanging()
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")> _
    Public Property 營業稅別() As Byte
        Get
            Return Me._營業稅別
        End Get
        Set
            ' Value-type columns compare with =, so assigning the same byte again raises no
            ' events.
            If ((Me._營業稅別 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._營業稅別 = value
                Me.SendPropertyChanged("營業稅別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(5,2) holds values up to 999.99 with two decimal places. Decimal equality ignores
    ''' trailing zeros, so setting 5.00 over 5.0 raises no events. A value such as 5.125 is accepted
    ''' here, but the column keeps only two decimal places.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")> _
    Public Property 營業稅率() As Decimal
        Get
            Return Me._營業稅率
        End Get
        Set
            If ((Me._營業稅率 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._營業稅率 = value
                Me.SendPropertyChanged("營業稅率")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL")> _
    Public Property 帳款幣別() As Byte
        Get
            Return Me._帳款幣別
        End Get
        Set
            If ((Me._帳款幣別 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._帳款幣別 = value
                Me.SendPropertyChanged("帳款幣別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stored as a byte, so any value from 0 to 255 is accepted; the setter checks no day-of-month
    ''' range.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結帳日", DbType:="TinyInt NOT NULL")> _
    Public Property 結帳日() As Byte
        Get
            Return Me._結帳日
        End Get
        Set
            If ((Me._結帳日 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._結帳日 = value
                Me.SendPropertyChanged("結帳日")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發包方式", DbType:="TinyInt NOT NULL")> _
    Public Property 發包方式() As Byte
        Get
            Return Me._發包方式
        End Get
        Set
            If ((Me._發包方式 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._發包方式 = value
                Me.SendPropertyChanged("發包方式")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Date column keeps only the calendar day, so the time of day on the assigned value is
    ''' dropped on storage; Nothing is a state distinct from every day.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_暫停交易", DbType:="Date")> _
    Public Property 暫停交易() As Nullable(Of Date)
        Get
            Return Me._暫停交易
        End Get
        Set
            ' Object.Equals on the nullable value: Nothing equals Nothing, and two values are
            ' equal only with the same date and time.
            If (Object.Equals(Me._暫停交易, value) = False) Then
                Me.SendPropertyChanging()
                Me._暫停交易 = value
                Me.SendPropertyChanged("暫停交易")
            End If
        End Set
    End Property

    ''' <summary>
    ''' UpdateCheck.Never leaves the image out of the optimistic concurrency check, so another
    ''' user's change to this column does not cause a conflict on update.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_標示圖", DbType:="VarBinary(MAX)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property 標示圖() As System.Data.Linq.Binary
        Get
            Return Me._標示圖
        End Get
        Set
            ' Binary's Equals compares byte contents, so a new Binary holding the same bytes
            ' raises no events, while Nothing against an empty Binary counts as a change.
            If (Object.Equals(Me._標示圖, value) = False) Then
                Me.SendPropertyChanging()
                Me._標示圖 = value
                Me.SendPropertyChanged("標示圖")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購備註", DbType:="NVarChar(MAX)")> _
    Public Property 採購備註() As String
        Get
            Return Me._採購備註
        End Get
        Set
            If (String.Equals(Me._採購備註, value) = False) Then
                Me.SendPropertyChanging()
                Me._採購備註 = value
                Me.SendPropertyChanged("採購備註")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商表尾", DbType:="NVarChar(MAX)")> _
    Public Property 廠商表尾() As String
        Get
            Return Me._廠商表尾
        End Get
        Set
            If (String.Equals(Me._廠商表尾, value) = False) Then
                Me.SendPropertyChanging()
                Me._廠商表尾 = value
                Me.SendPropertyChanged("廠商表尾")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Exposed through the two interfaces so a LINQ to SQL context and data-bound controls can
    ''' subscribe.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Fires only when a handler is attached; a subscribed change tracker sees the row before the
    ''' field is overwritten.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Creates a new argument object per call carrying the property name, so a bound form can
    ''' refresh only the column that changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

End Class

End Namespace
