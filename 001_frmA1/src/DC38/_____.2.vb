' Maps rows of the Tax.To銷項月單全 database object to objects for LINQ to SQL queries. Each
' ColumnAttribute's Storage argument names a private field, so the DataContext writes these fields
' directly when it loads a row and the property setters run only when application code assigns
' values. No column is marked IsPrimaryKey, so a DataContext can read this type but will refuse to
' insert, update or delete it. Every setter compares the new value with the current one before
' storing it; none validates the value or raises change notifications.
Namespace DC38
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Tax.To銷項月單全")> _
Public Class To銷項月單全
	
	Private _年度 As String
	
	Private _年月 As String
	
	Private _格式代號 As System.Nullable(Of Integer)
	
	Private _銷售額 As System.Nullable(Of Integer)
	
	Private _營業稅 As System.Nullable(Of Integer)
	
	Private _總計 As System.Nullable(Of Integer)
	
	Private _筆數 As System.Nullable(Of Integer)
	
	Private _折讓金額 As System.Nullable(Of Integer)
	
	Private _折讓稅額 As System.Nullable(Of Integer)
	
	Private _折讓筆數 As System.Nullable(Of Integer)
	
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
	''' Char(4) is fixed-length in SQL Server, so a stored value shorter than four characters comes
	''' back padded with spaces. String.Equals compares ordinally, so it treats "12" and "12"
	''' followed by two spaces as different values.
	''' </summary>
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_格式代號", DbType:="Int")> _
	Public Property 格式代號() As System.Nullable(Of Integer)
		Get
			Return Me._格式代號
		End Get
		Set
			' Nullable.Equals treats two Nothing values as equal, so assigning Nothing to an empty
			' field skips the write. Assigning Nothing over 5 compares 5 with Nothing, finds them
			' unequal and clears the field.
			If (Me._格式代號.Equals(value) = false) Then
				Me._格式代號 = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓金額", DbType:="Int")> _
	Public Property 折讓金額() As System.Nullable(Of Integer)
		Get
			Return Me._折讓金額
		End Get
		Set
			If (Me._折讓金額.Equals(value) = false) Then
				Me._折讓金額 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓稅額", DbType:="Int")> _
	Public Property 折讓稅額() As System.Nullable(Of Integer)
		Get
			Return Me._折讓稅額
		End Get
		Set
			If (Me._折讓稅額.Equals(value) = false) Then
				Me._折讓稅額 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓筆數", DbType:="Int")> _
	Public Property 折讓筆數() As System.Nullable(Of Integer)
		Get
			Return Me._折讓筆數
		End Get
		Set
			If (Me._折讓筆數.Equals(value) = false) Then
				Me._折讓筆數 = value
			End If
		End Set
	End Property
End Class
End Namespace
