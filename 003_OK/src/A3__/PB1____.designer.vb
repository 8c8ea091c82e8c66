Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System
Namespace A3訂單
	<Table(name:="dbo.PB1加工群組")> _
	Partial Public Class PB1加工群組
		Implements INotifyPropertyChanging, INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
		Private _序號 As Integer
		
		Private _項目 As String
		
		Private _磅數限制 As String
		
		Private _規格限制 As String
		
		Private _計價方式 As Byte
		
		Private _備註 As String
		
		Private _順序 As System.Nullable(Of Integer)
		
		Private _db一般計價 As EntitySet(Of PB2一般計價)
		
		Public Sub New()
			MyBase.New
			Me._db一般計價 = New EntitySet(Of PB2一般計價)(AddressOf Me.attach_db一般計價, AddressOf Me.detach_db一般計價)
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
		Public Property 序號() As Integer
			Get
				Return Me._序號
			End Get
			Set
				If ((Me._序號 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._序號 = value
					Me.SendPropertyChanged("序號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目", DbType:="NVarChar(12)")>  _
		Public Property 項目() As String
			Get
				Return Me._項目
			End Get
			Set
				If (String.Equals(Me._項目, value) = false) Then
					Me.SendPropertyChanging
					Me._項目 = value
					Me.SendPropertyChanged("項目")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_磅數限制", DbType:="NVarChar(20)")>  _
		Public Property 磅數限制() As String
			Get
				Return Me._磅數限制
			End Get
			Set
				If (String.Equals(Me._磅數限制, value) = false) Then
					Me.SendPropertyChanging
					Me._磅數限制 = value
					Me.SendPropertyChanged("磅數限制")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_規格限制", DbType:="NVarChar(20)")>  _
		Public Property 規格限制() As String
			Get
				Return Me._規格限制
			End Get
			Set
				If (String.Equals(Me._規格限制, value) = false) Then
					Me.SendPropertyChanging
					Me._規格限制 = value
					Me.SendPropertyChanged("規格限制")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價方式", DbType:="TinyInt NOT NULL")>  _
		Public Property 計價方式() As Byte
			Get
				Return Me._計價方式
			End Get
			Set
				If ((Me._計價方式 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._計價方式 = value
					Me.SendPropertyChanged("計價方式")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(MAX)")>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int")>  _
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
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PB1加工群組_PB2一般計價", Storage:="_db一般計價", ThisKey:="序號", OtherKey:="PB1序號")>  _
		Public Property db一般計價() As EntitySet(Of PB2一般計價)
			Get
				Return Me._db一般計價
			End Get
			Set
				Me._db一般計價.Assign(value)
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
		
		Private Sub attach_db一般計價(ByVal entity As PB2一般計價)
			Me.SendPropertyChanging
			entity.v加工群組 = Me
		End Sub
		
		Private Sub detach_db一般計價(ByVal entity As PB2一般計價)
			Me.SendPropertyChanging
			entity.v加工群組 = Nothing
		End Sub
	End Class
End Namespace
