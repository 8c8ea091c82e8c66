Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System
Namespace A3訂單
	<Table(name:="POrder.O3A送貨地址")> _
	Partial Public Class O3A送貨地址
		Implements INotifyPropertyChanging, INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
		Private _O2序號 As Integer
		
		Private _X12序號 As Integer
		
		Private _數量 As Integer
		
		Private _出貨單號 As System.Nullable(Of Integer)
		
		Private _O2訂單明細 As EntityRef(Of O2訂單明細)
		
		Public Sub New()
			MyBase.New
			Me._O2訂單明細 = New EntityRef(Of O2訂單明細)()
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
		Public Property O2序號() As Integer
			Get
				Return Me._O2序號
			End Get
			Set
				If ((Me._O2序號 = value)  _
							= false) Then
					If Me._O2訂單明細.HasLoadedOrAssignedValue Then
						Throw New ForeignKeyReferenceAlreadyHasValueException
					End If
					Me.SendPropertyChanging
					Me._O2序號 = value
					Me.SendPropertyChanged("O2序號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X12序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
		Public Property X12序號() As Integer
			Get
				Return Me._X12序號
			End Get
			Set
				If ((Me._X12序號 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._X12序號 = value
					Me.SendPropertyChanged("X12序號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Int NOT NULL")>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨單號", DbType:="Int")>  _
		Public Property 出貨單號() As System.Nullable(Of Integer)
			Get
				Return Me._出貨單號
			End Get
			Set
				If (Me._出貨單號.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._出貨單號 = value
					Me.SendPropertyChanged("出貨單號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="O2訂單明細_O3A送貨地址", Storage:="_O2訂單明細", ThisKey:="O2序號", OtherKey:="序號", IsForeignKey:=true, DeleteRule:="CASCADE", DeleteOnNull:=true)>  _
		Public Property v訂單明細() As O2訂單明細
			Get
				Return Me._O2訂單明細.Entity
			End Get
			Set
				Dim previousValue As O2訂單明細 = Me._O2訂單明細.Entity
				If ((Object.Equals(previousValue, value) = false)  _
							OrElse (Me._O2訂單明細.HasLoadedOrAssignedValue = false)) Then
					Me.SendPropertyChanging
					If (Not (previousValue) Is Nothing) Then
						Me._O2訂單明細.Entity = Nothing
						previousValue.db送貨地址.Remove(Me)
					End If
					Me._O2訂單明細.Entity = value
					If (Not (value) Is Nothing) Then
						value.db送貨地址.Add(Me)
						Me._O2序號 = value.序號
					Else
						Me._O2序號 = Nothing
					End If
					Me.SendPropertyChanged("v訂單明細")
				End If
			End Set
		End Property
		
		Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
			If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
						= true) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
			If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
						= true) Then
				RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
			End If
		End Sub
	End Class
	
End Namespace
