' Maps rows of Tax.To進折廠商月單 to objects that LINQ to SQL can query; each row carries 廠商代號 and 廠商簡稱
' alongside the integers 折讓金額, 折讓稅額 and 筆數. The Storage arguments let the DataContext fill the
' private fields without going through the setters. Because no member is marked IsPrimaryKey, the
' DataContext treats the type as read-only.
Namespace DC38
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Tax.To進折廠商月單")> _
Public Class To進折廠商月單
	
	Private _年度 As String
	
	Private _年月 As String
	
	Private _廠商代號 As String
	
	Private _廠商簡稱 As String
	
	Private _格式代號 As System.Nullable(Of Integer)
	
	Private _折讓單狀態 As String
	
	Private _折讓金額 As System.Nullable(Of Integer)
	
	Private _折讓稅額 As System.Nullable(Of Integer)
	
	''' <summary>
	''' Like the other Int columns, this is nullable, so a NULL count arrives as Nothing, not as 0.
	''' </summary>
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
	
	''' <summary>
	''' VarChar(8) rather than NVarChar means the column holds non-Unicode text. The setter itself
	''' enforces neither the eight-character limit nor any character set.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")> _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> _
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
	
	''' <summary>
	''' CanBeNull:=false tells LINQ to SQL that the column never holds NULL, so each loaded row
	''' brings a string here. Code that creates an instance with New, however, leaves the field as
	''' Nothing until it is assigned.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓單狀態", DbType:="NVarChar(4) NOT NULL", CanBeNull:=false)> _
	Public Property 折讓單狀態() As String
		Get
			Return Me._折讓單狀態
		End Get
		Set
			If (String.Equals(Me._折讓單狀態, value) = false) Then
				Me._折讓單狀態 = value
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
