Option Strict On
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Namespace DC64
	
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.D22工單製作")>  _
	Partial Public Class D22工單製作
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
		Private _序 As Integer
		
		Private _工單編號 As String
		
		Private _工單組別 As Integer
		
		Private _D11序號 As Integer
		
		Private _模數 As Decimal
		
		Private _製作量 As Integer
		
		Private _出庫存 As Integer
		
		Private _提料人員 As Integer
		
		Private _提料日期 As Global.System.Nullable(Of Date)
		
		Private _vD21工單編號 As EntityRef(Of D21工單編號)
		
		#Region "可延伸性方法定義"
		Partial Private Sub OnLoaded()
		End Sub
		Partial Private Sub OnValidate(action As ChangeAction)
		End Sub
		Partial Private Sub OnCreated()
		End Sub
		Partial Private Sub On序Changing(value As Integer)
		End Sub
		Partial Private Sub On序Changed()
		End Sub
		Partial Private Sub On工單編號Changing(value As String)
		End Sub
		Partial Private Sub On工單編號Changed()
		End Sub
		Partial Private Sub On工單組別Changing(value As Integer)
		End Sub
		Partial Private Sub On工單組別Changed()
		End Sub
		Partial Private Sub OnD11序號Changing(value As Integer)
		End Sub
		Partial Private Sub OnD11序號Changed()
		End Sub
		Partial Private Sub On模數Changing(value As Decimal)
		End Sub
		Partial Private Sub On模數Changed()
		End Sub
		Partial Private Sub On製作量Changing(value As Integer)
		End Sub
		Partial Private Sub On製作量Changed()
		End Sub
		Partial Private Sub On出庫存Changing(value As Integer)
		End Sub
		Partial Private Sub On出庫存Changed()
		End Sub
		Partial Private Sub On提料人員Changing(value As Integer)
		End Sub
		Partial Private Sub On提料人員Changed()
		End Sub
		Partial Private Sub On提料日期Changing(value As Global.System.Nullable(Of Date))
		End Sub
		Partial Private Sub On提料日期Changed()
		End Sub
		#End Region
		
		Public Sub New()
			MyBase.New
			Me._vD21工單編號 = CType(Nothing,EntityRef(Of D21工單編號))
			OnCreated
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
		Public Property 序() As Integer
			Get
				Return Me._序
			End Get
			Set
				If ((Me._序 = value)  _
							= false) Then
					Me.On序Changing(value)
					Me.SendPropertyChanging
					Me._序 = value
					Me.SendPropertyChanged("序")
					Me.On序Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false)>  _
		Public Property 工單編號() As String
			Get
				Return Me._工單編號
			End Get
			Set
				If (String.Equals(Me._工單編號, value) = false) Then
					If Me._vD21工單編號.HasLoadedOrAssignedValue Then
						Throw New ForeignKeyReferenceAlreadyHasValueException
					End If
					Me.On工單編號Changing(value)
					Me.SendPropertyChanging
					Me._工單編號 = value
					Me.SendPropertyChanged("工單編號")
					Me.On工單編號Changed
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
					Me.On工單組別Changing(value)
					Me.SendPropertyChanging
					Me._工單組別 = value
					Me.SendPropertyChanged("工單組別")
					Me.On工單組別Changed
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
					Me.OnD11序號Changing(value)
					Me.SendPropertyChanging
					Me._D11序號 = value
					Me.SendPropertyChanged("D11序號")
					Me.OnD11序號Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_模數", DbType:="Money NOT NULL")>  _
		Public Property 模數() As Decimal
			Get
				Return Me._模數
			End Get
			Set
				If ((Me._模數 = value)  _
							= false) Then
					Me.On模數Changing(value)
					Me.SendPropertyChanging
					Me._模數 = value
					Me.SendPropertyChanged("模數")
					Me.On模數Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製作量", DbType:="Int NOT NULL")>  _
		Public Property 製作量() As Integer
			Get
				Return Me._製作量
			End Get
			Set
				If ((Me._製作量 = value)  _
							= false) Then
					Me.On製作量Changing(value)
					Me.SendPropertyChanging
					Me._製作量 = value
					Me.SendPropertyChanged("製作量")
					Me.On製作量Changed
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
					Me.On出庫存Changing(value)
					Me.SendPropertyChanging
					Me._出庫存 = value
					Me.SendPropertyChanged("出庫存")
					Me.On出庫存Changed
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
					Me.On提料人員Changing(value)
					Me.SendPropertyChanging
					Me._提料人員 = value
					Me.SendPropertyChanged("提料人員")
					Me.On提料人員Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_提料日期", DbType:="SmallDateTime")>  _
		Public Property 提料日期() As Global.System.Nullable(Of Date)
			Get
				Return Me._提料日期
			End Get
			Set
				If (Me._提料日期.Equals(value) = false) Then
					Me.On提料日期Changing(value)
					Me.SendPropertyChanging
					Me._提料日期 = value
					Me.SendPropertyChanged("提料日期")
					Me.On提料日期Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="D21工單編號_D22工單製作", Storage:="_vD21工單編號", ThisKey:="工單編號", OtherKey:="工單編號", IsForeignKey:=true, DeleteRule:="CASCADE", DeleteOnNull:=true)>  _
		Public Property vD21工單編號() As D21工單編號
			Get
				Return Me._vD21工單編號.Entity
			End Get
			Set
				Dim previousValue As D21工單編號 = Me._vD21工單編號.Entity
				If (Object.Equals(previousValue, value)  _
							= false)  _
							OrElse (Me._vD21工單編號.HasLoadedOrAssignedValue = false) Then
					Me.SendPropertyChanging
					If ((previousValue Is Nothing)  _
								= false) Then
						Me._vD21工單編號.Entity = Nothing
						previousValue.dbD22工單製作.Remove(Me)
					End If
					Me._vD21工單編號.Entity = value
					If (Not (value) Is Nothing) Then
						value.dbD22工單製作.Add(Me)
						Me._工單編號 = value.工單編號
					Else
						Me._工單編號 = CType(Nothing,String)
					End If
					Me.SendPropertyChanged("vD21工單編號")
				End If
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
	End Class
	
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.D31一般明細")>  _
	Partial Public Class D31一般明細
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
		Private _序 As Integer
		
		Private _D39序號 As Integer
		
		Private _工作類別 As String
		
		Private _單價依據 As Byte
		
		Private _基本量 As Integer
		
		Private _基本價 As Integer
		
		Private _開單數量 As Integer
		
		Private _單位 As String
		
		Private _D39工單明細 As EntityRef(Of D39工單明細)
		
		#Region "可延伸性方法定義"
		Partial Private Sub OnLoaded()
		End Sub
		Partial Private Sub OnValidate(action As ChangeAction)
		End Sub
		Partial Private Sub OnCreated()
		End Sub
		Partial Private Sub On序Changing(value As Integer)
		End Sub
		Partial Private Sub On序Changed()
		End Sub
		Partial Private Sub OnD39序號Changing(value As Integer)
		End Sub
		Partial Private Sub OnD39序號Changed()
		End Sub
		Partial Private Sub On工作類別Changing(value As String)
		End Sub
		Partial Private Sub On工作類別Changed()
		End Sub
		Partial Private Sub On單價依據Changing(value As Byte)
		End Sub
		Partial Private Sub On單價依據Changed()
		End Sub
		Partial Private Sub On基本量Changing(value As Integer)
		End Sub
		Partial Private Sub On基本量Changed()
		End Sub
		Partial Private Sub On基本價Changing(value As Integer)
		End Sub
		Partial Private Sub On基本價Changed()
		End Sub
		Partial Private Sub On開單數量Changing(value As Integer)
		End Sub
		Partial Private Sub On開單數量Changed()
		End Sub
		Partial Private Sub On單位Changing(value As String)
		End Sub
		Partial Private Sub On單位Changed()
		End Sub
		#End Region
		
		Public Sub New()
			MyBase.New
			Me._D39工單明細 = CType(Nothing,EntityRef(Of D39工單明細))
			OnCreated
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
		Public Property 序() As Integer
			Get
				Return Me._序
			End Get
			Set
				If ((Me._序 = value)  _
							= false) Then
					Me.On序Changing(value)
					Me.SendPropertyChanging
					Me._序 = value
					Me.SendPropertyChanged("序")
					Me.On序Changed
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
						Throw New ForeignKeyReferenceAlreadyHasValueException
					End If
					Me.OnD39序號Changing(value)
					Me.SendPropertyChanging
					Me._D39序號 = value
					Me.SendPropertyChanged("D39序號")
					Me.OnD39序號Changed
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
					Me.On工作類別Changing(value)
					Me.SendPropertyChanging
					Me._工作類別 = value
					Me.SendPropertyChanged("工作類別")
					Me.On工作類別Changed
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
					Me.On單價依據Changing(value)
					Me.SendPropertyChanging
					Me._單價依據 = value
					Me.SendPropertyChanged("單價依據")
					Me.On單價依據Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本量", DbType:="Int NOT NULL")>  _
		Public Property 基本量() As Integer
			Get
				Return Me._基本量
			End Get
			Set
				If ((Me._基本量 = value)  _
							= false) Then
					Me.On基本量Changing(value)
					Me.SendPropertyChanging
					Me._基本量 = value
					Me.SendPropertyChanged("基本量")
					Me.On基本量Changed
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
					Me.On基本價Changing(value)
					Me.SendPropertyChanging
					Me._基本價 = value
					Me.SendPropertyChanged("基本價")
					Me.On基本價Changed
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
					Me.On開單數量Changing(value)
					Me.SendPropertyChanging
					Me._開單數量 = value
					Me.SendPropertyChanged("開單數量")
					Me.On開單數量Changed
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
					Me.On單位Changing(value)
					Me.SendPropertyChanging
					Me._單位 = value
					Me.SendPropertyChanged("單位")
					Me.On單位Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="D39工單明細_D31一般明細", Storage:="_D39工單明細", ThisKey:="D39序號", OtherKey:="序號", IsForeignKey:=true, DeleteRule:="CASCADE", DeleteOnNull:=true)>  _
		Public Property vD39工單明細() As D39工單明細
			Get
				Return Me._D39工單明細.Entity
			End Get
			Set
				Dim previousValue As D39工單明細 = Me._D39工單明細.Entity
				If (Object.Equals(previousValue, value)  _
							= false)  _
							OrElse (Me._D39工單明細.HasLoadedOrAssignedValue = false) Then
					Me.SendPropertyChanging
					If ((previousValue Is Nothing)  _
								= false) Then
						Me._D39工單明細.Entity = Nothing
						previousValue.dbD31一般明細 = Nothing
					End If
					Me._D39工單明細.Entity = value
					If (Not (value) Is Nothing) Then
						value.dbD31一般明細 = Me
						Me._D39序號 = value.序號
					Else
						Me._D39序號 = CType(Nothing,Integer)
					End If
					Me.SendPropertyChanged("vD39工單明細")
				End If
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
	End Class
	
End Namespace
