Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
Imports System.ComponentModel
Namespace A4工單
	
	<Table(Name:="POrder.O3B另計費用")>  _
	Public Class O3B另計費用
		Implements INotifyPropertyChanging, INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
		Private _序 As Integer
		
		Private _O2序號 As System.Nullable(Of Integer)
		
		Private _大圖另計 As System.Nullable(Of Byte)
		
		Private _項目 As String
		
		Private _摘要 As String
		
		Private _尺寸 As String
		
		Private _單價 As Decimal
		
		Private _數量 As Integer
		
		Private _單位 As String
		
		Private _金額 As Decimal
		
		Private _PB2序號 As System.Nullable(Of Integer)
		
		Private _PB3序號 As System.Nullable(Of Integer)
		
		Private _基本價 As System.Nullable(Of Decimal)
		
		Private _計價基數 As System.Nullable(Of Integer)
		
		Private _v工單製作金額 As EntityRef(Of VWA工單製作金額)
		
		Public Sub New()
			MyBase.New
			Me._v工單製作金額 = Nothing
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
		Public Property 序 As Integer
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2序號", DbType:="Int")>  _
		Public Property O2序號 As System.Nullable(Of Integer)
			Get
				Return Me._O2序號
			End Get
			Set
				If (Me._O2序號.Equals(value) = false) Then
					If Me._v工單製作金額.HasLoadedOrAssignedValue Then
						Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
					End If
					Me.SendPropertyChanging
					Me._O2序號 = value
					Me.SendPropertyChanged("O2序號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_大圖另計", DbType:="TinyInt")>  _
		Public Property 大圖另計 As System.Nullable(Of Byte)
			Get
				Return Me._大圖另計
			End Get
			Set
				If (Me._大圖另計.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._大圖另計 = value
					Me.SendPropertyChanged("大圖另計")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目", DbType:="NVarChar(50)")>  _
		Public Property 項目 As String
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="NVarChar(50)")>  _
		Public Property 摘要 As String
			Get
				Return Me._摘要
			End Get
			Set
				If (String.Equals(Me._摘要, value) = false) Then
					Me.SendPropertyChanging
					Me._摘要 = value
					Me.SendPropertyChanged("摘要")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_尺寸", DbType:="NVarChar(18)")>  _
		Public Property 尺寸 As String
			Get
				Return Me._尺寸
			End Get
			Set
				If (String.Equals(Me._尺寸, value) = false) Then
					Me.SendPropertyChanging
					Me._尺寸 = value
					Me.SendPropertyChanged("尺寸")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價", DbType:="SmallMoney NOT NULL")>  _
		Public Property 單價 As Decimal
			Get
				Return Me._單價
			End Get
			Set
				If ((Me._單價 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._單價 = value
					Me.SendPropertyChanged("單價")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Int NOT NULL")>  _
		Public Property 數量 As Integer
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")>  _
		Public Property 單位 As String
			Get
				Return Me._單位
			End Get
			Set
				If (String.Equals(Me._單位, value) = false) Then
					Me.SendPropertyChanging
					Me._單位 = value
					Me.SendPropertyChanged("單位")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money NOT NULL")>  _
		Public Property 金額 As Decimal
			Get
				Return Me._金額
			End Get
			Set
				If ((Me._金額 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._金額 = value
					Me.SendPropertyChanged("金額")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PB2序號", DbType:="Int")>  _
		Public Property PB2序號 As System.Nullable(Of Integer)
			Get
				Return Me._PB2序號
			End Get
			Set
				If (Me._PB2序號.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._PB2序號 = value
					Me.SendPropertyChanged("PB2序號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PB3序號", DbType:="Int")>  _
		Public Property PB3序號 As System.Nullable(Of Integer)
			Get
				Return Me._PB3序號
			End Get
			Set
				If (Me._PB3序號.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._PB3序號 = value
					Me.SendPropertyChanged("PB3序號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價", DbType:="SmallMoney")>  _
		Public Property 基本價 As System.Nullable(Of Decimal)
			Get
				Return Me._基本價
			End Get
			Set
				If (Me._基本價.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._基本價 = value
					Me.SendPropertyChanged("基本價")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價基數", DbType:="Int")>  _
		Public Property 計價基數 As System.Nullable(Of Integer)
			Get
				Return Me._計價基數
			End Get
			Set
				If (Me._計價基數.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._計價基數 = value
					Me.SendPropertyChanged("計價基數")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VWA工單製作金額_O3B另計費用", Storage:="_v工單製作金額", ThisKey:="O2序號", OtherKey:="O2序號", IsForeignKey:=true)>  _
		Public Property v工單製作金額 As VWA工單製作金額
			Get
				Return Me._v工單製作金額.Entity
			End Get
			Set
				Dim previousValue As VWA工單製作金額 = Me._v工單製作金額.Entity
				If ((Object.Equals(previousValue, value) = false)  _
							OrElse (Me._v工單製作金額.HasLoadedOrAssignedValue = false)) Then
					Me.SendPropertyChanging
					If (Not (previousValue) Is Nothing) Then
						Me._v工單製作金額.Entity = Nothing
						previousValue.dbO3B另計.Remove(Me)
					End If
					Me._v工單製作金額.Entity = value
					If (Not (value) Is Nothing) Then
						value.dbO3B另計.Add(Me)
						Me._O2序號 = value.O2序號
					Else
						Me._O2序號 = CType(Nothing,Integer?)
					End If
					Me.SendPropertyChanged("v工單製作金額")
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
	
	<Table(Name:="dbo.VCA工單完成率")>  _
	Public Class VCA工單完成率
		Implements INotifyPropertyChanging, INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
		Private _工單編號 As String
		
		Private _筆數 As System.Nullable(Of Integer)
		
		Private _未完工 As System.Nullable(Of Integer)
		
		Private _完工率 As System.Nullable(Of Integer)
		
		Private _最近完工 As System.Nullable(Of Date)
		
		Public Sub New()
			MyBase.New
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
		Public Property 工單編號 As String
			Get
				Return Me._工單編號
			End Get
			Set
				If (String.Equals(Me._工單編號, value) = false) Then
					Me.SendPropertyChanging
					Me._工單編號 = value
					Me.SendPropertyChanged("工單編號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_筆數", DbType:="Int")>  _
		Public Property 筆數 As System.Nullable(Of Integer)
			Get
				Return Me._筆數
			End Get
			Set
				If (Me._筆數.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._筆數 = value
					Me.SendPropertyChanged("筆數")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未完工", DbType:="Int")>  _
		Public Property 未完工 As System.Nullable(Of Integer)
			Get
				Return Me._未完工
			End Get
			Set
				If (Me._未完工.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._未完工 = value
					Me.SendPropertyChanged("未完工")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完工率", DbType:="Int")>  _
		Public Property 完工率 As System.Nullable(Of Integer)
			Get
				Return Me._完工率
			End Get
			Set
				If (Me._完工率.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._完工率 = value
					Me.SendPropertyChanged("完工率")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_最近完工", DbType:="SmallDateTime")>  _
		Public Property 最近完工 As System.Nullable(Of Date)
			Get
				Return Me._最近完工
			End Get
			Set
				If (Me._最近完工.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._最近完工 = value
					Me.SendPropertyChanged("最近完工")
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
	
	<Table(Name:="dbo.VCB工單入庫率")>  _
	Public Class VCB工單入庫率
		Implements INotifyPropertyChanging, INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
		Private _工單編號 As String
		
		Private _O2序號 As System.Nullable(Of Integer)
		
		Private _預交日期 As System.Nullable(Of Date)
		
		Private _筆數 As System.Nullable(Of Integer)
		
		Private _已入庫 As System.Nullable(Of Integer)
		
		Private _入庫率 As System.Nullable(Of Integer)
		
		Private _進度出貨 As Integer
		
		Public Sub New()
			MyBase.New
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
		Public Property 工單編號 As String
			Get
				Return Me._工單編號
			End Get
			Set
				If (String.Equals(Me._工單編號, value) = false) Then
					Me.SendPropertyChanging
					Me._工單編號 = value
					Me.SendPropertyChanged("工單編號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2序號", DbType:="Int")>  _
		Public Property O2序號 As System.Nullable(Of Integer)
			Get
				Return Me._O2序號
			End Get
			Set
				If (Me._O2序號.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._O2序號 = value
					Me.SendPropertyChanged("O2序號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預交日期", DbType:="SmallDateTime")>  _
		Public Property 預交日期 As System.Nullable(Of Date)
			Get
				Return Me._預交日期
			End Get
			Set
				If (Me._預交日期.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._預交日期 = value
					Me.SendPropertyChanged("預交日期")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_筆數", DbType:="Int")>  _
		Public Property 筆數 As System.Nullable(Of Integer)
			Get
				Return Me._筆數
			End Get
			Set
				If (Me._筆數.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._筆數 = value
					Me.SendPropertyChanged("筆數")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已入庫", DbType:="Int")>  _
		Public Property 已入庫 As System.Nullable(Of Integer)
			Get
				Return Me._已入庫
			End Get
			Set
				If (Me._已入庫.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._已入庫 = value
					Me.SendPropertyChanged("已入庫")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_入庫率", DbType:="Int")>  _
		Public Property 入庫率 As System.Nullable(Of Integer)
			Get
				Return Me._入庫率
			End Get
			Set
				If (Me._入庫率.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._入庫率 = value
					Me.SendPropertyChanged("入庫率")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度出貨", DbType:="Int NOT NULL")>  _
		Public Property 進度出貨 As Integer
			Get
				Return Me._進度出貨
			End Get
			Set
				If ((Me._進度出貨 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._進度出貨 = value
					Me.SendPropertyChanged("進度出貨")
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
	
	<Table(Name:="dbo.VXP廠商機台")>  _
	Public Class VXP廠商機台
		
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
		
		Private _營業稅別 As Integer
		
		Private _結帳日 As Byte
		
		Private _發包方式 As Integer
		
		Private _營業稅率 As System.Nullable(Of Decimal)
		
		Private _帳款幣別 As System.Nullable(Of Byte)
		
		Private _暫停交易 As System.Nullable(Of Date)
		
		Private _採購備註 As String
		
		Private _廠商表尾 As String
		
		Public Sub New()
			MyBase.New
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")>  _
		Public Property 廠商代號 As String
			Get
				Return Me._廠商代號
			End Get
			Set
				If (String.Equals(Me._廠商代號, value) = false) Then
					Me._廠商代號 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
		Public Property 廠商簡稱 As String
			Get
				Return Me._廠商簡稱
			End Get
			Set
				If (String.Equals(Me._廠商簡稱, value) = false) Then
					Me._廠商簡稱 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商寶號", DbType:="NVarChar(40)")>  _
		Public Property 廠商寶號 As String
			Get
				Return Me._廠商寶號
			End Get
			Set
				If (String.Equals(Me._廠商寶號, value) = false) Then
					Me._廠商寶號 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商分類", DbType:="NVarChar(60)")>  _
		Public Property 廠商分類 As String
			Get
				Return Me._廠商分類
			End Get
			Set
				If (String.Equals(Me._廠商分類, value) = false) Then
					Me._廠商分類 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_支票抬頭", DbType:="NVarChar(40)")>  _
		Public Property 支票抬頭 As String
			Get
				Return Me._支票抬頭
			End Get
			Set
				If (String.Equals(Me._支票抬頭, value) = false) Then
					Me._支票抬頭 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票抬頭", DbType:="NVarChar(40)")>  _
		Public Property 發票抬頭 As String
			Get
				Return Me._發票抬頭
			End Get
			Set
				If (String.Equals(Me._發票抬頭, value) = false) Then
					Me._發票抬頭 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_統一編號", DbType:="VarChar(20)")>  _
		Public Property 統一編號 As String
			Get
				Return Me._統一編號
			End Get
			Set
				If (String.Equals(Me._統一編號, value) = false) Then
					Me._統一編號 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_負責人", DbType:="NVarChar(8)")>  _
		Public Property 負責人 As String
			Get
				Return Me._負責人
			End Get
			Set
				If (String.Equals(Me._負責人, value) = false) Then
					Me._負責人 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電話", DbType:="NVarChar(32)")>  _
		Public Property 電話 As String
			Get
				Return Me._電話
			End Get
			Set
				If (String.Equals(Me._電話, value) = false) Then
					Me._電話 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳真", DbType:="NVarChar(32)")>  _
		Public Property 傳真 As String
			Get
				Return Me._傳真
			End Get
			Set
				If (String.Equals(Me._傳真, value) = false) Then
					Me._傳真 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_接洽人員", DbType:="NVarChar(MAX)")>  _
		Public Property 接洽人員 As String
			Get
				Return Me._接洽人員
			End Get
			Set
				If (String.Equals(Me._接洽人員, value) = false) Then
					Me._接洽人員 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_郵遞區號", DbType:="VarChar(6)")>  _
		Public Property 郵遞區號 As String
			Get
				Return Me._郵遞區號
			End Get
			Set
				If (String.Equals(Me._郵遞區號, value) = false) Then
					Me._郵遞區號 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_縣市鄉鎮", DbType:="NVarChar(20)")>  _
		Public Property 縣市鄉鎮 As String
			Get
				Return Me._縣市鄉鎮
			End Get
			Set
				If (String.Equals(Me._縣市鄉鎮, value) = false) Then
					Me._縣市鄉鎮 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公司地址", DbType:="NVarChar(60)")>  _
		Public Property 公司地址 As String
			Get
				Return Me._公司地址
			End Get
			Set
				If (String.Equals(Me._公司地址, value) = false) Then
					Me._公司地址 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公司網址", DbType:="NVarChar(60)")>  _
		Public Property 公司網址 As String
			Get
				Return Me._公司網址
			End Get
			Set
				If (String.Equals(Me._公司網址, value) = false) Then
					Me._公司網址 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電子信箱", DbType:="NVarChar(60)")>  _
		Public Property 電子信箱 As String
			Get
				Return Me._電子信箱
			End Get
			Set
				If (String.Equals(Me._電子信箱, value) = false) Then
					Me._電子信箱 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(MAX)")>  _
		Public Property 備註 As String
			Get
				Return Me._備註
			End Get
			Set
				If (String.Equals(Me._備註, value) = false) Then
					Me._備註 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅別", DbType:="Int NOT NULL")>  _
		Public Property 營業稅別 As Integer
			Get
				Return Me._營業稅別
			End Get
			Set
				If ((Me._營業稅別 = value)  _
							= false) Then
					Me._營業稅別 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結帳日", DbType:="TinyInt NOT NULL")>  _
		Public Property 結帳日 As Byte
			Get
				Return Me._結帳日
			End Get
			Set
				If ((Me._結帳日 = value)  _
							= false) Then
					Me._結帳日 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發包方式", DbType:="Int NOT NULL")>  _
		Public Property 發包方式 As Integer
			Get
				Return Me._發包方式
			End Get
			Set
				If ((Me._發包方式 = value)  _
							= false) Then
					Me._發包方式 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅率", DbType:="Decimal(5,2)")>  _
		Public Property 營業稅率 As System.Nullable(Of Decimal)
			Get
				Return Me._營業稅率
			End Get
			Set
				If (Me._營業稅率.Equals(value) = false) Then
					Me._營業稅率 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt")>  _
		Public Property 帳款幣別 As System.Nullable(Of Byte)
			Get
				Return Me._帳款幣別
			End Get
			Set
				If (Me._帳款幣別.Equals(value) = false) Then
					Me._帳款幣別 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_暫停交易", DbType:="Date")>  _
		Public Property 暫停交易 As System.Nullable(Of Date)
			Get
				Return Me._暫停交易
			End Get
			Set
				If (Me._暫停交易.Equals(value) = false) Then
					Me._暫停交易 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購備註", DbType:="NVarChar(MAX)")>  _
		Public Property 採購備註 As String
			Get
				Return Me._採購備註
			End Get
			Set
				If (String.Equals(Me._採購備註, value) = false) Then
					Me._採購備註 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商表尾", DbType:="NVarChar(MAX)")>  _
		Public Property 廠商表尾 As String
			Get
				Return Me._廠商表尾
			End Get
			Set
				If (String.Equals(Me._廠商表尾, value) = false) Then
					Me._廠商表尾 = value
				End If
			End Set
		End Property
	End Class
	
End Namespace
