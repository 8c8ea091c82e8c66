' Maps rows of Tax.To銷折客戶月單 to objects for LINQ to SQL queries. It pairs 客戶代號 and 客戶簡稱 with the
' 折讓單狀態 text and the integers 折讓金額, 折讓稅額 and 筆數. It matches To進折廠商月單 column for column, with 客戶
' fields in place of 廠商 fields. The DataContext fills the fields named by the Storage arguments
' directly, and because no column is marked IsPrimaryKey it will not insert, update or delete
' these objects.
Namespace DC38
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Tax.To銷折客戶月單")> _
Public Class To銷折客戶月單
	
	Private _年度 As String
	
	Private _年月 As String
	
	Private _客戶代號 As String
	
	Private _客戶簡稱 As String
	
	''' <summary>
	''' This is nullable, so a NULL 格式代號 comes back as Nothing; To進項廠商月單 instead maps its 格式代號 to a
	''' plain Integer.
	''' </summary>
	Private _格式代號 As System.Nullable(Of Integer)
	
	Private _折讓單狀態 As String
	
	Private _折讓金額 As System.Nullable(Of Integer)
	
	Private _折讓稅額 As System.Nullable(Of Integer)
	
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
	''' Unlike 客戶代號 in To銷項客戶月單, this mapping has no NOT NULL, so a row may deliver Nothing here.
	''' Callers must check for Nothing before calling string members on the value.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8)")> _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12)")> _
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
	
	''' <summary>
	''' String.Equals is ordinal and case-sensitive, so a value that differs only in letter case or
	''' trailing spaces still counts as a change and is stored.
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
