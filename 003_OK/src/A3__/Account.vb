' Maps three accounting tables of the Account schema onto LINQ to SQL entity classes: a
' per-customer, per-day, per-settlement-method shipment summary, payment detail rows, and a daily
' shipment settlement. Each class links to its customer (X11客戶資料) through a foreign-key EntityRef
' whose setter keeps both ends in sync, and to child rows through EntitySets whose attach and
' detach callbacks set the child's back-reference. All three classes raise PropertyChanging before
' and PropertyChanged after each real change, which lets a DataContext track edits and lets bound
' controls refresh. The payment and daily-settlement classes also expose a few computed, bindable
' properties for display.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace A3訂單
	''' <summary>
	''' Composite key is 客戶代號 + 出貨日期 + 結帳方式; only 結帳方式 and the two associations are writable, so the
	''' other columns are read from the database and never edited here.
	''' </summary>
	<Table(Name:="Account.VSS出貨單結帳")>
	Public Class VSS出貨單結帳
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

		''' <summary>
		''' Customer code, the first part of the key; it changes only through the v客戶資料 setter,
		''' since its property is read-only.
		''' </summary>
		Private _客戶代號 As String = Nothing
		''' <summary>
		''' Assigning Nothing to a Date gives Date.MinValue, not a null, because the column is NOT
		''' NULL.
		''' </summary>
		Private _出貨日期 As Date = Nothing
		''' <summary>
		''' Nullable money fields start with no value, matching the nullable Money columns they load
		''' from.
		''' </summary>
		Private _日累計 As Decimal? = Nothing
		Private _稅額 As Decimal? = Nothing
		Private _月累計 As Decimal? = Nothing
		Private _餘額 As Decimal? = Nothing
		Private _目前餘額 As Decimal? = Nothing
		Private _月結未收 As Decimal? = Nothing
		Private _現金未收 As Decimal? = Nothing
		''' <summary>
		''' Settlement method, the third part of the key and also a join column for the shipment
		''' association.
		''' </summary>
		Private _結帳方式 As Byte
		''' <summary>
		''' Created in the field initializer so the callbacks are in place before LINQ to SQL fills
		''' the set; adding or removing a VS1出貨單 runs attach_db出貨單V or detach_db出貨單V.
		''' </summary>
		Private _db出貨單V As New EntitySet(Of VS1出貨單)(AddressOf attach_db出貨單V, AddressOf detach_db出貨單V)
		''' <summary>
		''' EntityRef is a structure, so Nothing yields an empty reference that has neither loaded
		''' nor been assigned a value.
		''' </summary>
		Private _v客戶資料 As EntityRef(Of X11客戶資料) = Nothing

		''' <summary>
		''' UpdateCheck.Never leaves this column out of the optimistic concurrency check made when a
		''' change is submitted.
		''' </summary>
		<Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True, UpdateCheck:=UpdateCheck.Never)>
		Public ReadOnly Property 客戶代號() As String
			Get
				Return Me._客戶代號
			End Get
		End Property

		''' <summary>
		''' Second part of the composite key; no CanBeNull is given because Date is a value type.
		''' </summary>
		<Column(Storage:="_出貨日期", DbType:="Date NOT NULL", IsPrimaryKey:=True, UpdateCheck:=UpdateCheck.Never)>
		Public ReadOnly Property 出貨日期() As Date
			Get
				Return Me._出貨日期
			End Get
		End Property

		<Column(Storage:="_日累計", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
		Public ReadOnly Property 日累計() As Decimal?
			Get
				Return Me._日累計
			End Get
		End Property

		<Column(Storage:="_稅額", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
		Public ReadOnly Property 稅額() As Decimal?
			Get
				Return Me._稅額
			End Get
		End Property

		<Column(Storage:="_月累計", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
		Public ReadOnly Property 月累計() As Decimal?
			Get
				Return Me._月累計
			End Get
		End Property

		''' <summary>
		''' Storage points at _餘額, while the column name is the property name 當日餘額, since no Name is
		''' given.
		''' </summary>
		<Column(Storage:="_餘額", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
		Public ReadOnly Property 當日餘額() As Decimal?
			Get
				Return Me._餘額
			End Get
		End Property

		<Column(Storage:="_目前餘額", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
		Public ReadOnly Property 目前餘額() As Decimal?
			Get
				Return Me._目前餘額
			End Get
		End Property

		<Column(Storage:="_月結未收", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
		Public ReadOnly Property 月結未收() As Decimal?
			Get
				Return Me._月結未收
			End Get
		End Property

		<Column(Storage:="_現金未收", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
		Public ReadOnly Property 現金未收() As Decimal?
			Get
				Return Me._現金未收
			End Get
		End Property

		''' <summary>
		''' Only writable column of this class and part of the key; it has no UpdateCheck setting,
		''' so the default check applies.
		''' </summary>
		<Column(Storage:="_結帳方式", DbType:="TinyInt NOT NULL", IsPrimaryKey:=True)>
		Public Property 結帳方式() As Byte
			Get
				Return Me._結帳方式
			End Get
			Set(ByVal value As Byte)
				' Writing the same value again raises no events, so an unchanged assignment does
				' not mark the entity as modified.
				If ((Me._結帳方式 = value) _
							 = False) Then
					Me.SendPropertyChanging()
					Me._結帳方式 = value
					Me.SendPropertyChanged("結帳方式")
				End If
			End Set
		End Property

		''' <summary>
		''' Joins on all three key columns, paired in the listed order, so a shipment belongs here
		''' only when customer, date and settlement method all match.
		''' </summary>
		<Association(Name:="VSS出貨單結帳_VS1出貨單", Storage:="_db出貨單V", ThisKey:="客戶代號,出貨日期,結帳方式", OtherKey:="客戶代號,出貨日期,結帳方式")>
		Public Property db出貨單V() As EntitySet(Of VS1出貨單)
			Get
				Return Me._db出貨單V
			End Get
			Set(ByVal value As EntitySet(Of VS1出貨單))
				' Assign replaces the set's contents in place rather than the set object, so the
				' attach and detach callbacks still fire for each entity.
				Me._db出貨單V.Assign(value)
			End Set
		End Property

		''' <summary>
		''' Foreign-key side of the customer link; 客戶代號 is kept equal to the customer's code through
		''' this setter.
		''' </summary>
		<Association(Name:="X11客戶資料_VSS出貨單結帳", Storage:="_v客戶資料", ThisKey:="客戶代號", OtherKey:="客戶代號", IsForeignKey:=True)>
		Public Property v客戶資料() As X11客戶資料
			Get
				Return Me._v客戶資料.Entity
			End Get
			Set(ByVal value As X11客戶資料)
				' The old customer is saved so it can be unlinked after the reference is cleared.
				Dim previousValue As X11客戶資料 = Me._v客戶資料.Entity
				' Runs when the customer really changes, or the first time a value is set even if
				' it is Nothing, because an unloaded reference has not yet recorded any value.
				If ((Object.Equals(previousValue, value) _
								  = False) _
								  OrElse (Me._v客戶資料.HasLoadedOrAssignedValue = False)) Then
					Me.SendPropertyChanging()
					If (Not (previousValue) Is Nothing) Then
						' Clearing the reference before Remove means that if Remove calls back
						' into this setter with Nothing, the setter finds nothing to change and
						' returns.
						Me._v客戶資料.Entity = Nothing
						previousValue.db出貨單結帳.Remove(Me)
					End If
					' Set before Add for the same reason: a call back with this same customer then
					' matches and does nothing.
					Me._v客戶資料.Entity = value
					If (Not (value) Is Nothing) Then
						value.db出貨單結帳.Add(Me)
						' Copies the key from the new customer, e.g. linking a customer whose code
						' is "C001" makes 客戶代號 "C001".
						Me._客戶代號 = value.客戶代號
					Else
						' Unlinking leaves the customer code null even though the column is NOT
						' NULL, so a customer must be linked before the row is saved.
						Me._客戶代號 = Nothing
					End If
					Me.SendPropertyChanged("v客戶資料")
				End If
			End Set
		End Property

		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

		Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

		''' <summary>
		''' One shared, empty-named args object serves every PropertyChanging call, so no allocation
		''' is made per change and the event never names the property.
		''' </summary>
		Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

		''' <summary>
		''' Called before any field changes, so listeners such as the DataContext can take the old
		''' state first.
		''' </summary>
		Protected Overridable Sub SendPropertyChanging()
			' PropertyChangingEvent is the hidden delegate field behind the event; it is Nothing
			' when no handler is attached, and then nothing is raised.
			If ((Not (Me.PropertyChangingEvent) Is Nothing) _
						 = True) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub

		''' <summary>
		''' Raised after the field is written, with the property's name so bound controls refresh
		''' just that property.
		''' </summary>
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
			If ((Me.PropertyChangedEvent Is Nothing) _
						 = False) Then
				RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
			End If
		End Sub

		''' <summary>
		''' Called by the EntitySet when a shipment is added; it sets the shipment's back-reference
		''' to this row.
		''' </summary>
		Private Sub attach_db出貨單V(ByVal entity As VS1出貨單)
			Me.SendPropertyChanging()
			entity.v出貨單結帳 = Me
		End Sub

		''' <summary>
		''' Called by the EntitySet when a shipment is removed; it clears the shipment's
		''' back-reference.
		''' </summary>
		Private Sub detach_db出貨單V(ByVal entity As VS1出貨單)
			Me.SendPropertyChanging()
			entity.v出貨單結帳 = Nothing
		End Sub

	End Class


	''' <summary>
	''' One payment row, keyed by the database-generated 序號, which is the parent key for three kinds
	''' of settlement rows that point back to it through 收款序號.
	''' </summary>
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Account.收款明細")> _
	Public Class 收款明細
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

		''' <summary>
		''' Each EntitySet gets its attach and detach callbacks here, and the customer reference
		''' starts empty.
		''' </summary>
		Public Sub New()
			MyBase.New()
			Me._db應收沖帳 = New System.Data.Linq.EntitySet(Of 應收沖帳)(AddressOf Me.attach_db應收沖帳, AddressOf Me.detach_db應收沖帳)
			Me._dbVA現金沖帳 = New System.Data.Linq.EntitySet(Of VA現金沖帳)(AddressOf Me.attach_dbVA現金沖帳, AddressOf Me.detach_dbVA現金沖帳)
			Me._dbVAS月結沖帳 = New System.Data.Linq.EntitySet(Of VAS月結沖帳)(AddressOf Me.attach_dbVAS月結沖帳, AddressOf Me.detach_dbVAS月結沖帳)
			Me._X11客戶資料 = CType(Nothing, System.Data.Linq.EntityRef(Of X11客戶資料))
		End Sub

		Private _序號 As Integer

		Private _客戶代號 As String

		Private _收款日期 As Date

		Private _支付方式 As String

		Private _沖銷類別 As Byte

		Private _金額 As Decimal

		Private _備註 As String

		Private _O2序號 As Integer

		Private _db應收沖帳 As System.Data.Linq.EntitySet(Of 應收沖帳)

		Private _dbVA現金沖帳 As System.Data.Linq.EntitySet(Of VA現金沖帳)

		Private _dbVAS月結沖帳 As System.Data.Linq.EntitySet(Of VAS月結沖帳)

		Private _X11客戶資料 As System.Data.Linq.EntityRef(Of X11客戶資料)

		''' <summary>
		''' IsDbGenerated with AutoSync.OnInsert means the database assigns the identity and LINQ to
		''' SQL copies it back after insert; before that it holds the default 0.
		''' </summary>
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
		Public Property 序號() As Integer
			Get
				Return Me._序號
			End Get
			Set(ByVal value As Integer)
				If ((Me._序號 = value) _
							 = False) Then
					Me.SendPropertyChanging()
					Me._序號 = value
					Me.SendPropertyChanged("序號")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)>
		Public Property 客戶代號() As String
			Get
				Return Me._客戶代號
			End Get
			Set(ByVal value As String)
				' String.Equals here is the shared form, so comparing with a null on either side
				' is allowed.
				If (String.Equals(Me._客戶代號, value) = False) Then
					' Once a customer entity is loaded or assigned, the code can no longer be set
					' directly and an exception is thrown; change it through v客戶資料, which keeps
					' both in step.
					If Me._X11客戶資料.HasLoadedOrAssignedValue Then
						Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
					End If
					Me.SendPropertyChanging()
					Me._客戶代號 = value
					Me.SendPropertyChanged("客戶代號")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_收款日期", DbType:="Date NOT NULL")>
		Public Property 收款日期() As Date
			Get
				Return Me._收款日期
			End Get
			Set(ByVal value As Date)
				' Dates are compared by value, so setting the same date again raises no events.
				If (Me._收款日期 <> value) Then
					Me.SendPropertyChanging()
					Me._收款日期 = value
					Me.SendPropertyChanged("收款日期")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_支付方式", DbType:="NVarChar(8)")>
		Public Property 支付方式() As String
			Get
				Return Me._支付方式
			End Get
			Set(ByVal value As String)
				If (String.Equals(Me._支付方式, value) = False) Then
					Me.SendPropertyChanging()
					Me._支付方式 = value
					Me.SendPropertyChanged("支付方式")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_沖銷類別", DbType:="TinyInt NOT NULL")>
		Public Property 沖銷類別() As Byte
			Get
				Return Me._沖銷類別
			End Get
			Set(ByVal value As Byte)
				If ((Me._沖銷類別 = value) _
							 = False) Then
					Me.SendPropertyChanging()
					Me._沖銷類別 = value
					Me.SendPropertyChanged("沖銷類別")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money NOT NULL")>
		Public Property 金額() As Decimal
			Get
				Return Me._金額
			End Get
			Set(ByVal value As Decimal)
				If (Me._金額 <> value) Then
					Me.SendPropertyChanging()
					Me._金額 = value
					Me.SendPropertyChanged("金額")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(300)")>
		Public Property 備註() As String
			Get
				Return Me._備註
			End Get
			Set(ByVal value As String)
				If (String.Equals(Me._備註, value) = False) Then
					Me.SendPropertyChanging()
					Me._備註 = value
					Me.SendPropertyChanged("備註")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2序號", DbType:="Int NOT NULL")>
		Public Property O2序號() As Integer
			Get
				Return Me._O2序號
			End Get
			Set(ByVal value As Integer)
				If ((Me._O2序號 = value) _
							 = False) Then
					Me.SendPropertyChanging()
					Me._O2序號 = value
					Me.SendPropertyChanged("O2序號")
				End If
			End Set
		End Property

		''' <summary>
		''' Settlement rows whose 收款序號 equals this row's 序號; the three collections share the same
		''' key pairing.
		''' </summary>
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="收款明細_應收沖帳", Storage:="_db應收沖帳", ThisKey:="序號", OtherKey:="收款序號")>
		Public Property db應收沖帳() As System.Data.Linq.EntitySet(Of 應收沖帳)
			Get
				Return Me._db應收沖帳
			End Get
			Set(ByVal value As System.Data.Linq.EntitySet(Of 應收沖帳))
				' The set is refilled in place, so each added or removed row goes through its
				' attach or detach callback.
				Me._db應收沖帳.Assign(value)
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="收款明細_VA現金沖帳", Storage:="_dbVA現金沖帳", ThisKey:="序號", OtherKey:="收款序號")>
		Public Property dbVA現金沖帳() As System.Data.Linq.EntitySet(Of VA現金沖帳)
			Get
				Return Me._dbVA現金沖帳
			End Get
			Set(ByVal value As System.Data.Linq.EntitySet(Of VA現金沖帳))
				Me._dbVA現金沖帳.Assign(value)
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="收款明細_VAS月結沖帳", Storage:="_dbVAS月結沖帳", ThisKey:="序號", OtherKey:="收款序號")>
		Public Property dbVAS月結沖帳() As System.Data.Linq.EntitySet(Of VAS月結沖帳)
			Get
				Return Me._dbVAS月結沖帳
			End Get
			Set(ByVal value As System.Data.Linq.EntitySet(Of VAS月結沖帳))
				Me._dbVAS月結沖帳.Assign(value)
			End Set
		End Property

		''' <summary>
		''' Same sync rule as the other customer links: the customer's db收款明細 collection and this
		''' row's 客戶代號 are updated together.
		''' </summary>
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_收款明細", Storage:="_X11客戶資料", ThisKey:="客戶代號", OtherKey:="客戶代號", IsForeignKey:=True)>
		Public Property v客戶資料() As X11客戶資料
			Get
				Return Me._X11客戶資料.Entity
			End Get
			Set(ByVal value As X11客戶資料)
				Dim previousValue As X11客戶資料 = Me._X11客戶資料.Entity
				' Also fires the first time even with Nothing, since the reference has not yet
				' been loaded or assigned.
				If ((Object.Equals(previousValue, value) = False) _
							OrElse (Me._X11客戶資料.HasLoadedOrAssignedValue = False)) Then
					Me.SendPropertyChanging()
					If (Not (previousValue) Is Nothing) Then
						' Cleared before removal so a call back into this setter during Remove
						' sees no change.
						Me._X11客戶資料.Entity = Nothing
						previousValue.db收款明細.Remove(Me)
					End If
					Me._X11客戶資料.Entity = value
					If (Not (value) Is Nothing) Then
						value.db收款明細.Add(Me)
						' The code is copied from the customer rather than set through 客戶代號, which
						' would throw once a customer is assigned.
						Me._客戶代號 = value.客戶代號
					Else
						Me._客戶代號 = Nothing
					End If
					Me.SendPropertyChanged("v客戶資料")
				End If
			End Set
		End Property

		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

		Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

		Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

		''' <summary>
		''' Shares the single empty args object, so listeners learn that something will change but
		''' not which property.
		''' </summary>
		Protected Overridable Sub SendPropertyChanging()
			If Not (Me.PropertyChangingEvent Is Nothing) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub

		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
			If (Not (Me.PropertyChangedEvent) Is Nothing) Then
				RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
			End If
		End Sub

		''' <summary>
		''' Each of the three pairs below does the same for its own collection: adding sets the
		''' child's v收款明細 to this row, and removing clears it.
		''' </summary>
		Private Sub attach_db應收沖帳(ByVal entity As 應收沖帳)
			Me.SendPropertyChanging()
			entity.v收款明細 = Me
		End Sub

		Private Sub detach_db應收沖帳(ByVal entity As 應收沖帳)
			Me.SendPropertyChanging()
			entity.v收款明細 = Nothing
		End Sub

		Private Sub attach_dbVA現金沖帳(ByVal entity As VA現金沖帳)
			Me.SendPropertyChanging()
			entity.v收款明細 = Me
		End Sub

		Private Sub detach_dbVA現金沖帳(ByVal entity As VA現金沖帳)
			Me.SendPropertyChanging()
			entity.v收款明細 = Nothing
		End Sub

		Private Sub attach_dbVAS月結沖帳(ByVal entity As VAS月結沖帳)
			Me.SendPropertyChanging()
			entity.v收款明細 = Me
		End Sub

		Private Sub detach_dbVAS月結沖帳(ByVal entity As VAS月結沖帳)
			Me.SendPropertyChanging()
			entity.v收款明細 = Nothing
		End Sub

		''' <summary>
		''' Read through the linked customer, so v客戶資料 must be non-null when this is read.
		''' </summary>
		<System.ComponentModel.Bindable(True)> _
		Public ReadOnly Property 客戶簡稱() As String
			Get
				Return Me.v客戶資料.客戶簡稱
			End Get
		End Property

		''' <summary>
		''' Exposes the raw byte 沖銷類別 as the frm.A1.E1_沖銷類別 type for binding; the stored column
		''' stays a byte.
		''' </summary>
		<System.ComponentModel.Bindable(True)> _
		Public ReadOnly Property 沖銷類別E() As frm.A1.E1_沖銷類別
			Get
				' Reads the backing field, so no change events are involved.
				Return Vic.Func.EnumParse(Of frm.A1.E1_沖銷類別)(Me._沖銷類別)
			End Get
		End Property

	End Class


	''' <summary>
	''' Daily settlement keyed by 出貨日期 + 客戶代號 + 結帳方式, with money totals, a list of the day's
	''' shipments and the customer link; unlike the shipment summary every column is writable.
	''' </summary>
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Account.VSD出貨日結")> _
	Public Class VSD出貨日結
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

		''' <summary>
		''' The shipment set is created here with its callbacks, and the customer reference starts
		''' empty.
		''' </summary>
		Public Sub New()
			MyBase.New()
			' Callbacks set or clear each shipment's v出貨日結 back-reference as it joins or leaves
			' the set.
			Me._db出貨單V = New System.Data.Linq.EntitySet(Of VS1出貨單)(AddressOf Me.Attach_db出貨單V, AddressOf Me.Detach_db出貨單V)
			Me._v客戶資料 = CType(Nothing, System.Data.Linq.EntityRef(Of X11客戶資料))
		End Sub

		Private _出貨日期 As Date

		Private _客戶代號 As String

		Private _客戶簡稱 As String

		Private _電話 As String

		Private _日累計 As System.Nullable(Of Decimal)

		Private _稅額 As System.Nullable(Of Decimal)

		Private _折讓 As System.Nullable(Of Decimal)

		Private _結帳方式 As Byte

		Private _服務業務 As Integer

		Private _當日餘額 As System.Nullable(Of Decimal)

		Private _目前餘額 As System.Nullable(Of Decimal)

		Private _收款 As Decimal

		Private _未收款 As Decimal

		Private _db出貨單V As System.Data.Linq.EntitySet(Of VS1出貨單)

		Private _v客戶資料 As System.Data.Linq.EntityRef(Of X11客戶資料)

		''' <summary>
		''' First part of the composite key; here the key columns are writable, unlike in the
		''' shipment summary class.
		''' </summary>
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨日期", DbType:="Date NOT NULL", IsPrimaryKey:=True)>
		Public Property 出貨日期() As Date
			Get
				Return Me._出貨日期
			End Get
			Set(ByVal value As Date)
				If (Me._出貨日期 <> value) Then
					Me.SendPropertyChanging()
					Me._出貨日期 = value
					Me.SendPropertyChanged("出貨日期")
				End If
			End Set
		End Property

		''' <summary>
		''' Part of the key and also the customer foreign key, so the same already-has-value rule
		''' applies below.
		''' </summary>
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)>
		Public Property 客戶代號() As String
			Get
				Return Me._客戶代號
			End Get
			Set(ByVal value As String)
				If (String.Equals(Me._客戶代號, value) = False) Then
					' With a customer loaded or assigned, a direct change throws; v客戶資料 is the way
					' to re-point the row.
					If Me._v客戶資料.HasLoadedOrAssignedValue Then
						Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
					End If
					Me.SendPropertyChanging()
					Me._客戶代號 = value
					Me.SendPropertyChanged("客戶代號")
				End If
			End Set
		End Property

		''' <summary>
		''' Stored on this row as its own NOT NULL column, not read from the linked customer.
		''' </summary>
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)>
		Public Property 客戶簡稱() As String
			Get
				Return Me._客戶簡稱
			End Get
			Set(ByVal value As String)
				If (String.Equals(Me._客戶簡稱, value) = False) Then
					Me.SendPropertyChanging()
					Me._客戶簡稱 = value
					Me.SendPropertyChanged("客戶簡稱")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電話", DbType:="NVarChar(32)")>
		Public Property 電話() As String
			Get
				Return Me._電話
			End Get
			Set(ByVal value As String)
				If (String.Equals(Me._電話, value) = False) Then
					Me.SendPropertyChanging()
					Me._電話 = value
					Me.SendPropertyChanged("電話")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_日累計", DbType:="Money")>
		Public Property 日累計() As System.Nullable(Of Decimal)
			Get
				Return Me._日累計
			End Get
			Set(ByVal value As System.Nullable(Of Decimal))
				' Nullable.Equals treats two nulls as equal but a null and 0 as different, so
				' changing null to 0 still raises events.
				If (Me._日累計.Equals(value) = False) Then
					Me.SendPropertyChanging()
					Me._日累計 = value
					Me.SendPropertyChanged("日累計")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅額", DbType:="Money")>
		Public Property 稅額() As System.Nullable(Of Decimal)
			Get
				Return Me._稅額
			End Get
			Set(ByVal value As System.Nullable(Of Decimal))
				If (Me._稅額.Equals(value) = False) Then
					Me.SendPropertyChanging()
					Me._稅額 = value
					Me.SendPropertyChanged("稅額")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓", DbType:="Money")>
		Public Property 折讓() As System.Nullable(Of Decimal)
			Get
				Return Me._折讓
			End Get
			Set(ByVal value As System.Nullable(Of Decimal))
				If (Me._折讓.Equals(value) = False) Then
					Me.SendPropertyChanging()
					Me._折讓 = value
					Me.SendPropertyChanged("折讓")
				End If
			End Set
		End Property

		''' <summary>
		''' Part of the key and one of the three join columns for the shipment set.
		''' </summary>
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結帳方式", DbType:="TinyInt NOT NULL", IsPrimaryKey:=True)>
		Public Property 結帳方式() As Byte
			Get
				Return Me._結帳方式
			End Get
			Set(ByVal value As Byte)
				If ((Me._結帳方式 = value) _
							 = False) Then
					Me.SendPropertyChanging()
					Me._結帳方式 = value
					Me.SendPropertyChanged("結帳方式")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務業務", DbType:="Int NOT NULL")>
		Public Property 服務業務() As Integer
			Get
				Return Me._服務業務
			End Get
			Set(ByVal value As Integer)
				If ((Me._服務業務 = value) _
							 = False) Then
					Me.SendPropertyChanging()
					Me._服務業務 = value
					Me.SendPropertyChanged("服務業務")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_當日餘額", DbType:="Money")>
		Public Property 當日餘額() As System.Nullable(Of Decimal)
			Get
				Return Me._當日餘額
			End Get
			Set(ByVal value As System.Nullable(Of Decimal))
				If (Me._當日餘額.Equals(value) = False) Then
					Me.SendPropertyChanging()
					Me._當日餘額 = value
					Me.SendPropertyChanged("當日餘額")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_目前餘額", DbType:="Money")>
		Public Property 目前餘額() As System.Nullable(Of Decimal)
			Get
				Return Me._目前餘額
			End Get
			Set(ByVal value As System.Nullable(Of Decimal))
				If (Me._目前餘額.Equals(value) = False) Then
					Me.SendPropertyChanging()
					Me._目前餘額 = value
					Me.SendPropertyChanged("目前餘額")
				End If
			End Set
		End Property

		''' <summary>
		''' Non-nullable Money, unlike the daily totals above, so it always holds a value, starting
		''' at 0.
		''' </summary>
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_收款", DbType:="Money NOT NULL")>
		Public Property 收款() As Decimal
			Get
				Return Me._收款
			End Get
			Set(ByVal value As Decimal)
				If (Me._收款 <> value) Then
					Me.SendPropertyChanging()
					Me._收款 = value
					Me.SendPropertyChanged("收款")
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未收款", DbType:="Money NOT NULL")>
		Public Property 未收款() As Decimal
			Get
				Return Me._未收款
			End Get
			Set(ByVal value As Decimal)
				If (Me._未收款 <> value) Then
					Me.SendPropertyChanging()
					Me._未收款 = value
					Me.SendPropertyChanged("未收款")
				End If
			End Set
		End Property

		''' <summary>
		''' Joins on date, customer and settlement method, paired in that order on both sides.
		''' </summary>
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VSD出貨日結_VS1出貨單", Storage:="_db出貨單V", ThisKey:="出貨日期,客戶代號,結帳方式", OtherKey:="出貨日期,客戶代號,結帳方式")>
		Public Property db出貨單V() As System.Data.Linq.EntitySet(Of VS1出貨單)
			Get
				Return Me._db出貨單V
			End Get
			Set(ByVal value As System.Data.Linq.EntitySet(Of VS1出貨單))
				Me._db出貨單V.Assign(value)
			End Set
		End Property

		''' <summary>
		''' Customer link; the setter keeps the customer's db出貨日結 collection and this row's 客戶代號 in
		''' step.
		''' </summary>
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_VSD出貨日結", Storage:="_v客戶資料", ThisKey:="客戶代號", OtherKey:="客戶代號", IsForeignKey:=True)>
		Public Property v客戶資料() As X11客戶資料
			Get
				Return Me._v客戶資料.Entity
			End Get
			Set(ByVal value As X11客戶資料)
				' The first assignment always runs, even with Nothing, because the reference has
				' recorded no value yet.
				Dim previousValue As X11客戶資料 = Me._v客戶資料.Entity
				If ((Object.Equals(previousValue, value) = False) _
							OrElse (Me._v客戶資料.HasLoadedOrAssignedValue = False)) Then
					Me.SendPropertyChanging()
					If (Not (previousValue) Is Nothing) Then
						' Cleared before Remove so a call back into this setter with Nothing
						' becomes a no-op.
						Me._v客戶資料.Entity = Nothing
						previousValue.db出貨日結.Remove(Me)
					End If
					Me._v客戶資料.Entity = value
					If (Not (value) Is Nothing) Then
						value.db出貨日結.Add(Me)
						Me._客戶代號 = value.客戶代號
					Else
						Me._客戶代號 = Nothing
					End If
					Me.SendPropertyChanged("v客戶資料")
				End If
			End Set
		End Property

		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

		Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

		''' <summary>
		''' One shared empty args object for all PropertyChanging calls from this class.
		''' </summary>
		Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

		Protected Overridable Sub SendPropertyChanging()
			If Not (Me.PropertyChangingEvent Is Nothing) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub

		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
			If (Not (Me.PropertyChangedEvent) Is Nothing) Then
				RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
			End If
		End Sub

		''' <summary>
		''' Sets the shipment's v出貨日結 to this row when it is added to db出貨單V.
		''' </summary>
		Private Sub Attach_db出貨單V(ByVal entity As VS1出貨單)
			Me.SendPropertyChanging()
			entity.v出貨日結 = Me
		End Sub

		Private Sub Detach_db出貨單V(ByVal entity As VS1出貨單)
			Me.SendPropertyChanging()
			entity.v出貨日結 = Nothing
		End Sub

		''' <summary>
		''' Bindable total for display; Repaint asks a property grid to repaint when it changes.
		''' </summary>
		<Global.System.ComponentModel.Bindable(True), Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.Repaint)> _
		Public ReadOnly Property 合計() As Decimal
			Get
				' Adds the day's amount and its tax, e.g. 日累計 1000 and 稅額 50 give 1050.
				Return CDec(Me.日累計 + Me.稅額)
			End Get
		End Property

		''' <summary>
		''' RefreshProperties.All makes a property grid query every property again after this one
		''' changes.
		''' </summary>
		<Global.System.ComponentModel.Bindable(True), Global.System.ComponentModel.RefreshProperties(Global.System.ComponentModel.RefreshProperties.All)> _
		Public ReadOnly Property 出貨單數() As Integer
			Get
				' Reading the count loads the shipment set if it has not been loaded yet.
				Select Case Me.db出貨單V.Count
					' With exactly one shipment this returns that shipment's 出貨單號 instead of a
					' count; any other count is returned as is, e.g. 3 shipments give 3 and none
					' gives 0.
					Case 1
						Return Me.db出貨單V(0).出貨單號
					Case Else
						Return Me.db出貨單V.Count
				End Select
			End Get
		End Property

	End Class
End Namespace
