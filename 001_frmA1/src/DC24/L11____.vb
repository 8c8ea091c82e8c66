' Maps one row of dbo.L11來紙規格, keyed by 來紙規格, to a LINQ to SQL entity that also exposes its child
' L12付印規格 rows as an EntitySet. Scalar setters do nothing for an equal value; otherwise they raise
' PropertyChanging, write the field, then raise PropertyChanged. Adding a child to the set or
' removing it runs the attach or detach callback, which sets the child's back-reference. The
' child's own setter then copies the key and keeps both sides in step.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.ComponentModel
Namespace DC24
<Table(Name:="dbo.L11來紙規格")> _
Public Class L11來紙規格
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _來紙規格 As String
	
	Private _來紙尺寸 As String
	
	Private _順序 As System.Nullable(Of Integer)
	
	Private _L12付印規格 As EntitySet(Of L12付印規格)
	
	Public Sub New()
		MyBase.New
		' The callbacks are bound here, so the set must exist before any child is added or
		' removed.
		Me._L12付印規格 = New EntitySet(Of L12付印規格)(AddressOf Me.attach_L12付印規格, AddressOf Me.detach_L12付印規格)
	End Sub
	
	<Column(Storage:="_來紙規格", DbType:="NVarChar(14) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
	Public Property 來紙規格() As String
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
	
	<Column(Storage:="_來紙尺寸", DbType:="NVarChar(18) NOT NULL", CanBeNull:=false)>  _
	Public Property 來紙尺寸() As String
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
	
	<Association(Name:="L11來紙規格_L12付印規格", Storage:="_L12付印規格", ThisKey:="來紙規格", OtherKey:="來紙規格")>  _
	Public Property L12付印規格() As EntitySet(Of L12付印規格)
		Get
			Return Me._L12付印規格
		End Get
		Set
			' Assign loads value's items into the existing set rather than replacing the
			' collection object that the callbacks are bound to.
			Me._L12付印規格.Assign(value)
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
	
	Private Sub attach_L12付印規格(ByVal entity As L12付印規格)
		' Signals a change on this parent, then relinks the child through its setter, which also
		' copies this row's 來紙規格 into the child.
		Me.SendPropertyChanging
		entity.L11來紙規格 = Me
	End Sub
	
	Private Sub detach_L12付印規格(ByVal entity As L12付印規格)
		Me.SendPropertyChanging
		' Clearing the child's reference empties its 來紙規格. Because the child's mapping sets
		' DeleteOnNull, that child is marked for deletion on submit.
		entity.L11來紙規格 = Nothing
	End Sub
End Class
End Namespace
