Option Strict On
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Namespace A13廠商
<Table(Name:="dbo.X21廠商資料")>  _
Partial Public Class X21廠商資料
	
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _廠商代號 As String
	
	Private _廠商簡稱 As String
	
	Private _廠商寶號 As String
	
	Private _廠商分類 As String
	
	Private _支票抬頭 As String
	
	Private _發票抬頭 As String
	
	Private _統一編號 As String
	
	Private _負責人 As String
	
	Private _電話 As String
	
	Private _傳真 As String
	
	Private _接洽人員 As String
	
	Private _郵遞區號 As String
	
	Private _縣市鄉鎮 As String
	
	Private _公司地址 As String
	
	Private _公司網址 As String
	
	Private _電子信箱 As String
	
	Private _備註 As String
	
	Private _營業稅別 As Byte
	
	Private _營業稅率 As Decimal
	
	Private _帳款幣別 As Byte
	
	Private _結帳日 As Byte
	
	Private _發包方式 As Byte
	
	Private _暫停交易 As System.Nullable(Of Date)
	
	Private _標示圖 As System.Data.Linq.Binary
	
	Private _採購備註 As String
	
	Private _廠商表尾 As String
	
	Private _db帳務 As EntitySet(Of X23廠商帳務)
	
    Public Sub New()
      MyBase.New
      Me._db帳務 = New EntitySet(Of X23廠商帳務)(AddressOf Me.attach_db帳務, AddressOf Me.detach_db帳務)
    End Sub
	
	<Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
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
	
	<Column(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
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
	
	<Column(Storage:="_廠商寶號", DbType:="NVarChar(40)")>  _
	Public Property 廠商寶號() As String
		Get
			Return Me._廠商寶號
		End Get
		Set
			If (String.Equals(Me._廠商寶號, value) = false) Then
				Me.SendPropertyChanging
				Me._廠商寶號 = value
				Me.SendPropertyChanged("廠商寶號")
			End If
		End Set
	End Property
	
	<Column(Storage:="_廠商分類", DbType:="NVarChar(200)")>  _
	Public Property 廠商分類() As String
		Get
			Return Me._廠商分類
		End Get
		Set
			If (String.Equals(Me._廠商分類, value) = false) Then
				Me.SendPropertyChanging
				Me._廠商分類 = value
				Me.SendPropertyChanged("廠商分類")
			End If
		End Set
	End Property
	
	<Column(Storage:="_支票抬頭", DbType:="NVarChar(40)")>  _
	Public Property 支票抬頭() As String
		Get
			Return Me._支票抬頭
		End Get
		Set
			If (String.Equals(Me._支票抬頭, value) = false) Then
				Me.SendPropertyChanging
				Me._支票抬頭 = value
				Me.SendPropertyChanged("支票抬頭")
			End If
		End Set
	End Property
	
	<Column(Storage:="_發票抬頭", DbType:="NVarChar(40)")>  _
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
	
	<Column(Storage:="_統一編號", DbType:="VarChar(20)")>  _
	Public Property 統一編號() As String
		Get
			Return Me._統一編號
		End Get
		Set
			If (String.Equals(Me._統一編號, value) = false) Then
				Me.SendPropertyChanging
				Me._統一編號 = value
				Me.SendPropertyChanged("統一編號")
			End If
		End Set
	End Property
	
	<Column(Storage:="_負責人", DbType:="NVarChar(8)")>  _
	Public Property 負責人() As String
		Get
			Return Me._負責人
		End Get
		Set
			If (String.Equals(Me._負責人, value) = false) Then
				Me.SendPropertyChanging
				Me._負責人 = value
				Me.SendPropertyChanged("負責人")
			End If
		End Set
	End Property
	
	<Column(Storage:="_電話", DbType:="NVarChar(32)")>  _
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
	
	<Column(Storage:="_傳真", DbType:="NVarChar(32)")>  _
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
	
	<Column(Storage:="_接洽人員", DbType:="NVarChar(MAX)")>  _
	Public Property 接洽人員() As String
		Get
			Return Me._接洽人員
		End Get
		Set
			If (String.Equals(Me._接洽人員, value) = false) Then
				Me.SendPropertyChanging
				Me._接洽人員 = value
				Me.SendPropertyChanged("接洽人員")
			End If
		End Set
	End Property
	
	<Column(Storage:="_郵遞區號", DbType:="VarChar(6)")>  _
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
	
	<Column(Storage:="_縣市鄉鎮", DbType:="NVarChar(20)")>  _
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
	
	<Column(Storage:="_公司地址", DbType:="NVarChar(60)")>  _
	Public Property 公司地址() As String
		Get
			Return Me._公司地址
		End Get
		Set
			If (String.Equals(Me._公司地址, value) = false) Then
				Me.SendPropertyChanging
				Me._公司地址 = value
				Me.SendPropertyChanged("公司地址")
			End If
		End Set
	End Property
	
	<Column(Storage:="_公司網址", DbType:="NVarChar(60)")>  _
	Public Property 公司網址() As String
		Get
			Return Me._公司網址
		End Get
		Set
			If (String.Equals(Me._公司網址, value) = false) Then
				Me.SendPropertyChanging
				Me._公司網址 = value
				Me.SendPropertyChanged("公司網址")
			End If
		End Set
	End Property
	
	<Column(Storage:="_電子信箱", DbType:="NVarChar(60)")>  _
	Public Property 電子信箱() As String
		Get
			Return Me._電子信箱
		End Get
		Set
			If (String.Equals(Me._電子信箱, value) = false) Then
				Me.SendPropertyChanging
				Me._電子信箱 = value
				Me.SendPropertyChanged("電子信箱")
			End If
		End Set
	End Property
	
	<Column(Storage:="_備註", DbType:="NVarChar(MAX)")>  _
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
	
	<Column(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")>  _
	Public Property 營業稅別() As Byte
		Get
			Return Me._營業稅別
		End Get
		Set
			If ((Me._營業稅別 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._營業稅別 = value
				Me.SendPropertyChanged("營業稅別")
			End If
		End Set
	End Property
	
	<Column(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")>  _
	Public Property 營業稅率() As Decimal
		Get
			Return Me._營業稅率
		End Get
		Set
			If ((Me._營業稅率 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._營業稅率 = value
				Me.SendPropertyChanged("營業稅率")
			End If
		End Set
	End Property
	
	<Column(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL")>  _
	Public Property 帳款幣別() As Byte
		Get
			Return Me._帳款幣別
		End Get
		Set
			If ((Me._帳款幣別 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._帳款幣別 = value
				Me.SendPropertyChanged("帳款幣別")
			End If
		End Set
	End Property
	
	<Column(Storage:="_結帳日", DbType:="TinyInt NOT NULL")>  _
	Public Property 結帳日() As Byte
		Get
			Return Me._結帳日
		End Get
		Set
			If ((Me._結帳日 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._結帳日 = value
				Me.SendPropertyChanged("結帳日")
			End If
		End Set
	End Property
	
	<Column(Storage:="_發包方式", DbType:="TinyInt NOT NULL")>  _
	Public Property 發包方式() As Byte
		Get
			Return Me._發包方式
		End Get
		Set
			If ((Me._發包方式 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._發包方式 = value
				Me.SendPropertyChanged("發包方式")
			End If
		End Set
	End Property
	
	<Column(Storage:="_暫停交易", DbType:="Date")>  _
	Public Property 暫停交易() As System.Nullable(Of Date)
		Get
			Return Me._暫停交易
		End Get
		Set
			If (Me._暫停交易.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._暫停交易 = value
				Me.SendPropertyChanged("暫停交易")
			End If
		End Set
	End Property
	
	<Column(Storage:="_標示圖", DbType:="VarBinary(MAX)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property 標示圖() As System.Data.Linq.Binary
		Get
			Return Me._標示圖
		End Get
		Set
			If (Object.Equals(Me._標示圖, value) = false) Then
				Me.SendPropertyChanging
				Me._標示圖 = value
				Me.SendPropertyChanged("標示圖")
			End If
		End Set
	End Property
	
	<Column(Storage:="_採購備註", DbType:="NVarChar(MAX)")>  _
	Public Property 採購備註() As String
		Get
			Return Me._採購備註
		End Get
		Set
			If (String.Equals(Me._採購備註, value) = false) Then
				Me.SendPropertyChanging
				Me._採購備註 = value
				Me.SendPropertyChanged("採購備註")
			End If
		End Set
	End Property
	
	<Column(Storage:="_廠商表尾", DbType:="NVarChar(MAX)")>  _
	Public Property 廠商表尾() As String
		Get
			Return Me._廠商表尾
		End Get
		Set
			If (String.Equals(Me._廠商表尾, value) = false) Then
				Me.SendPropertyChanging
				Me._廠商表尾 = value
				Me.SendPropertyChanged("廠商表尾")
			End If
		End Set
	End Property
	
	<Association(Name:="X21廠商資料_X23廠商帳務", Storage:="_db帳務", ThisKey:="廠商代號", OtherKey:="廠商代號")>  _
	Public Property db帳務() As EntitySet(Of X23廠商帳務)
		Get
			Return Me._db帳務
		End Get
		Set
			Me._db帳務.Assign(value)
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
	
	Private Sub attach_db帳務(ByVal entity As X23廠商帳務)
		Me.SendPropertyChanging
		entity.v廠商 = Me
	End Sub
	
	Private Sub detach_db帳務(ByVal entity As X23廠商帳務)
		Me.SendPropertyChanging
		entity.v廠商 = Nothing
	End Sub
End Class

<Table(Name:="dbo.X23廠商帳務")>  _
Partial Public Class X23廠商帳務
	
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _廠商代號 As String
	
	Private _月份 As String
	
	Private _備註 As String
	
	Private _關帳 As Boolean
	
	Private _沖銷 As Boolean
	
	Private _v廠商 As EntityRef(Of X21廠商資料)
	
    Public Sub New()
      MyBase.New
      Me._v廠商 = CType(Nothing,EntityRef(Of X21廠商資料))
    End Sub
	
	<Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
	Public Property 廠商代號() As String
		Get
			Return Me._廠商代號
		End Get
		Set
			If (String.Equals(Me._廠商代號, value) = false) Then
				If Me._v廠商.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._廠商代號 = value
				Me.SendPropertyChanged("廠商代號")
			End If
		End Set
	End Property
	
	<Column(Storage:="_月份", DbType:="Char(4) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
	Public Property 月份() As String
		Get
			Return Me._月份
		End Get
		Set
			If (String.Equals(Me._月份, value) = false) Then
				Me.SendPropertyChanging
				Me._月份 = value
				Me.SendPropertyChanged("月份")
			End If
		End Set
	End Property
	
	<Column(Storage:="_備註", DbType:="NVarChar(MAX)")>  _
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
	
	<Column(Storage:="_關帳", DbType:="Bit NOT NULL")>  _
	Public Property 關帳() As Boolean
		Get
			Return Me._關帳
		End Get
		Set
			If ((Me._關帳 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._關帳 = value
				Me.SendPropertyChanged("關帳")
			End If
		End Set
	End Property
	
	<Column(Storage:="_沖銷", DbType:="Bit NOT NULL")>  _
	Public Property 沖銷() As Boolean
		Get
			Return Me._沖銷
		End Get
		Set
			If ((Me._沖銷 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._沖銷 = value
				Me.SendPropertyChanged("沖銷")
			End If
		End Set
	End Property
	
	<Association(Name:="X21廠商資料_X23廠商帳務", Storage:="_v廠商", ThisKey:="廠商代號", OtherKey:="廠商代號", IsForeignKey:=true, DeleteRule:="CASCADE", DeleteOnNull:=true)>  _
	Public Property v廠商() As X21廠商資料
		Get
			Return Me._v廠商.Entity
		End Get
		Set
			Dim previousValue As X21廠商資料 = Me._v廠商.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._v廠商.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._v廠商.Entity = Nothing
					previousValue.db帳務.Remove(Me)
				End If
				Me._v廠商.Entity = value
				If (Not (value) Is Nothing) Then
					value.db帳務.Add(Me)
					Me._廠商代號 = value.廠商代號
				Else
					Me._廠商代號 = CType(Nothing,String)
				End If
				Me.SendPropertyChanged("v廠商")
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
End Class
End Namespace
