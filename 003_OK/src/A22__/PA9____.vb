' Maps one row of dbo.PA9轉發製程 to an object that LINQ to SQL loads, tracks and writes back. Each
' column setter skips an unchanged value; otherwise it raises PropertyChanging, stores the value
' and raises PropertyChanged. Two EntityRef fields hold the parent rows reached through 製程序號 and
' PP序號. While one of them is loaded or assigned, its key column can change only through the
' association property. The v轉發係數 setter also keeps the parent's db轉發製程 collection and _PP序號 in
' step.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace A22價目
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.PA9轉發製程")>
Public Class PA9轉發製程
	Implements System.ComponentModel.INotifyPropertyChanged
	Implements System.ComponentModel.INotifyPropertyChanging

	Private _序 As Integer
	Private _PP序號 As Integer
	Private _製程序號 As Integer
	Private _廠商代號 As String
	Private _計算數量 As Boolean
	Private _基本價 As Integer
	Private _扣庫存料 As Boolean
	Private _牌價序號 As Integer

	Private _v製程科目 As EntityRef(Of B0A製程科目)
	Private _v轉發係數 As EntityRef(Of PA8轉發係數)

	''' <summary>
	''' Both references start empty, so HasLoadedOrAssignedValue stays false until the context loads
	''' a parent or a setter assigns one.
	''' </summary>
	Public Sub New()
		Me._v製程科目 = New EntityRef(Of B0A製程科目)()
		Me._v轉發係數 = New EntityRef(Of PA8轉發係數)()
	End Sub

	''' <summary>
	''' The database generates 序, and AutoSync.OnInsert copies it back into _序 after an insert, so a
	''' new object holds 0 until SubmitChanges.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>
	Public Property 序() As Integer
		Get
			Return Me._序
		End Get
		Set(ByVal value As Integer)
			If ((Me._序 = value) = false) Then
				Me.SendPropertyChanging
				Me._序 = value
				Me.SendPropertyChanged("序")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PP序號", DbType:="Int NOT NULL")>
	Public Property PP序號() As Integer
		Get
			Return Me._PP序號
		End Get
		Set(ByVal value As Integer)
			If ((Me._PP序號 = value) = false) Then
				' With the parent loaded or assigned, a raw key change would disagree with that
				' parent, so it throws. Assign v轉發係數 instead, which sets _PP序號 itself.
				If Me._v轉發係數.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._PP序號 = value
				Me.SendPropertyChanged("PP序號")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程序號", DbType:="Int NOT NULL")>
	Public Property 製程序號() As Integer
		Get
			Return Me._製程序號
		End Get
		Set(ByVal value As Integer)
			If ((Me._製程序號 = value) = false) Then
				' Same guard, checked against the v製程科目 reference.
				If Me._v製程科目.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._製程序號 = value
				Me.SendPropertyChanged("製程序號")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>
	Public Property 廠商代號() As String
		Get
			Return Me._廠商代號
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._廠商代號, value) = false) Then
				Me.SendPropertyChanging
				Me._廠商代號 = value
				Me.SendPropertyChanged("廠商代號")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計算數量", DbType:="Bit NOT NULL")>
	Public Property 計算數量() As Boolean
		Get
			Return Me._計算數量
		End Get
		Set(ByVal value As Boolean)
			If ((Me._計算數量 = value) = false) Then
				Me.SendPropertyChanging
				Me._計算數量 = value
				Me.SendPropertyChanged("計算數量")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價", DbType:="Int NOT NULL")>
	Public Property 基本價() As Integer
		Get
			Return Me._基本價
		End Get
		Set(ByVal value As Integer)
			If ((Me._基本價 = value) = false) Then
				Me.SendPropertyChanging
				Me._基本價 = value
				Me.SendPropertyChanged("基本價")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_扣庫存料", DbType:="Bit NOT NULL")>
	Public Property 扣庫存料() As Boolean
		Get
			Return Me._扣庫存料
		End Get
		Set(ByVal value As Boolean)
			If ((Me._扣庫存料 = value) = false) Then
				Me.SendPropertyChanging
				Me._扣庫存料 = value
				Me.SendPropertyChanged("扣庫存料")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_牌價序號", DbType:="Int NOT NULL")>
	Public Property 牌價序號() As Integer
		Get
			Return Me._牌價序號
		End Get
		Set(ByVal value As Integer)
			If ((Me._牌價序號 = value) = false) Then
				Me.SendPropertyChanging
				Me._牌價序號 = value
				Me.SendPropertyChanged("牌價序號")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B0A製程科目_PA9轉發製程", Storage:="_v製程科目", ThisKey:="製程序號", OtherKey:="製程序號", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")>
	Public Property v製程科目() As B0A製程科目
		Get
			Return Me._v製程科目.Entity
		End Get
		Set(ByVal value As B0A製程科目)
			' Only the reference is swapped here. 製程序號 is not copied from the new parent, and no
			' collection on it is updated.
			If (Object.Equals(Me._v製程科目.Entity, value) = false) Then
				Me.SendPropertyChanging
				Me._v製程科目.Entity = value
				Me.SendPropertyChanged("v製程科目")
			End If
		End Set
	End Property

	''' <summary>
	''' DeleteOnNull means that setting v轉發係數 to Nothing on a tracked row marks the row for deletion
	''' at SubmitChanges.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PA8轉發係數_PA9轉發製程", Storage:="_v轉發係數", ThisKey:="PP序號", OtherKey:="PP序號", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")>
	Public Property v轉發係數() As PA8轉發係數
		Get
			Return Me._v轉發係數.Entity
		End Get
		Set(ByVal value As PA8轉發係數)
			Dim previousValue As PA8轉發係數 = Me._v轉發係數.Entity
			' The OrElse runs the body even for an equal value when the reference was never loaded
			' or assigned, so assigning Nothing first still records the reference as assigned.
			If ((Object.Equals(previousValue, value) = false) OrElse (Me._v轉發係數.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				' The reference is cleared before Remove. If the parent's collection calls back
				' into this setter, that call then finds Nothing already stored and does nothing.
				If (Not (previousValue) Is Nothing) Then
					Me._v轉發係數.Entity = Nothing
					previousValue.db轉發製程.Remove(Me)
				End If
				Me._v轉發係數.Entity = value
				If (Not (value) Is Nothing) Then
					value.db轉發製程.Add(Me)
					' Written to the field rather than through the PP序號 setter, whose guard would
					' now throw. For example, a parent with PP序號 42 leaves _PP序號 at 42.
					Me._PP序號 = value.PP序號
				Else
					' With no parent, the key falls back to Integer's default, 0.
					Me._PP序號 = CType(Nothing, Integer)
				End If
				Me.SendPropertyChanged("v轉發係數")
			End If
		End Set
	End Property

	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	''' <summary>
	''' One shared instance with an empty name serves every PropertyChanging, so handlers cannot
	''' tell which property is about to change.
	''' </summary>
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

	''' <summary>
	''' Raised before the field is overwritten so that a tracking DataContext can keep the original
	''' values.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub

	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
End Namespace
