' Maps rows of dbo.VPBX加工展開 to plain objects that LINQ to SQL fills when a query reads them. No
' column is marked as primary key, so a DataContext treats the class as read-only and will not
' insert, update or delete through it. Setters store a new value only when it differs and raise no
' change events, so nothing bound to an instance learns of later edits. PB1序號 and 計價方式 are the
' only non-nullable value columns. The other numeric and Bit columns use Nullable, so a database
' NULL stays distinct from zero or False.
Namespace A22價目
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VPBX加工展開")>
Public Class VPBX加工展開
	''' <summary>
	''' Backing fields named by each Column attribute's Storage. LINQ to SQL writes query results
	''' straight into them, so loading never runs the setters.
	''' </summary>
	Private _PB1序號 As Integer

	Private _PB2序號 As Global.System.Nullable(Of Integer)

	Private _PB3序 As Global.System.Nullable(Of Integer)

	Private _項目1 As String

	Private _項目2 As String

	Private _磅數限制 As String

	Private _規格限制 As String

	Private _計價方式 As Byte

	Private _備註 As String

	Private _單價2 As Global.System.Nullable(Of Decimal)

	Private _單位 As String

	Private _計價基數2 As Global.System.Nullable(Of Integer)

	Private _基本價2 As Global.System.Nullable(Of Integer)

	Private _附加名稱2 As String

	Private _附加費用2 As Global.System.Nullable(Of Integer)

	Private _會員免費 As Global.System.Nullable(Of Boolean)

	Private _規格 As String

	Private _磅數 As String

	Private _數量 As Global.System.Nullable(Of Integer)

	Private _單價3 As Global.System.Nullable(Of Decimal)

	Private _基本價3 As Global.System.Nullable(Of Integer)

	Private _計價基數3 As Global.System.Nullable(Of Integer)

	Private _附加名稱3 As String

	Private _附加費用3 As Global.System.Nullable(Of Integer)

	Private _順序1 As Global.System.Nullable(Of Integer)

	Private _順序2 As Global.System.Nullable(Of Integer)

	Private _順序3 As Global.System.Nullable(Of Integer)

	''' <summary>
	''' Nothing to set up here: strings and Nullable fields start empty, and the two non-nullable
	''' numbers start at 0.
	''' </summary>
	Public Sub New()
		MyBase.New()
	End Sub

	''' <summary>
	''' NOT NULL but not a key. With no key mapped, the DataContext neither caches nor tracks rows,
	''' so two rows with the same PB1序號 become separate objects.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PB1序號", DbType:="Int NOT NULL")>
	Public Property PB1序號() As Integer
		Get
			Return Me._PB1序號
		End Get
		Set(ByVal value As Integer)
			' The comparison only spares a redundant store, because no event follows either way.
			If ((Me._PB1序號 = value) = false) Then
				Me._PB1序號 = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PB2序號", DbType:="Int")>
	Public Property PB2序號() As Global.System.Nullable(Of Integer)
		Get
			Return Me._PB2序號
		End Get
		Set(ByVal value As Global.System.Nullable(Of Integer))
			' Nullable(Of T).Equals treats two empty values as equal and an empty value against a
			' filled one as different. With _PB2序號 = 5, setting 5 skips the store, while setting
			' Nothing stores it.
			If (Me._PB2序號.Equals(value) = false) Then
				Me._PB2序號 = value
			End If
		End Set
	End Property

	''' <summary>
	''' PB3序 is nullable, unlike PB1序號, so a row can carry PB1序號 with no PB3序 or PB2序號.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PB3序", DbType:="Int")>
	Public Property PB3序() As Global.System.Nullable(Of Integer)
		Get
			Return Me._PB3序
		End Get
		Set(ByVal value As Global.System.Nullable(Of Integer))
			If (Me._PB3序.Equals(value) = false) Then
				Me._PB3序 = value
			End If
		End Set
	End Property

	''' <summary>
	''' The DbType length, here 12, is not checked by the setter, so a longer string is kept in the
	''' object as given.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目1", DbType:="NVarChar(12)")>
	Public Property 項目1() As String
		Get
			Return Me._項目1
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._項目1, value) = false) Then
				Me._項目1 = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目2", DbType:="NVarChar(50)")>
	Public Property 項目2() As String
		Get
			Return Me._項目2
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._項目2, value) = false) Then
				Me._項目2 = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_磅數限制", DbType:="NVarChar(20)")>
	Public Property 磅數限制() As String
		Get
			Return Me._磅數限制
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._磅數限制, value) = false) Then
				Me._磅數限制 = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_規格限制", DbType:="NVarChar(40)")>
	Public Property 規格限制() As String
		Get
			Return Me._規格限制
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._規格限制, value) = false) Then
				Me._規格限制 = value
			End If
		End Set
	End Property

	''' <summary>
	''' TinyInt maps to Byte, 0 to 255. Unlike the nullable numeric columns, this one always holds a
	''' value.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價方式", DbType:="TinyInt NOT NULL")>
	Public Property 計價方式() As Byte
		Get
			Return Me._計價方式
		End Get
		Set(ByVal value As Byte)
			If ((Me._計價方式 = value) = false) Then
				Me._計價方式 = value
			End If
		End Set
	End Property

	''' <summary>
	''' NVarChar(MAX) gives 備註 no length cap, unlike the other text columns here.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(MAX)")>
	Public Property 備註() As String
		Get
			Return Me._備註
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._備註, value) = false) Then
				Me._備註 = value
			End If
		End Set
	End Property

	''' <summary>
	''' SmallMoney maps to Decimal. Values read from it carry at most four decimal places, though
	''' the Decimal type itself allows more.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價2", DbType:="SmallMoney")>
	Public Property 單價2() As Global.System.Nullable(Of Decimal)
		Get
			Return Me._單價2
		End Get
		Set(ByVal value As Global.System.Nullable(Of Decimal))
			If (Me._單價2.Equals(value) = false) Then
				Me._單價2 = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")>
	Public Property 單位() As String
		Get
			Return Me._單位
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._單位, value) = false) Then
				Me._單位 = value
			End If
		End Set
	End Property

	''' <summary>
	''' 計價基數2, 基本價2 and 附加費用2 and their 3-suffixed counterparts are nullable Ints, just as 單價2 and
	''' 單價3 are nullable Decimals. An empty one is not 0.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價基數2", DbType:="Int")>
	Public Property 計價基數2() As Global.System.Nullable(Of Integer)
		Get
			Return Me._計價基數2
		End Get
		Set(ByVal value As Global.System.Nullable(Of Integer))
			If (Me._計價基數2.Equals(value) = false) Then
				Me._計價基數2 = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價2", DbType:="Int")>
	Public Property 基本價2() As Global.System.Nullable(Of Integer)
		Get
			Return Me._基本價2
		End Get
		Set(ByVal value As Global.System.Nullable(Of Integer))
			If (Me._基本價2.Equals(value) = false) Then
				Me._基本價2 = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_附加名稱2", DbType:="NVarChar(12)")>
	Public Property 附加名稱2() As String
		Get
			Return Me._附加名稱2
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._附加名稱2, value) = false) Then
				Me._附加名稱2 = value
			End If
		End Set
	End Property

	''' <summary>
	''' Nothing here links 附加費用2 to 附加名稱2, so either can be empty on its own.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_附加費用2", DbType:="Int")>
	Public Property 附加費用2() As Global.System.Nullable(Of Integer)
		Get
			Return Me._附加費用2
		End Get
		Set(ByVal value As Global.System.Nullable(Of Integer))
			If (Me._附加費用2.Equals(value) = false) Then
				Me._附加費用2 = value
			End If
		End Set
	End Property

	''' <summary>
	''' Bit without NOT NULL maps to Nullable(Of Boolean), which has three states: True, False and
	''' empty. Reading .Value on an empty one throws InvalidOperationException.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_會員免費", DbType:="Bit")>
	Public Property 會員免費() As Global.System.Nullable(Of Boolean)
		Get
			Return Me._會員免費
		End Get
		Set(ByVal value As Global.System.Nullable(Of Boolean))
			If (Me._會員免費.Equals(value) = false) Then
				Me._會員免費 = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_規格", DbType:="NVarChar(30)")>
	Public Property 規格() As String
		Get
			Return Me._規格
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._規格, value) = false) Then
				Me._規格 = value
			End If
		End Set
	End Property

	''' <summary>
	''' 磅數 and 規格 are text columns, NVarChar(8) and NVarChar(30), and nothing here parses them as
	''' numbers.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_磅數", DbType:="NVarChar(8)")>
	Public Property 磅數() As String
		Get
			Return Me._磅數
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._磅數, value) = false) Then
				Me._磅數 = value
			End If
		End Set
	End Property

	''' <summary>
	''' In VB, arithmetic on an empty Nullable(Of Integer) gives an empty result. For example, 數量 *
	''' 2 with no 數量 is empty rather than 0.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Int")>
	Public Property 數量() As Global.System.Nullable(Of Integer)
		Get
			Return Me._數量
		End Get
		Set(ByVal value As Global.System.Nullable(Of Integer))
			If (Me._數量.Equals(value) = false) Then
				Me._數量 = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價3", DbType:="SmallMoney")>
	Public Property 單價3() As Global.System.Nullable(Of Decimal)
		Get
			Return Me._單價3
		End Get
		Set(ByVal value As Global.System.Nullable(Of Decimal))
			If (Me._單價3.Equals(value) = false) Then
				Me._單價3 = value
			End If
		End Set
	End Property

	''' <summary>
	''' 基本價3 and 計價基數3 repeat the types of the 2-suffixed columns, and setting one set leaves the
	''' other untouched.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_基本價3", DbType:="Int")>
	Public Property 基本價3() As Global.System.Nullable(Of Integer)
		Get
			Return Me._基本價3
		End Get
		Set(ByVal value As Global.System.Nullable(Of Integer))
			If (Me._基本價3.Equals(value) = false) Then
				Me._基本價3 = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價基數3", DbType:="Int")>
	Public Property 計價基數3() As Global.System.Nullable(Of Integer)
		Get
			Return Me._計價基數3
		End Get
		Set(ByVal value As Global.System.Nullable(Of Integer))
			If (Me._計價基數3.Equals(value) = false) Then
				Me._計價基數3 = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_附加名稱3", DbType:="NVarChar(12)")>
	Public Property 附加名稱3() As String
		Get
			Return Me._附加名稱3
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._附加名稱3, value) = false) Then
				Me._附加名稱3 = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_附加費用3", DbType:="Int")>
	Public Property 附加費用3() As Global.System.Nullable(Of Integer)
		Get
			Return Me._附加費用3
		End Get
		Set(ByVal value As Global.System.Nullable(Of Integer))
			If (Me._附加費用3.Equals(value) = false) Then
				Me._附加費用3 = value
			End If
		End Set
	End Property

	''' <summary>
	''' 順序1 to 順序3 are plain nullable Ints. The class imposes no ordering, so a query must sort by
	''' them explicitly.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序1", DbType:="Int")>
	Public Property 順序1() As Global.System.Nullable(Of Integer)
		Get
			Return Me._順序1
		End Get
		Set(ByVal value As Global.System.Nullable(Of Integer))
			If (Me._順序1.Equals(value) = false) Then
				Me._順序1 = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序2", DbType:="Int")>
	Public Property 順序2() As Global.System.Nullable(Of Integer)
		Get
			Return Me._順序2
		End Get
		Set(ByVal value As Global.System.Nullable(Of Integer))
			If (Me._順序2.Equals(value) = false) Then
				Me._順序2 = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序3", DbType:="Int")>
	Public Property 順序3() As Global.System.Nullable(Of Integer)
		Get
			Return Me._順序3
		End Get
		Set(ByVal value As Global.System.Nullable(Of Integer))
			If (Me._順序3.Equals(value) = false) Then
				Me._順序3 = value
			End If
		End Set
	End Property

End Class
End Namespace
