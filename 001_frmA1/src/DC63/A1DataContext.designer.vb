Namespace DC63
	
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.D11訂單")>  _
	Public Class D11訂單
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
		
		Private _序 As Integer
		
		Private _客戶代號 As String
		
		Private _訂單號碼 As String
		
		Private _X42序號 As Integer
		
		Private _批號 As String
		
		Private _訂單日期 As Date
		
		Private _預交日期 As Date
		
		Private _服務業務 As Integer
		
		Private _助理業務 As Integer
		
		Private _數量 As Integer
		
		Private _單位 As String
		
		Private _金額 As Decimal
		
		Private _訂單備註 As String
		
		Private _簽核人員 As Integer
		
		Private _簽核日期 As System.Nullable(Of Date)
		
		Private _特徵重做 As Boolean
		
		Private _特徵打樣 As Boolean
		
		Private _特徵急件 As Boolean
		
		Private _訂配件 As Boolean
		
		Private _基本價 As Integer
		
		Private _BOM開立 As Boolean
		
		Private _特徵特采 As Boolean
		
		Private _特徵代工 As Boolean
		
		Private _合版開立 As Boolean
		
		Private _另計 As Decimal
		
		Private _小計 As Decimal
		
		Private _退款金額 As Decimal
		
		Private _單價 As Single
		
		Private _dbD14另計 As System.Data.Linq.EntitySet(Of D14另計)
		
		Private _dbD15地址 As System.Data.Linq.EntitySet(Of D15地址)
		
		Private _dbD12應出 As System.Data.Linq.EntitySet(Of D12應出)
		
		Private _dbD13配方 As System.Data.Linq.EntitySet(Of D13配方)
		
		Public Sub New()
			MyBase.New
			Me._dbD14另計 = New System.Data.Linq.EntitySet(Of D14另計)(AddressOf Me.attach_dbD14另計, AddressOf Me.detach_dbD14另計)
			Me._dbD15地址 = New System.Data.Linq.EntitySet(Of D15地址)(AddressOf Me.attach_dbD15地址, AddressOf Me.detach_dbD15地址)
			Me._dbD12應出 = New System.Data.Linq.EntitySet(Of D12應出)(AddressOf Me.attach_dbD12應出, AddressOf Me.detach_dbD12應出)
			Me._dbD13配方 = New System.Data.Linq.EntitySet(Of D13配方)(AddressOf Me.attach_dbD13配方, AddressOf Me.detach_dbD13配方)
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
		Public Property 序() As Integer
			Get
				Return Me._序
			End Get
			Set
				If ((Me._序 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._序 = value
					Me.SendPropertyChanged("序")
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money NOT NULL")>  _
		Public Property 金額() As Decimal
			Get
				Return Me._金額
			End Get
			Set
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核日期", DbType:="SmallDateTime")>  _
		Public Property 簽核日期() As System.Nullable(Of Date)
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價", DbType:="Real NOT NULL")>  _
		Public Property 單價() As Single
			Get
				Return Me._單價
			End Get
			Set
				If ((Me._單價 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._單價 = value
					Me.SendPropertyChanged("單價")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="D11訂單_D14另計", Storage:="_dbD14另計", ThisKey:="序", OtherKey:="D11序號")>  _
		Public Property dbD14另計() As System.Data.Linq.EntitySet(Of D14另計)
			Get
				Return Me._dbD14另計
			End Get
			Set
				Me._dbD14另計.Assign(value)
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="D11訂單_D15地址", Storage:="_dbD15地址", ThisKey:="序", OtherKey:="D11序號")>  _
		Public Property dbD15地址() As System.Data.Linq.EntitySet(Of D15地址)
			Get
				Return Me._dbD15地址
			End Get
			Set
				Me._dbD15地址.Assign(value)
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="D11訂單_D12應出", Storage:="_dbD12應出", ThisKey:="序", OtherKey:="D11序號")>  _
		Public Property dbD12應出() As System.Data.Linq.EntitySet(Of D12應出)
			Get
				Return Me._dbD12應出
			End Get
			Set
				Me._dbD12應出.Assign(value)
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="D11訂單_D13配方", Storage:="_dbD13配方", ThisKey:="序", OtherKey:="D11序號")>  _
		Public Property dbD13配方() As System.Data.Linq.EntitySet(Of D13配方)
			Get
				Return Me._dbD13配方
			End Get
			Set
				Me._dbD13配方.Assign(value)
			End Set
		End Property
		
		Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
			If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
						= true) Then
				RaiseEvent PropertyChanging(Me, D11訂單.emptyChangingEventArgs)
			End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
			If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
						= true) Then
				RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
			End If
		End Sub
		
		Private Sub attach_dbD14另計(ByVal entity As D14另計)
			Me.SendPropertyChanging
			entity.vD11訂單 = Me
		End Sub
		
		Private Sub detach_dbD14另計(ByVal entity As D14另計)
			Me.SendPropertyChanging
			entity.vD11訂單 = Nothing
		End Sub
		
		Private Sub attach_dbD15地址(ByVal entity As D15地址)
			Me.SendPropertyChanging
			entity.vD11訂單 = Me
		End Sub
		
		Private Sub detach_dbD15地址(ByVal entity As D15地址)
			Me.SendPropertyChanging
			entity.vD11訂單 = Nothing
		End Sub
		
		Private Sub attach_dbD12應出(ByVal entity As D12應出)
			Me.SendPropertyChanging
			entity.vD11訂單 = Me
		End Sub
		
		Private Sub detach_dbD12應出(ByVal entity As D12應出)
			Me.SendPropertyChanging
			entity.vD11訂單 = Nothing
		End Sub
		
		Private Sub attach_dbD13配方(ByVal entity As D13配方)
			Me.SendPropertyChanging
			entity.vD11訂單 = Me
		End Sub
		
		Private Sub detach_dbD13配方(ByVal entity As D13配方)
			Me.SendPropertyChanging
			entity.vD11訂單 = Nothing
		End Sub
	End Class
	
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.D14另計")>  _
	Public Class D14另計
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
		
		Private _序 As Integer
		
		Private _D11序號 As Integer
		
		Private _項目 As String
		
		Private _單價 As Decimal
		
		Private _數量 As Integer
		
		Private _金額 As Decimal
		
		Private _單位 As String
		
		Private _出貨單號 As Integer
		
		Private _vD11訂單 As System.Data.Linq.EntityRef(Of D11訂單)
		
		Public Sub New()
			MyBase.New
			Me._vD11訂單 = CType(Nothing,System.Data.Linq.EntityRef(Of D11訂單))
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
		Public Property 序() As Integer
			Get
				Return Me._序
			End Get
			Set
				If ((Me._序 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._序 = value
					Me.SendPropertyChanged("序")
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
					If Me._vD11訂單.HasLoadedOrAssignedValue Then
						Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
					End If
					Me.SendPropertyChanging
					Me._D11序號 = value
					Me.SendPropertyChanged("D11序號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目", DbType:="NVarChar(50)")>  _
		Public Property 項目() As String
			Get
				Return Me._項目
			End Get
			Set
				If (String.Equals(Me._項目, value) = false) Then
					Me.SendPropertyChanging
					Me._項目 = value
					Me.SendPropertyChanged("項目")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價", DbType:="SmallMoney NOT NULL")>  _
		Public Property 單價() As Decimal
			Get
				Return Me._單價
			End Get
			Set
				If ((Me._單價 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._單價 = value
					Me.SendPropertyChanged("單價")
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money NOT NULL")>  _
		Public Property 金額() As Decimal
			Get
				Return Me._金額
			End Get
			Set
				If ((Me._金額 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._金額 = value
					Me.SendPropertyChanged("金額")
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
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="D11訂單_D14另計", Storage:="_vD11訂單", ThisKey:="D11序號", OtherKey:="序", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")>  _
		Public Property vD11訂單() As D11訂單
			Get
				Return Me._vD11訂單.Entity
			End Get
			Set
				Dim previousValue As D11訂單 = Me._vD11訂單.Entity
				If ((Object.Equals(previousValue, value) = false)  _
							OrElse (Me._vD11訂單.HasLoadedOrAssignedValue = false)) Then
					Me.SendPropertyChanging
					If (Not (previousValue) Is Nothing) Then
						Me._vD11訂單.Entity = Nothing
						previousValue.dbD14另計.Remove(Me)
					End If
					Me._vD11訂單.Entity = value
					If (Not (value) Is Nothing) Then
						value.dbD14另計.Add(Me)
						Me._D11序號 = value.序
					Else
						Me._D11序號 = CType(Nothing,Integer)
					End If
					Me.SendPropertyChanged("vD11訂單")
				End If
			End Set
		End Property
		
		Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
			If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
						= true) Then
				RaiseEvent PropertyChanging(Me, D14另計.emptyChangingEventArgs)
			End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
			If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
						= true) Then
				RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
			End If
		End Sub
	End Class
	
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.D15地址")>  _
	Public Class D15地址
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
		
		Private _序 As Integer
		
		Private _D11序號 As Integer
		
		Private _X12序號 As Integer
		
		Private _數量 As Integer
		
		Private _vD11訂單 As System.Data.Linq.EntityRef(Of D11訂單)
		
		Public Sub New()
			MyBase.New
			Me._vD11訂單 = CType(Nothing,System.Data.Linq.EntityRef(Of D11訂單))
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
		Public Property 序() As Integer
			Get
				Return Me._序
			End Get
			Set
				If ((Me._序 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._序 = value
					Me.SendPropertyChanged("序")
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
					If Me._vD11訂單.HasLoadedOrAssignedValue Then
						Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
					End If
					Me.SendPropertyChanging
					Me._D11序號 = value
					Me.SendPropertyChanged("D11序號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X12序號", DbType:="Int NOT NULL")>  _
		Public Property X12序號() As Integer
			Get
				Return Me._X12序號
			End Get
			Set
				If ((Me._X12序號 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._X12序號 = value
					Me.SendPropertyChanged("X12序號")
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
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="D11訂單_D15地址", Storage:="_vD11訂單", ThisKey:="D11序號", OtherKey:="序", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")>  _
		Public Property vD11訂單() As D11訂單
			Get
				Return Me._vD11訂單.Entity
			End Get
			Set
				Dim previousValue As D11訂單 = Me._vD11訂單.Entity
				If ((Object.Equals(previousValue, value) = false)  _
							OrElse (Me._vD11訂單.HasLoadedOrAssignedValue = false)) Then
					Me.SendPropertyChanging
					If (Not (previousValue) Is Nothing) Then
						Me._vD11訂單.Entity = Nothing
						previousValue.dbD15地址.Remove(Me)
					End If
					Me._vD11訂單.Entity = value
					If (Not (value) Is Nothing) Then
						value.dbD15地址.Add(Me)
						Me._D11序號 = value.序
					Else
						Me._D11序號 = CType(Nothing,Integer)
					End If
					Me.SendPropertyChanged("vD11訂單")
				End If
			End Set
		End Property
		
		Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
			If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
						= true) Then
				RaiseEvent PropertyChanging(Me, D15地址.emptyChangingEventArgs)
			End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
			If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
						= true) Then
				RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
			End If
		End Sub
	End Class
End Namespace
