Option Strict Off
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Namespace DC12
	
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X15其他資料")>  _
	Partial Public Class X15其他資料
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
		Private _客戶代號 As String
		
		Private _第二名稱 As Boolean
		
		Private _vX11客戶資料 As EntityRef(Of X11客戶資料)
		
		#Region "擴充方法定義"
    Partial Private Sub OnLoaded()
    End Sub
    Partial Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
    End Sub
    Partial Private Sub OnCreated()
    End Sub
		#End Region
		
		Public Sub New()
			MyBase.New
			Me._vX11客戶資料 = New EntityRef(Of X11客戶資料)()
			OnCreated
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
		Public Property 客戶代號() As String
			Get
				Return Me._客戶代號
			End Get
			Set
        If (String.Equals(Me._客戶代號, value) = false) Then
          If Me._vX11客戶資料.HasLoadedOrAssignedValue Then
            Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
          End If
          Me.SendPropertyChanging
          Me._客戶代號 = value
          Me.SendPropertyChanged("客戶代號")
        End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_第二名稱", DbType:="Bit NOT NULL")>  _
		Public Property 第二名稱() As Boolean
			Get
				Return Me._第二名稱
			End Get
			Set
        If ((Me._第二名稱 = value)  _
                    = false) Then
          Me.SendPropertyChanging
          Me._第二名稱 = value
          Me.SendPropertyChanged("第二名稱")
        End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_X15其他資料", Storage:="_vX11客戶資料", ThisKey:="客戶代號", OtherKey:="客戶代號", IsForeignKey:=true, DeleteRule:="CASCADE", DeleteOnNull:=true)>  _
		Public Property vX11客戶資料() As X11客戶資料
			Get
				Return Me._vX11客戶資料.Entity
			End Get
			Set
        Dim previousValue As X11客戶資料 = Me._vX11客戶資料.Entity
        If ((Object.Equals(previousValue, value)  _
                    = false)  _
                    OrElse (Me._vX11客戶資料.HasLoadedOrAssignedValue = false)) Then
          Me.SendPropertyChanging
          If (previousValue Is Nothing = false) Then
            Me._vX11客戶資料.Entity = Nothing
            previousValue.dbX15其他資料 = Nothing
          End If
          Me._vX11客戶資料.Entity = value
          If (value Is Nothing = false) Then
            value.dbX15其他資料 = Me
            Me._客戶代號 = value.客戶代號
          Else
            Me._客戶代號 = Nothing
          End If
          Me.SendPropertyChanged("vX11客戶資料")
        End If
			End Set
		End Property
		
		Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
      If (Not (Me.PropertyChangingEvent) Is Nothing) Then
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
      End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
      If (Not (Me.PropertyChangedEvent) Is Nothing) Then
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
      End If
		End Sub
	End Class
	
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X15東莞其他")>  _
	Partial Public Class X15東莞其他
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
		Private _客戶代號 As String
		
		Private _簽核人員 As Integer
		
		Private _簽核日期 As Global.System.Nullable(Of Date)
		
		Private _結帳政策 As Byte
		
		Private _對帳日 As String
		
		Private _付款日 As String
		
		Private _圖檔 As Boolean
		
		Private _簡稱合 As String
		
		Private _vX11客戶資料 As EntityRef(Of X11客戶資料)
		
		#Region "擴充方法定義"
    Partial Private Sub OnLoaded()
    End Sub
    Partial Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
    End Sub
    Partial Private Sub OnCreated()
    End Sub
		#End Region
		
		Public Sub New()
			MyBase.New
			Me._vX11客戶資料 = New EntityRef(Of X11客戶資料)()
			OnCreated
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
		Public Property 客戶代號() As String
			Get
				Return Me._客戶代號
			End Get
			Set
        If (String.Equals(Me._客戶代號, value) = false) Then
          If Me._vX11客戶資料.HasLoadedOrAssignedValue Then
            Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
          End If
          Me.SendPropertyChanging
          Me._客戶代號 = value
          Me.SendPropertyChanged("客戶代號")
        End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核人員", DbType:="Int NOT NULL")>  _
		Public Property 簽核人員() As Integer
			Get
				Return Me._簽核人員
			End Get
			Set
        If ((Me._簽核人員 = value)  _
                    = false) Then
          Me.SendPropertyChanging
          Me._簽核人員 = value
          Me.SendPropertyChanged("簽核人員")
        End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核日期", DbType:="SmallDateTime")>  _
		Public Property 簽核日期() As Global.System.Nullable(Of Date)
			Get
				Return Me._簽核日期
			End Get
			Set
        If (Me._簽核日期.Equals(value) = false) Then
          Me.SendPropertyChanging
          Me._簽核日期 = value
          Me.SendPropertyChanged("簽核日期")
        End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結帳政策", DbType:="TinyInt NOT NULL")>  _
		Public Property 結帳政策() As Byte
			Get
				Return Me._結帳政策
			End Get
			Set
        If ((Me._結帳政策 = value)  _
                    = false) Then
          Me.SendPropertyChanging
          Me._結帳政策 = value
          Me.SendPropertyChanged("結帳政策")
        End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_對帳日", DbType:="NVarChar(20)")>  _
		Public Property 對帳日() As String
			Get
				Return Me._對帳日
			End Get
			Set
        If (String.Equals(Me._對帳日, value) = false) Then
          Me.SendPropertyChanging
          Me._對帳日 = value
          Me.SendPropertyChanged("對帳日")
        End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付款日", DbType:="NVarChar(20)")>  _
		Public Property 付款日() As String
			Get
				Return Me._付款日
			End Get
			Set
        If (String.Equals(Me._付款日, value) = false) Then
          Me.SendPropertyChanging
          Me._付款日 = value
          Me.SendPropertyChanged("付款日")
        End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_圖檔", DbType:="Bit NOT NULL")>  _
		Public Property 圖檔() As Boolean
			Get
				Return Me._圖檔
			End Get
			Set
        If ((Me._圖檔 = value)  _
                    = false) Then
          Me.SendPropertyChanging
          Me._圖檔 = value
          Me.SendPropertyChanged("圖檔")
        End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簡稱合", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
		Public Property 簡稱合() As String
			Get
				Return Me._簡稱合
			End Get
			Set
        If (String.Equals(Me._簡稱合, value) = false) Then
          Me.SendPropertyChanging
          Me._簡稱合 = value
          Me.SendPropertyChanged("簡稱合")
        End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_X15東莞其他", Storage:="_vX11客戶資料", ThisKey:="客戶代號", OtherKey:="客戶代號", IsForeignKey:=true)>  _
		Public Property vX11客戶資料() As X11客戶資料
			Get
				Return Me._vX11客戶資料.Entity
			End Get
			Set
        Dim previousValue As X11客戶資料 = Me._vX11客戶資料.Entity
        If ((Object.Equals(previousValue, value)  _
                    = false)  _
                    OrElse (Me._vX11客戶資料.HasLoadedOrAssignedValue = false)) Then
          Me.SendPropertyChanging
          If (previousValue Is Nothing = false) Then
            Me._vX11客戶資料.Entity = Nothing
            previousValue.dbX15東莞其他 = Nothing
          End If
          Me._vX11客戶資料.Entity = value
          If (value Is Nothing = false) Then
            value.dbX15東莞其他 = Me
            Me._客戶代號 = value.客戶代號
          Else
            Me._客戶代號 = Nothing
          End If
          Me.SendPropertyChanged("vX11客戶資料")
        End If
			End Set
		End Property
		
		Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
      If (Not (Me.PropertyChangingEvent) Is Nothing) Then
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
      End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
      If (Not (Me.PropertyChangedEvent) Is Nothing) Then
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
      End If
		End Sub
	End Class
	
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X12公里數")>  _
	Partial Public Class X12公里數
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
		Private _X12序號 As Integer
		
		Private _公里數 As Integer
		
		#Region "擴充方法定義"
    Partial Private Sub OnLoaded()
    End Sub
    Partial Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
    End Sub
    Partial Private Sub OnCreated()
    End Sub
		#End Region
		
		Public Sub New()
			MyBase.New
			OnCreated
		End Sub
		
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公里數", DbType:="Int NOT NULL")>  _
		Public Property 公里數() As Integer
			Get
				Return Me._公里數
			End Get
			Set
        If ((Me._公里數 = value)  _
                    = false) Then
          Me.SendPropertyChanging
          Me._公里數 = value
          Me.SendPropertyChanged("公里數")
        End If
			End Set
		End Property
		
		Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
      If (Not (Me.PropertyChangingEvent) Is Nothing) Then
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
      End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
      If (Not (Me.PropertyChangedEvent) Is Nothing) Then
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
      End If
		End Sub
	End Class
	
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X121東莞標籤")>  _
	Partial Public Class X121東莞標籤
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
		Private _序 As Integer
		
		Private _客戶代號 As String
		
		Private _出貨簡稱 As String
		
		Private _出貨標籤 As String
		
		#Region "擴充方法定義"
    Partial Private Sub OnLoaded()
    End Sub
    Partial Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
    End Sub
    Partial Private Sub OnCreated()
    End Sub
		#End Region
		
		Public Sub New()
			MyBase.New
			OnCreated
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
		Public Property 出貨簡稱() As String
			Get
				Return Me._出貨簡稱
			End Get
			Set
        If (String.Equals(Me._出貨簡稱, value) = false) Then
          Me.SendPropertyChanging
          Me._出貨簡稱 = value
          Me.SendPropertyChanged("出貨簡稱")
        End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨標籤", DbType:="NVarChar(2048)")>  _
		Public Property 出貨標籤() As String
			Get
				Return Me._出貨標籤
			End Get
			Set
        If (String.Equals(Me._出貨標籤, value) = false) Then
          Me.SendPropertyChanging
          Me._出貨標籤 = value
          Me.SendPropertyChanged("出貨標籤")
        End If
			End Set
		End Property
		
		Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
      If (Not (Me.PropertyChangingEvent) Is Nothing) Then
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
      End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
      If (Not (Me.PropertyChangedEvent) Is Nothing) Then
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
      End If
		End Sub
	End Class
	
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X12送貨地點標簽V")>  _
	Partial Public Class X12送貨地點標簽V
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
		Private _序 As Integer
		
		Private _客戶代號 As String
		
		Private _稱呼 As String
		
		Private _簡稱 As String
		
		Private _電話 As String
		
		Private _傳真 As String
		
		Private _接洽人 As String
		
		Private _郵遞區號 As String
		
		Private _縣市鄉鎮 As String
		
		Private _送貨地址 As String
		
		Private _備註 As String
		
		Private _順序 As Global.System.Nullable(Of Integer)
		
		Private _Email As String
		
		Private _出貨標籤 As String
		
		Private _出貨標籤S As String
		
		Private _vX11客戶資料 As EntityRef(Of X11客戶資料)
		
		#Region "擴充方法定義"
    Partial Private Sub OnLoaded()
    End Sub
    Partial Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
    End Sub
    Partial Private Sub OnCreated()
    End Sub
		#End Region
		
		Public Sub New()
			MyBase.New
			Me._vX11客戶資料 = New EntityRef(Of X11客戶資料)()
			OnCreated
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 客戶代號() As String
			Get
				Return Me._客戶代號
			End Get
			Set
        If (String.Equals(Me._客戶代號, value) = false) Then
          If Me._vX11客戶資料.HasLoadedOrAssignedValue Then
            Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
          End If
          Me.SendPropertyChanging
          Me._客戶代號 = value
          Me.SendPropertyChanged("客戶代號")
        End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稱呼", DbType:="NVarChar(40)")>  _
		Public Property 稱呼() As String
			Get
				Return Me._稱呼
			End Get
			Set
        If (String.Equals(Me._稱呼, value) = false) Then
          Me.SendPropertyChanging
          Me._稱呼 = value
          Me.SendPropertyChanged("稱呼")
        End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
		Public Property 簡稱() As String
			Get
				Return Me._簡稱
			End Get
			Set
        If (String.Equals(Me._簡稱, value) = false) Then
          Me.SendPropertyChanging
          Me._簡稱 = value
          Me.SendPropertyChanged("簡稱")
        End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電話", DbType:="NVarChar(32)")>  _
		Public Property 電話() As String
			Get
				Return Me._電話
			End Get
			Set
        If (String.Equals(Me._電話, value) = false) Then
          Me.SendPropertyChanging
          Me._電話 = value
          Me.SendPropertyChanged("電話")
        End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳真", DbType:="NVarChar(32)")>  _
		Public Property 傳真() As String
			Get
				Return Me._傳真
			End Get
			Set
        If (String.Equals(Me._傳真, value) = false) Then
          Me.SendPropertyChanging
          Me._傳真 = value
          Me.SendPropertyChanged("傳真")
        End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_接洽人", DbType:="NVarChar(14)")>  _
		Public Property 接洽人() As String
			Get
				Return Me._接洽人
			End Get
			Set
        If (String.Equals(Me._接洽人, value) = false) Then
          Me.SendPropertyChanging
          Me._接洽人 = value
          Me.SendPropertyChanged("接洽人")
        End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_郵遞區號", DbType:="VarChar(6)")>  _
		Public Property 郵遞區號() As String
			Get
				Return Me._郵遞區號
			End Get
			Set
        If (String.Equals(Me._郵遞區號, value) = false) Then
          Me.SendPropertyChanging
          Me._郵遞區號 = value
          Me.SendPropertyChanged("郵遞區號")
        End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_縣市鄉鎮", DbType:="NVarChar(20)")>  _
		Public Property 縣市鄉鎮() As String
			Get
				Return Me._縣市鄉鎮
			End Get
			Set
        If (String.Equals(Me._縣市鄉鎮, value) = false) Then
          Me.SendPropertyChanging
          Me._縣市鄉鎮 = value
          Me.SendPropertyChanged("縣市鄉鎮")
        End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨地址", DbType:="NVarChar(60)")>  _
		Public Property 送貨地址() As String
			Get
				Return Me._送貨地址
			End Get
			Set
        If (String.Equals(Me._送貨地址, value) = false) Then
          Me.SendPropertyChanging
          Me._送貨地址 = value
          Me.SendPropertyChanged("送貨地址")
        End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(200)")>  _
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
		Public Property 順序() As Global.System.Nullable(Of Integer)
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Email", DbType:="NVarChar(200)")>  _
		Public Property Email() As String
			Get
				Return Me._Email
			End Get
			Set
        If (String.Equals(Me._Email, value) = false) Then
          Me.SendPropertyChanging
          Me._Email = value
          Me.SendPropertyChanged("Email")
        End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨標籤", DbType:="NVarChar(2048)")>  _
		Public Property 出貨標籤() As String
			Get
				Return Me._出貨標籤
			End Get
			Set
        If (String.Equals(Me._出貨標籤, value) = false) Then
          Me.SendPropertyChanging
          Me._出貨標籤 = value
          Me.SendPropertyChanged("出貨標籤")
        End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨標籤S", DbType:="NVarChar(10)")>  _
		Public Property 出貨標籤S() As String
			Get
				Return Me._出貨標籤S
			End Get
			Set
        If (String.Equals(Me._出貨標籤S, value) = false) Then
          Me.SendPropertyChanging
          Me._出貨標籤S = value
          Me.SendPropertyChanged("出貨標籤S")
        End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_X12送貨地點標簽V", Storage:="_vX11客戶資料", ThisKey:="客戶代號", OtherKey:="客戶代號", IsForeignKey:=true)>  _
		Public Property vX11客戶資料() As X11客戶資料
			Get
				Return Me._vX11客戶資料.Entity
			End Get
			Set
        Dim previousValue As X11客戶資料 = Me._vX11客戶資料.Entity
        If ((Object.Equals(previousValue, value)  _
                    = false)  _
                    OrElse (Me._vX11客戶資料.HasLoadedOrAssignedValue = false)) Then
          Me.SendPropertyChanging
          If (previousValue Is Nothing = false) Then
            Me._vX11客戶資料.Entity = Nothing
            previousValue.dbX12送貨地點標簽V.Remove(Me)
          End If
          Me._vX11客戶資料.Entity = value
          If (value Is Nothing = false) Then
            value.dbX12送貨地點標簽V.Add(Me)
            Me._客戶代號 = value.客戶代號
          Else
            Me._客戶代號 = Nothing
          End If
          Me.SendPropertyChanged("vX11客戶資料")
        End If
			End Set
		End Property
		
		Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Overridable Sub SendPropertyChanging()
      If (Not (Me.PropertyChangingEvent) Is Nothing) Then
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
      End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
      If (Not (Me.PropertyChangedEvent) Is Nothing) Then
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
      End If
		End Sub
		
    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 市鎮地址() As String
      Get
        Return Vic.VFunction.IsNull([縣市鄉鎮], "") & Vic.VFunction.IsNull([送貨地址], "")
      End Get
    End Property


  End Class
	
End Namespace
