Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Namespace DC12
	
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X11客戶資料")>  _
	Partial Public Class X11客戶資料
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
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
		
		Private _出貨備註 As String
		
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
		
		Private _客戶等級 As Byte
		
		Private _帳款幣別 As Byte
		
		Private _結帳方式 As Byte
		
		Private _發票方式 As Byte
		
		Private _支付方式 As String
		
		Private _帳單備註 As String
		
		Private _檔名前導 As String
		
		Private _暫停交易 As System.Nullable(Of Date)
		
		Private _查貨密碼 As String
		
		Private _傳檔網址 As String
		
		Private _傳檔帳號 As String
		
		Private _傳檔密碼 As String
		
		Private _交易控制 As Byte
		
		Private _不印標籤 As Boolean
		
		Private _牌價等級 As String
		
		Private _業務組別 As Char
		
		Private _不秀等級 As Boolean
		
		Private _不秀金額 As Boolean
		
		Private _帳單排序 As Byte
		
		Private _帳單格式 As Byte
		
		Private _INVOICE As Byte
		
		Private _INVOICE首碼 As String
		
		Private _稅列金額 As Boolean
		
		Private _郵遞區號2 As String
		
		Private _縣市鄉鎮2 As String
		
		Private _公司地址2 As String
		
		Private _X15客戶紙箱 As EntityRef(Of X15客戶紙箱)
		
		Private _dbX12送貨地點 As EntitySet(Of X12送貨地點)
		
		Private _dbX13客戶帳務 As EntitySet(Of X13客戶帳務)
		
		Private _dbX15客戶銀行 As EntitySet(Of X15客戶銀行)
		
		Private _dbX15客戶合版 As EntityRef(Of X15客戶合版)
		
		Private _dbX15其他資料 As EntityRef(Of X15其他資料)
		
		Private _dbX15東莞其他 As EntityRef(Of X15東莞其他)
		
		Private _dbX12送貨地點標簽V As EntitySet(Of X12送貨地點標簽V)
		
		Private _dbX13客戶帳務I As EntitySet(Of X13客戶帳務I)
		
		Partial Private Sub OnCreated()
		End Sub
		
		Public Sub New()
            MyBase.New()
            _X15客戶紙箱 = Nothing
            _dbX12送貨地點 = New EntitySet(Of X12送貨地點)(AddressOf Me.attach_dbX12送貨地點, AddressOf Me.detach_dbX12送貨地點)
            _dbX13客戶帳務 = New EntitySet(Of X13客戶帳務)(AddressOf Me.attach_dbX13客戶帳務, AddressOf Me.detach_dbX13客戶帳務)
            _dbX15客戶銀行 = New EntitySet(Of X15客戶銀行)(AddressOf Me.attach_dbX15客戶銀行, AddressOf Me.detach_dbX15客戶銀行)
            _dbX15客戶合版 = Nothing
            _dbX15其他資料 = Nothing
            _dbX15東莞其他 = Nothing
            _dbX12送貨地點標簽V = New EntitySet(Of X12送貨地點標簽V)(AddressOf Me.attach_dbX12送貨地點標簽V, AddressOf Me.detach_dbX12送貨地點標簽V)
            _dbX13客戶帳務I = New EntitySet(Of X13客戶帳務I)(AddressOf Me.attach_dbX13客戶帳務I, AddressOf Me.detach_dbX13客戶帳務I)
            OnCreated()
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨備註", DbType:="NVarChar(200)")>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")>  _
		Public Property 營業稅率() As Decimal
			Get
				Return Me._營業稅率
			End Get
            Set(ByVal value As Decimal)
                If ((Me._營業稅率 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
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
            Set(ByVal value As Integer)
                If ((Me._業務歸屬 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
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
            Set(ByVal value As Integer)
                If ((Me._開發業務 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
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
            Set(ByVal value As Integer)
                If ((Me._服務業務 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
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
            Set(ByVal value As Integer)
                If ((Me._助理業務 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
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
            Set(ByVal value As Integer)
                If ((Me._美工人員 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._美工人員 = value
                    Me.SendPropertyChanged("美工人員")
                End If
            End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_大圖人員", DbType:="Int NOT NULL")>  _
		Public Property 大圖人員() As Integer
			Get
				Return Me._大圖人員
			End Get
            Set(ByVal value As Integer)
                If ((Me._大圖人員 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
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
            Set(ByVal value As Byte)
                If ((Me._結帳日 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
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
            Set(ByVal value As Boolean)
                If ((Me._列印明細 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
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
            Set(ByVal value As Boolean)
                If ((Me._不印單價 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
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
            Set(ByVal value As Integer)
                If ((Me._送貨方式 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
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
            Set(ByVal value As Byte)
                If ((Me._送貨簽單 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._送貨簽單 = value
                    Me.SendPropertyChanged("送貨簽單")
                End If
            End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶等級", DbType:="TinyInt NOT NULL")>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL")>  _
		Public Property 帳款幣別() As Byte
			Get
				Return Me._帳款幣別
			End Get
            Set(ByVal value As Byte)
                If ((Me._帳款幣別 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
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
            Set(ByVal value As Byte)
                If ((Me._結帳方式 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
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
            Set(ByVal value As Byte)
                If ((Me._發票方式 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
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
            Set(ByVal value As String)
                If (String.Equals(Me._支付方式, value) = False) Then
                    Me.SendPropertyChanging()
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
            Set(ByVal value As String)
                If (String.Equals(Me._帳單備註, value) = False) Then
                    Me.SendPropertyChanging()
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
            Set(ByVal value As String)
                If (String.Equals(Me._檔名前導, value) = False) Then
                    Me.SendPropertyChanging()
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
            Set(ByVal value As System.Nullable(Of Date))
                If (Me._暫停交易.Equals(value) = False) Then
                    Me.SendPropertyChanging()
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
            Set(ByVal value As String)
                If (String.Equals(Me._查貨密碼, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._查貨密碼 = value
                    Me.SendPropertyChanged("查貨密碼")
                End If
            End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳檔網址", DbType:="NVarChar(50)")>  _
		Public Property 傳檔網址() As String
			Get
				Return Me._傳檔網址
			End Get
            Set(ByVal value As String)
                If (String.Equals(Me._傳檔網址, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._傳檔網址 = value
                    Me.SendPropertyChanged("傳檔網址")
                End If
            End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳檔帳號", DbType:="VarChar(16)")>  _
		Public Property 傳檔帳號() As String
			Get
				Return Me._傳檔帳號
			End Get
            Set(ByVal value As String)
                If (String.Equals(Me._傳檔帳號, value) = False) Then
                    Me.SendPropertyChanging()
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
            Set(ByVal value As String)
                If (String.Equals(Me._傳檔密碼, value) = False) Then
                    Me.SendPropertyChanging()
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
            Set(ByVal value As Byte)
                If ((Me._交易控制 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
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
            Set(ByVal value As Boolean)
                If ((Me._不印標籤 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._不印標籤 = value
                    Me.SendPropertyChanged("不印標籤")
                End If
            End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_牌價等級", DbType:="NVarChar(8)")>  _
		Public Property 牌價等級() As String
			Get
				Return Me._牌價等級
			End Get
            Set(ByVal value As String)
                If (String.Equals(Me._牌價等級, value) = False) Then
                    Me.SendPropertyChanging()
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
            Set(ByVal value As Char)
                If ((Me._業務組別 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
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
            Set(ByVal value As Boolean)
                If ((Me._不秀等級 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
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
            Set(ByVal value As Boolean)
                If ((Me._不秀金額 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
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
            Set(ByVal value As Byte)
                If ((Me._帳單排序 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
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
            Set(ByVal value As Byte)
                If ((Me._帳單格式 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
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
            Set(ByVal value As Byte)
                If ((Me._INVOICE = value) _
                            = False) Then
                    Me.SendPropertyChanging()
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
            Set(ByVal value As String)
                If (String.Equals(Me._INVOICE首碼, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._INVOICE首碼 = value
                    Me.SendPropertyChanged("INVOICE首碼")
                End If
            End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅列金額", DbType:="Bit NOT NULL")>  _
		Public Property 稅列金額() As Boolean
			Get
				Return Me._稅列金額
			End Get
            Set(ByVal value As Boolean)
                If ((Me._稅列金額 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._稅列金額 = value
                    Me.SendPropertyChanged("稅列金額")
                End If
            End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_郵遞區號2", DbType:="VarChar(6)")>  _
		Public Property 郵遞區號2() As String
			Get
				Return Me._郵遞區號2
			End Get
            Set(ByVal value As String)
                If (String.Equals(Me._郵遞區號2, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._郵遞區號2 = value
                    Me.SendPropertyChanged("郵遞區號2")
                End If
            End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_縣市鄉鎮2", DbType:="NVarChar(20)")>  _
		Public Property 縣市鄉鎮2() As String
			Get
				Return Me._縣市鄉鎮2
			End Get
            Set(ByVal value As String)
                If (String.Equals(Me._縣市鄉鎮2, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._縣市鄉鎮2 = value
                    Me.SendPropertyChanged("縣市鄉鎮2")
                End If
            End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公司地址2", DbType:="NVarChar(60)")>  _
		Public Property 公司地址2() As String
			Get
				Return Me._公司地址2
			End Get
            Set(ByVal value As String)
                If (String.Equals(Me._公司地址2, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._公司地址2 = value
                    Me.SendPropertyChanged("公司地址2")
                End If
            End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_X15客戶紙箱", Storage:="_X15客戶紙箱", ThisKey:="客戶代號", OtherKey:="客戶代號", IsUnique:=true, IsForeignKey:=false)>  _
		Public Property dbX15客戶紙箱() As X15客戶紙箱
			Get
				Return Me._X15客戶紙箱.Entity
			End Get
            Set(ByVal value As X15客戶紙箱)
                Dim previousValue As X15客戶紙箱 = Me._X15客戶紙箱.Entity
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._X15客戶紙箱.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (Not (previousValue) Is Nothing) Then
                        Me._X15客戶紙箱.Entity = Nothing
                        previousValue.vX11客戶資料 = Nothing
                    End If
                    Me._X15客戶紙箱.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.vX11客戶資料 = Me
                    End If
                    Me.SendPropertyChanged("dbX15客戶紙箱")
                End If
            End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_X12送貨地點", Storage:="_dbX12送貨地點", ThisKey:="客戶代號", OtherKey:="客戶代號")>  _
		Public Property dbX12送貨地點() As EntitySet(Of X12送貨地點)
			Get
				Return Me._dbX12送貨地點
			End Get
            Set(ByVal value As EntitySet(Of X12送貨地點))
                Me._dbX12送貨地點.Assign(value)
            End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_X13客戶帳務", Storage:="_dbX13客戶帳務", ThisKey:="客戶代號", OtherKey:="客戶代號")>  _
		Public Property dbX13客戶帳務() As EntitySet(Of X13客戶帳務)
			Get
				Return Me._dbX13客戶帳務
			End Get
            Set(ByVal value As EntitySet(Of X13客戶帳務))
                Me._dbX13客戶帳務.Assign(value)
            End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_X15客戶銀行", Storage:="_dbX15客戶銀行", ThisKey:="客戶代號", OtherKey:="客戶代號")>  _
		Public Property dbX15客戶銀行() As EntitySet(Of X15客戶銀行)
			Get
				Return Me._dbX15客戶銀行
			End Get
            Set(ByVal value As EntitySet(Of X15客戶銀行))
                Me._dbX15客戶銀行.Assign(value)
            End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_X15客戶合版", Storage:="_dbX15客戶合版", ThisKey:="客戶代號", OtherKey:="客戶代號", IsUnique:=true, IsForeignKey:=false)>  _
		Public Property dbX15客戶合版() As X15客戶合版
			Get
				Return Me._dbX15客戶合版.Entity
			End Get
            Set(ByVal value As X15客戶合版)
                Dim previousValue As X15客戶合版 = Me._dbX15客戶合版.Entity
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._dbX15客戶合版.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (Not (previousValue) Is Nothing) Then
                        Me._dbX15客戶合版.Entity = Nothing
                        previousValue.vX11客戶資料 = Nothing
                    End If
                    Me._dbX15客戶合版.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.vX11客戶資料 = Me
                    End If
                    Me.SendPropertyChanged("dbX15客戶合版")
                End If
            End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_X15其他資料", Storage:="_dbX15其他資料", ThisKey:="客戶代號", OtherKey:="客戶代號", IsUnique:=true, IsForeignKey:=false)>  _
		Public Property dbX15其他資料() As X15其他資料
			Get
				Return Me._dbX15其他資料.Entity
			End Get
            Set(ByVal value As X15其他資料)
                Dim previousValue As X15其他資料 = Me._dbX15其他資料.Entity
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._dbX15其他資料.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (Not (previousValue) Is Nothing) Then
                        Me._dbX15其他資料.Entity = Nothing
                        previousValue.vX11客戶資料 = Nothing
                    End If
                    Me._dbX15其他資料.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.vX11客戶資料 = Me
                    End If
                    Me.SendPropertyChanged("dbX15其他資料")
                End If
            End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_X15東莞其他", Storage:="_dbX15東莞其他", ThisKey:="客戶代號", OtherKey:="客戶代號", IsUnique:=true, IsForeignKey:=false)>  _
		Public Property dbX15東莞其他() As X15東莞其他
			Get
				Return Me._dbX15東莞其他.Entity
			End Get
            Set(ByVal value As X15東莞其他)
                Dim previousValue As X15東莞其他 = Me._dbX15東莞其他.Entity
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._dbX15東莞其他.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (Not (previousValue) Is Nothing) Then
                        Me._dbX15東莞其他.Entity = Nothing
                        previousValue.vX11客戶資料 = Nothing
                    End If
                    Me._dbX15東莞其他.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.vX11客戶資料 = Me
                    End If
                    Me.SendPropertyChanged("dbX15東莞其他")
                End If
            End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_X12送貨地點標簽V", Storage:="_dbX12送貨地點標簽V", ThisKey:="客戶代號", OtherKey:="客戶代號")>  _
		Public Property dbX12送貨地點標簽V() As EntitySet(Of X12送貨地點標簽V)
			Get
				Return Me._dbX12送貨地點標簽V
			End Get
            Set(ByVal value As EntitySet(Of X12送貨地點標簽V))
                Me._dbX12送貨地點標簽V.Assign(value)
            End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_X13客戶帳務I", Storage:="_dbX13客戶帳務I", ThisKey:="客戶代號", OtherKey:="客戶代號")>  _
		Public Property dbX13客戶帳務I() As EntitySet(Of X13客戶帳務I)
			Get
				Return Me._dbX13客戶帳務I
			End Get
            Set(ByVal value As EntitySet(Of X13客戶帳務I))
                Me._dbX13客戶帳務I.Assign(value)
            End Set
		End Property
		
		Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
		End Sub
		
		Private Sub attach_dbX12送貨地點(ByVal entity As X12送貨地點)
            Me.SendPropertyChanging
            entity.vX11客戶資料 = Me
		End Sub
		
		Private Sub detach_dbX12送貨地點(ByVal entity As X12送貨地點)
            Me.SendPropertyChanging
            entity.vX11客戶資料 = Nothing
		End Sub
		
		Private Sub attach_dbX13客戶帳務(ByVal entity As X13客戶帳務)
            Me.SendPropertyChanging
            entity.vX11客戶資料 = Me
		End Sub
		
		Private Sub detach_dbX13客戶帳務(ByVal entity As X13客戶帳務)
            Me.SendPropertyChanging
            entity.vX11客戶資料 = Nothing
		End Sub
		
		Private Sub attach_dbX15客戶銀行(ByVal entity As X15客戶銀行)
            Me.SendPropertyChanging
            entity.vX11客戶資料 = Me
		End Sub
		
		Private Sub detach_dbX15客戶銀行(ByVal entity As X15客戶銀行)
            Me.SendPropertyChanging
            entity.vX11客戶資料 = Nothing
		End Sub
		
		Private Sub attach_dbX12送貨地點標簽V(ByVal entity As X12送貨地點標簽V)
            Me.SendPropertyChanging
            entity.vX11客戶資料 = Me
		End Sub
		
		Private Sub detach_dbX12送貨地點標簽V(ByVal entity As X12送貨地點標簽V)
            Me.SendPropertyChanging
            entity.vX11客戶資料 = Nothing
		End Sub
		
		Private Sub attach_dbX13客戶帳務I(ByVal entity As X13客戶帳務I)
            Me.SendPropertyChanging
            entity.vX11客戶資料 = Me
		End Sub
		
		Private Sub detach_dbX13客戶帳務I(ByVal entity As X13客戶帳務I)
            Me.SendPropertyChanging
            entity.vX11客戶資料 = Nothing
		End Sub
		
        Private m_check As Boolean = False
        <RefreshProperties(RefreshProperties.Repaint)> _
        <System.ComponentModel.Bindable(True)> _
        Public Property 選() As Boolean
            Get
                Return m_check
            End Get
            Set(ByVal value As Boolean)
                m_check = value
            End Set
        End Property

        Public Property 結帳方式E() As E0_結帳方式
            Get
                Return CType(_結帳方式, E0_結帳方式)
            End Get
            Set(ByVal value As E0_結帳方式)
                _結帳方式 = CByte(value)
            End Set
        End Property
        Public Property 幣別E() As E0_幣別
            Get
                Return CType(_帳款幣別, E0_幣別)
            End Get
            Set(ByVal value As E0_幣別)
                _帳款幣別 = CByte(value)
            End Set
        End Property
        Public ReadOnly Property 營業稅別E() As Vic.E0_營業稅別
            Get
                Return 營業稅別
            End Get
        End Property
        Public Property 發票方式E() As E0_發票方式
            Get
                Return CType(_發票方式, E0_發票方式)
            End Get
            Set(ByVal value As E0_發票方式)
                _發票方式 = CByte(value)
            End Set
        End Property
        Public Property 交易控制E() As E1_交易控制
            Get
                Return CType(_交易控制, E1_交易控制)
            End Get
            Set(ByVal value As E1_交易控制)
                _交易控制 = CByte(value)
            End Set
        End Property

        <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
        <System.ComponentModel.Bindable(True)> _
        Public ReadOnly Property 代號() As String
            Get
                Return Data_東莞.Data_東莞_客戶代號_X(_客戶代號)
            End Get
        End Property
        <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
        <System.ComponentModel.Bindable(True)> _
        Public ReadOnly Property 客戶() As String
            Get
                Return Data_東莞.Data_東莞_客戶簡稱_X(_客戶代號, _客戶簡稱)
            End Get
        End Property

    End Class
	
End Namespace
