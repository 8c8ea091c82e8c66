' Maps dbo.L12付印規格 rows, keyed by 付印規格, and sits in the middle of a chain. Each row belongs to one
' L11來紙規格 through its 來紙規格 column and owns a set of L13成品規格 rows. The L11來紙規格 reference and the
' 來紙規格 key are kept consistent: the reference setter rewrites the key and moves this row between
' the parents' sets, and the key setter refuses changes once the reference is loaded or assigned.
' The L13成品規格 set's attach and detach callbacks set each child's back-reference, whose setter does
' the same bookkeeping from the child's side.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.ComponentModel
Namespace DC24
<Table(Name:="dbo.L12付印規格")> _
Public Class L12付印規格
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _付印規格 As String
	
	Private _付印尺寸 As String
	
	Private _來紙規格 As String
	
	Private _裁切開數 As Integer
	
	Private _順序 As System.Nullable(Of Integer)
	
	Private _L13成品規格 As EntitySet(Of L13成品規格)
	
	Private _L11來紙規格 As EntityRef(Of L11來紙規格)
	
	Public Sub New()
		MyBase.New
		' Both association holders are created before any setter or callback can run, since the
		' key setter and the callbacks query them.
		Me._L13成品規格 = New EntitySet(Of L13成品規格)(AddressOf Me.attach_L13成品規格, AddressOf Me.detach_L13成品規格)
		Me._L11來紙規格 = New EntityRef(Of L11來紙規格)
	End Sub
	
	<Column(Storage:="_付印規格", DbType:="NVarChar(14) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
	Public Property 付印規格() As String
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
	
	<Column(Storage:="_付印尺寸", DbType:="NVarChar(18) NOT NULL", CanBeNull:=false)>  _
	Public Property 付印尺寸() As String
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
	
	<Column(Storage:="_來紙規格", DbType:="NVarChar(14) NOT NULL", CanBeNull:=false)>  _
	Public Property 來紙規格() As String
		Get
			Return Me._來紙規格
		End Get
		Set
			If (String.Equals(Me._來紙規格, value) = false) Then
				' Writing the key while a parent is attached would leave the key and the reference
				' disagreeing, so it throws; reassign L11來紙規格 instead.
				If Me._L11來紙規格.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._來紙規格 = value
				Me.SendPropertyChanged("來紙規格")
			End If
		End Set
	End Property
	
	<Column(Storage:="_裁切開數", DbType:="Int NOT NULL")>  _
	Public Property 裁切開數() As Integer
		Get
			Return Me._裁切開數
		End Get
		Set
			' The setter accepts any Integer here, including 0 or a negative value.
			If ((Me._裁切開數 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._裁切開數 = value
				Me.SendPropertyChanged("裁切開數")
			End If
		End Set
	End Property
	
	<Column(Storage:="_順序", DbType:="Int")>  _
	Public Property 順序() As System.Nullable(Of Integer)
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
	
	<Association(Name:="L12付印規格_L13成品規格", Storage:="_L13成品規格", ThisKey:="付印規格", OtherKey:="付印規格")>  _
	Public Property L13成品規格() As EntitySet(Of L13成品規格)
		Get
			Return Me._L13成品規格
		End Get
		Set
			Me._L13成品規格.Assign(value)
		End Set
	End Property
	
	<Association(Name:="L11來紙規格_L12付印規格", Storage:="_L11來紙規格", ThisKey:="來紙規格", OtherKey:="來紙規格", IsForeignKey:=true, DeleteRule:="CASCADE", DeleteOnNull:=true)>  _
	Public Property L11來紙規格() As L11來紙規格
		Get
			Return Me._L11來紙規格.Entity
		End Get
		Set
			Dim previousValue As L11來紙規格 = Me._L11來紙規格.Entity
			' Runs for a different parent, or for the first assignment to a reference never loaded
			' or assigned, even if it is Nothing.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._L11來紙規格.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					' Clearing first means the parent's detach callback, which sets this property
					' to Nothing, finds no previous parent and returns without repeating the work.
					Me._L11來紙規格.Entity = Nothing
					previousValue.L12付印規格.Remove(Me)
				End If
				Me._L11來紙規格.Entity = value
				If (Not (value) Is Nothing) Then
					value.L12付印規格.Add(Me)
					' For example, a parent whose 來紙規格 is "A1" sets this row's key to "A1" without
					' tripping the guard or raising a 來紙規格 event.
					Me._來紙規格 = value.來紙規格
				Else
					' Because the association is DeleteOnNull, detaching the parent marks this row
					' for deletion on submit.
					Me._來紙規格 = Nothing
				End If
				Me.SendPropertyChanged("L11來紙規格")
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
	
	Private Sub attach_L13成品規格(ByVal entity As L13成品規格)
		' Signals a change on this row, then relinks the child through its setter so the child's
		' 付印規格 is copied from here.
		Me.SendPropertyChanging
		entity.L12付印規格 = Me
	End Sub
	
	Private Sub detach_L13成品規格(ByVal entity As L13成品規格)
		Me.SendPropertyChanging
		entity.L12付印規格 = Nothing
	End Sub
End Class
End Namespace
