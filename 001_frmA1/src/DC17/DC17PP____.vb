' Maps rows of the database table Gra.PP展開全部 onto objects for LINQ to SQL, with one private field
' per column and one public property over each field. Every Column attribute names its field as
' Storage, so when a DataContext builds objects from query results it writes the fields directly
' and does not run the setters; the setters matter only to code that assigns values afterwards.
' Each setter stores a value only when it differs from the current one, using = for plain value
' types, String.Equals for strings and Nullable.Equals for nullable columns. No column is marked
' IsPrimaryKey, so LINQ to SQL does not track row identity for this type and does not accept
' inserts, updates or deletes through a table of it.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions

Namespace DC17
	
    ''' <summary>
    ''' The Table attribute binds the class to Gra.PP展開全部, schema prefix included, so a query over
    ''' GetTable(Of PP展開全部) is translated to SQL against that table; only members carrying a Column
    ''' attribute take part, and every public property below has one.
    ''' </summary>
    <Table(Name:="Gra.PP展開全部")> _
    Public Class PP展開全部
		
		''' <summary>
		''' P1PP, P2PP and P3PP are Int NOT NULL columns mapped to plain Integer fields, so a new
		''' object starts with 0 in each rather than Nothing, and a row never supplies a null for
		''' them.
		''' </summary>
		Private _P1PP As Integer
		
		Private _P2PP As Integer
		
		Private _P3PP As Integer
		
		''' <summary>
		''' TinyInt NOT NULL maps to Byte, whose range of 0 to 255 matches the column exactly, so no
		''' value read from the table can overflow the field.
		''' </summary>
		Private _合圖雕 As Byte
		
		Private _PA2序號 As Integer
		
		Private _PA3序號 As Integer
		
		''' <summary>
		''' The column is declared NOT NULL, but a freshly constructed object still holds Nothing
		''' here until a row is read into it or the property is set.
		''' </summary>
		Private _分類1 As String
		
		Private _分類2 As String
		
		Private _分類3 As String
		
		''' <summary>
		''' Nullable fields such as this start as Nothing and stay Nothing when the row's column is
		''' NULL; HasValue tells a NULL apart from a stored 0.
		''' </summary>
		Private _階層數 As System.Nullable(Of Short)
		
		Private _檔名代號 As String
		
		''' <summary>
		''' VarChar(8) is a non-Unicode column of at most 8 characters; the property accepts any
		''' String, so length and character set are left to the database.
		''' </summary>
		Private _廠商代號 As String
		
		Private _M1序號 As System.Nullable(Of Integer)
		
		Private _免運費金額 As System.Nullable(Of Integer)
		
		Private _單位 As String
		
		Private _數量級距 As String
		
		Private _計算價別 As System.Nullable(Of Byte)
		
		Private _計算模數 As System.Nullable(Of Byte)
		
		Private _計算數量 As System.Nullable(Of Byte)
		
		''' <summary>
		''' The Date column carries no time of day, so values read from it arrive with the time part
		''' at midnight.
		''' </summary>
		Private _啟用日期 As System.Nullable(Of Date)
		
		''' <summary>
		''' 數量 is stored as Money rather than an integer type, so it can hold fractional amounts
		''' with up to four decimal places.
		''' </summary>
		Private _數量 As System.Nullable(Of Decimal)
		
		''' <summary>
		''' P01 through P15 are fifteen parallel nullable Money columns, each with its own field and
		''' property and identical handling.
		''' </summary>
		Private _P01 As System.Nullable(Of Decimal)
		
		Private _P02 As System.Nullable(Of Decimal)
		
		Private _P03 As System.Nullable(Of Decimal)
		
		Private _P04 As System.Nullable(Of Decimal)
		
		Private _P05 As System.Nullable(Of Decimal)
		
		Private _P06 As System.Nullable(Of Decimal)
		
		Private _P07 As System.Nullable(Of Decimal)
		
		Private _P08 As System.Nullable(Of Decimal)
		
		Private _P09 As System.Nullable(Of Decimal)
		
		Private _P10 As System.Nullable(Of Decimal)
		
		Private _P11 As System.Nullable(Of Decimal)
		
		Private _P12 As System.Nullable(Of Decimal)
		
		Private _P13 As System.Nullable(Of Decimal)
		
		Private _P14 As System.Nullable(Of Decimal)
		
		Private _P15 As System.Nullable(Of Decimal)
		
		''' <summary>
		''' B101 through B115 form a second set of fifteen nullable Money columns, handled exactly
		''' like P01 to P15.
		''' </summary>
		Private _B101 As System.Nullable(Of Decimal)
		
		Private _B102 As System.Nullable(Of Decimal)
		
		Private _B103 As System.Nullable(Of Decimal)
		
		Private _B104 As System.Nullable(Of Decimal)
		
		Private _B105 As System.Nullable(Of Decimal)
		
		Private _B106 As System.Nullable(Of Decimal)
		
		Private _B107 As System.Nullable(Of Decimal)
		
		Private _B108 As System.Nullable(Of Decimal)
		
		Private _B109 As System.Nullable(Of Decimal)
		
		Private _B110 As System.Nullable(Of Decimal)
		
		Private _B111 As System.Nullable(Of Decimal)
		
		Private _B112 As System.Nullable(Of Decimal)
		
		Private _B113 As System.Nullable(Of Decimal)
		
		Private _B114 As System.Nullable(Of Decimal)
		
		Private _B115 As System.Nullable(Of Decimal)
		
		Private _交貨天數 As System.Nullable(Of Integer)
		
		''' <summary>
		''' A Bit NOT NULL column mapped to a plain Boolean, so it defaults to False on a new object
		''' and never reads as null.
		''' </summary>
		Private _停用 As Boolean
		
		''' <summary>
		''' 開版日 is kept as text in NVarChar(20) rather than a date type, so nothing here parses or
		''' validates it, and the setter compares it as an ordinal string.
		''' </summary>
		Private _開版日 As String
		
		Private _轉換名稱 As String
		
		Private _雙面 As System.Nullable(Of Boolean)
		
		Private _商品備註 As String
		
        ''' <summary>
        ''' LINQ to SQL creates objects of this class through this parameterless constructor before
        ''' filling the fields from each row, so it must stay public and take no arguments.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
		
		''' <summary>
		''' Because Storage names the backing field, materialization writes _P1PP directly; any
		''' logic added to the setter would not run for values read from the database.
		''' </summary>
		<Column(Storage:="_P1PP", DBType:="Int NOT NULL")>  _
		Public Property P1PP() As Integer
			Get
				Return Me._P1PP
			End Get
			Set
				' For Integer, = is a plain value test, so the assignment runs only when the new
				' value differs; setting the same value again leaves the field untouched.
				If ((Me._P1PP = Value)  _
							= false) Then
					' value and Value name the same implicit setter parameter, since Visual Basic
					' identifiers are case-insensitive.
					Me._P1PP = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_P2PP", DBType:="Int NOT NULL")>  _
		Public Property P2PP() As Integer
			Get
				Return Me._P2PP
			End Get
			Set
				If ((Me._P2PP = Value)  _
							= false) Then
					Me._P2PP = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_P3PP", DBType:="Int NOT NULL")>  _
		Public Property P3PP() As Integer
			Get
				Return Me._P3PP
			End Get
			Set
				If ((Me._P3PP = Value)  _
							= false) Then
					Me._P3PP = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_合圖雕", DBType:="TinyInt NOT NULL")>  _
		Public Property 合圖雕() As Byte
			Get
				Return Me._合圖雕
			End Get
			Set
				If ((Me._合圖雕 = Value)  _
							= false) Then
					Me._合圖雕 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_PA2序號", DBType:="Int NOT NULL")>  _
		Public Property PA2序號() As Integer
			Get
				Return Me._PA2序號
			End Get
			Set
				If ((Me._PA2序號 = Value)  _
							= false) Then
					Me._PA2序號 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_PA3序號", DBType:="Int NOT NULL")>  _
		Public Property PA3序號() As Integer
			Get
				Return Me._PA3序號
			End Get
			Set
				If ((Me._PA3序號 = Value)  _
							= false) Then
					Me._PA3序號 = value
				End If
			End Set
		End Property
		
		''' <summary>
		''' CanBeNull false tells LINQ to SQL that the column rejects NULL, matching the NOT NULL in
		''' DBType; the setter itself does not check for Nothing.
		''' </summary>
		<Column(Storage:="_分類1", DBType:="NVarChar(100) NOT NULL", CanBeNull:=false)>  _
		Public Property 分類1() As String
			Get
				Return Me._分類1
			End Get
			Set
				' The shared String.Equals compares ordinally and accepts Nothing on either side:
				' Nothing against Nothing counts as equal and is skipped, Nothing against ""
				' counts as different so "" is stored, and "ABC" against "abc" also differs and is
				' stored.
				If (String.Equals(Me._分類1, value) = false) Then
					Me._分類1 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_分類2", DBType:="NVarChar(100)")>  _
		Public Property 分類2() As String
			Get
				Return Me._分類2
			End Get
			Set
				If (String.Equals(Me._分類2, value) = false) Then
					Me._分類2 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_分類3", DBType:="NVarChar(100)")>  _
		Public Property 分類3() As String
			Get
				Return Me._分類3
			End Get
			Set
				If (String.Equals(Me._分類3, value) = false) Then
					Me._分類3 = value
				End If
			End Set
		End Property
		
		''' <summary>
		''' SmallInt maps to Short, with a range of -32768 to 32767.
		''' </summary>
		<Column(Storage:="_階層數", DBType:="SmallInt")>  _
		Public Property 階層數() As System.Nullable(Of Short)
			Get
				Return Me._階層數
			End Get
			Set
				' Nullable.Equals is used instead of = because in Visual Basic a comparison with
				' Nothing on either side yields Nothing, which If treats as False. Example: field
				' Nothing, value 3; (Nothing = 3) = False evaluates to Nothing and would skip the
				' assignment, whereas Nothing.Equals(3) returns False and 3 is stored. Two
				' Nothings compare equal, so assigning Nothing over Nothing does nothing.
				If (Me._階層數.Equals(Value) = false) Then
					Me._階層數 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_檔名代號", DBType:="NVarChar(30) NOT NULL", CanBeNull:=false)>  _
		Public Property 檔名代號() As String
			Get
				Return Me._檔名代號
			End Get
			Set
				If (String.Equals(Me._檔名代號, value) = false) Then
					Me._檔名代號 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_廠商代號", DBType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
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
		
		<Column(Storage:="_M1序號", DBType:="Int")>  _
		Public Property M1序號() As System.Nullable(Of Integer)
			Get
				Return Me._M1序號
			End Get
			Set
				If (Me._M1序號.Equals(Value) = false) Then
					Me._M1序號 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_免運費金額", DBType:="Int")>  _
		Public Property 免運費金額() As System.Nullable(Of Integer)
			Get
				Return Me._免運費金額
			End Get
			Set
				If (Me._免運費金額.Equals(Value) = false) Then
					Me._免運費金額 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_單位", DBType:="NVarChar(10)")>  _
		Public Property 單位() As String
			Get
				Return Me._單位
			End Get
			Set
				If (String.Equals(Me._單位, value) = false) Then
					Me._單位 = value
				End If
			End Set
		End Property
		
		''' <summary>
		''' Up to 300 characters of text; this class stores it whole and does not parse or split it.
		''' </summary>
		<Column(Storage:="_數量級距", DBType:="NVarChar(300)")>  _
		Public Property 數量級距() As String
			Get
				Return Me._數量級距
			End Get
			Set
				If (String.Equals(Me._數量級距, value) = false) Then
					Me._數量級距 = value
				End If
			End Set
		End Property
		
		''' <summary>
		''' 計算價別, 計算模數 and 計算數量 are nullable TinyInt columns mapped to Nullable(Of Byte), so each is
		''' either Nothing or a value from 0 to 255.
		''' </summary>
		<Column(Storage:="_計算價別", DBType:="TinyInt")>  _
		Public Property 計算價別() As System.Nullable(Of Byte)
			Get
				Return Me._計算價別
			End Get
			Set
				If (Me._計算價別.Equals(Value) = false) Then
					Me._計算價別 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_計算模數", DBType:="TinyInt")>  _
		Public Property 計算模數() As System.Nullable(Of Byte)
			Get
				Return Me._計算模數
			End Get
			Set
				If (Me._計算模數.Equals(Value) = false) Then
					Me._計算模數 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_計算數量", DBType:="TinyInt")>  _
		Public Property 計算數量() As System.Nullable(Of Byte)
			Get
				Return Me._計算數量
			End Get
			Set
				If (Me._計算數量.Equals(Value) = false) Then
					Me._計算數量 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_啟用日期", DBType:="Date")>  _
		Public Property 啟用日期() As System.Nullable(Of Date)
			Get
				Return Me._啟用日期
			End Get
			Set
				' Nullable(Of Date).Equals compares the full date and time, so a value carrying a
				' time of day counts as different from the same day at midnight and is stored.
				If (Me._啟用日期.Equals(Value) = false) Then
					Me._啟用日期 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_數量", DBType:="Money")>  _
		Public Property 數量() As System.Nullable(Of Decimal)
			Get
				Return Me._數量
			End Get
			Set
				If (Me._數量.Equals(Value) = false) Then
					Me._數量 = value
				End If
			End Set
		End Property
		
		''' <summary>
		''' Money keeps four decimal places and reaches about 922 trillion in either direction, well
		''' inside Decimal's range, so every stored value fits the field; the setter keeps whatever
		''' Decimal it is given, even with more decimal places than the column holds.
		''' </summary>
		<Column(Storage:="_P01", DBType:="Money")>  _
		Public Property P01() As System.Nullable(Of Decimal)
			Get
				Return Me._P01
			End Get
			Set
				If (Me._P01.Equals(Value) = false) Then
					Me._P01 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_P02", DBType:="Money")>  _
		Public Property P02() As System.Nullable(Of Decimal)
			Get
				Return Me._P02
			End Get
			Set
				If (Me._P02.Equals(Value) = false) Then
					Me._P02 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_P03", DBType:="Money")>  _
		Public Property P03() As System.Nullable(Of Decimal)
			Get
				Return Me._P03
			End Get
			Set
				If (Me._P03.Equals(Value) = false) Then
					Me._P03 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_P04", DBType:="Money")>  _
		Public Property P04() As System.Nullable(Of Decimal)
			Get
				Return Me._P04
			End Get
			Set
				If (Me._P04.Equals(Value) = false) Then
					Me._P04 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_P05", DBType:="Money")>  _
		Public Property P05() As System.Nullable(Of Decimal)
			Get
				Return Me._P05
			End Get
			Set
				If (Me._P05.Equals(Value) = false) Then
					Me._P05 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_P06", DBType:="Money")>  _
		Public Property P06() As System.Nullable(Of Decimal)
			Get
				Return Me._P06
			End Get
			Set
				If (Me._P06.Equals(Value) = false) Then
					Me._P06 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_P07", DBType:="Money")>  _
		Public Property P07() As System.Nullable(Of Decimal)
			Get
				Return Me._P07
			End Get
			Set
				If (Me._P07.Equals(Value) = false) Then
					Me._P07 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_P08", DBType:="Money")>  _
		Public Property P08() As System.Nullable(Of Decimal)
			Get
				Return Me._P08
			End Get
			Set
				If (Me._P08.Equals(Value) = false) Then
					Me._P08 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_P09", DBType:="Money")>  _
		Public Property P09() As System.Nullable(Of Decimal)
			Get
				Return Me._P09
			End Get
			Set
				If (Me._P09.Equals(Value) = false) Then
					Me._P09 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_P10", DBType:="Money")>  _
		Public Property P10() As System.Nullable(Of Decimal)
			Get
				Return Me._P10
			End Get
			Set
				If (Me._P10.Equals(Value) = false) Then
					Me._P10 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_P11", DBType:="Money")>  _
		Public Property P11() As System.Nullable(Of Decimal)
			Get
				Return Me._P11
			End Get
			Set
				If (Me._P11.Equals(Value) = false) Then
					Me._P11 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_P12", DBType:="Money")>  _
		Public Property P12() As System.Nullable(Of Decimal)
			Get
				Return Me._P12
			End Get
			Set
				If (Me._P12.Equals(Value) = false) Then
					Me._P12 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_P13", DBType:="Money")>  _
		Public Property P13() As System.Nullable(Of Decimal)
			Get
				Return Me._P13
			End Get
			Set
				If (Me._P13.Equals(Value) = false) Then
					Me._P13 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_P14", DBType:="Money")>  _
		Public Property P14() As System.Nullable(Of Decimal)
			Get
				Return Me._P14
			End Get
			Set
				If (Me._P14.Equals(Value) = false) Then
					Me._P14 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_P15", DBType:="Money")>  _
		Public Property P15() As System.Nullable(Of Decimal)
			Get
				Return Me._P15
			End Get
			Set
				If (Me._P15.Equals(Value) = false) Then
					Me._P15 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_B101", DBType:="Money")>  _
		Public Property B101() As System.Nullable(Of Decimal)
			Get
				Return Me._B101
			End Get
			Set
				' Nothing against 0 counts as different here, so both clearing a value to Nothing
				' and setting 0 over Nothing reach the field.
				If (Me._B101.Equals(Value) = false) Then
					Me._B101 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_B102", DBType:="Money")>  _
		Public Property B102() As System.Nullable(Of Decimal)
			Get
				Return Me._B102
			End Get
			Set
				If (Me._B102.Equals(Value) = false) Then
					Me._B102 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_B103", DBType:="Money")>  _
		Public Property B103() As System.Nullable(Of Decimal)
			Get
				Return Me._B103
			End Get
			Set
				If (Me._B103.Equals(Value) = false) Then
					Me._B103 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_B104", DBType:="Money")>  _
		Public Property B104() As System.Nullable(Of Decimal)
			Get
				Return Me._B104
			End Get
			Set
				If (Me._B104.Equals(Value) = false) Then
					Me._B104 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_B105", DBType:="Money")>  _
		Public Property B105() As System.Nullable(Of Decimal)
			Get
				Return Me._B105
			End Get
			Set
				If (Me._B105.Equals(Value) = false) Then
					Me._B105 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_B106", DBType:="Money")>  _
		Public Property B106() As System.Nullable(Of Decimal)
			Get
				Return Me._B106
			End Get
			Set
				If (Me._B106.Equals(Value) = false) Then
					Me._B106 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_B107", DBType:="Money")>  _
		Public Property B107() As System.Nullable(Of Decimal)
			Get
				Return Me._B107
			End Get
			Set
				If (Me._B107.Equals(Value) = false) Then
					Me._B107 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_B108", DBType:="Money")>  _
		Public Property B108() As System.Nullable(Of Decimal)
			Get
				Return Me._B108
			End Get
			Set
				If (Me._B108.Equals(Value) = false) Then
					Me._B108 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_B109", DBType:="Money")>  _
		Public Property B109() As System.Nullable(Of Decimal)
			Get
				Return Me._B109
			End Get
			Set
				If (Me._B109.Equals(Value) = false) Then
					Me._B109 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_B110", DBType:="Money")>  _
		Public Property B110() As System.Nullable(Of Decimal)
			Get
				Return Me._B110
			End Get
			Set
				If (Me._B110.Equals(Value) = false) Then
					Me._B110 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_B111", DBType:="Money")>  _
		Public Property B111() As System.Nullable(Of Decimal)
			Get
				Return Me._B111
			End Get
			Set
				If (Me._B111.Equals(Value) = false) Then
					Me._B111 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_B112", DBType:="Money")>  _
		Public Property B112() As System.Nullable(Of Decimal)
			Get
				Return Me._B112
			End Get
			Set
				If (Me._B112.Equals(Value) = false) Then
					Me._B112 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_B113", DBType:="Money")>  _
		Public Property B113() As System.Nullable(Of Decimal)
			Get
				Return Me._B113
			End Get
			Set
				If (Me._B113.Equals(Value) = false) Then
					Me._B113 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_B114", DBType:="Money")>  _
		Public Property B114() As System.Nullable(Of Decimal)
			Get
				Return Me._B114
			End Get
			Set
				If (Me._B114.Equals(Value) = false) Then
					Me._B114 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_B115", DBType:="Money")>  _
		Public Property B115() As System.Nullable(Of Decimal)
			Get
				Return Me._B115
			End Get
			Set
				If (Me._B115.Equals(Value) = false) Then
					Me._B115 = value
				End If
			End Set
		End Property
		
		''' <summary>
		''' A nullable Int, so a NULL in the row yields Nothing rather than 0.
		''' </summary>
		<Column(Storage:="_交貨天數", DBType:="Int")>  _
		Public Property 交貨天數() As System.Nullable(Of Integer)
			Get
				Return Me._交貨天數
			End Get
			Set
				If (Me._交貨天數.Equals(Value) = false) Then
					Me._交貨天數 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_停用", DBType:="Bit NOT NULL")>  _
		Public Property 停用() As Boolean
			Get
				Return Me._停用
			End Get
			Set
				If ((Me._停用 = Value)  _
							= false) Then
					Me._停用 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_開版日", DBType:="NVarChar(20)")>  _
		Public Property 開版日() As String
			Get
				Return Me._開版日
			End Get
			Set
				If (String.Equals(Me._開版日, value) = false) Then
					Me._開版日 = value
				End If
			End Set
		End Property
		
		<Column(Storage:="_轉換名稱", DBType:="NVarChar(50)")>  _
		Public Property 轉換名稱() As String
			Get
				Return Me._轉換名稱
			End Get
			Set
				If (String.Equals(Me._轉換名稱, value) = false) Then
					Me._轉換名稱 = value
				End If
			End Set
		End Property
		
		''' <summary>
		''' A nullable Bit mapped to Nullable(Of Boolean) has three states, Nothing, True and False;
		''' callers must check HasValue before reading Value.
		''' </summary>
		<Column(Storage:="_雙面", DBType:="Bit")>  _
		Public Property 雙面() As System.Nullable(Of Boolean)
			Get
				Return Me._雙面
			End Get
			Set
				' Equals keeps Nothing distinct from False, so setting False over Nothing stores
				' False.
				If (Me._雙面.Equals(Value) = false) Then
					Me._雙面 = value
				End If
			End Set
		End Property
		
		''' <summary>
		''' Up to 200 characters or NULL; the setter checks neither the length nor for Nothing.
		''' </summary>
		<Column(Storage:="_商品備註", DBType:="NVarChar(200)")>  _
		Public Property 商品備註() As String
			Get
				Return Me._商品備註
			End Get
			Set
				If (String.Equals(Me._商品備註, value) = false) Then
					Me._商品備註 = value
				End If
			End Set
		End Property
		
	End Class
	
End Namespace
