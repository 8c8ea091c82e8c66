' Maps two database tables to LINQ to SQL entity classes: VPP合版明細 with its child order lines and
' process mappings, and C1大圖工單 with its order lines, process rows, machine type and vendor. Every
' column setter follows one pattern: compare, raise PropertyChanging with shared empty args,
' store, then raise PropertyChanged with the property name, which lets a DataContext track edits.
' EntitySet collections are built in each constructor with attach and detach callbacks that set or
' clear the back-reference on the child, so both sides of a relation stay in step. Read-only
' helpers turn stored numbers into enums through Vic.Func.EnumParse, and C1大圖工單 builds a barcode
' string from its creation time and packs option flags into the bits of 裱褙方式.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports VIC

Namespace A3訂單
''' <summary>
''' Entity for dbo.VPP合版明細, keyed by PP序號; both child collections are joined on that key, so PP序號 is
''' what ties rows in other tables to this one.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VPP合版明細")>  _
Public Class VPP合版明細
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	''' <summary>
	''' One shared instance with an empty property name is reused for every PropertyChanging event
	''' of every instance, so handlers cannot learn from it which property is about to change.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _PA1PP As Integer
	
	Private _PP序號 As Integer
	
	Private _品名 As String
	
	Private _單位 As String
	
	Private _任意數量 As Boolean
	
	Private _價格表 As Byte
	
	Private _價格區分 As Byte
	
	Private _類型 As Byte
	
	Private _免運費 As Boolean
	
	Private _主說明 As String
	
	Private _點數 As Decimal
	
	Private _公版 As Boolean
	
	Private _大圖 As Boolean
	
	Private _檔名代號 As String
	
	Private _計價參考 As Byte
	
	Private _參考序號 As System.Nullable(Of Integer)
	
	Private _倍率金額 As System.Nullable(Of Decimal)
	
	Private _說明 As String
	
	Private _耗材費 As System.Nullable(Of Integer)
	
	Private _列印寬度 As String
	
	Private _M1序號 As System.Nullable(Of Integer)
	
	Private _基本才 As System.Nullable(Of Integer)
	
	Private _價格位數 As Integer
	
	Private _價格取捨 As Byte
	
	Private _額外選單 As String
	
	Private _順序 As System.Nullable(Of Long)
	
	Private _免運費金額 As Integer
	
	Private _損耗寬度 As System.Nullable(Of Decimal)
	
	''' <summary>
	''' Holds the O2訂單明細 rows whose BPP序號 equals this PP序號; it is created in the constructor and
	''' never replaced, only refilled through Assign.
	''' </summary>
	Private _db訂單明細 As EntitySet(Of O2訂單明細)
	
	Private _db製程對應 As EntitySet(Of PAM製程對應)
	
	Public Sub New()
		MyBase.New
		' The callbacks run whenever an entity is added to or removed from the set, and they keep
		' each child's reference property pointing at this object; the sets must exist before any
		' getter runs, because the getters return the field without a null check.
		Me._db訂單明細 = New EntitySet(Of O2訂單明細)(AddressOf Me.attach_db訂單明細, AddressOf Me.detach_db訂單明細)
		Me._db製程對應 = New EntitySet(Of PAM製程對應)(AddressOf Me.attach_db製程對應, AddressOf Me.detach_db製程對應)
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PA1PP", DbType:="Int NOT NULL")>  _
	Public Property PA1PP() As Integer
		Get
			Return Me._PA1PP
		End Get
		Set
			' A setter with an equal value does nothing, so the entity is not marked as changed;
			' otherwise Changing is raised before the store, so a tracker can save the old value,
			' and Changed is raised after it.
			If ((Me._PA1PP = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._PA1PP = value
				Me.SendPropertyChanged("PA1PP")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Primary key, and ThisKey for both associations below; children in db訂單明細 and db製程對應 are
	''' matched against this value.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PP序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property PP序號() As Integer
		Get
			Return Me._PP序號
		End Get
		Set
			If ((Me._PP序號 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._PP序號 = value
				Me.SendPropertyChanged("PP序號")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名", DbType:="NVarChar(MAX)")>  _
	Public Property 品名() As String
		Get
			Return Me._品名
		End Get
		Set
			' The shared String.Equals accepts Nothing on either side; Nothing and an empty string
			' count as different, so switching between them raises both events.
			If (String.Equals(Me._品名, value) = false) Then
				Me.SendPropertyChanging
				Me._品名 = value
				Me.SendPropertyChanged("品名")
			End If
		End Set
	End Property
	
	''' <summary>
	''' CanBeNull false and NOT NULL mean a Nothing value is refused when changes are submitted, not
	''' here; the four-character limit is likewise left to the database.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4) NOT NULL", CanBeNull:=false)>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_任意數量", DbType:="Bit NOT NULL")>  _
	Public Property 任意數量() As Boolean
		Get
			Return Me._任意數量
		End Get
		Set
			If ((Me._任意數量 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._任意數量 = value
				Me.SendPropertyChanged("任意數量")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價格表", DbType:="TinyInt NOT NULL")>  _
	Public Property 價格表() As Byte
		Get
			Return Me._價格表
		End Get
		Set
			If ((Me._價格表 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._價格表 = value
				Me.SendPropertyChanged("價格表")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價格區分", DbType:="TinyInt NOT NULL")>  _
	Public Property 價格區分() As Byte
		Get
			Return Me._價格區分
		End Get
		Set
			If ((Me._價格區分 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._價格區分 = value
				Me.SendPropertyChanged("價格區分")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_類型", DbType:="TinyInt NOT NULL")>  _
	Public Property 類型() As Byte
		Get
			Return Me._類型
		End Get
		Set
			If ((Me._類型 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._類型 = value
				Me.SendPropertyChanged("類型")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_免運費", DbType:="Bit NOT NULL")>  _
	Public Property 免運費() As Boolean
		Get
			Return Me._免運費
		End Get
		Set
			If ((Me._免運費 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._免運費 = value
				Me.SendPropertyChanged("免運費")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_主說明", DbType:="NVarChar(MAX)")>  _
	Public Property 主說明() As String
		Get
			Return Me._主說明
		End Get
		Set
			If (String.Equals(Me._主說明, value) = false) Then
				Me.SendPropertyChanging
				Me._主說明 = value
				Me.SendPropertyChanged("主說明")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Decimal(5,1) keeps one decimal digit and at most four before the point, so the column holds
	''' values up to 9999.9; extra precision is lost when the value is written to the database.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_點數", DbType:="Decimal(5,1) NOT NULL")>  _
	Public Property 點數() As Decimal
		Get
			Return Me._點數
		End Get
		Set
			If ((Me._點數 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._點數 = value
				Me.SendPropertyChanged("點數")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公版", DbType:="Bit NOT NULL")>  _
	Public Property 公版() As Boolean
		Get
			Return Me._公版
		End Get
		Set
			If ((Me._公版 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._公版 = value
				Me.SendPropertyChanged("公版")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_大圖", DbType:="Bit NOT NULL")>  _
	Public Property 大圖() As Boolean
		Get
			Return Me._大圖
		End Get
		Set
			If ((Me._大圖 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._大圖 = value
				Me.SendPropertyChanged("大圖")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_檔名代號", DbType:="NVarChar(30)")>  _
	Public Property 檔名代號() As String
		Get
			Return Me._檔名代號
		End Get
		Set
			If (String.Equals(Me._檔名代號, value) = false) Then
				Me.SendPropertyChanging
				Me._檔名代號 = value
				Me.SendPropertyChanged("檔名代號")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價參考", DbType:="TinyInt NOT NULL")>  _
	Public Property 計價參考() As Byte
		Get
			Return Me._計價參考
		End Get
		Set
			If ((Me._計價參考 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._計價參考 = value
				Me.SendPropertyChanged("計價參考")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_參考序號", DbType:="Int")>  _
	Public Property 參考序號() As System.Nullable(Of Integer)
		Get
			Return Me._參考序號
		End Get
		Set
			' Nullable Equals treats two Nothing values as equal and Nothing as different from 0,
			' so clearing an already empty value raises no events.
			If (Me._參考序號.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._參考序號 = value
				Me.SendPropertyChanged("參考序號")
			End If
		End Set
	End Property
	
	''' <summary>
	''' SmallMoney has a narrower range than Decimal and only four decimal places; the setter does
	''' not check that range.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_倍率金額", DbType:="SmallMoney")>  _
	Public Property 倍率金額() As System.Nullable(Of Decimal)
		Get
			Return Me._倍率金額
		End Get
		Set
			If (Me._倍率金額.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._倍率金額 = value
				Me.SendPropertyChanged("倍率金額")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_說明", DbType:="NVarChar(60)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_耗材費", DbType:="Int")>  _
	Public Property 耗材費() As System.Nullable(Of Integer)
		Get
			Return Me._耗材費
		End Get
		Set
			If (Me._耗材費.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._耗材費 = value
				Me.SendPropertyChanged("耗材費")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_列印寬度", DbType:="NVarChar(30)")>  _
	Public Property 列印寬度() As String
		Get
			Return Me._列印寬度
		End Get
		Set
			If (String.Equals(Me._列印寬度, value) = false) Then
				Me.SendPropertyChanging
				Me._列印寬度 = value
				Me.SendPropertyChanged("列印寬度")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M1序號", DbType:="Int")>  _
	Public Property M1序號() As System.Nullable(Of Integer)
		Get
			Return Me._M1序號
		End Get
		Set
			If (Me._M1序號.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._M1序號 = value
				Me.SendPropertyChanged("M1序號")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本才", DbType:="Int")>  _
	Public Property 基本才() As System.Nullable(Of Integer)
		Get
			Return Me._基本才
		End Get
		Set
			If (Me._基本才.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._基本才 = value
				Me.SendPropertyChanged("基本才")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價格位數", DbType:="Int NOT NULL")>  _
	Public Property 價格位數() As Integer
		Get
			Return Me._價格位數
		End Get
		Set
			If ((Me._價格位數 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._價格位數 = value
				Me.SendPropertyChanged("價格位數")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價格取捨", DbType:="TinyInt NOT NULL")>  _
	Public Property 價格取捨() As Byte
		Get
			Return Me._價格取捨
		End Get
		Set
			If ((Me._價格取捨 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._價格取捨 = value
				Me.SendPropertyChanged("價格取捨")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_額外選單", DbType:="NVarChar(500)")>  _
	Public Property 額外選單() As String
		Get
			Return Me._額外選單
		End Get
		Set
			If (String.Equals(Me._額外選單, value) = false) Then
				Me.SendPropertyChanging
				Me._額外選單 = value
				Me.SendPropertyChanged("額外選單")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="BigInt")>  _
	Public Property 順序() As System.Nullable(Of Long)
		Get
			Return Me._順序
		End Get
		Set
			If (Me._順序.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._順序 = value
				Me.SendPropertyChanged("順序")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_免運費金額", DbType:="Int NOT NULL")>  _
	Public Property 免運費金額() As Integer
		Get
			Return Me._免運費金額
		End Get
		Set
			If ((Me._免運費金額 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._免運費金額 = value
				Me.SendPropertyChanged("免運費金額")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Nullable Decimal(5,1), same range as 點數 but allowed to be empty.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_損耗寬度", DbType:="Decimal(5,1)")>  _
	Public Property 損耗寬度() As System.Nullable(Of Decimal)
		Get
			Return Me._損耗寬度
		End Get
		Set
			If (Me._損耗寬度.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._損耗寬度 = value
				Me.SendPropertyChanged("損耗寬度")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Children are found by matching their BPP序號 to this PP序號; the setter never swaps the
	''' collection object.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VPP合版明細_O2訂單明細", Storage:="_db訂單明細", ThisKey:="PP序號", OtherKey:="BPP序號")>  _
	Public Property db訂單明細() As EntitySet(Of O2訂單明細)
		Get
			Return Me._db訂單明細
		End Get
		Set
			' Assign replaces the contents of the existing set, so the detach callback runs for
			' entities that are dropped and the attach callback for entities that are added.
			Me._db訂單明細.Assign(value)
		End Set
	End Property
	
	''' <summary>
	''' Both keys are named PP序號; process mappings are matched on the same key value.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VPP合版明細_PAM製程對應", Storage:="_db製程對應", ThisKey:="PP序號", OtherKey:="PP序號")>  _
	Public Property db製程對應() As EntitySet(Of PAM製程對應)
		Get
			Return Me._db製程對應
		End Get
		Set
			Me._db製程對應.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' PropertyChangingEvent is the delegate VB creates behind the PropertyChanging event; it is
	''' Nothing until a handler subscribes, and no event is raised then.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing) _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	''' <summary>
	''' A new args object is made per call so each event carries the property name; the Changing
	''' side instead reuses the shared empty one.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Not (Me.PropertyChangedEvent) Is Nothing) _
					= true) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	''' <summary>
	''' Called by the EntitySet when an order line is added; Changing is raised on this parent
	''' first, then the child's v合版明細V is pointed here so the child's key side follows the
	''' collection.
	''' </summary>
	Private Sub attach_db訂單明細(ByVal entity As O2訂單明細)
		Me.SendPropertyChanging
		entity.v合版明細V = Me
	End Sub
	
	''' <summary>
	''' Reverse of the attach callback: the child's reference is cleared when it leaves the
	''' collection.
	''' </summary>
	Private Sub detach_db訂單明細(ByVal entity As O2訂單明細)
		Me.SendPropertyChanging
		entity.v合版明細V = Nothing
	End Sub
	
	Private Sub attach_db製程對應(ByVal entity As PAM製程對應)
		Me.SendPropertyChanging
		entity.vPP合版V = Me
	End Sub
	
	Private Sub detach_db製程對應(ByVal entity As PAM製程對應)
		Me.SendPropertyChanging
		entity.vPP合版V = Nothing
	End Sub
	
	''' <summary>
	''' Converts the stored byte into the enum on each read; it stores nothing and raises no events,
	''' and Bindable marks it for data binding.
	''' </summary>
	<Bindable(true)>  _
	Public ReadOnly Property 價格表E() As frm.A1.E3_價格表
		Get
			Return Vic.Func.EnumParse(Of frm.A1.E3_價格表)(Me._價格表)
		End Get
	End Property
	
	<Bindable(true)>  _
	Public ReadOnly Property 價格區分E() As frm.A1.E3_價格區分
		Get
			Return Vic.Func.EnumParse(Of frm.A1.E3_價格區分)(Me._價格區分)
		End Get
	End Property
	
	''' <summary>
	''' 類型 is exposed as the 選單類型 enum, the same way as the other enum views.
	''' </summary>
	<Bindable(true)>  _
	Public ReadOnly Property 類型E() As frm.A1.E3_選單類型
		Get
			Return Vic.Func.EnumParse(Of frm.A1.E3_選單類型)(Me._類型)
		End Get
	End Property
	
	<Bindable(true)>  _
	Public ReadOnly Property 計價參考E() As frm.A1.E3_計價參考
		Get
			Return Vic.Func.EnumParse(Of frm.A1.E3_計價參考)(Me._計價參考)
		End Get
	End Property
End Class

''' <summary>
''' Entity for dbo.C1大圖工單, keyed by the identity column 序號; it owns order lines and process rows and
''' points to one machine type and one vendor.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.C1大圖工單")>  _
Public Class C1大圖工單
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	''' <summary>
	''' Shared empty-name args, reused for every Changing event, as in VPP合版明細.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _序號 As Integer
	
	Private _開單時間 As Date
	
	Private _裱褙方式 As Integer
	
	Private _機型代號 As String
	
	Private _班次 As String
	
	Private _廠商代號 As String
	
	Private _預交日期 As System.Nullable(Of Date)
	
	Private _急件備註 As String
	
	Private _出貨標示 As String
	
	Private _ColorR As Byte
	
	Private _ColorG As Byte
	
	Private _ColorB As Byte
	
	Private _BColorR As Byte
	
	Private _BColorG As Byte
	
	Private _BColorB As Byte
	
	Private _v訂單明細 As EntitySet(Of O2訂單明細)
	
	Private _db大圖製程 As EntitySet(Of C2大圖製程)
	
	''' <summary>
	''' EntityRef for the machine type looked up through 機型代號; it starts with no value and loads on
	''' first access or is filled by the v大圖機型 setter.
	''' </summary>
	Private _v大圖機型 As EntityRef(Of CA大圖機型)
	
	Private _v廠商資料 As EntityRef(Of X21廠商資料)
	
	Public Sub New()
		MyBase.New
		Me._v訂單明細 = New EntitySet(Of O2訂單明細)(AddressOf Me.attach_v訂單明細, AddressOf Me.detach_v訂單明細)
		Me._db大圖製程 = New EntitySet(Of C2大圖製程)(AddressOf Me.attach_db大圖製程, AddressOf Me.detach_db大圖製程)
		Me._v大圖機型 = New EntityRef(Of CA大圖機型)
		Me._v廠商資料 = New EntityRef(Of X21廠商資料)
	End Sub
	
	''' <summary>
	''' IsDbGenerated with AutoSync.OnInsert means the database assigns the identity and LINQ to SQL
	''' reads it back after insert; before SubmitChanges a new object holds 0, and children keyed on
	''' it only match after the insert.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property 序號() As Integer
		Get
			Return Me._序號
		End Get
		Set
			If ((Me._序號 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._序號 = value
				Me.SendPropertyChanged("序號")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Also filled by the database and read back on insert, so a new, unsaved object holds the
	''' default Date; Code128 and 條碼 use this value.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_開單時間", AutoSync:=AutoSync.OnInsert, DbType:="DateTime NOT NULL", IsDbGenerated:=true)>  _
	Public Property 開單時間() As Date
		Get
			Return Me._開單時間
		End Get
		Set
			If (Me._開單時間.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._開單時間 = value
				Me.SendPropertyChanged("開單時間")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裱褙方式", DbType:="Int NOT NULL")>  _
	Public Property 裱褙方式() As Integer
		Get
			Return Me._裱褙方式
		End Get
		Set
			If ((Me._裱褙方式 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._裱褙方式 = value
				Me.SendPropertyChanged("裱褙方式")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_機型代號", DbType:="NVarChar(8)")>  _
	Public Property 機型代號() As String
		Get
			Return Me._機型代號
		End Get
		Set
			If (String.Equals(Me._機型代號, value) = false) Then
				' Once the machine type reference is loaded or assigned, changing the raw key
				' throws ForeignKeyReferenceAlreadyHasValueException; the key must then be changed
				' by setting v大圖機型.
				If Me._v大圖機型.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._機型代號 = value
				Me.SendPropertyChanged("機型代號")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_班次", DbType:="NVarChar(10)")>  _
	Public Property 班次() As String
		Get
			Return Me._班次
		End Get
		Set
			If (String.Equals(Me._班次, value) = false) Then
				Me.SendPropertyChanging
				Me._班次 = value
				Me.SendPropertyChanged("班次")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")>  _
	Public Property 廠商代號() As String
		Get
			Return Me._廠商代號
		End Get
		Set
			If (String.Equals(Me._廠商代號, value) = false) Then
				' Same guard for the vendor key: after v廠商資料 has a loaded or assigned value, 廠商代號
				' cannot be set directly.
				If Me._v廠商資料.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._廠商代號 = value
				Me.SendPropertyChanged("廠商代號")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預交日期", DbType:="SmallDateTime")>  _
	Public Property 預交日期() As System.Nullable(Of Date)
		Get
			Return Me._預交日期
		End Get
		Set
			' SmallDateTime stores only to the minute, so seconds set here do not survive a round
			' trip through the database.
			If (Me._預交日期.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._預交日期 = value
				Me.SendPropertyChanged("預交日期")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_急件備註", DbType:="NVarChar(30)")>  _
	Public Property 急件備註() As String
		Get
			Return Me._急件備註
		End Get
		Set
			If (String.Equals(Me._急件備註, value) = false) Then
				Me.SendPropertyChanging
				Me._急件備註 = value
				Me.SendPropertyChanged("急件備註")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨標示", DbType:="NVarChar(20)")>  _
	Public Property 出貨標示() As String
		Get
			Return Me._出貨標示
		End Get
		Set
			If (String.Equals(Me._出貨標示, value) = false) Then
				Me.SendPropertyChanging
				Me._出貨標示 = value
				Me.SendPropertyChanged("出貨標示")
			End If
		End Set
	End Property
	
	''' <summary>
	''' ColorR, ColorG and ColorB, and the BColor trio below, hold the 0 to 255 channels of two
	''' colours as separate NOT NULL TinyInt columns.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ColorR", DbType:="TinyInt NOT NULL")>  _
	Public Property ColorR() As Byte
		Get
			Return Me._ColorR
		End Get
		Set
			If ((Me._ColorR = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ColorR = value
				Me.SendPropertyChanged("ColorR")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ColorG", DbType:="TinyInt NOT NULL")>  _
	Public Property ColorG() As Byte
		Get
			Return Me._ColorG
		End Get
		Set
			If ((Me._ColorG = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ColorG = value
				Me.SendPropertyChanged("ColorG")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ColorB", DbType:="TinyInt NOT NULL")>  _
	Public Property ColorB() As Byte
		Get
			Return Me._ColorB
		End Get
		Set
			If ((Me._ColorB = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ColorB = value
				Me.SendPropertyChanged("ColorB")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BColorR", DbType:="TinyInt NOT NULL")>  _
	Public Property BColorR() As Byte
		Get
			Return Me._BColorR
		End Get
		Set
			If ((Me._BColorR = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._BColorR = value
				Me.SendPropertyChanged("BColorR")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BColorG", DbType:="TinyInt NOT NULL")>  _
	Public Property BColorG() As Byte
		Get
			Return Me._BColorG
		End Get
		Set
			If ((Me._BColorG = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._BColorG = value
				Me.SendPropertyChanged("BColorG")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BColorB", DbType:="TinyInt NOT NULL")>  _
	Public Property BColorB() As Byte
		Get
			Return Me._BColorB
		End Get
		Set
			If ((Me._BColorB = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._BColorB = value
				Me.SendPropertyChanged("BColorB")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Order lines whose DC1序號 equals this 序號.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="C1大圖工單_O2訂單明細", Storage:="_v訂單明細", ThisKey:="序號", OtherKey:="DC1序號")>  _
	Public Property v訂單明細() As EntitySet(Of O2訂單明細)
		Get
			Return Me._v訂單明細
		End Get
		Set
			Me._v訂單明細.Assign(value)
		End Set
	End Property
	
	''' <summary>
	''' Process rows whose C1序號 equals this 序號.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="C1大圖工單_C2大圖製程", Storage:="_db大圖製程", ThisKey:="序號", OtherKey:="C1序號")>  _
	Public Property db大圖製程() As EntitySet(Of C2大圖製程)
		Get
			Return Me._db大圖製程
		End Get
		Set
			Me._db大圖製程.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="CA大圖機型_C1大圖工單", Storage:="_v大圖機型", ThisKey:="機型代號", OtherKey:="代號", IsForeignKey:=true)>  _
	Public Property v大圖機型() As CA大圖機型
		Get
			Return Me._v大圖機型.Entity
		End Get
		Set
			Dim previousValue As CA大圖機型 = Me._v大圖機型.Entity
			' The block also runs when the reference has never been loaded or assigned, so a first
			' assignment takes effect even if it equals the current value, such as Nothing over
			' Nothing.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._v大圖機型.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				' The old parent's reference is cleared and this object is removed from that
				' parent's db大圖工單 before the new parent is set, so this object is never left
				' listed under two machine types.
				If (Not (previousValue) Is Nothing) Then
					Me._v大圖機型.Entity = Nothing
					previousValue.db大圖工單.Remove(Me)
				End If
				Me._v大圖機型.Entity = value
				If (Not (value) Is Nothing) Then
					value.db大圖工單.Add(Me)
					' The key is copied straight into the field, not through the 機型代號 setter, so
					' that setter's foreign-key guard does not throw here and no separate event
					' for 機型代號 is raised.
					Me._機型代號 = value.代號
				Else
					' Assigning Nothing clears the key as well, leaving no machine type.
					Me._機型代號 = Nothing
				End If
				Me.SendPropertyChanged("v大圖機型")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X21廠商資料_C1大圖工單", Storage:="_v廠商資料", ThisKey:="廠商代號", OtherKey:="廠商代號", IsForeignKey:=true)>  _
	Public Property v廠商資料() As X21廠商資料
		Get
			Return Me._v廠商資料.Entity
		End Get
		Set
			' Setting the vendor changes only the reference and raises its events; 廠商代號 and any
			' collection on X21廠商資料 are not touched here.
			If (Object.Equals(Me._v廠商資料.Entity, value) = false) Then
				Me.SendPropertyChanging
				Me._v廠商資料.Entity = value
				Me.SendPropertyChanged("v廠商資料")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing) _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Not (Me.PropertyChangedEvent) Is Nothing) _
					= true) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	''' <summary>
	''' Runs when an order line joins v訂單明細 and points that line's v大圖工單 at this object.
	''' </summary>
	Private Sub attach_v訂單明細(ByVal entity As O2訂單明細)
		Me.SendPropertyChanging
		entity.v大圖工單 = Me
	End Sub
	
	Private Sub detach_v訂單明細(ByVal entity As O2訂單明細)
		Me.SendPropertyChanging
		entity.v大圖工單 = Nothing
	End Sub
	
	''' <summary>
	''' Same for process rows: adding one to db大圖製程 makes its v大圖工單 point here, and removing it
	''' clears that.
	''' </summary>
	Private Sub attach_db大圖製程(ByVal entity As C2大圖製程)
		Me.SendPropertyChanging
		entity.v大圖工單 = Me
	End Sub
	
	Private Sub detach_db大圖製程(ByVal entity As C2大圖製程)
		Me.SendPropertyChanging
		entity.v大圖工單 = Nothing
	End Sub
	
	''' <summary>
	''' The source text is 開單時間 formatted as yyyyMMddHHmm_ss plus three-digit milliseconds, always
	''' 18 characters: 12 digits, an underscore, 2 digits and 3 digits. It is handed to
	''' FontEncoder.Code128 with 0 and False, and a new encoder is made on each read.
	''' </summary>
	Public ReadOnly Property Code128() As String
		Get
			Dim fe As New FontEncoder
			Return fe.Code128(Me._開單時間.ToString("yyyyMMddHHmm_ss") + Me._開單時間.Millisecond.ToString("000"), 0, False)
		End Get
	End Property
	
	''' <summary>
	''' Returns the same value as Code128; unlike Code128 it carries Bindable for data binding.
	''' </summary>
	<Bindable(true)>  _
	Public ReadOnly Property 條碼() As String
		Get
			Dim fe As New FontEncoder
			Return fe.Code128(Me._開單時間.ToString("yyyyMMddHHmm_ss") + Me._開單時間.Millisecond.ToString("000"), 0, False)
		End Get
	End Property
	
	''' <summary>
	''' Reads the raw 裱褙方式 integer as an enum; RefreshProperties.Repaint asks designers to redraw
	''' after a change.
	''' </summary>
	<Bindable(true), _
	 RefreshProperties(RefreshProperties.Repaint)>  _
	Public ReadOnly Property 裱褙方式E() As frm.A1.E4_裱褙方式
		Get
			Return Vic.Func.EnumParse(Of frm.A1.E4_裱褙方式)(Me._裱褙方式)
		End Get
	End Property
	
	''' <summary>
	''' Flag stored in bit 16 of 裱褙方式; RefreshProperties.All tells a property grid to requery every
	''' property, so 裱褙方式E and the other flags show the new bits.
	''' </summary>
	<Bindable(true), _
	 RefreshProperties(RefreshProperties.All)>  _
	Public Property e抗UV處理() As Boolean
		Get
			' The enum value is turned back into an integer and masked with 16; any nonzero result
			' means the flag is set.
			Return ((CInt(Me.裱褙方式E) _
						And 16)  _
						<> 0)
		End Get
		Set
			' Or first forces the bit on, and Xor then turns it off only when value is False, so
			' the bit ends up matching value whatever it was before: 48 set to False gives 48 Or
			' 16 = 48, then 48 Xor 16 = 32. The other bits are kept.
			Me._裱褙方式 = (Me._裱褙方式 _
						Or 16)
			If (value = false) Then
				Me._裱褙方式 = (Me._裱褙方式 _
							Xor 16)
			End If
		End Set
	End Property
	
	''' <summary>
	''' Flag in bit 32 of 裱褙方式, read by masking with 32.
	''' </summary>
	<Bindable(true), _
	 RefreshProperties(RefreshProperties.All)>  _
	Public Property e長效型油墨() As Boolean
		Get
			Return ((CInt(Me.裱褙方式E) _
						And 32)  _
						<> 0)
		End Get
		Set
			' Same Or then Xor steps on bit 32: 16 set to True gives 16 Or 32 = 48 and stays 48,
			' and 48 set to False gives 48 Xor 32 = 16.
			Me._裱褙方式 = (Me._裱褙方式 _
						Or 32)
			If (value = false) Then
				Me._裱褙方式 = (Me._裱褙方式 _
							Xor 32)
			End If
		End Set
	End Property
	
	''' <summary>
	''' Flag in bit 128 of 裱褙方式, read by masking with 128.
	''' </summary>
	<Bindable(true), _
	 RefreshProperties(RefreshProperties.All)>  _
	Public Property e厚膜() As Boolean
		Get
			Return ((CInt(Me.裱褙方式E) _
						And 128)  _
						<> 0)
		End Get
		Set
			' Bit 128 is forced on, then cleared by Xor only when value is False: 160 set to False
			' gives 160 Or 128 = 160, then 160 Xor 128 = 32.
			Me._裱褙方式 = (Me._裱褙方式 _
						Or 128)
			If (value = false) Then
				Me._裱褙方式 = (Me._裱褙方式 _
							Xor 128)
			End If
		End Set
	End Property
End Class
End Namespace
