' Maps two shipment tables to LINQ to SQL entity classes: a shipment header keyed by 出貨單號, and
' detail rows that point back to a header through the same key. Every mapped property setter
' follows one pattern. It compares the new value with the stored one, and only on a real change
' raises PropertyChanging, writes the backing field, then raises PropertyChanged with the property
' name. This lets a DataContext track edits without keeping a copy of each row. The header adds
' read-only properties for binding and printing, rebuilt from its fields on each read. The detail
' keeps its foreign key and its EntityRef to the header in step, so the key can be changed
' directly only while no header is loaded or assigned.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.Data.Linq
Namespace DC63
'''<summary>
'''東莞出貨單號
'''</summary>
<Table(Name:="East.D41出貨單號V")> _
Public Class D41出貨單號V
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged


#Region "Private Members"

    ''' <summary>
    ''' Primary key of the header row and the join key that detail rows copy into their own 出貨單號;
    ''' Code128 also encodes it.
    ''' </summary>
    Private _出貨單號 As Integer

    Private _出貨單號X As String

    Private _出貨帳務 As Byte

    Private _出貨日期 As Date

    Private _單據類別 As Byte

    Private _客戶代號 As String

    Private _客戶簡稱 As String

    ''' <summary>
    ''' The only nullable value-type field in the header, because its column allows NULL, so its
    ''' setter compares with Nullable.Equals instead of the = test used elsewhere.
    ''' </summary>
    Private _訂單分帳 As Integer?

    Private _廠商代號 As String

    Private _廠商簡稱 As String

    Private _服務業務 As Integer

    Private _單據備註 As String

    Private _出貨標籤 As String

    Private _出貨標籤S As String

    Private _出貨簡稱 As String

    Private _收件人 As String

    Private _接洽人 As String

    Private _電話 As String

    Private _傳真 As String

    Private _送貨方式 As String

    Private _郵遞區號 As String

    Private _地址 As String

    Private _印出 As Boolean

    Private _已出 As Boolean

    Private _簽回 As Boolean

    Private _公斤 As Decimal

    Private _筆數 As Integer

    Private _簡稱合 As String

#End Region

    ''' <summary>
    ''' As the primary key this value gives the row its identity inside a DataContext, so keep it
    ''' fixed once the entity is attached and tracked.
    ''' </summary>
    <Column(Storage:="_出貨單號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property 出貨單號() As Integer
        Get
            Return Me._出貨單號
        End Get
        Set(ByVal value As Integer)
            ' Equal values skip both events, so assigning the current value again does not mark
            ' the row as modified; setting 5 when the field already holds 5 raises nothing.
            If ((Me._出貨單號 = value) _
                        = False) Then
                ' Changing is raised before the field is written so a tracking DataContext can
                ' record the original values first; writing first would let the new value be
                ' captured as the original.
                Me.SendPropertyChanging()
                Me._出貨單號 = value
                Me.SendPropertyChanged("出貨單號")
            End If
        End Set
    End Property

    <Column(Storage:="_出貨單號X", DbType:="NChar(10)")> _
    Public Property 出貨單號X() As String
        Get
            Return Me._出貨單號X
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side: Nothing against Nothing
            ' counts as equal and raises nothing, while Nothing against "" counts as a change. The
            ' test is ordinal and case-sensitive, so changing "a" to "A" raises both events.
            If (String.Equals(Me._出貨單號X, value) = False) Then
                Me.SendPropertyChanging()
                Me._出貨單號X = value
                Me.SendPropertyChanged("出貨單號X")
            End If
        End Set
    End Property

    <Column(Storage:="_出貨帳務", DbType:="TinyInt NOT NULL")> _
 Public Property 出貨帳務() As Byte
        Get
            Return Me._出貨帳務
        End Get
        Set(ByVal value As Byte)
            If ((Me._出貨帳務 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._出貨帳務 = value
                Me.SendPropertyChanged("出貨帳務")
            End If
        End Set
    End Property

    <Column(Storage:="_出貨日期", DbType:="Date NOT NULL")> _
    Public Property 出貨日期() As System.DateTime
        Get
            Return Me._出貨日期
        End Get
        Set(ByVal value As Date)
            ' The Date comparison includes the time of day, so two values on the same day with
            ' different times count as a change even though the Date column stores only the day.
            If ((Me._出貨日期 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._出貨日期 = value
                Me.SendPropertyChanged("出貨日期")
            End If
        End Set
    End Property

    <Column(Storage:="_單據類別", DbType:="TinyInt NOT NULL")> _
  Public Property 單據類別() As Byte
        Get
            Return Me._單據類別
        End Get
        Set(ByVal value As Byte)
            If ((Me._單據類別 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._單據類別 = value
                Me.SendPropertyChanged("單據類別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NOT NULL together with CanBeNull False means this must hold a string before the row is
    ''' submitted, because the database rejects NULL here.
    ''' </summary>
    <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12)")> _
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

    ''' <summary>
    ''' The Int column is nullable, so Nothing is stored as NULL rather than as zero.
    ''' </summary>
    <Column(Storage:="_訂單分帳", DbType:="Int")> _
    Public Property 訂單分帳() As Integer?
        Get
            Return Me._訂單分帳
        End Get
        Set(ByVal value As Integer?)
            ' Nullable.Equals treats two Nothing values as equal and raises no events, while a
            ' change from Nothing to 3 or from 3 to Nothing counts as a change.
            If Not Me._訂單分帳.Equals(value) Then
                Me.SendPropertyChanging()
                Me._訂單分帳 = value
                Me.SendPropertyChanged("訂單分帳")
            End If
        End Set
    End Property

    <Column(Storage:="_廠商代號", DbType:="VarChar(8)")> _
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

    <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> _
 Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商簡稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._廠商簡稱 = value
                Me.SendPropertyChanged("廠商簡稱")
            End If
        End Set
    End Property

    <Column(Storage:="_服務業務", DbType:="Int NOT NULL")> _
 Public Property 服務業務() As Integer
        Get
            Return Me._服務業務
        End Get
        Set(ByVal value As Integer)
            If ((Me._服務業務 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._服務業務 = value
                Me.SendPropertyChanged("服務業務")
            End If
        End Set
    End Property

    <Column(Storage:="_單據備註", DbType:="NVarChar(50)")> _
    Public Property 單據備註() As String
        Get
            Return Me._單據備註
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._單據備註, value) = False) Then
                Me.SendPropertyChanging()
                Me._單據備註 = value
                Me.SendPropertyChanged("單據備註")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is the widest text column of the header. Strings longer than a column's declared size
    ''' are refused by the server when the row is submitted.
    ''' </summary>
    <Column(Storage:="_出貨標籤", DbType:="NVarChar(2048)")> _
    Public Property 出貨標籤() As String
        Get
            Return Me._出貨標籤
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._出貨標籤, value) = False) Then
                Me.SendPropertyChanging()
                Me._出貨標籤 = value
                Me.SendPropertyChanged("出貨標籤")
            End If
        End Set
    End Property

    <Column(Storage:="_出貨標籤S", DbType:="NVarChar(10)")> _
   Public Property 出貨標籤S() As String
        Get
            Return Me._出貨標籤S
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._出貨標籤S, value) = False) Then
                Me.SendPropertyChanging()
                Me._出貨標籤S = value
                Me.SendPropertyChanged("出貨標籤S")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is one of three NOT NULL string columns in the header, along with 客戶代號 and 簡稱合, so it
    ''' must be filled before a submit.
    ''' </summary>
    <Column(Storage:="_出貨簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 出貨簡稱() As String
        Get
            Return Me._出貨簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._出貨簡稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._出貨簡稱 = value
                Me.SendPropertyChanged("出貨簡稱")
            End If
        End Set
    End Property

    <Column(Storage:="_收件人", DbType:="NVarChar(50)")> _
    Public Property 收件人() As String
        Get
            Return Me._收件人
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._收件人, value) = False) Then
                Me.SendPropertyChanging()
                Me._收件人 = value
                Me.SendPropertyChanged("收件人")
            End If
        End Set
    End Property

    <Column(Storage:="_接洽人", DbType:="NVarChar(20)")> _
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

    <Column(Storage:="_送貨方式", DbType:="NVarChar(30)")> _
   Public Property 送貨方式() As String
        Get
            Return Me._送貨方式
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._送貨方式, value) = False) Then
                Me.SendPropertyChanging()
                Me._送貨方式 = value
                Me.SendPropertyChanged("送貨方式")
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

    <Column(Storage:="_地址", DbType:="NVarChar(100)")> _
  Public Property 地址() As String
        Get
            Return Me._地址
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._地址, value) = False) Then
                Me.SendPropertyChanging()
                Me._地址 = value
                Me.SendPropertyChanged("地址")
            End If
        End Set
    End Property

    <Column(Storage:="_印出", DbType:="Bit NOT NULL")> _
  Public Property 印出() As Boolean
        Get
            Return Me._印出
        End Get
        Set(ByVal value As Boolean)
            If ((Me._印出 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._印出 = value
                Me.SendPropertyChanged("印出")
            End If
        End Set
    End Property

    <Column(Storage:="_已出", DbType:="Bit NOT NULL")> _
Public Property 已出() As Boolean
        Get
            Return Me._已出
        End Get
        Set(ByVal value As Boolean)
            If ((Me._已出 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._已出 = value
                Me.SendPropertyChanged("已出")
            End If
        End Set
    End Property

    <Column(Storage:="_簽回", DbType:="Bit NOT NULL")> _
  Public Property 簽回() As Boolean
        Get
            Return Me._簽回
        End Get
        Set(ByVal value As Boolean)
            If ((Me._簽回 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._簽回 = value
                Me.SendPropertyChanged("簽回")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money columns keep four decimal places. A Decimal with more scale is rounded by the server,
    ''' so a value read back later can differ from the one assigned.
    ''' </summary>
    <Column(Storage:="_公斤", DbType:="Money NOT NULL")> _
Public Property 公斤() As Decimal
        Get
            Return Me._公斤
        End Get
        Set(ByVal value As Decimal)
            If ((Me._公斤 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._公斤 = value
                Me.SendPropertyChanged("公斤")
            End If
        End Set
    End Property

    <Column(Storage:="_筆數", DbType:="Int NOT NULL")> _
Public Property 筆數() As Integer
        Get
            Return Me._筆數
        End Get
        Set(ByVal value As Integer)
            If ((Me._筆數 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._筆數 = value
                Me.SendPropertyChanged("筆數")
            End If
        End Set
    End Property

    <Column(Storage:="_簡稱合", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 簡稱合() As String
        Get
            Return Me._簡稱合
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._簡稱合, value) = False) Then
                Me.SendPropertyChanging()
                Me._簡稱合 = value
                Me.SendPropertyChanged("簡稱合")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A DataContext that tracks this entity subscribes here to learn that a row is about to
    ''' change.
    ''' </summary>
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging


    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' One shared argument object with an empty property name serves every instance and every
    ''' property, so no allocation is made per change. Handlers of PropertyChanging therefore cannot
    ''' tell which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' This checks the PropertyChangingEvent backing field that Visual Basic generates for the
    ''' event, so nothing is raised when no handler is attached. It is Overridable so a derived
    ''' class can add its own handling.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    ''' <summary>
    ''' Unlike the changing notice, each call builds new arguments carrying the property name, so
    ''' bound controls refresh only the property named.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If

    End Sub

    ''' <summary>
    ''' This has no Column attribute, so LINQ to SQL never loads or saves it. It is recomputed from
    ''' _客戶代號 through Data_東莞 on every read, and no PropertyChanged is raised for it by name.
    ''' </summary>
    <Bindable(True)> _
    <RefreshProperties(RefreshProperties.Repaint)> _
    Public ReadOnly Property 代號() As String
        Get
            ' Reads the backing field directly, so the result always reflects the current key even
            ' before the row is submitted.
            Return Data_東莞.Data_東莞_客戶代號_X(Me._客戶代號)
        End Get
    End Property

    <RefreshProperties(RefreshProperties.Repaint)> _
    <Bindable(True)> _
    Public ReadOnly Property 客戶() As String
        Get
            ' Passes both the customer key and its stored short name. The result changes whenever
            ' either field changes, but no notification names this property.
            Return Data_東莞.Data_東莞_客戶簡稱_X(Me._客戶代號, Me._客戶簡稱)
        End Get
    End Property

    ''' <summary>
    ''' Each read creates a new FontEncoder and encodes the key's decimal string, so 12345 is passed
    ''' as "12345" with the fixed arguments 0 and False. The result depends only on 出貨單號.
    ''' </summary>
    Public ReadOnly Property Code128() As String
        Get
            Dim encoder As New FontEncoder()
            Return encoder.Code128(Me._出貨單號.ToString(), 0, False)
        End Get
    End Property

    <RefreshProperties(RefreshProperties.Repaint)> _
    <Bindable(True)> _
    Public ReadOnly Property 單據類別S() As String
        Get
            ' The stored byte is cast to EI_單據類別 and turned into text. A byte matching a defined
            ' member gives that member's name, and a byte with no member gives its digits, such as
            ' "7".
            Return CType(Me._單據類別, EI_單據類別).ToString()
        End Get
    End Property

End Class
''' <summary>
''' Detail rows, each tied to one header through 出貨單號 and linked to the header object by the
''' association on vD41出貨單號.
''' </summary>
<Table(Name:="East.D42出貨明細")> _
    Public Class D42出貨明細
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private _序 As Integer

    Private _出貨單號 As Integer

    Private _順序 As Integer

    Private _D11序號 As Integer

    Private _D12序號 As Integer

    Private _D14序號 As Integer

    Private _出貨數量 As Integer

    Private _請款數量 As Integer

    Private _請款單價 As Single

    Private _請款金額 As Decimal

    Private _出貨備註 As String

    Private _公斤 As Decimal

    Private _件數 As Integer

    Private _每件 As Integer

    Private _備品 As Integer

    Private _尾數 As Integer

    Private _回收 As Integer

    Private _可請款 As Boolean

    Private _應收月份 As String

    Private _結帳筆號 As Integer

    Private _收現金 As Boolean

    Private _沖銷序號 As Integer

    Private _退款金額 As Decimal

    Private _不列帳 As Boolean

    ''' <summary>
    ''' Holds the parent header. HasLoadedOrAssignedValue tells whether it has been loaded or set,
    ''' and both the 出貨單號 and vD41出貨單號 setters depend on that flag.
    ''' </summary>
    Private _vD41出貨單號 As EntityRef(Of D41出貨單號) = New EntityRef(Of D41出貨單號)()

    ''' <summary>
    ''' Identity primary key generated by the database. IsDbGenerated keeps it out of the INSERT,
    ''' and AutoSync OnInsert copies the generated value back into _序 once the insert succeeds, so
    ''' it reads zero until then.
    ''' </summary>
    <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            If ((Me._序 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Plain foreign key to the header's 出貨單號. It is also rewritten directly by the vD41出貨單號
    ''' setter, which bypasses this setter's guard and events.
    ''' </summary>
    <Column(Storage:="_出貨單號", DbType:="Int NOT NULL")> _
     Public Property 出貨單號() As Integer
        Get
            Return Me._出貨單號
        End Get
        Set(ByVal value As Integer)
            If ((Me._出貨單號 = value) _
                        = False) Then
                ' Once a parent is loaded or assigned, the key must follow that parent. Changing
                ' it here would let the two disagree, so the exception forces callers to reassign
                ' vD41出貨單號 instead.
                If Me._vD41出貨單號.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                ' The guard runs before any event, so a refused change leaves the row untouched
                ' and unmarked as modified.
                Me.SendPropertyChanging()
                Me._出貨單號 = value
                Me.SendPropertyChanged("出貨單號")
            End If
        End Set
    End Property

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

    <Column(Storage:="_D11序號", DbType:="Int NOT NULL")> _
Public Property D11序號() As Integer
        Get
            Return Me._D11序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._D11序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._D11序號 = value
                Me.SendPropertyChanged("D11序號")
            End If
        End Set
    End Property

    <Column(Storage:="_D12序號", DbType:="Int NOT NULL")> _
  Public Property D12序號() As Integer
        Get
            Return Me._D12序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._D12序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._D12序號 = value
                Me.SendPropertyChanged("D12序號")
            End If
        End Set
    End Property

    <Column(Storage:="_D14序號", DbType:="Int NOT NULL")> _
     Public Property D14序號() As Integer
        Get
            Return Me._D14序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._D14序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._D14序號 = value
                Me.SendPropertyChanged("D14序號")
            End If
        End Set
    End Property

    <Column(Storage:="_出貨數量", DbType:="Int NOT NULL")> _
    Public Property 出貨數量() As Integer
        Get
            Return Me._出貨數量
        End Get
        Set(ByVal value As Integer)
            If ((Me._出貨數量 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._出貨數量 = value
                Me.SendPropertyChanged("出貨數量")
            End If
        End Set
    End Property

    <Column(Storage:="_請款數量", DbType:="Int NOT NULL")> _
   Public Property 請款數量() As Integer
        Get
            Return Me._請款數量
        End Get
        Set(ByVal value As Integer)
            If ((Me._請款數量 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._請款數量 = value
                Me.SendPropertyChanged("請款數量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Real maps to a 4-byte Single, and the = test is exact, so values that differ only in the
    ''' last binary digit still count as a change.
    ''' </summary>
    <Column(Storage:="_請款單價", DbType:="Real NOT NULL")> _
          Public Property 請款單價() As Single
        Get
            Return Me._請款單價
        End Get
        Set(ByVal value As Single)
            If ((Me._請款單價 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._請款單價 = value
                Me.SendPropertyChanged("請款單價")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money keeps four decimal places, so a larger-scale Decimal amount is rounded by the server
    ''' on save.
    ''' </summary>
    <Column(Storage:="_請款金額", DbType:="Money NOT NULL")> _
   Public Property 請款金額() As Decimal
        Get
            Return Me._請款金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._請款金額 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._請款金額 = value
                Me.SendPropertyChanged("請款金額")
            End If
        End Set
    End Property

    <Column(Storage:="_出貨備註", DbType:="NVarChar(50)")> _
   Public Property 出貨備註() As String
        Get
            Return Me._出貨備註
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._出貨備註, value) = False) Then
                Me.SendPropertyChanging()
                Me._出貨備註 = value
                Me.SendPropertyChanged("出貨備註")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same Money rounding rule as the header's weight column; this value is stored per detail row.
    ''' </summary>
    <Column(Storage:="_公斤", DbType:="Money NOT NULL")> _
   Public Property 公斤() As Decimal
        Get
            Return Me._公斤
        End Get
        Set(ByVal value As Decimal)
            If ((Me._公斤 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._公斤 = value
                Me.SendPropertyChanged("公斤")
            End If
        End Set
    End Property

    <Column(Storage:="_件數", DbType:="Int NOT NULL")> _
   Public Property 件數() As Integer
        Get
            Return Me._件數
        End Get
        Set(ByVal value As Integer)
            If ((Me._件數 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._件數 = value
                Me.SendPropertyChanged("件數")
            End If
        End Set
    End Property

    <Column(Storage:="_每件", DbType:="Int NOT NULL")> _
   Public Property 每件() As Integer
        Get
            Return Me._每件
        End Get
        Set(ByVal value As Integer)
            If ((Me._每件 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._每件 = value
                Me.SendPropertyChanged("每件")
            End If
        End Set
    End Property

    <Column(Storage:="_備品", DbType:="Int NOT NULL")> _
   Public Property 備品() As Integer
        Get
            Return Me._備品
        End Get
        Set(ByVal value As Integer)
            If ((Me._備品 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._備品 = value
                Me.SendPropertyChanged("備品")
            End If
        End Set
    End Property

    <Column(Storage:="_尾數", DbType:="Int NOT NULL")> _
 Public Property 尾數() As Integer
        Get
            Return Me._尾數
        End Get
        Set(ByVal value As Integer)
            If ((Me._尾數 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._尾數 = value
                Me.SendPropertyChanged("尾數")
            End If
        End Set
    End Property

    <Column(Storage:="_回收", DbType:="Int NOT NULL")> _
     Public Property 回收() As Integer
        Get
            Return Me._回收
        End Get
        Set(ByVal value As Integer)
            If ((Me._回收 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._回收 = value
                Me.SendPropertyChanged("回收")
            End If
        End Set
    End Property

    <Column(Storage:="_可請款", DbType:="Bit NOT NULL")> _
  Public Property 可請款() As Boolean
        Get
            Return Me._可請款
        End Get
        Set(ByVal value As Boolean)
            If ((Me._可請款 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._可請款 = value
                Me.SendPropertyChanged("可請款")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Char(4) is fixed width, so a shorter string comes back padded with trailing spaces. A
    ''' 3-character value reads back with one space, and String.Equals against the unpadded text
    ''' then counts as a change.
    ''' </summary>
    <Column(Storage:="_應收月份", DbType:="Char(4) NOT NULL", CanBeNull:=False)> _
 Public Property 應收月份() As String
        Get
            Return Me._應收月份
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._應收月份, value) = False) Then
                Me.SendPropertyChanging()
                Me._應收月份 = value
                Me.SendPropertyChanged("應收月份")
            End If
        End Set
    End Property

    <Column(Storage:="_結帳筆號", DbType:="Int NOT NULL")> _
  Public Property 結帳筆號() As Integer
        Get
            Return Me._結帳筆號
        End Get
        Set(ByVal value As Integer)
            If ((Me._結帳筆號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._結帳筆號 = value
                Me.SendPropertyChanged("結帳筆號")
            End If
        End Set
    End Property

    <Column(Storage:="_收現金", DbType:="Bit NOT NULL")> _
  Public Property 收現金() As Boolean
        Get
            Return Me._收現金
        End Get
        Set(ByVal value As Boolean)
            If ((Me._收現金 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._收現金 = value
                Me.SendPropertyChanged("收現金")
            End If
        End Set
    End Property

    <Column(Storage:="_沖銷序號", DbType:="Int NOT NULL")> _
 Public Property 沖銷序號() As Integer
        Get
            Return Me._沖銷序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._沖銷序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._沖銷序號 = value
                Me.SendPropertyChanged("沖銷序號")
            End If
        End Set
    End Property

    <Column(Storage:="_退款金額", DbType:="Money NOT NULL")> _
Public Property 退款金額() As Decimal
        Get
            Return Me._退款金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._退款金額 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._退款金額 = value
                Me.SendPropertyChanged("退款金額")
            End If
        End Set
    End Property

    <Column(Storage:="_不列帳", DbType:="Bit NOT NULL")> _
Public Property 不列帳() As Boolean
        Get
            Return Me._不列帳
        End Get
        Set(ByVal value As Boolean)
            If ((Me._不列帳 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._不列帳 = value
                Me.SendPropertyChanged("不列帳")
            End If
        End Set
    End Property


    ''' <summary>
    ''' Joins this row's 出貨單號 to the parent's 出貨單號. DeleteOnNull makes LINQ to SQL delete the detail
    ''' on submit when its parent is set to Nothing. The CASCADE rule applies only when the schema
    ''' is created from this mapping.
    ''' </summary>
    <Association(Name:="D41出貨單號_D42出貨明細", Storage:="_vD41出貨單號", ThisKey:="出貨單號", OtherKey:="出貨單號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")> _
Public Property vD41出貨單號() As D41出貨單號
        Get
            Return Me._vD41出貨單號.Entity
        End Get
        Set(ByVal value As D41出貨單號)
            ' The old parent is captured before anything changes, because it must be detached from
            ' that parent's collection below.
            Dim previousValue As D41出貨單號 = Me._vD41出貨單號.Entity
            ' Proceeds on a different parent, or when the reference has never been loaded or
            ' assigned. An explicit first assignment of Nothing is therefore recorded as well.
            If ((Object.Equals(previousValue, value) _
                        = False) _
                        OrElse (Me._vD41出貨單號.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                ' Clearing the reference before removing from the old parent's collection means
                ' that any path leading back here with Nothing finds previousValue is Nothing,
                ' sees no change, and stops.
                If (Not (previousValue) Is Nothing) Then
                    Me._vD41出貨單號.Entity = Nothing
                    previousValue.dbD42出貨明細.Remove(Me)
                End If
                ' The new parent is stored before the collection and key updates, so the Add call
                ' below sees this row already pointing at its new parent.
                Me._vD41出貨單號.Entity = value
                If (value Is Nothing) Then
                    ' Nothing becomes zero for an Integer. The field is written directly,
                    ' bypassing the 出貨單號 setter and its exception, and with DeleteOnNull the row
                    ' is marked for deletion.
                    Me._出貨單號 = Nothing
                Else
                    ' Example: moving a row from header 100 to header 200 removes it from 100's
                    ' dbD42出貨明細, adds it to 200's, and sets _出貨單號 to 200.
                    value.dbD42出貨明細.Add(Me)
                    Me._出貨單號 = value.出貨單號
                End If
                ' Only the association name is announced. Listeners bound to 出貨單號 get no
                ' PropertyChanged even though its value changed.
                Me.SendPropertyChanged("vD41出貨單號")
            End If
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging


    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' A separate shared instance for this class, with the same empty property name, so changing
    ''' notices here do not name a property either.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Mirrors the header's notification helpers. It raises only when a handler is attached, and it
    ''' is raised by every setter before the write, including the association setter.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    ''' <summary>
    ''' Gives each change notice its own arguments carrying the property name. The association
    ''' setter passes "vD41出貨單號" here rather than the key name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If

    End Sub

End Class

End Namespace
