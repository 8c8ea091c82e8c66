' Maps rows of the Tax.To進項月單全 database object for read access through LINQ to SQL. It has the
' same columns as To銷項月單全, except that 年度 is Char(4) and 格式代號 is a non-nullable Integer. The
' DataContext writes the private fields named in each Storage argument directly, so the setters
' only matter for code that builds or edits instances itself. With no IsPrimaryKey column, the
' type supports queries but not inserts, updates or deletes.
Namespace DC38
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Tax.To進項月單全")> _
Public Class To進項月單全
	
	Private _年度 As String
	
	Private _年月 As String
	
	''' <summary>
	''' This is a plain Integer, matching the Int NOT NULL column, so a newly constructed instance
	''' holds 0 here rather than Nothing. A zero cannot be told apart from a value that was never
	''' set.
	''' </summary>
	Private _格式代號 As Integer
	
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
	
	''' <summary>
	''' Char(4) is fixed-length, so a shorter stored value is returned with trailing spaces. This
	''' matters when the value is compared with text a user typed in.
	''' </summary>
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_格式代號", DbType:="Int NOT NULL")> _
	Public Property 格式代號() As Integer
		Get
			Return Me._格式代號
		End Get
		Set
			' This compares two plain Integer values, and the outer = false negates the result, so
			' the field is written only when the new number differs. For example, with a current
			' value of 0 and a new value of 3, the setter stores 3.
			If ((Me._格式代號 = value)  _
						= false) Then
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
