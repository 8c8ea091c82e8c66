' Maps dbo.L13成品規格 rows for LINQ to SQL, keyed by the pair 成品規格 and 付印規格. The 付印規格 column also
' links each row to one L12付印規格 parent. Scalar setters do nothing for an equal value; otherwise
' they raise PropertyChanging, write the field, then raise PropertyChanged. Assigning the L12付印規格
' reference copies the parent's key and moves this row between the parents' L13成品規格 sets, while
' writing 付印規格 directly is refused once a reference is loaded or assigned.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.ComponentModel
Namespace DC24
<Table(Name:="dbo.L13成品規格")> _
Public Class L13成品規格
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _成品規格 As String
	
	Private _成品尺寸 As String
	
	Private _付印規格 As String
	
	Private _每台頁數 As Integer
	
	Private _順序 As System.Nullable(Of Integer)
	
	Private _L12付印規格 As EntityRef(Of L12付印規格)
	
	Public Sub New()
		MyBase.New
		' Created in the constructor so the 付印規格 setter can query it before any parent is
		' attached.
		Me._L12付印規格 = New EntityRef(Of L12付印規格)
	End Sub
	
	<Column(Storage:="_成品規格", DbType:="NVarChar(14) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
	Public Property 成品規格() As String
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
	
	<Column(Storage:="_成品尺寸", DbType:="NVarChar(18) NOT NULL", CanBeNull:=false)>  _
	Public Property 成品尺寸() As String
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
	
	<Column(Storage:="_付印規格", DbType:="NVarChar(14) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
	Public Property 付印規格() As String
		Get
			Return Me._付印規格
		End Get
		Set
			If (String.Equals(Me._付印規格, value) = false) Then
				' 付印規格 is both part of the primary key and the foreign key, so it can be written
				' directly only while no parent is loaded or assigned; afterwards this throws.
				If Me._L12付印規格.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._付印規格 = value
				Me.SendPropertyChanged("付印規格")
			End If
		End Set
	End Property
	
	<Column(Storage:="_每台頁數", DbType:="Int NOT NULL")>  _
	Public Property 每台頁數() As Integer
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
	
	<Association(Name:="L12付印規格_L13成品規格", Storage:="_L12付印規格", ThisKey:="付印規格", OtherKey:="付印規格", IsForeignKey:=true, DeleteRule:="CASCADE", DeleteOnNull:=true)>  _
	Public Property L12付印規格() As L12付印規格
		Get
			Return Me._L12付印規格.Entity
		End Get
		Set
			Dim previousValue As L12付印規格 = Me._L12付印規格.Entity
			' Proceeds for a different parent, or for the first assignment to an unloaded
			' reference, even if that assignment is Nothing.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._L12付印規格.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					' Cleared before Remove so the parent's detach callback, which sets this
					' property to Nothing, sees no previous value and stops.
					Me._L12付印規格.Entity = Nothing
					previousValue.L13成品規格.Remove(Me)
				End If
				Me._L12付印規格.Entity = value
				If (Not (value) Is Nothing) Then
					value.L13成品規格.Add(Me)
					' The key comes from the parent. Moving to a parent whose 付印規格 is "B2" makes
					' this row's key pair its 成品規格 with "B2", and no 付印規格 event is raised.
					Me._付印規格 = value.付印規格
				Else
					' With DeleteOnNull set, clearing the parent marks this row for deletion when
					' changes are submitted.
					Me._付印規格 = Nothing
				End If
				Me.SendPropertyChanged("L12付印規格")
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
