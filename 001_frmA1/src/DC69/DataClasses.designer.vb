Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Namespace DC69
	
	<Table(Name:="East.VD37工單代工年度0")>  _
	Public Class VD37工單代工年度0
		
		Private _年 As String
		
		Private _客戶代號 As String
		
		Private _客戶簡稱 As String
		
		Private _業務 As Integer
		
		Private _業務姓名 As String
		
		Private _笔数 As System.Nullable(Of Integer)
		
		Private _未稅總額 As System.Nullable(Of Decimal)
		
		Private _未稅成本 As System.Nullable(Of Decimal)
		
		Private _未稅毛利 As System.Nullable(Of Decimal)
		
		Public Sub New()
			MyBase.New
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年", DbType:="VarChar(6)")>  _
		Public Property 年() As String
			Get
				Return Me._年
			End Get
			Set
				If (String.Equals(Me._年, value) = false) Then
					Me._年 = value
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
					Me._客戶代號 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12)")>  _
		Public Property 客戶簡稱() As String
			Get
				Return Me._客戶簡稱
			End Get
			Set
				If (String.Equals(Me._客戶簡稱, value) = false) Then
					Me._客戶簡稱 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務", DbType:="Int NOT NULL")>  _
		Public Property 業務() As Integer
			Get
				Return Me._業務
			End Get
			Set
				If ((Me._業務 = value)  _
							= false) Then
					Me._業務 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務姓名", DbType:="NVarChar(12)")>  _
		Public Property 業務姓名() As String
			Get
				Return Me._業務姓名
			End Get
			Set
				If (String.Equals(Me._業務姓名, value) = false) Then
					Me._業務姓名 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_笔数", DbType:="Int")>  _
		Public Property 笔数() As System.Nullable(Of Integer)
			Get
				Return Me._笔数
			End Get
			Set
				If (Me._笔数.Equals(value) = false) Then
					Me._笔数 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅總額", DbType:="Money")>  _
		Public Property 未稅總額() As System.Nullable(Of Decimal)
			Get
				Return Me._未稅總額
			End Get
			Set
				If (Me._未稅總額.Equals(value) = false) Then
					Me._未稅總額 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅成本", DbType:="Money")>  _
		Public Property 未稅成本() As System.Nullable(Of Decimal)
			Get
				Return Me._未稅成本
			End Get
			Set
				If (Me._未稅成本.Equals(value) = false) Then
					Me._未稅成本 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅毛利", DbType:="Money")>  _
		Public Property 未稅毛利() As System.Nullable(Of Decimal)
			Get
				Return Me._未稅毛利
			End Get
			Set
				If (Me._未稅毛利.Equals(value) = false) Then
					Me._未稅毛利 = value
				End If
			End Set
		End Property
		
		<Bindable(true),  _
		  RefreshProperties(RefreshProperties.Repaint)>  _
		Public ReadOnly Property 代號() As String
			Get
				Return Data_東莞.Data_東莞_客戶代號_X(Me._客戶代號)
			End Get
		End Property
		
		<Bindable(true),  _
		  RefreshProperties(RefreshProperties.Repaint)>  _
		Public ReadOnly Property 客戶() As String
			Get
				Return Data_東莞.Data_東莞_客戶簡稱_X(Me._客戶代號, Me._客戶簡稱)
			End Get
		End Property
		
		<Bindable(true),  _
		  RefreshProperties(RefreshProperties.Repaint)>  _
		Public ReadOnly Property 毛利率() As Integer
			Get
				Return Data_Module.Data_毛利率(Me._未稅總額.Value, Me._未稅成本.Value)
			End Get
		End Property
	End Class
	
	<Table(Name:="East.VD37工單代工年度1")>  _
	Public Class VD37工單代工年度1
		
		Private _年 As String
		
		Private _客戶代號 As String
		
		Private _客戶簡稱 As String
		
		Private _業務 As Integer
		
		Private _業務姓名 As String
		
		Private _笔数 As System.Nullable(Of Integer)
		
		Private _未稅總額 As System.Nullable(Of Decimal)
		
		Private _未稅成本 As System.Nullable(Of Decimal)
		
		Private _未稅毛利 As System.Nullable(Of Decimal)
		
		Public Sub New()
			MyBase.New
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年", DbType:="VarChar(6)")>  _
		Public Property 年() As String
			Get
				Return Me._年
			End Get
			Set
				If (String.Equals(Me._年, value) = false) Then
					Me._年 = value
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
					Me._客戶代號 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12)")>  _
		Public Property 客戶簡稱() As String
			Get
				Return Me._客戶簡稱
			End Get
			Set
				If (String.Equals(Me._客戶簡稱, value) = false) Then
					Me._客戶簡稱 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務", DbType:="Int NOT NULL")>  _
		Public Property 業務() As Integer
			Get
				Return Me._業務
			End Get
			Set
				If ((Me._業務 = value)  _
							= false) Then
					Me._業務 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務姓名", DbType:="NVarChar(12)")>  _
		Public Property 業務姓名() As String
			Get
				Return Me._業務姓名
			End Get
			Set
				If (String.Equals(Me._業務姓名, value) = false) Then
					Me._業務姓名 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_笔数", DbType:="Int")>  _
		Public Property 笔数() As System.Nullable(Of Integer)
			Get
				Return Me._笔数
			End Get
			Set
				If (Me._笔数.Equals(value) = false) Then
					Me._笔数 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅總額", DbType:="Money")>  _
		Public Property 未稅總額() As System.Nullable(Of Decimal)
			Get
				Return Me._未稅總額
			End Get
			Set
				If (Me._未稅總額.Equals(value) = false) Then
					Me._未稅總額 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅成本", DbType:="Money")>  _
		Public Property 未稅成本() As System.Nullable(Of Decimal)
			Get
				Return Me._未稅成本
			End Get
			Set
				If (Me._未稅成本.Equals(value) = false) Then
					Me._未稅成本 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅毛利", DbType:="Money")>  _
		Public Property 未稅毛利() As System.Nullable(Of Decimal)
			Get
				Return Me._未稅毛利
			End Get
			Set
				If (Me._未稅毛利.Equals(value) = false) Then
					Me._未稅毛利 = value
				End If
			End Set
		End Property
		
		<RefreshProperties(RefreshProperties.Repaint),  _
		 Bindable(true)>  _
		Public ReadOnly Property 代號() As String
			Get
				Return Data_東莞.Data_東莞_客戶代號_X(Me._客戶代號)
			End Get
		End Property
		
		<Bindable(true),  _
		  RefreshProperties(RefreshProperties.Repaint)>  _
		Public ReadOnly Property 客戶() As String
			Get
				Return Data_東莞.Data_東莞_客戶簡稱_X(Me._客戶代號, Me._客戶簡稱)
			End Get
		End Property
		
		<Bindable(true),  _
		  RefreshProperties(RefreshProperties.Repaint)>  _
		Public ReadOnly Property 毛利率() As Integer
			Get
				Return Data_Module.Data_毛利率(Me._未稅總額.Value, Me._未稅成本.Value)
			End Get
		End Property
	End Class
	
	<Table(Name:="East.VD38工單退款月份")>  _
	Public Class VD38工單退款月份
		
		Private _年 As String
		
		Private _年月 As String
		
		Private _客戶代號 As String
		
		Private _客戶簡稱 As String
		
		Private _業務 As Integer
		
		Private _業務姓名 As String
		
		Private _笔数 As System.Nullable(Of Integer)
		
		Private _未稅總額 As System.Nullable(Of Decimal)
		
		Private _未稅成本 As System.Nullable(Of Decimal)
		
		Private _未稅毛利 As System.Nullable(Of Decimal)
		
		Public Sub New()
			MyBase.New
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年", DbType:="VarChar(6)")>  _
		Public Property 年() As String
			Get
				Return Me._年
			End Get
			Set
				If (String.Equals(Me._年, value) = false) Then
					Me._年 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月", DbType:="VarChar(12)")>  _
		Public Property 年月() As String
			Get
				Return Me._年月
			End Get
			Set
				If (String.Equals(Me._年月, value) = false) Then
					Me._年月 = value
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
					Me._客戶代號 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12)")>  _
		Public Property 客戶簡稱() As String
			Get
				Return Me._客戶簡稱
			End Get
			Set
				If (String.Equals(Me._客戶簡稱, value) = false) Then
					Me._客戶簡稱 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務", DbType:="Int NOT NULL")>  _
		Public Property 業務() As Integer
			Get
				Return Me._業務
			End Get
			Set
				If ((Me._業務 = value)  _
							= false) Then
					Me._業務 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務姓名", DbType:="NVarChar(12)")>  _
		Public Property 業務姓名() As String
			Get
				Return Me._業務姓名
			End Get
			Set
				If (String.Equals(Me._業務姓名, value) = false) Then
					Me._業務姓名 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_笔数", DbType:="Int")>  _
		Public Property 笔数() As System.Nullable(Of Integer)
			Get
				Return Me._笔数
			End Get
			Set
				If (Me._笔数.Equals(value) = false) Then
					Me._笔数 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅總額", DbType:="Money")>  _
		Public Property 未稅總額() As System.Nullable(Of Decimal)
			Get
				Return Me._未稅總額
			End Get
			Set
				If (Me._未稅總額.Equals(value) = false) Then
					Me._未稅總額 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅成本", DbType:="Money")>  _
		Public Property 未稅成本() As System.Nullable(Of Decimal)
			Get
				Return Me._未稅成本
			End Get
			Set
				If (Me._未稅成本.Equals(value) = false) Then
					Me._未稅成本 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅毛利", DbType:="Money")>  _
		Public Property 未稅毛利() As System.Nullable(Of Decimal)
			Get
				Return Me._未稅毛利
			End Get
			Set
				If (Me._未稅毛利.Equals(value) = false) Then
					Me._未稅毛利 = value
				End If
			End Set
		End Property
		
		<RefreshProperties(RefreshProperties.Repaint),  _
		 Bindable(true)>  _
		Public ReadOnly Property 代號() As String
			Get
				Return Data_東莞.Data_東莞_客戶代號_X(Me._客戶代號)
			End Get
		End Property
		
		<Bindable(true),  _
		  RefreshProperties(RefreshProperties.Repaint)>  _
		Public ReadOnly Property 客戶() As String
			Get
				Return Data_東莞.Data_東莞_客戶簡稱_X(Me._客戶代號, Me._客戶簡稱)
			End Get
		End Property
		
		<Bindable(true),  _
		  RefreshProperties(RefreshProperties.Repaint)>  _
		Public ReadOnly Property 毛利率() As Integer
			Get
				Return Data_Module.Data_毛利率(Me._未稅總額.Value, Me._未稅成本.Value)
			End Get
		End Property
	End Class
	
	<Table(Name:="East.VD39工單退款年度")>  _
	Public Class VD39工單退款年度
		
		Private _年 As String
		
		Private _客戶代號 As String
		
		Private _客戶簡稱 As String
		
		Private _業務 As Integer
		
		Private _業務姓名 As String
		
		Private _笔数 As System.Nullable(Of Integer)
		
		Private _未稅總額 As System.Nullable(Of Decimal)
		
		Private _未稅成本 As System.Nullable(Of Decimal)
		
		Private _未稅毛利 As System.Nullable(Of Decimal)
		
		Public Sub New()
			MyBase.New
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年", DbType:="VarChar(6)")>  _
		Public Property 年() As String
			Get
				Return Me._年
			End Get
			Set
				If (String.Equals(Me._年, value) = false) Then
					Me._年 = value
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
					Me._客戶代號 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12)")>  _
		Public Property 客戶簡稱() As String
			Get
				Return Me._客戶簡稱
			End Get
			Set
				If (String.Equals(Me._客戶簡稱, value) = false) Then
					Me._客戶簡稱 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務", DbType:="Int NOT NULL")>  _
		Public Property 業務() As Integer
			Get
				Return Me._業務
			End Get
			Set
				If ((Me._業務 = value)  _
							= false) Then
					Me._業務 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務姓名", DbType:="NVarChar(12)")>  _
		Public Property 業務姓名() As String
			Get
				Return Me._業務姓名
			End Get
			Set
				If (String.Equals(Me._業務姓名, value) = false) Then
					Me._業務姓名 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_笔数", DbType:="Int")>  _
		Public Property 笔数() As System.Nullable(Of Integer)
			Get
				Return Me._笔数
			End Get
			Set
				If (Me._笔数.Equals(value) = false) Then
					Me._笔数 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅總額", DbType:="Money")>  _
		Public Property 未稅總額() As System.Nullable(Of Decimal)
			Get
				Return Me._未稅總額
			End Get
			Set
				If (Me._未稅總額.Equals(value) = false) Then
					Me._未稅總額 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅成本", DbType:="Money")>  _
		Public Property 未稅成本() As System.Nullable(Of Decimal)
			Get
				Return Me._未稅成本
			End Get
			Set
				If (Me._未稅成本.Equals(value) = false) Then
					Me._未稅成本 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅毛利", DbType:="Money")>  _
		Public Property 未稅毛利() As System.Nullable(Of Decimal)
			Get
				Return Me._未稅毛利
			End Get
			Set
				If (Me._未稅毛利.Equals(value) = false) Then
					Me._未稅毛利 = value
				End If
			End Set
		End Property
		
		<RefreshProperties(RefreshProperties.Repaint),  _
		 Bindable(true)>  _
		Public ReadOnly Property 代號() As String
			Get
				Return Data_東莞.Data_東莞_客戶代號_X(Me._客戶代號)
			End Get
		End Property
		
		<Bindable(true),  _
		  RefreshProperties(RefreshProperties.Repaint)>  _
		Public ReadOnly Property 客戶() As String
			Get
				Return Data_東莞.Data_東莞_客戶簡稱_X(Me._客戶代號, Me._客戶簡稱)
			End Get
		End Property
		
		<Bindable(true),  _
		  RefreshProperties(RefreshProperties.Repaint)>  _
		Public ReadOnly Property 毛利率() As Integer
			Get
				Return Data_Module.Data_毛利率(Me._未稅總額.Value, Me._未稅成本.Value)
			End Get
		End Property
	End Class
	
	<Table(Name:="East.VD21工單金額")>  _
	Public Class VD21工單金額
		
		Private _年 As String
		
		Private _年月 As String
		
		Private _客戶代號 As String
		
		Private _客戶簡稱 As String
		
		Private _業務 As Integer
		
		Private _跟單 As Integer
		
		Private _業務姓名 As String
		
		Private _跟單姓名 As String
		
		Private _訂單分帳 As Integer
		
		Private _特徵重做 As Boolean
		
		Private _特徵打樣 As Boolean
		
		Private _特徵急件 As Boolean
		
		Private _特徵特采 As Boolean
		
		Private _特徵代工 As Boolean
		
		Private _工單編號 As String
		
		Private _工單名稱 As String
		
		Private _未稅總額 As Decimal
		
		Private _未稅成本 As Decimal
		
		Private _未稅毛利 As Decimal
		
		Private _未稅利率 As Decimal
		
		Private _組數 As Integer
		
		Private _進度出貨 As Byte
		
		Public Sub New()
			MyBase.New
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年", DbType:="VarChar(6)")>  _
		Public Property 年() As String
			Get
				Return Me._年
			End Get
			Set
				If (String.Equals(Me._年, value) = false) Then
					Me._年 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月", DbType:="VarChar(12)")>  _
		Public Property 年月() As String
			Get
				Return Me._年月
			End Get
			Set
				If (String.Equals(Me._年月, value) = false) Then
					Me._年月 = value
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
					Me._客戶代號 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12)")>  _
		Public Property 客戶簡稱() As String
			Get
				Return Me._客戶簡稱
			End Get
			Set
				If (String.Equals(Me._客戶簡稱, value) = false) Then
					Me._客戶簡稱 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務", DbType:="Int NOT NULL")>  _
		Public Property 業務() As Integer
			Get
				Return Me._業務
			End Get
			Set
				If ((Me._業務 = value)  _
							= false) Then
					Me._業務 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_跟單", DbType:="Int NOT NULL")>  _
		Public Property 跟單() As Integer
			Get
				Return Me._跟單
			End Get
			Set
				If ((Me._跟單 = value)  _
							= false) Then
					Me._跟單 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務姓名", DbType:="NVarChar(12)")>  _
		Public Property 業務姓名() As String
			Get
				Return Me._業務姓名
			End Get
			Set
				If (String.Equals(Me._業務姓名, value) = false) Then
					Me._業務姓名 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_跟單姓名", DbType:="NVarChar(12)")>  _
		Public Property 跟單姓名() As String
			Get
				Return Me._跟單姓名
			End Get
			Set
				If (String.Equals(Me._跟單姓名, value) = false) Then
					Me._跟單姓名 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單分帳", DbType:="Int NOT NULL")>  _
		Public Property 訂單分帳() As Integer
			Get
				Return Me._訂單分帳
			End Get
			Set
				If ((Me._訂單分帳 = value)  _
							= false) Then
					Me._訂單分帳 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵重做", DbType:="Bit NOT NULL")>  _
		Public Property 特徵重做() As Boolean
			Get
				Return Me._特徵重做
			End Get
			Set
				If ((Me._特徵重做 = value)  _
							= false) Then
					Me._特徵重做 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵打樣", DbType:="Bit NOT NULL")>  _
		Public Property 特徵打樣() As Boolean
			Get
				Return Me._特徵打樣
			End Get
			Set
				If ((Me._特徵打樣 = value)  _
							= false) Then
					Me._特徵打樣 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵急件", DbType:="Bit NOT NULL")>  _
		Public Property 特徵急件() As Boolean
			Get
				Return Me._特徵急件
			End Get
			Set
				If ((Me._特徵急件 = value)  _
							= false) Then
					Me._特徵急件 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵特采", DbType:="Bit NOT NULL")>  _
		Public Property 特徵特采() As Boolean
			Get
				Return Me._特徵特采
			End Get
			Set
				If ((Me._特徵特采 = value)  _
							= false) Then
					Me._特徵特采 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵代工", DbType:="Bit NOT NULL")>  _
		Public Property 特徵代工() As Boolean
			Get
				Return Me._特徵代工
			End Get
			Set
				If ((Me._特徵代工 = value)  _
							= false) Then
					Me._特徵代工 = value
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
					Me._工單編號 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單名稱", DbType:="NVarChar(100)")>  _
		Public Property 工單名稱() As String
			Get
				Return Me._工單名稱
			End Get
			Set
				If (String.Equals(Me._工單名稱, value) = false) Then
					Me._工單名稱 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅總額", DbType:="Money NOT NULL")>  _
		Public Property 未稅總額() As Decimal
			Get
				Return Me._未稅總額
			End Get
			Set
				If ((Me._未稅總額 = value)  _
							= false) Then
					Me._未稅總額 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅成本", DbType:="Money NOT NULL")>  _
		Public Property 未稅成本() As Decimal
			Get
				Return Me._未稅成本
			End Get
			Set
				If ((Me._未稅成本 = value)  _
							= false) Then
					Me._未稅成本 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅毛利", DbType:="Money NOT NULL")>  _
		Public Property 未稅毛利() As Decimal
			Get
				Return Me._未稅毛利
			End Get
			Set
				If ((Me._未稅毛利 = value)  _
							= false) Then
					Me._未稅毛利 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅利率", DbType:="Decimal(5,2) NOT NULL")>  _
		Public Property 未稅利率() As Decimal
			Get
				Return Me._未稅利率
			End Get
			Set
				If ((Me._未稅利率 = value)  _
							= false) Then
					Me._未稅利率 = value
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
					Me._組數 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度出貨", DbType:="TinyInt NOT NULL")>  _
		Public Property 進度出貨() As Byte
			Get
				Return Me._進度出貨
			End Get
			Set
				If ((Me._進度出貨 = value)  _
							= false) Then
					Me._進度出貨 = value
				End If
			End Set
		End Property
		
		<Bindable(true),  _
		  RefreshProperties(RefreshProperties.Repaint)>  _
		Public ReadOnly Property 代號() As String
			Get
				Return Data_東莞.Data_東莞_客戶代號_X(Me._客戶代號)
			End Get
		End Property
		
		<Bindable(true),  _
		  RefreshProperties(RefreshProperties.Repaint)>  _
		Public ReadOnly Property 客戶() As String
			Get
				Return Data_東莞.Data_東莞_客戶簡稱_X(Me._客戶代號, Me._客戶簡稱)
			End Get
		End Property
		
		<Bindable(true),  _
		  RefreshProperties(RefreshProperties.Repaint)>  _
		Public ReadOnly Property 特徵S() As String
			Get
				Return Data_東莞.Data_東莞_特征(Me.特徵重做, Me.特徵打樣, Me.特徵急件, Me.特徵特采, Me.特徵代工)
			End Get
		End Property
	End Class
	
	<Table(Name:="East.VD09訂單分帳月份")>  _
	Public Class VD09訂單分帳月份
		
		Private _年 As String
		
		Private _年月 As String
		
		Private _訂單分帳 As Integer
		
		Private _分帳 As System.Nullable(Of Char)
		
		Private _未稅RMB As System.Nullable(Of Double)
		
		Private _訂單RMB As System.Nullable(Of Double)
		
		Private _稅額RMB As System.Nullable(Of Double)
		
		Private _退款金額 As System.Nullable(Of Decimal)
		
		Private _比率 As System.Nullable(Of Decimal)
		
		Public Sub New()
			MyBase.New
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年", DbType:="Char(4)")>  _
		Public Property 年() As String
			Get
				Return Me._年
			End Get
			Set
				If (String.Equals(Me._年, value) = false) Then
					Me._年 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月", DbType:="Char(7)")>  _
		Public Property 年月() As String
			Get
				Return Me._年月
			End Get
			Set
				If (String.Equals(Me._年月, value) = false) Then
					Me._年月 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單分帳", DbType:="Int NOT NULL")>  _
		Public Property 訂單分帳() As Integer
			Get
				Return Me._訂單分帳
			End Get
			Set
				If ((Me._訂單分帳 = value)  _
							= false) Then
					Me._訂單分帳 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分帳", DbType:="VarChar(1)")>  _
		Public Property 分帳() As System.Nullable(Of Char)
			Get
				Return Me._分帳
			End Get
			Set
				If (Me._分帳.Equals(value) = false) Then
					Me._分帳 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅RMB", DbType:="Float")>  _
		Public Property 未稅RMB() As System.Nullable(Of Double)
			Get
				Return Me._未稅RMB
			End Get
			Set
				If (Me._未稅RMB.Equals(value) = false) Then
					Me._未稅RMB = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單RMB", DbType:="Float")>  _
		Public Property 訂單RMB() As System.Nullable(Of Double)
			Get
				Return Me._訂單RMB
			End Get
			Set
				If (Me._訂單RMB.Equals(value) = false) Then
					Me._訂單RMB = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅額RMB", DbType:="Float")>  _
		Public Property 稅額RMB() As System.Nullable(Of Double)
			Get
				Return Me._稅額RMB
			End Get
			Set
				If (Me._稅額RMB.Equals(value) = false) Then
					Me._稅額RMB = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退款金額", DbType:="Money")>  _
		Public Property 退款金額() As System.Nullable(Of Decimal)
			Get
				Return Me._退款金額
			End Get
			Set
				If (Me._退款金額.Equals(value) = false) Then
					Me._退款金額 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_比率", DbType:="Money")>  _
		Public Property 比率() As System.Nullable(Of Decimal)
			Get
				Return Me._比率
			End Get
			Set
				If (Me._比率.Equals(value) = false) Then
					Me._比率 = value
				End If
			End Set
		End Property
	End Class
	
	<Table(Name:="East.VD10訂單分帳年度")>  _
	Public Class VD10訂單分帳年度
		
		Private _年 As String
		
		Private _訂單分帳 As Integer
		
		Private _分帳 As System.Nullable(Of Char)
		
		Private _未稅RMB As System.Nullable(Of Double)
		
		Private _訂單RMB As System.Nullable(Of Double)
		
		Private _稅額RMB As System.Nullable(Of Double)
		
		Private _退款金額 As System.Nullable(Of Decimal)
		
		Private _比率 As System.Nullable(Of Decimal)
		
		Public Sub New()
			MyBase.New
		End Sub
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年", DbType:="Char(4)")>  _
		Public Property 年() As String
			Get
				Return Me._年
			End Get
			Set
				If (String.Equals(Me._年, value) = false) Then
					Me._年 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單分帳", DbType:="Int NOT NULL")>  _
		Public Property 訂單分帳() As Integer
			Get
				Return Me._訂單分帳
			End Get
			Set
				If ((Me._訂單分帳 = value)  _
							= false) Then
					Me._訂單分帳 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分帳", DbType:="VarChar(1)")>  _
		Public Property 分帳() As System.Nullable(Of Char)
			Get
				Return Me._分帳
			End Get
			Set
				If (Me._分帳.Equals(value) = false) Then
					Me._分帳 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅RMB", DbType:="Float")>  _
		Public Property 未稅RMB() As System.Nullable(Of Double)
			Get
				Return Me._未稅RMB
			End Get
			Set
				If (Me._未稅RMB.Equals(value) = false) Then
					Me._未稅RMB = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單RMB", DbType:="Float")>  _
		Public Property 訂單RMB() As System.Nullable(Of Double)
			Get
				Return Me._訂單RMB
			End Get
			Set
				If (Me._訂單RMB.Equals(value) = false) Then
					Me._訂單RMB = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅額RMB", DbType:="Float")>  _
		Public Property 稅額RMB() As System.Nullable(Of Double)
			Get
				Return Me._稅額RMB
			End Get
			Set
				If (Me._稅額RMB.Equals(value) = false) Then
					Me._稅額RMB = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退款金額", DbType:="Money")>  _
		Public Property 退款金額() As System.Nullable(Of Decimal)
			Get
				Return Me._退款金額
			End Get
			Set
				If (Me._退款金額.Equals(value) = false) Then
					Me._退款金額 = value
				End If
			End Set
		End Property
		
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_比率", DbType:="Money")>  _
		Public Property 比率() As System.Nullable(Of Decimal)
			Get
				Return Me._比率
			End Get
			Set
				If (Me._比率.Equals(value) = false) Then
					Me._比率 = value
				End If
			End Set
		End Property
	End Class
	
End Namespace
