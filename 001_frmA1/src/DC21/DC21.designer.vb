Option Strict On
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Namespace DC21
	
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.XL1客戶等級")>  _
	Public Class XL1客戶等級
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
		
		Private _序 As Integer
		
		Private _價格序號 As Byte
		
		Private _等級代碼 As String
		
		Private _等級名稱 As String
		
		Private _是否會員 As Boolean
		
		Private _加工免費 As Boolean
		
		Private _啟用等級 As Boolean
		
		Private _啟用超額 As Boolean
		
		Private _超額提醒 As Integer
		
		Private _超額鎖定 As Integer
		
		Private _提醒文字 As String
		
		Private _出貨備註 As String
		
		Private _順序 As Integer
		
		Private _會員點數 As Decimal
		
		Public Sub New()
			MyBase.New
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
		Public Property 序 As Integer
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價格序號", DbType:="TinyInt NOT NULL")>  _
		Public Property 價格序號 As Byte
			Get
				Return Me._價格序號
			End Get
			Set
				If ((Me._價格序號 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._價格序號 = value
					Me.SendPropertyChanged("價格序號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_等級代碼", DbType:="NVarChar(4) NOT NULL", CanBeNull:=false)>  _
		Public Property 等級代碼 As String
			Get
				Return Me._等級代碼
			End Get
			Set
				If (String.Equals(Me._等級代碼, value) = false) Then
					Me.SendPropertyChanging
					Me._等級代碼 = value
					Me.SendPropertyChanged("等級代碼")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_等級名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 等級名稱 As String
			Get
				Return Me._等級名稱
			End Get
			Set
				If (String.Equals(Me._等級名稱, value) = false) Then
					Me.SendPropertyChanging
					Me._等級名稱 = value
					Me.SendPropertyChanged("等級名稱")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_是否會員", DbType:="Bit NOT NULL")>  _
		Public Property 是否會員 As Boolean
			Get
				Return Me._是否會員
			End Get
			Set
				If ((Me._是否會員 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._是否會員 = value
					Me.SendPropertyChanged("是否會員")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_加工免費", DbType:="Bit NOT NULL")>  _
		Public Property 加工免費 As Boolean
			Get
				Return Me._加工免費
			End Get
			Set
				If ((Me._加工免費 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._加工免費 = value
					Me.SendPropertyChanged("加工免費")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_啟用等級", DbType:="Bit NOT NULL")>  _
		Public Property 啟用等級 As Boolean
			Get
				Return Me._啟用等級
			End Get
			Set
				If ((Me._啟用等級 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._啟用等級 = value
					Me.SendPropertyChanged("啟用等級")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_啟用超額", DbType:="Bit NOT NULL")>  _
		Public Property 啟用超額 As Boolean
			Get
				Return Me._啟用超額
			End Get
			Set
				If ((Me._啟用超額 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._啟用超額 = value
					Me.SendPropertyChanged("啟用超額")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_超額提醒", DbType:="Int NOT NULL")>  _
		Public Property 超額提醒 As Integer
			Get
				Return Me._超額提醒
			End Get
			Set
				If ((Me._超額提醒 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._超額提醒 = value
					Me.SendPropertyChanged("超額提醒")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_超額鎖定", DbType:="Int NOT NULL")>  _
		Public Property 超額鎖定 As Integer
			Get
				Return Me._超額鎖定
			End Get
			Set
				If ((Me._超額鎖定 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._超額鎖定 = value
					Me.SendPropertyChanged("超額鎖定")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_提醒文字", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)>  _
		Public Property 提醒文字 As String
			Get
				Return Me._提醒文字
			End Get
			Set
				If (String.Equals(Me._提醒文字, value) = false) Then
					Me.SendPropertyChanging
					Me._提醒文字 = value
					Me.SendPropertyChanged("提醒文字")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨備註", DbType:="NVarChar(500) NOT NULL", CanBeNull:=false)>  _
		Public Property 出貨備註 As String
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int NOT NULL")>  _
		Public Property 順序 As Integer
			Get
				Return Me._順序
			End Get
			Set
				If ((Me._順序 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._順序 = value
					Me.SendPropertyChanged("順序")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_會員點數", DbType:="Decimal(5,1) NOT NULL")>  _
		Public Property 會員點數 As Decimal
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
		
		Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
			If ((Me.PropertyChangingEvent Is Nothing)  _
						= false) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
			If ((Me.PropertyChangedEvent Is Nothing)  _
						= false) Then
				RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
			End If
		End Sub
	End Class
	
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.L11來紙規格")>  _
	Public Class L11來紙規格
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
		
		Private _來紙規格 As String
		
		Private _來紙尺寸 As String
		
		Private _順序 As System.Nullable(Of Integer)
		
		Private _L12付印規格 As EntitySet(Of L12付印規格)
		
		Public Sub New()
			MyBase.New
			Me._L12付印規格 = New EntitySet(Of L12付印規格)(AddressOf Me.attach_L12付印規格, AddressOf Me.detach_L12付印規格)
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來紙規格", DbType:="NVarChar(14) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
		Public Property 來紙規格 As String
			Get
				Return Me._來紙規格
			End Get
			Set
				If (String.Equals(Me._來紙規格, value) = false) Then
					Me.SendPropertyChanging
					Me._來紙規格 = value
					Me.SendPropertyChanged("來紙規格")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來紙尺寸", DbType:="NVarChar(18) NOT NULL", CanBeNull:=false)>  _
		Public Property 來紙尺寸 As String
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int")>  _
		Public Property 順序 As System.Nullable(Of Integer)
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
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="L11來紙規格_L12付印規格", Storage:="_L12付印規格", ThisKey:="來紙規格", OtherKey:="來紙規格")>  _
		Public Property L12付印規格 As EntitySet(Of L12付印規格)
			Get
				Return Me._L12付印規格
			End Get
			Set
				Me._L12付印規格.Assign(value)
			End Set
		End Property
		
		Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
			If ((Me.PropertyChangingEvent Is Nothing)  _
						= false) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
			If ((Me.PropertyChangedEvent Is Nothing)  _
						= false) Then
				RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
			End If
		End Sub
		
		Private Sub attach_L12付印規格(ByVal entity As L12付印規格)
			Me.SendPropertyChanging
			entity.L11來紙規格 = Me
		End Sub
		
		Private Sub detach_L12付印規格(ByVal entity As L12付印規格)
			Me.SendPropertyChanging
			entity.L11來紙規格 = Nothing
		End Sub
	End Class
	
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.L12付印規格")>  _
	Public Class L12付印規格
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
		
		Private _付印規格 As String
		
		Private _付印尺寸 As String
		
		Private _來紙規格 As String
		
		Private _裁切開數 As Integer
		
		Private _順序 As System.Nullable(Of Integer)
		
		Private _L13成品規格 As EntitySet(Of L13成品規格)
		
		Private _L11來紙規格 As EntityRef(Of L11來紙規格)
		
		Public Sub New()
			MyBase.New
			Me._L13成品規格 = New EntitySet(Of L13成品規格)(AddressOf Me.attach_L13成品規格, AddressOf Me.detach_L13成品規格)
			Me._L11來紙規格 = New EntityRef(Of L11來紙規格)
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印規格", DbType:="NVarChar(14) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
		Public Property 付印規格 As String
			Get
				Return Me._付印規格
			End Get
			Set
				If (String.Equals(Me._付印規格, value) = false) Then
					Me.SendPropertyChanging
					Me._付印規格 = value
					Me.SendPropertyChanged("付印規格")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印尺寸", DbType:="NVarChar(18) NOT NULL", CanBeNull:=false)>  _
		Public Property 付印尺寸 As String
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來紙規格", DbType:="NVarChar(14) NOT NULL", CanBeNull:=false)>  _
		Public Property 來紙規格 As String
			Get
				Return Me._來紙規格
			End Get
			Set
				If (String.Equals(Me._來紙規格, value) = false) Then
					If Me._L11來紙規格.HasLoadedOrAssignedValue Then
						Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
					End If
					Me.SendPropertyChanging
					Me._來紙規格 = value
					Me.SendPropertyChanged("來紙規格")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裁切開數", DbType:="Int NOT NULL")>  _
		Public Property 裁切開數 As Integer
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int")>  _
		Public Property 順序 As System.Nullable(Of Integer)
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
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="L12付印規格_L13成品規格", Storage:="_L13成品規格", ThisKey:="付印規格", OtherKey:="付印規格")>  _
		Public Property L13成品規格 As EntitySet(Of L13成品規格)
			Get
				Return Me._L13成品規格
			End Get
			Set
				Me._L13成品規格.Assign(value)
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="L11來紙規格_L12付印規格", Storage:="_L11來紙規格", ThisKey:="來紙規格", OtherKey:="來紙規格", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")>  _
		Public Property L11來紙規格 As L11來紙規格
			Get
				Return Me._L11來紙規格.Entity
			End Get
			Set
				Dim previousValue As L11來紙規格 = Me._L11來紙規格.Entity
				If ((Object.Equals(previousValue, value) = false)  _
							OrElse (Me._L11來紙規格.HasLoadedOrAssignedValue = false)) Then
					Me.SendPropertyChanging
					If (Not (previousValue) Is Nothing) Then
						Me._L11來紙規格.Entity = Nothing
						previousValue.L12付印規格.Remove(Me)
					End If
					Me._L11來紙規格.Entity = value
					If (Not (value) Is Nothing) Then
						value.L12付印規格.Add(Me)
						Me._來紙規格 = value.來紙規格
					Else
						Me._來紙規格 = CType(Nothing,String)
					End If
					Me.SendPropertyChanged("L11來紙規格")
				End If
			End Set
		End Property
		
		Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
			If ((Me.PropertyChangingEvent Is Nothing)  _
						= false) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
			If ((Me.PropertyChangedEvent Is Nothing)  _
						= false) Then
				RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
			End If
		End Sub
		
		Private Sub attach_L13成品規格(ByVal entity As L13成品規格)
			Me.SendPropertyChanging
			entity.L12付印規格 = Me
		End Sub
		
		Private Sub detach_L13成品規格(ByVal entity As L13成品規格)
			Me.SendPropertyChanging
			entity.L12付印規格 = Nothing
		End Sub
	End Class
	
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.L13成品規格")>  _
	Public Class L13成品規格
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
		
		Private _成品規格 As String
		
		Private _成品尺寸 As String
		
		Private _付印規格 As String
		
		Private _每台頁數 As Integer
		
		Private _順序 As System.Nullable(Of Integer)
		
		Private _L12付印規格 As EntityRef(Of L12付印規格)
		
		Public Sub New()
			MyBase.New
			Me._L12付印規格 = New EntityRef(Of L12付印規格)
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成品規格", DbType:="NVarChar(14) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
		Public Property 成品規格 As String
			Get
				Return Me._成品規格
			End Get
			Set
				If (String.Equals(Me._成品規格, value) = false) Then
					Me.SendPropertyChanging
					Me._成品規格 = value
					Me.SendPropertyChanged("成品規格")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成品尺寸", DbType:="NVarChar(18) NOT NULL", CanBeNull:=false)>  _
		Public Property 成品尺寸 As String
			Get
				Return Me._成品尺寸
			End Get
			Set
				If (String.Equals(Me._成品尺寸, value) = false) Then
					Me.SendPropertyChanging
					Me._成品尺寸 = value
					Me.SendPropertyChanged("成品尺寸")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印規格", DbType:="NVarChar(14) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
		Public Property 付印規格 As String
			Get
				Return Me._付印規格
			End Get
			Set
				If (String.Equals(Me._付印規格, value) = false) Then
					If Me._L12付印規格.HasLoadedOrAssignedValue Then
						Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
					End If
					Me.SendPropertyChanging
					Me._付印規格 = value
					Me.SendPropertyChanged("付印規格")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_每台頁數", DbType:="Int NOT NULL")>  _
		Public Property 每台頁數 As Integer
			Get
				Return Me._每台頁數
			End Get
			Set
				If ((Me._每台頁數 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._每台頁數 = value
					Me.SendPropertyChanged("每台頁數")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int")>  _
		Public Property 順序 As System.Nullable(Of Integer)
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
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="L12付印規格_L13成品規格", Storage:="_L12付印規格", ThisKey:="付印規格", OtherKey:="付印規格", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")>  _
		Public Property L12付印規格 As L12付印規格
			Get
				Return Me._L12付印規格.Entity
			End Get
			Set
				Dim previousValue As L12付印規格 = Me._L12付印規格.Entity
				If ((Object.Equals(previousValue, value) = false)  _
							OrElse (Me._L12付印規格.HasLoadedOrAssignedValue = false)) Then
					Me.SendPropertyChanging
					If (Not (previousValue) Is Nothing) Then
						Me._L12付印規格.Entity = Nothing
						previousValue.L13成品規格.Remove(Me)
					End If
					Me._L12付印規格.Entity = value
					If (Not (value) Is Nothing) Then
						value.L13成品規格.Add(Me)
						Me._付印規格 = value.付印規格
					Else
						Me._付印規格 = CType(Nothing,String)
					End If
					Me.SendPropertyChanged("L12付印規格")
				End If
			End Set
		End Property
		
		Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
			If ((Me.PropertyChangingEvent Is Nothing)  _
						= false) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
			If ((Me.PropertyChangedEvent Is Nothing)  _
						= false) Then
				RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
			End If
		End Sub
	End Class
	
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Box.T24會員價格")>  _
	Public Class T24會員價格
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
		
		Private _序 As Integer
		
		Private _等級名稱 As String
		
		Private _價格比率 As Decimal
		
		Private _順序 As Integer
		
		Public Sub New()
			MyBase.New
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
		Public Property 序 As Integer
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_等級名稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
		Public Property 等級名稱 As String
			Get
				Return Me._等級名稱
			End Get
			Set
				If (String.Equals(Me._等級名稱, value) = false) Then
					Me.SendPropertyChanging
					Me._等級名稱 = value
					Me.SendPropertyChanged("等級名稱")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價格比率", DbType:="SmallMoney NOT NULL")>  _
		Public Property 價格比率 As Decimal
			Get
				Return Me._價格比率
			End Get
			Set
				If ((Me._價格比率 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._價格比率 = value
					Me.SendPropertyChanged("價格比率")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int NOT NULL")>  _
		Public Property 順序 As Integer
			Get
				Return Me._順序
			End Get
			Set
				If ((Me._順序 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._順序 = value
					Me.SendPropertyChanged("順序")
				End If
			End Set
		End Property
		
		Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
			If ((Me.PropertyChangingEvent Is Nothing)  _
						= false) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
			If ((Me.PropertyChangedEvent Is Nothing)  _
						= false) Then
				RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
			End If
		End Sub
	End Class
	
End Namespace
