' Maps one row of dbo.X25廠商紙箱, the one-to-one companion of X21廠商資料 that shares its key 廠商代號, with
' the same compare, notify-before, store, notify-after pattern on each column setter. The vX21廠商資料
' association is the foreign-key side: assigning a parent copies its key into _廠商代號 and sets the
' parent's dbX25廠商紙箱 to this row, while clearing it also clears the key. Once a parent has been
' loaded or assigned, the key can only change through that association.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Namespace DC13
<Table(Name:="dbo.X25廠商紙箱")>  _
Public Class X25廠商紙箱
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _廠商代號 As String
	
	Private _尺寸單位 As Byte
	
	Private _單張單價小數 As Byte
	
	Private _單筆金額小數 As Byte
	
	Private _修邊尺寸 As Decimal
	
	Private _最短長度 As Decimal
	
	Private _最大剖數 As Integer
	
	Private _廠商紙幅 As String
	
	''' <summary>
	''' Holds the parent row; the constructor creates it, and the key setter consults it before
	''' accepting a new key.
	''' </summary>
	Private _vX21廠商資料 As EntityRef(Of X21廠商資料)
	
	Public Sub New()
		MyBase.New
		Me._vX21廠商資料 = New EntityRef(Of X21廠商資料)()
	End Sub
	
	<Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
	Public Property 廠商代號() As String
		Get
			Return Me._廠商代號
		End Get
		Set
			If (String.Equals(Me._廠商代號, value) = false) Then
				' After a parent is linked, the key must come from that parent, so a direct change
				' throws instead of letting the key and the link point at different rows.
				If Me._vX21廠商資料.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._廠商代號 = value
				Me.SendPropertyChanged("廠商代號")
			End If
		End set
	End Property
	
	<Column(Storage:="_尺寸單位", DbType:="TinyInt NOT NULL")>  _
	Public Property 尺寸單位() As Byte
		Get
			Return Me._尺寸單位
		End Get
		Set
			If ((Me._尺寸單位 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._尺寸單位 = value
				Me.SendPropertyChanged("尺寸單位")
			End If
		End set
	End Property
	
	<Column(Storage:="_單張單價小數", DbType:="TinyInt NOT NULL")>  _
	Public Property 單張單價小數() As Byte
		Get
			Return Me._單張單價小數
		End Get
		Set
			If ((Me._單張單價小數 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._單張單價小數 = value
				Me.SendPropertyChanged("單張單價小數")
			End If
		End set
	End Property
	
	<Column(Storage:="_單筆金額小數", DbType:="TinyInt NOT NULL")>  _
	Public Property 單筆金額小數() As Byte
		Get
			Return Me._單筆金額小數
		End Get
		Set
			If ((Me._單筆金額小數 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._單筆金額小數 = value
				Me.SendPropertyChanged("單筆金額小數")
			End If
		End set
	End Property
	
	''' <summary>
	''' Decimal(5,1) allows four digits before the point and one after, so 1234.5 fits and 12345
	''' does not.
	''' </summary>
	<Column(Storage:="_修邊尺寸", DbType:="Decimal(5,1) NOT NULL")>  _
	Public Property 修邊尺寸() As Decimal
		Get
			Return Me._修邊尺寸
		End Get
		Set
			If ((Me._修邊尺寸 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._修邊尺寸 = value
				Me.SendPropertyChanged("修邊尺寸")
			End If
		End set
	End Property
	
	<Column(Storage:="_最短長度", DbType:="Decimal(5,1) NOT NULL")>  _
	Public Property 最短長度() As Decimal
		Get
			Return Me._最短長度
		End Get
		Set
			If ((Me._最短長度 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._最短長度 = value
				Me.SendPropertyChanged("最短長度")
			End If
		End set
	End Property
	
	<Column(Storage:="_最大剖數", DbType:="Int NOT NULL")>  _
	Public Property 最大剖數() As Integer
		Get
			Return Me._最大剖數
		End Get
		Set
			If ((Me._最大剖數 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._最大剖數 = value
				Me.SendPropertyChanged("最大剖數")
			End If
		End set
	End Property
	
	<Column(Storage:="_廠商紙幅", DbType:="NVarChar(300) NOT NULL", CanBeNull:=false)>  _
	Public Property 廠商紙幅() As String
		Get
			Return Me._廠商紙幅
		End Get
		Set
			If (String.Equals(Me._廠商紙幅, value) = false) Then
				Me.SendPropertyChanging
				Me._廠商紙幅 = value
				Me.SendPropertyChanged("廠商紙幅")
			End If
		End set
	End Property
	
	''' <summary>
	''' DeleteOnNull with CASCADE means that setting this association to Nothing marks the row for
	''' deletion when changes are submitted, rather than leaving it without a parent.
	''' </summary>
	<Association(Name:="X21廠商資料_X25廠商紙箱", Storage:="_vX21廠商資料", ThisKey:="廠商代號", OtherKey:="廠商代號", IsForeignKey:=true, DeleteRule:="CASCADE", DeleteOnNull:=true)>  _
	Public Property vX21廠商資料() As X21廠商資料
		Get
			Return Me._vX21廠商資料.Entity
		End Get
		Set
			Dim previousValue As X21廠商資料 = Me._vX21廠商資料.Entity
			' The HasLoadedOrAssignedValue test lets a first assignment through even when it
			' matches the empty current value.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._vX21廠商資料.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging()
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._vX21廠商資料.Entity = Nothing
					previousValue.dbX25廠商紙箱 = Nothing
				End If
				Me._vX21廠商資料.Entity = value
				' The key field is written directly, without change events, so it always matches
				' the linked parent: Nothing when unlinked, otherwise the parent's 廠商代號.
				If (value Is Nothing) Then
					Me._廠商代號 = Nothing
				Else
					' The parent's setter calls back here with Me; the values then match and
					' nothing more happens, which ends the mutual assignment.
					value.dbX25廠商紙箱 = Me
					Me._廠商代號 = value.廠商代號
				End If
				Me.SendPropertyChanged("vX21廠商資料")
			End If
		End set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Raised before each store, using the shared argument object that has an empty property name.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing) ) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Not (Me.PropertyChangedEvent) Is Nothing) ) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
End Namespace
