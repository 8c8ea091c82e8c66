' Maps rows of the East.Tb34機長年度 table through LINQ to SQL, one row per name and year, carrying
' quantity, amount, plate count and minutes. Setters store a value only when it differs, and no
' change events exist.
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace DC67

	''' <summary>
	''' Without an IsPrimaryKey column, LINQ to SQL can load rows through this class but cannot
	''' insert, update or delete them with it.
	''' </summary>
	<Table(Name:="East.Tb34機長年度")> _
	Public Class Tb34機長年度

		Private _年度S As String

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
				' With no events to raise, the equality test only avoids storing an identical
				' value again.
				If (String.Equals(Me._年度S, value) = false) Then
					Me._年度S = value
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_姓名", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
		Public Property 姓名() As String
			Get
				Return Me._姓名
			End Get
			Set
				' NOT NULL is declared only in the attribute. Assigning Nothing here succeeds in
				' memory.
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
				' Nullable Equals treats two Nothing values as equal, so reassigning Nothing
				' changes nothing.
				If (Me._完工數量.Equals(value) = false) Then
					Me._完工數量 = value
				End If
			End Set
		End Property

		<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完工金額", DbType:="Money")>  _
		Public Property 完工金額() As System.Nullable(Of Decimal)
			Get
				Return Me._完工金額
			End Get
			Set
				' Nothing stands for a null Money column, which is distinct from zero.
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
				' The minutes column is a nullable Int, so a row may hold Nothing here instead of
				' 0.
				If (Me._分鐘數.Equals(value) = false) Then
					Me._分鐘數 = value
				End If
			End Set
		End Property
	End Class
End Namespace
