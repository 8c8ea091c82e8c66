Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Namespace DC12
	
	<Table(Name:="dbo.X18潛在客戶")>  _
	Partial Public Class X18潛在客戶
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
		Private _序 As Integer
		
		Private _客戶分類 As String
		
		Private _客戶寶號 As String
		
		Private _負責人 As String
		
		Private _尊稱 As String
		
		Private _電話 As String
		
		Private _傳真 As String
		
		Private _郵遞區號 As String
		
		Private _縣市鄉鎮 As String
		
		Private _公司地址 As String
		
		Private _公司網址 As String
		
		Private _電子信箱 As String
		
		Private _手機號碼 As String
		
		Private _性別 As Boolean
		
		Private _印出 As Boolean
		
		Private _通聯備註 As String
		
		Private _自訂01 As String
		
		Private _自訂02 As String
		
		Private _自訂03 As String
		
		Private _自訂04 As String
		
		#Region "可延伸性方法定義"
    Partial Private Sub OnLoaded()
    End Sub
    Partial Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
    End Sub
    Partial Private Sub OnCreated()
    End Sub
    Partial Private Sub On序Changing(value As Integer)
    End Sub
    Partial Private Sub On序Changed()
    End Sub
    Partial Private Sub On客戶分類Changing(value As String)
    End Sub
    Partial Private Sub On客戶分類Changed()
    End Sub
    Partial Private Sub On客戶寶號Changing(value As String)
    End Sub
    Partial Private Sub On客戶寶號Changed()
    End Sub
    Partial Private Sub On負責人Changing(value As String)
    End Sub
    Partial Private Sub On負責人Changed()
    End Sub
    Partial Private Sub On尊稱Changing(value As String)
    End Sub
    Partial Private Sub On尊稱Changed()
    End Sub
    Partial Private Sub On電話Changing(value As String)
    End Sub
    Partial Private Sub On電話Changed()
    End Sub
    Partial Private Sub On傳真Changing(value As String)
    End Sub
    Partial Private Sub On傳真Changed()
    End Sub
    Partial Private Sub On郵遞區號Changing(value As String)
    End Sub
    Partial Private Sub On郵遞區號Changed()
    End Sub
    Partial Private Sub On縣市鄉鎮Changing(value As String)
    End Sub
    Partial Private Sub On縣市鄉鎮Changed()
    End Sub
    Partial Private Sub On公司地址Changing(value As String)
    End Sub
    Partial Private Sub On公司地址Changed()
    End Sub
    Partial Private Sub On公司網址Changing(value As String)
    End Sub
    Partial Private Sub On公司網址Changed()
    End Sub
    Partial Private Sub On電子信箱Changing(value As String)
    End Sub
    Partial Private Sub On電子信箱Changed()
    End Sub
    Partial Private Sub On手機號碼Changing(value As String)
    End Sub
    Partial Private Sub On手機號碼Changed()
    End Sub
    Partial Private Sub On性別Changing(value As Boolean)
    End Sub
    Partial Private Sub On性別Changed()
    End Sub
    Partial Private Sub On印出Changing(value As Boolean)
    End Sub
    Partial Private Sub On印出Changed()
    End Sub
    Partial Private Sub On通聯備註Changing(value As String)
    End Sub
    Partial Private Sub On通聯備註Changed()
    End Sub
    Partial Private Sub On自訂01Changing(value As String)
    End Sub
    Partial Private Sub On自訂01Changed()
    End Sub
    Partial Private Sub On自訂02Changing(value As String)
    End Sub
    Partial Private Sub On自訂02Changed()
    End Sub
    Partial Private Sub On自訂03Changing(value As String)
    End Sub
    Partial Private Sub On自訂03Changed()
    End Sub
    Partial Private Sub On自訂04Changing(value As String)
    End Sub
    Partial Private Sub On自訂04Changed()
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
					Me.On序Changing(value)
					Me.SendPropertyChanging
					Me._序 = value
					Me.SendPropertyChanged("序")
					Me.On序Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶分類", DbType:="NVarChar(200)")>  _
		Public Property 客戶分類() As String
			Get
				Return Me._客戶分類
			End Get
			Set
				If (String.Equals(Me._客戶分類, value) = false) Then
					Me.On客戶分類Changing(value)
					Me.SendPropertyChanging
					Me._客戶分類 = value
					Me.SendPropertyChanged("客戶分類")
					Me.On客戶分類Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶寶號", DbType:="NVarChar(200)")>  _
		Public Property 客戶寶號() As String
			Get
				Return Me._客戶寶號
			End Get
			Set
				If (String.Equals(Me._客戶寶號, value) = false) Then
					Me.On客戶寶號Changing(value)
					Me.SendPropertyChanging
					Me._客戶寶號 = value
					Me.SendPropertyChanged("客戶寶號")
					Me.On客戶寶號Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_負責人", DbType:="NVarChar(200)")>  _
		Public Property 負責人() As String
			Get
				Return Me._負責人
			End Get
			Set
				If (String.Equals(Me._負責人, value) = false) Then
					Me.On負責人Changing(value)
					Me.SendPropertyChanging
					Me._負責人 = value
					Me.SendPropertyChanged("負責人")
					Me.On負責人Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_尊稱", DbType:="NVarChar(200)")>  _
		Public Property 尊稱() As String
			Get
				Return Me._尊稱
			End Get
			Set
				If (String.Equals(Me._尊稱, value) = false) Then
					Me.On尊稱Changing(value)
					Me.SendPropertyChanging
					Me._尊稱 = value
					Me.SendPropertyChanged("尊稱")
					Me.On尊稱Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電話", DbType:="NVarChar(200)")>  _
		Public Property 電話() As String
			Get
				Return Me._電話
			End Get
			Set
				If (String.Equals(Me._電話, value) = false) Then
					Me.On電話Changing(value)
					Me.SendPropertyChanging
					Me._電話 = value
					Me.SendPropertyChanged("電話")
					Me.On電話Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳真", DbType:="NVarChar(200)")>  _
		Public Property 傳真() As String
			Get
				Return Me._傳真
			End Get
			Set
				If (String.Equals(Me._傳真, value) = false) Then
					Me.On傳真Changing(value)
					Me.SendPropertyChanging
					Me._傳真 = value
					Me.SendPropertyChanged("傳真")
					Me.On傳真Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_郵遞區號", DbType:="VarChar(200)")>  _
		Public Property 郵遞區號() As String
			Get
				Return Me._郵遞區號
			End Get
			Set
				If (String.Equals(Me._郵遞區號, value) = false) Then
					Me.On郵遞區號Changing(value)
					Me.SendPropertyChanging
					Me._郵遞區號 = value
					Me.SendPropertyChanged("郵遞區號")
					Me.On郵遞區號Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_縣市鄉鎮", DbType:="NVarChar(200)")>  _
		Public Property 縣市鄉鎮() As String
			Get
				Return Me._縣市鄉鎮
			End Get
			Set
				If (String.Equals(Me._縣市鄉鎮, value) = false) Then
					Me.On縣市鄉鎮Changing(value)
					Me.SendPropertyChanging
					Me._縣市鄉鎮 = value
					Me.SendPropertyChanged("縣市鄉鎮")
					Me.On縣市鄉鎮Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公司地址", DbType:="NVarChar(200)")>  _
		Public Property 公司地址() As String
			Get
				Return Me._公司地址
			End Get
			Set
				If (String.Equals(Me._公司地址, value) = false) Then
					Me.On公司地址Changing(value)
					Me.SendPropertyChanging
					Me._公司地址 = value
					Me.SendPropertyChanged("公司地址")
					Me.On公司地址Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公司網址", DbType:="NVarChar(200)")>  _
		Public Property 公司網址() As String
			Get
				Return Me._公司網址
			End Get
			Set
				If (String.Equals(Me._公司網址, value) = false) Then
					Me.On公司網址Changing(value)
					Me.SendPropertyChanging
					Me._公司網址 = value
					Me.SendPropertyChanged("公司網址")
					Me.On公司網址Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電子信箱", DbType:="NVarChar(200)")>  _
		Public Property 電子信箱() As String
			Get
				Return Me._電子信箱
			End Get
			Set
				If (String.Equals(Me._電子信箱, value) = false) Then
					Me.On電子信箱Changing(value)
					Me.SendPropertyChanging
					Me._電子信箱 = value
					Me.SendPropertyChanged("電子信箱")
					Me.On電子信箱Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_手機號碼", DbType:="NVarChar(200)")>  _
		Public Property 手機號碼() As String
			Get
				Return Me._手機號碼
			End Get
			Set
				If (String.Equals(Me._手機號碼, value) = false) Then
					Me.On手機號碼Changing(value)
					Me.SendPropertyChanging
					Me._手機號碼 = value
					Me.SendPropertyChanged("手機號碼")
					Me.On手機號碼Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_性別", DbType:="Bit NOT NULL")>  _
		Public Property 性別() As Boolean
			Get
				Return Me._性別
			End Get
			Set
				If ((Me._性別 = value)  _
							= false) Then
					Me.On性別Changing(value)
					Me.SendPropertyChanging
					Me._性別 = value
					Me.SendPropertyChanged("性別")
					Me.On性別Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印出", DbType:="Bit NOT NULL")>  _
		Public Property 印出() As Boolean
			Get
				Return Me._印出
			End Get
			Set
				If ((Me._印出 = value)  _
							= false) Then
					Me.On印出Changing(value)
					Me.SendPropertyChanging
					Me._印出 = value
					Me.SendPropertyChanged("印出")
					Me.On印出Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_通聯備註", DbType:="NVarChar(MAX)")>  _
		Public Property 通聯備註() As String
			Get
				Return Me._通聯備註
			End Get
			Set
				If (String.Equals(Me._通聯備註, value) = false) Then
					Me.On通聯備註Changing(value)
					Me.SendPropertyChanging
					Me._通聯備註 = value
					Me.SendPropertyChanged("通聯備註")
					Me.On通聯備註Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自訂01", DbType:="NVarChar(200)")>  _
		Public Property 自訂01() As String
			Get
				Return Me._自訂01
			End Get
			Set
				If (String.Equals(Me._自訂01, value) = false) Then
					Me.On自訂01Changing(value)
					Me.SendPropertyChanging
					Me._自訂01 = value
					Me.SendPropertyChanged("自訂01")
					Me.On自訂01Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自訂02", DbType:="NVarChar(200)")>  _
		Public Property 自訂02() As String
			Get
				Return Me._自訂02
			End Get
			Set
				If (String.Equals(Me._自訂02, value) = false) Then
					Me.On自訂02Changing(value)
					Me.SendPropertyChanging
					Me._自訂02 = value
					Me.SendPropertyChanged("自訂02")
					Me.On自訂02Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自訂03", DbType:="NVarChar(200)")>  _
		Public Property 自訂03() As String
			Get
				Return Me._自訂03
			End Get
			Set
				If (String.Equals(Me._自訂03, value) = false) Then
					Me.On自訂03Changing(value)
					Me.SendPropertyChanging
					Me._自訂03 = value
					Me.SendPropertyChanged("自訂03")
					Me.On自訂03Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自訂04", DbType:="NVarChar(200)")>  _
		Public Property 自訂04() As String
			Get
				Return Me._自訂04
			End Get
			Set
				If (String.Equals(Me._自訂04, value) = false) Then
					Me.On自訂04Changing(value)
					Me.SendPropertyChanging
					Me._自訂04 = value
					Me.SendPropertyChanged("自訂04")
					Me.On自訂04Changed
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
				RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
			End If
		End Sub
	End Class
	
	<Table(Name:="dbo.LS收貨人")>  _
	Partial Public Class LS收貨人
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
		Private _序 As Integer
		
		Private _客戶代號 As String
		
		Private _客戶簡稱 As String
		
		Private _稱呼 As String
		
		Private _簡稱 As String
		
		Private _電話 As String
		
		Private _傳真 As String
		
		Private _接洽人 As String
		
		Private _郵遞區號 As String
		
		Private _縣市鄉鎮 As String
		
		Private _送貨地址 As String
		
		Private _備註 As String
		
		Private _順序 As System.Nullable(Of Integer)
		
		#Region "可延伸性方法定義"
    Partial Private Sub OnLoaded()
    End Sub
    Partial Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
    End Sub
    Partial Private Sub OnCreated()
    End Sub
    Partial Private Sub On序Changing(value As Integer)
    End Sub
    Partial Private Sub On序Changed()
    End Sub
    Partial Private Sub On客戶代號Changing(value As String)
    End Sub
    Partial Private Sub On客戶代號Changed()
    End Sub
    Partial Private Sub On客戶簡稱Changing(value As String)
    End Sub
    Partial Private Sub On客戶簡稱Changed()
    End Sub
    Partial Private Sub On稱呼Changing(value As String)
    End Sub
    Partial Private Sub On稱呼Changed()
    End Sub
    Partial Private Sub On簡稱Changing(value As String)
    End Sub
    Partial Private Sub On簡稱Changed()
    End Sub
    Partial Private Sub On電話Changing(value As String)
    End Sub
    Partial Private Sub On電話Changed()
    End Sub
    Partial Private Sub On傳真Changing(value As String)
    End Sub
    Partial Private Sub On傳真Changed()
    End Sub
    Partial Private Sub On接洽人Changing(value As String)
    End Sub
    Partial Private Sub On接洽人Changed()
    End Sub
    Partial Private Sub On郵遞區號Changing(value As String)
    End Sub
    Partial Private Sub On郵遞區號Changed()
    End Sub
    Partial Private Sub On縣市鄉鎮Changing(value As String)
    End Sub
    Partial Private Sub On縣市鄉鎮Changed()
    End Sub
    Partial Private Sub On送貨地址Changing(value As String)
    End Sub
    Partial Private Sub On送貨地址Changed()
    End Sub
    Partial Private Sub On備註Changing(value As String)
    End Sub
    Partial Private Sub On備註Changed()
    End Sub
    Partial Private Sub On順序Changing(value As System.Nullable(Of Integer))
    End Sub
    Partial Private Sub On順序Changed()
    End Sub
    #End Region
		
		Public Sub New()
			MyBase.New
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
					Me.On序Changing(value)
					Me.SendPropertyChanging
					Me._序 = value
					Me.SendPropertyChanged("序")
					Me.On序Changed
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
					Me.On客戶代號Changing(value)
					Me.SendPropertyChanging
					Me._客戶代號 = value
					Me.SendPropertyChanged("客戶代號")
					Me.On客戶代號Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
		Public Property 客戶簡稱() As String
			Get
				Return Me._客戶簡稱
			End Get
			Set
				If (String.Equals(Me._客戶簡稱, value) = false) Then
					Me.On客戶簡稱Changing(value)
					Me.SendPropertyChanging
					Me._客戶簡稱 = value
					Me.SendPropertyChanged("客戶簡稱")
					Me.On客戶簡稱Changed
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
					Me.On稱呼Changing(value)
					Me.SendPropertyChanging
					Me._稱呼 = value
					Me.SendPropertyChanged("稱呼")
					Me.On稱呼Changed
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
					Me.On簡稱Changing(value)
					Me.SendPropertyChanging
					Me._簡稱 = value
					Me.SendPropertyChanged("簡稱")
					Me.On簡稱Changed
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
					Me.On電話Changing(value)
					Me.SendPropertyChanging
					Me._電話 = value
					Me.SendPropertyChanged("電話")
					Me.On電話Changed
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
					Me.On傳真Changing(value)
					Me.SendPropertyChanging
					Me._傳真 = value
					Me.SendPropertyChanged("傳真")
					Me.On傳真Changed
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
					Me.On接洽人Changing(value)
					Me.SendPropertyChanging
					Me._接洽人 = value
					Me.SendPropertyChanged("接洽人")
					Me.On接洽人Changed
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
					Me.On郵遞區號Changing(value)
					Me.SendPropertyChanging
					Me._郵遞區號 = value
					Me.SendPropertyChanged("郵遞區號")
					Me.On郵遞區號Changed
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
					Me.On縣市鄉鎮Changing(value)
					Me.SendPropertyChanging
					Me._縣市鄉鎮 = value
					Me.SendPropertyChanged("縣市鄉鎮")
					Me.On縣市鄉鎮Changed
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
					Me.On送貨地址Changing(value)
					Me.SendPropertyChanging
					Me._送貨地址 = value
					Me.SendPropertyChanged("送貨地址")
					Me.On送貨地址Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(60)")>  _
		Public Property 備註() As String
			Get
				Return Me._備註
			End Get
			Set
				If (String.Equals(Me._備註, value) = false) Then
					Me.On備註Changing(value)
					Me.SendPropertyChanging
					Me._備註 = value
					Me.SendPropertyChanged("備註")
					Me.On備註Changed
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
					Me.On順序Changing(value)
					Me.SendPropertyChanging
					Me._順序 = value
					Me.SendPropertyChanged("順序")
					Me.On順序Changed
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
				RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
			End If
		End Sub
	End Class
	
End Namespace
