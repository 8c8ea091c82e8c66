Option Strict On
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Namespace DC51
	
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X91公司資料")>  _
	Partial Public Class X91公司資料
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
		
		Private _序號 As Integer
		
		Private _名稱 As String
		
		Private _簡稱 As String
		
		Private _統一編號 As String
		
		Private _電話 As String
		
		Private _傳真 As String
		
		Private _郵遞區號 As String
		
		Private _縣市鄉鎮 As String
		
		Private _公司地址 As String
		
		Private _電子信箱 As String
		
		Private _FTP1 As String
		
		Private _FTP2 As String
		
		Private _大圖位置 As String
		
		Private _備註 As String
		
		Private _停用 As Boolean
		
		Private _順序 As System.Nullable(Of Integer)
		
		Private _dbX92公司部門 As EntitySet(Of X92公司部門)
		
    #Region "可延伸性方法定義"
    Partial Private Sub OnLoaded()
    End Sub
    Partial Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
    End Sub
    Partial Private Sub OnCreated()
    End Sub
    Partial Private Sub On序號Changing(ByVal value As Integer)
    End Sub
    Partial Private Sub On序號Changed()
    End Sub
    Partial Private Sub On名稱Changing(ByVal value As String)
    End Sub
    Partial Private Sub On名稱Changed()
    End Sub
    Partial Private Sub On簡稱Changing(ByVal value As String)
    End Sub
    Partial Private Sub On簡稱Changed()
    End Sub
    Partial Private Sub On統一編號Changing(ByVal value As String)
    End Sub
    Partial Private Sub On統一編號Changed()
    End Sub
    Partial Private Sub On電話Changing(ByVal value As String)
    End Sub
    Partial Private Sub On電話Changed()
    End Sub
    Partial Private Sub On傳真Changing(ByVal value As String)
    End Sub
    Partial Private Sub On傳真Changed()
    End Sub
    Partial Private Sub On郵遞區號Changing(ByVal value As String)
    End Sub
    Partial Private Sub On郵遞區號Changed()
    End Sub
    Partial Private Sub On縣市鄉鎮Changing(ByVal value As String)
    End Sub
    Partial Private Sub On縣市鄉鎮Changed()
    End Sub
    Partial Private Sub On公司地址Changing(ByVal value As String)
    End Sub
    Partial Private Sub On公司地址Changed()
    End Sub
    Partial Private Sub On電子信箱Changing(ByVal value As String)
    End Sub
    Partial Private Sub On電子信箱Changed()
    End Sub
    Partial Private Sub OnFTP1Changing(ByVal value As String)
    End Sub
    Partial Private Sub OnFTP1Changed()
    End Sub
    Partial Private Sub OnFTP2Changing(ByVal value As String)
    End Sub
    Partial Private Sub OnFTP2Changed()
    End Sub
    Partial Private Sub On大圖位置Changing(ByVal value As String)
    End Sub
    Partial Private Sub On大圖位置Changed()
    End Sub
    Partial Private Sub On備註Changing(ByVal value As String)
    End Sub
    Partial Private Sub On備註Changed()
    End Sub
    Partial Private Sub On停用Changing(ByVal value As Boolean)
    End Sub
    Partial Private Sub On停用Changed()
    End Sub
    Partial Private Sub On順序Changing(ByVal value As System.Nullable(Of Integer))
    End Sub
    Partial Private Sub On順序Changed()
    End Sub
    #End Region
		
		Public Sub New()
			MyBase.New
			Me._dbX92公司部門 = New EntitySet(Of X92公司部門)(AddressOf Me.attach_dbX92公司部門, AddressOf Me.detach_dbX92公司部門)
			OnCreated
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
		Public Property 序號() As Integer
			Get
				Return Me._序號
			End Get
			Set
				If ((Me._序號 = value)  _
							= false) Then
					Me.On序號Changing(value)
					Me.SendPropertyChanging
					Me._序號 = value
					Me.SendPropertyChanged("序號")
					Me.On序號Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_名稱", DbType:="NVarChar(40)")>  _
		Public Property 名稱() As String
			Get
				Return Me._名稱
			End Get
			Set
				If (String.Equals(Me._名稱, value) = false) Then
					Me.On名稱Changing(value)
					Me.SendPropertyChanging
					Me._名稱 = value
					Me.SendPropertyChanged("名稱")
					Me.On名稱Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簡稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_統一編號", DbType:="VarChar(20)")>  _
		Public Property 統一編號() As String
			Get
				Return Me._統一編號
			End Get
			Set
				If (String.Equals(Me._統一編號, value) = false) Then
					Me.On統一編號Changing(value)
					Me.SendPropertyChanging
					Me._統一編號 = value
					Me.SendPropertyChanged("統一編號")
					Me.On統一編號Changed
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳真", DbType:="NVarChar(24)")>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公司地址", DbType:="NVarChar(60)")>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電子信箱", DbType:="NVarChar(60)")>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FTP1", DbType:="NVarChar(50)")>  _
		Public Property FTP1() As String
			Get
				Return Me._FTP1
			End Get
			Set
				If (String.Equals(Me._FTP1, value) = false) Then
					Me.OnFTP1Changing(value)
					Me.SendPropertyChanging
					Me._FTP1 = value
					Me.SendPropertyChanged("FTP1")
					Me.OnFTP1Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FTP2", DbType:="NVarChar(50)")>  _
		Public Property FTP2() As String
			Get
				Return Me._FTP2
			End Get
			Set
				If (String.Equals(Me._FTP2, value) = false) Then
					Me.OnFTP2Changing(value)
					Me.SendPropertyChanging
					Me._FTP2 = value
					Me.SendPropertyChanged("FTP2")
					Me.OnFTP2Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_大圖位置", DbType:="NVarChar(100)")>  _
		Public Property 大圖位置() As String
			Get
				Return Me._大圖位置
			End Get
			Set
				If (String.Equals(Me._大圖位置, value) = false) Then
					Me.On大圖位置Changing(value)
					Me.SendPropertyChanging
					Me._大圖位置 = value
					Me.SendPropertyChanged("大圖位置")
					Me.On大圖位置Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(100)")>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_停用", DbType:="Bit NOT NULL")>  _
		Public Property 停用() As Boolean
			Get
				Return Me._停用
			End Get
			Set
				If ((Me._停用 = value)  _
							= false) Then
					Me.On停用Changing(value)
					Me.SendPropertyChanging
					Me._停用 = value
					Me.SendPropertyChanged("停用")
					Me.On停用Changed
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
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X91公司資料_X92公司部門", Storage:="_dbX92公司部門", ThisKey:="序號", OtherKey:="X91序號")>  _
		Public Property dbX92公司部門() As EntitySet(Of X92公司部門)
			Get
				Return Me._dbX92公司部門
			End Get
			Set
				Me._dbX92公司部門.Assign(value)
			End Set
		End Property
		
		Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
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
		
		Private Sub attach_dbX92公司部門(ByVal entity As X92公司部門)
			Me.SendPropertyChanging
			entity.vX91公司資料 = Me
		End Sub
		
		Private Sub detach_dbX92公司部門(ByVal entity As X92公司部門)
			Me.SendPropertyChanging
			entity.vX91公司資料 = Nothing
		End Sub
	End Class
	
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X92公司部門")>  _
	Partial Public Class X92公司部門
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
		
		Private _序 As Integer
		
		Private _X91序號 As Integer
		
		Private _部門 As String
		
		Private _電話 As String
		
		Private _傳真 As String
		
		Private _順序 As System.Nullable(Of Integer)
		
		Private _dbX01人事資料 As EntitySet(Of X01人事資料)
		
		Private _vX91公司資料 As EntityRef(Of X91公司資料)
		
    #Region "可延伸性方法定義"
    Partial Private Sub OnLoaded()
    End Sub
    Partial Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
    End Sub
    Partial Private Sub OnCreated()
    End Sub
    Partial Private Sub On序Changing(ByVal value As Integer)
    End Sub
    Partial Private Sub On序Changed()
    End Sub
    Partial Private Sub OnX91序號Changing(ByVal value As Integer)
    End Sub
    Partial Private Sub OnX91序號Changed()
    End Sub
    Partial Private Sub On部門Changing(ByVal value As String)
    End Sub
    Partial Private Sub On部門Changed()
    End Sub
    Partial Private Sub On電話Changing(ByVal value As String)
    End Sub
    Partial Private Sub On電話Changed()
    End Sub
    Partial Private Sub On傳真Changing(ByVal value As String)
    End Sub
    Partial Private Sub On傳真Changed()
    End Sub
    Partial Private Sub On順序Changing(ByVal value As System.Nullable(Of Integer))
    End Sub
    Partial Private Sub On順序Changed()
    End Sub
    #End Region
		
		Public Sub New()
			MyBase.New
			Me._dbX01人事資料 = New EntitySet(Of X01人事資料)(AddressOf Me.attach_dbX01人事資料, AddressOf Me.detach_dbX01人事資料)
			Me._vX91公司資料 = New EntityRef(Of X91公司資料)()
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X91序號", DbType:="Int NOT NULL")>  _
		Public Property X91序號() As Integer
			Get
				Return Me._X91序號
			End Get
			Set
				If ((Me._X91序號 = value)  _
							= false) Then
					If Me._vX91公司資料.HasLoadedOrAssignedValue Then
						Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
					End If
					Me.OnX91序號Changing(value)
					Me.SendPropertyChanging
					Me._X91序號 = value
					Me.SendPropertyChanged("X91序號")
					Me.OnX91序號Changed
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_部門", DbType:="NVarChar(20) NOT NULL", CanBeNull:=false)>  _
		Public Property 部門() As String
			Get
				Return Me._部門
			End Get
			Set
				If (String.Equals(Me._部門, value) = false) Then
					Me.On部門Changing(value)
					Me.SendPropertyChanging
					Me._部門 = value
					Me.SendPropertyChanged("部門")
					Me.On部門Changed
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳真", DbType:="NVarChar(24)")>  _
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
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X92公司部門_X01人事資料", Storage:="_dbX01人事資料", ThisKey:="序", OtherKey:="部門")>  _
		Public Property dbX01人事資料() As EntitySet(Of X01人事資料)
			Get
				Return Me._dbX01人事資料
			End Get
			Set
				Me._dbX01人事資料.Assign(value)
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X91公司資料_X92公司部門", Storage:="_vX91公司資料", ThisKey:="X91序號", OtherKey:="序號", IsForeignKey:=true)>  _
		Public Property vX91公司資料() As X91公司資料
			Get
				Return Me._vX91公司資料.Entity
			End Get
			Set
				Dim previousValue As X91公司資料 = Me._vX91公司資料.Entity
				If ((Object.Equals(previousValue, value) = false)  _
							OrElse (Me._vX91公司資料.HasLoadedOrAssignedValue = false)) Then
					Me.SendPropertyChanging
					If (Not (previousValue) Is Nothing) Then
						Me._vX91公司資料.Entity = Nothing
						previousValue.dbX92公司部門.Remove(Me)
					End If
					Me._vX91公司資料.Entity = value
					If (Not (value) Is Nothing) Then
						value.dbX92公司部門.Add(Me)
						Me._X91序號 = value.序號
					Else
						Me._X91序號 = CType(Nothing,Integer)
					End If
					Me.SendPropertyChanged("vX91公司資料")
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
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
			If (Not (Me.PropertyChangedEvent) Is Nothing) Then
				RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
			End If
		End Sub
		
		Private Sub attach_dbX01人事資料(ByVal entity As X01人事資料)
			Me.SendPropertyChanging
			entity.vX92公司部門 = Me
		End Sub
		
		Private Sub detach_dbX01人事資料(ByVal entity As X01人事資料)
			Me.SendPropertyChanging
			entity.vX92公司部門 = Nothing
		End Sub
	End Class
End Namespace
