Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
Imports Vic

Namespace DC64
<Table(Name:="East.VA14工單流程")>  _
Public Class VA14工單流程
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _D39序號 As Integer
	
	Private _工單編號 As String
	
	Private _工單組別 As Integer
	
	Private _D11序號 As System.Nullable(Of Integer)
	
	Private _D13序號 As Integer
	
	Private _製程順序 As Integer
	
	Private _製程大綱 As Byte
	
	Private _製程名稱 As String
	
	Private _發包方式 As Byte
	
	Private _進度管理 As Boolean
	
	Private _項目順序 As System.Nullable(Of Integer)
	
	Private _項目 As String
	
	Private _計價公式 As Byte
	
	Private _摘要 As String
	
	Private _數量 As String
	
	Private _廠商代號 As String
	
	Private _廠商簡稱 As String
	
	Private _營業稅別 As System.Nullable(Of Byte)
	
	Private _營業稅率 As System.Nullable(Of Decimal)
	
	Private _帳款幣別 As System.Nullable(Of Byte)
	
	Private _完成日期 As System.Nullable(Of Date)
	
	Private _完成數量 As Integer
	
	Private _成本單價1 As Single
	
	Private _成本金額1 As Decimal
	
	Private _成本單價2 As Single
	
	Private _成本金額2 As Decimal
	
	Private _成本單價3 As Single
	
	Private _成本金額3 As Decimal
	
	Private _注意事項 As String
	
	Private _付款備註 As String
	
	Private _製程備註 As String
	
	Private _進度 As Byte
	
	Private _成本單價 As Single
	
	Private _成本金額 As Decimal
	
	Private _指送 As String
	
	Private _已對 As Boolean
	
	Private _應付月份 As String
	
	Private _應付沖銷 As Boolean
	
	Private _磅數 As String
	
	Private _紙別名稱 As String
	
	Private _類別 As String
	
	Private _規格 As String
	
	Private _付印模數 As System.Nullable(Of Decimal)
	
	Private _刀模編號 As String
	
	Private _轉發外 As Boolean
	
	Private _採購日期 As System.Nullable(Of Date)
	
	Private _高图 As String
	
	Private _低图 As String
	
	Private _用版識別 As Byte
	
	Private _D47序號 As Integer
	
	Private _全檢ID模數 As System.Nullable(Of Decimal)
	
	Private _材料客供 As Boolean
	
	Private _基本價 As Integer
	
	Private _X42序號B As System.Nullable(Of Integer)
	
	Private _ID As System.Nullable(Of Integer)
	
	Private _現場注意 As String
	
	Private _X42序號 As System.Nullable(Of Integer)
	
	Private _旗標採購 As Boolean
	
	Private _旗標排程 As Boolean
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D39序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property D39序號() As Integer
		Get
			Return Me._D39序號
		End Get
		Set
			If ((Me._D39序號 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._D39序號 = value
				Me.SendPropertyChanged("D39序號")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false)>  _
	Public Property 工單編號() As String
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單組別", DbType:="Int NOT NULL")>  _
	Public Property 工單組別() As Integer
		Get
			Return Me._工單組別
		End Get
		Set
			If ((Me._工單組別 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._工單組別 = value
				Me.SendPropertyChanged("工單組別")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D11序號", DbType:="Int")>  _
	Public Property D11序號() As System.Nullable(Of Integer)
		Get
			Return Me._D11序號
		End Get
		Set
			If (Me._D11序號.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._D11序號 = value
				Me.SendPropertyChanged("D11序號")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D13序號", DbType:="Int NOT NULL")>  _
	Public Property D13序號() As Integer
		Get
			Return Me._D13序號
		End Get
		Set
			If ((Me._D13序號 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._D13序號 = value
				Me.SendPropertyChanged("D13序號")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程順序", DbType:="Int NOT NULL")>  _
	Public Property 製程順序() As Integer
		Get
			Return Me._製程順序
		End Get
		Set
			If ((Me._製程順序 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._製程順序 = value
				Me.SendPropertyChanged("製程順序")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程大綱", DbType:="TinyInt NOT NULL")>  _
	Public Property 製程大綱() As Byte
		Get
			Return Me._製程大綱
		End Get
		Set
			If ((Me._製程大綱 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._製程大綱 = value
				Me.SendPropertyChanged("製程大綱")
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發包方式", DbType:="TinyInt NOT NULL")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度管理", DbType:="Bit NOT NULL")>  _
	Public Property 進度管理() As Boolean
		Get
			Return Me._進度管理
		End Get
		Set
			If ((Me._進度管理 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._進度管理 = value
				Me.SendPropertyChanged("進度管理")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目順序", DbType:="Int")>  _
	Public Property 項目順序() As System.Nullable(Of Integer)
		Get
			Return Me._項目順序
		End Get
		Set
			If (Me._項目順序.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._項目順序 = value
				Me.SendPropertyChanged("項目順序")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目", DbType:="NVarChar(10)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價公式", DbType:="TinyInt NOT NULL")>  _
	Public Property 計價公式() As Byte
		Get
			Return Me._計價公式
		End Get
		Set
			If ((Me._計價公式 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._計價公式 = value
				Me.SendPropertyChanged("計價公式")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="NVarChar(160)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="NVarChar(20)")>  _
	Public Property 數量() As String
		Get
			Return Me._數量
		End Get
		Set
			If (String.Equals(Me._數量, value) = false) Then
				Me.SendPropertyChanging
				Me._數量 = value
				Me.SendPropertyChanged("數量")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅別", DbType:="TinyInt")>  _
	Public Property 營業稅別() As System.Nullable(Of Byte)
		Get
			Return Me._營業稅別
		End Get
		Set
			If (Me._營業稅別.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._營業稅別 = value
				Me.SendPropertyChanged("營業稅別")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅率", DbType:="Decimal(5,2)")>  _
	Public Property 營業稅率() As System.Nullable(Of Decimal)
		Get
			Return Me._營業稅率
		End Get
		Set
			If (Me._營業稅率.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._營業稅率 = value
				Me.SendPropertyChanged("營業稅率")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt")>  _
	Public Property 帳款幣別() As System.Nullable(Of Byte)
		Get
			Return Me._帳款幣別
		End Get
		Set
			If (Me._帳款幣別.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._帳款幣別 = value
				Me.SendPropertyChanged("帳款幣別")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完成日期", DbType:="Date")>  _
	Public Property 完成日期() As System.Nullable(Of Date)
		Get
			Return Me._完成日期
		End Get
		Set
			If (Me._完成日期.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._完成日期 = value
				Me.SendPropertyChanged("完成日期")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完成數量", DbType:="Int NOT NULL")>  _
	Public Property 完成數量() As Integer
		Get
			Return Me._完成數量
		End Get
		Set
			If ((Me._完成數量 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._完成數量 = value
				Me.SendPropertyChanged("完成數量")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價1", DbType:="Real NOT NULL")>  _
	Public Property 成本單價1() As Single
		Get
			Return Me._成本單價1
		End Get
		Set
			If ((Me._成本單價1 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._成本單價1 = value
				Me.SendPropertyChanged("成本單價1")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額1", DbType:="Money NOT NULL")>  _
	Public Property 成本金額1() As Decimal
		Get
			Return Me._成本金額1
		End Get
		Set
			If ((Me._成本金額1 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._成本金額1 = value
				Me.SendPropertyChanged("成本金額1")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價2", DbType:="Real NOT NULL")>  _
	Public Property 成本單價2() As Single
		Get
			Return Me._成本單價2
		End Get
		Set
			If ((Me._成本單價2 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._成本單價2 = value
				Me.SendPropertyChanged("成本單價2")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額2", DbType:="Money NOT NULL")>  _
	Public Property 成本金額2() As Decimal
		Get
			Return Me._成本金額2
		End Get
		Set
			If ((Me._成本金額2 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._成本金額2 = value
				Me.SendPropertyChanged("成本金額2")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價3", DbType:="Real NOT NULL")>  _
	Public Property 成本單價3() As Single
		Get
			Return Me._成本單價3
		End Get
		Set
			If ((Me._成本單價3 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._成本單價3 = value
				Me.SendPropertyChanged("成本單價3")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額3", DbType:="Money NOT NULL")>  _
	Public Property 成本金額3() As Decimal
		Get
			Return Me._成本金額3
		End Get
		Set
			If ((Me._成本金額3 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._成本金額3 = value
				Me.SendPropertyChanged("成本金額3")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_注意事項", DbType:="NVarChar(200)")>  _
	Public Property 注意事項() As String
		Get
			Return Me._注意事項
		End Get
		Set
			If (String.Equals(Me._注意事項, value) = false) Then
				Me.SendPropertyChanging
				Me._注意事項 = value
				Me.SendPropertyChanged("注意事項")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付款備註", DbType:="NVarChar(100)")>  _
	Public Property 付款備註() As String
		Get
			Return Me._付款備註
		End Get
		Set
			If (String.Equals(Me._付款備註, value) = false) Then
				Me.SendPropertyChanging
				Me._付款備註 = value
				Me.SendPropertyChanged("付款備註")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程備註", DbType:="NVarChar(100)")>  _
	Public Property 製程備註() As String
		Get
			Return Me._製程備註
		End Get
		Set
			If (String.Equals(Me._製程備註, value) = false) Then
				Me.SendPropertyChanging
				Me._製程備註 = value
				Me.SendPropertyChanged("製程備註")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度", DbType:="TinyInt NOT NULL")>  _
	Public Property 進度() As Byte
		Get
			Return Me._進度
		End Get
		Set
			If ((Me._進度 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._進度 = value
				Me.SendPropertyChanged("進度")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價", DbType:="Real NOT NULL")>  _
	Public Property 成本單價() As Single
		Get
			Return Me._成本單價
		End Get
		Set
			If ((Me._成本單價 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._成本單價 = value
				Me.SendPropertyChanged("成本單價")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額", DbType:="Money NOT NULL")>  _
	Public Property 成本金額() As Decimal
		Get
			Return Me._成本金額
		End Get
		Set
			If ((Me._成本金額 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._成本金額 = value
				Me.SendPropertyChanged("成本金額")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_指送", DbType:="NVarChar(30)")>  _
	Public Property 指送() As String
		Get
			Return Me._指送
		End Get
		Set
			If (String.Equals(Me._指送, value) = false) Then
				Me.SendPropertyChanging
				Me._指送 = value
				Me.SendPropertyChanged("指送")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已對", DbType:="Bit NOT NULL")>  _
	Public Property 已對() As Boolean
		Get
			Return Me._已對
		End Get
		Set
			If ((Me._已對 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._已對 = value
				Me.SendPropertyChanged("已對")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應付月份", DbType:="Char(4)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應付沖銷", DbType:="Bit NOT NULL")>  _
	Public Property 應付沖銷() As Boolean
		Get
			Return Me._應付沖銷
		End Get
		Set
			If ((Me._應付沖銷 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._應付沖銷 = value
				Me.SendPropertyChanged("應付沖銷")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_磅數", DbType:="NVarChar(8)")>  _
	Public Property 磅數() As String
		Get
			Return Me._磅數
		End Get
		Set
			If (String.Equals(Me._磅數, value) = false) Then
				Me.SendPropertyChanging
				Me._磅數 = value
				Me.SendPropertyChanged("磅數")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別名稱", DbType:="NVarChar(18)")>  _
	Public Property 紙別名稱() As String
		Get
			Return Me._紙別名稱
		End Get
		Set
			If (String.Equals(Me._紙別名稱, value) = false) Then
				Me.SendPropertyChanging
				Me._紙別名稱 = value
				Me.SendPropertyChanged("紙別名稱")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_類別", DbType:="NVarChar(18)")>  _
	Public Property 類別() As String
		Get
			Return Me._類別
		End Get
		Set
			If (String.Equals(Me._類別, value) = false) Then
				Me.SendPropertyChanging
				Me._類別 = value
				Me.SendPropertyChanged("類別")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_規格", DbType:="NVarChar(20)")>  _
	Public Property 規格() As String
		Get
			Return Me._規格
		End Get
		Set
			If (String.Equals(Me._規格, value) = false) Then
				Me.SendPropertyChanging
				Me._規格 = value
				Me.SendPropertyChanged("規格")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印模數", DbType:="SmallMoney")>  _
	Public Property 付印模數() As System.Nullable(Of Decimal)
		Get
			Return Me._付印模數
		End Get
		Set
			If (Me._付印模數.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._付印模數 = value
				Me.SendPropertyChanged("付印模數")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_刀模編號", DbType:="NVarChar(30)")>  _
	Public Property 刀模編號() As String
		Get
			Return Me._刀模編號
		End Get
		Set
			If (String.Equals(Me._刀模編號, value) = false) Then
				Me.SendPropertyChanging
				Me._刀模編號 = value
				Me.SendPropertyChanged("刀模編號")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_轉發外", DbType:="Bit NOT NULL")>  _
	Public Property 轉發外() As Boolean
		Get
			Return Me._轉發外
		End Get
		Set
			If ((Me._轉發外 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._轉發外 = value
				Me.SendPropertyChanged("轉發外")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購日期", DbType:="Date")>  _
	Public Property 採購日期() As System.Nullable(Of Date)
		Get
			Return Me._採購日期
		End Get
		Set
			If (Me._採購日期.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._採購日期 = value
				Me.SendPropertyChanged("採購日期")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_高图", DbType:="NVarChar(2)")>  _
	Public Property 高图() As String
		Get
			Return Me._高图
		End Get
		Set
			If (String.Equals(Me._高图, value) = false) Then
				Me.SendPropertyChanging
				Me._高图 = value
				Me.SendPropertyChanged("高图")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_低图", DbType:="NVarChar(2)")>  _
	Public Property 低图() As String
		Get
			Return Me._低图
		End Get
		Set
			If (String.Equals(Me._低图, value) = false) Then
				Me.SendPropertyChanging
				Me._低图 = value
				Me.SendPropertyChanged("低图")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_用版識別", DbType:="TinyInt NOT NULL")>  _
	Public Property 用版識別() As Byte
		Get
			Return Me._用版識別
		End Get
		Set
			If ((Me._用版識別 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._用版識別 = value
				Me.SendPropertyChanged("用版識別")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D47序號", DbType:="Int NOT NULL")>  _
	Public Property D47序號() As Integer
		Get
			Return Me._D47序號
		End Get
		Set
			If ((Me._D47序號 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._D47序號 = value
				Me.SendPropertyChanged("D47序號")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_全檢ID模數", DbType:="SmallMoney")>  _
	Public Property 全檢ID模數() As System.Nullable(Of Decimal)
		Get
			Return Me._全檢ID模數
		End Get
		Set
			If (Me._全檢ID模數.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._全檢ID模數 = value
				Me.SendPropertyChanged("全檢ID模數")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_材料客供", DbType:="Bit NOT NULL")>  _
	Public Property 材料客供() As Boolean
		Get
			Return Me._材料客供
		End Get
		Set
			If ((Me._材料客供 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._材料客供 = value
				Me.SendPropertyChanged("材料客供")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價", DbType:="Int NOT NULL")>  _
	Public Property 基本價() As Integer
		Get
			Return Me._基本價
		End Get
		Set
			If ((Me._基本價 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._基本價 = value
				Me.SendPropertyChanged("基本價")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號B", DbType:="Int")>  _
	Public Property X42序號B() As System.Nullable(Of Integer)
		Get
			Return Me._X42序號B
		End Get
		Set
			If (Me._X42序號B.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._X42序號B = value
				Me.SendPropertyChanged("X42序號B")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
	Public Property ID() As System.Nullable(Of Integer)
		Get
			Return Me._ID
		End Get
		Set
			If (Me._ID.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._ID = value
				Me.SendPropertyChanged("ID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_現場注意", DbType:="NVarChar(100)")>  _
	Public Property 現場注意() As String
		Get
			Return Me._現場注意
		End Get
		Set
			If (String.Equals(Me._現場注意, value) = false) Then
				Me.SendPropertyChanging
				Me._現場注意 = value
				Me.SendPropertyChanged("現場注意")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號", DbType:="Int")>  _
	Public Property X42序號() As System.Nullable(Of Integer)
		Get
			Return Me._X42序號
		End Get
		Set
			If (Me._X42序號.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._X42序號 = value
				Me.SendPropertyChanged("X42序號")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_旗標採購", DbType:="Bit NOT NULL")>  _
	Public Property 旗標採購() As Boolean
		Get
			Return Me._旗標採購
		End Get
		Set
			If ((Me._旗標採購 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._旗標採購 = value
				Me.SendPropertyChanged("旗標採購")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_旗標排程", DbType:="Bit NOT NULL")>  _
	Public Property 旗標排程() As Boolean
		Get
			Return Me._旗標排程
		End Get
		Set
			If ((Me._旗標排程 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._旗標排程 = value
				Me.SendPropertyChanged("旗標排程")
			End If
		End Set
	End Property
	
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
	
	<Bindable(true), RefreshPropertiesAttribute(RefreshProperties.Repaint)>  _
	Public ReadOnly Property 代號() As String
		Get
			Return Data_東莞.Data_東莞_廠商代號_X(Me._廠商代號)
		End Get
	End Property
	
	<Bindable(true), RefreshPropertiesAttribute(RefreshProperties.Repaint)>  _
	Public ReadOnly Property 廠商() As String
		Get
			Return Data_東莞.Data_東莞_廠商簡稱_X(Me._廠商代號, Me._廠商簡稱)
		End Get
	End Property
	
	<Bindable(true), RefreshPropertiesAttribute(RefreshProperties.Repaint)>  _
	Public ReadOnly Property 進度S() As String
		Get
			Return Data_Module.Data_進度(Me._進度)
		End Get
	End Property
	
	<Bindable(true), RefreshPropertiesAttribute(RefreshProperties.Repaint)>  _
	Public ReadOnly Property 注意事項S() As String
		Get
			If (Me._計價公式 = 3) Then
				Return Data_東莞.Data_東莞_印刷顏色(Me._注意事項)
			End If
			If String.IsNullOrEmpty(Me._刀模編號) Then
				Return Vic.VFunction.IsNull(Me._注意事項, "")
			Else
				Return (Me._刀模編號 & (" " & Vic.VFunction.IsNull(Me._注意事項, "")))
			End If
		End Get
	End Property
	
	<Bindable(true), RefreshPropertiesAttribute(RefreshProperties.Repaint)>  _
	Public ReadOnly Property 模數N() As Decimal
		Get
			If (Me._製程名稱 = "全检") Then
				Return Vic.VFunction.IsNull(Me._全檢ID模數, 0D)
			Else
				Return Vic.VFunction.IsNull(Me._付印模數, 0D)
			End If
		End Get
	End Property
End Class
End Namespace
