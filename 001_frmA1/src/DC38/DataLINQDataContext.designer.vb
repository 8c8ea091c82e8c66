Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Namespace DC38
	
	
	<Table(Name:="Tax.F12進折讓單")>  _
	Partial Public Class F12進折讓單
		Implements INotifyPropertyChanging, INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
		Private _序 As Integer
		
		Private _發票號碼 As String
		
		Private _折讓單號碼 As String
		
		Private _折讓單狀態 As String
		
		Private _折讓單類別 As String
		
		Private _折讓日期 As Date
		
		Private _折讓金額 As Integer
		
		Private _折讓稅額 As Integer
		
		Private _備註 As String
		
		Public Sub New()
			MyBase.New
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票號碼", DbType:="VarChar(20) NOT NULL", CanBeNull:=false)>  _
		Public Property 發票號碼() As String
			Get
				Return Me._發票號碼
			End Get
			Set
				If (String.Equals(Me._發票號碼, value) = false) Then
					Me.SendPropertyChanging
					Me._發票號碼 = value
					Me.SendPropertyChanged("發票號碼")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓單號碼", DbType:="VarChar(20) NOT NULL", CanBeNull:=false)>  _
		Public Property 折讓單號碼() As String
			Get
				Return Me._折讓單號碼
			End Get
			Set
				If (String.Equals(Me._折讓單號碼, value) = false) Then
					Me.SendPropertyChanging
					Me._折讓單號碼 = value
					Me.SendPropertyChanged("折讓單號碼")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓單狀態", DbType:="NVarChar(4) NOT NULL", CanBeNull:=false)>  _
		Public Property 折讓單狀態() As String
			Get
				Return Me._折讓單狀態
			End Get
			Set
				If (String.Equals(Me._折讓單狀態, value) = false) Then
					Me.SendPropertyChanging
					Me._折讓單狀態 = value
					Me.SendPropertyChanged("折讓單狀態")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓單類別", DbType:="NVarChar(4) NOT NULL", CanBeNull:=false)>  _
		Public Property 折讓單類別() As String
			Get
				Return Me._折讓單類別
			End Get
			Set
				If (String.Equals(Me._折讓單類別, value) = false) Then
					Me.SendPropertyChanging
					Me._折讓單類別 = value
					Me.SendPropertyChanged("折讓單類別")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓日期", DbType:="Date NOT NULL")>  _
		Public Property 折讓日期() As Date
			Get
				Return Me._折讓日期
			End Get
			Set
				If ((Me._折讓日期 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._折讓日期 = value
					Me.SendPropertyChanged("折讓日期")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓金額", DbType:="Int NOT NULL")>  _
		Public Property 折讓金額() As Integer
			Get
				Return Me._折讓金額
			End Get
			Set
				If ((Me._折讓金額 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._折讓金額 = value
					Me.SendPropertyChanged("折讓金額")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓稅額", DbType:="Int NOT NULL")>  _
		Public Property 折讓稅額() As Integer
			Get
				Return Me._折讓稅額
			End Get
			Set
				If ((Me._折讓稅額 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._折讓稅額 = value
					Me.SendPropertyChanged("折讓稅額")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(50)")>  _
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
		
		Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End Sub
	End Class
	
	<Table(Name:="Tax.F14銷折讓單")>  _
	Partial Public Class F14銷折讓單
		Implements INotifyPropertyChanging, INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
		Private _序 As Integer
		
		Private _發票號碼 As String
		
		Private _折讓單號碼 As String
		
		Private _折讓單狀態 As String
		
		Private _折讓單類別 As String
		
		Private _折讓日期 As Date
		
		Private _折讓金額 As Integer
		
		Private _折讓稅額 As Integer
		
		Private _備註 As String
		
		Public Sub New()
			MyBase.New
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票號碼", DbType:="VarChar(20) NOT NULL", CanBeNull:=false)>  _
		Public Property 發票號碼() As String
			Get
				Return Me._發票號碼
			End Get
			Set
				If (String.Equals(Me._發票號碼, value) = false) Then
					Me.SendPropertyChanging
					Me._發票號碼 = value
					Me.SendPropertyChanged("發票號碼")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓單號碼", DbType:="VarChar(20) NOT NULL", CanBeNull:=false)>  _
		Public Property 折讓單號碼() As String
			Get
				Return Me._折讓單號碼
			End Get
			Set
				If (String.Equals(Me._折讓單號碼, value) = false) Then
					Me.SendPropertyChanging
					Me._折讓單號碼 = value
					Me.SendPropertyChanged("折讓單號碼")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓單狀態", DbType:="NVarChar(4) NOT NULL", CanBeNull:=false)>  _
		Public Property 折讓單狀態() As String
			Get
				Return Me._折讓單狀態
			End Get
			Set
				If (String.Equals(Me._折讓單狀態, value) = false) Then
					Me.SendPropertyChanging
					Me._折讓單狀態 = value
					Me.SendPropertyChanged("折讓單狀態")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓單類別", DbType:="NVarChar(4) NOT NULL", CanBeNull:=false)>  _
		Public Property 折讓單類別() As String
			Get
				Return Me._折讓單類別
			End Get
			Set
				If (String.Equals(Me._折讓單類別, value) = false) Then
					Me.SendPropertyChanging
					Me._折讓單類別 = value
					Me.SendPropertyChanged("折讓單類別")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓日期", DbType:="Date NOT NULL")>  _
		Public Property 折讓日期() As Date
			Get
				Return Me._折讓日期
			End Get
			Set
				If ((Me._折讓日期 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._折讓日期 = value
					Me.SendPropertyChanged("折讓日期")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓金額", DbType:="Int NOT NULL")>  _
		Public Property 折讓金額() As Integer
			Get
				Return Me._折讓金額
			End Get
			Set
				If ((Me._折讓金額 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._折讓金額 = value
					Me.SendPropertyChanged("折讓金額")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓稅額", DbType:="Int NOT NULL")>  _
		Public Property 折讓稅額() As Integer
			Get
				Return Me._折讓稅額
			End Get
			Set
				If ((Me._折讓稅額 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._折讓稅額 = value
					Me.SendPropertyChanged("折讓稅額")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(50)")>  _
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
		
		Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End Sub
	End Class
	
	<Table(Name:="Tax.F31發票期別")>  _
	Partial Public Class F31發票期別
		Implements INotifyPropertyChanging, INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
		Private _序 As Integer
		
		Private _格式代號 As Integer
		
		Private _年度 As String
		
		Private _期別 As String
		
		Private _字軌 As String
		
		Private _起號 As Integer
		
		Private _份數 As Integer
		
		Private _稅率 As Decimal
		
		Private _dbF13銷項發票 As EntitySet(Of F13銷項發票)
		
		Public Sub New()
			MyBase.New
			Me._dbF13銷項發票 = New EntitySet(Of F13銷項發票)(AddressOf Me.attach_dbF13銷項發票, AddressOf Me.detach_dbF13銷項發票)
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_格式代號", DbType:="Int NOT NULL")>  _
		Public Property 格式代號() As Integer
			Get
				Return Me._格式代號
			End Get
			Set
				If ((Me._格式代號 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._格式代號 = value
					Me.SendPropertyChanged("格式代號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年度", DbType:="NVarChar(4) NOT NULL", CanBeNull:=false)>  _
		Public Property 年度() As String
			Get
				Return Me._年度
			End Get
			Set
				If (String.Equals(Me._年度, value) = false) Then
					Me.SendPropertyChanging
					Me._年度 = value
					Me.SendPropertyChanged("年度")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_期別", DbType:="NVarChar(10) NOT NULL", CanBeNull:=false)>  _
		Public Property 期別() As String
			Get
				Return Me._期別
			End Get
			Set
				If (String.Equals(Me._期別, value) = false) Then
					Me.SendPropertyChanging
					Me._期別 = value
					Me.SendPropertyChanged("期別")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_字軌", DbType:="VarChar(6) NOT NULL", CanBeNull:=false)>  _
		Public Property 字軌() As String
			Get
				Return Me._字軌
			End Get
			Set
				If (String.Equals(Me._字軌, value) = false) Then
					Me.SendPropertyChanging
					Me._字軌 = value
					Me.SendPropertyChanged("字軌")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_起號", DbType:="Int NOT NULL")>  _
		Public Property 起號() As Integer
			Get
				Return Me._起號
			End Get
			Set
				If ((Me._起號 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._起號 = value
					Me.SendPropertyChanged("起號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_份數", DbType:="Int NOT NULL")>  _
		Public Property 份數() As Integer
			Get
				Return Me._份數
			End Get
			Set
				If ((Me._份數 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._份數 = value
					Me.SendPropertyChanged("份數")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅率", DbType:="Decimal(5,2) NOT NULL")>  _
		Public Property 稅率() As Decimal
			Get
				Return Me._稅率
			End Get
			Set
				If ((Me._稅率 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._稅率 = value
					Me.SendPropertyChanged("稅率")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="F31發票期別_F13銷項發票", Storage:="_dbF13銷項發票", ThisKey:="序", OtherKey:="F31序號")>  _
		Public Property dbF13銷項發票() As EntitySet(Of F13銷項發票)
			Get
				Return Me._dbF13銷項發票
			End Get
			Set
				Me._dbF13銷項發票.Assign(value)
			End Set
		End Property
		
		Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End Sub
		
		Private Sub attach_dbF13銷項發票(ByVal entity As F13銷項發票)
			Me.SendPropertyChanging
			entity.vF31發票期別 = Me
		End Sub
		
		Private Sub detach_dbF13銷項發票(ByVal entity As F13銷項發票)
			Me.SendPropertyChanging
			entity.vF31發票期別 = Nothing
		End Sub
	End Class
	
	<Table(Name:="Tax.F13銷項發票")>  _
	Partial Public Class F13銷項發票
		Implements INotifyPropertyChanging, INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
		Private _序 As Integer
		
		Private _F31序號 As Integer
		
		Private _發票號碼 As String
		
		Private _發票狀態 As String
		
		Private _發票日期 As Date
		
		Private _檢查碼 As Integer
		
		Private _買方統編 As String
		
		Private _銷售額 As Integer
		
		Private _營業稅 As Integer
		
		Private _總計 As Integer
		
		Private _課稅別 As String
		
		Private _免稅銷售額 As Integer
		
		Private _備註 As String
		
		Private _客戶代號 As String
		
		Private _發票抬頭 As String
		
		Private _vF31發票期別 As EntityRef(Of F31發票期別)
		
		Public Sub New()
			MyBase.New
			Me._vF31發票期別 = New EntityRef(Of F31發票期別)()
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_F31序號", DbType:="Int NOT NULL")>  _
		Public Property F31序號() As Integer
			Get
				Return Me._F31序號
			End Get
			Set
				If ((Me._F31序號 = value)  _
							= false) Then
					If Me._vF31發票期別.HasLoadedOrAssignedValue Then
						Throw New ForeignKeyReferenceAlreadyHasValueException
					End If
					Me.SendPropertyChanging
					Me._F31序號 = value
					Me.SendPropertyChanged("F31序號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票號碼", DbType:="VarChar(20) NOT NULL", CanBeNull:=false)>  _
		Public Property 發票號碼() As String
			Get
				Return Me._發票號碼
			End Get
			Set
				If (String.Equals(Me._發票號碼, value) = false) Then
					Me.SendPropertyChanging
					Me._發票號碼 = value
					Me.SendPropertyChanged("發票號碼")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票狀態", DbType:="NVarChar(4) NOT NULL", CanBeNull:=false)>  _
		Public Property 發票狀態() As String
			Get
				Return Me._發票狀態
			End Get
			Set
				If (String.Equals(Me._發票狀態, value) = false) Then
					Me.SendPropertyChanging
					Me._發票狀態 = value
					Me.SendPropertyChanged("發票狀態")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票日期", DbType:="Date NOT NULL")>  _
		Public Property 發票日期() As Date
			Get
				Return Me._發票日期
			End Get
			Set
				If ((Me._發票日期 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._發票日期 = value
					Me.SendPropertyChanged("發票日期")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_檢查碼", DbType:="Int NOT NULL")>  _
		Public Property 檢查碼() As Integer
			Get
				Return Me._檢查碼
			End Get
			Set
				If ((Me._檢查碼 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._檢查碼 = value
					Me.SendPropertyChanged("檢查碼")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_買方統編", DbType:="VarChar(20) NOT NULL", CanBeNull:=false)>  _
		Public Property 買方統編() As String
			Get
				Return Me._買方統編
			End Get
			Set
				If (String.Equals(Me._買方統編, value) = false) Then
					Me.SendPropertyChanging
					Me._買方統編 = value
					Me.SendPropertyChanged("買方統編")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_銷售額", DbType:="Int NOT NULL")>  _
		Public Property 銷售額() As Integer
			Get
				Return Me._銷售額
			End Get
			Set
				If ((Me._銷售額 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._銷售額 = value
					Me.SendPropertyChanged("銷售額")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅", DbType:="Int NOT NULL")>  _
		Public Property 營業稅() As Integer
			Get
				Return Me._營業稅
			End Get
			Set
				If ((Me._營業稅 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._營業稅 = value
					Me.SendPropertyChanged("營業稅")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總計", DbType:="Int NOT NULL")>  _
		Public Property 總計() As Integer
			Get
				Return Me._總計
			End Get
			Set
				If ((Me._總計 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._總計 = value
					Me.SendPropertyChanged("總計")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_課稅別", DbType:="NVarChar(10) NOT NULL", CanBeNull:=false)>  _
		Public Property 課稅別() As String
			Get
				Return Me._課稅別
			End Get
			Set
				If (String.Equals(Me._課稅別, value) = false) Then
					Me.SendPropertyChanging
					Me._課稅別 = value
					Me.SendPropertyChanged("課稅別")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_免稅銷售額", DbType:="Int NOT NULL")>  _
		Public Property 免稅銷售額() As Integer
			Get
				Return Me._免稅銷售額
			End Get
			Set
				If ((Me._免稅銷售額 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._免稅銷售額 = value
					Me.SendPropertyChanged("免稅銷售額")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(50)")>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票抬頭", DbType:="NVarChar(40)")>  _
		Public Property 發票抬頭() As String
			Get
				Return Me._發票抬頭
			End Get
			Set
				If (String.Equals(Me._發票抬頭, value) = false) Then
					Me.SendPropertyChanging
					Me._發票抬頭 = value
					Me.SendPropertyChanged("發票抬頭")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="F31發票期別_F13銷項發票", Storage:="_vF31發票期別", ThisKey:="F31序號", OtherKey:="序", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")>  _
		Public Property vF31發票期別() As F31發票期別
			Get
				Return Me._vF31發票期別.Entity
			End Get
			Set
				Dim previousValue As F31發票期別 = Me._vF31發票期別.Entity
				If ((Object.Equals(previousValue, value) = false)  _
							OrElse (Me._vF31發票期別.HasLoadedOrAssignedValue = false)) Then
					Me.SendPropertyChanging
					If (Not (previousValue) Is Nothing) Then
						Me._vF31發票期別.Entity = Nothing
						previousValue.dbF13銷項發票.Remove(Me)
					End If
					Me._vF31發票期別.Entity = value
					If (Not (value) Is Nothing) Then
						value.dbF13銷項發票.Add(Me)
						Me._F31序號 = value.序
					Else
						Me._F31序號 = 0
					End If
					Me.SendPropertyChanged("vF31發票期別")
				End If
			End Set
		End Property
		
		Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End Sub
	End Class
End Namespace
