' Maps rows of Tax.To銷項客戶月單 to objects for LINQ to SQL reads. Each row carries 客戶代號, 客戶簡稱 and 發票狀態
' as required text, together with the nullable integers 銷售額, 營業稅, 總計 and 筆數. The DataContext
' builds each object with the parameterless constructor and then writes the Storage fields
' directly, so setter code runs only when application code makes an assignment. With no
' IsPrimaryKey column, LINQ to SQL will query this type but refuse to change it.
Namespace DC38
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Tax.To銷項客戶月單")> _
Public Class To銷項客戶月單
	
	Private _年度 As String
	
	Private _年月 As String
	
	Private _客戶代號 As String
	
	Private _客戶簡稱 As String
	
	Private _格式代號 As System.Nullable(Of Integer)
	
	Private _發票狀態 As String
	
	Private _銷售額 As System.Nullable(Of Integer)
	
	Private _營業稅 As System.Nullable(Of Integer)
	
	Private _總計 As System.Nullable(Of Integer)
	
	Private _筆數 As System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' 年度 is NVarChar(4) here while 年月 is Char(4), so only 年月 values come back padded with spaces
	''' when they are shorter than four characters.
	''' </summary>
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月", DbType:="Char(4)")> _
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
	
	''' <summary>
	''' NOT NULL with CanBeNull:=false means each loaded row supplies a 客戶代號. A new instance still
	''' starts with Nothing here until the property is set.
	''' </summary>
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_格式代號", DbType:="Int")> _
	Public Property 格式代號() As System.Nullable(Of Integer)
		Get
			Return Me._格式代號
		End Get
		Set
			If (Me._格式代號.Equals(value) = false) Then
				Me._格式代號 = value
			End If
		End Set
	End Property
	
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
			' The setter stores a value only when it differs from the current one. Going from
			' Nothing to 1000 stores 1000; going from 1000 to 1000 does nothing; going from 1000
			' to Nothing clears the field.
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
