' Maps rows of dbo.VWA工單製作金額 to change-notifying objects for a LINQ to SQL DataContext, keyed
' jointly on 工單編號 and O2序號. Each column setter compares the old and new values. It raises
' PropertyChanging before the write and PropertyChanged with the column name after it, so the
' context can track edits. Two associations tie a row to one VC1工單狀態 parent through 工單編號 and to
' many O3B另計費用 children through O2序號. Their setters and the collection callbacks keep both sides
' and the key field in step.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.Linq.Expressions
Namespace A4工單
<Table(Name:="dbo.VWA工單製作金額")> _
Public Class VWA工單製作金額
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	''' <summary>
	''' Shared by every instance and every setter. The changing notification carries no property
	''' name, so one empty-named argument object is reused instead of allocating one per write.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _工單編號 As String
	
	Private _O2序號 As Integer
	
	Private _O1序號 As System.Nullable(Of Integer)
	
	Private _訂單號碼 As String
	
	Private _客戶代號 As String
	
	Private _客戶簡稱 As String
	
	Private _訂單數量 As Integer
	
	Private _製作數量 As Integer
	
	Private _單價 As Decimal
	
	Private _訂單金額 As System.Nullable(Of Decimal)
	
	Private _製作金額 As System.Nullable(Of Decimal)
	
	Private _稅別 As Byte
	
	Private _營業稅率 As Decimal
	
	Private _帳款幣別 As Byte
	
	Private _產品編號 As String
	
	Private _O3金額 As Decimal
	
	Private _出庫金額 As System.Nullable(Of Decimal)
	
	Private _產品分類 As String
	
	Private _出庫存 As Integer
	
	Private _組 As Integer
	
	Private _dbO3B另計 As EntitySet(Of O3B另計費用)
	
	Private _v工單 As EntityRef(Of VC1工單狀態)
	
	Public Sub New()
		MyBase.New
		' Wires the child collection to the attach and detach handlers below, so adding or
		' removing an O3B另計費用 also sets or clears its back-reference. The parent reference starts
		' empty, with HasLoadedOrAssignedValue False.
		Me._dbO3B另計 = New EntitySet(Of O3B另計費用)(AddressOf Me.attach_dbO3B另計, AddressOf Me.detach_dbO3B另計)
		Me._v工單 = New EntityRef(Of VC1工單狀態)
	End Sub
	
	''' <summary>
	''' Part of the composite primary key with O2序號; the DataContext identifies and updates the row
	''' by both values together.
	''' </summary>
	<Column(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)> _
	Public Property 工單編號() As String
		Get
			Return Me._工單編號
		End Get
		Set
			If (String.Equals(Me._工單編號, value) = false) Then
				' Once the parent VC1工單狀態 has been loaded or assigned, the key follows that
				' reference and must be changed through v工單; changing it here would let the key
				' and the parent disagree.
				If Me._v工單.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._工單編號 = value
				Me.SendPropertyChanged("工單編號")
			End If
		End Set
	End Property
	
	<Column(Storage:="_O2序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)> _
	Public Property O2序號() As Integer
		Get
			Return Me._O2序號
		End Get
		Set
			If ((Me._O2序號 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._O2序號 = value
				Me.SendPropertyChanged("O2序號")
			End If
		End Set
	End Property
	
	<Column(Storage:="_O1序號", DbType:="Int")> _
	Public Property O1序號() As System.Nullable(Of Integer)
		Get
			Return Me._O1序號
		End Get
		Set
			' Nullable Equals treats two Nothing values as equal and Nothing versus 0 as
			' different, so changing 0 to Nothing still raises both notifications.
			If (Me._O1序號.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._O1序號 = value
				Me.SendPropertyChanged("O1序號")
			End If
		End Set
	End Property
	
	<Column(Storage:="_訂單號碼", DbType:="VarChar(30) NOT NULL", CanBeNull:=false)> _
	Public Property 訂單號碼() As String
		Get
			Return Me._訂單號碼
		End Get
		Set
			If (String.Equals(Me._訂單號碼, value) = false) Then
				Me.SendPropertyChanging
				Me._訂單號碼 = value
				Me.SendPropertyChanged("訂單號碼")
			End If
		End Set
	End Property
	
	<Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)> _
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
	
	<Column(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)> _
	Public Property 客戶簡稱() As String
		Get
			Return Me._客戶簡稱
		End Get
		Set
			If (String.Equals(Me._客戶簡稱, value) = false) Then
				Me.SendPropertyChanging
				Me._客戶簡稱 = value
				Me.SendPropertyChanged("客戶簡稱")
			End If
		End Set
	End Property
	
	<Column(Storage:="_訂單數量", DbType:="Int NOT NULL")> _
	Public Property 訂單數量() As Integer
		Get
			Return Me._訂單數量
		End Get
		Set
			If ((Me._訂單數量 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._訂單數量 = value
				Me.SendPropertyChanged("訂單數量")
			End If
		End Set
	End Property
	
	<Column(Storage:="_製作數量", DbType:="Int NOT NULL")> _
	Public Property 製作數量() As Integer
		Get
			Return Me._製作數量
		End Get
		Set
			If ((Me._製作數量 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._製作數量 = value
				Me.SendPropertyChanged("製作數量")
			End If
		End Set
	End Property
	
	''' <summary>
	''' SmallMoney keeps four decimal places within a limited range; the setter does no rounding or
	''' range check, so the database column enforces both.
	''' </summary>
	<Column(Storage:="_單價", DbType:="SmallMoney NOT NULL")> _
	Public Property 單價() As Decimal
		Get
			Return Me._單價
		End Get
		Set
			If ((Me._單價 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._單價 = value
				Me.SendPropertyChanged("單價")
			End If
		End Set
	End Property
	
	<Column(Storage:="_訂單金額", DbType:="Money")> _
	Public Property 訂單金額() As System.Nullable(Of Decimal)
		Get
			Return Me._訂單金額
		End Get
		Set
			If (Me._訂單金額.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._訂單金額 = value
				Me.SendPropertyChanged("訂單金額")
			End If
		End Set
	End Property
	
	<Column(Storage:="_製作金額", DbType:="Money")> _
	Public Property 製作金額() As System.Nullable(Of Decimal)
		Get
			Return Me._製作金額
		End Get
		Set
			If (Me._製作金額.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._製作金額 = value
				Me.SendPropertyChanged("製作金額")
			End If
		End Set
	End Property
	
	<Column(Storage:="_稅別", DbType:="TinyInt NOT NULL")> _
	Public Property 稅別() As Byte
		Get
			Return Me._稅別
		End Get
		Set
			If ((Me._稅別 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._稅別 = value
				Me.SendPropertyChanged("稅別")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Decimal(5,2) holds at most 999.99 with two decimal places; nothing in this setter enforces
	''' that.
	''' </summary>
	<Column(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")> _
	Public Property 營業稅率() As Decimal
		Get
			Return Me._營業稅率
		End Get
		Set
			If ((Me._營業稅率 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._營業稅率 = value
				Me.SendPropertyChanged("營業稅率")
			End If
		End Set
	End Property
	
	<Column(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL")> _
	Public Property 帳款幣別() As Byte
		Get
			Return Me._帳款幣別
		End Get
		Set
			If ((Me._帳款幣別 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._帳款幣別 = value
				Me.SendPropertyChanged("帳款幣別")
			End If
		End Set
	End Property
	
	<Column(Storage:="_產品編號", DbType:="NVarChar(50)")> _
	Public Property 產品編號() As String
		Get
			Return Me._產品編號
		End Get
		Set
			If (String.Equals(Me._產品編號, value) = false) Then
				Me.SendPropertyChanging
				Me._產品編號 = value
				Me.SendPropertyChanged("產品編號")
			End If
		End Set
	End Property
	
	<Column(Storage:="_O3金額", DbType:="Money NOT NULL")> _
	Public Property O3金額() As Decimal
		Get
			Return Me._O3金額
		End Get
		Set
			If ((Me._O3金額 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._O3金額 = value
				Me.SendPropertyChanged("O3金額")
			End If
		End Set
	End Property
	
	<Column(Storage:="_出庫金額", DbType:="Money")> _
	Public Property 出庫金額() As System.Nullable(Of Decimal)
		Get
			Return Me._出庫金額
		End Get
		Set
			If (Me._出庫金額.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._出庫金額 = value
				Me.SendPropertyChanged("出庫金額")
			End If
		End Set
	End Property
	
	<Column(Storage:="_產品分類", DbType:="NVarChar(16)")> _
	Public Property 產品分類() As String
		Get
			Return Me._產品分類
		End Get
		Set
			If (String.Equals(Me._產品分類, value) = false) Then
				Me.SendPropertyChanging
				Me._產品分類 = value
				Me.SendPropertyChanged("產品分類")
			End If
		End Set
	End Property
	
	<Column(Storage:="_出庫存", DbType:="Int NOT NULL")> _
	Public Property 出庫存() As Integer
		Get
			Return Me._出庫存
		End Get
		Set
			If ((Me._出庫存 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._出庫存 = value
				Me.SendPropertyChanged("出庫存")
			End If
		End Set
	End Property
	
	<Column(Storage:="_組", DbType:="Int NOT NULL")> _
	Public Property 組() As Integer
		Get
			Return Me._組
		End Get
		Set
			If ((Me._組 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._組 = value
				Me.SendPropertyChanged("組")
			End If
		End Set
	End Property
	
	''' <summary>
	''' One-to-many link matched on O2序號 alone, not on the full composite key, so every child row
	''' with the same O2序號 is gathered here.
	''' </summary>
	<Association(Name:="VWA工單製作金額_O3B另計費用", Storage:="_dbO3B另計", ThisKey:="O2序號", OtherKey:="O2序號")> _
	Public Property dbO3B另計() As EntitySet(Of O3B另計費用)
		Get
			Return Me._dbO3B另計
		End Get
		Set
			' Assign replaces the contents of the existing EntitySet rather than the instance
			' itself, so the attach and detach handlers run for the children added or removed.
			Me._dbO3B另計.Assign(value)
		End Set
	End Property
	
	<Association(Name:="VC1工單狀態_VWA工單製作金額", Storage:="_v工單", ThisKey:="工單編號", OtherKey:="工單編號", IsForeignKey:=true)> _
	Public Property v工單() As VC1工單狀態
		Get
			Return Me._v工單.Entity
		End Get
		Set
			Dim previousValue As VC1工單狀態 = Me._v工單.Entity
			' Proceeds when the parent actually changes, or when nothing has been loaded or
			' assigned yet. For example, assigning Nothing to a fresh row still runs once, marks
			' the reference as assigned and clears 工單編號.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._v工單.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					' The reference is cleared before this row is removed from the old parent's
					' collection. A callback from that collection that sets v工單 back to Nothing
					' then meets the guard above and does nothing.
					Me._v工單.Entity = Nothing
					previousValue.dbVWA工單製作金額.Remove(Me)
				End If
				Me._v工單.Entity = value
				If (Not (value) Is Nothing) Then
					value.dbVWA工單製作金額.Add(Me)
					' Writes the field directly because the 工單編號 setter would now throw with the
					' reference assigned; the key is copied from the new parent.
					Me._工單編號 = value.工單編號
				Else
					Me._工單編號 = CType(Nothing,String)
				End If
				Me.SendPropertyChanged("v工單")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		' Raises the event only when at least one handler is attached, so rows with no listeners
		' pay nothing.
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			' A new argument object is built per call because each one carries the name of the
			' changed property.
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	''' <summary>
	''' Runs when a child is added to dbO3B另計. It raises changing on this row, then points the
	''' child's v工單製作金額 at this row so both sides agree.
	''' </summary>
	Private Sub attach_dbO3B另計(ByVal entity As O3B另計費用)
		Me.SendPropertyChanging
		entity.v工單製作金額 = Me
	End Sub
	
	''' <summary>
	''' Runs when a child is removed from the set; it raises changing and clears the child's
	''' back-reference.
	''' </summary>
	Private Sub detach_dbO3B另計(ByVal entity As O3B另計費用)
		Me.SendPropertyChanging
		entity.v工單製作金額 = Nothing
	End Sub
End Class
End Namespace
