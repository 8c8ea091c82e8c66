' Maps five tables of the PWork schema to LINQ to SQL entity classes, one class per table, with
' each column exposed as a property. Every setter raises PropertyChanging before it stores a new
' value and PropertyChanged after it, so a DataContext can track edits. P02印刷機台 is the parent of
' P03機台業績, matched by 序 to 機台序號, and P04班別 is the parent of P05班別業績, matched by 序 to 班別序號. In each
' pair, the parent's EntitySet attach and detach callbacks and the child's reference setter call
' into each other, so the collection, the reference and the child's key column stay in step.
' P01印工業績 stands alone with no associations.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Namespace DC41
	''' <summary>
	''' Keyed by 起始日期 alone, so the table holds at most one row per start date, with three integer
	''' columns.
	''' </summary>
	<Table(Name:="PWork.P01印工業績")> _
	Public Class P01印工業績
		Implements System.ComponentModel.INotifyPropertyChanging
		Implements System.ComponentModel.INotifyPropertyChanged
		
		''' <summary>
		''' One shared instance with an empty property name is reused for every PropertyChanging
		''' raise, so listeners cannot tell from it which property is about to change.
		''' </summary>
		Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
		
		Private _起始日期 As Date
		
		Private _比率2 As Integer
		
		Private _比率3A As Integer
		
		Private _比率3B As Integer
		
		Public Sub New()
			MyBase.New
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_起始日期", DbType:="SmallDateTime NOT NULL", IsPrimaryKey:=true)>  _
		Public Property 起始日期() As Date
			Get
				Return Me._起始日期
			End Get
			Set
				' Events fire only when the value differs, with Changing before the store and
				' Changed after it. Assigning the current value again raises nothing, so the
				' object is not marked as modified.
				If ((Me._起始日期 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._起始日期 = value
					Me.SendPropertyChanged("起始日期")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_比率2", DbType:="Int NOT NULL")>  _
		Public Property 比率2() As Integer
			Get
				Return Me._比率2
			End Get
			Set
				If ((Me._比率2 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._比率2 = value
					Me.SendPropertyChanged("比率2")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_比率3A", DbType:="Int NOT NULL")>  _
		Public Property 比率3A() As Integer
			Get
				Return Me._比率3A
			End Get
			Set
				If ((Me._比率3A = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._比率3A = value
					Me.SendPropertyChanged("比率3A")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_比率3B", DbType:="Int NOT NULL")>  _
		Public Property 比率3B() As Integer
			Get
				Return Me._比率3B
			End Get
			Set
				If ((Me._比率3B = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._比率3B = value
					Me.SendPropertyChanged("比率3B")
				End If
			End Set
		End Property
		
		Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
			' PropertyChangingEvent is the backing delegate field that Visual Basic generates for
			' the event. When no handler is attached, the raise is skipped.
			If (Not (Me.PropertyChangingEvent) Is Nothing) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
			If (Not (Me.PropertyChangedEvent) Is Nothing) Then
				RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
			End If
		End Sub
	End Class
	
	''' <summary>
	''' Identity-keyed table that is the parent of three collections, each linked to 序 through the
	''' child's 機台序號.
	''' </summary>
	<Table(Name:="PWork.P02印刷機台")> _
	Public Class P02印刷機台
		Implements System.ComponentModel.INotifyPropertyChanging
		Implements System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
		
		Private _序 As Integer
		
		Private _名稱 As String
		
		Private _順序 As Integer
		
		Private _停用 As Boolean
		
		Private _P03機台業績 As EntitySet(Of P03機台業績)
		
		Private _dbPW1印刷排程 As EntitySet(Of PW1印刷排程)
		
		Private _dbVCP工單付印 As EntitySet(Of VCP工單付印)
		
		Public Sub New()
			MyBase.New
			' Each set is created here with attach and detach callbacks, so the property getters
			' never return Nothing. Adding an entity to a set runs attach, which sets that
			' entity's back-reference to this object, and removing it runs detach.
			Me._P03機台業績 = New EntitySet(Of P03機台業績)(New Action(Of P03機台業績)(AddressOf Me.attach_P03機台業績), New Action(Of P03機台業績)(AddressOf Me.detach_P03機台業績))
			Me._dbPW1印刷排程 = New EntitySet(Of PW1印刷排程)(New Action(Of PW1印刷排程)(AddressOf Me.attach_dbPW1印刷排程), New Action(Of PW1印刷排程)(AddressOf Me.detach_dbPW1印刷排程))
			Me._dbVCP工單付印 = New EntitySet(Of VCP工單付印)(New Action(Of VCP工單付印)(AddressOf Me.attach_dbVCP工單付印), New Action(Of VCP工單付印)(AddressOf Me.detach_dbVCP工單付印))
		End Sub
		
		''' <summary>
		''' The database generates 序, and AutoSync.OnInsert reads it back after insert. Before that
		''' it holds the Integer default 0, so a child linked earlier copies 0 into its key column
		''' when its reference is set.
		''' </summary>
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 名稱() As String
			Get
				Return Me._名稱
			End Get
			Set
				' The shared String.Equals accepts Nothing on either side without throwing. An
				' equal string raises no events.
				If (String.Equals(Me._名稱, value) = false) Then
					Me.SendPropertyChanging
					Me._名稱 = value
					Me.SendPropertyChanged("名稱")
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
		
		''' <summary>
		''' The setter calls Assign on the existing set instead of replacing the instance. That
		''' keeps the attach and detach callbacks wired for the items that are added or removed.
		''' </summary>
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="P02印刷機台_P03機台業績", Storage:="_P03機台業績", ThisKey:="序", OtherKey:="機台序號")>  _
		Public Property P03機台業績() As EntitySet(Of P03機台業績)
			Get
				Return Me._P03機台業績
			End Get
			Set
				Me._P03機台業績.Assign(value)
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="P02印刷機台_PW1印刷排程", Storage:="_dbPW1印刷排程", ThisKey:="序", OtherKey:="機台序號")>  _
		Public Property dbPW1印刷排程() As EntitySet(Of PW1印刷排程)
			Get
				Return Me._dbPW1印刷排程
			End Get
			Set
				Me._dbPW1印刷排程.Assign(value)
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="P02印刷機台_VCP工單付印", Storage:="_dbVCP工單付印", ThisKey:="序", OtherKey:="機台序號")>  _
		Public Property dbVCP工單付印() As EntitySet(Of VCP工單付印)
			Get
				Return Me._dbVCP工單付印
			End Get
			Set
				Me._dbVCP工單付印.Assign(value)
			End Set
		End Property
		
		Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
			If (Not (Me.PropertyChangingEvent) Is Nothing) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
			If (Not (Me.PropertyChangedEvent) Is Nothing) Then
				RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
			End If
		End Sub
		
		Private Sub attach_P03機台業績(ByVal entity As P03機台業績)
			' The parent reports a change first, then sets the child's reference. That child
			' setter adds the child back into this set, so the two paths meet instead of adding
			' the child twice.
			Me.SendPropertyChanging
			entity.P02印刷機台 = Me
		End Sub
		
		Private Sub detach_P03機台業績(ByVal entity As P03機台業績)
			' Setting the child's reference to Nothing here matters because of the child's
			' DeleteOnNull mapping. A P03機台業績 removed from this set is thereby scheduled for
			' deletion rather than just left without a parent.
			Me.SendPropertyChanging
			entity.P02印刷機台 = Nothing
		End Sub
		
		Private Sub attach_dbPW1印刷排程(ByVal entity As PW1印刷排程)
			Me.SendPropertyChanging
			' Same pattern for the two other collections, this time through their vP02印刷機台
			' property.
			entity.vP02印刷機台 = Me
		End Sub
		
		Private Sub detach_dbPW1印刷排程(ByVal entity As PW1印刷排程)
			Me.SendPropertyChanging
			entity.vP02印刷機台 = Nothing
		End Sub
		
		Private Sub attach_dbVCP工單付印(ByVal entity As VCP工單付印)
			Me.SendPropertyChanging
			entity.vP02印刷機台 = Me
		End Sub
		
		Private Sub detach_dbVCP工單付印(ByVal entity As VCP工單付印)
			Me.SendPropertyChanging
			entity.vP02印刷機台 = Nothing
		End Sub
	End Class
	
	''' <summary>
	''' The key combines 機台序號 and 起始日期, giving one 係數 per machine per start date. Each row belongs
	''' to a P02印刷機台.
	''' </summary>
	<Table(Name:="PWork.P03機台業績")> _
	Public Class P03機台業績
		Implements System.ComponentModel.INotifyPropertyChanging
		Implements System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
		
		Private _機台序號 As Integer
		
		Private _起始日期 As Date
		
		Private _係數 As Decimal
		
		Private _P02印刷機台 As EntityRef(Of P02印刷機台)
		
		Public Sub New()
			MyBase.New
			' EntityRef is a structure, so this yields an empty reference with no loaded or
			' assigned value. The key column can still be set directly until a parent is attached.
			Me._P02印刷機台 = CType(Nothing,EntityRef(Of P02印刷機台))
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_機台序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
		Public Property 機台序號() As Integer
			Get
				Return Me._機台序號
			End Get
			Set
				If ((Me._機台序號 = value)  _
							= false) Then
					' Once a parent has been loaded or assigned, editing the key column throws. To
					' move the row to another machine, set P02印刷機台 instead, which rewrites 機台序號
					' itself.
					If Me._P02印刷機台.HasLoadedOrAssignedValue Then
						Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
					End If
					Me.SendPropertyChanging
					Me._機台序號 = value
					Me.SendPropertyChanged("機台序號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_起始日期", DbType:="SmallDateTime NOT NULL", IsPrimaryKey:=true)>  _
		Public Property 起始日期() As Date
			Get
				Return Me._起始日期
			End Get
			Set
				If ((Me._起始日期 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._起始日期 = value
					Me.SendPropertyChanged("起始日期")
				End If
			End Set
		End Property
		
		''' <summary>
		''' Decimal(5,2) leaves three digits before the point and two after, such as 999.99 or 1.25.
		''' The setter passes the value through as given.
		''' </summary>
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_係數", DbType:="Decimal(5,2) NOT NULL")>  _
		Public Property 係數() As Decimal
			Get
				Return Me._係數
			End Get
			Set
				If ((Me._係數 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._係數 = value
					Me.SendPropertyChanged("係數")
				End If
			End Set
		End Property
		
		''' <summary>
		''' With DeleteOnNull, setting this reference to Nothing schedules the row for deletion on
		''' submit. The CASCADE rule ties the row's lifetime to its machine row.
		''' </summary>
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="P02印刷機台_P03機台業績", Storage:="_P02印刷機台", ThisKey:="機台序號", OtherKey:="序", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")>  _
		Public Property P02印刷機台() As P02印刷機台
			Get
				Return Me._P02印刷機台.Entity
			End Get
			Set
				Dim previousValue As P02印刷機台 = Me._P02印刷機台.Entity
				' The second test lets the first assignment through even when it equals the
				' current empty value. That way even an initial Nothing becomes an assigned value
				' that later blocks direct key edits.
				If ((Object.Equals(previousValue, value) = false)  _
							OrElse (Me._P02印刷機台.HasLoadedOrAssignedValue = false)) Then
					Me.SendPropertyChanging
					If (Not (previousValue) Is Nothing) Then
						' The reference is cleared before Remove. When detach then sets this
						' property to Nothing, the previous value and the new value are both
						' Nothing and the reference is assigned, so that re-entrant call does
						' nothing.
						Me._P02印刷機台.Entity = CType(Nothing,P02印刷機台)
						previousValue.P03機台業績.Remove(Me)
					End If
					Me._P02印刷機台.Entity = value
					If (Not (value) Is Nothing) Then
						' Add runs the parent's attach callback, which assigns this same value.
						' Because the reference already equals it and is assigned, that inner call
						' is a no-op. The key is then copied from the parent, for example 序 = 3
						' gives 機台序號 = 3.
						value.P03機台業績.Add(Me)
						Me._機台序號 = value.序
					Else
						' CType(Nothing, Integer) is 0, so a detached row carries key 0 until it
						' is reattached or deleted.
						Me._機台序號 = CType(Nothing,Integer)
					End If
					Me.SendPropertyChanged("P02印刷機台")
				End If
			End Set
		End Property
		
		Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
			If (Not (Me.PropertyChangingEvent) Is Nothing) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
			If (Not (Me.PropertyChangedEvent) Is Nothing) Then
				RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
			End If
		End Sub
	End Class
	
	''' <summary>
	''' Identity-keyed table with a name of up to four characters and two SmallDateTime times. It is
	''' the parent of P05班別業績 through 班別序號.
	''' </summary>
	<Table(Name:="PWork.P04班別")> _
	Public Class P04班別
		Implements System.ComponentModel.INotifyPropertyChanging
		Implements System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
		
		Private _序 As Integer
		
		Private _班別 As String
		
		Private _上班時間 As Date
		
		Private _下班時間 As Date
		
		Private _P05班別業績 As EntitySet(Of P05班別業績)
		
		Public Sub New()
			MyBase.New
			Me._P05班別業績 = New EntitySet(Of P05班別業績)(New Action(Of P05班別業績)(AddressOf Me.attach_P05班別業績), New Action(Of P05班別業績)(AddressOf Me.detach_P05班別業績))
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_班別", DbType:="NVarChar(4) NOT NULL", CanBeNull:=false)>  _
		Public Property 班別() As String
			Get
				Return Me._班別
			End Get
			Set
				If (String.Equals(Me._班別, value) = false) Then
					Me.SendPropertyChanging
					Me._班別 = value
					Me.SendPropertyChanged("班別")
				End If
			End Set
		End Property
		
		''' <summary>
		''' SmallDateTime keeps only minutes, so seconds in a stored value are rounded away in the
		''' column. Only an in-memory value that differs raises the events.
		''' </summary>
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_上班時間", DbType:="SmallDateTime NOT NULL")>  _
		Public Property 上班時間() As Date
			Get
				Return Me._上班時間
			End Get
			Set
				If ((Me._上班時間 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._上班時間 = value
					Me.SendPropertyChanged("上班時間")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_下班時間", DbType:="SmallDateTime NOT NULL")>  _
		Public Property 下班時間() As Date
			Get
				Return Me._下班時間
			End Get
			Set
				If ((Me._下班時間 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._下班時間 = value
					Me.SendPropertyChanged("下班時間")
				End If
			End Set
		End Property
		
		''' <summary>
		''' Assign replaces the set's contents in place, so the attach and detach callbacks below
		''' run for each row added or removed.
		''' </summary>
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="P04班別_P05班別業績", Storage:="_P05班別業績", ThisKey:="序", OtherKey:="班別序號")>  _
		Public Property P05班別業績() As EntitySet(Of P05班別業績)
			Get
				Return Me._P05班別業績
			End Get
			Set
				Me._P05班別業績.Assign(value)
			End Set
		End Property
		
		Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
			If (Not (Me.PropertyChangingEvent) Is Nothing) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
			If (Not (Me.PropertyChangedEvent) Is Nothing) Then
				RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
			End If
		End Sub
		
		Private Sub attach_P05班別業績(ByVal entity As P05班別業績)
			' Raises Changing on the parent, then points the child at it. The child's setter adds
			' the child back into this set, so both paths end at the same link.
			Me.SendPropertyChanging
			entity.P04班別 = Me
		End Sub
		
		Private Sub detach_P05班別業績(ByVal entity As P05班別業績)
			' Because of the child's DeleteOnNull mapping, a row removed from this set is
			' scheduled for deletion on submit.
			Me.SendPropertyChanging
			entity.P04班別 = Nothing
		End Sub
	End Class
	
	''' <summary>
	''' Same shape as P03機台業績, with one 係數 per 班別序號 and 起始日期, as a child of P04班別.
	''' </summary>
	<Table(Name:="PWork.P05班別業績")> _
	Public Class P05班別業績
		Implements System.ComponentModel.INotifyPropertyChanging
		Implements System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
		
		Private _班別序號 As Integer
		
		Private _起始日期 As Date
		
		Private _係數 As Decimal
		
		Private _P04班別 As EntityRef(Of P04班別)
		
		Public Sub New()
			MyBase.New
			' Starts with no parent loaded or assigned, so 班別序號 can be set directly until a P04班別
			' is attached.
			Me._P04班別 = CType(Nothing,EntityRef(Of P04班別))
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_班別序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
		Public Property 班別序號() As Integer
			Get
				Return Me._班別序號
			End Get
			Set
				If ((Me._班別序號 = value)  _
							= false) Then
					' After a parent is loaded or assigned, the key column is locked. Change P04班別
					' instead, and it rewrites 班別序號.
					If Me._P04班別.HasLoadedOrAssignedValue Then
						Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
					End If
					Me.SendPropertyChanging
					Me._班別序號 = value
					Me.SendPropertyChanged("班別序號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_起始日期", DbType:="SmallDateTime NOT NULL", IsPrimaryKey:=true)>  _
		Public Property 起始日期() As Date
			Get
				Return Me._起始日期
			End Get
			Set
				If ((Me._起始日期 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._起始日期 = value
					Me.SendPropertyChanged("起始日期")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_係數", DbType:="Decimal(5,2) NOT NULL")>  _
		Public Property 係數() As Decimal
			Get
				Return Me._係數
			End Get
			Set
				' A value such as 0.85 fits the Decimal(5,2) column. The setter stores whatever is
				' given, without rounding.
				If ((Me._係數 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._係數 = value
					Me.SendPropertyChanged("係數")
				End If
			End Set
		End Property
		
		''' <summary>
		''' Setting this reference to Nothing deletes the row on submit, and the CASCADE rule ties
		''' the row to its shift row.
		''' </summary>
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="P04班別_P05班別業績", Storage:="_P04班別", ThisKey:="班別序號", OtherKey:="序", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")>  _
		Public Property P04班別() As P04班別
			Get
				Return Me._P04班別.Entity
			End Get
			Set
				Dim previousValue As P04班別 = Me._P04班別.Entity
				' The unloaded case passes even when both sides are Nothing, so a first assignment
				' is still recorded.
				If ((Object.Equals(previousValue, value) = false)  _
							OrElse (Me._P04班別.HasLoadedOrAssignedValue = false)) Then
					Me.SendPropertyChanging
					If (Not (previousValue) Is Nothing) Then
						' Clearing the reference before Remove makes the detach callback's
						' assignment of Nothing a no-op, since both sides are then Nothing and
						' already assigned.
						Me._P04班別.Entity = CType(Nothing,P04班別)
						previousValue.P05班別業績.Remove(Me)
					End If
					Me._P04班別.Entity = value
					If (Not (value) Is Nothing) Then
						' Add triggers attach, which reassigns this same parent and returns
						' without effect. Then the key is copied, for example 序 = 2 gives 班別序號 =
						' 2. Assigning Nothing leaves 0.
						value.P05班別業績.Add(Me)
						Me._班別序號 = value.序
					Else
						Me._班別序號 = CType(Nothing,Integer)
					End If
					Me.SendPropertyChanged("P04班別")
				End If
			End Set
		End Property
		
		Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
			If (Not (Me.PropertyChangingEvent) Is Nothing) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
			If (Not (Me.PropertyChangedEvent) Is Nothing) Then
				RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
			End If
		End Sub
	End Class
	
End Namespace
