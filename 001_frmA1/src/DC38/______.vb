' Maps rows of Tax.To進項廠商月單 to objects for LINQ to SQL queries. Each row holds 廠商 identity, 格式代號,
' 發票狀態 and nullable amount and count columns under a 年度 and 年月 pair. The DataContext creates each
' object with the parameterless constructor and fills the private fields named in the Storage
' arguments, so none of the setter logic runs while rows are loading. No member is marked
' IsPrimaryKey, so a DataContext can only query this type.
Namespace DC38
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Tax.To進項廠商月單")> _
Public Class To進項廠商月單
	
	Private _年度 As String
	
	Private _年月 As String
	
	Private _廠商代號 As String
	
	Private _廠商簡稱 As String
	
	''' <summary>
	''' This is a plain Integer for the Int NOT NULL column, unlike the Nullable 格式代號 in To銷項客戶月單.
	''' An instance built with New reads 0 here until the property is assigned.
	''' </summary>
	Private _格式代號 As Integer
	
	Private _發票狀態 As String
	
	Private _銷售額 As System.Nullable(Of Integer)
	
	Private _營業稅 As System.Nullable(Of Integer)
	
	Private _總計 As System.Nullable(Of Integer)
	
	Private _筆數 As System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年度", DbType:="Char(4)")> _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)> _
	Public Property 廠商代號() As String
		Get
			Return Me._廠商代號
		End Get
		Set
			If (String.Equals(Me._廠商代號, value) = false) Then
				Me._廠商代號 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)> _
	Public Property 廠商簡稱() As String
		Get
			Return Me._廠商簡稱
		End Get
		Set
			If (String.Equals(Me._廠商簡稱, value) = false) Then
				Me._廠商簡稱 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_格式代號", DbType:="Int NOT NULL")> _
	Public Property 格式代號() As Integer
		Get
			Return Me._格式代號
		End Get
		Set
			' This uses Integer equality rather than Nullable.Equals. Changing 0 to 2 stores 2,
			' while assigning 0 to a new instance compares 0 = 0 and skips the write.
			If ((Me._格式代號 = value)  _
						= false) Then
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
			' Amounts map SQL Int to a 32-bit Integer, so totals that add up many rows need a
			' wider type to avoid overflow.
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
