Namespace DC62
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Stock.MO材料採購")>  _
	Public Class MO材料採購
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
		
		Private _序號 As Integer
		
		Private _採購日期 As System.Nullable(Of Date)
		
		Private _採購人員 As System.Nullable(Of Integer)
		
		Private _M1序號 As Integer
		
		Private _廠商代號 As String
		
		Private _稅別 As Byte
		
		Private _稅率 As Decimal
		
		Private _單價1 As Decimal
		
		Private _單價2 As Decimal
		
		Private _單價3 As Decimal
		
		Private _數量 As Decimal
		
		Private _備註 As String
		
		Private _貨到日期 As System.Nullable(Of Date)
		
		Private _應付月份 As String
		
		Private _應付沖銷 As Boolean
		
		Private _單價 As Decimal
		
		Private _採購狀態 As Byte
		
		Private _簽核人員 As Integer
		
		Private _簽核日期 As System.Nullable(Of Date)
		
		Private _報價姓名 As String
		
		Private _工作說明 As String
		
		Private _領料部門 As String
		
		Private _已對 As Boolean
		
		Private _進度 As Byte
		
		Private _到貨量 As Integer
		
		Private _在途量 As Integer
		
		Private _入庫量 As Integer
		
		Private _備品 As Integer
		
		Private _可付款 As Boolean
		
		Private _單張價 As Decimal
		
		Private _已付款 As Boolean
		
		Private _付款廠代 As String
		
		Private _vM1商品材料 As System.Data.Linq.EntityRef(Of M1商品材料)
		
		Public Sub New()
			MyBase.New
			Me._vM1商品材料 = CType(Nothing,System.Data.Linq.EntityRef(Of M1商品材料))
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購日期", DbType:="Date")>  _
		Public Property 採購日期() As System.Nullable(Of Date)
			Get
				Return Me._採購日期
			End Get
			Set
				If (Me._採購日期.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._採購日期 = value
					Me.SendPropertyChanged("採購日期")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購人員", DbType:="Int")>  _
		Public Property 採購人員() As System.Nullable(Of Integer)
			Get
				Return Me._採購人員
			End Get
			Set
				If (Me._採購人員.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._採購人員 = value
					Me.SendPropertyChanged("採購人員")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M1序號", DbType:="Int NOT NULL")>  _
		Public Property M1序號() As Integer
			Get
				Return Me._M1序號
			End Get
			Set
				If ((Me._M1序號 = value)  _
							= false) Then
					If Me._vM1商品材料.HasLoadedOrAssignedValue Then
						Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
					End If
					Me.SendPropertyChanging
					Me._M1序號 = value
					Me.SendPropertyChanged("M1序號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 廠商代號() As String
			Get
				Return Me._廠商代號
			End Get
			Set
				If (String.Equals(Me._廠商代號, value) = false) Then
					Me.SendPropertyChanging
					Me._廠商代號 = value
					Me.SendPropertyChanged("廠商代號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅別", DbType:="TinyInt NOT NULL")>  _
		Public Property 稅別() As Byte
			Get
				Return Me._稅別
			End Get
			Set
				If ((Me._稅別 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._稅別 = value
					Me.SendPropertyChanged("稅別")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅率", DbType:="Decimal(5,2) NOT NULL")>  _
		Public Property 稅率() As Decimal
			Get
				Return Me._稅率
			End Get
			Set
				If ((Me._稅率 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._稅率 = value
					Me.SendPropertyChanged("稅率")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價1", DbType:="Money NOT NULL")>  _
		Public Property 單價1() As Decimal
			Get
				Return Me._單價1
			End Get
			Set
				If ((Me._單價1 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._單價1 = value
					Me.SendPropertyChanged("單價1")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價2", DbType:="Money NOT NULL")>  _
		Public Property 單價2() As Decimal
			Get
				Return Me._單價2
			End Get
			Set
				If ((Me._單價2 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._單價2 = value
					Me.SendPropertyChanged("單價2")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價3", DbType:="Money NOT NULL")>  _
		Public Property 單價3() As Decimal
			Get
				Return Me._單價3
			End Get
			Set
				If ((Me._單價3 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._單價3 = value
					Me.SendPropertyChanged("單價3")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Money NOT NULL")>  _
		Public Property 數量() As Decimal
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(100)")>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_貨到日期", DbType:="Date")>  _
		Public Property 貨到日期() As System.Nullable(Of Date)
			Get
				Return Me._貨到日期
			End Get
			Set
				If (Me._貨到日期.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._貨到日期 = value
					Me.SendPropertyChanged("貨到日期")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應付月份", DbType:="Char(4)")>  _
		Public Property 應付月份() As String
			Get
				Return Me._應付月份
			End Get
			Set
				If (String.Equals(Me._應付月份, value) = false) Then
					Me.SendPropertyChanging
					Me._應付月份 = value
					Me.SendPropertyChanged("應付月份")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應付沖銷", DbType:="Bit NOT NULL")>  _
		Public Property 應付沖銷() As Boolean
			Get
				Return Me._應付沖銷
			End Get
			Set
				If ((Me._應付沖銷 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._應付沖銷 = value
					Me.SendPropertyChanged("應付沖銷")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.Always, DbType:="Money NOT NULL", IsDbGenerated:=true, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購狀態", DbType:="TinyInt NOT NULL")>  _
		Public Property 採購狀態() As Byte
			Get
				Return Me._採購狀態
			End Get
			Set
				If ((Me._採購狀態 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._採購狀態 = value
					Me.SendPropertyChanged("採購狀態")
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_報價姓名", DbType:="NVarChar(14)")>  _
		Public Property 報價姓名() As String
			Get
				Return Me._報價姓名
			End Get
			Set
				If (String.Equals(Me._報價姓名, value) = false) Then
					Me.SendPropertyChanging
					Me._報價姓名 = value
					Me.SendPropertyChanged("報價姓名")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作說明", DbType:="NVarChar(100)")>  _
		Public Property 工作說明() As String
			Get
				Return Me._工作說明
			End Get
			Set
				If (String.Equals(Me._工作說明, value) = false) Then
					Me.SendPropertyChanging
					Me._工作說明 = value
					Me.SendPropertyChanged("工作說明")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_領料部門", DbType:="NVarChar(8)")>  _
		Public Property 領料部門() As String
			Get
				Return Me._領料部門
			End Get
			Set
				If (String.Equals(Me._領料部門, value) = false) Then
					Me.SendPropertyChanging
					Me._領料部門 = value
					Me.SendPropertyChanged("領料部門")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已對", DbType:="Bit NOT NULL")>  _
		Public Property 已對() As Boolean
			Get
				Return Me._已對
			End Get
			Set
				If ((Me._已對 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._已對 = value
					Me.SendPropertyChanged("已對")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度", DbType:="TinyInt NOT NULL")>  _
		Public Property 進度() As Byte
			Get
				Return Me._進度
			End Get
			Set
				If ((Me._進度 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._進度 = value
					Me.SendPropertyChanged("進度")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到貨量", DbType:="Int NOT NULL")>  _
		Public Property 到貨量() As Integer
			Get
				Return Me._到貨量
			End Get
			Set
				If ((Me._到貨量 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._到貨量 = value
					Me.SendPropertyChanged("到貨量")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_在途量", DbType:="Int NOT NULL")>  _
		Public Property 在途量() As Integer
			Get
				Return Me._在途量
			End Get
			Set
				If ((Me._在途量 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._在途量 = value
					Me.SendPropertyChanged("在途量")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_入庫量", DbType:="Int NOT NULL")>  _
		Public Property 入庫量() As Integer
			Get
				Return Me._入庫量
			End Get
			Set
				If ((Me._入庫量 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._入庫量 = value
					Me.SendPropertyChanged("入庫量")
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_可付款", DbType:="Bit NOT NULL")>  _
		Public Property 可付款() As Boolean
			Get
				Return Me._可付款
			End Get
			Set
				If ((Me._可付款 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._可付款 = value
					Me.SendPropertyChanged("可付款")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單張價", DbType:="Money NOT NULL")>  _
		Public Property 單張價() As Decimal
			Get
				Return Me._單張價
			End Get
			Set
				If ((Me._單張價 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._單張價 = value
					Me.SendPropertyChanged("單張價")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已付款", DbType:="Bit NOT NULL")>  _
		Public Property 已付款() As Boolean
			Get
				Return Me._已付款
			End Get
			Set
				If ((Me._已付款 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._已付款 = value
					Me.SendPropertyChanged("已付款")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付款廠代", DbType:="VarChar(8)")>  _
		Public Property 付款廠代() As String
			Get
				Return Me._付款廠代
			End Get
			Set
				If (String.Equals(Me._付款廠代, value) = false) Then
					Me.SendPropertyChanging
					Me._付款廠代 = value
					Me.SendPropertyChanged("付款廠代")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="M1商品材料_MO材料採購", Storage:="_vM1商品材料", ThisKey:="M1序號", OtherKey:="序號", IsForeignKey:=true)>  _
		Public Property vM1商品材料() As M1商品材料
			Get
				Return Me._vM1商品材料.Entity
			End Get
			Set
				Dim previousValue As M1商品材料 = Me._vM1商品材料.Entity
				If ((Object.Equals(previousValue, value) = false)  _
							OrElse (Me._vM1商品材料.HasLoadedOrAssignedValue = false)) Then
					Me.SendPropertyChanging
					If (Not (previousValue) Is Nothing) Then
						Me._vM1商品材料.Entity = Nothing
						previousValue.dbMO材料採購.Remove(Me)
					End If
					Me._vM1商品材料.Entity = value
					If (Not (value) Is Nothing) Then
						value.dbMO材料採購.Add(Me)
						Me._M1序號 = value.序號
					Else
						Me._M1序號 = CType(Nothing,Integer)
					End If
					Me.SendPropertyChanged("vM1商品材料")
				End If
			End Set
		End Property
		
		Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
			If ((Not (Me.PropertyChangingEvent) Is Nothing) _
						= true) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
			If ((Not (Me.PropertyChangedEvent) Is Nothing) _
						= true) Then
				RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
			End If
		End Sub
	End Class
	
End Namespace
