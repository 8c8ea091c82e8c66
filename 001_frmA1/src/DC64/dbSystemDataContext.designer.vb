Namespace DC64
	
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.D32面積明細")>  _
	Public Class D32面積明細
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
		
		Private _序 As Integer
		
		Private _D39序號 As Integer
		
		Private _工作類別 As String
		
		Private _面積尺寸 As String
		
		Private _價別 As Byte
		
		Private _單價依據 As Byte
		
		Private _成本基價1 As Decimal
		
		Private _成本基價2 As Decimal
		
		Private _成本基價3 As Decimal
		
		Private _參考基價 As Decimal
		
		Private _基本價 As Decimal
		
		Private _基本面積 As Decimal
		
		Private _開單數量 As Integer
		
		Private _單位 As String
		
		Private _D39工單明細 As System.Data.Linq.EntityRef(Of D39工單明細)
		
		Public Sub New()
			MyBase.New
			Me._D39工單明細 = CType(Nothing,System.Data.Linq.EntityRef(Of D39工單明細))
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D39序號", DbType:="Int NOT NULL")>  _
		Public Property D39序號() As Integer
			Get
				Return Me._D39序號
			End Get
			Set
				If ((Me._D39序號 = value)  _
							= false) Then
					If Me._D39工單明細.HasLoadedOrAssignedValue Then
						Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
					End If
					Me.SendPropertyChanging
					Me._D39序號 = value
					Me.SendPropertyChanged("D39序號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作類別", DbType:="NVarChar(100)")>  _
		Public Property 工作類別() As String
			Get
				Return Me._工作類別
			End Get
			Set
				If (String.Equals(Me._工作類別, value) = false) Then
					Me.SendPropertyChanging
					Me._工作類別 = value
					Me.SendPropertyChanged("工作類別")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_面積尺寸", DbType:="NVarChar(18)")>  _
		Public Property 面積尺寸() As String
			Get
				Return Me._面積尺寸
			End Get
			Set
				If (String.Equals(Me._面積尺寸, value) = false) Then
					Me.SendPropertyChanging
					Me._面積尺寸 = value
					Me.SendPropertyChanged("面積尺寸")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價別", DbType:="TinyInt NOT NULL")>  _
		Public Property 價別() As Byte
			Get
				Return Me._價別
			End Get
			Set
				If ((Me._價別 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._價別 = value
					Me.SendPropertyChanged("價別")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價依據", DbType:="TinyInt NOT NULL")>  _
		Public Property 單價依據() As Byte
			Get
				Return Me._單價依據
			End Get
			Set
				If ((Me._單價依據 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._單價依據 = value
					Me.SendPropertyChanged("單價依據")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本基價1", DbType:="SmallMoney NOT NULL")>  _
		Public Property 成本基價1() As Decimal
			Get
				Return Me._成本基價1
			End Get
			Set
				If ((Me._成本基價1 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._成本基價1 = value
					Me.SendPropertyChanged("成本基價1")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本基價2", DbType:="SmallMoney NOT NULL")>  _
		Public Property 成本基價2() As Decimal
			Get
				Return Me._成本基價2
			End Get
			Set
				If ((Me._成本基價2 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._成本基價2 = value
					Me.SendPropertyChanged("成本基價2")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本基價3", DbType:="SmallMoney NOT NULL")>  _
		Public Property 成本基價3() As Decimal
			Get
				Return Me._成本基價3
			End Get
			Set
				If ((Me._成本基價3 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._成本基價3 = value
					Me.SendPropertyChanged("成本基價3")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_參考基價", DbType:="SmallMoney NOT NULL")>  _
		Public Property 參考基價() As Decimal
			Get
				Return Me._參考基價
			End Get
			Set
				If ((Me._參考基價 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._參考基價 = value
					Me.SendPropertyChanged("參考基價")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價", DbType:="SmallMoney NOT NULL")>  _
		Public Property 基本價() As Decimal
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本面積", DbType:="SmallMoney NOT NULL")>  _
		Public Property 基本面積() As Decimal
			Get
				Return Me._基本面積
			End Get
			Set
				If ((Me._基本面積 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._基本面積 = value
					Me.SendPropertyChanged("基本面積")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_開單數量", DbType:="Int NOT NULL")>  _
		Public Property 開單數量() As Integer
			Get
				Return Me._開單數量
			End Get
			Set
				If ((Me._開單數量 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._開單數量 = value
					Me.SendPropertyChanged("開單數量")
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
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="D39工單明細_D32面積明細", Storage:="_D39工單明細", ThisKey:="D39序號", OtherKey:="序號", IsForeignKey:=true, DeleteRule:="CASCADE", DeleteOnNull:=true)>  _
		Public Property vD39工單明細() As D39工單明細
			Get
				Return Me._D39工單明細.Entity
			End Get
			Set
				Dim previousValue As D39工單明細 = Me._D39工單明細.Entity
				If ((Object.Equals(previousValue, value) = false)  _
							OrElse (Me._D39工單明細.HasLoadedOrAssignedValue = false)) Then
					Me.SendPropertyChanging
					If (Not (previousValue) Is Nothing) Then
						Me._D39工單明細.Entity = Nothing
						previousValue.dbD32面積明細 = Nothing
					End If
					Me._D39工單明細.Entity = value
					If (Not (value) Is Nothing) Then
						value.dbD32面積明細 = Me
						Me._D39序號 = value.序號
					Else
						Me._D39序號 = CType(Nothing,Integer)
					End If
					Me.SendPropertyChanged("vD39工單明細")
				End If
			End Set
		End Property
		
		Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
			If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
						= true) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
			If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
						= true) Then
				RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
			End If
		End Sub
	End Class
	
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.D33紙張明細")>  _
	Public Class D33紙張明細
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
		
		Private _序 As Integer
		
		Private _D39序號 As Integer
		
		Private _磅數 As String
		
		Private _紙別名稱 As String
		
		Private _來紙尺寸 As String
		
		Private _張數 As Integer
		
		Private _基重 As String
		
		Private _令重 As Decimal
		
		Private _價別 As Byte
		
		Private _成本牌價1 As Decimal
		
		Private _成本牌價2 As Decimal
		
		Private _成本牌價3 As Decimal
		
		Private _採購序號 As Integer
		
		Private _裁切開數 As Integer
		
		Private _裁成張數 As Integer
		
		Private _付印尺寸 As String
		
		Private _折扣 As Integer
		
		Private _D39工單明細 As System.Data.Linq.EntityRef(Of D39工單明細)
		
		Public Sub New()
			MyBase.New
			Me._D39工單明細 = CType(Nothing,System.Data.Linq.EntityRef(Of D39工單明細))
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D39序號", DbType:="Int NOT NULL")>  _
		Public Property D39序號() As Integer
			Get
				Return Me._D39序號
			End Get
			Set
				If ((Me._D39序號 = value)  _
							= false) Then
					If Me._D39工單明細.HasLoadedOrAssignedValue Then
						Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
					End If
					Me.SendPropertyChanging
					Me._D39序號 = value
					Me.SendPropertyChanged("D39序號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_磅數", DbType:="NVarChar(8)")>  _
		Public Property 磅數() As String
			Get
				Return Me._磅數
			End Get
			Set
				If (String.Equals(Me._磅數, value) = false) Then
					Me.SendPropertyChanging
					Me._磅數 = value
					Me.SendPropertyChanged("磅數")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別名稱", DbType:="NVarChar(14)")>  _
		Public Property 紙別名稱() As String
			Get
				Return Me._紙別名稱
			End Get
			Set
				If (String.Equals(Me._紙別名稱, value) = false) Then
					Me.SendPropertyChanging
					Me._紙別名稱 = value
					Me.SendPropertyChanged("紙別名稱")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來紙尺寸", DbType:="NVarChar(18)")>  _
		Public Property 來紙尺寸() As String
			Get
				Return Me._來紙尺寸
			End Get
			Set
				If (String.Equals(Me._來紙尺寸, value) = false) Then
					Me.SendPropertyChanging
					Me._來紙尺寸 = value
					Me.SendPropertyChanged("來紙尺寸")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_張數", DbType:="Int NOT NULL")>  _
		Public Property 張數() As Integer
			Get
				Return Me._張數
			End Get
			Set
				If ((Me._張數 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._張數 = value
					Me.SendPropertyChanged("張數")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基重", DbType:="NVarChar(8)")>  _
		Public Property 基重() As String
			Get
				Return Me._基重
			End Get
			Set
				If (String.Equals(Me._基重, value) = false) Then
					Me.SendPropertyChanging
					Me._基重 = value
					Me.SendPropertyChanged("基重")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_令重", DbType:="SmallMoney NOT NULL")>  _
		Public Property 令重() As Decimal
			Get
				Return Me._令重
			End Get
			Set
				If ((Me._令重 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._令重 = value
					Me.SendPropertyChanged("令重")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價別", DbType:="TinyInt NOT NULL")>  _
		Public Property 價別() As Byte
			Get
				Return Me._價別
			End Get
			Set
				If ((Me._價別 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._價別 = value
					Me.SendPropertyChanged("價別")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本牌價1", DbType:="SmallMoney NOT NULL")>  _
		Public Property 成本牌價1() As Decimal
			Get
				Return Me._成本牌價1
			End Get
			Set
				If ((Me._成本牌價1 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._成本牌價1 = value
					Me.SendPropertyChanged("成本牌價1")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本牌價2", DbType:="SmallMoney NOT NULL")>  _
		Public Property 成本牌價2() As Decimal
			Get
				Return Me._成本牌價2
			End Get
			Set
				If ((Me._成本牌價2 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._成本牌價2 = value
					Me.SendPropertyChanged("成本牌價2")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本牌價3", DbType:="SmallMoney NOT NULL")>  _
		Public Property 成本牌價3() As Decimal
			Get
				Return Me._成本牌價3
			End Get
			Set
				If ((Me._成本牌價3 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._成本牌價3 = value
					Me.SendPropertyChanged("成本牌價3")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購序號", DbType:="Int NOT NULL")>  _
		Public Property 採購序號() As Integer
			Get
				Return Me._採購序號
			End Get
			Set
				If ((Me._採購序號 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._採購序號 = value
					Me.SendPropertyChanged("採購序號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裁切開數", DbType:="Int NOT NULL")>  _
		Public Property 裁切開數() As Integer
			Get
				Return Me._裁切開數
			End Get
			Set
				If ((Me._裁切開數 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._裁切開數 = value
					Me.SendPropertyChanged("裁切開數")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裁成張數", DbType:="Int NOT NULL")>  _
		Public Property 裁成張數() As Integer
			Get
				Return Me._裁成張數
			End Get
			Set
				If ((Me._裁成張數 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._裁成張數 = value
					Me.SendPropertyChanged("裁成張數")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印尺寸", DbType:="NVarChar(18)")>  _
		Public Property 付印尺寸() As String
			Get
				Return Me._付印尺寸
			End Get
			Set
				If (String.Equals(Me._付印尺寸, value) = false) Then
					Me.SendPropertyChanging
					Me._付印尺寸 = value
					Me.SendPropertyChanged("付印尺寸")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折扣", DbType:="Int NOT NULL")>  _
		Public Property 折扣() As Integer
			Get
				Return Me._折扣
			End Get
			Set
				If ((Me._折扣 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._折扣 = value
					Me.SendPropertyChanged("折扣")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="D39工單明細_D33紙張明細", Storage:="_D39工單明細", ThisKey:="D39序號", OtherKey:="序號", IsForeignKey:=true, DeleteRule:="CASCADE", DeleteOnNull:=true)>  _
		Public Property vD39工單明細() As D39工單明細
			Get
				Return Me._D39工單明細.Entity
			End Get
			Set
				Dim previousValue As D39工單明細 = Me._D39工單明細.Entity
				If ((Object.Equals(previousValue, value) = false)  _
							OrElse (Me._D39工單明細.HasLoadedOrAssignedValue = false)) Then
					Me.SendPropertyChanging
					If (Not (previousValue) Is Nothing) Then
						Me._D39工單明細.Entity = Nothing
						previousValue.dbD33紙張明細 = Nothing
					End If
					Me._D39工單明細.Entity = value
					If (Not (value) Is Nothing) Then
						value.dbD33紙張明細 = Me
						Me._D39序號 = value.序號
					Else
						Me._D39序號 = CType(Nothing,Integer)
					End If
					Me.SendPropertyChanged("vD39工單明細")
				End If
			End Set
		End Property
		
		Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
			If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
						= true) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
			If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
						= true) Then
				RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
			End If
		End Sub
	End Class
	
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.D35裝訂明細")>  _
	Public Class D35裝訂明細
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
		
		Private _序 As Integer
		
		Private _D39序號 As Integer
		
		Private _裝訂方式 As String
		
		Private _基本價 As Integer
		
		Private _台數 As Integer
		
		Private _單位 As String
		
		Private _開單數量 As Integer
		
		Private _D39工單明細 As System.Data.Linq.EntityRef(Of D39工單明細)
		
		Public Sub New()
			MyBase.New
			Me._D39工單明細 = CType(Nothing,System.Data.Linq.EntityRef(Of D39工單明細))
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D39序號", DbType:="Int NOT NULL")>  _
		Public Property D39序號() As Integer
			Get
				Return Me._D39序號
			End Get
			Set
				If ((Me._D39序號 = value)  _
							= false) Then
					If Me._D39工單明細.HasLoadedOrAssignedValue Then
						Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
					End If
					Me.SendPropertyChanging
					Me._D39序號 = value
					Me.SendPropertyChanged("D39序號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裝訂方式", DbType:="NVarChar(50)")>  _
		Public Property 裝訂方式() As String
			Get
				Return Me._裝訂方式
			End Get
			Set
				If (String.Equals(Me._裝訂方式, value) = false) Then
					Me.SendPropertyChanging
					Me._裝訂方式 = value
					Me.SendPropertyChanged("裝訂方式")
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_台數", DbType:="Int NOT NULL")>  _
		Public Property 台數() As Integer
			Get
				Return Me._台數
			End Get
			Set
				If ((Me._台數 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._台數 = value
					Me.SendPropertyChanged("台數")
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_開單數量", DbType:="Int NOT NULL")>  _
		Public Property 開單數量() As Integer
			Get
				Return Me._開單數量
			End Get
			Set
				If ((Me._開單數量 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._開單數量 = value
					Me.SendPropertyChanged("開單數量")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="D39工單明細_D35裝訂明細", Storage:="_D39工單明細", ThisKey:="D39序號", OtherKey:="序號", IsForeignKey:=true, DeleteRule:="CASCADE", DeleteOnNull:=true)>  _
		Public Property vD39工單明細() As D39工單明細
			Get
				Return Me._D39工單明細.Entity
			End Get
			Set
				Dim previousValue As D39工單明細 = Me._D39工單明細.Entity
				If ((Object.Equals(previousValue, value) = false)  _
							OrElse (Me._D39工單明細.HasLoadedOrAssignedValue = false)) Then
					Me.SendPropertyChanging
					If (Not (previousValue) Is Nothing) Then
						Me._D39工單明細.Entity = Nothing
						previousValue.dbD35裝訂明細 = Nothing
					End If
					Me._D39工單明細.Entity = value
					If (Not (value) Is Nothing) Then
						value.dbD35裝訂明細 = Me
						Me._D39序號 = value.序號
					Else
						Me._D39序號 = CType(Nothing,Integer)
					End If
					Me.SendPropertyChanged("vD39工單明細")
				End If
			End Set
		End Property
		
		Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
			If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
						= true) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
			If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
						= true) Then
				RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
			End If
		End Sub
	End Class
	
End Namespace
