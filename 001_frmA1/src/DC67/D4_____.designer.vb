Namespace DC67
	
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.D45現場電腦")>  _
	Public Class D45現場電腦
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
		
		Private _序 As Integer
		
		Private _電腦名稱 As String
		
		Private _製程名稱 As String
		
		Private _廠商代號 As String
		
		Public Sub New()
			MyBase.New
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電腦名稱", DbType:="NVarChar(20) NOT NULL", CanBeNull:=false)>  _
		Public Property 電腦名稱() As String
			Get
				Return Me._電腦名稱
			End Get
			Set
				If (String.Equals(Me._電腦名稱, value) = false) Then
					Me.SendPropertyChanging
					Me._電腦名稱 = value
					Me.SendPropertyChanged("電腦名稱")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 製程名稱() As String
			Get
				Return Me._製程名稱
			End Get
			Set
				If (String.Equals(Me._製程名稱, value) = false) Then
					Me.SendPropertyChanging
					Me._製程名稱 = value
					Me.SendPropertyChanged("製程名稱")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 廠商代號() As String
			Get
				Return Me._廠商代號
			End Get
			Set
				If (String.Equals(Me._廠商代號, value) = false) Then
					Me.SendPropertyChanging
					Me._廠商代號 = value
					Me.SendPropertyChanged("廠商代號")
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
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
			If (Not (Me.PropertyChangedEvent) Is Nothing) Then
				RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
			End If
		End Sub
	End Class
	
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.D45現場電腦V")>  _
	Public Class D45現場電腦V
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
		
		Private _D45序號 As Integer
		
		Private _電腦名稱 As String
		
		Private _製程名稱 As String
		
		Private _廠商代號 As String
		
		Private _廠商簡稱 As String
		
		Public Sub New()
			MyBase.New
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D45序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
		Public Property D45序號() As Integer
			Get
				Return Me._D45序號
			End Get
			Set
				If ((Me._D45序號 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._D45序號 = value
					Me.SendPropertyChanged("D45序號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電腦名稱", DbType:="NVarChar(20) NOT NULL", CanBeNull:=false)>  _
		Public Property 電腦名稱() As String
			Get
				Return Me._電腦名稱
			End Get
			Set
				If (String.Equals(Me._電腦名稱, value) = false) Then
					Me.SendPropertyChanging
					Me._電腦名稱 = value
					Me.SendPropertyChanged("電腦名稱")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 製程名稱() As String
			Get
				Return Me._製程名稱
			End Get
			Set
				If (String.Equals(Me._製程名稱, value) = false) Then
					Me.SendPropertyChanging
					Me._製程名稱 = value
					Me.SendPropertyChanged("製程名稱")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 廠商代號() As String
			Get
				Return Me._廠商代號
			End Get
			Set
				If (String.Equals(Me._廠商代號, value) = false) Then
					Me.SendPropertyChanging
					Me._廠商代號 = value
					Me.SendPropertyChanged("廠商代號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
		Public Property 廠商簡稱() As String
			Get
				Return Me._廠商簡稱
			End Get
			Set
				If (String.Equals(Me._廠商簡稱, value) = false) Then
					Me.SendPropertyChanging
					Me._廠商簡稱 = value
					Me.SendPropertyChanged("廠商簡稱")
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
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
			If (Not (Me.PropertyChangedEvent) Is Nothing) Then
				RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
			End If
		End Sub
	End Class
	
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.D44現場姓名")>  _
	Public Class D44現場姓名
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
		
		Private _序 As Integer
		
		Private _製程名稱 As String
		
		Private _姓名 As String
		
		Public Sub New()
			MyBase.New
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 製程名稱() As String
			Get
				Return Me._製程名稱
			End Get
			Set
				If (String.Equals(Me._製程名稱, value) = false) Then
					Me.SendPropertyChanging
					Me._製程名稱 = value
					Me.SendPropertyChanged("製程名稱")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_姓名", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 姓名() As String
			Get
				Return Me._姓名
			End Get
			Set
				If (String.Equals(Me._姓名, value) = false) Then
					Me.SendPropertyChanging
					Me._姓名 = value
					Me.SendPropertyChanged("姓名")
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
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
			If (Not (Me.PropertyChangedEvent) Is Nothing) Then
				RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
			End If
		End Sub
	End Class
	
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.D48現場班別")>  _
	Public Class D48現場班別
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
		
		Private _序 As Integer
		
		Private _製程名稱 As String
		
		Private _廠商代號 As String
		
		Private _班別 As String
		
		Private _姓名 As String
		
		Private _上班時間 As Date
		
		Private _下班時間 As System.Nullable(Of Date)
		
		Private _分鐘數 As Integer
		
		Private _日期S As String
		
		Private _月份S As String
		
		Private _年度S As String
		
		Private _星期N As System.Nullable(Of Integer)
		
		Public Sub New()
			MyBase.New
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 製程名稱() As String
			Get
				Return Me._製程名稱
			End Get
			Set
				If (String.Equals(Me._製程名稱, value) = false) Then
					Me.SendPropertyChanging
					Me._製程名稱 = value
					Me.SendPropertyChanged("製程名稱")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 廠商代號() As String
			Get
				Return Me._廠商代號
			End Get
			Set
				If (String.Equals(Me._廠商代號, value) = false) Then
					Me.SendPropertyChanging
					Me._廠商代號 = value
					Me.SendPropertyChanged("廠商代號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_班別", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_姓名", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 姓名() As String
			Get
				Return Me._姓名
			End Get
			Set
				If (String.Equals(Me._姓名, value) = false) Then
					Me.SendPropertyChanging
					Me._姓名 = value
					Me.SendPropertyChanged("姓名")
				End If
			End Set
		End Property
		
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_下班時間", DbType:="SmallDateTime")>  _
		Public Property 下班時間() As System.Nullable(Of Date)
			Get
				Return Me._下班時間
			End Get
			Set
				If (Me._下班時間.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._下班時間 = value
					Me.SendPropertyChanged("下班時間")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分鐘數", DbType:="Int NOT NULL")>  _
		Public Property 分鐘數() As Integer
			Get
				Return Me._分鐘數
			End Get
			Set
				If ((Me._分鐘數 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._分鐘數 = value
					Me.SendPropertyChanged("分鐘數")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_日期S", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.Always, DbType:="Char(10)", IsDbGenerated:=true, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
		Public Property 日期S() As String
			Get
				Return Me._日期S
			End Get
			Set
				If (String.Equals(Me._日期S, value) = false) Then
					Me.SendPropertyChanging
					Me._日期S = value
					Me.SendPropertyChanged("日期S")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_月份S", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.Always, DbType:="VarChar(10)", IsDbGenerated:=true, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
		Public Property 月份S() As String
			Get
				Return Me._月份S
			End Get
			Set
				If (String.Equals(Me._月份S, value) = false) Then
					Me.SendPropertyChanging
					Me._月份S = value
					Me.SendPropertyChanged("月份S")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年度S", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.Always, DbType:="VarChar(8)", IsDbGenerated:=true, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
		Public Property 年度S() As String
			Get
				Return Me._年度S
			End Get
			Set
				If (String.Equals(Me._年度S, value) = false) Then
					Me.SendPropertyChanging
					Me._年度S = value
					Me.SendPropertyChanged("年度S")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_星期N", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.Always, DbType:="Int", IsDbGenerated:=true, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
		Public Property 星期N() As System.Nullable(Of Integer)
			Get
				Return Me._星期N
			End Get
			Set
				If (Me._星期N.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._星期N = value
					Me.SendPropertyChanged("星期N")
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
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
			If (Not (Me.PropertyChangedEvent) Is Nothing) Then
				RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
			End If
		End Sub
	End Class
	
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.D47現場排程")>  _
	Public Class D47現場排程
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
		
		Private _序 As Integer
		
		Private _班別 As String
		
		Private _廠商代號 As String
		
		Private _日期 As Date
		
		Private _滾動 As Boolean
		
		Private _順序 As Integer
		
		Private _目前 As Byte
		
		Public Sub New()
			MyBase.New
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_班別", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 廠商代號() As String
			Get
				Return Me._廠商代號
			End Get
			Set
				If (String.Equals(Me._廠商代號, value) = false) Then
					Me.SendPropertyChanging
					Me._廠商代號 = value
					Me.SendPropertyChanged("廠商代號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_日期", DbType:="Date NOT NULL")>  _
		Public Property 日期() As Date
			Get
				Return Me._日期
			End Get
			Set
				If ((Me._日期 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._日期 = value
					Me.SendPropertyChanged("日期")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_滾動", DbType:="Bit NOT NULL")>  _
		Public Property 滾動() As Boolean
			Get
				Return Me._滾動
			End Get
			Set
				If ((Me._滾動 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._滾動 = value
					Me.SendPropertyChanged("滾動")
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_目前", DbType:="TinyInt NOT NULL")>  _
		Public Property 目前() As Byte
			Get
				Return Me._目前
			End Get
			Set
				If ((Me._目前 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._目前 = value
					Me.SendPropertyChanged("目前")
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
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
			If (Not (Me.PropertyChangedEvent) Is Nothing) Then
				RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
			End If
		End Sub
	End Class
	
End Namespace
