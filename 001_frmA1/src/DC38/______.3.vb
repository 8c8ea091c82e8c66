' Maps rows of Tax.To進折廠商月份 for LINQ to SQL reads. It has the same vendor and 折讓 columns as
' To進折廠商月單, but it carries a 期別 text column where that class has 年月, and it has no 格式代號. Each
' setter writes its field only when the value changes, while the DataContext bypasses the setters
' by filling the Storage fields directly. No column is marked IsPrimaryKey, so a DataContext
' refuses inserts, updates and deletes.
Namespace DC38
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Tax.To進折廠商月份")> _
Public Class To進折廠商月份
	
	Private _年度 As String
	
	Private _期別 As String
	
	Private _廠商代號 As String
	
	Private _廠商簡稱 As String
	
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
	
	''' <summary>
	''' NVarChar(7) is variable-length, so unlike the Char(4) 年度 column its values come back without
	''' padding. Nothing in the setter checks the seven-character limit.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_期別", DbType:="NVarChar(7)")> _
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
			' Nullable.Equals counts two Nothing values as equal, so reassigning Nothing leaves
			' the field untouched. Replacing 100 with 0, by contrast, stores 0.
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
