Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Namespace DC54
	
	<Table(Name:="Gra.D22出貨明細V")>  _
	Public Class D22出貨明細V
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
		Private _D22序號 As Integer
		
		Private _出貨單號 As Integer
		
		Private _裝箱號碼 As Integer
		
		Private _順序 As Integer
		
		Private _D11序號 As Integer
		
		Private _D12序號 As Integer
		
		Private _訂單號碼 As String
		
		Private _接洽人員 As String
		
		Private _入單來源 As Nullable(Of Integer)
		
		Private _訂單類別 As Nullable(Of Byte)
		
		Private _訂單日期 As Nullable(Of Date)
		
		Private _品名 As String
		
		Private _摘要 As String
		
		Private _說明 As String
		
		Private _備註 As String
		
		Private _單位 As String
		
		Private _單價 As Decimal
		
		Private _數量 As Decimal
		
		Private _模數 As Decimal
		
		Private _組數 As Decimal
		
		Private _金額 As Decimal
		
		Private _預交日期 As Nullable(Of Date)
		
		Private _早班車 As Nullable(Of Boolean)
		
		Private _訂單控制 As Nullable(Of Byte)
		
		Private _急件 As Nullable(Of Boolean)
		
		Private _審稿人員 As Nullable(Of Integer)
		
		Private _審稿姓名 As String
		
		Private _M1序號 As Integer
		
		Private _案名 As String
		
		Private _序5碼 As String
		
		Private _小計 As Decimal
		
		Private _訂單金額 As Decimal
		
		Private _出貨日期 As Date
		
		Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Public Sub New()
			MyBase.New
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D22序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
		Public Property D22序號() As Integer
			Get
				Return Me._D22序號
			End Get
			Set
				If ((Me._D22序號 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._D22序號 = value
					Me.SendPropertyChanged("D22序號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨單號", DbType:="Int NOT NULL")>  _
		Public Property 出貨單號() As Integer
			Get
				Return Me._出貨單號
			End Get
			Set
				If ((Me._出貨單號 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._出貨單號 = value
					Me.SendPropertyChanged("出貨單號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裝箱號碼", DbType:="Int NOT NULL")>  _
		Public Property 裝箱號碼() As Integer
			Get
				Return Me._裝箱號碼
			End Get
			Set
				If ((Me._裝箱號碼 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._裝箱號碼 = value
					Me.SendPropertyChanged("裝箱號碼")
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D11序號", DbType:="Int NOT NULL")>  _
		Public Property D11序號() As Integer
			Get
				Return Me._D11序號
			End Get
			Set
				If ((Me._D11序號 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._D11序號 = value
					Me.SendPropertyChanged("D11序號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D12序號", DbType:="Int NOT NULL")>  _
		Public Property D12序號() As Integer
			Get
				Return Me._D12序號
			End Get
			Set
				If ((Me._D12序號 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._D12序號 = value
					Me.SendPropertyChanged("D12序號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單號碼", DbType:="VarChar(20)")>  _
		Public Property 訂單號碼() As String
			Get
				Return Me._訂單號碼
			End Get
			Set
				If (String.Equals(Me._訂單號碼, value) = false) Then
					Me.SendPropertyChanging
					Me._訂單號碼 = value
					Me.SendPropertyChanged("訂單號碼")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_接洽人員", DbType:="NVarChar(40)")>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_入單來源", DbType:="Int")>  _
		Public Property 入單來源() As Nullable(Of Integer)
			Get
				Return Me._入單來源
			End Get
			Set
				If (Me._入單來源.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._入單來源 = value
					Me.SendPropertyChanged("入單來源")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單類別", DbType:="TinyInt")>  _
		Public Property 訂單類別() As Nullable(Of Byte)
			Get
				Return Me._訂單類別
			End Get
			Set
				If (Me._訂單類別.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._訂單類別 = value
					Me.SendPropertyChanged("訂單類別")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單日期", DbType:="DateTime")>  _
		Public Property 訂單日期() As Nullable(Of Date)
			Get
				Return Me._訂單日期
			End Get
			Set
				If (Me._訂單日期.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._訂單日期 = value
					Me.SendPropertyChanged("訂單日期")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名", DbType:="NVarChar(200)")>  _
		Public Property 品名() As String
			Get
				Return Me._品名
			End Get
			Set
				If (String.Equals(Me._品名, value) = false) Then
					Me.SendPropertyChanging
					Me._品名 = value
					Me.SendPropertyChanged("品名")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="NVarChar(200)")>  _
		Public Property 摘要() As String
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_說明", DbType:="NVarChar(200)")>  _
		Public Property 說明() As String
			Get
				Return Me._說明
			End Get
			Set
				If (String.Equals(Me._說明, value) = false) Then
					Me.SendPropertyChanging
					Me._說明 = value
					Me.SendPropertyChanged("說明")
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")>  _
		Public Property 單位() As String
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價", DbType:="Money NOT NULL")>  _
		Public Property 單價() As Decimal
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Money NOT NULL")>  _
		Public Property 數量() As Decimal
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_模數", DbType:="Money NOT NULL")>  _
		Public Property 模數() As Decimal
			Get
				Return Me._模數
			End Get
			Set
				If ((Me._模數 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._模數 = value
					Me.SendPropertyChanged("模數")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_組數", DbType:="Money NOT NULL")>  _
		Public Property 組數() As Decimal
			Get
				Return Me._組數
			End Get
			Set
				If ((Me._組數 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._組數 = value
					Me.SendPropertyChanged("組數")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money NOT NULL")>  _
		Public Property 金額() As Decimal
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預交日期", DbType:="DateTime")>  _
		Public Property 預交日期() As Nullable(Of Date)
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_早班車", DbType:="Bit")>  _
		Public Property 早班車() As Nullable(Of Boolean)
			Get
				Return Me._早班車
			End Get
			Set
				If (Me._早班車.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._早班車 = value
					Me.SendPropertyChanged("早班車")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單控制", DbType:="TinyInt")>  _
		Public Property 訂單控制() As Nullable(Of Byte)
			Get
				Return Me._訂單控制
			End Get
			Set
				If (Me._訂單控制.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._訂單控制 = value
					Me.SendPropertyChanged("訂單控制")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_急件", DbType:="Bit")>  _
		Public Property 急件() As Nullable(Of Boolean)
			Get
				Return Me._急件
			End Get
			Set
				If (Me._急件.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._急件 = value
					Me.SendPropertyChanged("急件")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_審稿人員", DbType:="Int")>  _
		Public Property 審稿人員() As Nullable(Of Integer)
			Get
				Return Me._審稿人員
			End Get
			Set
				If (Me._審稿人員.Equals(value) = false) Then
					Me.SendPropertyChanging
					Me._審稿人員 = value
					Me.SendPropertyChanged("審稿人員")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_審稿姓名", DbType:="NVarChar(12)")>  _
		Public Property 審稿姓名() As String
			Get
				Return Me._審稿姓名
			End Get
			Set
				If (String.Equals(Me._審稿姓名, value) = false) Then
					Me.SendPropertyChanging
					Me._審稿姓名 = value
					Me.SendPropertyChanged("審稿姓名")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M1序號", DbType:="Int NOT NULL")>  _
		Public Property M1序號() As Integer
			Get
				Return Me._M1序號
			End Get
			Set
				If ((Me._M1序號 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._M1序號 = value
					Me.SendPropertyChanged("M1序號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_案名", DbType:="NVarChar(250)")>  _
		Public Property 案名() As String
			Get
				Return Me._案名
			End Get
			Set
				If (String.Equals(Me._案名, value) = false) Then
					Me.SendPropertyChanging
					Me._案名 = value
					Me.SendPropertyChanged("案名")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序5碼", DbType:="Char(5)")>  _
		Public Property 序5碼() As String
			Get
				Return Me._序5碼
			End Get
			Set
				If (String.Equals(Me._序5碼, value) = false) Then
					Me.SendPropertyChanging
					Me._序5碼 = value
					Me.SendPropertyChanged("序5碼")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_小計", DbType:="Money NOT NULL")>  _
		Public Property 小計() As Decimal
			Get
				Return Me._小計
			End Get
			Set
				If ((Me._小計 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._小計 = value
					Me.SendPropertyChanged("小計")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單金額", DbType:="Money NOT NULL")>  _
		Public Property 訂單金額() As Decimal
			Get
				Return Me._訂單金額
			End Get
			Set
				If ((Me._訂單金額 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._訂單金額 = value
					Me.SendPropertyChanged("訂單金額")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨日期", DbType:="Date NOT NULL")>  _
		Public Property 出貨日期() As Date
			Get
				Return Me._出貨日期
			End Get
			Set
				If ((Me._出貨日期 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._出貨日期 = value
					Me.SendPropertyChanged("出貨日期")
				End If
			End Set
		End Property
		
		Protected Overridable Sub SendPropertyChanging()
			If ((Me.PropertyChangingEvent Is Nothing)  _
						= false) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
			If ((Me.PropertyChangedEvent Is Nothing)  _
						= false) Then
				RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
			End If
		End Sub
	End Class
	
	<Table(Name:="Gra.D23裝箱號碼")>  _
	Public Class D23裝箱號碼
		Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
		
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		
		Private _裝箱號碼 As Integer
		
		Private _發貨日期 As Date
		
		Private _發貨人員 As Integer
		
		Private _送貨方式 As String
		
		Private _早班車 As Boolean
		
		Private _X12序號 As Integer
		
		Private _XL2序號 As Integer
		
		Private _客戶代號 As String
		
		Private _廠商代號 As String
		
		Private _廠商稅別 As Byte
		
		Private _廠商稅率 As Decimal
		
		Private _應付月份 As String
		
		Private _運費 As Integer
		
		Private _貨號 As String
		
		Private _筆數 As Integer
		
		Private _金額 As Decimal
		
		Private _已匯 As Boolean
		
		Private _件數 As Integer
		
		Private _備註 As String
		
		Private _dbD21出貨單號 As EntitySet(Of D21出貨單號)
		
		Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
		
		Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Public Sub New()
			MyBase.New
			Me._dbD21出貨單號 = New EntitySet(Of D21出貨單號)(AddressOf Me.attach_dbD21出貨單號, AddressOf Me.detach_dbD21出貨單號)
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裝箱號碼", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
		Public Property 裝箱號碼() As Integer
			Get
				Return Me._裝箱號碼
			End Get
			Set
				If ((Me._裝箱號碼 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._裝箱號碼 = value
					Me.SendPropertyChanged("裝箱號碼")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發貨日期", DbType:="Date NOT NULL")>  _
		Public Property 發貨日期() As Date
			Get
				Return Me._發貨日期
			End Get
			Set
				If ((Me._發貨日期 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._發貨日期 = value
					Me.SendPropertyChanged("發貨日期")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發貨人員", DbType:="Int NOT NULL")>  _
		Public Property 發貨人員() As Integer
			Get
				Return Me._發貨人員
			End Get
			Set
				If ((Me._發貨人員 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._發貨人員 = value
					Me.SendPropertyChanged("發貨人員")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨方式", DbType:="NVarChar(30) NOT NULL", CanBeNull:=false)>  _
		Public Property 送貨方式() As String
			Get
				Return Me._送貨方式
			End Get
			Set
				If (String.Equals(Me._送貨方式, value) = false) Then
					Me.SendPropertyChanging
					Me._送貨方式 = value
					Me.SendPropertyChanged("送貨方式")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_早班車", DbType:="Bit NOT NULL")>  _
		Public Property 早班車() As Boolean
			Get
				Return Me._早班車
			End Get
			Set
				If ((Me._早班車 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._早班車 = value
					Me.SendPropertyChanged("早班車")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X12序號", DbType:="Int NOT NULL")>  _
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_XL2序號", DbType:="Int NOT NULL")>  _
		Public Property XL2序號() As Integer
			Get
				Return Me._XL2序號
			End Get
			Set
				If ((Me._XL2序號 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._XL2序號 = value
					Me.SendPropertyChanged("XL2序號")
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商稅別", DbType:="TinyInt NOT NULL")>  _
		Public Property 廠商稅別() As Byte
			Get
				Return Me._廠商稅別
			End Get
			Set
				If ((Me._廠商稅別 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._廠商稅別 = value
					Me.SendPropertyChanged("廠商稅別")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商稅率", DbType:="Decimal(5,2) NOT NULL")>  _
		Public Property 廠商稅率() As Decimal
			Get
				Return Me._廠商稅率
			End Get
			Set
				If ((Me._廠商稅率 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._廠商稅率 = value
					Me.SendPropertyChanged("廠商稅率")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應付月份", DbType:="Char(4) NOT NULL", CanBeNull:=false)>  _
		Public Property 應付月份() As String
			Get
				Return Me._應付月份
			End Get
			Set
				If (String.Equals(Me._應付月份, value) = false) Then
					Me.SendPropertyChanging
					Me._應付月份 = value
					Me.SendPropertyChanged("應付月份")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_運費", DbType:="Int NOT NULL")>  _
		Public Property 運費() As Integer
			Get
				Return Me._運費
			End Get
			Set
				If ((Me._運費 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._運費 = value
					Me.SendPropertyChanged("運費")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_貨號", DbType:="NVarChar(50)")>  _
		Public Property 貨號() As String
			Get
				Return Me._貨號
			End Get
			Set
				If (String.Equals(Me._貨號, value) = false) Then
					Me.SendPropertyChanging
					Me._貨號 = value
					Me.SendPropertyChanged("貨號")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_筆數", DbType:="Int NOT NULL")>  _
		Public Property 筆數() As Integer
			Get
				Return Me._筆數
			End Get
			Set
				If ((Me._筆數 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._筆數 = value
					Me.SendPropertyChanged("筆數")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money NOT NULL")>  _
		Public Property 金額() As Decimal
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
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已匯", DbType:="Bit NOT NULL")>  _
		Public Property 已匯() As Boolean
			Get
				Return Me._已匯
			End Get
			Set
				If ((Me._已匯 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._已匯 = value
					Me.SendPropertyChanged("已匯")
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_件數", DbType:="Int NOT NULL")>  _
		Public Property 件數() As Integer
			Get
				Return Me._件數
			End Get
			Set
				If ((Me._件數 = value)  _
							= false) Then
					Me.SendPropertyChanging
					Me._件數 = value
					Me.SendPropertyChanged("件數")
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
		
		<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="D23裝箱號碼_D21出貨單號", Storage:="_dbD21出貨單號", ThisKey:="裝箱號碼", OtherKey:="裝箱號碼")>  _
		Public Property dbD21出貨單號() As EntitySet(Of D21出貨單號)
			Get
				Return Me._dbD21出貨單號
			End Get
			Set
				Me._dbD21出貨單號.Assign(value)
			End Set
		End Property
		
		Protected Overridable Sub SendPropertyChanging()
			If ((Me.PropertyChangingEvent Is Nothing)  _
						= false) Then
				RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
			End If
		End Sub
		
		Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
			If ((Me.PropertyChangedEvent Is Nothing)  _
						= false) Then
				RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
			End If
		End Sub
		
		Private Sub attach_dbD21出貨單號(ByVal entity As D21出貨單號)
			Me.SendPropertyChanging
			entity.vD23裝箱號碼 = Me
		End Sub
		
		Private Sub detach_dbD21出貨單號(ByVal entity As D21出貨單號)
			Me.SendPropertyChanging
			entity.vD23裝箱號碼 = Nothing
		End Sub
	End Class
	
End Namespace
