Option Strict On
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Namespace DC63

	<Table(Name:="East.D12應出")>  _
	Public Class D12應出
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
		Private _序 As Integer
		
		Private _D11序號 As Integer
		
		Private _X42序號A As Integer
		
		Private _X42序號B As Integer
		
		Private _順序 As Integer
		
		Private _訂單量 As Integer
		
		Private _出貨量 As Integer
		
		Private _累計出貨量 As Integer
		
		Private _累計請款量 As Integer
		
		Private _對應數量 As String
		
		Private _客戶料號 As String
		
		Private _進度出貨 As Byte
		
		Private _跨區 As Boolean
		
		Private _vD11訂單 As EntityRef(Of D11訂單)
		
		Public Sub New()
			MyBase.New
			Me._vD11訂單 = New EntityRef(Of D11訂單)
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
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
						Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
					End If
					Me.SendPropertyChanging
					Me._D11序號 = value
					Me.SendPropertyChanged("D11序號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號A", DbType:="Int NOT NULL")>  _
		Public Property X42序號A() As Integer
			Get
				Return Me._X42序號A
			End Get
			Set
				If ((Me._X42序號A = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._X42序號A = value
					Me.SendPropertyChanged("X42序號A")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號B", DbType:="Int NOT NULL")>  _
		Public Property X42序號B() As Integer
			Get
				Return Me._X42序號B
			End Get
			Set
				If ((Me._X42序號B = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._X42序號B = value
					Me.SendPropertyChanged("X42序號B")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int NOT NULL")>  _
		Public Property 順序() As Integer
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單量", DbType:="Int NOT NULL")>  _
		Public Property 訂單量() As Integer
			Get
				Return Me._訂單量
			End Get
			Set
				If ((Me._訂單量 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._訂單量 = value
					Me.SendPropertyChanged("訂單量")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨量", DbType:="Int NOT NULL")>  _
		Public Property 出貨量() As Integer
			Get
				Return Me._出貨量
			End Get
			Set
				If ((Me._出貨量 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._出貨量 = value
					Me.SendPropertyChanged("出貨量")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_累計出貨量", DbType:="Int NOT NULL")>  _
		Public Property 累計出貨量() As Integer
			Get
				Return Me._累計出貨量
			End Get
			Set
				If ((Me._累計出貨量 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._累計出貨量 = value
					Me.SendPropertyChanged("累計出貨量")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_累計請款量", DbType:="Int NOT NULL")>  _
		Public Property 累計請款量() As Integer
			Get
				Return Me._累計請款量
			End Get
			Set
				If ((Me._累計請款量 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._累計請款量 = value
					Me.SendPropertyChanged("累計請款量")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_對應數量", DbType:="VarChar(10)")>  _
		Public Property 對應數量() As String
			Get
				Return Me._對應數量
			End Get
			Set
				If (String.Equals(Me._對應數量, value) = false) Then
					Me.SendPropertyChanging
					Me._對應數量 = value
					Me.SendPropertyChanged("對應數量")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶料號", DbType:="NVarChar(50)")>  _
		Public Property 客戶料號() As String
			Get
				Return Me._客戶料號
			End Get
			Set
				If (String.Equals(Me._客戶料號, value) = false) Then
					Me.SendPropertyChanging
					Me._客戶料號 = value
					Me.SendPropertyChanged("客戶料號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度出貨", DbType:="TinyInt NOT NULL")>  _
		Public Property 進度出貨() As Byte
			Get
				Return Me._進度出貨
			End Get
			Set
				If ((Me._進度出貨 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._進度出貨 = value
					Me.SendPropertyChanged("進度出貨")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_跨區", DbType:="Bit NOT NULL")>  _
		Public Property 跨區() As Boolean
			Get
				Return Me._跨區
			End Get
			Set
				If ((Me._跨區 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._跨區 = value
					Me.SendPropertyChanged("跨區")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="D11訂單_D12應出", Storage:="_vD11訂單", ThisKey:="D11序號", OtherKey:="序", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")>  _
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
						previousValue.dbD12應出.Remove(Me)
					End If
					Me._vD11訂單.Entity = value
					If (Not (value) Is Nothing) Then
						value.dbD12應出.Add(Me)
						Me._D11序號 = value.序
					Else
						Me._D11序號 = CType(Nothing,Integer)
					End If
					Me.SendPropertyChanged("vD11訂單")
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


	<Table(Name:="East.D41出貨單號")>  _
	Public Class D41出貨單號
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
		Private _出貨單號 As Integer
		
		Private _出貨單號X As String
		
		Private _出貨帳務 As Byte
		
		Private _單據類別 As Byte
		
		Private _出貨日期 As Date
		
		Private _客戶代號 As String
		
		Private _服務業務 As Integer
		
		Private _廠商代號 As String
		
		Private _單據備註 As String
		
		Private _送貨方式 As String
		
		Private _出貨簡稱 As String
		
		Private _收件人 As String
		
		Private _接洽人 As String
		
		Private _電話 As String
		
		Private _傳真 As String
		
		Private _郵遞區號 As String
		
		Private _地址 As String
		
		Private _印出 As Boolean
		
		Private _已出 As Boolean
		
		Private _簽回 As Boolean
		
		Private _公斤 As Decimal
		
		Private _筆數 As Integer
		
		Private _簡稱合 As String
		
		Private _dbD42出貨明細 As EntitySet(Of D42出貨明細)
		
		Public Sub New()
			MyBase.New
			Me._dbD42出貨明細 = New EntitySet(Of D42出貨明細)(AddressOf Me.attach_dbD42出貨明細, AddressOf Me.detach_dbD42出貨明細)
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨單號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨單號X", DbType:="NChar(10)")>  _
		Public Property 出貨單號X() As String
			Get
				Return Me._出貨單號X
			End Get
			Set
				If (String.Equals(Me._出貨單號X, value) = false) Then
					Me.SendPropertyChanging
					Me._出貨單號X = value
					Me.SendPropertyChanged("出貨單號X")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨帳務", DbType:="TinyInt NOT NULL")>  _
		Public Property 出貨帳務() As Byte
			Get
				Return Me._出貨帳務
			End Get
			Set
				If ((Me._出貨帳務 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._出貨帳務 = value
					Me.SendPropertyChanged("出貨帳務")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單據類別", DbType:="TinyInt NOT NULL")>  _
		Public Property 單據類別() As Byte
			Get
				Return Me._單據類別
			End Get
			Set
				If ((Me._單據類別 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._單據類別 = value
					Me.SendPropertyChanged("單據類別")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨日期", DbType:="Date NOT NULL")>  _
		Public Property 出貨日期() As Date
			Get
				Return Me._出貨日期
			End Get
			Set
				If ((Me._出貨日期 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._出貨日期 = value
					Me.SendPropertyChanged("出貨日期")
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單據備註", DbType:="NVarChar(50)")>  _
		Public Property 單據備註() As String
			Get
				Return Me._單據備註
			End Get
			Set
				If (String.Equals(Me._單據備註, value) = false) Then
					Me.SendPropertyChanging
					Me._單據備註 = value
					Me.SendPropertyChanged("單據備註")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨方式", DbType:="NVarChar(30)")>  _
		Public Property 送貨方式() As String
			Get
				Return Me._送貨方式
			End Get
			Set
				If (String.Equals(Me._送貨方式, value) = false) Then
					Me.SendPropertyChanging
					Me._送貨方式 = value
					Me.SendPropertyChanged("送貨方式")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
		Public Property 出貨簡稱() As String
			Get
				Return Me._出貨簡稱
			End Get
			Set
				If (String.Equals(Me._出貨簡稱, value) = false) Then
					Me.SendPropertyChanging
					Me._出貨簡稱 = value
					Me.SendPropertyChanged("出貨簡稱")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_收件人", DbType:="NVarChar(50)")>  _
		Public Property 收件人() As String
			Get
				Return Me._收件人
			End Get
			Set
				If (String.Equals(Me._收件人, value) = false) Then
					Me.SendPropertyChanging
					Me._收件人 = value
					Me.SendPropertyChanged("收件人")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_接洽人", DbType:="NVarChar(20)")>  _
		Public Property 接洽人() As String
			Get
				Return Me._接洽人
			End Get
			Set
				If (String.Equals(Me._接洽人, value) = false) Then
					Me.SendPropertyChanging
					Me._接洽人 = value
					Me.SendPropertyChanged("接洽人")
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_地址", DbType:="NVarChar(100)")>  _
		Public Property 地址() As String
			Get
				Return Me._地址
			End Get
			Set
				If (String.Equals(Me._地址, value) = false) Then
					Me.SendPropertyChanging
					Me._地址 = value
					Me.SendPropertyChanged("地址")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印出", DbType:="Bit NOT NULL")>  _
		Public Property 印出() As Boolean
			Get
				Return Me._印出
			End Get
			Set
				If ((Me._印出 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._印出 = value
					Me.SendPropertyChanged("印出")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已出", DbType:="Bit NOT NULL")>  _
		Public Property 已出() As Boolean
			Get
				Return Me._已出
			End Get
			Set
				If ((Me._已出 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._已出 = value
					Me.SendPropertyChanged("已出")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽回", DbType:="Bit NOT NULL")>  _
		Public Property 簽回() As Boolean
			Get
				Return Me._簽回
			End Get
			Set
				If ((Me._簽回 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._簽回 = value
					Me.SendPropertyChanged("簽回")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公斤", DbType:="Money NOT NULL")>  _
		Public Property 公斤() As Decimal
			Get
				Return Me._公斤
			End Get
			Set
				If ((Me._公斤 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._公斤 = value
					Me.SendPropertyChanged("公斤")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_筆數", DbType:="Int NOT NULL")>  _
		Public Property 筆數() As Integer
			Get
				Return Me._筆數
			End Get
			Set
				If ((Me._筆數 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._筆數 = value
					Me.SendPropertyChanged("筆數")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簡稱合", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
		Public Property 簡稱合() As String
			Get
				Return Me._簡稱合
			End Get
			Set
				If (String.Equals(Me._簡稱合, value) = false) Then
					Me.SendPropertyChanging
					Me._簡稱合 = value
					Me.SendPropertyChanged("簡稱合")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="D41出貨單號_D42出貨明細", Storage:="_dbD42出貨明細", ThisKey:="出貨單號", OtherKey:="出貨單號")>  _
		Public Property dbD42出貨明細() As EntitySet(Of D42出貨明細)
			Get
				Return Me._dbD42出貨明細
			End Get
			Set
				Me._dbD42出貨明細.Assign(value)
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
		
		Private Sub attach_dbD42出貨明細(ByVal entity As D42出貨明細)
			Me.SendPropertyChanging
			entity.vD41出貨單號 = Me
		End Sub
		
		Private Sub detach_dbD42出貨明細(ByVal entity As D42出貨明細)
			Me.SendPropertyChanging
			entity.vD41出貨單號 = Nothing
		End Sub
	End Class
End Namespace
