Namespace DC26
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VC1群組工單")>  _
Public Class VC1群組工單
	Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _工單編號 As String
	
	Private _筆數 As System.Nullable(Of Integer)
	
	Private _組別 As System.Nullable(Of Char)
	
	Private _工單名稱 As String
	
	Private _業務 As System.Nullable(Of Integer)
	
	Private _工務 As System.Nullable(Of Integer)
	
	Private _業務姓名 As String
	
	Private _工務姓名 As String
	
	Private _未稅總額 As System.Nullable(Of Decimal)
	
	Private _未稅成本 As System.Nullable(Of Decimal)
	
	Private _未稅毛利 As System.Nullable(Of Decimal)
	
	Private _未稅利率 As System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12)", IsPrimaryKey:=true)>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_筆數", DbType:="Int")>  _
	Public Property 筆數() As System.Nullable(Of Integer)
		Get
			Return Me._筆數
		End Get
		Set
			If (Me._筆數.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._筆數 = value
				Me.SendPropertyChanged("筆數")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_組別", DbType:="NChar(1)")>  _
	Public Property 組別() As System.Nullable(Of Char)
		Get
			Return Me._組別
		End Get
		Set
			If (Me._組別.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._組別 = value
				Me.SendPropertyChanged("組別")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單名稱", DbType:="NVarChar(100)")>  _
	Public Property 工單名稱() As String
		Get
			Return Me._工單名稱
		End Get
		Set
			If (String.Equals(Me._工單名稱, value) = false) Then
				Me.SendPropertyChanging
				Me._工單名稱 = value
				Me.SendPropertyChanged("工單名稱")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務", DbType:="Int")>  _
	Public Property 業務() As System.Nullable(Of Integer)
		Get
			Return Me._業務
		End Get
		Set
			If (Me._業務.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._業務 = value
				Me.SendPropertyChanged("業務")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工務", DbType:="Int")>  _
	Public Property 工務() As System.Nullable(Of Integer)
		Get
			Return Me._工務
		End Get
		Set
			If (Me._工務.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._工務 = value
				Me.SendPropertyChanged("工務")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務姓名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
	Public Property 業務姓名() As String
		Get
			Return Me._業務姓名
		End Get
		Set
			If (String.Equals(Me._業務姓名, value) = false) Then
				Me.SendPropertyChanging
				Me._業務姓名 = value
				Me.SendPropertyChanged("業務姓名")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工務姓名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
	Public Property 工務姓名() As String
		Get
			Return Me._工務姓名
		End Get
		Set
			If (String.Equals(Me._工務姓名, value) = false) Then
				Me.SendPropertyChanging
				Me._工務姓名 = value
				Me.SendPropertyChanged("工務姓名")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅總額", DbType:="Money")>  _
	Public Property 未稅總額() As System.Nullable(Of Decimal)
		Get
			Return Me._未稅總額
		End Get
		Set
			If (Me._未稅總額.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._未稅總額 = value
				Me.SendPropertyChanged("未稅總額")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅成本", DbType:="Money")>  _
	Public Property 未稅成本() As System.Nullable(Of Decimal)
		Get
			Return Me._未稅成本
		End Get
		Set
			If (Me._未稅成本.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._未稅成本 = value
				Me.SendPropertyChanged("未稅成本")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅毛利", DbType:="Money")>  _
	Public Property 未稅毛利() As System.Nullable(Of Decimal)
		Get
			Return Me._未稅毛利
		End Get
		Set
			If (Me._未稅毛利.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._未稅毛利 = value
				Me.SendPropertyChanged("未稅毛利")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅利率", DbType:="Int")>  _
	Public Property 未稅利率() As System.Nullable(Of Integer)
		Get
			Return Me._未稅利率
		End Get
		Set
			If (Me._未稅利率.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._未稅利率 = value
				Me.SendPropertyChanged("未稅利率")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VCO工單訂單簡表")>  _
Public Class VCO工單訂單簡表
	Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _工單編號 As String
	
	Private _O2序號 As Integer
	
	Private _品名 As String
	
	Private _客戶代號 As String
	
	Private _AX42序號 As System.Nullable(Of Integer)
	
	Private _模數 As Decimal
	
	Private _製作數量 As Integer
	
	Private _損耗數量 As Integer
	
	Private _出庫存 As Integer
	
	Private _入庫序號 As System.Nullable(Of Integer)
	
	Private _組 As Integer
	
	Private _完工率 As Integer
	
	Private _最近完工 As System.Nullable(Of Date)
	
	Private _vVC1工單狀態 As Global.System.Data.Linq.EntityRef(Of VC1工單狀態)
	
	Public Sub New()
		MyBase.New
		Me._vVC1工單狀態 = CType(Nothing,Global.System.Data.Linq.EntityRef(Of VC1工單狀態))
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
	Public Property 工單編號() As String
		Get
			Return Me._工單編號
		End Get
		Set
			If (String.Equals(Me._工單編號, value) = false) Then
				If Me._vVC1工單狀態.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._工單編號 = value
				Me.SendPropertyChanged("工單編號")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property O2序號() As Integer
		Get
			Return Me._O2序號
		End Get
		Set
			If ((Me._O2序號 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._O2序號 = value
				Me.SendPropertyChanged("O2序號")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名", DbType:="NVarChar(100)")>  _
	Public Property 品名() As String
		Get
			Return Me._品名
		End Get
		Set
			If (String.Equals(Me._品名, value) = false) Then
				Me.SendPropertyChanging
				Me._品名 = value
				Me.SendPropertyChanged("品名")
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AX42序號", DbType:="Int")>  _
	Public Property AX42序號() As System.Nullable(Of Integer)
		Get
			Return Me._AX42序號
		End Get
		Set
			If (Me._AX42序號.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._AX42序號 = value
				Me.SendPropertyChanged("AX42序號")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_模數", DbType:="Decimal(9,4) NOT NULL")>  _
	Public Property 模數() As Decimal
		Get
			Return Me._模數
		End Get
		Set
			If ((Me._模數 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._模數 = value
				Me.SendPropertyChanged("模數")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製作數量", DbType:="Int NOT NULL")>  _
	Public Property 製作數量() As Integer
		Get
			Return Me._製作數量
		End Get
		Set
			If ((Me._製作數量 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._製作數量 = value
				Me.SendPropertyChanged("製作數量")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_損耗數量", DbType:="Int NOT NULL")>  _
	Public Property 損耗數量() As Integer
		Get
			Return Me._損耗數量
		End Get
		Set
			If ((Me._損耗數量 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._損耗數量 = value
				Me.SendPropertyChanged("損耗數量")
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_入庫序號", DbType:="Int")>  _
	Public Property 入庫序號() As System.Nullable(Of Integer)
		Get
			Return Me._入庫序號
		End Get
		Set
			If (Me._入庫序號.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._入庫序號 = value
				Me.SendPropertyChanged("入庫序號")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_組", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property 組() As Integer
		Get
			Return Me._組
		End Get
		Set
			If ((Me._組 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._組 = value
				Me.SendPropertyChanged("組")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完工率", DbType:="Int NOT NULL")>  _
	Public Property 完工率() As Integer
		Get
			Return Me._完工率
		End Get
		Set
			If ((Me._完工率 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._完工率 = value
				Me.SendPropertyChanged("完工率")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_最近完工", DbType:="SmallDateTime")>  _
	Public Property 最近完工() As System.Nullable(Of Date)
		Get
			Return Me._最近完工
		End Get
		Set
			If (Me._最近完工.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._最近完工 = value
				Me.SendPropertyChanged("最近完工")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VC1工單狀態_VCO工單訂單簡表", Storage:="_vVC1工單狀態", ThisKey:="工單編號", OtherKey:="工單編號", IsForeignKey:=true)>  _
	Public Property vVC1工單狀態() As VC1工單狀態
		Get
			Return Me._vVC1工單狀態.Entity
		End Get
		Set
			Dim previousValue As VC1工單狀態 = Me._vVC1工單狀態.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._vVC1工單狀態.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._vVC1工單狀態.Entity = Nothing
					previousValue.dbVCO工單訂單簡表.Remove(Me)
				End If
				Me._vVC1工單狀態.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.dbVCO工單訂單簡表.Add(Me)
					Me._工單編號 = value.工單編號
				Else
					Me._工單編號 = CType(Nothing,String)
				End If
				Me.SendPropertyChanged("vVC1工單狀態")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

End Namespace
