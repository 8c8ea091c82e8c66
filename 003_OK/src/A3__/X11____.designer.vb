Namespace A3訂單
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X11客戶資料")> _
	Partial Public Class X11客戶資料
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
		
        Private _客戶代號 As String

        Private _客戶簡稱 As String

        Private _客戶寶號 As String

        Private _客戶分類 As String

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

        Private _說明 As String

        Private _備註 As String

        Private _營業稅別 As Byte

        Private _營業稅率 As Decimal

        Private _業務歸屬 As Integer

        Private _開發業務 As Integer

        Private _服務業務 As Integer

        Private _助理業務 As Integer

        Private _美工人員 As Integer

        Private _大圖人員 As Integer

        Private _結帳日 As Byte

        Private _列印明細 As Boolean

        Private _不印單價 As Boolean

        Private _送貨方式 As Integer

        Private _送貨簽單 As Byte

        Private _客戶等級 As Integer

        Private _帳款幣別 As Byte

        Private _結帳方式 As Byte

        Private _發票方式 As Byte

        Private _支付方式 As String

        Private _帳單備註 As String

        Private _檔名前導 As String

        Private _暫停交易 As System.Nullable(Of Date)

        Private _查貨密碼 As String

        Private _傳檔帳號 As String

        Private _傳檔密碼 As String

        Private _交易控制 As Byte

        Private _不印標籤 As Boolean

        Private _傳檔網址 As String

        Private _出貨備註 As String

        Private _牌價等級 As String

        Private _業務組別 As Char

        Private _不秀等級 As Boolean

        Private _不秀金額 As Boolean

        Private _帳單排序 As Byte

        Private _帳單格式 As Byte

        Private _INVOICE As Byte

        Private _INVOICE首碼 As String

        Private _db送貨地點 As System.Data.Linq.EntitySet(Of X12送貨地點)

        Private _db訂單 As System.Data.Linq.EntitySet(Of O1訂單)

        Private _OT傳檔 As System.Data.Linq.EntitySet(Of OT傳檔)

        Private _db出貨單 As System.Data.Linq.EntitySet(Of S1出貨單)

        Private _db出貨單V As System.Data.Linq.EntitySet(Of VS1出貨單)

        Private _db訂單明細V As System.Data.Linq.EntitySet(Of VO訂單明細)

        Private _db預繳餘額 As System.Data.Linq.EntitySet(Of VSS出貨單結帳)

        Private _收款明細 As System.Data.Linq.EntitySet(Of 收款明細)

        Private _db出貨日結 As System.Data.Linq.EntitySet(Of VSD出貨日結)

        Private _v客戶折扣 As System.Data.Linq.EntitySet(Of X14客戶折扣)

        Private _X13客戶帳務 As System.Data.Linq.EntitySet(Of X13客戶帳務)

        Private _X42產品資料 As System.Data.Linq.EntitySet(Of X42產品資料)

        Private _v開發業務 As System.Data.Linq.EntityRef(Of X01人事資料)

        Private _v服務業務 As System.Data.Linq.EntityRef(Of X01人事資料)

        Private _v助理業務 As System.Data.Linq.EntityRef(Of X01人事資料)

        Private _v美工人員 As System.Data.Linq.EntityRef(Of X01人事資料)

        Private _db人事資料 As System.Data.Linq.EntityRef(Of X01人事資料)

        Private _v客戶等級 As System.Data.Linq.EntityRef(Of XL1客戶等級)

        Private _v業務歸屬 As System.Data.Linq.EntityRef(Of X91公司)

        Private _v送貨方式 As System.Data.Linq.EntityRef(Of SS送貨方式)

		
		Public Sub New()
			MyBase.New
            Me._db送貨地點 = New System.Data.Linq.EntitySet(Of X12送貨地點)(AddressOf Me.attach_db送貨地點, AddressOf Me.detach_db送貨地點)
            Me._db訂單 = New System.Data.Linq.EntitySet(Of O1訂單)(AddressOf Me.attach_db訂單, AddressOf Me.detach_db訂單)
            Me._OT傳檔 = New System.Data.Linq.EntitySet(Of OT傳檔)(AddressOf Me.attach_OT傳檔, AddressOf Me.detach_OT傳檔)
            Me._db出貨單 = New System.Data.Linq.EntitySet(Of S1出貨單)(AddressOf Me.attach_db出貨單, AddressOf Me.detach_db出貨單)
            Me._db出貨單V = New System.Data.Linq.EntitySet(Of VS1出貨單)(AddressOf Me.attach_db出貨單V, AddressOf Me.detach_db出貨單V)
            Me._db訂單明細V = New System.Data.Linq.EntitySet(Of VO訂單明細)(AddressOf Me.attach_db訂單明細V, AddressOf Me.detach_db訂單明細V)
            Me._db預繳餘額 = New System.Data.Linq.EntitySet(Of VSS出貨單結帳)(AddressOf Me.attach_db預繳餘額, AddressOf Me.detach_db預繳餘額)
            Me._收款明細 = New System.Data.Linq.EntitySet(Of 收款明細)(AddressOf Me.attach_收款明細, AddressOf Me.detach_收款明細)
            Me._db出貨日結 = New System.Data.Linq.EntitySet(Of VSD出貨日結)(AddressOf Me.attach_db出貨日結, AddressOf Me.detach_db出貨日結)
            Me._v客戶折扣 = New System.Data.Linq.EntitySet(Of X14客戶折扣)(AddressOf Me.attach_v客戶折扣, AddressOf Me.detach_v客戶折扣)
            Me._X13客戶帳務 = New System.Data.Linq.EntitySet(Of X13客戶帳務)(AddressOf Me.attach_X13客戶帳務, AddressOf Me.detach_X13客戶帳務)
            Me._X42產品資料 = New System.Data.Linq.EntitySet(Of X42產品資料)(AddressOf Me.attach_X42產品資料, AddressOf Me.detach_X42產品資料)
            Me._v開發業務 = Nothing
            Me._v服務業務 = Nothing
            Me._v助理業務 = Nothing
            Me._v美工人員 = Nothing
            Me._db人事資料 = Nothing
            Me._v客戶等級 = Nothing
            Me._v業務歸屬 = Nothing
            Me._v送貨方式 = Nothing
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶寶號", DbType:="NVarChar(40)")>  _
        Public Property 客戶寶號() As String
			Get
				Return Me._客戶寶號
			End Get
			Set
				If (String.Equals(Me._客戶寶號, value) = false) Then
					Me.SendPropertyChanging
					Me._客戶寶號 = value
					Me.SendPropertyChanged("客戶寶號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶分類", DbType:="NVarChar(8)")>  _
        Public Property 客戶分類() As String
			Get
				Return Me._客戶分類
			End Get
			Set
				If (String.Equals(Me._客戶分類, value) = false) Then
					Me.SendPropertyChanging
					Me._客戶分類 = value
					Me.SendPropertyChanged("客戶分類")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票抬頭", DbType:="NVarChar(40)")>  _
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
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_統一編號", DbType:="VarChar(20)")>  _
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
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_負責人", DbType:="NVarChar(8)")>  _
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
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電話", DbType:="NVarChar(32)")>  _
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
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳真", DbType:="NVarChar(32)")>  _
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
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_接洽人員", DbType:="NVarChar(MAX)")>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_郵遞區號", DbType:="VarChar(6)")>  _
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
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_縣市鄉鎮", DbType:="NVarChar(20)")>  _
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
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公司地址", DbType:="NVarChar(60)")>  _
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
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公司網址", DbType:="NVarChar(60)")>  _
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
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電子信箱", DbType:="NVarChar(60)")>  _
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
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_說明", DbType:="NVarChar(MAX)")>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(MAX)")>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")>  _
        Public Property 營業稅別() As Byte
			Get
				Return Me._營業稅別
			End Get
			Set
				If ((Me._營業稅別 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._營業稅別 = value
					Me.SendPropertyChanged("營業稅別")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")>  _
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
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務歸屬", DbType:="Int NOT NULL")>  _
        Public Property 業務歸屬() As Integer
			Get
				Return Me._業務歸屬
			End Get
			Set
				If ((Me._業務歸屬 = value)  _
							= false) Then
					If Me._v業務歸屬.HasLoadedOrAssignedValue Then
						Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
					End If
					Me.SendPropertyChanging
					Me._業務歸屬 = value
					Me.SendPropertyChanged("業務歸屬")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_開發業務", DbType:="Int NOT NULL")>  _
        Public Property 開發業務() As Integer
			Get
				Return Me._開發業務
			End Get
			Set
				If ((Me._開發業務 = value)  _
							= false) Then
					If Me._v開發業務.HasLoadedOrAssignedValue Then
						Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
					End If
					Me.SendPropertyChanging
					Me._開發業務 = value
					Me.SendPropertyChanged("開發業務")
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
					If Me._v服務業務.HasLoadedOrAssignedValue Then
						Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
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
						Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
					End If
					Me.SendPropertyChanging
					Me._助理業務 = value
					Me.SendPropertyChanged("助理業務")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_美工人員", DbType:="Int NOT NULL")>  _
        Public Property 美工人員() As Integer
			Get
				Return Me._美工人員
			End Get
			Set
				If ((Me._美工人員 = value)  _
							= false) Then
					If Me._v美工人員.HasLoadedOrAssignedValue Then
						Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
					End If
					Me.SendPropertyChanging
					Me._美工人員 = value
					Me.SendPropertyChanged("美工人員")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_大圖人員", DbType:="Int")>  _
        Public Property 大圖人員() As Integer
			Get
				Return Me._大圖人員
			End Get
			Set
				If ((Me._大圖人員 = value)  _
							= false) Then
					If Me._db人事資料.HasLoadedOrAssignedValue Then
						Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
					End If
					Me.SendPropertyChanging
					Me._大圖人員 = value
					Me.SendPropertyChanged("大圖人員")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結帳日", DbType:="TinyInt NOT NULL")>  _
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
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_列印明細", DbType:="Bit NOT NULL")>  _
        Public Property 列印明細() As Boolean
			Get
				Return Me._列印明細
			End Get
			Set
				If ((Me._列印明細 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._列印明細 = value
					Me.SendPropertyChanged("列印明細")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_不印單價", DbType:="Bit NOT NULL")>  _
        Public Property 不印單價() As Boolean
			Get
				Return Me._不印單價
			End Get
			Set
				If ((Me._不印單價 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._不印單價 = value
					Me.SendPropertyChanged("不印單價")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨方式", DbType:="Int NOT NULL")>  _
        Public Property 送貨方式() As Integer
			Get
				Return Me._送貨方式
			End Get
			Set
				If ((Me._送貨方式 = value)  _
							= false) Then
					If Me._v送貨方式.HasLoadedOrAssignedValue Then
						Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
					End If
					Me.SendPropertyChanging
					Me._送貨方式 = value
					Me.SendPropertyChanged("送貨方式")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨簽單", DbType:="TinyInt NOT NULL")>  _
        Public Property 送貨簽單() As Byte
			Get
				Return Me._送貨簽單
			End Get
			Set
				If ((Me._送貨簽單 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._送貨簽單 = value
					Me.SendPropertyChanged("送貨簽單")
				End If
			End Set
		End Property
		
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶等級", DbType:="TinyInt NOT NULL")> _
        Public Property 客戶等級() As Integer
            Get
                Return Me._客戶等級
            End Get
            Set(value As Integer)
				If ((Me._客戶等級 = value)  _
							= false) Then
					If Me._v客戶等級.HasLoadedOrAssignedValue Then
						Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
					End If
					Me.SendPropertyChanging
					Me._客戶等級 = value
					Me.SendPropertyChanged("客戶等級")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL")>  _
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
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結帳方式", DbType:="TinyInt NOT NULL")>  _
        Public Property 結帳方式() As Byte
			Get
				Return Me._結帳方式
			End Get
			Set
				If ((Me._結帳方式 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._結帳方式 = value
					Me.SendPropertyChanged("結帳方式")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票方式", DbType:="TinyInt NOT NULL")>  _
        Public Property 發票方式() As Byte
			Get
				Return Me._發票方式
			End Get
			Set
				If ((Me._發票方式 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._發票方式 = value
					Me.SendPropertyChanged("發票方式")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_支付方式", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳單備註", DbType:="NVarChar(MAX)")>  _
        Public Property 帳單備註() As String
			Get
				Return Me._帳單備註
			End Get
			Set
				If (String.Equals(Me._帳單備註, value) = false) Then
					Me.SendPropertyChanging
					Me._帳單備註 = value
					Me.SendPropertyChanged("帳單備註")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_檔名前導", DbType:="NVarChar(2)")>  _
        Public Property 檔名前導() As String
			Get
				Return Me._檔名前導
			End Get
			Set
				If (String.Equals(Me._檔名前導, value) = false) Then
					Me.SendPropertyChanging
					Me._檔名前導 = value
					Me.SendPropertyChanged("檔名前導")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_暫停交易", DbType:="Date")>  _
        Public Property 暫停交易() As System.Nullable(Of Date)
			Get
				Return Me._暫停交易
			End Get
			Set
				If (Me._暫停交易.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._暫停交易 = value
					Me.SendPropertyChanged("暫停交易")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_查貨密碼", DbType:="VarChar(16)")>  _
        Public Property 查貨密碼() As String
			Get
				Return Me._查貨密碼
			End Get
			Set
				If (String.Equals(Me._查貨密碼, value) = false) Then
					Me.SendPropertyChanging
					Me._查貨密碼 = value
					Me.SendPropertyChanged("查貨密碼")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳檔帳號", DbType:="VarChar(16)")>  _
        Public Property 傳檔帳號() As String
			Get
				Return Me._傳檔帳號
			End Get
			Set
				If (String.Equals(Me._傳檔帳號, value) = false) Then
					Me.SendPropertyChanging
					Me._傳檔帳號 = value
					Me.SendPropertyChanged("傳檔帳號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳檔密碼", DbType:="VarChar(16)")>  _
        Public Property 傳檔密碼() As String
			Get
				Return Me._傳檔密碼
			End Get
			Set
				If (String.Equals(Me._傳檔密碼, value) = false) Then
					Me.SendPropertyChanging
					Me._傳檔密碼 = value
					Me.SendPropertyChanged("傳檔密碼")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_交易控制", DbType:="TinyInt NOT NULL")>  _
        Public Property 交易控制() As Byte
			Get
				Return Me._交易控制
			End Get
			Set
				If ((Me._交易控制 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._交易控制 = value
					Me.SendPropertyChanged("交易控制")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_不印標籤", DbType:="Bit NOT NULL")>  _
        Public Property 不印標籤() As Boolean
			Get
				Return Me._不印標籤
			End Get
			Set
				If ((Me._不印標籤 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._不印標籤 = value
					Me.SendPropertyChanged("不印標籤")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳檔網址", DbType:="NVarChar(50)")>  _
        Public Property 傳檔網址() As String
			Get
				Return Me._傳檔網址
			End Get
			Set
				If (String.Equals(Me._傳檔網址, value) = false) Then
					Me.SendPropertyChanging
					Me._傳檔網址 = value
					Me.SendPropertyChanged("傳檔網址")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨備註", DbType:="NVarChar(200)")>  _
        Public Property 出貨備註() As String
			Get
				Return Me._出貨備註
			End Get
			Set
				If (String.Equals(Me._出貨備註, value) = false) Then
					Me.SendPropertyChanging
					Me._出貨備註 = value
					Me.SendPropertyChanged("出貨備註")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_牌價等級", DbType:="NVarChar(8)")>  _
        Public Property 牌價等級() As String
			Get
				Return Me._牌價等級
			End Get
			Set
				If (String.Equals(Me._牌價等級, value) = false) Then
					Me.SendPropertyChanging
					Me._牌價等級 = value
					Me.SendPropertyChanged("牌價等級")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務組別", DbType:="NChar(1) NOT NULL")>  _
        Public Property 業務組別() As Char
			Get
				Return Me._業務組別
			End Get
			Set
				If ((Me._業務組別 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._業務組別 = value
					Me.SendPropertyChanged("業務組別")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_不秀等級", DbType:="Bit NOT NULL")>  _
        Public Property 不秀等級() As Boolean
			Get
				Return Me._不秀等級
			End Get
			Set
				If ((Me._不秀等級 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._不秀等級 = value
					Me.SendPropertyChanged("不秀等級")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_不秀金額", DbType:="Bit NOT NULL")>  _
        Public Property 不秀金額() As Boolean
			Get
				Return Me._不秀金額
			End Get
			Set
				If ((Me._不秀金額 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._不秀金額 = value
					Me.SendPropertyChanged("不秀金額")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳單排序", DbType:="TinyInt NOT NULL")>  _
        Public Property 帳單排序() As Byte
			Get
				Return Me._帳單排序
			End Get
			Set
				If ((Me._帳單排序 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._帳單排序 = value
					Me.SendPropertyChanged("帳單排序")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳單格式", DbType:="TinyInt NOT NULL")>  _
        Public Property 帳單格式() As Byte
			Get
				Return Me._帳單格式
			End Get
			Set
				If ((Me._帳單格式 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._帳單格式 = value
					Me.SendPropertyChanged("帳單格式")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_INVOICE", DbType:="TinyInt NOT NULL")>  _
        Public Property INVOICE() As Byte
			Get
				Return Me._INVOICE
			End Get
			Set
				If ((Me._INVOICE = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._INVOICE = value
					Me.SendPropertyChanged("INVOICE")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_INVOICE首碼", DbType:="NVarChar(8)")>  _
        Public Property INVOICE首碼() As String
			Get
				Return Me._INVOICE首碼
			End Get
			Set
				If (String.Equals(Me._INVOICE首碼, value) = false) Then
					Me.SendPropertyChanging
					Me._INVOICE首碼 = value
					Me.SendPropertyChanged("INVOICE首碼")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_X12送貨地點", Storage:="_db送貨地點", ThisKey:="客戶代號", OtherKey:="客戶代號")>  _
        Public Property db送貨地點() As System.Data.Linq.EntitySet(Of X12送貨地點)
			Get
				Return Me._db送貨地點
			End Get
			Set
				Me._db送貨地點.Assign(value)
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_O1訂單", Storage:="_db訂單", ThisKey:="客戶代號", OtherKey:="客戶代號")>  _
        Public Property db訂單() As System.Data.Linq.EntitySet(Of O1訂單)
			Get
				Return Me._db訂單
			End Get
			Set
				Me._db訂單.Assign(value)
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_OT傳檔", Storage:="_OT傳檔", ThisKey:="客戶代號", OtherKey:="客戶代號")>  _
        Public Property db傳檔() As System.Data.Linq.EntitySet(Of OT傳檔)
			Get
				Return Me._OT傳檔
			End Get
			Set
				Me._OT傳檔.Assign(value)
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_S1出貨單", Storage:="_db出貨單", ThisKey:="客戶代號", OtherKey:="客戶代號")>  _
        Public Property db出貨單() As System.Data.Linq.EntitySet(Of S1出貨單)
			Get
				Return Me._db出貨單
			End Get
			Set
				Me._db出貨單.Assign(value)
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_VS1出貨單", Storage:="_db出貨單V", ThisKey:="客戶代號", OtherKey:="客戶代號")>  _
        Public Property db出貨單V() As System.Data.Linq.EntitySet(Of VS1出貨單)
			Get
				Return Me._db出貨單V
			End Get
			Set
				Me._db出貨單V.Assign(value)
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_VO訂單明細", Storage:="_db訂單明細V", ThisKey:="客戶代號", OtherKey:="客戶代號")>  _
        Public Property db訂單明細V() As System.Data.Linq.EntitySet(Of VO訂單明細)
			Get
				Return Me._db訂單明細V
			End Get
			Set
				Me._db訂單明細V.Assign(value)
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_VSS出貨單結帳", Storage:="_db預繳餘額", ThisKey:="客戶代號", OtherKey:="客戶代號")>  _
        Public Property db出貨單結帳() As System.Data.Linq.EntitySet(Of VSS出貨單結帳)
			Get
				Return Me._db預繳餘額
			End Get
			Set
				Me._db預繳餘額.Assign(value)
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_收款明細", Storage:="_收款明細", ThisKey:="客戶代號", OtherKey:="客戶代號")>  _
        Public Property db收款明細() As System.Data.Linq.EntitySet(Of 收款明細)
			Get
				Return Me._收款明細
			End Get
			Set
				Me._收款明細.Assign(value)
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_VSD出貨日結", Storage:="_db出貨日結", ThisKey:="客戶代號", OtherKey:="客戶代號")>  _
        Public Property db出貨日結() As System.Data.Linq.EntitySet(Of VSD出貨日結)
			Get
				Return Me._db出貨日結
			End Get
			Set
				Me._db出貨日結.Assign(value)
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_X14客戶折扣", Storage:="_v客戶折扣", ThisKey:="客戶代號", OtherKey:="客戶代號")>  _
        Public Property db客戶折扣() As System.Data.Linq.EntitySet(Of X14客戶折扣)
			Get
				Return Me._v客戶折扣
			End Get
			Set
				Me._v客戶折扣.Assign(value)
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_X13客戶帳務", Storage:="_X13客戶帳務", ThisKey:="客戶代號", OtherKey:="客戶代號")>  _
        Public Property X13客戶帳務() As System.Data.Linq.EntitySet(Of X13客戶帳務)
			Get
				Return Me._X13客戶帳務
			End Get
			Set
				Me._X13客戶帳務.Assign(value)
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_X42產品資料", Storage:="_X42產品資料", ThisKey:="客戶代號", OtherKey:="客戶代號")>  _
        Public Property db產品資料() As System.Data.Linq.EntitySet(Of X42產品資料)
			Get
				Return Me._X42產品資料
			End Get
			Set
				Me._X42產品資料.Assign(value)
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X01人事資料_X11客戶資料", Storage:="_v開發業務", ThisKey:="開發業務", OtherKey:="序", IsForeignKey:=true)>  _
        Public Property v開發業務() As X01人事資料
			Get
				Return Me._v開發業務.Entity
			End Get
			Set
                If (Object.Equals(Me._v開發業務.Entity, value) = false) Then
					Me.SendPropertyChanging
					Me._v開發業務.Entity = value
					Me.SendPropertyChanged("v開發業務")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X01人事資料_X11客戶資料1", Storage:="_v服務業務", ThisKey:="服務業務", OtherKey:="序", IsForeignKey:=true)>  _
        Public Property v服務業務() As X01人事資料
			Get
				Return Me._v服務業務.Entity
			End Get
			Set
                If (Object.Equals(Me._v服務業務.Entity, value) = false) Then
					Me.SendPropertyChanging
					Me._v服務業務.Entity = value
					Me.SendPropertyChanged("v服務業務")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X01人事資料_X11客戶資料2", Storage:="_v助理業務", ThisKey:="助理業務", OtherKey:="序", IsForeignKey:=true)>  _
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
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X01人事資料_X11客戶資料3", Storage:="_v美工人員", ThisKey:="美工人員", OtherKey:="序", IsForeignKey:=true)>  _
        Public Property v美工人員() As X01人事資料
			Get
				Return Me._v美工人員.Entity
			End Get
			Set
                If (Object.Equals(Me._v美工人員.Entity, value) = false) Then
					Me.SendPropertyChanging
					Me._v美工人員.Entity = value
					Me.SendPropertyChanged("v美工人員")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X01人事資料_X11客戶資料4", Storage:="_db人事資料", ThisKey:="大圖人員", OtherKey:="序", IsForeignKey:=true)>  _
        Public Property v大圖人員() As X01人事資料
			Get
				Return Me._db人事資料.Entity
			End Get
			Set
                If (Object.Equals(Me._db人事資料.Entity, value) = false) Then
					Me.SendPropertyChanging
					Me._db人事資料.Entity = value
					Me.SendPropertyChanged("v大圖人員")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="XL1客戶等級_X11客戶資料", Storage:="_v客戶等級", ThisKey:="客戶等級", OtherKey:="序", IsForeignKey:=true)>  _
        Public Property v客戶等級() As XL1客戶等級
			Get
				Return Me._v客戶等級.Entity
			End Get
			Set
                If (Object.Equals(Me._v客戶等級.Entity, value) = false) Then
					Me.SendPropertyChanging
					Me._v客戶等級.Entity = value
					Me.SendPropertyChanged("v客戶等級")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X91公司_X11客戶資料", Storage:="_v業務歸屬", ThisKey:="業務歸屬", OtherKey:="序號", IsForeignKey:=true)>  _
        Public Property v業務歸屬() As X91公司
			Get
				Return Me._v業務歸屬.Entity
			End Get
			Set
				Dim previousValue As X91公司 = Me._v業務歸屬.Entity
                If ((Object.Equals(previousValue, value) = false) OrElse (Me._v業務歸屬.HasLoadedOrAssignedValue = false)) Then
					Me.SendPropertyChanging
					If (Not (previousValue) Is Nothing) Then
						Me._v業務歸屬.Entity = Nothing
						previousValue.db客戶資料.Remove(Me)
					End If
					Me._v業務歸屬.Entity = value
					If (Not (value) Is Nothing) Then
						value.db客戶資料.Add(Me)
                        _業務歸屬 = value.序號
                    Else
                        _業務歸屬 = 0
                    End If
                    Me.SendPropertyChanged("v業務歸屬")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SS送貨方式_X11客戶資料", Storage:="_v送貨方式", ThisKey:="送貨方式", OtherKey:="序號", IsForeignKey:=true)>  _
        Public Property v送貨方式() As SS送貨方式
			Get
				Return Me._v送貨方式.Entity
			End Get
			Set
                If (Object.Equals(Me._v送貨方式.Entity, value) = false) Then
					Me.SendPropertyChanging
					Me._v送貨方式.Entity = value
					Me.SendPropertyChanged("v送貨方式")
				End If
			End Set
		End Property
		
		Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
			If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
						= true) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
			If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
						= true) Then
				RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
			End If
		End Sub
		
		Private Sub attach_db送貨地點(ByVal entity As X12送貨地點)
			Me.SendPropertyChanging
			entity.v客戶資料 = Me
		End Sub
		
		Private Sub detach_db送貨地點(ByVal entity As X12送貨地點)
			Me.SendPropertyChanging
			entity.v客戶資料 = Nothing
		End Sub
		
		Private Sub attach_db訂單(ByVal entity As O1訂單)
			Me.SendPropertyChanging
			entity.v客戶資料 = Me
		End Sub
		
		Private Sub detach_db訂單(ByVal entity As O1訂單)
			Me.SendPropertyChanging
			entity.v客戶資料 = Nothing
		End Sub
		
		Private Sub attach_OT傳檔(ByVal entity As OT傳檔)
			Me.SendPropertyChanging
			entity.v客戶資料 = Me
		End Sub
		
		Private Sub detach_OT傳檔(ByVal entity As OT傳檔)
			Me.SendPropertyChanging
			entity.v客戶資料 = Nothing
		End Sub
		
		Private Sub attach_db出貨單(ByVal entity As S1出貨單)
			Me.SendPropertyChanging
			entity.v客戶資料 = Me
		End Sub
		
		Private Sub detach_db出貨單(ByVal entity As S1出貨單)
			Me.SendPropertyChanging
			entity.v客戶資料 = Nothing
		End Sub
		
		Private Sub attach_db出貨單V(ByVal entity As VS1出貨單)
			Me.SendPropertyChanging
			entity.v客戶資料 = Me
		End Sub
		
		Private Sub detach_db出貨單V(ByVal entity As VS1出貨單)
			Me.SendPropertyChanging
			entity.v客戶資料 = Nothing
		End Sub
		
		Private Sub attach_db訂單明細V(ByVal entity As VO訂單明細)
			Me.SendPropertyChanging
			entity.v客戶資料 = Me
		End Sub
		
		Private Sub detach_db訂單明細V(ByVal entity As VO訂單明細)
			Me.SendPropertyChanging
			entity.v客戶資料 = Nothing
		End Sub
		
		Private Sub attach_db預繳餘額(ByVal entity As VSS出貨單結帳)
			Me.SendPropertyChanging
			entity.v客戶資料 = Me
		End Sub
		
		Private Sub detach_db預繳餘額(ByVal entity As VSS出貨單結帳)
			Me.SendPropertyChanging
			entity.v客戶資料 = Nothing
		End Sub
		
		Private Sub attach_收款明細(ByVal entity As 收款明細)
			Me.SendPropertyChanging
			entity.v客戶資料 = Me
		End Sub
		
		Private Sub detach_收款明細(ByVal entity As 收款明細)
			Me.SendPropertyChanging
			entity.v客戶資料 = Nothing
		End Sub
		
		Private Sub attach_db出貨日結(ByVal entity As VSD出貨日結)
			Me.SendPropertyChanging
			entity.v客戶資料 = Me
		End Sub
		
		Private Sub detach_db出貨日結(ByVal entity As VSD出貨日結)
			Me.SendPropertyChanging
			entity.v客戶資料 = Nothing
		End Sub
		
		Private Sub attach_v客戶折扣(ByVal entity As X14客戶折扣)
			Me.SendPropertyChanging
			entity.v客戶資料 = Me
		End Sub
		
		Private Sub detach_v客戶折扣(ByVal entity As X14客戶折扣)
			Me.SendPropertyChanging
			entity.v客戶資料 = Nothing
		End Sub
		
		Private Sub attach_X13客戶帳務(ByVal entity As X13客戶帳務)
			Me.SendPropertyChanging
			entity.X11客戶資料 = Me
		End Sub
		
		Private Sub detach_X13客戶帳務(ByVal entity As X13客戶帳務)
			Me.SendPropertyChanging
			entity.X11客戶資料 = Nothing
		End Sub
		
		Private Sub attach_X42產品資料(ByVal entity As X42產品資料)
			Me.SendPropertyChanging
			entity.v客戶資料 = Me
		End Sub
		
		Private Sub detach_X42產品資料(ByVal entity As X42產品資料)
			Me.SendPropertyChanging
			entity.v客戶資料 = Nothing
		End Sub
	End Class
End Namespace
