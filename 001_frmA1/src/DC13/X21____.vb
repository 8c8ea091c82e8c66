' Maps one row of table dbo.X21廠商資料 to an object for LINQ to SQL, keyed by 廠商代號, with one property
' per column plus links to related rows. Each mapped setter follows one pattern: compare with the
' stored value, raise PropertyChanging, store, then raise PropertyChanged with the property name,
' so listeners such as a DataContext or bound controls see the edit. The four EntityRef properties
' and the EntitySet of X23廠商帳務 join on 廠商代號, and their setters keep the other side's vX21廠商資料
' back-reference in step. The constructor creates these holders before any association is used.
' Unmapped properties at the end add a selection flag and enum or text views of byte columns.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports Vic
Namespace DC13
<Table(Name:="dbo.X21廠商資料")>  _
Public Class X21廠商資料
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	''' <summary>
	''' One shared instance serves every PropertyChanging event, since the event carries an empty
	''' property name and never needs a new argument object.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	#Region "主控欄  廠商代號"
	Private _廠商代號 As String
	
	''' <summary>
	''' Primary key and the join column for every association below, so the related rows are found
	''' through this value.
	''' </summary>
	<Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
	Public Property 廠商代號() As String
		Get
			Return Me._廠商代號
		End Get
		Set
			' The static String.Equals accepts Nothing on either side: assigning Nothing over
			' Nothing raises no events, while Nothing and "" count as different and do raise them.
			If (String.Equals(Me._廠商代號, value) = false) Then
				Me.SendPropertyChanging
				Me._廠商代號 = value
				Me.SendPropertyChanged("廠商代號")
			End If
		End set
	End Property

	#End Region

	#Region "單頭基本  廠商簡稱 廠商寶號 廠商分類 支票.. 統一.. 負責人"
	Private _廠商簡稱 As String
	
	Private _廠商寶號 As String
	
	Private _廠商分類 As String
	
	Private _支票抬頭 As String
	
	Private _發票抬頭 As String
	
	Private _統一編號 As String
	
	Private _負責人 As String

	<Column(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
	Public Property 廠商簡稱() As String
		Get
			Return Me._廠商簡稱
		End Get
		Set
			If (String.Equals(Me._廠商簡稱, value) = false) Then
				Me.SendPropertyChanging
				Me._廠商簡稱 = value
				Me.SendPropertyChanged("廠商簡稱")
			End If
		End set
	End Property
	
	<Column(Storage:="_廠商寶號", DbType:="NVarChar(40)")>  _
	Public Property 廠商寶號() As String
		Get
			Return Me._廠商寶號
		End Get
		Set
			If (String.Equals(Me._廠商寶號, value) = false) Then
				Me.SendPropertyChanging
				Me._廠商寶號 = value
				Me.SendPropertyChanged("廠商寶號")
			End If
		End set
	End Property
	
	<Column(Storage:="_廠商分類", DbType:="NVarChar(200)")>  _
	Public Property 廠商分類() As String
		Get
			Return Me._廠商分類
		End Get
		Set
			If (String.Equals(Me._廠商分類, value) = false) Then
				Me.SendPropertyChanging
				Me._廠商分類 = value
				Me.SendPropertyChanged("廠商分類")
			End If
		End set
	End Property
	
	<Column(Storage:="_支票抬頭", DbType:="NVarChar(40)")>  _
	Public Property 支票抬頭() As String
		Get
			Return Me._支票抬頭
		End Get
		Set
			If (String.Equals(Me._支票抬頭, value) = false) Then
				Me.SendPropertyChanging
				Me._支票抬頭 = value
				Me.SendPropertyChanged("支票抬頭")
			End If
		End set
	End Property
	
	<Column(Storage:="_發票抬頭", DbType:="NVarChar(40)")>  _
	Public Property 發票抬頭() As String
		Get
			Return Me._發票抬頭
		End Get
		Set
			If (String.Equals(Me._發票抬頭, value) = false) Then
				Me.SendPropertyChanging
				Me._發票抬頭 = value
				Me.SendPropertyChanged("發票抬頭")
			End If
		End set
	End Property
	
	<Column(Storage:="_統一編號", DbType:="VarChar(20)")>  _
	Public Property 統一編號() As String
		Get
			Return Me._統一編號
		End Get
		Set
			If (String.Equals(Me._統一編號, value) = false) Then
				Me.SendPropertyChanging
				Me._統一編號 = value
				Me.SendPropertyChanged("統一編號")
			End If
		End set
	End Property
	
	<Column(Storage:="_負責人", DbType:="NVarChar(8)")>  _
	Public Property 負責人() As String
		Get
			Return Me._負責人
		End Get
		Set
			If (String.Equals(Me._負責人, value) = false) Then
				Me.SendPropertyChanging
				Me._負責人 = value
				Me.SendPropertyChanged("負責人")
			End If
		End set
	End Property
	#End Region

	#Region "單頭左邊  接洽人員 郵遞區號 縣市鄉鎮 公司地址 公司網址 電子信箱"
	
	Private _電話 As String
	
	Private _傳真 As String
	
	Private _接洽人員 As String
	
	Private _郵遞區號 As String
	
	Private _縣市鄉鎮 As String
	
	Private _公司地址 As String
	
	Private _公司網址 As String
	
	Private _電子信箱 As String
	
	Private _備註 As String

	<Column(Storage:="_電話", DbType:="NVarChar(32)")>  _
	Public Property 電話() As String
		Get
			Return Me._電話
		End Get
		Set
			If (String.Equals(Me._電話, value) = false) Then
				Me.SendPropertyChanging
				Me._電話 = value
				Me.SendPropertyChanged("電話")
			End If
		End set
	End Property
	
	<Column(Storage:="_傳真", DbType:="NVarChar(32)")>  _
	Public Property 傳真() As String
		Get
			Return Me._傳真
		End Get
		Set
			If (String.Equals(Me._傳真, value) = false) Then
				Me.SendPropertyChanging
				Me._傳真 = value
				Me.SendPropertyChanged("傳真")
			End If
		End set
	End Property
	
	<Column(Storage:="_接洽人員", DbType:="NVarChar(MAX)")>  _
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
		End set
	End Property
	
	<Column(Storage:="_郵遞區號", DbType:="VarChar(6)")>  _
	Public Property 郵遞區號() As String
		Get
			Return Me._郵遞區號
		End Get
		Set
			If (String.Equals(Me._郵遞區號, value) = false) Then
				Me.SendPropertyChanging
				Me._郵遞區號 = value
				Me.SendPropertyChanged("郵遞區號")
			End If
		End set
	End Property
	
	<Column(Storage:="_縣市鄉鎮", DbType:="NVarChar(20)")>  _
	Public Property 縣市鄉鎮() As String
		Get
			Return Me._縣市鄉鎮
		End Get
		Set
			If (String.Equals(Me._縣市鄉鎮, value) = false) Then
				Me.SendPropertyChanging
				Me._縣市鄉鎮 = value
				Me.SendPropertyChanged("縣市鄉鎮")
			End If
		End set
	End Property
	
	<Column(Storage:="_公司地址", DbType:="NVarChar(60)")>  _
	Public Property 公司地址() As String
		Get
			Return Me._公司地址
		End Get
		Set
			If (String.Equals(Me._公司地址, value) = false) Then
				Me.SendPropertyChanging
				Me._公司地址 = value
				Me.SendPropertyChanged("公司地址")
			End If
		End set
	End Property
	
	<Column(Storage:="_公司網址", DbType:="NVarChar(60)")>  _
	Public Property 公司網址() As String
		Get
			Return Me._公司網址
		End Get
		Set
			If (String.Equals(Me._公司網址, value) = false) Then
				Me.SendPropertyChanging
				Me._公司網址 = value
				Me.SendPropertyChanged("公司網址")
			End If
		End set
	End Property
	
	<Column(Storage:="_電子信箱", DbType:="NVarChar(60)")>  _
	Public Property 電子信箱() As String
		Get
			Return Me._電子信箱
		End Get
		Set
			If (String.Equals(Me._電子信箱, value) = false) Then
				Me.SendPropertyChanging
				Me._電子信箱 = value
				Me.SendPropertyChanged("電子信箱")
			End If
		End set
	End Property
	
	<Column(Storage:="_備註", DbType:="NVarChar(MAX)")>  _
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
		End set
	End Property
	#End Region
	
	#Region "單頭右邊   營業稅.. 帳款幣別 結帳日 發包方式 暫停交易"
	''' <summary>
	''' Byte fields hold TinyInt columns (0 to 255); the enum and text views near the end of the
	''' class read _營業稅別, _帳款幣別 and _發包方式 directly.
	''' </summary>
	Private _營業稅別 As Byte
	
	Private _營業稅率 As Decimal
	
	Private _帳款幣別 As Byte
	
	Private _結帳日 As Byte
	
	Private _發包方式 As Byte
	
	Private _暫停交易 As System.Nullable(Of System.DateTime)

	<Column(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")>  _
	Public Property 營業稅別() As Byte
		Get
			Return Me._營業稅別
		End Get
		Set
			' Value types compare with "=", so re-assigning the same number raises no events.
			If ((Me._營業稅別 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._營業稅別 = value
				Me.SendPropertyChanged("營業稅別")
			End If
		End set
	End Property
	
	''' <summary>
	''' Decimal(5,2) leaves three digits before the point and two after: 5.00 or 999.99 fit the
	''' column, 1000 does not.
	''' </summary>
	<Column(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")>  _
	Public Property 營業稅率() As Decimal
		Get
			Return Me._營業稅率
		End Get
		Set
			If ((Me._營業稅率 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._營業稅率 = value
				Me.SendPropertyChanged("營業稅率")
			End If
		End set
	End Property
	
	<Column(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL")>  _
	Public Property 帳款幣別() As Byte
		Get
			Return Me._帳款幣別
		End Get
		Set
			If ((Me._帳款幣別 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._帳款幣別 = value
				Me.SendPropertyChanged("帳款幣別")
			End If
		End set
	End Property
	
	<Column(Storage:="_結帳日", DbType:="TinyInt NOT NULL")>  _
	Public Property 結帳日() As Byte
		Get
			Return Me._結帳日
		End Get
		Set
			If ((Me._結帳日 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._結帳日 = value
				Me.SendPropertyChanged("結帳日")
			End If
		End set
	End Property
	
	<Column(Storage:="_發包方式", DbType:="TinyInt NOT NULL")>  _
	Public Property 發包方式() As Byte
		Get
			Return Me._發包方式
		End Get
		Set
			If ((Me._發包方式 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._發包方式 = value
				Me.SendPropertyChanged("發包方式")
			End If
		End set
	End Property
	
	<Column(Storage:="_暫停交易", DbType:="Date")>  _
	Public Property 暫停交易() As System.Nullable(Of System.DateTime)
		Get
			Return Me._暫停交易
		End Get
		Set
			' Nullable Equals treats two empty values as equal, so clearing an already empty date
			' is silent, while clearing a set date raises both events.
			If (Me._暫停交易.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._暫停交易 = value
				Me.SendPropertyChanged("暫停交易")
			End If
		End set
	End Property

	#End Region

	#Region "單頭下方  標示圖 採購備註 廠商表尾"
	Private _標示圖 As Binary
	
	Private _採購備註 As String
	
	Private _廠商表尾 As String

	''' <summary>
	''' UpdateCheck.Never leaves this large binary column out of the optimistic concurrency
	''' comparison LINQ to SQL makes when it writes an update.
	''' </summary>
	<Column(Storage:="_標示圖", DbType:="VarBinary(MAX)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property 標示圖() As Binary
		Get
			Return Me._標示圖
		End Get
		Set
			' Object.Equals is used because the value is a reference type; it handles Nothing on
			' either side before comparing the two Binary objects.
			If (Object.Equals(Me._標示圖, value) = false) Then
				Me.SendPropertyChanging
				Me._標示圖 = value
				Me.SendPropertyChanged("標示圖")
			End If
		End set
	End Property
	
	<Column(Storage:="_採購備註", DbType:="NVarChar(MAX)")>  _
	Public Property 採購備註() As String
		Get
			Return Me._採購備註
		End Get
		Set
			If (String.Equals(Me._採購備註, value) = false) Then
				Me.SendPropertyChanging
				Me._採購備註 = value
				Me.SendPropertyChanged("採購備註")
			End If
		End set
	End Property
	
	<Column(Storage:="_廠商表尾", DbType:="NVarChar(MAX)")>  _
	Public Property 廠商表尾() As String
		Get
			Return Me._廠商表尾
		End Get
		Set
			If (String.Equals(Me._廠商表尾, value) = false) Then
				Me.SendPropertyChanging
				Me._廠商表尾 = value
				Me.SendPropertyChanged("廠商表尾")
			End If
		End set
	End Property
	#End Region

	#Region "主要  稅列成本 支付方式"
	
	Private _稅列成本 As Boolean
	
	Private _支付方式 As String

	<Column(Storage:="_稅列成本", DbType:="Bit NOT NULL")>  _
	Public Property 稅列成本() As Boolean
		Get
			Return Me._稅列成本
		End Get
		Set
			If ((Me._稅列成本 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._稅列成本 = value
				Me.SendPropertyChanged("稅列成本")
			End If
		End set
	End Property
	
	<Column(Storage:="_支付方式", DbType:="NVarChar(8)")>  _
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
		End set
	End Property
	#End Region

	#Region "一對一 X21廠商資料_X25廠商紙箱"
	''' <summary>
	''' Holder for the single related X25廠商紙箱 row; IsForeignKey is false here, so the matching key
	''' is kept on the X25廠商紙箱 side.
	''' </summary>
	Private _dbX25廠商紙箱 As EntityRef(Of X25廠商紙箱)

	<Association(Name:="X21廠商資料_X25廠商紙箱", Storage:="_dbX25廠商紙箱", ThisKey:="廠商代號", OtherKey:="廠商代號", IsUnique:=true, IsForeignKey:=false)>  _
	Public Property dbX25廠商紙箱() As X25廠商紙箱
		Get
			Return Me._dbX25廠商紙箱.Entity
		End Get
		Set
			Dim previousValue As X25廠商紙箱 = Me._dbX25廠商紙箱.Entity
			' The HasLoadedOrAssignedValue test lets the first assignment through even when the
			' value equals the current (empty) entity, so an explicit Nothing still marks the
			' reference as assigned.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._dbX25廠商紙箱.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging()
				' The old child is unlinked after this side is cleared: its vX21廠商資料 setter then
				' calls back into this property with Nothing, finds the previous value already
				' Nothing and equal, and stops, so the mutual calls do not recurse.
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._dbX25廠商紙箱.Entity = Nothing
					previousValue.vX21廠商資料 = Nothing
				End If
				' The entity is stored before value.vX21廠商資料 is set; when that setter calls back
				' with Me, this setter sees previousValue equal to value and does nothing, which
				' ends the round trip.
				Me._dbX25廠商紙箱.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.vX21廠商資料 = Me
				End If
				Me.SendPropertyChanged("dbX25廠商紙箱")
			End If
		End set
	End Property
	#End Region

	#Region "一對多 X21廠商資料_X23廠商帳務"
	Private _dbX23廠商帳務 As EntitySet(Of X23廠商帳務)

	''' <summary>
	''' One-to-many link: each X23廠商帳務 whose 廠商代號 equals this row's key belongs to this collection.
	''' </summary>
	<Association(Name:="X21廠商資料_X23廠商帳務", Storage:="_dbX23廠商帳務", ThisKey:="廠商代號", OtherKey:="廠商代號")>  _
	Public Property dbX23廠商帳務() As EntitySet(Of X23廠商帳務)
		Get
			Return Me._dbX23廠商帳務
		End Get
		Set
			' Assign replaces the collection's contents with the given items instead of swapping
			' the EntitySet instance, so the attach and detach callbacks set up in the constructor
			' keep applying.
			Me._dbX23廠商帳務.Assign(value)
		End set
	End Property
	#End Region

	#Region "一對一 X21廠商資料_X25廠商合版"
	Private _dbX25廠商合版 As EntityRef(Of X25廠商合版)

	''' <summary>
	''' Same one-to-one pattern as dbX25廠商紙箱: clear this side, unlink the old row, store the new
	''' one, then point its vX21廠商資料 back here.
	''' </summary>
	<Association(Name:="X21廠商資料_X25廠商合版", Storage:="_dbX25廠商合版", ThisKey:="廠商代號", OtherKey:="廠商代號", IsUnique:=true, IsForeignKey:=false)>  _
	Public Property dbX25廠商合版() As X25廠商合版
		Get
			Return Me._dbX25廠商合版.Entity
		End Get
		Set
			Dim previousValue As X25廠商合版 = Me._dbX25廠商合版.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._dbX25廠商合版.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging()
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._dbX25廠商合版.Entity = Nothing
					previousValue.vX21廠商資料 = Nothing
				End If
				Me._dbX25廠商合版.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.vX21廠商資料 = Me
				End If
				Me.SendPropertyChanged("dbX25廠商合版")
			End If
		End set
	End Property
	#End Region

	#Region "一對一 X21廠商資料_X25其他資料"
	Private _dbX25其他資料 As EntityRef(Of X25其他資料)

	''' <summary>
	''' Same one-to-one pattern as dbX25廠商紙箱, for the X25其他資料 row with the same 廠商代號.
	''' </summary>
	<Association(Name:="X21廠商資料_X25其他資料", Storage:="_dbX25其他資料", ThisKey:="廠商代號", OtherKey:="廠商代號", IsUnique:=true, IsForeignKey:=false)>  _
	Public Property dbX25其他資料() As X25其他資料
		Get
			Return Me._dbX25其他資料.Entity
		End Get
		Set
			Dim previousValue As X25其他資料 = Me._dbX25其他資料.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._dbX25其他資料.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging()
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._dbX25其他資料.Entity = Nothing
					previousValue.vX21廠商資料 = Nothing
				End If
				Me._dbX25其他資料.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.vX21廠商資料 = Me
				End If
				Me.SendPropertyChanged("dbX25其他資料")
			End If
		End set
	End Property
	#End Region

	#Region "一對一 X21廠商資料_X25東莞其他"
	Private _dbX25東莞其他 As EntityRef(Of X25東莞其他)

	''' <summary>
	''' Same one-to-one pattern as dbX25廠商紙箱, for the X25東莞其他 row with the same 廠商代號.
	''' </summary>
	<Association(Name:="X21廠商資料_X25東莞其他", Storage:="_dbX25東莞其他", ThisKey:="廠商代號", OtherKey:="廠商代號", IsUnique:=true, IsForeignKey:=false)>  _
	Public Property dbX25東莞其他() As X25東莞其他
		Get
			Return Me._dbX25東莞其他.Entity
		End Get
		Set
			Dim previousValue As X25東莞其他 = Me._dbX25東莞其他.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._dbX25東莞其他.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging()
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._dbX25東莞其他.Entity = Nothing
					previousValue.vX21廠商資料 = Nothing
				End If
				Me._dbX25東莞其他.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.vX21廠商資料 = Me
				End If
				Me.SendPropertyChanged("dbX25東莞其他")
			End If
		End set
	End Property
	#End Region

	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' The association holders are created here because every association getter and setter reads
	''' them; the EntitySet in particular must exist before dbX23廠商帳務 or Assign is used.
	''' </summary>
	Public Sub New()
		MyBase.New
		Me._dbX25廠商紙箱 = New EntityRef(Of X25廠商紙箱)()
		' The two callbacks run when an X23廠商帳務 is added to or removed from the set, so each
		' child's back-reference follows its membership.
		Me._dbX23廠商帳務 = New EntitySet(Of X23廠商帳務)(AddressOf Me.attach_dbX23廠商帳務, AddressOf Me.detach_dbX23廠商帳務)
		Me._dbX25廠商合版 = New EntityRef(Of X25廠商合版)()
		Me._dbX25其他資料 = New EntityRef(Of X25其他資料)()
		Me._dbX25東莞其他 = New EntityRef(Of X25東莞其他)()
	End Sub
	
	''' <summary>
	''' Every setter in the class calls this before storing a new value; it raises PropertyChanging
	''' only when at least one handler is attached.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing) ) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	''' <summary>
	''' Raised after the store with the property's own name, allocating a new argument object each
	''' time.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Not (Me.PropertyChangedEvent) Is Nothing) ) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	''' <summary>
	''' Runs when a child joins the set: this row's changing event is raised first, then the child's
	''' back-reference is pointed here.
	''' </summary>
	Private Sub attach_dbX23廠商帳務(ByVal entity As X23廠商帳務)
		Me.SendPropertyChanging
		entity.vX21廠商資料 = Me
	End Sub
	
	''' <summary>
	''' Runs when a child leaves the set and clears its back-reference to this row.
	''' </summary>
	Private Sub detach_dbX23廠商帳務(ByVal entity As X23廠商帳務)
		Me.SendPropertyChanging
		entity.vX21廠商資料 = Nothing
	End Sub

	#Region "選"
	''' <summary>
	''' Not a mapped column: a plain in-memory flag for selecting rows in bound views, never read
	''' from or written to the table; Repaint asks bound controls to redraw when it changes.
	''' </summary>
	<System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint) _
	, Bindable(True)> _
	Public Property 選 As Boolean
		Get
			Return m_check
		End Get
		Set(ByVal value As Boolean)
			m_check = value
		End Set
	End Property
	Private m_check As Boolean = False
	#End Region

	#Region "所有ENUM"
	''' <summary>
	''' Enum view of _發包方式; the setter writes the byte field directly, so, unlike 發包方式, it raises no
	''' PropertyChanging or PropertyChanged events.
	''' </summary>
	Public Property 發包方式E As E0_發包方式
		Get
			Return CType(_發包方式, E0_發包方式)
		End Get
		Set(ByVal value As E0_發包方式)
			_發包方式 = value
		End Set
	End Property
	Public ReadOnly Property 發包方式S As String
		Get
			' When the software identifier is "I" the text depends only on whether the byte is
			' zero: 0 gives "发內", and any other value, for example 3, gives "发外". In other cases
			' the enum member name is returned, and a byte that matches no member comes back as
			' its number in text, for example "7".
			If Vic.Mai_Module.Mai_軟體識別 = "I" Then
				If _發包方式 = 0 Then
					Return "发內"
				Else
					Return "发外"
				End If
			Else
				Return CType(_發包方式, E0_發包方式).ToString
			End If
		End Get
	End Property
	''' <summary>
	''' Enum view of the _帳款幣別 byte; like 發包方式E, its setter stores the field without raising change
	''' events.
	''' </summary>
	Public Property 幣別E As E0_幣別
		Get
			Return CType(_帳款幣別, E0_幣別)
		End Get
		Set(ByVal value As E0_幣別)
			_帳款幣別 = value
		End Set
	End Property
	''' <summary>
	''' Read-only enum view of _營業稅別; change the tax type through 營業稅別 so the change events are
	''' raised.
	''' </summary>
	Public ReadOnly Property 營業稅別E As E0_營業稅別
		Get
			Return _營業稅別
		End Get
	End Property
	#End Region

End Class
End Namespace
