' Maps one row of the dbo.BXD紙張成本 table to a LINQ to SQL entity. The row is keyed by the pair 紙張序號
' and 廠商代號 and holds 單價, 折扣比, 備註 and 異動日期. Each setter does nothing for an equal value; otherwise
' it raises PropertyChanging, writes the field, then raises PropertyChanged, so a change tracker
' can capture the old state first. The vB3A紙張牌價 reference and the 紙張序號 key describe the same link.
' Assigning the reference rewrites the key and updates the dbBXD紙張成本 collections on both parents,
' while writing the key directly is refused once the reference is loaded or assigned.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.ComponentModel

Namespace DC24
<Table(Name:="dbo.BXD紙張成本")> _
Public Class BXD紙張成本
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	''' <summary>
	''' One shared instance with an empty property name is reused for every PropertyChanging raise,
	''' because SendPropertyChanging never names the property.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _紙張序號 As Integer
	
	Private _廠商代號 As String
	
	Private _單價 As Decimal
	
	Private _折扣比 As Integer
	
	Private _備註 As String
	
	Private _異動日期 As System.Nullable(Of Date)
	
	Private _B3A紙張牌價 As EntityRef(Of B3A紙張牌價)
	
	Public Sub New()
		MyBase.New
		' Built here so the 紙張序號 setter and the reference setter can query
		' HasLoadedOrAssignedValue before anything is loaded.
		Me._B3A紙張牌價 = New EntityRef(Of B3A紙張牌價)
	End Sub
	
	<Column(Storage:="_紙張序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property 紙張序號() As Integer
		Get
			Return Me._紙張序號
		End Get
		Set
			If ((Me._紙張序號 = value)  _
						= false) Then
				' Once the reference holds an entity, changing the key alone would contradict it,
				' so the write throws; reassign vB3A紙張牌價 instead.
				If Me._B3A紙張牌價.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._紙張序號 = value
				Me.SendPropertyChanged("紙張序號")
			End If
		End Set
	End Property
	
	<Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
	Public Property 廠商代號() As String
		Get
			Return Me._廠商代號
		End Get
		Set
			' String.Equals compares ordinally, so "ab01" to "AB01" counts as a change; the
			' VarChar(8) length is not checked here.
			If (String.Equals(Me._廠商代號, value) = false) Then
				Me.SendPropertyChanging
				Me._廠商代號 = value
				Me.SendPropertyChanged("廠商代號")
			End If
		End Set
	End Property
	
	<Column(Storage:="_單價", DbType:="Money NOT NULL")>  _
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
	
	<Column(Storage:="_折扣比", DbType:="Int NOT NULL")>  _
	Public Property 折扣比() As Integer
		Get
			Return Me._折扣比
		End Get
		Set
			If ((Me._折扣比 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._折扣比 = value
				Me.SendPropertyChanged("折扣比")
			End If
		End Set
	End Property
	
	<Column(Storage:="_備註", DbType:="NVarChar(60)")>  _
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
	
	<Column(Storage:="_異動日期", DbType:="Date")>  _
	Public Property 異動日期() As System.Nullable(Of Date)
		Get
			Return Me._異動日期
		End Get
		Set
			' Nullable Equals treats two Nothing values as equal, so clearing an already empty
			' date raises no events.
			If (Me._異動日期.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._異動日期 = value
				Me.SendPropertyChanged("異動日期")
			End If
		End Set
	End Property
	
	''' <summary>
	''' DeleteOnNull means setting this reference to Nothing marks the row for deletion on submit
	''' instead of leaving it without a parent.
	''' </summary>
	<Association(Name:="B3A紙張牌價_BXD紙張成本", Storage:="_B3A紙張牌價", ThisKey:="紙張序號", OtherKey:="紙張序號", IsForeignKey:=true, DeleteRule:="CASCADE", DeleteOnNull:=true)>  _
	Public Property vB3A紙張牌價() As B3A紙張牌價
		Get
			Return Me._B3A紙張牌價.Entity
		End Get
		Set
			Dim previousValue As B3A紙張牌價 = Me._B3A紙張牌價.Entity
			' Proceeds when the parent differs, or when the reference was never loaded or
			' assigned, so a first assignment goes through even if it is Nothing.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._B3A紙張牌價.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					' The holder is cleared before Remove, so a callback that sets this property
					' back to Nothing finds no previous value and stops.
					Me._B3A紙張牌價.Entity = Nothing
					previousValue.dbBXD紙張成本.Remove(Me)
				End If
				Me._B3A紙張牌價.Entity = value
				If (Not (value) Is Nothing) Then
					value.dbBXD紙張成本.Add(Me)
					' Writes the key field directly, which bypasses the guard above and raises no
					' 紙張序號 event; for example, a parent with 紙張序號 7 leaves this row at 7.
					Me._紙張序號 = value.紙張序號
				Else
					' Assigning Nothing to an Integer field stores 0.
					Me._紙張序號 = Nothing
				End If
				Me.SendPropertyChanged("vB3A紙張牌價")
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
