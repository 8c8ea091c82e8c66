Namespace DC69
'----------------------------------------------------------------------------------------
''' <summary>
''' 訂單業務年度
''' </summary>
<System.Data.Linq.Mapping.TableAttribute(Name:="East.VD06訂單業務年度N")>  _
Public Class VD06訂單業務年度N
	
	Private _年 As String
	
	Private _服務姓名 As String
	
	Private _訂單RMB As System.Nullable(Of Double)
	
	Private _退款RMB As System.Nullable(Of Double)
	
	Private _未稅RMB As System.Nullable(Of Double)
	
	Private _稅額RMB As System.Nullable(Of Double)
	
	Private _總額RMB As System.Nullable(Of Double)
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務姓名", DbType:="NVarChar(12)")>  _
	Public Property 服務姓名() As String
		Get
			Return Me._服務姓名
		End Get
		Set
			If (String.Equals(Me._服務姓名, value) = false) Then
				Me._服務姓名 = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退款RMB", DbType:="Float")>  _
	Public Property 退款RMB() As System.Nullable(Of Double)
		Get
			Return Me._退款RMB
		End Get
		Set
			If (Me._退款RMB.Equals(value) = false) Then
				Me._退款RMB = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總額RMB", DbType:="Float")>  _
	Public Property 總額RMB() As System.Nullable(Of Double)
		Get
			Return Me._總額RMB
		End Get
		Set
			If (Me._總額RMB.Equals(value) = false) Then
				Me._總額RMB = value
			End If
		End Set
	End Property
End Class

'----------------------------------------------------------------------------------------
''' <summary>
''' 訂單業務年度
''' </summary>
<System.Data.Linq.Mapping.TableAttribute(Name:="East.VD06訂單業務年度X")>  _
Public Class VD06訂單業務年度X
	
	Private _年 As String
	
	Private _服務姓名 As String
	
	Private _訂單RMB As System.Nullable(Of Double)
	
	Private _退款RMB As System.Nullable(Of Double)
	
	Private _未稅RMB As System.Nullable(Of Double)
	
	Private _稅額RMB As System.Nullable(Of Double)
	
	Private _總額RMB As System.Nullable(Of Double)
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務姓名", DbType:="NVarChar(12)")>  _
	Public Property 服務姓名() As String
		Get
			Return Me._服務姓名
		End Get
		Set
			If (String.Equals(Me._服務姓名, value) = false) Then
				Me._服務姓名 = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_退款RMB", DbType:="Float")>  _
	Public Property 退款RMB() As System.Nullable(Of Double)
		Get
			Return Me._退款RMB
		End Get
		Set
			If (Me._退款RMB.Equals(value) = false) Then
				Me._退款RMB = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總額RMB", DbType:="Float")>  _
	Public Property 總額RMB() As System.Nullable(Of Double)
		Get
			Return Me._總額RMB
		End Get
		Set
			If (Me._總額RMB.Equals(value) = false) Then
				Me._總額RMB = value
			End If
		End Set
	End Property
End Class

