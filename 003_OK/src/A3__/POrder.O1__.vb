' Maps one row of the LINQ to SQL table "POrder.O1訂單" to an object, with one backing field per
' column and one property per field. Every column setter first compares the old and new values.
' When they differ it raises PropertyChanging, stores the value, then raises PropertyChanged, so
' the DataContext's change tracking sees the edit. Foreign-key columns are tied to EntityRef
' fields and are meant to be changed through their association properties once loaded. Detail rows
' live in an EntitySet whose callbacks keep each detail's back reference in step. The end of the
' class adds unmapped helpers that turn byte columns into enums and derive a date from the
' details.
Option Strict Off
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Namespace A3訂單
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="POrder.O1訂單")>  _
Public Class O1訂單
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	''' <summary>
	''' A single shared instance is reused by every order for every PropertyChanging event, so
	''' listeners are told that something is about to change but never which property.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _序號 As Integer
	
	Private _訂單號碼 As String
	
	Private _客戶代號 As String
	
	Private _接洽人員 As String
	
	Private _來源檔名 As String
	
	Private _入單來源 As Integer
	
	Private _服務業務 As Integer
	
	Private _助理業務 As Integer
	
	Private _訂單類別 As Byte
	
	Private _訂單日期 As Date
	
	Private _會員等級 As Integer
	
	Private _稅別o As Byte
	
	Private _未稅金額 As Decimal
	
	Private _送貨簽單o As Byte
	
	Private _發票方式o As Byte
	
	Private _發票號碼 As String
	
	Private _結帳方式o As Byte
	
	Private _支付方式 As String
	
	Private _說明 As String
	
	Private _備註 As String
	
	Private _應收月份 As String
	
	Private _進度o As Byte
	
	Private _收款金額 As Decimal
	
	Private _會員點數 As Decimal
	
	Private _發票日期 As Nullable(Of Date)
	
	''' <summary>
	''' Child detail rows of this order, joined on 序號 = O2訂單明細.O1序號 (see the association on db訂單明細).
	''' </summary>
	Private _db訂單明細 As EntitySet(Of O2訂單明細)
	
	''' <summary>
	''' Each EntityRef holds the related row for one foreign-key column and tracks whether it has
	''' been loaded or assigned; the key setters check that flag.
	''' </summary>
	Private _v客戶資料 As EntityRef(Of X11客戶資料)
	
	Private _v入單公司 As EntityRef(Of X91公司)
	
	Private _v服務業務 As EntityRef(Of X01人事資料)
	
	Private _v助理業務 As EntityRef(Of X01人事資料)
	
	Private _v會員等級 As EntityRef(Of XL1客戶等級)
	
	Public Sub New()
		MyBase.New
		' The add and remove callbacks are wired here once, so every detail later added to or
		' removed from db訂單明細 has its v訂單 reference set or cleared.
		Me._db訂單明細 = New EntitySet(Of O2訂單明細)(AddressOf Me.attach_db訂單明細, AddressOf Me.detach_db訂單明細)
		' CType(Nothing, ...) gives a default EntityRef that has no loaded or assigned value, so
		' the key properties can be set freely until an association is touched.
		Me._v客戶資料 = CType(Nothing,EntityRef(Of X11客戶資料))
		Me._v入單公司 = CType(Nothing,EntityRef(Of X91公司))
		Me._v服務業務 = CType(Nothing,EntityRef(Of X01人事資料))
		Me._v助理業務 = CType(Nothing,EntityRef(Of X01人事資料))
		Me._v會員等級 = CType(Nothing,EntityRef(Of XL1客戶等級))
	End Sub
	
    ''' <summary>
    ''' This is the identity primary key, generated by the database. A new order keeps 0 until
    ''' SubmitChanges inserts it, and AutoSync.OnInsert then reads the generated value back into
    ''' _序號.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property 序號() As Integer
		Get
			Return Me._序號
		End Get
		Set
			' Equal values return early so no notifications fire and the DataContext does not mark
			' the row as changed; every scalar setter below follows this pattern.
			If ((Me._序號 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._序號 = value
				Me.SendPropertyChanged("序號")
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單號碼", DbType:="VarChar(30) NOT NULL", CanBeNull:=false)>  _
	Public Property 訂單號碼() As String
		Get
			Return Me._訂單號碼
		End Get
		Set
			' The shared String.Equals accepts Nothing on either side, but Nothing and an empty
			' string count as different, so switching between them is recorded as a change.
			If (String.Equals(Me._訂單號碼, value) = false) Then
				Me.SendPropertyChanging
				Me._訂單號碼 = value
				Me.SendPropertyChanged("訂單號碼")
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
	Public Property 客戶代號() As String
		Get
			Return Me._客戶代號
		End Get
		Set
			If (String.Equals(Me._客戶代號, value) = false) Then
				' Once the customer entity is loaded or assigned, the key can no longer be written
				' directly, because the reference and the key would disagree; set v客戶資料 instead,
				' which rewrites this key itself.
				If Me._v客戶資料.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._客戶代號 = value
				Me.SendPropertyChanged("客戶代號")
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_接洽人員", DbType:="NVarChar(40)")>  _
	Public Property 接洽人員() As String
		Get
			Return Me._接洽人員
		End Get
		Set
			If (String.Equals(Me._接洽人員, value) = false) Then
				Me.SendPropertyChanging
				Me._接洽人員 = value
				Me.SendPropertyChanged("接洽人員")
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來源檔名", DbType:="NVarChar(250)")>  _
	Public Property 來源檔名() As String
		Get
			Return Me._來源檔名
		End Get
		Set
			If (String.Equals(Me._來源檔名, value) = false) Then
				Me.SendPropertyChanging
				Me._來源檔名 = value
				Me.SendPropertyChanged("來源檔名")
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_入單來源", DbType:="Int NOT NULL")>  _
	Public Property 入單來源() As Integer
		Get
			Return Me._入單來源
		End Get
		Set
			If ((Me._入單來源 = value)  _
						= false) Then
				' Same guard as 客戶代號: after v入單公司 is loaded or assigned, change the company
				' through v入單公司.
				If Me._v入單公司.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._入單來源 = value
				Me.SendPropertyChanged("入單來源")
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務業務", DbType:="Int NOT NULL")>  _
	Public Property 服務業務() As Integer
		Get
			Return Me._服務業務
		End Get
		Set
			If ((Me._服務業務 = value)  _
						= false) Then
				' Same guard as 客戶代號. Note that v服務業務's setter does not write this key, so the two
				' are kept apart.
				If Me._v服務業務.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._服務業務 = value
				Me.SendPropertyChanged("服務業務")
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_助理業務", DbType:="Int NOT NULL")>  _
	Public Property 助理業務() As Integer
		Get
			Return Me._助理業務
		End Get
		Set
			If ((Me._助理業務 = value)  _
						= false) Then
				If Me._v助理業務.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._助理業務 = value
				Me.SendPropertyChanged("助理業務")
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單類別", DbType:="TinyInt NOT NULL")>  _
	Public Property 訂單類別() As Byte
		Get
			Return Me._訂單類別
		End Get
		Set
			If ((Me._訂單類別 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._訂單類別 = value
				Me.SendPropertyChanged("訂單類別")
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單日期", DbType:="Date NOT NULL")>  _
	Public Property 訂單日期() As Date
		Get
			Return Me._訂單日期
		End Get
		Set
			If ((Me._訂單日期 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._訂單日期 = value
				Me.SendPropertyChanged("訂單日期")
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_會員等級", DbType:="Int NOT NULL")>  _
	Public Property 會員等級() As Integer
		Get
			Return Me._會員等級
		End Get
		Set
			If ((Me._會員等級 = value)  _
						= false) Then
				If Me._v會員等級.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._會員等級 = value
				Me.SendPropertyChanged("會員等級")
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅別o", DbType:="TinyInt NOT NULL")>  _
	Public Property 稅別() As Byte
		Get
			Return Me._稅別o
		End Get
		Set
			If ((Me._稅別o = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._稅別o = value
				Me.SendPropertyChanged("稅別")
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅金額", DbType:="Money NOT NULL")>  _
	Public Property 未稅金額() As Decimal
		Get
			Return Me._未稅金額
		End Get
		Set
			If ((Me._未稅金額 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._未稅金額 = value
				Me.SendPropertyChanged("未稅金額")
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨簽單o", DbType:="TinyInt NOT NULL")>  _
	Public Property 送貨簽單() As Byte
		Get
			Return Me._送貨簽單o
		End Get
		Set
			If ((Me._送貨簽單o = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._送貨簽單o = value
				Me.SendPropertyChanged("送貨簽單")
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票方式o", DbType:="TinyInt NOT NULL")>  _
	Public Property 發票方式() As Byte
		Get
			Return Me._發票方式o
		End Get
		Set
			If ((Me._發票方式o = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._發票方式o = value
				Me.SendPropertyChanged("發票方式")
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票號碼", DbType:="VarChar(20)")>  _
	Public Property 發票號碼() As String
		Get
			Return Me._發票號碼
		End Get
		Set
			If (String.Equals(Me._發票號碼, value) = false) Then
				Me.SendPropertyChanging
				Me._發票號碼 = value
				Me.SendPropertyChanged("發票號碼")
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結帳方式o", DbType:="TinyInt NOT NULL")>  _
	Public Property 結帳方式() As Byte
		Get
			Return Me._結帳方式o
		End Get
		Set
			If ((Me._結帳方式o = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._結帳方式o = value
				Me.SendPropertyChanged("結帳方式")
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_支付方式", DbType:="NVarChar(8) NOT NULL")>  _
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
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_說明", DbType:="NVarChar(200)")>  _
	Public Property 說明() As String
		Get
			Return Me._說明
		End Get
		Set
			If (String.Equals(Me._說明, value) = false) Then
				Me.SendPropertyChanging
				Me._說明 = value
				Me.SendPropertyChanged("說明")
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(200)")>  _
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
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應收月份", DbType:="Char(4)")>  _
	Public Property 應收月份() As String
		Get
			Return Me._應收月份
		End Get
		Set
			If (String.Equals(Me._應收月份, value) = false) Then
				Me.SendPropertyChanging
				Me._應收月份 = value
				Me.SendPropertyChanged("應收月份")
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度o", DbType:="TinyInt NOT NULL")>  _
	Public Property 進度() As Byte
		Get
			Return Me._進度o
		End Get
		Set
			If ((Me._進度o = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._進度o = value
				Me.SendPropertyChanged("進度")
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_收款金額", DbType:="Money NOT NULL")>  _
	Public Property 收款金額() As Decimal
		Get
			Return Me._收款金額
		End Get
		Set
			If ((Me._收款金額 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._收款金額 = value
				Me.SendPropertyChanged("收款金額")
			End If
		End Set
	End Property
	
    ''' <summary>
    ''' Decimal(5,1) holds at most four digits before the point and one after, so the stored range
    ''' is -9999.9 to 9999.9.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_會員點數", DbType:="Decimal(5,1) NOT NULL")>  _
	Public Property 會員點數() As Decimal
		Get
			Return Me._會員點數
		End Get
		Set
			If ((Me._會員點數 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._會員點數 = value
				Me.SendPropertyChanged("會員點數")
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票日期", DbType:="Date")>  _
	Public Property 發票日期() As Nullable(Of Date)
		Get
			Return Me._發票日期
		End Get
		Set
			' Nullable Equals treats two Nothing values as equal and Nothing against any date as
			' unequal, so clearing or first setting the date is recorded.
			If (Me._發票日期.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._發票日期 = value
				Me.SendPropertyChanged("發票日期")
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="O1訂單_O2訂單明細", Storage:="_db訂單明細", ThisKey:="序號", OtherKey:="O1序號")>  _
	Public Property db訂單明細() As EntitySet(Of O2訂單明細)
		Get
			Return Me._db訂單明細
		End Get
		Set
			' Assign replaces the contents of the existing set rather than the set object, so the
			' attach and detach callbacks wired in the constructor stay in effect.
			Me._db訂單明細.Assign(value)
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_O1訂單", Storage:="_v客戶資料", ThisKey:="客戶代號", OtherKey:="客戶代號", IsForeignKey:=true)>  _
	Public Property v客戶資料() As X11客戶資料
		Get
			Return Me._v客戶資料.Entity
		End Get
		Set
			Dim previousValue As X11客戶資料 = Me._v客戶資料.Entity
			' The OrElse part lets the first assignment go through even when the value equals the
			' current one, for example Nothing, as long as nothing has been loaded or assigned
			' yet, so the reference becomes marked as assigned.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._v客戶資料.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					' The reference is cleared before this order is removed from the old
					' customer's collection. If that removal sets this property back, it finds the
					' value already equal and stops instead of looping.
					Me._v客戶資料.Entity = Nothing
					previousValue.db訂單.Remove(Me)
				End If
				Me._v客戶資料.Entity = value
				If (Not (value) Is Nothing) Then
					value.db訂單.Add(Me)
					' The key field is written directly, skipping the key setter's guard and its
					' notifications, so 客戶代號 always matches the customer just assigned.
					Me._客戶代號 = value.客戶代號
				Else
					Me._客戶代號 = Nothing
				End If
				Me.SendPropertyChanged("v客戶資料")
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X91公司_O1訂單", Storage:="_v入單公司", ThisKey:="入單來源", OtherKey:="序號", IsForeignKey:=true)>  _
	Public Property v入單公司() As X91公司
		Get
			Return Me._v入單公司.Entity
		End Get
		Set
			Dim previousValue As X91公司 = Me._v入單公司.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._v入單公司.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._v入單公司.Entity = Nothing
					previousValue.db訂單.Remove(Me)
				End If
				Me._v入單公司.Entity = value
				If (Not (value) Is Nothing) Then
					value.db訂單.Add(Me)
					Me._入單來源 = value.序號
				Else
					' 入單來源 is an Integer, so Nothing stores 0. Clearing the company therefore
					' leaves the key at 0 rather than empty.
					Me._入單來源 = Nothing
				End If
				Me.SendPropertyChanged("v入單公司")
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X01人事資料_O1訂單", Storage:="_v服務業務", ThisKey:="服務業務", OtherKey:="序", IsForeignKey:=true)>  _
	Public Property v服務業務() As X01人事資料
		Get
			Return Me._v服務業務.Entity
		End Get
		Set
			' Unlike v客戶資料 and v入單公司, this setter only swaps the reference and raises
			' notifications. It does not write 服務業務 and touches no collection on the staff row;
			' v助理業務 and v會員等級 behave the same way.
			If (Object.Equals(Me._v服務業務.Entity, value) = false) Then
				Me.SendPropertyChanging
				Me._v服務業務.Entity = value
				Me.SendPropertyChanged("v服務業務")
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X01人事資料_O1訂單1", Storage:="_v助理業務", ThisKey:="助理業務", OtherKey:="序", IsForeignKey:=true)>  _
	Public Property v助理業務() As X01人事資料
		Get
			Return Me._v助理業務.Entity
		End Get
		Set
			If (Object.Equals(Me._v助理業務.Entity, value) = false) Then
				Me.SendPropertyChanging
				Me._v助理業務.Entity = value
				Me.SendPropertyChanged("v助理業務")
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="XL1客戶等級_O1訂單", Storage:="_v會員等級", ThisKey:="會員等級", OtherKey:="序", IsForeignKey:=true)>  _
	Public Property v會員等級() As XL1客戶等級
		Get
			Return Me._v會員等級.Entity
		End Get
		Set
			If (Object.Equals(Me._v會員等級.Entity, value) = false) Then
				Me.SendPropertyChanging
				Me._v會員等級.Entity = value
				Me.SendPropertyChanged("v會員等級")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		' PropertyChangingEvent is the hidden backing field that VB creates for the
		' PropertyChanging event. It is Nothing when no handler is attached, and the check skips
		' raising in that case.
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			' A new args object is made on every call so the property name reaches listeners,
			' unlike the shared empty args used for PropertyChanging.
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	''' <summary>
	''' Called by the EntitySet when a detail is added. The order raises PropertyChanging for
	''' itself, then points the detail's v訂單 at this order so both sides agree.
	''' </summary>
	Private Sub attach_db訂單明細(ByVal entity As O2訂單明細)
		Me.SendPropertyChanging
		entity.v訂單 = Me
	End Sub
	
	''' <summary>
	''' Called by the EntitySet when a detail is removed. It clears the detail's back reference so
	''' the detail no longer points at this order.
	''' </summary>
	Private Sub detach_db訂單明細(ByVal entity As O2訂單明細)
		Me.SendPropertyChanging
		entity.v訂單 = Nothing
	End Sub

    ''' <summary>
    ''' This property has no ColumnAttribute, so it is not persisted and cannot be used in a query
    ''' translated to SQL. It only reads 稅別, so change the tax type through the 稅別 byte.
    ''' </summary>
    Public ReadOnly Property 稅別E() As Vic.E0_營業稅別
        Get
            Return Vic.Func.EnumParse(Of Vic.E0_營業稅別)(稅別)
        End Get
    End Property


    Public ReadOnly Property 結帳方式E() As frm.A1.E0_結帳方式
        Get
            Return Vic.Func.EnumParse(Of frm.A1.E0_結帳方式)(結帳方式)
        End Get
    End Property


    Public ReadOnly Property 發票方式E() As frm.A1.E0_發票方式
        Get
            Return Vic.Func.EnumParse(Of frm.A1.E0_發票方式)(發票方式)
        End Get
    End Property

    ''' <summary>
    ''' The setter goes through the 訂單類別 property, not the field, so notifications and change
    ''' tracking still happen. An enum value outside 0 to 255 overflows in CByte.
    ''' </summary>
    Public Property 訂單類別E() As E1_訂單類別
        Get
            Return Vic.Func.EnumParse(Of E1_訂單類別)(訂單類別)
        End Get
        Set(ByVal value As E1_訂單類別)
            訂單類別 = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as 訂單類別E: reads and writes go through the mapped 進度 byte, so this property has
    ''' no storage of its own.
    ''' </summary>
    Public Property 進度E() As E1_訂單進度
        Get
            Return Vic.Func.EnumParse(Of E1_訂單進度)(進度)
        End Get
        Set(ByVal value As E1_訂單進度)
            進度 = CByte(value)
        End Set
    End Property

    Public ReadOnly Property 預交日期() As Date?
        Get
            ' Enumerating db訂單明細 loads all detail rows, sorts them in memory by 預交日期, and keeps
            ' the first. For example, with details due on the 5th and the 2nd, it returns the
            ' detail due on the 2nd.
            Dim r = Me.db訂單明細.OrderBy(Function(x) x.預交日期).FirstOrDefault
            ' With no detail rows FirstOrDefault yields Nothing, and because the return type is
            ' Date?, the result is an empty value rather than Date.MinValue.
            If r Is Nothing Then Return Nothing
            Return r.預交日期
        End Get
    End Property

End Class
End Namespace
