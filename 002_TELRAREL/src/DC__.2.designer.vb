Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<System.Data.Linq.Mapping.DatabaseAttribute(Name:="melvoza")>  _
Partial Public Class DC傳檔DataContext
	Inherits System.Data.Linq.DataContext
	
	Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New AttributeMappingSource
	
  #Region "Extensibility Method Definitions"
  Partial Private Sub OnCreated()
  End Sub
  #End Region
	
	Public Sub New()
		MyBase.New(My.MySettings.Default.華山彩印ConnectionString, mappingSource)
		OnCreated
	End Sub
	
	Public Sub New(ByVal connection As String)
		MyBase.New(connection, mappingSource)
		OnCreated
	End Sub
	
	Public Sub New(ByVal connection As System.Data.IDbConnection)
		MyBase.New(connection, mappingSource)
		OnCreated
	End Sub
	
	Public Sub New(ByVal connection As String, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
		MyBase.New(connection, mappingSource)
		OnCreated
	End Sub
	
	Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
		MyBase.New(connection, mappingSource)
		OnCreated
	End Sub
	
	Public ReadOnly Property SS送貨方式() As System.Data.Linq.Table(Of SS送貨方式)
		Get
			Return Me.GetTable(Of SS送貨方式)
		End Get
	End Property
	
	Public ReadOnly Property LSX11客戶傳檔() As System.Data.Linq.Table(Of LSX11客戶傳檔)
		Get
			Return Me.GetTable(Of LSX11客戶傳檔)
		End Get
	End Property
End Class

#Region "Classes"
<Table(Name:="POrder.SS送貨方式")>  _
Partial Public Class SS送貨方式
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _序號 As Integer
	
	Private _名稱 As String
	
	Private _送貨地點 As Byte
	
	Private _收款 As Boolean
	
	Private _單獨打包 As Boolean
	
	Private _運費到付 As Boolean
	
	Private _查貨網址 As String
	
	Private _小貼1 As System.Nullable(Of Integer)
	
	Private _小貼2 As System.Nullable(Of Integer)
	
	Private _小貼3 As System.Nullable(Of Integer)
	
	Private _順序 As System.Nullable(Of Integer)
	
	Private _停用 As Boolean
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_名稱", DbType:="NVarChar(20) NOT NULL", CanBeNull:=false)>  _
	Public Property 名稱() As String
		Get
			Return Me._名稱
		End Get
		Set
			If (String.Equals(Me._名稱, value) = false) Then
				Me.SendPropertyChanging
				Me._名稱 = value
				Me.SendPropertyChanged("名稱")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨地點", DbType:="TinyInt NOT NULL")>  _
	Public Property 送貨地點() As Byte
		Get
			Return Me._送貨地點
		End Get
		Set
			If ((Me._送貨地點 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._送貨地點 = value
				Me.SendPropertyChanged("送貨地點")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_收款", DbType:="Bit NOT NULL")>  _
	Public Property 收款() As Boolean
		Get
			Return Me._收款
		End Get
		Set
			If ((Me._收款 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._收款 = value
				Me.SendPropertyChanged("收款")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單獨打包", DbType:="Bit NOT NULL")>  _
	Public Property 單獨打包() As Boolean
		Get
			Return Me._單獨打包
		End Get
		Set
			If ((Me._單獨打包 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._單獨打包 = value
				Me.SendPropertyChanged("單獨打包")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_運費到付", DbType:="Bit NOT NULL")>  _
	Public Property 運費到付() As Boolean
		Get
			Return Me._運費到付
		End Get
		Set
			If ((Me._運費到付 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._運費到付 = value
				Me.SendPropertyChanged("運費到付")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_查貨網址", DbType:="NVarChar(300)")>  _
	Public Property 查貨網址() As String
		Get
			Return Me._查貨網址
		End Get
		Set
			If (String.Equals(Me._查貨網址, value) = false) Then
				Me.SendPropertyChanging
				Me._查貨網址 = value
				Me.SendPropertyChanged("查貨網址")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_小貼1", DbType:="Int")>  _
	Public Property 小貼1() As System.Nullable(Of Integer)
		Get
			Return Me._小貼1
		End Get
		Set
			If ((Me._小貼1.Equals(value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._小貼1 = value
				Me.SendPropertyChanged("小貼1")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_小貼2", DbType:="Int")>  _
	Public Property 小貼2() As System.Nullable(Of Integer)
		Get
			Return Me._小貼2
		End Get
		Set
			If ((Me._小貼2.Equals(value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._小貼2 = value
				Me.SendPropertyChanged("小貼2")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_小貼3", DbType:="Int")>  _
	Public Property 小貼3() As System.Nullable(Of Integer)
		Get
			Return Me._小貼3
		End Get
		Set
			If ((Me._小貼3.Equals(value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._小貼3 = value
				Me.SendPropertyChanged("小貼3")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int")>  _
	Public Property 順序() As System.Nullable(Of Integer)
		Get
			Return Me._順序
		End Get
		Set
			If ((Me._順序.Equals(value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._順序 = value
				Me.SendPropertyChanged("順序")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_停用", DbType:="Bit NOT NULL")>  _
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
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
#End Region
