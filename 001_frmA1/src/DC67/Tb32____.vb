' Maps rows of the East.Tb32機長日期 table through LINQ to SQL, one row per name and day, holding
' completed quantity, amount, plate count and minutes. Setters only store values that differ and
' raise no change events. One unmapped property joins the day text with a bracketed weekday
' character.
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace DC67

	''' <summary>
	''' No column is marked as a primary key. LINQ to SQL can therefore read rows through this class
	''' but cannot insert, update or delete them with it.
	''' </summary>
	<Table(Name:="East.Tb32機長日期")> _
	Public Class Tb32機長日期

		Private _年度S As String

		Private _月份S As String

		Private _日期S As String

		''' <summary>
		''' The weekday number is nullable and is read only by 日期SS below.
		''' </summary>
		Private _星期N As System.Nullable(Of Integer)

		Private _姓名 As String

		Private _完工數量 As System.Nullable(Of Integer)

		Private _完工金額 As System.Nullable(Of Decimal)

		Private _印刷版數 As System.Nullable(Of Integer)

		Private _分鐘數 As System.Nullable(Of Integer)

		Public Sub New()
			MyBase.New()
		End Sub

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年度S", DbType:="VarChar(8)")>  _
		Public Property 年度S() As String
			Get
				Return Me._年度S
			End Get
			Set
				' Without notification interfaces, the equality check only skips a redundant
				' store. LINQ to SQL sees no event either way.
				If (String.Equals(Me._年度S, value) = false) Then
					Me._年度S = value
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_月份S", DbType:="VarChar(10)")>  _
		Public Property 月份S() As String
			Get
				Return Me._月份S
			End Get
			Set
				If (String.Equals(Me._月份S, value) = false) Then
					Me._月份S = value
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_日期S", DbType:="Char(10)")>  _
		Public Property 日期S() As String
			Get
				Return Me._日期S
			End Get
			Set
				If (String.Equals(Me._日期S, value) = false) Then
					Me._日期S = value
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_星期N", DbType:="Int")>  _
		Public Property 星期N() As System.Nullable(Of Integer)
			Get
				Return Me._星期N
			End Get
			Set
				' Nullable Equals treats two Nothing values as equal, so reassigning Nothing
				' leaves the field untouched.
				If (Me._星期N.Equals(value) = false) Then
					Me._星期N = value
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_姓名", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 姓名() As String
			Get
				Return Me._姓名
			End Get
			Set
				If (String.Equals(Me._姓名, value) = false) Then
					Me._姓名 = value
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完工數量", DbType:="Int")>  _
		Public Property 完工數量() As System.Nullable(Of Integer)
			Get
				Return Me._完工數量
			End Get
			Set
				If (Me._完工數量.Equals(value) = false) Then
					Me._完工數量 = value
				End If
			End Set
		End Property

		''' <summary>
		''' Money maps to a nullable Decimal. Nothing stands for a null column value, not for zero.
		''' </summary>
		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完工金額", DbType:="Money")>  _
		Public Property 完工金額() As System.Nullable(Of Decimal)
			Get
				Return Me._完工金額
			End Get
			Set
				If (Me._完工金額.Equals(value) = false) Then
					Me._完工金額 = value
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷版數", DbType:="Int")>  _
		Public Property 印刷版數() As System.Nullable(Of Integer)
			Get
				Return Me._印刷版數
			End Get
			Set
				If (Me._印刷版數.Equals(value) = false) Then
					Me._印刷版數 = value
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分鐘數", DbType:="Int")>  _
		Public Property 分鐘數() As System.Nullable(Of Integer)
			Get
				Return Me._分鐘數
			End Get
			Set
				If (Me._分鐘數.Equals(value) = false) Then
					Me._分鐘數 = value
				End If
			End Set
		End Property
		'=====
		<System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
		<System.ComponentModel.Bindable(True)> _
		Public ReadOnly Property 日期SS() As String
			Get
				' Only 1 to 6 get their own suffix. For example, 3 appends "(三)". Every other
				' value, such as 0 (the fallback passed to Vic.VFunction.IsNull) or 7, falls to
				' Case Else and appends "(日)".
				Select Case Vic.VFunction.IsNull(Me._星期N, 0)
					Case 1 : Return Me._日期S & "(一)"
					Case 2 : Return Me._日期S & "(二)"
					Case 3 : Return Me._日期S & "(三)"
					Case 4 : Return Me._日期S & "(四)"
					Case 5 : Return Me._日期S & "(五)"
					Case 6 : Return Me._日期S & "(六)"
					' Because Case Else covers every value not handled above, the property always
					' returns some text.
					Case Else : Return Me._日期S & "(日)"
				End Select
			End Get
		End Property
	End Class
End Namespace
