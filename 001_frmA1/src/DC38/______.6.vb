' Maps rows of Tax.To銷項客戶月份 for LINQ to SQL queries. It has the same customer, 發票狀態 and amount
' columns as To銷項客戶月單, but a 期別 text column takes the place of 年月 and there is no 格式代號. Each
' setter stores its value only when it differs from the current one, and the DataContext bypasses
' the setters entirely by filling the Storage fields. Because no column is marked IsPrimaryKey,
' the type can be read but not inserted, updated or deleted through a DataContext.
Namespace DC38
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Tax.To銷項客戶月份")> _
Public Class To銷項客戶月份
	
	Private _年度 As String
	
	Private _期別 As String
	
	Private _客戶代號 As String
	
	Private _客戶簡稱 As String
	
	Private _發票狀態 As String
	
	Private _銷售額 As System.Nullable(Of Integer)
	
	Private _營業稅 As System.Nullable(Of Integer)
	
	Private _總計 As System.Nullable(Of Integer)
	
	Private _筆數 As System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年度", DbType:="NVarChar(4)")> _
	Public Property 年度() As String
		Get
			Return Me._年度
		End Get
		Set
			If (String.Equals(Me._年度, value) = false) Then
				Me._年度 = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' NVarChar(10) is wider than the NVarChar(7) 期別 in To進項廠商月份 and To進折廠商月份, so values of eight
	''' to ten characters fit here but not there.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_期別", DbType:="NVarChar(10)")> _
	Public Property 期別() As String
		Get
			Return Me._期別
		End Get
		Set
			If (String.Equals(Me._期別, value) = false) Then
				Me._期別 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)> _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)> _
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
	
	''' <summary>
	''' The mapping marks this column non-null, but the setter accepts Nothing without complaint.
	''' Because String.Equals(Nothing, Nothing) is true, assigning Nothing on a new instance does
	''' nothing.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票狀態", DbType:="NVarChar(4) NOT NULL", CanBeNull:=false)> _
	Public Property 發票狀態() As String
		Get
			Return Me._發票狀態
		End Get
		Set
			If (String.Equals(Me._發票狀態, value) = false) Then
				Me._發票狀態 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_銷售額", DbType:="Int")> _
	Public Property 銷售額() As System.Nullable(Of Integer)
		Get
			Return Me._銷售額
		End Get
		Set
			If (Me._銷售額.Equals(value) = false) Then
				Me._銷售額 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅", DbType:="Int")> _
	Public Property 營業稅() As System.Nullable(Of Integer)
		Get
			Return Me._營業稅
		End Get
		Set
			If (Me._營業稅.Equals(value) = false) Then
				Me._營業稅 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_總計", DbType:="Int")> _
	Public Property 總計() As System.Nullable(Of Integer)
		Get
			Return Me._總計
		End Get
		Set
			If (Me._總計.Equals(value) = false) Then
				Me._總計 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_筆數", DbType:="Int")> _
	Public Property 筆數() As System.Nullable(Of Integer)
		Get
			Return Me._筆數
		End Get
		Set
			If (Me._筆數.Equals(value) = false) Then
				Me._筆數 = value
			End If
		End Set
	End Property
End Class
End Namespace
