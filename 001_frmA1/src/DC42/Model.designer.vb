Option Strict On
Option Explicit On

Imports System.ComponentModel

Namespace DC42
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Paper.A4紙張異動")>  _
	Partial Public Class A4紙張異動
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
		Private _異動序號 As Integer
		
		Private _紙別序號 As Integer
		
		Private _位置序號 As Integer
		
		Private _客戶代號 As String
		
		Private _日期 As Date
		
		Private _張數 As Integer
		
		Private _異動狀態 As Byte
		
		Private _關聯序號 As Integer
		
		Private _備註 As String
		
		Private _A1庫存位置 As System.Data.Linq.EntityRef(Of A1庫存位置)
		
		Private _A2正式規格 As System.Data.Linq.EntityRef(Of A2正式規格)
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
			Me._A1庫存位置 = CType(Nothing,System.Data.Linq.EntityRef(Of A1庫存位置))
			Me._A2正式規格 = CType(Nothing,System.Data.Linq.EntityRef(Of A2正式規格))
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_異動序號", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
		Public Property 異動序號() As Integer
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._異動序號
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If ((Me._異動序號 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._異動序號 = value
					Me.SendPropertyChanged("異動序號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別序號", DbType:="Int NOT NULL")>  _
		Public Property 紙別序號() As Integer
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._紙別序號
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If ((Me._紙別序號 = value)  _
							= false) Then
					If Me._A2正式規格.HasLoadedOrAssignedValue Then
						Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
					End If
					Me.SendPropertyChanging
					Me._紙別序號 = value
					Me.SendPropertyChanged("紙別序號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_位置序號", DbType:="Int NOT NULL")>  _
		Public Property 位置序號() As Integer
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._位置序號
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If ((Me._位置序號 = value)  _
							= false) Then
					If Me._A1庫存位置.HasLoadedOrAssignedValue Then
						Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
					End If
					Me.SendPropertyChanging
					Me._位置序號 = value
					Me.SendPropertyChanged("位置序號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 客戶代號() As String
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._客戶代號
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (String.Equals(Me._客戶代號, value) = false) Then
					Me.SendPropertyChanging
					Me._客戶代號 = value
					Me.SendPropertyChanged("客戶代號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_日期", DbType:="Date NOT NULL")>  _
		Public Property 日期() As Date
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._日期
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If ((Me._日期 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._日期 = value
					Me.SendPropertyChanged("日期")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_張數", DbType:="Int NOT NULL")>  _
		Public Property 張數() As Integer
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._張數
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If ((Me._張數 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._張數 = value
					Me.SendPropertyChanged("張數")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_異動狀態", DbType:="TinyInt NOT NULL")>  _
		Public Property 異動狀態() As Byte
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._異動狀態
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If ((Me._異動狀態 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._異動狀態 = value
					Me.SendPropertyChanged("異動狀態")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_關聯序號", DbType:="Int NOT NULL")>  _
		Public Property 關聯序號() As Integer
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._關聯序號
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If ((Me._關聯序號 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._關聯序號 = value
					Me.SendPropertyChanged("關聯序號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)>  _
		Public Property 備註() As String
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._備註
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (String.Equals(Me._備註, value) = false) Then
					Me.SendPropertyChanging
					Me._備註 = value
					Me.SendPropertyChanged("備註")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="A1庫存位置_A4紙張異動", Storage:="_A1庫存位置", ThisKey:="位置序號", OtherKey:="位置序號", IsForeignKey:=true, DeleteRule:="CASCADE", DeleteOnNull:=true)>  _
		Public Property A1庫存位置() As A1庫存位置
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._A1庫存位置.Entity
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				Dim previousValue As A1庫存位置 = Me._A1庫存位置.Entity
				If ((Object.Equals(previousValue, value) = false)  _
							OrElse (Me._A1庫存位置.HasLoadedOrAssignedValue = false)) Then
					Me.SendPropertyChanging
					If (Not (previousValue) Is Nothing) Then
						Me._A1庫存位置.Entity = Nothing
						previousValue.A4紙張異動.Remove(Me)
					End If
					Me._A1庫存位置.Entity = value
					If (Not (value) Is Nothing) Then
						value.A4紙張異動.Add(Me)
						Me._位置序號 = value.位置序號
					Else
						Me._位置序號 = CType(Nothing,Integer)
					End If
					Me.SendPropertyChanged("A1庫存位置")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="A2正式規格_A4紙張異動", Storage:="_A2正式規格", ThisKey:="紙別序號", OtherKey:="紙別序號", IsForeignKey:=true, DeleteRule:="CASCADE", DeleteOnNull:=true)>  _
		Public Property A2正式規格() As A2正式規格
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._A2正式規格.Entity
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				Dim previousValue As A2正式規格 = Me._A2正式規格.Entity
				If ((Object.Equals(previousValue, value) = false)  _
							OrElse (Me._A2正式規格.HasLoadedOrAssignedValue = false)) Then
					Me.SendPropertyChanging
					If (Not (previousValue) Is Nothing) Then
						Me._A2正式規格.Entity = Nothing
						previousValue.A4紙張異動.Remove(Me)
					End If
					Me._A2正式規格.Entity = value
					If (Not (value) Is Nothing) Then
						value.A4紙張異動.Add(Me)
						Me._紙別序號 = value.紙別序號
					Else
						Me._紙別序號 = CType(Nothing,Integer)
					End If
					Me.SendPropertyChanged("A2正式規格")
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
	
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Paper.LA2正式規格")>  _
	Partial Public Class LA2正式規格
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
		Private _紙別序號 As Integer
		
		Private _磅數 As String
		
		Private _紙別 As String
		
		Private _尺寸 As String
		
		Private _來紙規格 As String
		
		Private _單位 As Byte
		
		Private _停用 As Boolean
		
		Private _順序 As System.Nullable(Of Integer)
		
		Private _庫存張數 As Integer
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
		Public Property 紙別序號() As Integer
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._紙別序號
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If ((Me._紙別序號 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._紙別序號 = value
					Me.SendPropertyChanged("紙別序號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_磅數", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 磅數() As String
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._磅數
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (String.Equals(Me._磅數, value) = false) Then
					Me.SendPropertyChanging
					Me._磅數 = value
					Me.SendPropertyChanged("磅數")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別", DbType:="NVarChar(14) NOT NULL", CanBeNull:=false)>  _
		Public Property 紙別() As String
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._紙別
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (String.Equals(Me._紙別, value) = false) Then
					Me.SendPropertyChanging
					Me._紙別 = value
					Me.SendPropertyChanged("紙別")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_尺寸", DbType:="NVarChar(18) NOT NULL", CanBeNull:=false)>  _
		Public Property 尺寸() As String
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._尺寸
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (String.Equals(Me._尺寸, value) = false) Then
					Me.SendPropertyChanging
					Me._尺寸 = value
					Me.SendPropertyChanged("尺寸")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來紙規格", DbType:="NVarChar(14) NOT NULL", CanBeNull:=false)>  _
		Public Property 來紙規格() As String
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._來紙規格
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (String.Equals(Me._來紙規格, value) = false) Then
					Me.SendPropertyChanging
					Me._來紙規格 = value
					Me.SendPropertyChanged("來紙規格")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="TinyInt NOT NULL")>  _
		Public Property 單位() As Byte
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._單位
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If ((Me._單位 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._單位 = value
					Me.SendPropertyChanged("單位")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_停用", DbType:="Bit NOT NULL")>  _
		Public Property 停用() As Boolean
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._停用
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If ((Me._停用 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._停用 = value
					Me.SendPropertyChanged("停用")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int")>  _
		Public Property 順序() As System.Nullable(Of Integer)
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._順序
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (Me._順序.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._順序 = value
					Me.SendPropertyChanged("順序")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_庫存張數", DbType:="Int NOT NULL")>  _
		Public Property 庫存張數() As Integer
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._庫存張數
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If ((Me._庫存張數 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._庫存張數 = value
					Me.SendPropertyChanged("庫存張數")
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
	
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Paper.LA42紙張異動明細")>  _
	Partial Public Class LA42紙張異動明細
		
		Private _異動序號 As Integer
		
		Private _紙別序號 As Integer
		
		Private _位置序號 As Integer
		
		Private _客戶代號 As String
		
		Private _日期 As Date
		
		Private _異動狀態 As Byte
		
		Private _備註 As String
		
		Private _客戶簡稱 As String
		
		Private _磅數 As String
		
		Private _紙別 As String
		
		Private _尺寸 As String
		
		Private _單位 As System.Nullable(Of Byte)
		
		Private _關聯序號 As Integer
		
		Private _位置名稱 As String
		
		Private _張數 As Integer
		
		Private _數量單位 As String
		
		Private _數量令張 As String
		
		Private _結餘張數 As System.Nullable(Of Integer)
		
		Private _結餘單位 As String
		
		Private _結餘令張 As String
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_異動序號", DbType:="Int NOT NULL")>  _
		Public Property 異動序號() As Integer
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._異動序號
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If ((Me._異動序號 = value)  _
							= false) Then
					Me._異動序號 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別序號", DbType:="Int NOT NULL")>  _
		Public Property 紙別序號() As Integer
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._紙別序號
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If ((Me._紙別序號 = value)  _
							= false) Then
					Me._紙別序號 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_位置序號", DbType:="Int NOT NULL")>  _
		Public Property 位置序號() As Integer
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._位置序號
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If ((Me._位置序號 = value)  _
							= false) Then
					Me._位置序號 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 客戶代號() As String
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._客戶代號
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (String.Equals(Me._客戶代號, value) = false) Then
					Me._客戶代號 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_日期", DbType:="Date NOT NULL")>  _
		Public Property 日期() As Date
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._日期
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If ((Me._日期 = value)  _
							= false) Then
					Me._日期 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_異動狀態", DbType:="TinyInt NOT NULL")>  _
		Public Property 異動狀態() As Byte
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._異動狀態
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If ((Me._異動狀態 = value)  _
							= false) Then
					Me._異動狀態 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)>  _
		Public Property 備註() As String
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._備註
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (String.Equals(Me._備註, value) = false) Then
					Me._備註 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12)")>  _
		Public Property 客戶簡稱() As String
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._客戶簡稱
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (String.Equals(Me._客戶簡稱, value) = false) Then
					Me._客戶簡稱 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_磅數", DbType:="NVarChar(8)")>  _
		Public Property 磅數() As String
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._磅數
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (String.Equals(Me._磅數, value) = false) Then
					Me._磅數 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別", DbType:="NVarChar(14)")>  _
		Public Property 紙別() As String
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._紙別
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (String.Equals(Me._紙別, value) = false) Then
					Me._紙別 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_尺寸", DbType:="NVarChar(18)")>  _
		Public Property 尺寸() As String
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._尺寸
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (String.Equals(Me._尺寸, value) = false) Then
					Me._尺寸 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="TinyInt")>  _
		Public Property 單位() As System.Nullable(Of Byte)
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._單位
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (Me._單位.Equals(value) = false) Then
					Me._單位 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_關聯序號", DbType:="Int NOT NULL")>  _
		Public Property 關聯序號() As Integer
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._關聯序號
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If ((Me._關聯序號 = value)  _
							= false) Then
					Me._關聯序號 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_位置名稱", DbType:="NVarChar(10)")>  _
		Public Property 位置名稱() As String
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._位置名稱
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (String.Equals(Me._位置名稱, value) = false) Then
					Me._位置名稱 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_張數", DbType:="Int NOT NULL")>  _
		Public Property 張數() As Integer
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._張數
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If ((Me._張數 = value)  _
							= false) Then
					Me._張數 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量單位", DbType:="NVarChar(20)")>  _
		Public Property 數量單位() As String
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._數量單位
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (String.Equals(Me._數量單位, value) = false) Then
					Me._數量單位 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量令張", DbType:="NVarChar(30)")>  _
		Public Property 數量令張() As String
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._數量令張
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (String.Equals(Me._數量令張, value) = false) Then
					Me._數量令張 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結餘張數", DbType:="Int")>  _
		Public Property 結餘張數() As System.Nullable(Of Integer)
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._結餘張數
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (Me._結餘張數.Equals(value) = false) Then
					Me._結餘張數 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結餘單位", DbType:="NVarChar(20)")>  _
		Public Property 結餘單位() As String
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._結餘單位
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (String.Equals(Me._結餘單位, value) = false) Then
					Me._結餘單位 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結餘令張", DbType:="NVarChar(30)")>  _
		Public Property 結餘令張() As String
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._結餘令張
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (String.Equals(Me._結餘令張, value) = false) Then
					Me._結餘令張 = value
				End If
			End Set
		End Property
	End Class
	
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Paper.LA44紙張庫存統計")>  _
	Partial Public Class LA44紙張庫存統計
		
		Private _紙別序號 As Integer
		
		Private _位置序號 As Integer
		
		Private _庫存張數 As System.Nullable(Of Integer)
		
		Private _最近日期 As System.Nullable(Of Date)
		
		Private _最近序號 As System.Nullable(Of Integer)
		
		Private _位置名稱 As String
		
		Private _磅數 As String
		
		Private _紙別 As String
		
		Private _尺寸 As String
		
		Private _備註 As String
		
		Private _庫存單位 As String
		
		Private _庫存令張 As String
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別序號", DbType:="Int NOT NULL")>  _
		Public Property 紙別序號() As Integer
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._紙別序號
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If ((Me._紙別序號 = value)  _
							= false) Then
					Me._紙別序號 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_位置序號", DbType:="Int NOT NULL")>  _
		Public Property 位置序號() As Integer
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._位置序號
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If ((Me._位置序號 = value)  _
							= false) Then
					Me._位置序號 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_庫存張數", DbType:="Int")>  _
		Public Property 庫存張數() As System.Nullable(Of Integer)
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._庫存張數
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (Me._庫存張數.Equals(value) = false) Then
					Me._庫存張數 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_最近日期", DbType:="Date")>  _
		Public Property 最近日期() As System.Nullable(Of Date)
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._最近日期
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (Me._最近日期.Equals(value) = false) Then
					Me._最近日期 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_最近序號", DbType:="Int")>  _
		Public Property 最近序號() As System.Nullable(Of Integer)
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._最近序號
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (Me._最近序號.Equals(value) = false) Then
					Me._最近序號 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_位置名稱", DbType:="NVarChar(10) NOT NULL", CanBeNull:=false)>  _
		Public Property 位置名稱() As String
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._位置名稱
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (String.Equals(Me._位置名稱, value) = false) Then
					Me._位置名稱 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_磅數", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 磅數() As String
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._磅數
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (String.Equals(Me._磅數, value) = false) Then
					Me._磅數 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別", DbType:="NVarChar(14) NOT NULL", CanBeNull:=false)>  _
		Public Property 紙別() As String
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._紙別
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (String.Equals(Me._紙別, value) = false) Then
					Me._紙別 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_尺寸", DbType:="NVarChar(18) NOT NULL", CanBeNull:=false)>  _
		Public Property 尺寸() As String
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._尺寸
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (String.Equals(Me._尺寸, value) = false) Then
					Me._尺寸 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)>  _
		Public Property 備註() As String
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._備註
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (String.Equals(Me._備註, value) = false) Then
					Me._備註 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_庫存單位", DbType:="NVarChar(20)")>  _
		Public Property 庫存單位() As String
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._庫存單位
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (String.Equals(Me._庫存單位, value) = false) Then
					Me._庫存單位 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_庫存令張", DbType:="NVarChar(30)")>  _
		Public Property 庫存令張() As String
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._庫存令張
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (String.Equals(Me._庫存令張, value) = false) Then
					Me._庫存令張 = value
				End If
			End Set
		End Property
	End Class
	
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Paper.LA45紙張庫存總量")>  _
	Partial Public Class LA45紙張庫存總量
		
		Private _紙別序號 As Integer
		
		Private _磅數 As String
		
		Private _紙別 As String
		
		Private _尺寸 As String
		
		Private _庫存張數 As System.Nullable(Of Integer)
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別序號", DbType:="Int NOT NULL")>  _
		Public Property 紙別序號() As Integer
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._紙別序號
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If ((Me._紙別序號 = value)  _
							= false) Then
					Me._紙別序號 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_磅數", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 磅數() As String
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._磅數
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (String.Equals(Me._磅數, value) = false) Then
					Me._磅數 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別", DbType:="NVarChar(14) NOT NULL", CanBeNull:=false)>  _
		Public Property 紙別() As String
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._紙別
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (String.Equals(Me._紙別, value) = false) Then
					Me._紙別 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_尺寸", DbType:="NVarChar(18) NOT NULL", CanBeNull:=false)>  _
		Public Property 尺寸() As String
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._尺寸
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (String.Equals(Me._尺寸, value) = false) Then
					Me._尺寸 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_庫存張數", DbType:="Int")>  _
		Public Property 庫存張數() As System.Nullable(Of Integer)
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Get
				Return Me._庫存張數
			End Get
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
			Set
				If (Me._庫存張數.Equals(value) = false) Then
					Me._庫存張數 = value
				End If
			End Set
		End Property
	End Class
End Namespace
