' Maps rows of dbo.X43產品異動 to change-notifying objects, each linked to one X42產品資料 through X42序號.
' Column setters raise PropertyChanging before a real change and PropertyChanged after it. The
' association setter moves the row between parents' X43產品異動 collections and copies the parent's 序號
' into X42序號. The X42序號 setter refuses to alter that key once the reference is loaded or assigned.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.Linq.Expressions
Namespace A4工單
<Table(Name:="dbo.X43產品異動")> _
Public Class X43產品異動
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _異動序號 As Integer
	
	Private _X42序號 As Integer
	
	Private _日期 As Date
	
	Private _數量 As Integer
	
	Private _異動狀態 As Byte
	
	Private _關聯序號 As Integer
	
	Private _備註 As String
	
	Private _X42產品資料 As EntityRef(Of X42產品資料)
	
	Public Sub New()
		MyBase.New
		Me._X42產品資料 = New EntityRef(Of X42產品資料)
	End Sub
	
	''' <summary>
	''' The database assigns this identity value and the column is left out of the insert.
	''' AutoSync.OnInsert reads it back into 異動序號 afterwards, so a value set beforehand is not used
	''' as the key.
	''' </summary>
	<Column(Storage:="_異動序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)> _
	Public Property 異動序號() As Integer
		Get
			Return Me._異動序號
		End Get
		Set
			If ((Me._異動序號 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._異動序號 = value
				Me.SendPropertyChanged("異動序號")
			End If
		End Set
	End Property
	
	<Column(Storage:="_X42序號", DbType:="Int NOT NULL")> _
	Public Property X42序號() As Integer
		Get
			Return Me._X42序號
		End Get
		Set
			If ((Me._X42序號 = value)  _
						= false) Then
				' With the X42產品資料 reference present, the key must follow it; change the product
				' through that property instead.
				If Me._X42產品資料.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._X42序號 = value
				Me.SendPropertyChanged("X42序號")
			End If
		End Set
	End Property
	
	<Column(Storage:="_日期", DbType:="Date NOT NULL")> _
	Public Property 日期() As Date
		Get
			Return Me._日期
		End Get
		Set
			If ((Me._日期 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._日期 = value
				Me.SendPropertyChanged("日期")
			End If
		End Set
	End Property
	
	<Column(Storage:="_數量", DbType:="Int NOT NULL")> _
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
	
	'TinyInt
	<Column(Storage:="_異動狀態", DbType:="TinyInt NOT NULL")> _
	Public Property 異動狀態() As Byte
		Get
			Return Me._異動狀態
		End Get
		Set
			If ((Me._異動狀態 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._異動狀態 = value
				Me.SendPropertyChanged("異動狀態")
			End If
		End Set
	End Property
	
	<Column(Storage:="_關聯序號", DbType:="Int NOT NULL")> _
	Public Property 關聯序號() As Integer
		Get
			Return Me._關聯序號
		End Get
		Set
			If ((Me._關聯序號 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._關聯序號 = value
				Me.SendPropertyChanged("關聯序號")
			End If
		End Set
	End Property
	
	<Column(Storage:="_備註", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false)> _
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
	
	''' <summary>
	''' DeleteOnNull makes the DataContext delete this row on submit when the reference is set to
	''' Nothing. DeleteRule only describes the database constraint when the schema is generated from
	''' these mappings.
	''' </summary>
	<Association(Name:="X42產品資料_X43產品異動", Storage:="_X42產品資料", ThisKey:="X42序號", OtherKey:="序號", IsForeignKey:=true, DeleteRule:="CASCADE", DeleteOnNull:=true)> _
	Public Property X42產品資料() As X42產品資料
		Get
			Return Me._X42產品資料.Entity
		End Get
		Set
			Dim previousValue As X42產品資料 = Me._X42產品資料.Entity
			' Runs on a real change, or on the first assignment when nothing is loaded yet, so
			' assigning Nothing to a new row still marks the reference as assigned.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._X42產品資料.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					' Cleared first, so if the old parent's collection sets this property back to
					' Nothing while removing the row, the guard finds nothing to change.
					Me._X42產品資料.Entity = Nothing
					previousValue.X43產品異動.Remove(Me)
				End If
				Me._X42產品資料.Entity = value
				If (Not (value) Is Nothing) Then
					value.X43產品異動.Add(Me)
					' The key is copied straight into the field, since the X42序號 setter would
					' throw now that the reference is assigned.
					Me._X42序號 = value.序號
				Else
					' CType(Nothing, Integer) is 0, so detaching leaves X42序號 = 0. With
					' DeleteOnNull, the row is then deleted on submit rather than saved with that
					' key.
					Me._X42序號 = CType(Nothing,Integer)
				End If
				Me.SendPropertyChanged("X42產品資料")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		' Raises the event only when a handler is attached and reuses the shared empty-named
		' arguments.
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