'----------------------------------------------------------------------------------------
''' <summary>
''' 訂單客戶月份
''' </summary>
<System.Data.Linq.Mapping.TableAttribute(Name:="East.VD07訂單客戶月份0")>  _
Public Class VD07訂單客戶月份0
	
	Private _年 As String
	
	Private _年月 As String
	
	Private _服務姓名 As String
	
	Private _客戶代號 As String
	
	Private _客戶簡稱 As String
	
	Private _產品系列 As String
	
	Private _營業稅率 As Decimal
	
	Private _訂單分帳 As Integer
	
	Private _分帳 As System.Nullable(Of Char)
	
	Private _幣別 As String
	
	Private _匯率 As System.Nullable(Of Single)
	
	Private _訂單筆數 As System.Nullable(Of Integer)
	
	Private _訂單數量 As System.Nullable(Of Integer)
	
	Private _訂單金額 As System.Nullable(Of Decimal)
	
	Private _退款金額 As System.Nullable(Of Decimal)
	
	Private _未稅金額 As System.Nullable(Of Double)
	
	Private _未稅RMB As System.Nullable(Of Double)
	
	Private _訂單RMB As System.Nullable(Of Double)
	
	Private _稅額RMB As System.Nullable(Of Double)
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務姓名", DbType:="NVarChar(12)")>  _
	Public Property 服務姓名() As String
		Get
			Return Me._服務姓名
		End Get
		Set
			If (String.Equals(Me._服務姓名, value) = false) Then
				Me._服務姓名 = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品系列", DbType:="NVarChar(20) NOT NULL", CanBeNull:=false)>  _
	Public Property 產品系列() As String
		Get
			Return Me._產品系列
		End Get
		Set
			If (String.Equals(Me._產品系列, value) = false) Then
				Me._產品系列 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")>  _
	Public Property 營業稅率() As Decimal
		Get
			Return Me._營業稅率
		End Get
		Set
			If ((Me._營業稅率 = value)  _
						= false) Then
				Me._營業稅率 = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_幣別", DbType:="VarChar(3)")>  _
	Public Property 幣別() As String
		Get
			Return Me._幣別
		End Get
		Set
			If (String.Equals(Me._幣別, value) = false) Then
				Me._幣別 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_匯率", DbType:="Real")>  _
	Public Property 匯率() As System.Nullable(Of Single)
		Get
			Return Me._匯率
		End Get
		Set
			If (Me._匯率.Equals(value) = false) Then
				Me._匯率 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單筆數", DbType:="Int")>  _
	Public Property 訂單筆數() As System.Nullable(Of Integer)
		Get
			Return Me._訂單筆數
		End Get
		Set
			If (Me._訂單筆數.Equals(value) = false) Then
				Me._訂單筆數 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單數量", DbType:="Int")>  _
	Public Property 訂單數量() As System.Nullable(Of Integer)
		Get
			Return Me._訂單數量
		End Get
		Set
			If (Me._訂單數量.Equals(value) = false) Then
				Me._訂單數量 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單金額", DbType:="Money")>  _
	Public Property 訂單金額() As System.Nullable(Of Decimal)
		Get
			Return Me._訂單金額
		End Get
		Set
			If (Me._訂單金額.Equals(value) = false) Then
				Me._訂單金額 = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅金額", DbType:="Float")>  _
	Public Property 未稅金額() As System.Nullable(Of Double)
		Get
			Return Me._未稅金額
		End Get
		Set
			If (Me._未稅金額.Equals(value) = false) Then
				Me._未稅金額 = value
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
	
	<Global.System.ComponentModel.BindableAttribute(true),  _
	 Global.System.ComponentModel.RefreshPropertiesAttribute(Global.System.ComponentModel.RefreshProperties.Repaint)>  _
	Public ReadOnly Property 代號() As String
		Get
			Return Data_東莞.Data_東莞_客戶代號_X(Me._客戶代號)
		End Get
	End Property
	
	<Global.System.ComponentModel.BindableAttribute(true),  _
	 Global.System.ComponentModel.RefreshPropertiesAttribute(Global.System.ComponentModel.RefreshProperties.Repaint)>  _
	Public ReadOnly Property 客戶() As String
		Get
			Return Data_東莞.Data_東莞_客戶簡稱_X(Me._客戶代號, Me._客戶簡稱)
		End Get
	End Property
End Class

'----------------------------------------------------------------------------------------
''' <summary>
''' 訂單客戶月份
''' </summary>
<System.Data.Linq.Mapping.TableAttribute(Name:="East.VD07訂單客戶月份1")>  _
Public Class VD07訂單客戶月份1
	
	Private _年 As String
	
	Private _年月 As String
	
	Private _服務姓名 As String
	
	Private _客戶代號 As String
	
	Private _客戶簡稱 As String
	
	Private _產品系列 As String
	
	Private _營業稅率 As Decimal
	
	Private _訂單分帳 As Integer
	
	Private _分帳 As System.Nullable(Of Char)
	
	Private _幣別 As String
	
	Private _匯率 As System.Nullable(Of Single)
	
	Private _訂單筆數 As System.Nullable(Of Integer)
	
	Private _訂單數量 As System.Nullable(Of Integer)
	
	Private _訂單金額 As System.Nullable(Of Decimal)
	
	Private _退款金額 As System.Nullable(Of Decimal)
	
	Private _未稅金額 As System.Nullable(Of Double)
	
	Private _未稅RMB As System.Nullable(Of Double)
	
	Private _訂單RMB As System.Nullable(Of Double)
	
	Private _稅額RMB As System.Nullable(Of Double)
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務姓名", DbType:="NVarChar(12)")>  _
	Public Property 服務姓名() As String
		Get
			Return Me._服務姓名
		End Get
		Set
			If (String.Equals(Me._服務姓名, value) = false) Then
				Me._服務姓名 = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品系列", DbType:="NVarChar(20) NOT NULL", CanBeNull:=false)>  _
	Public Property 產品系列() As String
		Get
			Return Me._產品系列
		End Get
		Set
			If (String.Equals(Me._產品系列, value) = false) Then
				Me._產品系列 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")>  _
	Public Property 營業稅率() As Decimal
		Get
			Return Me._營業稅率
		End Get
		Set
			If ((Me._營業稅率 = value)  _
						= false) Then
				Me._營業稅率 = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_幣別", DbType:="VarChar(3)")>  _
	Public Property 幣別() As String
		Get
			Return Me._幣別
		End Get
		Set
			If (String.Equals(Me._幣別, value) = false) Then
				Me._幣別 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_匯率", DbType:="Real")>  _
	Public Property 匯率() As System.Nullable(Of Single)
		Get
			Return Me._匯率
		End Get
		Set
			If (Me._匯率.Equals(value) = false) Then
				Me._匯率 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單筆數", DbType:="Int")>  _
	Public Property 訂單筆數() As System.Nullable(Of Integer)
		Get
			Return Me._訂單筆數
		End Get
		Set
			If (Me._訂單筆數.Equals(value) = false) Then
				Me._訂單筆數 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單數量", DbType:="Int")>  _
	Public Property 訂單數量() As System.Nullable(Of Integer)
		Get
			Return Me._訂單數量
		End Get
		Set
			If (Me._訂單數量.Equals(value) = false) Then
				Me._訂單數量 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單金額", DbType:="Money")>  _
	Public Property 訂單金額() As System.Nullable(Of Decimal)
		Get
			Return Me._訂單金額
		End Get
		Set
			If (Me._訂單金額.Equals(value) = false) Then
				Me._訂單金額 = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅金額", DbType:="Float")>  _
	Public Property 未稅金額() As System.Nullable(Of Double)
		Get
			Return Me._未稅金額
		End Get
		Set
			If (Me._未稅金額.Equals(value) = false) Then
				Me._未稅金額 = value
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
	
	<Global.System.ComponentModel.RefreshPropertiesAttribute(Global.System.ComponentModel.RefreshProperties.Repaint),  _
	 Global.System.ComponentModel.BindableAttribute(true)>  _
	Public ReadOnly Property 代號() As String
		Get
			Return Data_東莞.Data_東莞_客戶代號_X(Me._客戶代號)
		End Get
	End Property
	
	<Global.System.ComponentModel.RefreshPropertiesAttribute(Global.System.ComponentModel.RefreshProperties.Repaint),  _
	 Global.System.ComponentModel.BindableAttribute(true)>  _
	Public ReadOnly Property 客戶() As String
		Get
			Return Data_東莞.Data_東莞_客戶簡稱_X(Me._客戶代號, Me._客戶簡稱)
		End Get
	End Property
