' Maps rows of the East.Tb33機長月份 table through LINQ to SQL. Each row is per name and month, with
' the same four totals as the daily table but no day or weekday column. Setters store a value only
' when it differs and raise no events.
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace DC67

	''' <summary>
	''' No column is marked IsPrimaryKey, so LINQ to SQL can read rows through this class but cannot
	''' insert, update or delete them with it.
	''' </summary>
	<Table(Name:="East.Tb33機長月份")> _
	Public Class Tb33機長月份

		Private _年度S As String

		Private _月份S As String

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
				' String.Equals is ordinal, so a difference only in letter case still counts as a
				' change and is stored.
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

		''' <summary>
		''' CanBeNull is false to match NOT NULL, but this setter still accepts Nothing. The
		''' constraint is enforced only by the database.
		''' </summary>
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
				' Nullable Equals treats Nothing and Nothing as equal. A number and Nothing are
				' unequal, so clearing the value does store Nothing.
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
				' The Money column is nullable, so Nothing means no value was stored, which is
				' different from 0.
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
	End Class
End Namespace
