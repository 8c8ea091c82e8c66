Imports System.ComponentModel

Namespace DC26
	<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.V3C工單紙張明細")>  _
	Public Class V3C工單紙張明細
		Implements System.ComponentModel.INotifyPropertyChanging
		Implements System.ComponentModel.INotifyPropertyChanged

		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

		Public Sub New()
			MyBase.New
		End Sub

		#Region "序號"
		Private _序號 As Integer

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
		Public Property 序號() As Integer
			Get
				Return Me._序號
			End Get
			Set
				If ((Me._序號 = value)  _
							= false) Then
                    Me.SendPropertyChanging
					Me._序號 = value
                    Me.SendPropertyChanged("序號")
				End If
			End Set
		End Property
		#End Region

		#Region "工單編號"
		Private _工單編號 As String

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
		#End Region

		#Region "開立時間"
		Private _開立時間 As Date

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
		#End Region

		#Region "製程順序"
		Private _製程順序 As Integer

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
		#End Region

		#Region "製程大綱"
		Private _製程大綱 As Byte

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
		#End Region

		#Region "製程名稱"
		Private _製程名稱 As String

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
		#End Region

		#Region "發包方式"
		Private _發包方式 As Byte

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
		#End Region

		#Region "折數依據"
		Private _折數依據 As Byte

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
		#End Region

		#Region "進度管理"
		Private _進度管理 As Boolean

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
		#End Region

		#Region "項目順序"
		Private _項目順序 As Global.System.Nullable(Of Integer)

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目順序", DbType:="Int")>  _
		Public Property 項目順序() As Global.System.Nullable(Of Integer)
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
		#End Region

		#Region "項目"
		Private _項目 As String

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
		#End Region

		#Region "計價公式"
		Private _計價公式 As Byte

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
		#End Region

		#Region "摘要"
		Private _摘要 As String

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
		#End Region

		#Region "數量"
		Private _數量 As String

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
		#End Region

		#Region "廠商代號"
		Private _廠商代號 As String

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
		#End Region

		#Region "營業稅別"
		Private _營業稅別 As Byte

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
		#End Region

		#Region "營業稅率"
		Private _營業稅率 As Decimal

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")>  _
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
		#End Region

		#Region "完成日期"
		Private _完成日期 As Global.System.Nullable(Of Date)

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完成日期", DbType:="SmallDateTime")>  _
		Public Property 完成日期() As Global.System.Nullable(Of Date)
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
		#End Region

		#Region "應付月份"
		Private _應付月份 As String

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
		#End Region

		#Region "成本單價1"
		Private _成本單價1 As Decimal

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價1", DbType:="SmallMoney NOT NULL")>  _
		Public Property 成本單價1() As Decimal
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
		#End Region

		#Region "成本金額1"
		Private _成本金額1 As Decimal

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
		#End Region

		#Region "成本單價2"
		Private _成本單價2 As Decimal

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價2", DbType:="SmallMoney NOT NULL")>  _
		Public Property 成本單價2() As Decimal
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
		#End Region

		#Region "成本金額2"
		Private _成本金額2 As Decimal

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
		#End Region

		#Region "成本單價3"
		Private _成本單價3 As Decimal

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價3", DbType:="SmallMoney NOT NULL")>  _
		Public Property 成本單價3() As Decimal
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
		#End Region

		#Region "成本金額3"
		Private _成本金額3 As Decimal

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
		#End Region

		#Region "參考單價"
		Private _參考單價 As Decimal

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_參考單價", DbType:="SmallMoney NOT NULL")>  _
		Public Property 參考單價() As Decimal
			Get
				Return Me._參考單價
			End Get
			Set
				If ((Me._參考單價 = value)  _
							= false) Then
                    Me.SendPropertyChanging
					Me._參考單價 = value
                    Me.SendPropertyChanged("參考單價")
				End If
			End Set
		End Property
		#End Region

		#Region "參考金額"
		Private _參考金額 As Decimal

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_參考金額", DbType:="Money NOT NULL")>  _
		Public Property 參考金額() As Decimal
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
		#End Region

		#Region "實際單價"
		Private _實際單價 As Decimal

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_實際單價", DbType:="SmallMoney NOT NULL")>  _
		Public Property 實際單價() As Decimal
			Get
				Return Me._實際單價
			End Get
			Set
				If ((Me._實際單價 = value)  _
							= false) Then
                    Me.SendPropertyChanging
					Me._實際單價 = value
                    Me.SendPropertyChanged("實際單價")
				End If
			End Set
		End Property
		#End Region

		#Region "實際金額"
		Private _實際金額 As Decimal

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_實際金額", DbType:="Money NOT NULL")>  _
		Public Property 實際金額() As Decimal
			Get
				Return Me._實際金額
			End Get
			Set
				If ((Me._實際金額 = value)  _
							= false) Then
                    Me.SendPropertyChanging
					Me._實際金額 = value
                    Me.SendPropertyChanged("實際金額")
				End If
			End Set
		End Property
		#End Region

		#Region "請款備註"
		Private _請款備註 As String

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_請款備註", DbType:="NVarChar(100)")>  _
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
		#End Region

		#Region "付款備註"
		Private _付款備註 As String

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
		#End Region

		#Region "工作說明"
		Private _工作說明 As String

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作說明", DbType:="NVarChar(100)")>  _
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
		#End Region

		#Region "進度"
		Private _進度 As Byte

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
		#End Region

		#Region "狀態"
		Private _狀態 As Integer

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
		#End Region

		#Region "磅數"
		Private _磅數 As String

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
		#End Region

		#Region "紙別名稱"
		Private _紙別名稱 As String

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
		#End Region

		#Region "來紙規格"
		Private _來紙規格 As String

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
		#End Region

		#Region "來紙尺寸"
		Private _來紙尺寸 As String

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
		#End Region

		#Region "張數"
		Private _張數 As Integer

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_張數", DbType:="Int NOT NULL")>  _
		Public Property 張數() As Integer
			Get
				Return Me._張數
			End Get
			Set
				If ((Me._張數 = value)  _
							= false) Then
                    Me.SendPropertyChanging
					Me._張數 = value
                    Me.SendPropertyChanged("張數")
				End If
			End Set
		End Property
		#End Region

		#Region "捲筒"
		Private _捲筒 As Boolean

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_捲筒", DbType:="Bit NOT NULL")>  _
		Public Property 捲筒() As Boolean
			Get
				Return Me._捲筒
			End Get
			Set
				If ((Me._捲筒 = value)  _
							= false) Then
                    Me.SendPropertyChanging
					Me._捲筒 = value
                    Me.SendPropertyChanged("捲筒")
				End If
			End Set
		End Property
		#End Region

		#Region "基重"
		Private _基重 As String

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基重", DbType:="NVarChar(8)")>  _
		Public Property 基重() As String
			Get
				Return Me._基重
			End Get
			Set
				If (String.Equals(Me._基重, value) = false) Then
                    Me.SendPropertyChanging
					Me._基重 = value
                    Me.SendPropertyChanged("基重")
				End If
			End Set
		End Property
		#End Region

		#Region "令重"
		Private _令重 As Decimal

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_令重", DbType:="Decimal(9,4) NOT NULL")>  _
		Public Property 令重() As Decimal
			Get
				Return Me._令重
			End Get
			Set
				If ((Me._令重 = value)  _
							= false) Then
                    Me.SendPropertyChanging
					Me._令重 = value
                    Me.SendPropertyChanged("令重")
				End If
			End Set
		End Property
		#End Region

		#Region "價別"
		Private _價別 As Byte

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_價別", DbType:="TinyInt NOT NULL")>  _
		Public Property 價別() As Byte
			Get
				Return Me._價別
			End Get
			Set
				If ((Me._價別 = value)  _
							= false) Then
                    Me.SendPropertyChanging
					Me._價別 = value
                    Me.SendPropertyChanged("價別")
				End If
			End Set
		End Property
		#End Region

		#Region "總長米數"
		Private _總長米數 As Integer

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總長米數", DbType:="Int NOT NULL")>  _
		Public Property 總長米數() As Integer
			Get
				Return Me._總長米數
			End Get
			Set
				If ((Me._總長米數 = value)  _
							= false) Then
                    Me.SendPropertyChanging
					Me._總長米數 = value
                    Me.SendPropertyChanged("總長米數")
				End If
			End Set
		End Property
		#End Region

		#Region "成本牌價1"
		Private _成本牌價1 As Decimal

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本牌價1", DbType:="SmallMoney NOT NULL")>  _
		Public Property 成本牌價1() As Decimal
			Get
				Return Me._成本牌價1
			End Get
			Set
				If ((Me._成本牌價1 = value)  _
							= false) Then
                    Me.SendPropertyChanging
					Me._成本牌價1 = value
                    Me.SendPropertyChanged("成本牌價1")
				End If
			End Set
		End Property
		#End Region

		#Region "成本牌價2"
		Private _成本牌價2 As Decimal

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本牌價2", DbType:="SmallMoney NOT NULL")>  _
		Public Property 成本牌價2() As Decimal
			Get
				Return Me._成本牌價2
			End Get
			Set
				If ((Me._成本牌價2 = value)  _
							= false) Then
                    Me.SendPropertyChanging
					Me._成本牌價2 = value
                    Me.SendPropertyChanged("成本牌價2")
				End If
			End Set
		End Property
		#End Region

		#Region "成本牌價3"
		Private _成本牌價3 As Decimal

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本牌價3", DbType:="SmallMoney NOT NULL")>  _
		Public Property 成本牌價3() As Decimal
			Get
				Return Me._成本牌價3
			End Get
			Set
				If ((Me._成本牌價3 = value)  _
							= false) Then
                    Me.SendPropertyChanging
					Me._成本牌價3 = value
                    Me.SendPropertyChanged("成本牌價3")
				End If
			End Set
		End Property
		#End Region

		#Region "參考牌價"
		Private _參考牌價 As Decimal

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_參考牌價", DbType:="SmallMoney NOT NULL")>  _
		Public Property 參考牌價() As Decimal
			Get
				Return Me._參考牌價
			End Get
			Set
				If ((Me._參考牌價 = value)  _
							= false) Then
                    Me.SendPropertyChanging
					Me._參考牌價 = value
                    Me.SendPropertyChanged("參考牌價")
				End If
			End Set
		End Property
		#End Region

		#Region "實際牌價"
		Private _實際牌價 As Decimal

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_實際牌價", DbType:="SmallMoney NOT NULL")>  _
		Public Property 實際牌價() As Decimal
			Get
				Return Me._實際牌價
			End Get
			Set
				If ((Me._實際牌價 = value)  _
							= false) Then
                    Me.SendPropertyChanging
					Me._實際牌價 = value
                    Me.SendPropertyChanged("實際牌價")
				End If
			End Set
		End Property
		#End Region

		#Region "折扣"
		Private _折扣 As Integer

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折扣", DbType:="Int NOT NULL")>  _
		Public Property 折扣() As Integer
			Get
				Return Me._折扣
			End Get
			Set
				If ((Me._折扣 = value)  _
							= false) Then
                    Me.SendPropertyChanging
					Me._折扣 = value
                    Me.SendPropertyChanged("折扣")
				End If
			End Set
		End Property
		#End Region

		#Region "單位"
		Private _單位 As Byte

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="TinyInt NOT NULL")>  _
		Public Property 單位() As Byte
			Get
				Return Me._單位
			End Get
			Set
				If ((Me._單位 = value)  _
							= false) Then
                    Me.SendPropertyChanging
					Me._單位 = value
                    Me.SendPropertyChanged("單位")
				End If
			End Set
		End Property
		#End Region

		#Region "總平方米"
		Private _總平方米 As Decimal

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總平方米", DbType:="Decimal(15,2) NOT NULL")>  _
		Public Property 總平方米() As Decimal
			Get
				Return Me._總平方米
			End Get
			Set
				If ((Me._總平方米 = value)  _
							= false) Then
                    Me.SendPropertyChanging
					Me._總平方米 = value
                    Me.SendPropertyChanged("總平方米")
				End If
			End Set
		End Property
		#End Region

		#Region "採購序號"
		Private _採購序號 As Integer

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購序號", DbType:="Int NOT NULL")>  _
		Public Property 採購序號() As Integer
			Get
				Return Me._採購序號
			End Get
			Set
				If ((Me._採購序號 = value)  _
							= false) Then
                    Me.SendPropertyChanging
					Me._採購序號 = value
                    Me.SendPropertyChanged("採購序號")
				End If
			End Set
		End Property
		#End Region

		#Region "廠商簡稱"
		Private _廠商簡稱 As String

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
		#End Region

		#Region "電話"
		Private _電話 As String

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
		#End Region

		#Region "成本單價"
		Private _成本單價 As Decimal

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價", DbType:="SmallMoney NOT NULL")>  _
		Public Property 成本單價() As Decimal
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
		#End Region

		#Region "成本金額"
		Private _成本金額 As Decimal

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
		#End Region

		#Region "匯率"
		Private _匯率 As Global.System.Nullable(Of Decimal)

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_匯率", DbType:="Decimal(5,2)")>  _
		Public Property 匯率() As Global.System.Nullable(Of Decimal)
			Get
				Return Me._匯率
			End Get
			Set
				If (Me._匯率.Equals(value) = false) Then
                    Me.SendPropertyChanging
					Me._匯率 = value
                    Me.SendPropertyChanged("匯率")
				End If
			End Set
		End Property
		#End Region

		#Region "帳款幣別"
		Private _帳款幣別 As Global.System.Nullable(Of Byte)

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt")>  _
		Public Property 帳款幣別() As Global.System.Nullable(Of Byte)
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
		#End Region

		Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

		Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            If ((Not (Me.PropertyChangingEvent) Is Nothing)) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Not (Me.PropertyChangedEvent) Is Nothing)) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