End Class

'----------------------------------------------------------------------------------------
''' <summary>
''' 訂單客戶月結
''' </summary>
<System.Data.Linq.Mapping.TableAttribute(Name:="East.VD07訂單客戶月結")>  _
Public Class VD07訂單客戶月結
	
	Private _年 As String
	
	Private _年月 As String
	
	Private _客戶代號 As String
	
	Private _客戶簡稱 As String
	
	Private _訂單筆數 As System.Nullable(Of Integer)
	
	Private _訂單數量 As System.Nullable(Of Integer)
	
	Private _訂單金額 As System.Nullable(Of Decimal)
	
	Private _退款金額 As System.Nullable(Of Decimal)
	
	Private _未稅金額 As System.Nullable(Of Double)
	
	Private _未稅RMB As System.Nullable(Of Double)
	
	Private _訂單RMB As System.Nullable(Of Double)
	
	Private _稅額RMB As System.Nullable(Of Double)
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單筆數", DbType:="Int")>  _
	Public Property 訂單筆數() As System.Nullable(Of Integer)
		Get
			Return Me._訂單筆數
		End Get
		Set
			If (Me._訂單筆數.Equals(value) = false) Then
				Me._訂單筆數 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單數量", DbType:="Int")>  _
	Public Property 訂單數量() As System.Nullable(Of Integer)
		Get
			Return Me._訂單數量
		End Get
		Set
			If (Me._訂單數量.Equals(value) = false) Then
				Me._訂單數量 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單金額", DbType:="Money")>  _
	Public Property 訂單金額() As System.Nullable(Of Decimal)
		Get
			Return Me._訂單金額
		End Get
		Set
			If (Me._訂單金額.Equals(value) = false) Then
				Me._訂單金額 = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅金額", DbType:="Float")>  _
	Public Property 未稅金額() As System.Nullable(Of Double)
		Get
			Return Me._未稅金額
		End Get
		Set
			If (Me._未稅金額.Equals(value) = false) Then
				Me._未稅金額 = value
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
End Class

'----------------------------------------------------------------------------------------
''' <summary>
''' 訂單客戶年度
''' </summary>
<System.Data.Linq.Mapping.TableAttribute(Name:="East.VD08訂單客戶年度0")>  _
Public Class VD08訂單客戶年度0
	
	Private _年 As String
	
	Private _服務姓名 As String
	
	Private _客戶代號 As String
	
	Private _客戶簡稱 As String
	
	Private _產品系列 As String
	
	Private _營業稅率 As Decimal
	
	Private _訂單分帳 As Integer
	
	Private _分帳 As System.Nullable(Of Char)
	
	Private _幣別 As String
	
	Private _匯率 As System.Nullable(Of Single)
	
	Private _訂單筆數 As System.Nullable(Of Integer)
	
	Private _訂單數量 As System.Nullable(Of Integer)
	
	Private _訂單金額 As System.Nullable(Of Decimal)
	
	Private _退款金額 As System.Nullable(Of Decimal)
	
	Private _未稅金額 As System.Nullable(Of Double)
	
	Private _未稅RMB As System.Nullable(Of Double)
	
	Private _訂單RMB As System.Nullable(Of Double)
	
	Private _稅額RMB As System.Nullable(Of Double)
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_服務姓名", DbType:="NVarChar(12)")>  _
	Public Property 服務姓名() As String
		Get
			Return Me._服務姓名
		End Get
		Set
			If (String.Equals(Me._服務姓名, value) = false) Then
				Me._服務姓名 = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品系列", DbType:="NVarChar(20) NOT NULL", CanBeNull:=false)>  _
	Public Property 產品系列() As String
		Get
			Return Me._產品系列
		End Get
		Set
			If (String.Equals(Me._產品系列, value) = false) Then
				Me._產品系列 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")>  _
	Public Property 營業稅率() As Decimal
		Get
			Return Me._營業稅率
		End Get
		Set
			If ((Me._營業稅率 = value)  _
						= false) Then
				Me._營業稅率 = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_幣別", DbType:="VarChar(3)")>  _
	Public Property 幣別() As String
		Get
			Return Me._幣別
		End Get
		Set
			If (String.Equals(Me._幣別, value) = false) Then
				Me._幣別 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_匯率", DbType:="Real")>  _
	Public Property 匯率() As System.Nullable(Of Single)
		Get
			Return Me._匯率
		End Get
		Set
			If (Me._匯率.Equals(value) = false) Then
				Me._匯率 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單筆數", DbType:="Int")>  _
	Public Property 訂單筆數() As System.Nullable(Of Integer)
		Get
			Return Me._訂單筆數
		End Get
		Set
			If (Me._訂單筆數.Equals(value) = false) Then
				Me._訂單筆數 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單數量", DbType:="Int")>  _
	Public Property 訂單數量() As System.Nullable(Of Integer)
		Get
			Return Me._訂單數量
		End Get
		Set
			If (Me._訂單數量.Equals(value) = false) Then
				Me._訂單數量 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單金額", DbType:="Money")>  _
	Public Property 訂單金額() As System.Nullable(Of Decimal)
		Get
			Return Me._訂單金額
		End Get
		Set
			If (Me._訂單金額.Equals(value) = false) Then
				Me._訂單金額 = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_未稅金額", DbType:="Float")>  _
	Public Property 未稅金額() As System.Nullable(Of Double)
		Get
			Return Me._未稅金額
		End Get
		Set
			If (Me._未稅金額.Equals(value) = false) Then
				Me._未稅金額 = value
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
	
	<Global.System.ComponentModel.BindableAttribute(true),  _
	 Global.System.ComponentModel.RefreshPropertiesAttribute(Global.System.ComponentModel.RefreshProperties.Repaint)>  _
	Public ReadOnly Property 代號() As String
		Get
			Return Data_東莞.Data_東莞_客戶代號_X(Me._客戶代號)
		End Get
	End Property
	
	<Global.System.ComponentModel.BindableAttribute(true),  _
	 Global.System.ComponentModel.RefreshPropertiesAttribute(Global.System.ComponentModel.RefreshProperties.Repaint)>  _
	Public ReadOnly Property 客戶() As String
		Get
			Return Data_東莞.Data_東莞_客戶簡稱_X(Me._客戶代號, Me._客戶簡稱)
		End Get
	End Property
End Class
End Namespace
