' Maps database rows to .NET objects through LINQ to SQL attributes: two entity classes, each with
' one property per mapped column, and a DataContext that exposes queryable tables and wraps two
' stored procedures. A context is built from a connection, and its GetTable accessors return
' tables whose queries create entity instances. Each property setter raises PropertyChanging
' before it writes the field and PropertyChanged after, and only when the value really differs;
' change tracking and data binding both rely on that order. The VE15出庫存 entity also offers two
' read-only, bindable text properties derived from stored columns. With Option Strict Off,
' implicit narrowing conversions compile without complaint, so an assignment that loses data fails
' only at run time.
Option Strict Off
Option Explicit On

Imports System.Data.Linq
Imports System.Reflection

Namespace DC65
''' <summary>
''' Maps this class to the database object East.VE15出庫存, so a query over it selects only the columns
''' that carry a ColumnAttribute below. The other fields and the two computed read-only properties
''' at the end are not columns.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.VE15出庫存")>  _
Public Class VE15出庫存
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One shared instance with an empty property name is reused for every PropertyChanging event
    ''' in every row, so listeners learn that some property is about to change but not which one.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    ''' <summary>
    ''' Backs the primary key. Within one context, rows that share a D39序號 value resolve to the same
    ''' tracked object, so this value must be unique among the rows a query returns.
    ''' </summary>
    Private _D39序號 As Integer
    
    Private _工單編號 As String
    
    Private _工單組別 As Integer
    
    Private _特徵急件 As Boolean
    
    Private _製程名稱 As String
    
    Private _D13序號 As Integer
    
    ''' <summary>
    ''' Nullable because the column allows NULL. A missing date stays Nothing rather than becoming a
    ''' default Date.
    ''' </summary>
    Private _提料日期 As System.Nullable(Of Date)
    
    Private _提料人員 As Integer
    
    Private _提料姓名 As String
    
    Private _簽核日期 As System.Nullable(Of Date)
    
    Private _計價公式 As Integer
    
    Private _摘要 As String
    
    Private _出庫存 As Integer
    
    Private _採購量 As Integer
    
    Private _D13採購量 As Single
    
    Private _D11序號 As Integer
    
    Private _X42序號B As Integer
    
    ''' <summary>
    ''' Nullable Int column that is not the key. Reading it can give Nothing, so callers must check
    ''' HasValue before they use .Value.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)
    
    Private _產品編號 As String
    
    Private _產品品名 As String
    
    Private _编号品名 As String
    
    Private _产品类別 As String
    
    Private _配件分類 As String
    
    Private _產品型式 As String
    
    Private _低图 As String
    
    Private _高图 As String
    
    Private _庫存數量 As System.Nullable(Of Integer)
    
    Private _客戶代號 As String
    
    Private _訂單號碼 As String
    
    Private _訂單數量 As Integer
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The key is not database-generated, so the value always comes from the row as read or from
    ''' the caller. LINQ to SQL uses it to find the row when it writes an update or delete.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D39序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property D39序號() As Integer
        Get
            Return Me._D39序號
        End Get
        Set
            ' Integer equality guards the notification. Assigning the current value again raises
            ' no events and leaves the row unmarked as modified.
            If ((Me._D39序號 = value)  _
                        = false) Then
                ' Raised before the field changes so that a change tracker listening to
                ' PropertyChanging can copy the original value first. Moving it after the
                ' assignment would hand the tracker the new value as the original.
                Me.SendPropertyChanging
                Me._D39序號 = value
                Me.SendPropertyChanged("D39序號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NOT NULL with CanBeNull false, so this property must hold a non-Nothing string before a
    ''' submit. Nothing here enforces the 12-character VarChar limit; the database applies it when
    ''' the row is written.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false)>  _
    Public Property 工單編號() As String
        Get
            Return Me._工單編號
        End Get
        Set
            ' The shared String.Equals is an ordinal, case-sensitive comparison that also handles
            ' Nothing on either side. Changing "ab" to "AB" therefore raises both events, and
            ' replacing Nothing with Nothing raises none.
            If (String.Equals(Me._工單編號, value) = false) Then
                Me.SendPropertyChanging
                Me._工單編號 = value
                Me.SendPropertyChanged("工單編號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單組別", DbType:="Int NOT NULL")>  _
    Public Property 工單組別() As Integer
        Get
            Return Me._工單組別
        End Get
        Set
            If ((Me._工單組別 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._工單組別 = value
                Me.SendPropertyChanged("工單組別")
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property 製程名稱() As String
        Get
            Return Me._製程名稱
        End Get
        Set
            If (String.Equals(Me._製程名稱, value) = false) Then
                Me.SendPropertyChanging
                Me._製程名稱 = value
                Me.SendPropertyChanged("製程名稱")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D13序號", DbType:="Int NOT NULL")>  _
    Public Property D13序號() As Integer
        Get
            Return Me._D13序號
        End Get
        Set
            If ((Me._D13序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._D13序號 = value
                Me.SendPropertyChanged("D13序號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' SmallDateTime stores only to the minute. Seconds set on this value are not kept once the row
    ''' is written and read back.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_提料日期", DbType:="SmallDateTime")>  _
    Public Property 提料日期() As System.Nullable(Of Date)
        Get
            Return Me._提料日期
        End Get
        Set
            ' Nullable.Equals treats two Nothing values as equal, and Nothing against any date as
            ' different. The double negation reduces to "value differs", so the events fire only
            ' on a real change.
            If ((Me._提料日期.Equals(value) = false)  _
                        = true) Then
                Me.SendPropertyChanging
                Me._提料日期 = value
                Me.SendPropertyChanged("提料日期")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_提料人員", DbType:="Int NOT NULL")>  _
    Public Property 提料人員() As Integer
        Get
            Return Me._提料人員
        End Get
        Set
            If ((Me._提料人員 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._提料人員 = value
                Me.SendPropertyChanged("提料人員")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_提料姓名", DbType:="NVarChar(12)")>  _
    Public Property 提料姓名() As String
        Get
            Return Me._提料姓名
        End Get
        Set
            If (String.Equals(Me._提料姓名, value) = false) Then
                Me.SendPropertyChanging
                Me._提料姓名 = value
                Me.SendPropertyChanged("提料姓名")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike 提料日期, this column is DateTime, so it keeps time of day beyond minutes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核日期", DbType:="DateTime")>  _
    Public Property 簽核日期() As System.Nullable(Of Date)
        Get
            Return Me._簽核日期
        End Get
        Set
            If ((Me._簽核日期.Equals(value) = false)  _
                        = true) Then
                Me.SendPropertyChanging
                Me._簽核日期 = value
                Me.SendPropertyChanged("簽核日期")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價公式", DbType:="Int NOT NULL")>  _
    Public Property 計價公式() As Integer
        Get
            Return Me._計價公式
        End Get
        Set
            If ((Me._計價公式 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._計價公式 = value
                Me.SendPropertyChanged("計價公式")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="NVarChar(160)")>  _
    Public Property 摘要() As String
        Get
            Return Me._摘要
        End Get
        Set
            If (String.Equals(Me._摘要, value) = false) Then
                Me.SendPropertyChanging
                Me._摘要 = value
                Me.SendPropertyChanged("摘要")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出庫存", DbType:="Int NOT NULL")>  _
    Public Property 出庫存() As Integer
        Get
            Return Me._出庫存
        End Get
        Set
            If ((Me._出庫存 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._出庫存 = value
                Me.SendPropertyChanged("出庫存")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購量", DbType:="Int NOT NULL")>  _
    Public Property 採購量() As Integer
        Get
            Return Me._採購量
        End Get
        Set
            If ((Me._採購量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._採購量 = value
                Me.SendPropertyChanged("採購量")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Real maps to Single. The column holds a single-precision value, not an integer quantity.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D13採購量", DbType:="Real NOT NULL")>  _
    Public Property D13採購量() As Single
        Get
            Return Me._D13採購量
        End Get
        Set
            ' Exact floating-point comparison. Values that differ only in the last bit count as a
            ' change, and NaN never equals itself, so assigning NaN raises the events on every
            ' set.
            If ((Me._D13採購量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._D13採購量 = value
                Me.SendPropertyChanged("D13採購量")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D11序號", DbType:="Int NOT NULL")>  _
    Public Property D11序號() As Integer
        Get
            Return Me._D11序號
        End Get
        Set
            If ((Me._D11序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._D11序號 = value
                Me.SendPropertyChanged("D11序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號B", DbType:="Int NOT NULL")>  _
    Public Property X42序號B() As Integer
        Get
            Return Me._X42序號B
        End Get
        Set
            If ((Me._X42序號B = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._X42序號B = value
                Me.SendPropertyChanged("X42序號B")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Same Nothing-aware Equals guard as the nullable dates. For example, going from 5 to Nothing
    ''' raises both events, and going from Nothing to Nothing raises neither.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If ((Me._ID.Equals(value) = false)  _
                        = true) Then
                Me.SendPropertyChanging
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NOT NULL NVarChar(100). It takes Unicode text, unlike the VarChar columns 工單編號 and 客戶代號.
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_产品类別", DbType:="NVarChar(16)")>  _
    Public Property 产品类別() As String
        Get
            Return Me._产品类別
        End Get
        Set
            If (String.Equals(Me._产品类別, value) = false) Then
                Me.SendPropertyChanging
                Me._产品类別 = value
                Me.SendPropertyChanged("产品类別")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_配件分類", DbType:="NVarChar(16)")>  _
    Public Property 配件分類() As String
        Get
            Return Me._配件分類
        End Get
        Set
            If (String.Equals(Me._配件分類, value) = false) Then
                Me.SendPropertyChanging
                Me._配件分類 = value
                Me.SendPropertyChanged("配件分類")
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
    
    ''' <summary>
    ''' Both this column and 高图 are limited to two characters by the database; the property accepts
    ''' any length.
    ''' </summary>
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_庫存數量", DbType:="Int")>  _
    Public Property 庫存數量() As System.Nullable(Of Integer)
        Get
            Return Me._庫存數量
        End Get
        Set
            If ((Me._庫存數量.Equals(value) = false)  _
                        = true) Then
                Me.SendPropertyChanging
                Me._庫存數量 = value
                Me.SendPropertyChanged("庫存數量")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The raw stored code. The computed 客號 property below derives its displayed text from this
    ''' field.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set
            If (String.Equals(Me._客戶代號, value) = false) Then
                Me.SendPropertyChanging
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單數量", DbType:="Int NOT NULL")>  _
    Public Property 訂單數量() As Integer
        Get
            Return Me._訂單數量
        End Get
        Set
            If ((Me._訂單數量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._訂單數量 = value
                Me.SendPropertyChanged("訂單數量")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Every setter calls this before it writes, passing the shared empty-name arguments. Because
    ''' it is Overridable, a subclass can intercept the notification for all properties at once.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the compiler-provided backing delegate of the event, so the
        ' raise happens only when at least one handler is attached.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Allocates new arguments carrying the property's name on each call, so PropertyChanged,
    ''' unlike PropertyChanging, tells listeners exactly which property changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    ''' <summary>
    ''' RefreshProperties.Repaint asks a bound property grid or designer to redraw whenever this
    ''' value changes. Bindable marks the property as a candidate for data binding even though it
    ''' maps to no column.
    ''' </summary>
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)>  _
    <System.ComponentModel.Bindable(True)>  _
    Public ReadOnly Property 客號() As String
        Get
            ' Computed on every read by passing the stored 客戶代號 to Data_東莞.Data_東莞_客戶代號_X. No
            ' field caches the result, and setting 客戶代號 raises no PropertyChanged for 客號.
            Return Data_東莞.Data_東莞_客戶代號_X(Me._客戶代號)
        End Get
    End Property
    
    ''' <summary>
    ''' A read-only text form of 計價公式 for display. It is not a column, so queries cannot filter on
    ''' it in SQL.
    ''' </summary>
    <System.ComponentModel.Bindable(True)>  _
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)>  _
    Public ReadOnly Property 計價公式S() As String
        Get
            ' Converts the stored integer to EI_計價公式 and returns that type's ToString. The text
            ' shown therefore depends on how EI_計價公式 renders the number held in 計價公式.
            Return CType(Me._計價公式, EI_計價公式).ToString
        End Get
    End Property
    
End Class

End Namespace

''' <summary>
''' DatabaseAttribute names the database, and the context below exposes its tables and procedures.
''' The class sits outside the DC65 and DC66 namespaces, while the entity types it returns come from
''' DC66.
''' </summary>
<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="東莞利羽")>  _
Public Class DC66東莞配統DataContext
    Inherits System.Data.Linq.DataContext
    
    ''' <summary>
    ''' Built once and shared by every instance created through the constructors that take no
    ''' mapping source. Reading the mapping attributes is then done once, not once per context.
    ''' </summary>
    Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New System.Data.Linq.Mapping.AttributeMappingSource
    
    ''' <summary>
    ''' Uses the connection string stored in the application settings under 東莞利羽ConnectionString.
    ''' That setting must exist and be valid before the first query.
    ''' </summary>
    Public Sub New()
        MyBase.New(My.MySettings.Default.東莞利羽ConnectionString, mappingSource)
    End Sub
    
    ''' <summary>
    ''' Takes an explicit connection string, for example to target a different server, but keeps the
    ''' shared attribute mapping.
    ''' </summary>
    Public Sub New(ByVal connection As String)
        MyBase.New(connection, mappingSource)
    End Sub
    
    ''' <summary>
    ''' Uses a connection the caller already created, together with the shared attribute mapping.
    ''' </summary>
    Public Sub New(ByVal connection As System.Data.IDbConnection)
        MyBase.New(connection, mappingSource)
    End Sub
    
    ''' <summary>
    ''' Here the parameter named mappingSource hides the shared field, so the caller's mapping is
    ''' used instead of the attribute mapping.
    ''' </summary>
    Public Sub New(ByVal connection As String, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub
    
    Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub
    
    ''' <summary>
    ''' GetTable returns the context's table for the entity type. Queries built on it run only when
    ''' enumerated, and objects that come back are tracked by this context until SubmitChanges.
    ''' </summary>
    Public ReadOnly Property D46來料入庫() As System.Data.Linq.Table(Of DC66.D46來料入庫)
        Get
            Return Me.GetTable(Of DC66.D46來料入庫)
        End Get
    End Property
    
    Public ReadOnly Property D46來料入庫V() As System.Data.Linq.Table(Of DC66.D46來料入庫V)
        Get
            Return Me.GetTable(Of DC66.D46來料入庫V)
        End Get
    End Property
    
    Public ReadOnly Property VH33財務廠商月份() As System.Data.Linq.Table(Of DC66.VH33財務廠商月份)
        Get
            Return Me.GetTable(Of DC66.VH33財務廠商月份)
        End Get
    End Property
    
    Public ReadOnly Property VH34財務廠商年度() As System.Data.Linq.Table(Of DC66.VH34財務廠商年度)
        Get
            Return Me.GetTable(Of DC66.VH34財務廠商年度)
        End Get
    End Property
    
    Public ReadOnly Property VH35財務分帳月份() As System.Data.Linq.Table(Of DC66.VH35財務分帳月份)
        Get
            Return Me.GetTable(Of DC66.VH35財務分帳月份)
        End Get
    End Property
    
    Public ReadOnly Property VH36財務分帳年度() As System.Data.Linq.Table(Of DC66.VH36財務分帳年度)
        Get
            Return Me.GetTable(Of DC66.VH36財務分帳年度)
        End Get
    End Property
    
    Public ReadOnly Property D38訂金審核() As System.Data.Linq.Table(Of DC66.D38訂金審核)
        Get
            Return Me.GetTable(Of DC66.D38訂金審核)
        End Get
    End Property
    
    Public ReadOnly Property VH31採購摘要() As System.Data.Linq.Table(Of DC66.VH31採購摘要)
        Get
            Return Me.GetTable(Of DC66.VH31採購摘要)
        End Get
    End Property
    
    Public ReadOnly Property VH41訂金新增() As System.Data.Linq.Table(Of DC66.VH41訂金新增)
        Get
            Return Me.GetTable(Of DC66.VH41訂金新增)
        End Get
    End Property
    
    Public ReadOnly Property VH42訂金明细() As System.Data.Linq.Table(Of DC66.VH42訂金明细)
        Get
            Return Me.GetTable(Of DC66.VH42訂金明细)
        End Get
    End Property
    
    ''' <summary>
    ''' The FunctionAttribute name binds this method to the stored procedure East.Lsp_調整B1紙張.
    ''' Renaming the method is harmless, but the parameter list must keep matching the procedure.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="East.Lsp_調整B1紙張")>  _
    Public Function Lsp_調整B1紙張(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nnB1 As System.Nullable(Of Integer)) As Integer
        ' MethodInfo.GetCurrentMethod lets ExecuteMethodCall read this method's mapping
        ' attributes. Arguments are passed in declared order, and a Nothing nnB1 goes to the
        ' procedure as NULL.
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), nnB1)
        ' ReturnValue holds the procedure's integer return status, not a result set, and is cast
        ' to Integer here.
        Return CType((result.ReturnValue),Integer)
    End Function
    
    ''' <summary>
    ''' Same pattern as Lsp_調整B1紙張, bound to East.Lsp_調整MO採購 with one nullable Int argument nnMO.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="East.Lsp_調整MO採購")>  _
    Public Function Lsp_調整MO採購(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nnMO As System.Nullable(Of Integer)) As Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), nnMO)
        Return CType((result.ReturnValue),Integer)
    End Function
    
End Class

Namespace DC66
''' <summary>
''' Entity for the table East.D46來料入庫. It follows the same notify-before-and-after setter pattern as
''' VE15出庫存, but its key is generated by the database.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.D46來料入庫")>  _
Public Class D46來料入庫
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Shared empty-name arguments, as in VE15出庫存. PropertyChanging from this class also never
    ''' names the property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _序 As Integer
    
    Private _條碼號 As Integer
    
    Private _來料別 As Byte
    
    Private _日期 As Date
    
    Private _數量 As Integer
    
    Private _備品 As Integer
    
    Private _人員 As Integer
    
    Private _備註 As String
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' An IDENTITY key: the database assigns it. IsDbGenerated leaves it out of the INSERT, and
    ''' AutoSync.OnInsert reads the new value back after SubmitChanges, so before the first submit a
    ''' new object holds 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set
            ' The setter still raises events when AutoSync writes back the generated key, so bound
            ' views see 序 change from 0 to its assigned value.
            If ((Me._序 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_條碼號", DbType:="Int NOT NULL")>  _
    Public Property 條碼號() As Integer
        Get
            Return Me._條碼號
        End Get
        Set
            If ((Me._條碼號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._條碼號 = value
                Me.SendPropertyChanged("條碼號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TinyInt maps to Byte, which limits values to 0 through 255. Converting a larger Integer into
    ''' this property fails at run time rather than wrapping.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來料別", DbType:="TinyInt NOT NULL")>  _
    Public Property 來料別() As Byte
        Get
            Return Me._來料別
        End Get
        Set
            If ((Me._來料別 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._來料別 = value
                Me.SendPropertyChanged("來料別")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Non-nullable Date, so an instance never holds Nothing here. A new object defaults to
    ''' Date.MinValue until a value is assigned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_日期", DbType:="Date NOT NULL")>  _
    Public Property 日期() As Date
        Get
            Return Me._日期
        End Get
        Set
            ' Date equality compares time of day as well. Assigning the same day with a different
            ' time raises the events, even though the Date column stores only the day part.
            If ((Me._日期 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._日期 = value
                Me.SendPropertyChanged("日期")
            End If
        End Set
    End Property
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備品", DbType:="Int NOT NULL")>  _
    Public Property 備品() As Integer
        Get
            Return Me._備品
        End Get
        Set
            If ((Me._備品 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._備品 = value
                Me.SendPropertyChanged("備品")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_人員", DbType:="Int NOT NULL")>  _
    Public Property 人員() As Integer
        Get
            Return Me._人員
        End Get
        Set
            If ((Me._人員 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._人員 = value
                Me.SendPropertyChanged("人員")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The only nullable column in this table. Nothing is written as NULL, and the database limits
    ''' the text to 50 characters.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(50)")>  _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set
            If (String.Equals(Me._備註, value) = false) Then
                Me.SendPropertyChanging
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Same pre-change hook as in VE15出庫存. It must run before the field assignment in each setter
    ''' so that the original value can be captured.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Raised after the field holds the new value. Handlers reading the property during the event
    ''' see the updated value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
End Class

End Namespace
