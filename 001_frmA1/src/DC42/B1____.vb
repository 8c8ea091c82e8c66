' Maps each row of the Paper.B1紙張採購 table to one object for LINQ to SQL, with one private field
' per column and a public property that the Column attribute ties to that field through Storage.
' When a DataContext loads a row, it fills the fields directly and skips the setters. When code
' assigns a property, the setter compares the old and new values. Only on a real change does it
' raise PropertyChanging before the assignment and PropertyChanged after it. The DataContext
' relies on PropertyChanging to capture original values, so that order must hold. The key and
' three cost columns are produced by the database and read back after saving, not written from
' here.
Option Strict Off
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace DC42
	''' <summary>
	''' Name carries schema and table together, so every query and SubmitChanges for this type
	''' targets Paper.B1紙張採購 rather than a table named after the class.
	''' </summary>
	<Table(Name:="Paper.B1紙張採購")> _
	Public Class B1紙張採購
		Implements INotifyPropertyChanging, INotifyPropertyChanged
		
		''' <summary>
		''' One Shared args object with an empty property name is reused for every PropertyChanging
		''' event on every instance, so a change costs no allocation. A listener cannot learn from
		''' it which property is about to change; only PropertyChanged carries the name.
		''' </summary>
		Private Shared emptyChangingEventArgs As New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Stays 0 on a new object until an insert succeeds and the generated identity is copied
        ''' back in by the AutoSync setting on the property below.
        ''' </summary>
        Private _採購序號 As Integer

        ''' <summary>
        ''' Like every String field here, starts as Nothing on a new object even when its column is
        ''' NOT NULL. Nothing in this class supplies a default, so an insert fails unless the
        ''' property is set first.
        ''' </summary>
        Private _客戶代號 As String

        Private _廠商代號 As String

        Private _營業稅別 As Byte

        Private _營業稅率 As Decimal

        ''' <summary>
        ''' Nullable Date fields start as Nothing and map to nullable columns, so Nothing is a legal
        ''' stored value for them, unlike the NOT NULL string columns.
        ''' </summary>
        Private _採購日期 As Nullable(Of Date)

        Private _採購人員 As Integer

        Private _採購狀態 As Byte

        Private _送達日期 As Nullable(Of Date)

        Private _送達時間 As String

        Private _送達地點 As String

        Private _磅數 As String

        Private _紙別 As String

        Private _尺寸 As String

        Private _基重 As String

        Private _令重 As Decimal

        Private _價別 As Byte

        Private _捲筒 As Boolean

        Private _總長米數 As Integer

        Private _總平方米 As Decimal

        Private _成本單價1 As Decimal

        Private _成本單價2 As Decimal

        Private _成本單價3 As Decimal

        Private _成本牌價1 As Decimal

        Private _成本牌價2 As Decimal

        Private _成本牌價3 As Decimal

        Private _成本金額1 As Decimal

        Private _成本金額2 As Decimal

        Private _成本金額3 As Decimal

        Private _折扣 As Integer

        Private _張數 As Integer

        Private _單位 As Byte

        Private _應付月份 As String

        Private _應付關帳 As Boolean

        Private _應付沖銷 As Boolean

        Private _備註 As String

        Private _工作說明 As String

        ''' <summary>
        ''' These three fields are filled only from the database; their properties are marked as
        ''' database-generated and are reloaded after each save.
        ''' </summary>
        Private _成本單價 As Decimal

        Private _成本牌價 As Decimal

        Private _成本金額 As Decimal

        Private _記帳 As Boolean

        Private _簽核人員 As Integer

        Private _簽核日期 As Nullable(Of Date)

        Private _報價姓名 As String

        Private _交貨日 As Nullable(Of Date)

        Private _工單編號 As String

        Private _已對 As Boolean

        Private _進度 As Byte

        Private _到貨量 As Integer

        Private _在途量 As Integer

        Private _入庫量 As Integer

        Private _備品 As Integer

        Private _可付款 As Boolean

        Private _到貨金額 As Decimal

        Private _基本價 As Integer

        Private _單張價 As Decimal

        Private _已付款 As Boolean

        Private _付款廠代 As String
		
		''' <summary>
		''' LINQ to SQL needs a public parameterless constructor to create one instance per row
		''' before writing the fields through Storage. Every field begins at its type default: 0 for
		''' numbers, False for Booleans, Nothing for strings and dates.
		''' </summary>
		Public Sub New()		
		End Sub
				
		''' <summary>
		''' IsDbGenerated with an IDENTITY column means the key is left out of the INSERT.
		''' AutoSync.OnInsert reads the generated value back into _採購序號 after the insert.
		''' IsPrimaryKey makes this value the object's identity in the DataContext cache, so two
		''' loads of the same row return the same instance.
		''' </summary>
		<Column(Storage:="_採購序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)> _
        Public Property 採購序號() As Integer
            Get
                Return Me._採購序號
            End Get
            Set(ByVal value As Integer)
                ' Integer equality decides whether anything happens at all. Assigning the current
                ' value raises no event, so the DataContext records no change and no UPDATE is
                ' sent for it.
                If ((Me._採購序號 = value)  _
                            = false) Then
                    ' Must run before the field changes, because a tracking DataContext copies the
                    ' original values when this event fires. Assigning first would make the copy
                    ' already hold the new value, and the change would be lost on save.
                    Me.SendPropertyChanging
                    Me._採購序號 = value
                    ' Raised after the assignment, so a handler that reads the property back sees
                    ' the new value.
                    Me.SendPropertyChanged("採購序號")
                End If
            End Set
        End Property

		''' <summary>
		''' No UpdateCheck is given, so the default applies. The original value goes into the WHERE
		''' clause of each UPDATE, and if another writer changed the column since loading, no row
		''' matches and SubmitChanges reports a change conflict. The setter checks neither length
		''' nor Nothing; the VarChar(8) limit and NOT NULL are enforced only by the database when
		''' saving. VarChar is non-Unicode, so characters outside the column's code page may not
		''' round-trip.
		''' </summary>
		<Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)> _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                ' The Shared String.Equals tolerates Nothing on either side. Nothing against
                ' Nothing counts as equal, but Nothing against "" does not, so switching between
                ' them raises both events. The comparison is ordinal and case-sensitive: changing
                ' "ab" to "AB" counts as a change.
                If (String.Equals(Me._客戶代號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property

		<Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)> _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商代號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

		''' <summary>
		''' TinyInt maps to Byte, so only 0 to 255 can reach the field. With Option Strict Off,
		''' assigning an Integer such as 300 still compiles but throws OverflowException at run
		''' time, before the setter body runs.
		''' </summary>
		<Column(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")> _
        Public Property 營業稅別() As Byte
            Get
                Return Me._營業稅別
            End Get
            Set(ByVal value As Byte)
                If ((Me._營業稅別 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._營業稅別 = value
                    Me.SendPropertyChanged("營業稅別")
                End If
            End Set
        End Property

		''' <summary>
		''' Decimal(5,2) allows at most three digits before the point and two after, so 999.99 is
		''' the largest value that saves. A value such as 5.125 stays as written in memory, but the
		''' database stores it with only two decimals, so a reload can return a different number.
		''' </summary>
		<Column(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")> _
        Public Property 營業稅率() As Decimal
            Get
                Return Me._營業稅率
            End Get
            Set(ByVal value As Decimal)
                ' Decimal equality is numeric, so replacing 5 with 5.00 counts as no change and
                ' raises nothing, even though the scale differs.
                If ((Me._營業稅率 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._營業稅率 = value
                    Me.SendPropertyChanged("營業稅率")
                End If
            End Set
        End Property

		''' <summary>
		''' The column has no NOT NULL, which is why the property is Nullable(Of Date) and accepts
		''' Nothing.
		''' </summary>
		<Column(Storage:="_採購日期", DbType:="Date")> _
        Public Property 採購日期() As Nullable(Of Date)
            Get
                Return Me._採購日期
            End Get
            Set(ByVal value As Nullable(Of Date))
                ' Nullable Equals treats two Nothing values as equal and Nothing against a value
                ' as different. Two values are compared as full DateTime including time of day, so
                ' the same day with a different time raises a change, although a Date column keeps
                ' only the day part.
                If (Me._採購日期.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._採購日期 = value
                    Me.SendPropertyChanged("採購日期")
                End If
            End Set
        End Property

		''' <summary>
		''' Int NOT NULL as a plain Integer, so an unset value saves as 0 rather than failing.
		''' </summary>
		<Column(Storage:="_採購人員", DbType:="Int NOT NULL")> _
        Public Property 採購人員() As Integer
            Get
                Return Me._採購人員
            End Get
            Set(ByVal value As Integer)
                If ((Me._採購人員 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._採購人員 = value
                    Me.SendPropertyChanged("採購人員")
                End If
            End Set
        End Property

		<Column(Storage:="_採購狀態", DbType:="TinyInt NOT NULL")> _
        Public Property 採購狀態() As Byte
            Get
                Return Me._採購狀態
            End Get
            Set(ByVal value As Byte)
                If ((Me._採購狀態 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._採購狀態 = value
                    Me.SendPropertyChanged("採購狀態")
                End If
            End Set
        End Property

		<Column(Storage:="_送達日期", DbType:="Date")> _
        Public Property 送達日期() As Nullable(Of Date)
            Get
                Return Me._送達日期
            End Get
            Set(ByVal value As Nullable(Of Date))
                If (Me._送達日期.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._送達日期 = value
                    Me.SendPropertyChanged("送達日期")
                End If
            End Set
        End Property

		''' <summary>
		''' NVarChar is Unicode and counts its limit of 8 in characters, unlike the VarChar code
		''' columns above.
		''' </summary>
		<Column(Storage:="_送達時間", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)> _
        Public Property 送達時間() As String
            Get
                Return Me._送達時間
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._送達時間, value) = false) Then
                    Me.SendPropertyChanging
                    Me._送達時間 = value
                    Me.SendPropertyChanged("送達時間")
                End If
            End Set
        End Property

		''' <summary>
		''' NVarChar(14) NOT NULL; same rules as the other required strings: set before insert,
		''' length checked only by the database.
		''' </summary>
		<Column(Storage:="_送達地點", DbType:="NVarChar(14) NOT NULL", CanBeNull:=false)> _
        Public Property 送達地點() As String
            Get
                Return Me._送達地點
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._送達地點, value) = false) Then
                    Me.SendPropertyChanging
                    Me._送達地點 = value
                    Me.SendPropertyChanged("送達地點")
                End If
            End Set
        End Property

		<Column(Storage:="_磅數", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)> _
        Public Property 磅數() As String
            Get
                Return Me._磅數
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._磅數, value) = false) Then
                    Me.SendPropertyChanging
                    Me._磅數 = value
                    Me.SendPropertyChanged("磅數")
                End If
            End Set
        End Property

		<Column(Storage:="_紙別", DbType:="NVarChar(14) NOT NULL", CanBeNull:=false)> _
        Public Property 紙別() As String
            Get
                Return Me._紙別
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._紙別, value) = false) Then
                    Me.SendPropertyChanging
                    Me._紙別 = value
                    Me.SendPropertyChanged("紙別")
                End If
            End Set
        End Property

		''' <summary>
		''' The widest of the short NVarChar columns here, at 18 characters.
		''' </summary>
		<Column(Storage:="_尺寸", DbType:="NVarChar(18) NOT NULL", CanBeNull:=false)> _
        Public Property 尺寸() As String
            Get
                Return Me._尺寸
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._尺寸, value) = false) Then
                    Me.SendPropertyChanging
                    Me._尺寸 = value
                    Me.SendPropertyChanged("尺寸")
                End If
            End Set
        End Property

		<Column(Storage:="_基重", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)> _
        Public Property 基重() As String
            Get
                Return Me._基重
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._基重, value) = false) Then
                    Me.SendPropertyChanging
                    Me._基重 = value
                    Me.SendPropertyChanged("基重")
                End If
            End Set
        End Property

		''' <summary>
		''' Decimal(9,4) allows up to five digits before the point and four after, so 99999.9999 is
		''' the largest storable value.
		''' </summary>
		<Column(Storage:="_令重", DbType:="Decimal(9,4) NOT NULL")> _
        Public Property 令重() As Decimal
            Get
                Return Me._令重
            End Get
            Set(ByVal value As Decimal)
                If ((Me._令重 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._令重 = value
                    Me.SendPropertyChanged("令重")
                End If
            End Set
        End Property

		<Column(Storage:="_價別", DbType:="TinyInt NOT NULL")> _
        Public Property 價別() As Byte
            Get
                Return Me._價別
            End Get
            Set(ByVal value As Byte)
                If ((Me._價別 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._價別 = value
                    Me.SendPropertyChanged("價別")
                End If
            End Set
        End Property

		''' <summary>
		''' Bit NOT NULL maps to Boolean; a new object saves False unless set.
		''' </summary>
		<Column(Storage:="_捲筒", DbType:="Bit NOT NULL")> _
        Public Property 捲筒() As Boolean
            Get
                Return Me._捲筒
            End Get
            Set(ByVal value As Boolean)
                If ((Me._捲筒 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._捲筒 = value
                    Me.SendPropertyChanged("捲筒")
                End If
            End Set
        End Property

		<Column(Storage:="_總長米數", DbType:="Int NOT NULL")> _
        Public Property 總長米數() As Integer
            Get
                Return Me._總長米數
            End Get
            Set(ByVal value As Integer)
                If ((Me._總長米數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._總長米數 = value
                    Me.SendPropertyChanged("總長米數")
                End If
            End Set
        End Property

		''' <summary>
		''' Decimal(15,2) allows thirteen integer digits with two decimals; extra decimals are
		''' dropped by the database, not by the setter.
		''' </summary>
		<Column(Storage:="_總平方米", DbType:="Decimal(15,2) NOT NULL")> _
        Public Property 總平方米() As Decimal
            Get
                Return Me._總平方米
            End Get
            Set(ByVal value As Decimal)
                If ((Me._總平方米 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._總平方米 = value
                    Me.SendPropertyChanged("總平方米")
                End If
            End Set
        End Property

		''' <summary>
		''' SmallMoney keeps four decimal places in a range of about plus or minus 214,748. A larger
		''' amount is accepted here and fails only when SubmitChanges sends it.
		''' </summary>
		<Column(Storage:="_成本單價1", DbType:="SmallMoney NOT NULL")> _
        Public Property 成本單價1() As Decimal
            Get
                Return Me._成本單價1
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本單價1 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._成本單價1 = value
                    Me.SendPropertyChanged("成本單價1")
                End If
            End Set
        End Property

		<Column(Storage:="_成本單價2", DbType:="SmallMoney NOT NULL")> _
        Public Property 成本單價2() As Decimal
            Get
                Return Me._成本單價2
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本單價2 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._成本單價2 = value
                    Me.SendPropertyChanged("成本單價2")
                End If
            End Set
        End Property

		<Column(Storage:="_成本單價3", DbType:="SmallMoney NOT NULL")> _
        Public Property 成本單價3() As Decimal
            Get
                Return Me._成本單價3
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本單價3 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._成本單價3 = value
                    Me.SendPropertyChanged("成本單價3")
                End If
            End Set
        End Property

		<Column(Storage:="_成本牌價1", DbType:="SmallMoney NOT NULL")> _
        Public Property 成本牌價1() As Decimal
            Get
                Return Me._成本牌價1
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本牌價1 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._成本牌價1 = value
                    Me.SendPropertyChanged("成本牌價1")
                End If
            End Set
        End Property

		<Column(Storage:="_成本牌價2", DbType:="SmallMoney NOT NULL")> _
        Public Property 成本牌價2() As Decimal
            Get
                Return Me._成本牌價2
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本牌價2 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._成本牌價2 = value
                    Me.SendPropertyChanged("成本牌價2")
                End If
            End Set
        End Property

		<Column(Storage:="_成本牌價3", DbType:="SmallMoney NOT NULL")> _
        Public Property 成本牌價3() As Decimal
            Get
                Return Me._成本牌價3
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本牌價3 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._成本牌價3 = value
                    Me.SendPropertyChanged("成本牌價3")
                End If
            End Set
        End Property

		''' <summary>
		''' Money keeps the same four decimals as SmallMoney but with a far wider range, so totals
		''' that would overflow SmallMoney can be stored in these three columns.
		''' </summary>
		<Column(Storage:="_成本金額1", DbType:="Money NOT NULL")> _
        Public Property 成本金額1() As Decimal
            Get
                Return Me._成本金額1
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本金額1 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._成本金額1 = value
                    Me.SendPropertyChanged("成本金額1")
                End If
            End Set
        End Property

		<Column(Storage:="_成本金額2", DbType:="Money NOT NULL")> _
        Public Property 成本金額2() As Decimal
            Get
                Return Me._成本金額2
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本金額2 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._成本金額2 = value
                    Me.SendPropertyChanged("成本金額2")
                End If
            End Set
        End Property

		<Column(Storage:="_成本金額3", DbType:="Money NOT NULL")> _
        Public Property 成本金額3() As Decimal
            Get
                Return Me._成本金額3
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本金額3 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._成本金額3 = value
                    Me.SendPropertyChanged("成本金額3")
                End If
            End Set
        End Property

		''' <summary>
		''' An Int column with no range rule in this class; any Integer, including negatives, is
		''' passed through to the database.
		''' </summary>
		<Column(Storage:="_折扣", DbType:="Int NOT NULL")> _
        Public Property 折扣() As Integer
            Get
                Return Me._折扣
            End Get
            Set(ByVal value As Integer)
                If ((Me._折扣 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._折扣 = value
                    Me.SendPropertyChanged("折扣")
                End If
            End Set
        End Property

		<Column(Storage:="_張數", DbType:="Int NOT NULL")> _
        Public Property 張數() As Integer
            Get
                Return Me._張數
            End Get
            Set(ByVal value As Integer)
                If ((Me._張數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._張數 = value
                    Me.SendPropertyChanged("張數")
                End If
            End Set
        End Property

		<Column(Storage:="_單位", DbType:="TinyInt NOT NULL")> _
        Public Property 單位() As Byte
            Get
                Return Me._單位
            End Get
            Set(ByVal value As Byte)
                If ((Me._單位 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._單位 = value
                    Me.SendPropertyChanged("單位")
                End If
            End Set
        End Property

		''' <summary>
		''' Char(4) is fixed-length and, unlike most strings here, nullable. The database pads
		''' shorter values with spaces, so writing "123" and reloading returns "123 ". String.Equals
		''' treats that as different from "123", so assigning "123" again raises both events.
		''' </summary>
		<Column(Storage:="_應付月份", DbType:="Char(4)")> _
        Public Property 應付月份() As String
            Get
                Return Me._應付月份
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._應付月份, value) = false) Then
                    Me.SendPropertyChanging
                    Me._應付月份 = value
                    Me.SendPropertyChanged("應付月份")
                End If
            End Set
        End Property

		<Column(Storage:="_應付關帳", DbType:="Bit NOT NULL")> _
        Public Property 應付關帳() As Boolean
            Get
                Return Me._應付關帳
            End Get
            Set(ByVal value As Boolean)
                If ((Me._應付關帳 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._應付關帳 = value
                    Me.SendPropertyChanged("應付關帳")
                End If
            End Set
        End Property

		<Column(Storage:="_應付沖銷", DbType:="Bit NOT NULL")> _
        Public Property 應付沖銷() As Boolean
            Get
                Return Me._應付沖銷
            End Get
            Set(ByVal value As Boolean)
                If ((Me._應付沖銷 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._應付沖銷 = value
                    Me.SendPropertyChanged("應付沖銷")
                End If
            End Set
        End Property

		''' <summary>
		''' NVarChar(100) NOT NULL; setting Nothing is accepted by the setter and rejected only when
		''' saving.
		''' </summary>
		<Column(Storage:="_備註", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)> _
        Public Property 備註() As String
            Get
                Return Me._備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._備註, value) = false) Then
                    Me.SendPropertyChanging
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property

		<Column(Storage:="_工作說明", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)> _
        Public Property 工作說明() As String
            Get
                Return Me._工作說明
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._工作說明, value) = false) Then
                    Me.SendPropertyChanging
                    Me._工作說明 = value
                    Me.SendPropertyChanged("工作說明")
                End If
            End Set
        End Property

		''' <summary>
		''' IsDbGenerated keeps this column out of every INSERT and UPDATE. AutoSync.Always reloads
		''' it after each insert and update, so the database alone decides its value.
		''' UpdateCheck.Never keeps it out of the conflict check, so a server-side change to it
		''' never causes a change conflict.
		''' </summary>
		<Column(Storage:="_成本單價", AutoSync:=AutoSync.Always, DbType:="SmallMoney NOT NULL", IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)> _
        Public Property 成本單價() As Decimal
            Get
                Return Me._成本單價
            End Get
            Set(ByVal value As Decimal)
                ' The setter still compares and raises events. A value assigned from code is never
                ' written, though, and is replaced on the next reload after saving.
                If ((Me._成本單價 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._成本單價 = value
                    Me.SendPropertyChanged("成本單價")
                End If
            End Set
        End Property

		''' <summary>
		''' Same database-generated rules as 成本單價: never written from code, reloaded after each
		''' insert and update, excluded from conflict checks.
		''' </summary>
		<Column(Storage:="_成本牌價", AutoSync:=AutoSync.Always, DbType:="SmallMoney NOT NULL", IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)> _
        Public Property 成本牌價() As Decimal
            Get
                Return Me._成本牌價
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本牌價 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._成本牌價 = value
                    Me.SendPropertyChanged("成本牌價")
                End If
            End Set
        End Property

		''' <summary>
		''' Same database-generated rules as the two properties above, but typed Money rather than
		''' SmallMoney, so its range is wider.
		''' </summary>
		<Column(Storage:="_成本金額", AutoSync:=AutoSync.Always, DbType:="Money NOT NULL", IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)> _
        Public Property 成本金額() As Decimal
            Get
                Return Me._成本金額
            End Get
            Set(ByVal value As Decimal)
                If ((Me._成本金額 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._成本金額 = value
                    Me.SendPropertyChanged("成本金額")
                End If
            End Set
        End Property

		<Column(Storage:="_記帳", DbType:="Bit NOT NULL")> _
        Public Property 記帳() As Boolean
            Get
                Return Me._記帳
            End Get
            Set(ByVal value As Boolean)
                If ((Me._記帳 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._記帳 = value
                    Me.SendPropertyChanged("記帳")
                End If
            End Set
        End Property

		''' <summary>
		''' Int NOT NULL, so an unset value saves as 0.
		''' </summary>
		<Column(Storage:="_簽核人員", DbType:="Int NOT NULL")> _
        Public Property 簽核人員() As Integer
            Get
                Return Me._簽核人員
            End Get
            Set(ByVal value As Integer)
                If ((Me._簽核人員 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._簽核人員 = value
                    Me.SendPropertyChanged("簽核人員")
                End If
            End Set
        End Property

		''' <summary>
		''' Unlike the other date columns, SmallDateTime keeps a time of day rounded to the minute.
		''' A value with seconds is stored rounded but stays unrounded in memory until the row is
		''' reloaded.
		''' </summary>
		<Column(Storage:="_簽核日期", DbType:="SmallDateTime")> _
        Public Property 簽核日期() As Nullable(Of Date)
            Get
                Return Me._簽核日期
            End Get
            Set(ByVal value As Nullable(Of Date))
                If (Me._簽核日期.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._簽核日期 = value
                    Me.SendPropertyChanged("簽核日期")
                End If
            End Set
        End Property

		''' <summary>
		''' NVarChar(14) without NOT NULL, so Nothing saves as NULL here, unlike 送達地點 with the same
		''' width.
		''' </summary>
		<Column(Storage:="_報價姓名", DbType:="NVarChar(14)")> _
        Public Property 報價姓名() As String
            Get
                Return Me._報價姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._報價姓名, value) = false) Then
                    Me.SendPropertyChanging
                    Me._報價姓名 = value
                    Me.SendPropertyChanged("報價姓名")
                End If
            End Set
        End Property

		<Column(Storage:="_交貨日", DbType:="Date")> _
        Public Property 交貨日() As Nullable(Of Date)
            Get
                Return Me._交貨日
            End Get
            Set(ByVal value As Nullable(Of Date))
                ' Same Nullable comparison as 採購日期: time of day counts toward a change even though
                ' the Date column drops it.
                If (Me._交貨日.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._交貨日 = value
                    Me.SendPropertyChanged("交貨日")
                End If
            End Set
        End Property

		''' <summary>
		''' VarChar(12) and nullable; Nothing is stored as NULL, and the length is checked only by
		''' the database.
		''' </summary>
		<Column(Storage:="_工單編號", DbType:="VarChar(12)")> _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._工單編號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._工單編號 = value
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property

		<Column(Storage:="_已對", DbType:="Bit NOT NULL")> _
        Public Property 已對() As Boolean
            Get
                Return Me._已對
            End Get
            Set(ByVal value As Boolean)
                If ((Me._已對 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._已對 = value
                    Me.SendPropertyChanged("已對")
                End If
            End Set
        End Property

		''' <summary>
		''' TinyInt as Byte like the other status-style columns; the Byte type alone bounds it to 0
		''' to 255.
		''' </summary>
		<Column(Storage:="_進度", DbType:="TinyInt NOT NULL")> _
        Public Property 進度() As Byte
            Get
                Return Me._進度
            End Get
            Set(ByVal value As Byte)
                If ((Me._進度 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._進度 = value
                    Me.SendPropertyChanged("進度")
                End If
            End Set
        End Property

		<Column(Storage:="_到貨量", DbType:="Int NOT NULL")> _
        Public Property 到貨量() As Integer
            Get
                Return Me._到貨量
            End Get
            Set(ByVal value As Integer)
                If ((Me._到貨量 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._到貨量 = value
                    Me.SendPropertyChanged("到貨量")
                End If
            End Set
        End Property

		<Column(Storage:="_在途量", DbType:="Int NOT NULL")> _
        Public Property 在途量() As Integer
            Get
                Return Me._在途量
            End Get
            Set(ByVal value As Integer)
                If ((Me._在途量 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._在途量 = value
                    Me.SendPropertyChanged("在途量")
                End If
            End Set
        End Property

		<Column(Storage:="_入庫量", DbType:="Int NOT NULL")> _
        Public Property 入庫量() As Integer
            Get
                Return Me._入庫量
            End Get
            Set(ByVal value As Integer)
                If ((Me._入庫量 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._入庫量 = value
                    Me.SendPropertyChanged("入庫量")
                End If
            End Set
        End Property

		<Column(Storage:="_備品", DbType:="Int NOT NULL")> _
        Public Property 備品() As Integer
            Get
                Return Me._備品
            End Get
            Set(ByVal value As Integer)
                If ((Me._備品 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._備品 = value
                    Me.SendPropertyChanged("備品")
                End If
            End Set
        End Property

		<Column(Storage:="_可付款", DbType:="Bit NOT NULL")> _
        Public Property 可付款() As Boolean
            Get
                Return Me._可付款
            End Get
            Set(ByVal value As Boolean)
                If ((Me._可付款 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._可付款 = value
                    Me.SendPropertyChanged("可付款")
                End If
            End Set
        End Property

		''' <summary>
		''' Money NOT NULL, independent of the database-generated 成本金額; this class never derives one
		''' from the other.
		''' </summary>
		<Column(Storage:="_到貨金額", DbType:="Money NOT NULL")> _
        Public Property 到貨金額() As Decimal
            Get
                Return Me._到貨金額
            End Get
            Set(ByVal value As Decimal)
                If ((Me._到貨金額 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._到貨金額 = value
                    Me.SendPropertyChanged("到貨金額")
                End If
            End Set
        End Property

		<Column(Storage:="_基本價", DbType:="Int NOT NULL")> _
        Public Property 基本價() As Integer
            Get
                Return Me._基本價
            End Get
            Set(ByVal value As Integer)
                If ((Me._基本價 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._基本價 = value
                    Me.SendPropertyChanged("基本價")
                End If
            End Set
        End Property

		<Column(Storage:="_單張價", DbType:="Money NOT NULL")> _
        Public Property 單張價() As Decimal
            Get
                Return Me._單張價
            End Get
            Set(ByVal value As Decimal)
                If ((Me._單張價 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._單張價 = value
                    Me.SendPropertyChanged("單張價")
                End If
            End Set
        End Property

		<Column(Storage:="_已付款", DbType:="Bit NOT NULL")> _
        Public Property 已付款() As Boolean
            Get
                Return Me._已付款
            End Get
            Set(ByVal value As Boolean)
                If ((Me._已付款 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._已付款 = value
                    Me.SendPropertyChanged("已付款")
                End If
            End Set
        End Property

		''' <summary>
		''' Same VarChar(8) width as 廠商代號 but nullable, so Nothing is allowed here while 廠商代號 must
		''' be set.
		''' </summary>
		<Column(Storage:="_付款廠代", DbType:="VarChar(8)")> _
        Public Property 付款廠代() As String
            Get
                Return Me._付款廠代
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._付款廠代, value) = false) Then
                    Me.SendPropertyChanging
                    Me._付款廠代 = value
                    Me.SendPropertyChanged("付款廠代")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic backs each event with a hidden delegate field named after it with an Event
        ''' suffix, which the two raise helpers below read directly.
        ''' </summary>
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

		''' <summary>
		''' Protected Overridable lets a subclass wrap the notification. An override that skips
		''' raising the event leaves a tracking DataContext without the original values.
		''' </summary>
		Protected Overridable Sub SendPropertyChanging()
            ' Reads the hidden PropertyChangingEvent delegate. If nothing is subscribed, for
            ' example on an object not attached to a DataContext, nothing is raised.
            If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                        = true) Then
                ' Passes the shared empty-name args, so every pending change looks the same to the
                ' listener.
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Setters pass their property name as a string literal, so renaming a property without
        ''' updating its literal makes this event announce a stale name.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                        = true) Then
                ' Unlike the changing event, each call builds new args so that the name reaches
                ' handlers such as data-binding controls.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
