Option Strict Off
Option Explicit On

Namespace DC41
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.B4C工單印刷明細")>  _
Public Class B4C工單印刷明細
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _印刷序號 As Integer
	
	Private _工單編號 As String
	
	Private _開立時間 As Date
	
	Private _製程順序 As System.Nullable(Of Integer)
	
	Private _製程大綱 As Byte
	
	Private _製程名稱 As String
	
	Private _發包方式 As Byte
	
	Private _折數依據 As Byte
	
	Private _進度管理 As Boolean
	
	Private _項目順序 As System.Nullable(Of Integer)
	
	Private _項目 As String
	
	Private _紙張厚薄 As Byte
	
	Private _成品規格 As String
	
	Private _付印規格 As String
	
	Private _付印尺寸 As String
	
	Private _付印模數 As Integer
	
	Private _計價基數 As Integer
	
	Private _參考售價 As Integer
	
	Private _每令售價 As Integer
	
	Private _基本量 As Integer
	
	Private _廠商代號 As String
	
	Private _營業稅別 As Byte
	
	Private _每令成本 As System.Nullable(Of Integer)
	
	Private _印刷名稱 As String
	
	Private _印刷方式 As Byte
	
	Private _印刷色序 As String
	
	Private _計價色數 As Decimal
	
	Private _計價數量 As Integer
	
	Private _加工放損 As Integer
	
	Private _印刷放損 As Integer
	
	Private _頁數 As Integer
	
	Private _台數 As Decimal
	
	Private _組數 As Integer
	
	Private _前版數 As Integer
	
	Private _後版數 As Integer
	
	Private _版數 As Integer
	
	Private _磅數 As String
	
	Private _紙別名稱 As String
	
	Private _來紙規格 As String
	
	Private _來紙尺寸 As String
	
	Private _裁切開數 As Integer
	
	Private _用紙令數 As Decimal
	
	Private _參考金額 As Integer
	
	Private _成本金額 As Integer
	
	Private _自訂金額 As Integer
	
	Private _請款備註 As String
	
	Private _付款備註 As String
	
	Private _限期完工 As System.Nullable(Of Date)
	
	Private _完成日期 As System.Nullable(Of Date)
	
	Private _完成數量 As Decimal
	
	Private _版到 As System.Nullable(Of Boolean)
	
	Private _工作說明 As String
	
	Private _應付月份 As String
	
	Private _進度 As Byte
	
	Private _狀態 As Integer
	
	Private _起始台號 As Integer
	
	Private _台號編台 As String
	
	Private _B0C工單編號 As System.Data.Linq.EntityRef(Of B0C工單編號)
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Public Sub New()
		MyBase.New
		Me._B0C工單編號 = CType(Nothing,System.Data.Linq.EntityRef(Of B0C工單編號))
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷序號", AutoSync:=System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property 印刷序號() As Integer
		Get
			Return Me._印刷序號
		End Get
		Set
			If ((Me._印刷序號 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._印刷序號 = value
				Me.SendPropertyChanged("印刷序號")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
	Public Property 工單編號() As String
		Get
			Return Me._工單編號
		End Get
		Set
			If (String.Equals(Me._工單編號, value) = false) Then
				If Me._B0C工單編號.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._工單編號 = value
				Me.SendPropertyChanged("工單編號")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_開立時間", DbType:="SmallDateTime NOT NULL")>  _
	Public Property 開立時間() As Date
		Get
			Return Me._開立時間
		End Get
		Set
			If ((Me._開立時間 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._開立時間 = value
				Me.SendPropertyChanged("開立時間")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程順序", DbType:="Int")>  _
	Public Property 製程順序() As System.Nullable(Of Integer)
		Get
			Return Me._製程順序
		End Get
		Set
			If (Me._製程順序.Equals(value) = false) Then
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折數依據", DbType:="TinyInt NOT NULL")>  _
	Public Property 折數依據() As Byte
		Get
			Return Me._折數依據
		End Get
		Set
			If ((Me._折數依據 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._折數依據 = value
				Me.SendPropertyChanged("折數依據")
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙張厚薄", DbType:="TinyInt NOT NULL")>  _
	Public Property 紙張厚薄() As Byte
		Get
			Return Me._紙張厚薄
		End Get
		Set
			If ((Me._紙張厚薄 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._紙張厚薄 = value
				Me.SendPropertyChanged("紙張厚薄")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成品規格", DbType:="NVarChar(14)")>  _
	Public Property 成品規格() As String
		Get
			Return Me._成品規格
		End Get
		Set
			If (String.Equals(Me._成品規格, value) = false) Then
				Me.SendPropertyChanging
				Me._成品規格 = value
				Me.SendPropertyChanged("成品規格")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印規格", DbType:="NVarChar(14)")>  _
	Public Property 付印規格() As String
		Get
			Return Me._付印規格
		End Get
		Set
			If (String.Equals(Me._付印規格, value) = false) Then
				Me.SendPropertyChanging
				Me._付印規格 = value
				Me.SendPropertyChanged("付印規格")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印尺寸", DbType:="NVarChar(18)")>  _
	Public Property 付印尺寸() As String
		Get
			Return Me._付印尺寸
		End Get
		Set
			If (String.Equals(Me._付印尺寸, value) = false) Then
				Me.SendPropertyChanging
				Me._付印尺寸 = value
				Me.SendPropertyChanged("付印尺寸")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印模數", DbType:="Int NOT NULL")>  _
	Public Property 付印模數() As Integer
		Get
			Return Me._付印模數
		End Get
		Set
			If ((Me._付印模數 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._付印模數 = value
				Me.SendPropertyChanged("付印模數")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價基數", DbType:="Int NOT NULL")>  _
	Public Property 計價基數() As Integer
		Get
			Return Me._計價基數
		End Get
		Set
			If ((Me._計價基數 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._計價基數 = value
				Me.SendPropertyChanged("計價基數")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_參考售價", DbType:="Int NOT NULL")>  _
	Public Property 參考售價() As Integer
		Get
			Return Me._參考售價
		End Get
		Set
			If ((Me._參考售價 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._參考售價 = value
				Me.SendPropertyChanged("參考售價")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_每令售價", DbType:="Int NOT NULL")>  _
	Public Property 每令售價() As Integer
		Get
			Return Me._每令售價
		End Get
		Set
			If ((Me._每令售價 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._每令售價 = value
				Me.SendPropertyChanged("每令售價")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本量", DbType:="Int NOT NULL")>  _
	Public Property 基本量() As Integer
		Get
			Return Me._基本量
		End Get
		Set
			If ((Me._基本量 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._基本量 = value
				Me.SendPropertyChanged("基本量")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="NVarChar(8)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_每令成本", DbType:="Int")>  _
	Public Property 每令成本() As System.Nullable(Of Integer)
		Get
			Return Me._每令成本
		End Get
		Set
			If (Me._每令成本.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._每令成本 = value
				Me.SendPropertyChanged("每令成本")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
	Public Property 印刷名稱() As String
		Get
			Return Me._印刷名稱
		End Get
		Set
			If (String.Equals(Me._印刷名稱, value) = false) Then
				Me.SendPropertyChanging
				Me._印刷名稱 = value
				Me.SendPropertyChanged("印刷名稱")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷方式", DbType:="TinyInt NOT NULL")>  _
	Public Property 印刷方式() As Byte
		Get
			Return Me._印刷方式
		End Get
		Set
			If ((Me._印刷方式 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._印刷方式 = value
				Me.SendPropertyChanged("印刷方式")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷色序", DbType:="NVarChar(30)")>  _
	Public Property 印刷色序() As String
		Get
			Return Me._印刷色序
		End Get
		Set
			If (String.Equals(Me._印刷色序, value) = false) Then
				Me.SendPropertyChanging
				Me._印刷色序 = value
				Me.SendPropertyChanged("印刷色序")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價色數", DbType:="Decimal(9,4) NOT NULL")>  _
	Public Property 計價色數() As Decimal
		Get
			Return Me._計價色數
		End Get
		Set
			If ((Me._計價色數 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._計價色數 = value
				Me.SendPropertyChanged("計價色數")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價數量", DbType:="Int NOT NULL")>  _
	Public Property 計價數量() As Integer
		Get
			Return Me._計價數量
		End Get
		Set
			If ((Me._計價數量 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._計價數量 = value
				Me.SendPropertyChanged("計價數量")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_加工放損", DbType:="Int NOT NULL")>  _
	Public Property 加工放損() As Integer
		Get
			Return Me._加工放損
		End Get
		Set
			If ((Me._加工放損 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._加工放損 = value
				Me.SendPropertyChanged("加工放損")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷放損", DbType:="Int NOT NULL")>  _
	Public Property 印刷放損() As Integer
		Get
			Return Me._印刷放損
		End Get
		Set
			If ((Me._印刷放損 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._印刷放損 = value
				Me.SendPropertyChanged("印刷放損")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_頁數", DbType:="Int NOT NULL")>  _
	Public Property 頁數() As Integer
		Get
			Return Me._頁數
		End Get
		Set
			If ((Me._頁數 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._頁數 = value
				Me.SendPropertyChanged("頁數")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_台數", DbType:="Decimal(9,3) NOT NULL")>  _
	Public Property 台數() As Decimal
		Get
			Return Me._台數
		End Get
		Set
			If ((Me._台數 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._台數 = value
				Me.SendPropertyChanged("台數")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_組數", DbType:="Int NOT NULL")>  _
	Public Property 組數() As Integer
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_前版數", DbType:="Int NOT NULL")>  _
	Public Property 前版數() As Integer
		Get
			Return Me._前版數
		End Get
		Set
			If ((Me._前版數 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._前版數 = value
				Me.SendPropertyChanged("前版數")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_後版數", DbType:="Int NOT NULL")>  _
	Public Property 後版數() As Integer
		Get
			Return Me._後版數
		End Get
		Set
			If ((Me._後版數 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._後版數 = value
				Me.SendPropertyChanged("後版數")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_版數", DbType:="Int NOT NULL")>  _
	Public Property 版數() As Integer
		Get
			Return Me._版數
		End Get
		Set
			If ((Me._版數 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._版數 = value
				Me.SendPropertyChanged("版數")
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別名稱", DbType:="NVarChar(14)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來紙規格", DbType:="NVarChar(14)")>  _
	Public Property 來紙規格() As String
		Get
			Return Me._來紙規格
		End Get
		Set
			If (String.Equals(Me._來紙規格, value) = false) Then
				Me.SendPropertyChanging
				Me._來紙規格 = value
				Me.SendPropertyChanged("來紙規格")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來紙尺寸", DbType:="NVarChar(18)")>  _
	Public Property 來紙尺寸() As String
		Get
			Return Me._來紙尺寸
		End Get
		Set
			If (String.Equals(Me._來紙尺寸, value) = false) Then
				Me.SendPropertyChanging
				Me._來紙尺寸 = value
				Me.SendPropertyChanged("來紙尺寸")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裁切開數", DbType:="Int NOT NULL")>  _
	Public Property 裁切開數() As Integer
		Get
			Return Me._裁切開數
		End Get
		Set
			If ((Me._裁切開數 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._裁切開數 = value
				Me.SendPropertyChanged("裁切開數")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_用紙令數", DbType:="Decimal(14,4) NOT NULL")>  _
	Public Property 用紙令數() As Decimal
		Get
			Return Me._用紙令數
		End Get
		Set
			If ((Me._用紙令數 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._用紙令數 = value
				Me.SendPropertyChanged("用紙令數")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_參考金額", DbType:="Int NOT NULL")>  _
	Public Property 參考金額() As Integer
		Get
			Return Me._參考金額
		End Get
		Set
			If ((Me._參考金額 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._參考金額 = value
				Me.SendPropertyChanged("參考金額")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額", DbType:="Int NOT NULL")>  _
	Public Property 成本金額() As Integer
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_自訂金額", DbType:="Int NOT NULL")>  _
	Public Property 自訂金額() As Integer
		Get
			Return Me._自訂金額
		End Get
		Set
			If ((Me._自訂金額 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._自訂金額 = value
				Me.SendPropertyChanged("自訂金額")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_請款備註", DbType:="NVarChar(30)")>  _
	Public Property 請款備註() As String
		Get
			Return Me._請款備註
		End Get
		Set
			If (String.Equals(Me._請款備註, value) = false) Then
				Me.SendPropertyChanging
				Me._請款備註 = value
				Me.SendPropertyChanged("請款備註")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付款備註", DbType:="NVarChar(30)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_限期完工", DbType:="SmallDateTime")>  _
	Public Property 限期完工() As System.Nullable(Of Date)
		Get
			Return Me._限期完工
		End Get
		Set
			If (Me._限期完工.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._限期完工 = value
				Me.SendPropertyChanged("限期完工")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完成日期", DbType:="SmallDateTime")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完成數量", DbType:="Decimal(14,4) NOT NULL")>  _
	Public Property 完成數量() As Decimal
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_版到", DbType:="Bit")>  _
	Public Property 版到() As System.Nullable(Of Boolean)
		Get
			Return Me._版到
		End Get
		Set
			If (Me._版到.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._版到 = value
				Me.SendPropertyChanged("版到")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作說明", DbType:="NVarChar(30)")>  _
	Public Property 工作說明() As String
		Get
			Return Me._工作說明
		End Get
		Set
			If (String.Equals(Me._工作說明, value) = false) Then
				Me.SendPropertyChanging
				Me._工作說明 = value
				Me.SendPropertyChanged("工作說明")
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_狀態", DbType:="Int NOT NULL")>  _
	Public Property 狀態() As Integer
		Get
			Return Me._狀態
		End Get
		Set
			If ((Me._狀態 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._狀態 = value
				Me.SendPropertyChanged("狀態")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_起始台號", DbType:="Int NOT NULL")>  _
	Public Property 起始台號() As Integer
		Get
			Return Me._起始台號
		End Get
		Set
			If ((Me._起始台號 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._起始台號 = value
				Me.SendPropertyChanged("起始台號")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_台號編台", DbType:="NVarChar(30) NOT NULL", CanBeNull:=false)>  _
	Public Property 台號編台() As String
		Get
			Return Me._台號編台
		End Get
		Set
			If (String.Equals(Me._台號編台, value) = false) Then
				Me.SendPropertyChanging
				Me._台號編台 = value
				Me.SendPropertyChanged("台號編台")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B0C工單編號_B4C工單印刷明細", Storage:="_B0C工單編號", ThisKey:="工單編號", OtherKey:="工單編號", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")>  _
	Public Property B0C工單編號() As B0C工單編號
		Get
			Return Me._B0C工單編號.Entity
		End Get
		Set
			Dim previousValue As B0C工單編號 = Me._B0C工單編號.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._B0C工單編號.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._B0C工單編號.Entity = Nothing
					previousValue.B4C工單印刷明細.Remove(Me)
				End If
				Me._B0C工單編號.Entity = value
				If (Not (value) Is Nothing) Then
					value.B4C工單印刷明細.Add(Me)
					Me._工單編號 = value.工單編號
				Else
					Me._工單編號 = Nothing
				End If
				Me.SendPropertyChanged("B0C工單編號")
			End If
		End Set
	End Property
	
	Protected Overridable Sub SendPropertyChanging() 
		If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String]) 
		If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
End Class

End Namespace
