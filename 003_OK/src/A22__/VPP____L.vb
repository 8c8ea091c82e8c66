' Maps rows of dbo.VPP合版停用L for LINQ to SQL, with PP序號 as the primary key, so a DataContext can
' track, insert, update and delete instances. Each setter compares first; only for a different
' value does it raise PropertyChanging, store the value and raise PropertyChanged with the
' property name, an order that lets tracking record the old value. There are no associations and
' no generated key, so an inserted row carries whatever PP序號 the caller set, or 0 if none was set.
' The other columns map one to one onto properties typed after their database types.
Namespace A22價目
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VPP合版停用L")>
Public Class VPP合版停用L
	Implements System.ComponentModel.INotifyPropertyChanged
	Implements System.ComponentModel.INotifyPropertyChanging

	''' <summary>
	''' Backing fields named by the Storage settings. LINQ to SQL fills them directly on load, so
	''' loading raises no change events.
	''' </summary>
	Private _PA1PP As Integer
	Private _PP序號 As Integer
	Private _品名 As String
	Private _單位 As String
	Private _任意數量 As Boolean
	Private _價格表 As Byte
	Private _價格區分 As Byte
	Private _類型 As Byte
	Private _免運費 As Boolean
	Private _主說明 As String
	Private _點數 As Decimal
	Private _價格位數 As Integer
	Private _價格取捨 As Byte
	Private _公版 As Boolean
	Private _大圖 As Boolean
	Private _基本才 As Global.System.Nullable(Of Integer)
	Private _檔名代號 As String
	Private _順序 As Global.System.Nullable(Of Long)

	''' <summary>
	''' There are no EntityRef fields to create. 單位 starts as Nothing and must be given a value
	''' before an insert, since its column is NOT NULL.
	''' </summary>
	Public Sub New()
		MyBase.New()
	End Sub

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PA1PP", DbType:="Int NOT NULL")>
	Public Property PA1PP() As Integer
		Get
			Return Me._PA1PP
		End Get
		Set(ByVal value As Integer)
			If ((Me._PA1PP = value) = false) Then
				Me.SendPropertyChanging
				Me._PA1PP = value
				Me.SendPropertyChanged("PA1PP")
			End If
		End Set
	End Property

	''' <summary>
	''' DbType omits NOT NULL, yet as the mapped key this column identifies the object. The
	''' DataContext's identity cache returns the same instance for each PP序號 it has already loaded.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PP序號", DbType:="Int", IsPrimaryKey:=true)>
	Public Property PP序號() As Integer
		Get
			Return Me._PP序號
		End Get
		Set(ByVal value As Integer)
			If ((Me._PP序號 = value) = false) Then
				Me.SendPropertyChanging
				Me._PP序號 = value
				Me.SendPropertyChanged("PP序號")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名", DbType:="NVarChar(MAX)")>
	Public Property 品名() As String
		Get
			Return Me._品名
		End Get
		Set(ByVal value As String)
			' String.Equals here is ordinal and case-sensitive, so changing only letter case
			' counts as a change and raises both events.
			If (String.Equals(Me._品名, value) = false) Then
				Me.SendPropertyChanging
				Me._品名 = value
				Me.SendPropertyChanged("品名")
			End If
		End Set
	End Property

	''' <summary>
	''' CanBeNull false marks the member as non-nullable to LINQ to SQL, in line with the NOT NULL
	''' column.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4) NOT NULL", CanBeNull:=false)>
	Public Property 單位() As String
		Get
			Return Me._單位
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._單位, value) = false) Then
				Me.SendPropertyChanging
				Me._單位 = value
				Me.SendPropertyChanged("單位")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_任意數量", DbType:="Bit NOT NULL")>
	Public Property 任意數量() As Boolean
		Get
			Return Me._任意數量
		End Get
		Set(ByVal value As Boolean)
			' Bit NOT NULL maps to plain Boolean, so 任意數量, 免運費, 公版 and 大圖 cannot be empty, and a
			' new object has them False.
			If ((Me._任意數量 = value) = false) Then
				Me.SendPropertyChanging
				Me._任意數量 = value
				Me.SendPropertyChanged("任意數量")
			End If
		End Set
	End Property

	''' <summary>
	''' TinyInt maps to Byte, so 價格表, 價格區分, 類型 and 價格取捨 each hold 0 to 255.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價格表", DbType:="TinyInt NOT NULL")>
	Public Property 價格表() As Byte
		Get
			Return Me._價格表
		End Get
		Set(ByVal value As Byte)
			If ((Me._價格表 = value) = false) Then
				Me.SendPropertyChanging
				Me._價格表 = value
				Me.SendPropertyChanged("價格表")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價格區分", DbType:="TinyInt NOT NULL")>
	Public Property 價格區分() As Byte
		Get
			Return Me._價格區分
		End Get
		Set(ByVal value As Byte)
			If ((Me._價格區分 = value) = false) Then
				Me.SendPropertyChanging
				Me._價格區分 = value
				Me.SendPropertyChanged("價格區分")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_類型", DbType:="TinyInt NOT NULL")>
	Public Property 類型() As Byte
		Get
			Return Me._類型
		End Get
		Set(ByVal value As Byte)
			If ((Me._類型 = value) = false) Then
				Me.SendPropertyChanging
				Me._類型 = value
				Me.SendPropertyChanged("類型")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_免運費", DbType:="Bit NOT NULL")>
	Public Property 免運費() As Boolean
		Get
			Return Me._免運費
		End Get
		Set(ByVal value As Boolean)
			If ((Me._免運費 = value) = false) Then
				Me.SendPropertyChanging
				Me._免運費 = value
				Me.SendPropertyChanged("免運費")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_主說明", DbType:="NVarChar(MAX)")>
	Public Property 主說明() As String
		Get
			Return Me._主說明
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._主說明, value) = false) Then
				Me.SendPropertyChanging
				Me._主說明 = value
				Me.SendPropertyChanged("主說明")
			End If
		End Set
	End Property

	''' <summary>
	''' Decimal(5,1) holds at most four digits before the point and one after, for example 1234.5.
	''' The setter accepts any Decimal and leaves range and scale to the database.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_點數", DbType:="Decimal(5,1) NOT NULL")>
	Public Property 點數() As Decimal
		Get
			Return Me._點數
		End Get
		Set(ByVal value As Decimal)
			' Decimal equality ignores trailing zeros, so setting 2.0 over 2 raises no events.
			If ((Me._點數 = value) = false) Then
				Me.SendPropertyChanging
				Me._點數 = value
				Me.SendPropertyChanged("點數")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價格位數", DbType:="Int NOT NULL")>
	Public Property 價格位數() As Integer
		Get
			Return Me._價格位數
		End Get
		Set(ByVal value As Integer)
			If ((Me._價格位數 = value) = false) Then
				Me.SendPropertyChanging
				Me._價格位數 = value
				Me.SendPropertyChanged("價格位數")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價格取捨", DbType:="TinyInt NOT NULL")>
	Public Property 價格取捨() As Byte
		Get
			Return Me._價格取捨
		End Get
		Set(ByVal value As Byte)
			If ((Me._價格取捨 = value) = false) Then
				Me.SendPropertyChanging
				Me._價格取捨 = value
				Me.SendPropertyChanged("價格取捨")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公版", DbType:="Bit NOT NULL")>
	Public Property 公版() As Boolean
		Get
			Return Me._公版
		End Get
		Set(ByVal value As Boolean)
			If ((Me._公版 = value) = false) Then
				Me.SendPropertyChanging
				Me._公版 = value
				Me.SendPropertyChanged("公版")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_大圖", DbType:="Bit NOT NULL")>
	Public Property 大圖() As Boolean
		Get
			Return Me._大圖
		End Get
		Set(ByVal value As Boolean)
			If ((Me._大圖 = value) = false) Then
				Me.SendPropertyChanging
				Me._大圖 = value
				Me.SendPropertyChanged("大圖")
			End If
		End Set
	End Property

	''' <summary>
	''' Nullable.Equals treats two empty values as equal, so clearing an already empty 基本才 raises no
	''' events, while changing 5 to empty does.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本才", DbType:="Int")>
	Public Property 基本才() As Global.System.Nullable(Of Integer)
		Get
			Return Me._基本才
		End Get
		Set(ByVal value As Global.System.Nullable(Of Integer))
			If (Me._基本才.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._基本才 = value
				Me.SendPropertyChanged("基本才")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_檔名代號", DbType:="NVarChar(30)")>
	Public Property 檔名代號() As String
		Get
			Return Me._檔名代號
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._檔名代號, value) = false) Then
				Me.SendPropertyChanging
				Me._檔名代號 = value
				Me.SendPropertyChanged("檔名代號")
			End If
		End Set
	End Property

	''' <summary>
	''' BigInt maps to Long, and the value is empty when the column is NULL.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="BigInt")>
	Public Property 順序() As Global.System.Nullable(Of Long)
		Get
			Return Me._順序
		End Get
		Set(ByVal value As Global.System.Nullable(Of Long))
			If (Me._順序.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._順序 = value
				Me.SendPropertyChanged("順序")
			End If
		End Set
	End Property

	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	''' <summary>
	''' One shared args object with an empty name serves every PropertyChanging of every instance.
	''' </summary>
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

	''' <summary>
	''' Does nothing when no handler is attached. A tracking DataContext attaches one so it can
	''' record original values before the first edit.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub

	''' <summary>
	''' Each call builds a new args object carrying the property name, so bindings can refresh just
	''' that property.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
End Namespace
