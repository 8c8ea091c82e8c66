Imports System.ComponentModel
Imports System.Data.Linq.Mapping

Namespace DC17
<Table(Name:="Gra.PA5廠商採購")>  _
Public Class PA5廠商採購
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _序 As Integer
	
	Private _PP序號 As Integer
	
	Private _啟用日期 As Date
	
	Private _數量 As Decimal
	
	Private _廠商代號 As String
	
	Private _P16採購 As Decimal
	
	Private _B116採購 As Decimal
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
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
	
	<Column(Storage:="_PP序號", DbType:="Int NOT NULL")>  _
	Public Property PP序號() As Integer
		Get
			Return Me._PP序號
		End Get
		Set
			If ((Me._PP序號 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._PP序號 = value
				Me.SendPropertyChanged("PP序號")
			End If
		End Set
	End Property
	
	<Column(Storage:="_啟用日期", DbType:="Date NOT NULL")>  _
	Public Property 啟用日期() As Date
		Get
			Return Me._啟用日期
		End Get
		Set
			If ((Me._啟用日期 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._啟用日期 = value
				Me.SendPropertyChanged("啟用日期")
			End If
		End Set
	End Property
	
	<Column(Storage:="_數量", DbType:="Money NOT NULL")>  _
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
	
	<Column(Storage:="_廠商代號", DbType:="VarChar(8)")>  _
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
	
	<Column(Storage:="_P16採購", DbType:="Money NOT NULL")>  _
	Public Property P16採購() As Decimal
		Get
			Return Me._P16採購
		End Get
		Set
			If ((Me._P16採購 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._P16採購 = value
				Me.SendPropertyChanged("P16採購")
			End If
		End Set
	End Property
	
	<Column(Storage:="_B116採購", DbType:="Money NOT NULL")>  _
	Public Property B116採購() As Decimal
		Get
			Return Me._B116採購
		End Get
		Set
			If ((Me._B116採購 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._B116採購 = value
				Me.SendPropertyChanged("B116採購")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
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

<Table(Name:="Gra.PP展開轉品")>  _
Public Class PP展開轉品
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _轉換序號 As Integer
	
	Private _P1PP As Integer
	
	Private _P2PP As Integer
	
	Private _PP序號 As Integer
	
	Private _分類1 As String
	
	Private _分類2 As String
	
	Private _分類3 As String
	
	Private _轉換名稱 As String
	
	Private _數量 As Decimal
	
	Private _轉換數量 As Decimal
	
	Private _轉換模數 As Integer
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Column(Storage:="_轉換序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property 轉換序號() As Integer
		Get
			Return Me._轉換序號
		End Get
		Set
			If ((Me._轉換序號 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._轉換序號 = value
				Me.SendPropertyChanged("轉換序號")
			End If
		End Set
	End Property
	
	<Column(Storage:="_P1PP", DbType:="Int NOT NULL")>  _
	Public Property P1PP() As Integer
		Get
			Return Me._P1PP
		End Get
		Set
			If ((Me._P1PP = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._P1PP = value
				Me.SendPropertyChanged("P1PP")
			End If
		End Set
	End Property
	
	<Column(Storage:="_P2PP", DbType:="Int NOT NULL")>  _
	Public Property P2PP() As Integer
		Get
			Return Me._P2PP
		End Get
		Set
			If ((Me._P2PP = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._P2PP = value
				Me.SendPropertyChanged("P2PP")
			End If
		End Set
	End Property
	
	<Column(Storage:="_PP序號", DbType:="Int NOT NULL")>  _
	Public Property PP序號() As Integer
		Get
			Return Me._PP序號
		End Get
		Set
			If ((Me._PP序號 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._PP序號 = value
				Me.SendPropertyChanged("PP序號")
			End If
		End Set
	End Property
	
	<Column(Storage:="_分類1", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)>  _
	Public Property 分類1() As String
		Get
			Return Me._分類1
		End Get
		Set
			If (String.Equals(Me._分類1, value) = false) Then
				Me.SendPropertyChanging
				Me._分類1 = value
				Me.SendPropertyChanged("分類1")
			End If
		End Set
	End Property
	
	<Column(Storage:="_分類2", DbType:="NVarChar(100)")>  _
	Public Property 分類2() As String
		Get
			Return Me._分類2
		End Get
		Set
			If (String.Equals(Me._分類2, value) = false) Then
				Me.SendPropertyChanging
				Me._分類2 = value
				Me.SendPropertyChanged("分類2")
			End If
		End Set
	End Property
	
	<Column(Storage:="_分類3", DbType:="NVarChar(100)")>  _
	Public Property 分類3() As String
		Get
			Return Me._分類3
		End Get
		Set
			If (String.Equals(Me._分類3, value) = false) Then
				Me.SendPropertyChanging
				Me._分類3 = value
				Me.SendPropertyChanged("分類3")
			End If
		End Set
	End Property
	
	<Column(Storage:="_轉換名稱", DbType:="NVarChar(50)")>  _
	Public Property 轉換名稱() As String
		Get
			Return Me._轉換名稱
		End Get
		Set
			If (String.Equals(Me._轉換名稱, value) = false) Then
				Me.SendPropertyChanging
				Me._轉換名稱 = value
				Me.SendPropertyChanged("轉換名稱")
			End If
		End Set
	End Property
	
	<Column(Storage:="_數量", DbType:="Money NOT NULL")>  _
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
	
	<Column(Storage:="_轉換數量", DbType:="Money NOT NULL")>  _
	Public Property 轉換數量() As Decimal
		Get
			Return Me._轉換數量
		End Get
		Set
			If ((Me._轉換數量 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._轉換數量 = value
				Me.SendPropertyChanged("轉換數量")
			End If
		End Set
	End Property
	
	<Column(Storage:="_轉換模數", DbType:="Int NOT NULL")>  _
	Public Property 轉換模數() As Integer
		Get
			Return Me._轉換模數
		End Get
		Set
			If ((Me._轉換模數 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._轉換模數 = value
				Me.SendPropertyChanged("轉換模數")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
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

<Table(Name:="Gra.PP展開PA5")>  _
Public Class PP展開PA5
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _PA5序號 As Integer
	
	Private _P1PP As Integer
	
	Private _P2PP As Integer
	
	Private _PP序號 As Integer
	
	Private _分類1 As String
	
	Private _分類2 As String
	
	Private _分類3 As String
	
	Private _廠商代號 As String
	
	Private _啟用日期 As Date
	
	Private _數量 As Decimal
	
	Private _P16採購 As Decimal
	
	Private _B116採購 As Decimal
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Column(Storage:="_PA5序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property PA5序號() As Integer
		Get
			Return Me._PA5序號
		End Get
		Set
			If ((Me._PA5序號 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._PA5序號 = value
				Me.SendPropertyChanged("PA5序號")
			End If
		End Set
	End Property
	
	<Column(Storage:="_P1PP", DbType:="Int NOT NULL")>  _
	Public Property P1PP() As Integer
		Get
			Return Me._P1PP
		End Get
		Set
			If ((Me._P1PP = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._P1PP = value
				Me.SendPropertyChanged("P1PP")
			End If
		End Set
	End Property
	
	<Column(Storage:="_P2PP", DbType:="Int NOT NULL")>  _
	Public Property P2PP() As Integer
		Get
			Return Me._P2PP
		End Get
		Set
			If ((Me._P2PP = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._P2PP = value
				Me.SendPropertyChanged("P2PP")
			End If
		End Set
	End Property
	
	<Column(Storage:="_PP序號", DbType:="Int NOT NULL")>  _
	Public Property PP序號() As Integer
		Get
			Return Me._PP序號
		End Get
		Set
			If ((Me._PP序號 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._PP序號 = value
				Me.SendPropertyChanged("PP序號")
			End If
		End Set
	End Property
	
	<Column(Storage:="_分類1", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)>  _
	Public Property 分類1() As String
		Get
			Return Me._分類1
		End Get
		Set
			If (String.Equals(Me._分類1, value) = false) Then
				Me.SendPropertyChanging
				Me._分類1 = value
				Me.SendPropertyChanged("分類1")
			End If
		End Set
	End Property

	<Column(Storage:="_分類2", DbType:="NVarChar(100)")>
	Public Property 分類2() As String
		Get
			Return Me._分類2
		End Get
		Set
			If (String.Equals(Me._分類2, value) = false) Then
				Me.SendPropertyChanging
				Me._分類2 = value
				Me.SendPropertyChanged("分類2")
			End If
		End Set
	End Property

	<Column(Storage:="_分類3", DbType:="NVarChar(100)")>
	Public Property 分類3() As String
		Get
			Return Me._分類3
		End Get
		Set
			If (String.Equals(Me._分類3, value) = false) Then
				Me.SendPropertyChanging
				Me._分類3 = value
				Me.SendPropertyChanged("分類3")
			End If
		End Set
	End Property

	<Column(Storage:="_廠商代號", DbType:="VarChar(8)")>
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

	<Column(Storage:="_啟用日期", DbType:="Date NOT NULL")>
	Public Property 啟用日期() As Date
		Get
			Return Me._啟用日期
		End Get
		Set
			If ((Me._啟用日期 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._啟用日期 = value
				Me.SendPropertyChanged("啟用日期")
			End If
		End Set
	End Property

	<Column(Storage:="_數量", DbType:="Money NOT NULL")>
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

	<Column(Storage:="_P16採購", DbType:="Money NOT NULL")>
	Public Property P16採購() As Decimal
		Get
			Return Me._P16採購
		End Get
		Set
			If ((Me._P16採購 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._P16採購 = value
				Me.SendPropertyChanged("P16採購")
			End If
		End Set
	End Property

	<Column(Storage:="_B116採購", DbType:="Money NOT NULL")>
	Public Property B116採購() As Decimal
		Get
			Return Me._B116採購
		End Get
		Set
			If ((Me._B116採購 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._B116採購 = value
				Me.SendPropertyChanged("B116採購")
			End If
		End Set
	End Property

	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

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

<Table(Name:="Gra.PP印品0全部")>  _
Public Class PP印品0全部
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _PP序號 As Integer
	
	Private _項目 As String
	
	Private _合圖雕 As Byte
	
	Private _階層S As String
	
	Private _父階層S As String
	
	Private _父PP序號 As Nullable(Of Integer)
	
	Private _階層數 As Nullable(Of Short)
	
	Private _子階數量 As Nullable(Of Integer)
	
	Private _順序 As Nullable(Of Long)
	
	Private _停用 As Boolean
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Column(Storage:="_PP序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property PP序號() As Integer
		Get
			Return Me._PP序號
		End Get
		Set
			If ((Me._PP序號 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._PP序號 = value
				Me.SendPropertyChanged("PP序號")
			End If
		End Set
	End Property
	
	<Column(Storage:="_項目", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)>  _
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
	
	<Column(Storage:="_合圖雕", DbType:="TinyInt NOT NULL")>  _
	Public Property 合圖雕() As Byte
		Get
			Return Me._合圖雕
		End Get
		Set
			If ((Me._合圖雕 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._合圖雕 = value
				Me.SendPropertyChanged("合圖雕")
			End If
		End Set
	End Property
	
	<Column(Storage:="_階層S", DbType:="NVarChar(4000)")>  _
	Public Property 階層S() As String
		Get
			Return Me._階層S
		End Get
		Set
			If (String.Equals(Me._階層S, value) = false) Then
				Me.SendPropertyChanging
				Me._階層S = value
				Me.SendPropertyChanged("階層S")
			End If
		End Set
	End Property
	
	<Column(Storage:="_父階層S", DbType:="NVarChar(4000)")>  _
	Public Property 父階層S() As String
		Get
			Return Me._父階層S
		End Get
		Set
			If (String.Equals(Me._父階層S, value) = false) Then
				Me.SendPropertyChanging
				Me._父階層S = value
				Me.SendPropertyChanged("父階層S")
			End If
		End Set
	End Property
	
	<Column(Storage:="_父PP序號", DbType:="Int")>  _
	Public Property 父PP序號() As Nullable(Of Integer)
		Get
			Return Me._父PP序號
		End Get
		Set
			If (Me._父PP序號.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._父PP序號 = value
				Me.SendPropertyChanged("父PP序號")
			End If
		End Set
	End Property
	
	<Column(Storage:="_階層數", DbType:="SmallInt")>  _
	Public Property 階層數() As Nullable(Of Short)
		Get
			Return Me._階層數
		End Get
		Set
			If (Me._階層數.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._階層數 = value
				Me.SendPropertyChanged("階層數")
			End If
		End Set
	End Property
	
	<Column(Storage:="_子階數量", DbType:="Int")>  _
	Public Property 子階數量() As Nullable(Of Integer)
		Get
			Return Me._子階數量
		End Get
		Set
			If (Me._子階數量.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._子階數量 = value
				Me.SendPropertyChanged("子階數量")
			End If
		End Set
	End Property
	
	<Column(Storage:="_順序", DbType:="BigInt")>  _
	Public Property 順序() As Nullable(Of Long)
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
	
	<Column(Storage:="_停用", DbType:="Bit NOT NULL")>  _
	Public Property 停用() As Boolean
		Get
			Return Me._停用
		End Get
		Set
			If ((Me._停用 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._停用 = value
				Me.SendPropertyChanged("停用")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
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
