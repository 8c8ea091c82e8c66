' Maps two tables to objects for LINQ to SQL. XL2貨運公司 rows have an identity key, an integer order,
' two flags and three required text columns. LSX12送貨 rows are keyed by a caller-supplied
' eight-character code, with tax columns and optional text columns. Both classes follow one
' pattern: each setter compares the new value with its field and, only on a difference, raises
' PropertyChanging, writes the field, then raises PropertyChanged. A DataContext relies on the
' changing event to capture original values, so code that writes a field directly bypasses change
' tracking and that edit is not submitted.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace DC21

<Table(Name:="dbo.XL2貨運公司")> _
Public Class XL2貨運公司
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' Shared across all instances, so every PropertyChanging event carries this same empty
    ''' property name. No arguments are allocated per set, and listeners learn only that some
    ''' property is changing.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _序 As Integer

    Private _順序 As Integer

    Private _停用 As Boolean

    Private _貨運公司 As String

    Private _查貨網址 As String

    Private _廠商代號 As String

    Private _自動貨號 As Boolean

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Database-generated identity and primary key, and AutoSync.OnInsert reads the new value back
    ''' into _序 after insert. On a new object it stays 0 until changes are submitted.
    ''' </summary>
    <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            ' Raising nothing when the value is unchanged keeps an identical assignment from
            ' notifying listeners or the change tracker.
            If ((Me._序 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NOT NULL is met by the Integer type itself, since an unset value is 0, not Nothing.
    ''' </summary>
    <Column(Storage:="_順序", DbType:="Int NOT NULL")> _
    Public Property 順序() As Integer
        Get
            Return Me._順序
        End Get
        Set(ByVal value As Integer)
            If ((Me._順序 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A new object holds False here, the Boolean default, so it is inserted with this flag off
    ''' unless set; the same holds for 自動貨號.
    ''' </summary>
    <Column(Storage:="_停用", DbType:="Bit NOT NULL")> _
    Public Property 停用() As Boolean
        Get
            Return Me._停用
        End Get
        Set(ByVal value As Boolean)
            If ((Me._停用 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._停用 = value
                Me.SendPropertyChanged("停用")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=False declares the column non-nullable, but the setter accepts Nothing. A new
    ''' object starts with Nothing, so callers must assign this, 查貨網址 and 廠商代號 before inserting.
    ''' </summary>
    <Column(Storage:="_貨運公司", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)> _
    Public Property 貨運公司() As String
        Get
            Return Me._貨運公司
        End Get
        Set(ByVal value As String)
            ' String.Equals compares ordinally and case-sensitively, so a change in letter case
            ' alone counts as a change, and Nothing differs from an empty string.
            If (String.Equals(Me._貨運公司, value) = False) Then
                Me.SendPropertyChanging()
                Me._貨運公司 = value
                Me.SendPropertyChanged("貨運公司")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Up to 300 characters; like every text column here, the length is declared only in the
    ''' mapping and the setter does not enforce it.
    ''' </summary>
    <Column(Storage:="_查貨網址", DbType:="NVarChar(300) NOT NULL", CanBeNull:=False)> _
    Public Property 查貨網址() As String
        Get
            Return Me._查貨網址
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._查貨網址, value) = False) Then
                Me.SendPropertyChanging()
                Me._查貨網址 = value
                Me.SendPropertyChanged("查貨網址")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar holds non-Unicode text of at most 8 characters, unlike the NVarChar columns beside
    ''' it.
    ''' </summary>
    <Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property

    <Column(Storage:="_自動貨號", DbType:="Bit NOT NULL")> _
    Public Property 自動貨號() As Boolean
        Get
            Return Me._自動貨號
        End Get
        Set(ByVal value As Boolean)
            If ((Me._自動貨號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._自動貨號 = value
                Me.SendPropertyChanged("自動貨號")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raised before the field is written so that listeners, including a DataContext tracking this
    ''' object, can record the old value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, XL2貨運公司.emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        ' The null check avoids allocating arguments when nobody has subscribed.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Keyed by 客戶代號, which has no database-generated value, so every row's identity comes from the
''' caller.
''' </summary>
<Table(Name:="dbo.LSX12送貨")> _
Public Class LSX12送貨
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' A separate shared instance for this class, with the same empty-name behavior.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _客戶代號 As String

    Private _客戶簡稱 As String

    Private _客戶寶號 As String

    Private _發票抬頭 As String

    Private _統一編號 As String

    Private _負責人 As String

    Private _公司電話 As String

    Private _公司傳真 As String

    Private _營業稅別 As Byte

    Private _營業稅率 As Decimal

    Private _送貨方式 As Integer

    Private _客戶等級 As Byte

    Private _稱呼 As String

    Private _簡稱 As String

    Private _電話 As String

    Private _傳真 As String

    Private _接洽人 As String

    Private _郵遞區號 As String

    Private _縣市鄉鎮 As String

    Private _送貨地址 As String

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Primary key without IsDbGenerated, so the caller must supply it before insert, and LINQ to
    ''' SQL uses it to identify this row for updates and deletes. The VarChar(8) limit is not
    ''' checked by the setter.
    ''' </summary>
    <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            ' Because the key is compared with String.Equals, a change in letter case alone still
            ' raises both events.
            If (String.Equals(Me._客戶代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The only required text column besides the key, and a new object starts with Nothing here.
    ''' </summary>
    <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶簡稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._客戶簡稱 = value
                Me.SendPropertyChanged("客戶簡稱")
            End If
        End Set
    End Property

    <Column(Storage:="_客戶寶號", DbType:="NVarChar(40)")> _
    Public Property 客戶寶號() As String
        Get
            Return Me._客戶寶號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶寶號, value) = False) Then
                Me.SendPropertyChanging()
                Me._客戶寶號 = value
                Me.SendPropertyChanged("客戶寶號")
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
                Me.SendPropertyChanging()
                Me._發票抬頭 = value
                Me.SendPropertyChanged("發票抬頭")
            End If
        End Set
    End Property

    <Column(Storage:="_統一編號", DbType:="VarChar(20)")> _
    Public Property 統一編號() As String
        Get
            Return Me._統一編號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._統一編號, value) = False) Then
                Me.SendPropertyChanging()
                Me._統一編號 = value
                Me.SendPropertyChanged("統一編號")
            End If
        End Set
    End Property

    <Column(Storage:="_負責人", DbType:="NVarChar(8)")> _
    Public Property 負責人() As String
        Get
            Return Me._負責人
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._負責人, value) = False) Then
                Me.SendPropertyChanging()
                Me._負責人 = value
                Me.SendPropertyChanged("負責人")
            End If
        End Set
    End Property

    <Column(Storage:="_公司電話", DbType:="NVarChar(32)")> _
    Public Property 公司電話() As String
        Get
            Return Me._公司電話
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._公司電話, value) = False) Then
                Me.SendPropertyChanging()
                Me._公司電話 = value
                Me.SendPropertyChanged("公司電話")
            End If
        End Set
    End Property

    <Column(Storage:="_公司傳真", DbType:="NVarChar(32)")> _
    Public Property 公司傳真() As String
        Get
            Return Me._公司傳真
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._公司傳真, value) = False) Then
                Me.SendPropertyChanging()
                Me._公司傳真 = value
                Me.SendPropertyChanged("公司傳真")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte spans 0 to 255, the same range as TinyInt, so every value round-trips unchanged.
    ''' </summary>
    <Column(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")> _
    Public Property 營業稅別() As Byte
        Get
            Return Me._營業稅別
        End Get
        Set(ByVal value As Byte)
            If ((Me._營業稅別 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._營業稅別 = value
                Me.SendPropertyChanged("營業稅別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(5,2) holds at most three integer digits and two decimals, up to 999.99. Decimal
    ''' equality ignores scale, so setting 5.00 when 5 is stored raises no events. A value with more
    ''' decimals, such as 5.125, cannot be stored exactly in this column.
    ''' </summary>
    <Column(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")> _
    Public Property 營業稅率() As Decimal
        Get
            Return Me._營業稅率
        End Get
        Set(ByVal value As Decimal)
            If (Me._營業稅率 = value) = False Then
                Me.SendPropertyChanging()
                Me._營業稅率 = value
                Me.SendPropertyChanged("營業稅率")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Plain Integer with no range check, so a new object inserts 0 unless set.
    ''' </summary>
    <Column(Storage:="_送貨方式", DbType:="Int NOT NULL")> _
    Public Property 送貨方式() As Integer
        Get
            Return Me._送貨方式
        End Get
        Set(ByVal value As Integer)
            If ((Me._送貨方式 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._送貨方式 = value
                Me.SendPropertyChanged("送貨方式")
            End If
        End Set
    End Property

    <Column(Storage:="_客戶等級", DbType:="TinyInt NOT NULL")> _
    Public Property 客戶等級() As Byte
        Get
            Return Me._客戶等級
        End Get
        Set(ByVal value As Byte)
            If ((Me._客戶等級 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._客戶等級 = value
                Me.SendPropertyChanged("客戶等級")
            End If
        End Set
    End Property

    <Column(Storage:="_稱呼", DbType:="NVarChar(40)")> _
    Public Property 稱呼() As String
        Get
            Return Me._稱呼
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._稱呼, value) = False) Then
                Me.SendPropertyChanging()
                Me._稱呼 = value
                Me.SendPropertyChanged("稱呼")
            End If
        End Set
    End Property

    <Column(Storage:="_簡稱", DbType:="NVarChar(12)")> _
    Public Property 簡稱() As String
        Get
            Return Me._簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._簡稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._簡稱 = value
                Me.SendPropertyChanged("簡稱")
            End If
        End Set
    End Property

    <Column(Storage:="_電話", DbType:="NVarChar(32)")> _
    Public Property 電話() As String
        Get
            Return Me._電話
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._電話, value) = False) Then
                Me.SendPropertyChanging()
                Me._電話 = value
                Me.SendPropertyChanged("電話")
            End If
        End Set
    End Property

    <Column(Storage:="_傳真", DbType:="NVarChar(32)")> _
    Public Property 傳真() As String
        Get
            Return Me._傳真
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._傳真, value) = False) Then
                Me.SendPropertyChanging()
                Me._傳真 = value
                Me.SendPropertyChanged("傳真")
            End If
        End Set
    End Property

    <Column(Storage:="_接洽人", DbType:="NVarChar(14)")> _
    Public Property 接洽人() As String
        Get
            Return Me._接洽人
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._接洽人, value) = False) Then
                Me.SendPropertyChanging()
                Me._接洽人 = value
                Me.SendPropertyChanged("接洽人")
            End If
        End Set
    End Property

    <Column(Storage:="_郵遞區號", DbType:="VarChar(6)")> _
    Public Property 郵遞區號() As String
        Get
            Return Me._郵遞區號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._郵遞區號, value) = False) Then
                Me.SendPropertyChanging()
                Me._郵遞區號 = value
                Me.SendPropertyChanged("郵遞區號")
            End If
        End Set
    End Property

    <Column(Storage:="_縣市鄉鎮", DbType:="NVarChar(20)")> _
    Public Property 縣市鄉鎮() As String
        Get
            Return Me._縣市鄉鎮
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._縣市鄉鎮, value) = False) Then
                Me.SendPropertyChanging()
                Me._縣市鄉鎮 = value
                Me.SendPropertyChanged("縣市鄉鎮")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Optional like the other text columns from 稱呼 onward, so Nothing here is stored as NULL.
    ''' </summary>
    <Column(Storage:="_送貨地址", DbType:="NVarChar(60)")> _
    Public Property 送貨地址() As String
        Get
            Return Me._送貨地址
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._送貨地址, value) = False) Then
                Me.SendPropertyChanging()
                Me._送貨地址 = value
                Me.SendPropertyChanged("送貨地址")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Every setter in this class calls this with the shared empty-name arguments, never with a
    ''' property name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, LSX12送貨.emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' Each call builds new arguments carrying the name passed by the setter. That name
            ' matches the property's own name, so bindings can find it.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
