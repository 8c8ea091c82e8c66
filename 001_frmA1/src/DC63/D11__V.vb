' Maps one row of the East.D11訂單V table or view onto an object that LINQ to SQL can query, track
' and bind. Each mapped column pairs a private field with a public property, and every setter
' follows one pattern: compare, raise PropertyChanging, store, raise PropertyChanged with the
' column's name. A DataContext listens to PropertyChanging to note that the entity is about to
' change before the field is overwritten. After the mapped columns come read-only display
' properties that format field values or pass them to helpers defined elsewhere. Those display
' properties read the fields on every get, so they hold no state of their own and raise no
' notifications under their own names.
Namespace DC63
''' <summary>
''' The Name includes the East schema prefix, so queries address that schema explicitly. No column
''' below is marked IsVersion or IsDbGenerated, so every value, the key included, must come from the
''' row or be set by the caller.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.D11訂單V")>  _
Public Class D11訂單V
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A single shared instance with an empty property name serves every PropertyChanging raise.
    ''' The change tracker only needs to know that some property is about to change, so one
    ''' allocation serves all instances and all setters.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    ''' <summary>
    ''' Backing field for the only primary-key column. LINQ to SQL uses it as the identity, so two
    ''' query results with the same D11序號 in one DataContext resolve to the same object.
    ''' </summary>
    Private _D11序號 As Integer
    
    Private _客戶代號 As String
    
    Private _客戶簡稱 As String
    
    Private _訂單號碼 As String
    
    Private _X42序號 As Integer
    
    Private _產品編號 As String
    
    Private _產品品名 As String
    
    Private _產品型式 As String
    
    Private _客戶料號 As String
    
    ''' <summary>
    ''' Nullable because the Int column allows NULL; 訂單分帳S reads .Value from it, which requires
    ''' HasValue to be true.
    ''' </summary>
    Private _訂單分帳 As Global.System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Holds a TinyInt, so its range is 0 to 255; 結帳政策S casts it straight to an enum.
    ''' </summary>
    Private _結帳政策 As Byte
    
    ''' <summary>
    ''' Typed as a string even though 支付方式S converts it with CInt, so only numeric text displays
    ''' through that property.
    ''' </summary>
    Private _支付方式 As String
    
    Private _帳款幣別 As Global.System.Nullable(Of Byte)
    
    Private _營業稅別 As Global.System.Nullable(Of Byte)
    
    Private _營業稅率 As Global.System.Nullable(Of Decimal)
    
    Private _批號 As String
    
    Private _訂單日期 As Date
    
    Private _預交日期 As Date
    
    Private _服務業務 As Integer
    
    Private _服務姓名 As String
    
    Private _助理業務 As Integer
    
    Private _助理姓名 As String
    
    ''' <summary>
    ''' Single maps the Real column, a 4-byte float, so a price such as 0.1 is held only
    ''' approximately and sums built from it can drift in the last digits.
    ''' </summary>
    Private _單價 As Single
    
    Private _數量 As Integer
    
    Private _單位 As String
    
    Private _金額 As Decimal
    
    Private _訂單備註 As String
    
    Private _簽核人員 As Integer
    
    Private _簽核日期 As Global.System.Nullable(Of Date)
    
    Private _進度製作 As Byte
    
    Private _進度出貨 As Byte
    
    Private _D12筆數 As Integer
    
    Private _D13筆數 As Integer
    
    Private _D14筆數 As Integer
    
    Private _D15筆數 As Integer
    
    Private _另計 As Decimal
    
    Private _小計 As Decimal
    
    Private _特徵重做 As Boolean
    
    Private _特徵打樣 As Boolean
    
    Private _特徵急件 As Boolean
    
    Private _特徵特采 As Boolean
    
    Private _特徵代工 As Boolean
    
    Private _訂圖 As Boolean
    
    Private _品圖 As Boolean
    
    Private _產品系列 As String
    
    Private _訂配件 As Boolean
    
    Private _基本價 As Integer
    
    Private _已出數量 As Integer
    
    Private _已製數量 As Integer
    
    Private _BOM開立 As Boolean
    
    Private _轉採購 As Boolean
    
    Private _跨區 As Boolean
    
    Private _工單編號 As String
    
    Private _工單筆數 As Integer
    
    ''' <summary>
    ''' Numeric shipment number; its text form lives separately in _出貨單號X, and 出貨單號S chooses between
    ''' the two through the count in _出貨筆數.
    ''' </summary>
    Private _出貨單號 As Integer
    
    Private _出貨單號X As String
    
    Private _出貨日期 As Global.System.Nullable(Of Date)
    
    Private _出貨筆數 As Integer
    
    Private _高图 As String
    
    Private _低图 As String
    
    Private _退款金額 As Decimal
    
    Private _退後金額 As Decimal
    
    ''' <summary>
    ''' Nullable and not the key; the mapping has no IsPrimaryKey or IsDbGenerated on it, so the
    ''' database never fills it in on insert through this class.
    ''' </summary>
    Private _ID As Global.System.Nullable(Of Integer)
    
    Private _合版開立 As Boolean
    
    Private _编号品名 As String
    
    ''' <summary>
    ''' Raised with emptyChangingEventArgs before any mapped field changes; a DataContext that
    ''' tracks this entity subscribes here to learn the entity is about to change.
    ''' </summary>
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    ''' <summary>
    ''' Carries the exact property name string passed by each setter, so a binding keyed on a
    ''' property name must match these literals character for character.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Leaves every field at its type default: 0 for numbers, False for flags, Nothing for strings
    ''' and nullables, and the Date minimum for the two NOT NULL dates.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' IsPrimaryKey makes this the identity column. Changing it on an entity already attached to a
    ''' DataContext changes its identity, so assign it before attaching rather than afterwards.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D11序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property D11序號() As Integer
        Get
            Return Me._D11序號
        End Get
        Set
            ' Integer equality short-circuits the notifications, so setting the same number again
            ' raises no events and leaves the entity unmodified in the change tracker.
            If ((Me._D11序號 = value)  _
                        = false) Then
                ' Changing must fire before the assignment: the tracker copies the original values
                ' when it hears this event, and raising it after the store would make the new
                ' value look original.
                Me.SendPropertyChanging
                Me._D11序號 = value
                ' The literal passed here must match the property name; a typo would still compile
                ' but bound controls would not refresh.
                Me.SendPropertyChanged("D11序號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' VarChar(8) is non-Unicode with an eight-character limit; the setter enforces neither the
    ''' length nor the NOT NULL rule declared by CanBeNull:=false.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set
            ' Shared String.Equals is an ordinal, case-sensitive comparison that accepts Nothing
            ' on either side; Nothing and "" count as different, so switching between them still
            ' raises both events.
            If (String.Equals(Me._客戶代號, value) = false) Then
                Me.SendPropertyChanging
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' No NOT NULL in the DbType, so Nothing is allowed; 客戶 passes this value, possibly Nothing, to
    ''' its helper together with 客戶代號.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12)")>  _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set
            If (String.Equals(Me._客戶簡稱, value) = false) Then
                Me.SendPropertyChanging
                Me._客戶簡稱 = value
                Me.SendPropertyChanged("客戶簡稱")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Declared NOT NULL with CanBeNull:=false, like 客戶代號, 產品編號 and 工單編號; the column length of 30
    ''' is checked only by the database.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單號碼", DbType:="NVarChar(30) NOT NULL", CanBeNull:=false)>  _
    Public Property 訂單號碼() As String
        Get
            Return Me._訂單號碼
        End Get
        Set
            If (String.Equals(Me._訂單號碼, value) = false) Then
                Me.SendPropertyChanging
                Me._訂單號碼 = value
                Me.SendPropertyChanged("訂單號碼")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This integer is the only input to 本圖ToArray and 本圖ToImage, so changing it changes what both
    ''' return on their next read.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號", DbType:="Int NOT NULL")>  _
    Public Property X42序號() As Integer
        Get
            Return Me._X42序號
        End Get
        Set
            If ((Me._X42序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._X42序號 = value
                Me.SendPropertyChanged("X42序號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NVarChar(100) NOT NULL; the setter, like every string setter here, neither trims nor
    ''' truncates.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品編號", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)>  _
    Public Property 產品編號() As String
        Get
            Return Me._產品編號
        End Get
        Set
            If (String.Equals(Me._產品編號, value) = false) Then
                Me.SendPropertyChanging
                Me._產品編號 = value
                Me.SendPropertyChanged("產品編號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品品名", DbType:="NVarChar(100)")>  _
    Public Property 產品品名() As String
        Get
            Return Me._產品品名
        End Get
        Set
            If (String.Equals(Me._產品品名, value) = false) Then
                Me.SendPropertyChanging
                Me._產品品名 = value
                Me.SendPropertyChanged("產品品名")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品型式", DbType:="NVarChar(16)")>  _
    Public Property 產品型式() As String
        Get
            Return Me._產品型式
        End Get
        Set
            If (String.Equals(Me._產品型式, value) = false) Then
                Me.SendPropertyChanging
                Me._產品型式 = value
                Me.SendPropertyChanged("產品型式")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶料號", DbType:="NVarChar(50)")>  _
    Public Property 客戶料號() As String
        Get
            Return Me._客戶料號
        End Get
        Set
            If (String.Equals(Me._客戶料號, value) = false) Then
                Me.SendPropertyChanging
                Me._客戶料號 = value
                Me.SendPropertyChanged("客戶料號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Int; 訂單分帳S calls .Value on it, so that display property only works once this holds
    ''' a value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單分帳", DbType:="Int")>  _
    Public Property 訂單分帳() As Global.System.Nullable(Of Integer)
        Get
            Return Me._訂單分帳
        End Get
        Set
            ' Nullable(Of T).Equals treats two Nothing values as equal and a value as unequal to
            ' Nothing, so moving from Nothing to 0 raises both events while Nothing to Nothing
            ' raises none.
            If (Me._訂單分帳.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._訂單分帳 = value
                Me.SendPropertyChanged("訂單分帳")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TinyInt NOT NULL maps to Byte; a caller converting a number above 255 into this property
    ''' gets an overflow during the conversion, before the setter runs.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結帳政策", DbType:="TinyInt NOT NULL")>  _
    Public Property 結帳政策() As Byte
        Get
            Return Me._結帳政策
        End Get
        Set
            If ((Me._結帳政策 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._結帳政策 = value
                Me.SendPropertyChanged("結帳政策")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NVarChar(8) stored as text; 支付方式S converts it with CInt, so a value like "3" displays as
    ''' enum member 3.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_支付方式", DbType:="NVarChar(8)")>  _
    Public Property 支付方式() As String
        Get
            Return Me._支付方式
        End Get
        Set
            If (String.Equals(Me._支付方式, value) = false) Then
                Me.SendPropertyChanging
                Me._支付方式 = value
                Me.SendPropertyChanged("支付方式")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable TinyInt; 幣別S reads .Value from it, so it needs a value whenever that display
    ''' property is read.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt")>  _
    Public Property 帳款幣別() As Global.System.Nullable(Of Byte)
        Get
            Return Me._帳款幣別
        End Get
        Set
            If (Me._帳款幣別.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._帳款幣別 = value
                Me.SendPropertyChanged("帳款幣別")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable TinyInt passed, via the property getter, into 稅別稅率S together with 營業稅率.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅別", DbType:="TinyInt")>  _
    Public Property 營業稅別() As Global.System.Nullable(Of Byte)
        Get
            Return Me._營業稅別
        End Get
        Set
            If (Me._營業稅別.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._營業稅別 = value
                Me.SendPropertyChanged("營業稅別")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal(5,2) allows up to 999.99; the database rounds extra decimal places on storage, and
    ''' the setter does not round.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅率", DbType:="Decimal(5,2)")>  _
    Public Property 營業稅率() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._營業稅率
        End Get
        Set
            ' Decimal equality ignores scale, so replacing 5.0 with 5.00 compares equal and raises
            ' nothing, even though the stored representation differs.
            If (Me._營業稅率.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._營業稅率 = value
                Me.SendPropertyChanged("營業稅率")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable NVarChar(30); no display property reads it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_批號", DbType:="NVarChar(30)")>  _
    Public Property 批號() As String
        Get
            Return Me._批號
        End Get
        Set
            If (String.Equals(Me._批號, value) = false) Then
                Me.SendPropertyChanging
                Me._批號 = value
                Me.SendPropertyChanged("批號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' A Date column keeps no time of day, so any time part assigned here is lost after a round
    ''' trip, yet the setter still sees a new time as a change.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單日期", DbType:="Date NOT NULL")>  _
    Public Property 訂單日期() As Date
        Get
            Return Me._訂單日期
        End Get
        Set
            ' Date equality compares ticks, so 10:00 and 10:01 on the same day differ here even
            ' though the Date column stores both as the same value.
            If ((Me._訂單日期 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._訂單日期 = value
                Me.SendPropertyChanged("訂單日期")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Same Date NOT NULL rule as 訂單日期; the constructor leaves it at the Date minimum, so it needs
    ''' a real value before insert.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預交日期", DbType:="Date NOT NULL")>  _
    Public Property 預交日期() As Date
        Get
            Return Me._預交日期
        End Get
        Set
            If ((Me._預交日期 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._預交日期 = value
                Me.SendPropertyChanged("預交日期")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Int NOT NULL; the matching name text is held separately in 服務姓名, and nothing in this class
    ''' keeps the two in step.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務業務", DbType:="Int NOT NULL")>  _
    Public Property 服務業務() As Integer
        Get
            Return Me._服務業務
        End Get
        Set
            If ((Me._服務業務 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._服務業務 = value
                Me.SendPropertyChanged("服務業務")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務姓名", DbType:="NVarChar(12)")>  _
    Public Property 服務姓名() As String
        Get
            Return Me._服務姓名
        End Get
        Set
            If (String.Equals(Me._服務姓名, value) = false) Then
                Me.SendPropertyChanging
                Me._服務姓名 = value
                Me.SendPropertyChanged("服務姓名")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Same pairing as 服務業務: an integer here, with the text in 助理姓名 maintained independently.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_助理業務", DbType:="Int NOT NULL")>  _
    Public Property 助理業務() As Integer
        Get
            Return Me._助理業務
        End Get
        Set
            If ((Me._助理業務 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._助理業務 = value
                Me.SendPropertyChanged("助理業務")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_助理姓名", DbType:="NVarChar(12)")>  _
    Public Property 助理姓名() As String
        Get
            Return Me._助理姓名
        End Get
        Set
            If (String.Equals(Me._助理姓名, value) = false) Then
                Me.SendPropertyChanging
                Me._助理姓名 = value
                Me.SendPropertyChanged("助理姓名")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Real NOT NULL; see _單價 for the precision limits of Single.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價", DbType:="Real NOT NULL")>  _
    Public Property 單價() As Single
        Get
            Return Me._單價
        End Get
        Set
            ' Single equality is exact, so 12.3F assigned twice raises nothing, but a value that
            ' differs only in its last binary digit counts as a change.
            If ((Me._單價 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._單價 = value
                Me.SendPropertyChanged("單價")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Int NOT NULL; 已出數量 and 已製數量 are separate columns, and nothing in this class relates them to
    ''' this one.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Int NOT NULL")>  _
    Public Property 數量() As Integer
        Get
            Return Me._數量
        End Get
        Set
            If ((Me._數量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._數量 = value
                Me.SendPropertyChanged("數量")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")>  _
    Public Property 單位() As String
        Get
            Return Me._單位
        End Get
        Set
            If (String.Equals(Me._單位, value) = false) Then
                Me.SendPropertyChanging
                Me._單位 = value
                Me.SendPropertyChanged("單位")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Money keeps four decimal places, so 10.12345 is rounded to 10.1235 when stored; the setter
    ''' keeps the full Decimal until the row is written and read back.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money NOT NULL")>  _
    Public Property 金額() As Decimal
        Get
            Return Me._金額
        End Get
        Set
            ' Decimal equality is by value, so 100 and 100.0000 compare equal and no events fire
            ' for that assignment.
            If ((Me._金額 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._金額 = value
                Me.SendPropertyChanged("金額")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單備註", DbType:="NVarChar(50)")>  _
    Public Property 訂單備註() As String
        Get
            Return Me._訂單備註
        End Get
        Set
            If (String.Equals(Me._訂單備註, value) = false) Then
                Me.SendPropertyChanging
                Me._訂單備註 = value
                Me.SendPropertyChanged("訂單備註")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Int NOT NULL; 簽核 looks only at 簽核日期, so a nonzero value here with no date still reads as not
    ''' signed off.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核人員", DbType:="Int NOT NULL")>  _
    Public Property 簽核人員() As Integer
        Get
            Return Me._簽核人員
        End Get
        Set
            If ((Me._簽核人員 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._簽核人員 = value
                Me.SendPropertyChanged("簽核人員")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' SmallDateTime stores to the minute, so seconds are rounded after a round trip; this nullable
    ''' field alone decides the 簽核 flag.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核日期", DbType:="SmallDateTime")>  _
    Public Property 簽核日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._簽核日期
        End Get
        Set
            If (Me._簽核日期.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._簽核日期 = value
                Me.SendPropertyChanged("簽核日期")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TinyInt NOT NULL; its display text comes from 進度製作S through the same helper used for 進度出貨.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度製作", DbType:="TinyInt NOT NULL")>  _
    Public Property 進度製作() As Byte
        Get
            Return Me._進度製作
        End Get
        Set
            If ((Me._進度製作 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._進度製作 = value
                Me.SendPropertyChanged("進度製作")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度出貨", DbType:="TinyInt NOT NULL")>  _
    Public Property 進度出貨() As Byte
        Get
            Return Me._進度出貨
        End Get
        Set
            If ((Me._進度出貨 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._進度出貨 = value
                Me.SendPropertyChanged("進度出貨")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' D12筆數 through D15筆數 are plain Int NOT NULL counts read from the row; nothing in this class
    ''' computes or checks them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D12筆數", DbType:="Int NOT NULL")>  _
    Public Property D12筆數() As Integer
        Get
            Return Me._D12筆數
        End Get
        Set
            If ((Me._D12筆數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._D12筆數 = value
                Me.SendPropertyChanged("D12筆數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D13筆數", DbType:="Int NOT NULL")>  _
    Public Property D13筆數() As Integer
        Get
            Return Me._D13筆數
        End Get
        Set
            If ((Me._D13筆數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._D13筆數 = value
                Me.SendPropertyChanged("D13筆數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D14筆數", DbType:="Int NOT NULL")>  _
    Public Property D14筆數() As Integer
        Get
            Return Me._D14筆數
        End Get
        Set
            If ((Me._D14筆數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._D14筆數 = value
                Me.SendPropertyChanged("D14筆數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D15筆數", DbType:="Int NOT NULL")>  _
    Public Property D15筆數() As Integer
        Get
            Return Me._D15筆數
        End Get
        Set
            If ((Me._D15筆數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._D15筆數 = value
                Me.SendPropertyChanged("D15筆數")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Money NOT NULL; nothing in this class derives 另計, 小計 and 金額 from one another, so each must
    ''' be set on its own.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_另計", DbType:="Money NOT NULL")>  _
    Public Property 另計() As Decimal
        Get
            Return Me._另計
        End Get
        Set
            If ((Me._另計 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._另計 = value
                Me.SendPropertyChanged("另計")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_小計", DbType:="Money NOT NULL")>  _
    Public Property 小計() As Decimal
        Get
            Return Me._小計
        End Get
        Set
            If ((Me._小計 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._小計 = value
                Me.SendPropertyChanged("小計")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' One of five Bit flags, along with 特徵打樣, 特徵急件, 特徵特采 and 特徵代工, that 特徵S passes to its helper
    ''' in this fixed order.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵重做", DbType:="Bit NOT NULL")>  _
    Public Property 特徵重做() As Boolean
        Get
            Return Me._特徵重做
        End Get
        Set
            If ((Me._特徵重做 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._特徵重做 = value
                Me.SendPropertyChanged("特徵重做")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵打樣", DbType:="Bit NOT NULL")>  _
    Public Property 特徵打樣() As Boolean
        Get
            Return Me._特徵打樣
        End Get
        Set
            If ((Me._特徵打樣 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._特徵打樣 = value
                Me.SendPropertyChanged("特徵打樣")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵急件", DbType:="Bit NOT NULL")>  _
    Public Property 特徵急件() As Boolean
        Get
            Return Me._特徵急件
        End Get
        Set
            If ((Me._特徵急件 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._特徵急件 = value
                Me.SendPropertyChanged("特徵急件")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵特采", DbType:="Bit NOT NULL")>  _
    Public Property 特徵特采() As Boolean
        Get
            Return Me._特徵特采
        End Get
        Set
            If ((Me._特徵特采 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._特徵特采 = value
                Me.SendPropertyChanged("特徵特采")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵代工", DbType:="Bit NOT NULL")>  _
    Public Property 特徵代工() As Boolean
        Get
            Return Me._特徵代工
        End Get
        Set
            If ((Me._特徵代工 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._特徵代工 = value
                Me.SendPropertyChanged("特徵代工")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Bit NOT NULL; 訂圖S turns it into one of two fixed symbols.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂圖", DbType:="Bit NOT NULL")>  _
    Public Property 訂圖() As Boolean
        Get
            Return Me._訂圖
        End Get
        Set
            If ((Me._訂圖 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._訂圖 = value
                Me.SendPropertyChanged("訂圖")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品圖", DbType:="Bit NOT NULL")>  _
    Public Property 品圖() As Boolean
        Get
            Return Me._品圖
        End Get
        Set
            If ((Me._品圖 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._品圖 = value
                Me.SendPropertyChanged("品圖")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品系列", DbType:="NVarChar(20)")>  _
    Public Property 產品系列() As String
        Get
            Return Me._產品系列
        End Get
        Set
            If (String.Equals(Me._產品系列, value) = false) Then
                Me.SendPropertyChanging
                Me._產品系列 = value
                Me.SendPropertyChanged("產品系列")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂配件", DbType:="Bit NOT NULL")>  _
    Public Property 訂配件() As Boolean
        Get
            Return Me._訂配件
        End Get
        Set
            If ((Me._訂配件 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._訂配件 = value
                Me.SendPropertyChanged("訂配件")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價", DbType:="Int NOT NULL")>  _
    Public Property 基本價() As Integer
        Get
            Return Me._基本價
        End Get
        Set
            If ((Me._基本價 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._基本價 = value
                Me.SendPropertyChanged("基本價")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已出數量", DbType:="Int NOT NULL")>  _
    Public Property 已出數量() As Integer
        Get
            Return Me._已出數量
        End Get
        Set
            If ((Me._已出數量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._已出數量 = value
                Me.SendPropertyChanged("已出數量")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已製數量", DbType:="Int NOT NULL")>  _
    Public Property 已製數量() As Integer
        Get
            Return Me._已製數量
        End Get
        Set
            If ((Me._已製數量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._已製數量 = value
                Me.SendPropertyChanged("已製數量")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Bit NOT NULL flag; like 轉採購, 跨區 and 合版開立, it is only stored and notified, with no display
    ''' property built on it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BOM開立", DbType:="Bit NOT NULL")>  _
    Public Property BOM開立() As Boolean
        Get
            Return Me._BOM開立
        End Get
        Set
            If ((Me._BOM開立 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._BOM開立 = value
                Me.SendPropertyChanged("BOM開立")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_轉採購", DbType:="Bit NOT NULL")>  _
    Public Property 轉採購() As Boolean
        Get
            Return Me._轉採購
        End Get
        Set
            If ((Me._轉採購 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._轉採購 = value
                Me.SendPropertyChanged("轉採購")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_跨區", DbType:="Bit NOT NULL")>  _
    Public Property 跨區() As Boolean
        Get
            Return Me._跨區
        End Get
        Set
            If ((Me._跨區 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._跨區 = value
                Me.SendPropertyChanged("跨區")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' VarChar(12) NOT NULL, non-Unicode; 工單編號S adds the count from 工單筆數 to it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false)>  _
    Public Property 工單編號() As String
        Get
            Return Me._工單編號
        End Get
        Set
            If (String.Equals(Me._工單編號, value) = false) Then
                Me.SendPropertyChanging
                Me._工單編號 = value
                Me.SendPropertyChanged("工單編號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' When greater than 1, 工單編號S appends this count in parentheses; 0 and 1 show the number alone.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單筆數", DbType:="Int NOT NULL")>  _
    Public Property 工單筆數() As Integer
        Get
            Return Me._工單筆數
        End Get
        Set
            If ((Me._工單筆數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._工單筆數 = value
                Me.SendPropertyChanged("工單筆數")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Int NOT NULL; 出貨單號S uses it only as a test of whether it is above 0, never to print the
    ''' number.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨單號", DbType:="Int NOT NULL")>  _
    Public Property 出貨單號() As Integer
        Get
            Return Me._出貨單號
        End Get
        Set
            If ((Me._出貨單號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._出貨單號 = value
                Me.SendPropertyChanged("出貨單號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NChar(10) is fixed length, so SQL Server pads a shorter value with trailing spaces, and
    ''' those spaces come back in this string and in 出貨單號S.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨單號X", DbType:="NChar(10)")>  _
    Public Property 出貨單號X() As String
        Get
            Return Me._出貨單號X
        End Get
        Set
            If (String.Equals(Me._出貨單號X, value) = false) Then
                Me.SendPropertyChanging
                Me._出貨單號X = value
                Me.SendPropertyChanged("出貨單號X")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Date; no display property here reads it, and the date test in 出貨單號S relies on the
    ''' count and number instead.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨日期", DbType:="Date")>  _
    Public Property 出貨日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._出貨日期
        End Get
        Set
            If (Me._出貨日期.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._出貨日期 = value
                Me.SendPropertyChanged("出貨日期")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Read through its property by 出貨單號S; a count above 1 takes priority over every other branch
    ''' there.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨筆數", DbType:="Int NOT NULL")>  _
    Public Property 出貨筆數() As Integer
        Get
            Return Me._出貨筆數
        End Get
        Set
            If ((Me._出貨筆數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._出貨筆數 = value
                Me.SendPropertyChanged("出貨筆數")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NVarChar(2), nullable; 高图 and 低图 are stored and notified only, with nothing in this class
    ''' reading them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_高图", DbType:="NVarChar(2)")>  _
    Public Property 高图() As String
        Get
            Return Me._高图
        End Get
        Set
            If (String.Equals(Me._高图, value) = false) Then
                Me.SendPropertyChanging
                Me._高图 = value
                Me.SendPropertyChanged("高图")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_低图", DbType:="NVarChar(2)")>  _
    Public Property 低图() As String
        Get
            Return Me._低图
        End Get
        Set
            If (String.Equals(Me._低图, value) = false) Then
                Me.SendPropertyChanging
                Me._低图 = value
                Me.SendPropertyChanged("低图")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Money NOT NULL, and no relation to 退後金額 or 金額 is enforced here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退款金額", DbType:="Money NOT NULL")>  _
    Public Property 退款金額() As Decimal
        Get
            Return Me._退款金額
        End Get
        Set
            If ((Me._退款金額 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._退款金額 = value
                Me.SendPropertyChanged("退款金額")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退後金額", DbType:="Money NOT NULL")>  _
    Public Property 退後金額() As Decimal
        Get
            Return Me._退後金額
        End Get
        Set
            If ((Me._退後金額 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._退後金額 = value
                Me.SendPropertyChanged("退後金額")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Int, compared with Nullable.Equals; it is distinct from the D11序號 key.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
    Public Property ID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_合版開立", DbType:="Bit NOT NULL")>  _
    Public Property 合版開立() As Boolean
        Get
            Return Me._合版開立
        End Get
        Set
            If ((Me._合版開立 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._合版開立 = value
                Me.SendPropertyChanged("合版開立")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable NVarChar(100); it is stored separately, and nothing here builds it from 產品編號 and
    ''' 產品品名.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_编号品名", DbType:="NVarChar(100)")>  _
    Public Property 编号品名() As String
        Get
            Return Me._编号品名
        End Get
        Set
            If (String.Equals(Me._编号品名, value) = false) Then
                Me.SendPropertyChanging
                Me._编号品名 = value
                Me.SendPropertyChanged("编号品名")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Overridable so a subclass can intercept the before-change notice; every setter calls it
    ''' before writing its field.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden delegate field VB generates for the event; testing
        ' it skips the raise when no DataContext or binding is listening.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            ' Passes the shared empty-name args, so a listener cannot tell from this event which
            ' property is changing; it must wait for PropertyChanged.
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Called after the field is written, so handlers that read the property see the new value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' A new args object is built for each raise, but only when a listener exists, so an
            ' untracked entity allocates nothing in its setters.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    ''' <summary>
    ''' Bindable with RefreshProperties.Repaint tells designers and property grids to redraw when it
    ''' changes; like every display property below, it is not a mapped column.
    ''' </summary>
    <System.ComponentModel.Bindable(true),  _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)>  _
    Public ReadOnly Property 簽核() As Boolean
        Get
            ' True exactly when 簽核日期 holds a value; clearing the date to Nothing turns it false,
            ' whatever 簽核人員 holds.
            Return _簽核日期.HasValue
        End Get
    End Property
    
    ''' <summary>
    ''' No PropertyChanged is raised under this name; a bound view sees it change only when it
    ''' reacts to the "訂圖" notice or refreshes the whole row.
    ''' </summary>
    <System.ComponentModel.Bindable(true),  _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)>  _
    Public ReadOnly Property 訂圖S() As String
        Get
            ' True gives "◎" and False gives "無"; there is no third outcome because the field is a
            ' plain Boolean.
            If _訂圖 = True Then
                Return "◎"
            Else
                Return "無"
            End If
        End Get
    End Property
    
    ''' <summary>
    ''' Calls the helper with _X42序號 on every read, with no caching, so repeated binding reads
    ''' repeat whatever work that helper does.
    ''' </summary>
    <System.ComponentModel.Bindable(true),  _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)>  _
    Public ReadOnly Property 本圖ToArray() As Byte()
        Get
            Return Gra_東莞2_本圖_ToArray(_X42序號)
        End Get
    End Property
    
    ''' <summary>
    ''' Same input and the same lack of caching as 本圖ToArray, so each get may produce a new Image
    ''' object.
    ''' </summary>
    <System.ComponentModel.Bindable(true),  _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)>  _
    Public ReadOnly Property 本圖ToImage() As Image
        Get
            Return Gra_東莞2_本圖_ToImage(_X42序號)
        End Get
    End Property
    
    ''' <summary>
    ''' Converts _進度製作 through Data_進度東莞; 進度出貨S uses the same helper, so both progress bytes share
    ''' one text mapping.
    ''' </summary>
    <System.ComponentModel.Bindable(true),  _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)>  _
    Public ReadOnly Property 進度製作S() As String
        Get
            Return Data_進度東莞(_進度製作)
        End Get
    End Property
    
    ''' <summary>
    ''' Same helper as 進度製作S, fed from _進度出貨 instead.
    ''' </summary>
    <System.ComponentModel.Bindable(true),  _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)>  _
    Public ReadOnly Property 進度出貨S() As String
        Get
            Return Data_進度東莞(_進度出貨)
        End Get
    End Property
    
    ''' <summary>
    ''' Passes only _客戶代號, while 客戶 below passes both the code and the short name to its own helper.
    ''' </summary>
    <System.ComponentModel.Bindable(true),  _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)>  _
    Public ReadOnly Property 代號() As String
        Get
            Return Data_東莞_客戶代號_X(_客戶代號)
        End Get
    End Property
    
    ''' <summary>
    ''' Both fields go to the helper, so a change to either one can change the text, yet neither
    ''' setter raises a notice under the name 客戶.
    ''' </summary>
    <System.ComponentModel.Bindable(true),  _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)>  _
    Public ReadOnly Property 客戶() As String
        Get
            Return Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
        End Get
    End Property
    
    <System.ComponentModel.Bindable(true),  _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)>  _
    Public ReadOnly Property 訂單分帳S() As String
        Get
            ' .Value on an empty Nullable throws InvalidOperationException, so this getter
            ' requires 訂單分帳 to hold a value. Enum.ToString gives the member name, or for a
            ' non-flags enum the digits when no member matches, for example "9".
            Return CType(_訂單分帳.Value, EI_訂單分帳).ToString
        End Get
    End Property
    
    <System.ComponentModel.Bindable(true),  _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)>  _
    Public ReadOnly Property 幣別S() As String
        Get
            ' Same .Value rule as 訂單分帳S, applied to 帳款幣別, and the same enum text rule for a value
            ' with no named member.
            Return CType(_帳款幣別.Value, EI_中心幣別).ToString
        End Get
    End Property
    
    <System.ComponentModel.Bindable(true),  _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)>  _
    Public ReadOnly Property 支付方式S() As String
        Get
            ' CInt parses the string field: "2" becomes enum member 2, a non-numeric string such
            ' as "A" throws InvalidCastException, and text like "2.5" is rounded before the cast.
            Return CType(CInt(_支付方式), EI_付款政策).ToString
        End Get
    End Property
    
    <System.ComponentModel.Bindable(true),  _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)>  _
    Public ReadOnly Property 結帳政策S() As String
        Get
            ' Byte casts straight to the enum, so any stored 0 to 255 produces text: a member
            ' name, or the digits when no member has that value.
            Return CType(_結帳政策, EI_結帳政策).ToString
        End Get
    End Property
    
    <System.ComponentModel.Bindable(true),  _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)>  _
    Public ReadOnly Property 稅別稅率S() As String
        Get
            ' Reads through the public properties rather than the fields, so a subclass sees the
            ' same values; 營業稅別 is cast to EI_稅別 and the nullable rate is passed unchanged.
            Return Data_稅別稅率(CType(營業稅別, EI_稅別), 營業稅率)
        End Get
    End Property
    
    <System.ComponentModel.Bindable(true),  _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)>  _
    Public ReadOnly Property 特徵S() As String
        Get
            ' The order of the five flags must match the helper's parameter order, because they
            ' are all Boolean and a swap would still compile.
            Return Data_東莞_特征(_特徵重做, _特徵打樣, _特徵急件, _特徵特采, _特徵代工)
        End Get
    End Property
    
    <System.ComponentModel.Bindable(true),  _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)>  _
    Public ReadOnly Property 工單編號S() As String
        Get
            ' Example: 工單編號 "W0012" with 工單筆數 3 gives "W0012(3)", while a count of 1 or 0 gives
            ' "W0012" alone.
            If _工單筆數 > 1 Then
                Return _工單編號 & "(" & _工單筆數.ToString & ")"
            Else
                Return _工單編號
            End If
        End Get
    End Property
    
    <System.ComponentModel.Bindable(true),  _
     System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)>  _
    Public ReadOnly Property 出貨單號S() As String
        Get
            ' The count is tested first, so with 出貨筆數 2 and 出貨單號X "S01" the result is "S01" plus
            ' any NChar padding, then "(2)", even when 出貨單號 is 0.
            If 出貨筆數 > 1 Then
                Return Vic.VFunction.IsNull(出貨單號X, "") & "(" & 出貨筆數.ToString & ")"
            ElseIf 出貨單號 > 0 Then
                Return Vic.VFunction.IsNull(出貨單號X, "")
            Else
                ' No count above 1 and no positive 出貨單號, for example a fresh entity with every
                ' default, yields an empty string rather than Nothing.
                Return String.Empty
            End If
        End Get
    End Property
End Class
End Namespace
