' Maps rows of Tax.To進項廠商月份 for LINQ to SQL reads. It has the same shape as To銷項客戶月份 with 廠商
' columns in place of 客戶 columns, except that 年度 is Char(4) and 期別 is NVarChar(7) here. Rows are
' loaded through the parameterless constructor and the Storage fields, not through the setters.
' With no IsPrimaryKey column, a DataContext will not insert, update or delete these objects.
Namespace DC38
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Tax.To進項廠商月份")> _
Public Class To進項廠商月份
	
	Private _年度 As String
	
	Private _期別 As String
	
	Private _廠商代號 As String
	
	Private _廠商簡稱 As String
	
	Private _發票狀態 As String
	
	Private _銷售額 As System.Nullable(Of Integer)
	
	Private _營業稅 As System.Nullable(Of Integer)
	
	Private _總計 As System.Nullable(Of Integer)
	
	Private _筆數 As System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Char(4) is fixed-length, so a two-character value such as "12" is read back as "12" followed
	''' by two spaces. That padded value will not be String.Equals to the unpadded text.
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
	
	''' <summary>
	''' CanBeNull:=false states that each loaded row carries a 廠商代號, yet the setter will still store
	''' Nothing if code assigns it.
	''' </summary>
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
			' Nullable.Equals makes Nothing equal only to Nothing. A change from Nothing to 0, or
			' from 0 to Nothing, is therefore a real change and gets stored.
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
