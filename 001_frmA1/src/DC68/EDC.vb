' Maps rows from SQL Server onto LINQ to SQL entity classes. Three classes are bound by the Table
' attribute to views in the Acc32 schema, and a fourth carries Column mappings without a Table
' attribute. Each column property reads and writes a private backing field named in its Storage
' argument, so LINQ to SQL fills the fields directly when it loads rows, and the setters run only
' when other code assigns. The setters compare before assigning, raise no event, and no column is
' marked as a primary key. The first two classes also carry unmapped, bindable properties that
' hold per-row selection and amount state, which lives only as long as the object.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace DC68
<Table(Name:="Acc32.VG46待付現金")> _
Partial Public Class VG46待付現金
    ''' <summary>
    ''' Backing field named in the Storage argument of its Column attribute. LINQ to SQL writes
    ''' loaded values straight into it, so the D27序號 setter, and anything later added to it, does
    ''' not run while rows are loaded.
    ''' </summary>
    Private _D27序號 As Integer
    ''' <summary>
    ''' String fields start as Nothing, and a nullable view column that returns NULL leaves them
    ''' Nothing, so callers must test for Nothing before calling string methods on them.
    ''' </summary>
    Private _年 As String
    Private _年月 As String
    Private _應付月份 As String
    Private _結帳筆號 As Int32
    Private _沖銷序號 As Int32
    Private _付現金 As Int32
    ''' <summary>
    ''' Single for a Real column keeps about seven significant digits, so an amount of 1234567.89 is
    ''' held as 1234568. Sums built from this field can therefore drift from the Money-typed columns
    ''' in the same row.
    ''' </summary>
    Private _未付 As Single?
    Private _分期 As Int32
    ''' <summary>
    ''' Money columns in this class map to Decimal?, which keeps amounts exact to the four decimal
    ''' places of SQL money and keeps NULL distinct from 0.
    ''' </summary>
    Private _已付 As Decimal?
    Private _折讓 As Decimal?
    Private _D39序號 As Int32
    ''' <summary>
    ''' Int32? because the Int column allows NULL. HasValue separates a NULL from a stored 0.
    ''' </summary>
    Private _D13序號 As Int32?
    Private _計價公式 As Int32
    Private _X42序號A As Int32
    Private _X42序號B As Int32?
    Private _訂單ID As Int32
    Private _統計ID As Int32?
    ''' <summary>
    ''' Nullable Date from a SmallDateTime column. Values arrive rounded to the minute, so equality
    ''' tests against times that carry seconds will not match.
    ''' </summary>
    Private _發出日期 As Date?
    Private _採購單號 As String
    ''' <summary>
    ''' Quantity held as Decimal from a Money NOT NULL column, while 到貨量 and 備品 are whole Int32
    ''' values. Comparing them promotes the integers to Decimal.
    ''' </summary>
    Private _採購量 As Decimal
    Private _到貨量 As Int32
    Private _成本單價 As Single
    Private _單張價 As Single
    Private _到貨金額 As Decimal?
    Private _備品 As Int32
    Private _採購備註 As String
    Private _工單編號 As String
    Private _摘要 As String
    Private _廠商代號 As String
    Private _廠商簡稱 As String
    Private _簡稱左 As String
    ''' <summary>
    ''' TinyInt maps to Byte, range 0 to 255. Assigning a wider integer outside that range through
    ''' VB's checked conversion throws OverflowException.
    ''' </summary>
    Private _稅別 As Byte
    ''' <summary>
    ''' Decimal(5,2) in the database limits values to at most 999.99 with two decimals. The Decimal
    ''' field itself can hold far larger values than this column produces.
    ''' </summary>
    Private _稅率 As Decimal
    ''' <summary>
    ''' VarChar(1) NOT NULL is mapped to Char. An object created in code and never loaded holds
    ''' ChrW(0) here, not a space.
    ''' </summary>
    Private _分帳 As Char
    Private _币別 As String
    Private _匯率 As Single?
    Private _未稅 As Single?
    Private _稅额 As Single?
    Private _总额 As Single?
    ''' <summary>
    ''' Int32? for an Int column that allows NULL. HasValue is False when the view returns NULL.
    ''' </summary>
    Private _關帳 As Int32?
    Private _账別 As String
    Private _D38序號 As Int32
    Private _訂金金額 As Decimal
    Private _扣訂金額 As Decimal?
    Private _扣訂未付 As Decimal?
    ''' <summary>
    ''' Int NOT NULL maps to a non-nullable Integer. A NULL arriving from the view in this column
    ''' makes loading the row throw, instead of producing 0.
    ''' </summary>
    <Column(Storage:="_D27序號", DbType:="Int NOT NULL")> _
    Public Property D27序號() As Integer
        Get
            Return Me._D27序號
        End Get
        Set(value As Integer)
            ' Comparing before assigning only skips rewriting an equal value. No PropertyChanging
            ' or PropertyChanged event is raised here, so the check has no other effect.
            If ((Me._D27序號 = value) = False) Then
                Me._D27序號 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' VarChar(6) without CanBeNull:=False, so LINQ to SQL treats the column as nullable and the
    ''' property may return Nothing.
    ''' </summary>
    <Column(Storage:="_年", DbType:="VarChar(6)")> _
    Public Property 年() As String
        Get
            Return Me._年
        End Get
        Set(value As String)
            ' Shared String.Equals accepts Nothing on either side and compares ordinally and
            ' case-sensitively. Two Nothing values count as equal and the write is skipped.
            If (String.Equals(Me._年, value) = False) Then
                Me._年 = value
            End If
        End Set
    End Property
    <Column(Storage:="_年月", DbType:="VarChar(11)")> _
    Public Property 年月() As String
        Get
            Return Me._年月
        End Get
        Set(value As String)
            If (String.Equals(Me._年月, value) = False) Then
                Me._年月 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Char(4) is fixed width, so the database pads shorter values with trailing spaces. A value
    ''' read here may carry padding that an ordinal comparison against an unpadded string will not
    ''' ignore.
    ''' </summary>
    <Column(Storage:="_應付月份", DbType:="Char(4)")> _
    Public Property 應付月份() As String
        Get
            Return Me._應付月份
        End Get
        Set(value As String)
            If (String.Equals(Me._應付月份, value) = False) Then
                Me._應付月份 = value
            End If
        End Set
    End Property
    <Column(Storage:="_結帳筆號", DbType:="Int NOT NULL")> _
    Public Property 結帳筆號() As Int32
        Get
            Return Me._結帳筆號
        End Get
        Set(value As Int32)
            If ((Me._結帳筆號 = value) = False) Then
                Me._結帳筆號 = value
            End If
        End Set
    End Property
    <Column(Storage:="_沖銷序號", DbType:="Int NOT NULL")> _
    Public Property 沖銷序號() As Int32
        Get
            Return Me._沖銷序號
        End Get
        Set(value As Int32)
            If ((Me._沖銷序號 = value) = False) Then
                Me._沖銷序號 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' 付現金 is Int NOT NULL and so a plain Int32, unlike 已付 and 折讓 nearby, which are nullable
    ''' Decimal.
    ''' </summary>
    <Column(Storage:="_付現金", DbType:="Int NOT NULL")> _
    Public Property 付現金() As Int32
        Get
            Return Me._付現金
        End Get
        Set(value As Int32)
            If ((Me._付現金 = value) = False) Then
                Me._付現金 = value
            End If
        End Set
    End Property
    <Column(Storage:="_未付", DbType:="Real")> _
    Public Property 未付() As Single?
        Get
            Return Me._未付
        End Get
        Set(value As Single?)
            ' Nullable(Of Single).Equals returns True when both sides are Nothing and otherwise
            ' compares the values. Nothing replacing Nothing is skipped, while 0 replacing Nothing
            ' is written.
            If (Me._未付.Equals(value) = False) Then
                Me._未付 = value
            End If
        End Set
    End Property
    <Column(Storage:="_分期", DbType:="Int NOT NULL")> _
    Public Property 分期() As Int32
        Get
            Return Me._分期
        End Get
        Set(value As Int32)
            If ((Me._分期 = value) = False) Then
                Me._分期 = value
            End If
        End Set
    End Property
    <Column(Storage:="_已付", DbType:="Money")> _
    Public Property 已付() As Decimal?
        Get
            Return Me._已付
        End Get
        Set(value As Decimal?)
            If (Me._已付.Equals(value) = False) Then
                Me._已付 = value
            End If
        End Set
    End Property
    <Column(Storage:="_折讓", DbType:="Money")> _
    Public Property 折讓() As Decimal?
        Get
            Return Me._折讓
        End Get
        Set(value As Decimal?)
            If (Me._折讓.Equals(value) = False) Then
                Me._折讓 = value
            End If
        End Set
    End Property
    <Column(Storage:="_D39序號", DbType:="Int NOT NULL")> _
    Public Property D39序號() As Int32
        Get
            Return Me._D39序號
        End Get
        Set(value As Int32)
            If ((Me._D39序號 = value) = False) Then
                Me._D39序號 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' D13序號 and X42序號B are the nullable Int columns here. D39序號, X42序號A and D38序號 are NOT NULL, so
    ''' every row that loads has a value for them.
    ''' </summary>
    <Column(Storage:="_D13序號", DbType:="Int")> _
    Public Property D13序號() As Int32?
        Get
            Return Me._D13序號
        End Get
        Set(value As Int32?)
            If (Me._D13序號.Equals(value) = False) Then
                Me._D13序號 = value
            End If
        End Set
    End Property
    <Column(Storage:="_計價公式", DbType:="Int NOT NULL")> _
    Public Property 計價公式() As Int32
        Get
            Return Me._計價公式
        End Get
        Set(value As Int32)
            If ((Me._計價公式 = value) = False) Then
                Me._計價公式 = value
            End If
        End Set
    End Property
    <Column(Storage:="_X42序號A", DbType:="Int NOT NULL")> _
    Public Property X42序號A() As Int32
        Get
            Return Me._X42序號A
        End Get
        Set(value As Int32)
            If ((Me._X42序號A = value) = False) Then
                Me._X42序號A = value
            End If
        End Set
    End Property
    <Column(Storage:="_X42序號B", DbType:="Int")> _
    Public Property X42序號B() As Int32?
        Get
            Return Me._X42序號B
        End Get
        Set(value As Int32?)
            If (Me._X42序號B.Equals(value) = False) Then
                Me._X42序號B = value
            End If
        End Set
    End Property
    <Column(Storage:="_訂單ID", DbType:="Int NOT NULL")> _
    Public Property 訂單ID() As Int32
        Get
            Return Me._訂單ID
        End Get
        Set(value As Int32)
            If ((Me._訂單ID = value) = False) Then
                Me._訂單ID = value
            End If
        End Set
    End Property
    <Column(Storage:="_統計ID", DbType:="Int")> _
    Public Property 統計ID() As Int32?
        Get
            Return Me._統計ID
        End Get
        Set(value As Int32?)
            If (Me._統計ID.Equals(value) = False) Then
                Me._統計ID = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' SmallDateTime stores no seconds. Combined with the nullable Date type, code reading it must
    ''' handle Nothing and minute-level precision.
    ''' </summary>
    <Column(Storage:="_發出日期", DbType:="SmallDateTime")> _
    Public Property 發出日期() As Date?
        Get
            Return Me._發出日期
        End Get
        Set(value As Date?)
            If (Me._發出日期.Equals(value) = False) Then
                Me._發出日期 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' CanBeNull:=False declares the column non-nullable to LINQ to SQL. NChar(10) is fixed width,
    ''' so shorter values come back padded with trailing spaces to ten characters.
    ''' </summary>
    <Column(Storage:="_採購單號", CanBeNull:=False, DbType:="NChar(10) NOT NULL")> _
    Public Property 採購單號() As String
        Get
            Return Me._採購單號
        End Get
        Set(value As String)
            If (String.Equals(Me._採購單號, value) = False) Then
                Me._採購單號 = value
            End If
        End Set
    End Property
    <Column(Storage:="_採購量", DbType:="Money NOT NULL")> _
    Public Property 採購量() As Decimal
        Get
            Return Me._採購量
        End Get
        Set(value As Decimal)
            If ((Me._採購量 = value) = False) Then
                Me._採購量 = value
            End If
        End Set
    End Property
    <Column(Storage:="_到貨量", DbType:="Int NOT NULL")> _
    Public Property 到貨量() As Int32
        Get
            Return Me._到貨量
        End Get
        Set(value As Int32)
            If ((Me._到貨量 = value) = False) Then
                Me._到貨量 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Real NOT NULL maps to Single, and the setter compares with =. Values computed by different
    ''' arithmetic routes can differ in the last bit and count as a change.
    ''' </summary>
    <Column(Storage:="_成本單價", DbType:="Real NOT NULL")> _
    Public Property 成本單價() As Single
        Get
            Return Me._成本單價
        End Get
        Set(value As Single)
            If ((Me._成本單價 = value) = False) Then
                Me._成本單價 = value
            End If
        End Set
    End Property
    <Column(Storage:="_單張價", DbType:="Real NOT NULL")> _
    Public Property 單張價() As Single
        Get
            Return Me._單張價
        End Get
        Set(value As Single)
            If ((Me._單張價 = value) = False) Then
                Me._單張價 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Arrival amount as Money allowing NULL. Adding it in VB to a non-nullable Decimal yields
    ''' Nothing whenever this property is Nothing.
    ''' </summary>
    <Column(Storage:="_到貨金額", DbType:="Money")> _
    Public Property 到貨金額() As Decimal?
        Get
            Return Me._到貨金額
        End Get
        Set(value As Decimal?)
            If (Me._到貨金額.Equals(value) = False) Then
                Me._到貨金額 = value
            End If
        End Set
    End Property
    <Column(Storage:="_備品", DbType:="Int NOT NULL")> _
    Public Property 備品() As Int32
        Get
            Return Me._備品
        End Get
        Set(value As Int32)
            If ((Me._備品 = value) = False) Then
                Me._備品 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' NVarChar columns hold Unicode text. The sizes given here (200, 12, 4000) are the declared
    ''' database limits; the String property itself enforces no length.
    ''' </summary>
    <Column(Storage:="_採購備註", DbType:="NVarChar(200)")> _
    Public Property 採購備註() As String
        Get
            Return Me._採購備註
        End Get
        Set(value As String)
            If (String.Equals(Me._採購備註, value) = False) Then
                Me._採購備註 = value
            End If
        End Set
    End Property
    <Column(Storage:="_工單編號", DbType:="NVarChar(12)")> _
    Public Property 工單編號() As String
        Get
            Return Me._工單編號
        End Get
        Set(value As String)
            If (String.Equals(Me._工單編號, value) = False) Then
                Me._工單編號 = value
            End If
        End Set
    End Property
    <Column(Storage:="_摘要", DbType:="NVarChar(4000)")> _
    Public Property 摘要() As String
        Get
            Return Me._摘要
        End Get
        Set(value As String)
            If (String.Equals(Me._摘要, value) = False) Then
                Me._摘要 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' VarChar(8) code column, mapped the same way in all three view classes and never marked
    ''' CanBeNull:=False, so it may be Nothing in any of them.
    ''' </summary>
    <Column(Storage:="_廠商代號", DbType:="VarChar(8)")> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(value As String)
            If (String.Equals(Me._廠商代號, value) = False) Then
                Me._廠商代號 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' 廠商簡稱 and 簡稱左 are non-nullable here through CanBeNull:=False. The same names in VG45待付月結, and
    ''' 廠商簡稱 in VG51未付廠商, are not, so code shared across the classes cannot assume a value.
    ''' </summary>
    <Column(Storage:="_廠商簡稱", CanBeNull:=False, DbType:="NVarChar(12) NOT NULL")> _
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set(value As String)
            If (String.Equals(Me._廠商簡稱, value) = False) Then
                Me._廠商簡稱 = value
            End If
        End Set
    End Property
    <Column(Storage:="_簡稱左", CanBeNull:=False, DbType:="NVarChar(12) NOT NULL")> _
    Public Property 簡稱左() As String
        Get
            Return Me._簡稱左
        End Get
        Set(value As String)
            If (String.Equals(Me._簡稱左, value) = False) Then
                Me._簡稱左 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' VG45待付月結 types the same column name as Int32?. Moving a value from there into this Byte
    ''' property needs a HasValue check and must stay within 0 to 255.
    ''' </summary>
    <Column(Storage:="_稅別", DbType:="TinyInt NOT NULL")> _
    Public Property 稅別() As Byte
        Get
            Return Me._稅別
        End Get
        Set(value As Byte)
            If ((Me._稅別 = value) = False) Then
                Me._稅別 = value
            End If
        End Set
    End Property
    <Column(Storage:="_稅率", DbType:="Decimal(5,2) NOT NULL")> _
    Public Property 稅率() As Decimal
        Get
            Return Me._稅率
        End Get
        Set(value As Decimal)
            If ((Me._稅率 = value) = False) Then
                Me._稅率 = value
            End If
        End Set
    End Property
    <Column(Storage:="_分帳", DbType:="VarChar(1) NOT NULL")> _
    Public Property 分帳() As Char
        Get
            Return Me._分帳
        End Get
        Set(value As Char)
            If ((Me._分帳 = value) = False) Then
                Me._分帳 = value
            End If
        End Set
    End Property
    <Column(Storage:="_币別", DbType:="VarChar(3)")> _
    Public Property 币別() As String
        Get
            Return Me._币別
        End Get
        Set(value As String)
            If (String.Equals(Me._币別, value) = False) Then
                Me._币別 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' 匯率 is Single? here but plain Single in VG45待付月結, where the view declares it Real NOT NULL.
    ''' </summary>
    <Column(Storage:="_匯率", DbType:="Real")> _
    Public Property 匯率() As Single?
        Get
            Return Me._匯率
        End Get
        Set(value As Single?)
            If (Me._匯率.Equals(value) = False) Then
                Me._匯率 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' 未稅, 稅额 and 总额 are read independently as Single?. Nothing in this class recomputes 总额 from
    ''' the other two, so any rounding mismatch in Real storage is passed through as read.
    ''' </summary>
    <Column(Storage:="_未稅", DbType:="Real")> _
    Public Property 未稅() As Single?
        Get
            Return Me._未稅
        End Get
        Set(value As Single?)
            If (Me._未稅.Equals(value) = False) Then
                Me._未稅 = value
            End If
        End Set
    End Property
    <Column(Storage:="_稅额", DbType:="Real")> _
    Public Property 稅额() As Single?
        Get
            Return Me._稅额
        End Get
        Set(value As Single?)
            If (Me._稅额.Equals(value) = False) Then
                Me._稅额 = value
            End If
        End Set
    End Property
    <Column(Storage:="_总额", DbType:="Real")> _
    Public Property 总额() As Single?
        Get
            Return Me._总额
        End Get
        Set(value As Single?)
            If (Me._总额.Equals(value) = False) Then
                Me._总额 = value
            End If
        End Set
    End Property
    <Column(Storage:="_關帳", DbType:="Int")> _
    Public Property 關帳() As Int32?
        Get
            Return Me._關帳
        End Get
        Set(value As Int32?)
            If (Me._關帳.Equals(value) = False) Then
                Me._關帳 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' NVarChar(2) declared non-nullable with CanBeNull:=False, mapped identically in VG45待付月結.
    ''' </summary>
    <Column(Storage:="_账別", CanBeNull:=False, DbType:="NVarChar(2) NOT NULL")> _
    Public Property 账別() As String
        Get
            Return Me._账別
        End Get
        Set(value As String)
            If (String.Equals(Me._账別, value) = False) Then
                Me._账別 = value
            End If
        End Set
    End Property
    <Column(Storage:="_D38序號", DbType:="Int NOT NULL")> _
    Public Property D38序號() As Int32
        Get
            Return Me._D38序號
        End Get
        Set(value As Int32)
            If ((Me._D38序號 = value) = False) Then
                Me._D38序號 = value
            End If
        End Set
    End Property
    <Column(Storage:="_訂金金額", DbType:="Money NOT NULL")> _
    Public Property 訂金金額() As Decimal
        Get
            Return Me._訂金金額
        End Get
        Set(value As Decimal)
            If ((Me._訂金金額 = value) = False) Then
                Me._訂金金額 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' 扣訂金額 and 扣訂未付 are nullable Money, while 訂金金額 is not. In VB, 訂金金額 - 扣訂金額 yields Nothing when
    ''' 扣訂金額 is Nothing; for example, 500 minus Nothing gives Nothing, not 500.
    ''' </summary>
    <Column(Storage:="_扣訂金額", DbType:="Money")> _
    Public Property 扣訂金額() As Decimal?
        Get
            Return Me._扣訂金額
        End Get
        Set(value As Decimal?)
            If (Me._扣訂金額.Equals(value) = False) Then
                Me._扣訂金額 = value
            End If
        End Set
    End Property
    <Column(Storage:="_扣訂未付", DbType:="Money")> _
    Public Property 扣訂未付() As Decimal?
        Get
            Return Me._扣訂未付
        End Get
        Set(value As Decimal?)
            If (Me._扣訂未付.Equals(value) = False) Then
                Me._扣訂未付 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Column attribute, so LINQ to SQL neither loads nor saves this field. It starts False on
    ''' every loaded row and is lost when the rows are queried again.
    ''' </summary>
    Private m_check As Boolean = False   '選項 (checkbox)
    ''' <summary>
    ''' Bindable(True) offers the property to data-binding designers. RefreshProperties.Repaint asks
    ''' a property grid to redraw after the value changes; the setter itself raises no event.
    ''' </summary>
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    <System.ComponentModel.Bindable(True)> _
    Property 选() As Boolean
        Get
            Return m_check
        End Get
        Set(ByVal value As Boolean)
            m_check = value
        End Set
    End Property

    ''' <summary>
    ''' Unmapped amount that starts at 0 for every loaded row. Nothing in this class ties it to 已付,
    ''' 未付 or 折讓, so any limit against those columns has to be applied by the code that sets it.
    ''' </summary>
    Private m_沖銷金額 As Decimal = 0
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    <System.ComponentModel.Bindable(True)> _
    Property 沖銷金額() As Decimal
        Get
            Return m_沖銷金額
        End Get
        Set(ByVal value As Decimal)
            m_沖銷金額 = value
        End Set
    End Property
    ''' <summary>
    ''' Also unmapped and starting at 0. It sits beside the mapped 折讓 but is a separate value, so
    ''' setting one never changes the other.
    ''' </summary>
    Private m_折讓金額 As Decimal = 0
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    <System.ComponentModel.Bindable(True)> _
    Property 折讓金額() As Decimal
        Get
            Return m_折讓金額
        End Get
        Set(ByVal value As Decimal)
            m_折讓金額 = value
        End Set
    End Property
    ''' <summary>
    ''' Starts as an empty string, unlike the mapped string fields. Reading it on a freshly loaded
    ''' row returns a string rather than Nothing.
    ''' </summary>
    Private m_折讓原因 As String = ""
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    <System.ComponentModel.Bindable(True)> _
    Property 折讓原因() As String
        Get
            Return m_折讓原因
        End Get
        Set(ByVal value As String)
            m_折讓原因 = value
        End Set
    End Property


End Class

<Table(Name:="Acc32.VG45待付月結")> _
Partial Public Class VG45待付月結
    ''' <summary>
    ''' Backing fields for VG45待付月結. Several names repeat VG46待付現金 with different types: the amounts
    ''' here are non-nullable Single from Real NOT NULL columns, 稅別 is Int32? and 稅率 is Decimal?.
    ''' </summary>
    Private _年 As String
    Private _年月 As String
    Private _應付月份 As String
    Private _廠商代號 As String
    Private _廠商簡稱 As String
    Private _簡稱左 As String
    Private _币別 As String
    Private _匯率 As Single
    Private _分帳 As Char
    Private _稅別 As Int32?
    ''' <summary>
    ''' Decimal(12,2) here against Decimal(5,2) in VG46待付現金, so this column can carry values up to
    ''' 9999999999.99.
    ''' </summary>
    Private _稅率 As Decimal?
    ''' <summary>
    ''' Real NOT NULL amounts arrive as Single. A NULL from the view in any of them stops the row
    ''' from loading. Above 16777216, Single can no longer hold every whole number exactly: 16777217
    ''' is stored as 16777216.
    ''' </summary>
    Private _到貨金額 As Single
    Private _未稅 As Single
    Private _稅额 As Single
    Private _总额 As Single
    Private _已付 As Single
    Private _折讓 As Single
    Private _未付 As Single
    Private _账別 As String
    Private _訂金金額 As Single
    Private _扣訂金額 As Single
    Private _扣訂未付 As Single

    <Column(Storage:="_年", DbType:="VarChar(6)")> _
    Public Property 年() As String
        Get
            Return Me._年
        End Get
        Set(value As String)
            If (String.Equals(Me._年, value) = False) Then
                Me._年 = value
            End If
        End Set
    End Property

    <Column(Storage:="_年月", DbType:="VarChar(11)")> _
    Public Property 年月() As String
        Get
            Return Me._年月
        End Get
        Set(value As String)
            If (String.Equals(Me._年月, value) = False) Then
                Me._年月 = value
            End If
        End Set
    End Property

    <Column(Storage:="_應付月份", DbType:="Char(4)")> _
    Public Property 應付月份() As String
        Get
            Return Me._應付月份
        End Get
        Set(value As String)
            If (String.Equals(Me._應付月份, value) = False) Then
                Me._應付月份 = value
            End If
        End Set
    End Property

    <Column(Storage:="_廠商代號", DbType:="VarChar(8)")> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(value As String)
            If (String.Equals(Me._廠商代號, value) = False) Then
                Me._廠商代號 = value
            End If
        End Set
    End Property

    <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> _
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set(value As String)
            If (String.Equals(Me._廠商簡稱, value) = False) Then
                Me._廠商簡稱 = value
            End If
        End Set
    End Property

    <Column(Storage:="_簡稱左", DbType:="NVarChar(12)")> _
    Public Property 簡稱左() As String
        Get
            Return Me._簡稱左
        End Get
        Set(value As String)
            If (String.Equals(Me._簡稱左, value) = False) Then
                Me._簡稱左 = value
            End If
        End Set
    End Property

    <Column(Storage:="_币別", DbType:="VarChar(3)")> _
    Public Property 币別() As String
        Get
            Return Me._币別
        End Get
        Set(value As String)
            If (String.Equals(Me._币別, value) = False) Then
                Me._币別 = value
            End If
        End Set
    End Property

    <Column(Storage:="_匯率", DbType:="Real NOT NULL")> _
    Public Property 匯率() As Single
        Get
            Return Me._匯率
        End Get
        Set(value As Single)
            ' Exact = comparison on Single. A rate read back after conversion elsewhere may differ
            ' in the last bit and be written again.
            If ((Me._匯率 = value) = False) Then
                Me._匯率 = value
            End If
        End Set
    End Property

    <Column(Storage:="_分帳", DbType:="VarChar(1) NOT NULL")> _
    Public Property 分帳() As Char
        Get
            Return Me._分帳
        End Get
        Set(value As Char)
            If ((Me._分帳 = value) = False) Then
                Me._分帳 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int column without NOT NULL, so 稅別 can be Nothing here. Code treating it like VG46待付現金's
    ''' Byte must supply a value for Nothing.
    ''' </summary>
    <Column(Storage:="_稅別", DbType:="Int")> _
    Public Property 稅別() As Int32?
        Get
            Return Me._稅別
        End Get
        Set(value As Int32?)
            If (Me._稅別.Equals(value) = False) Then
                Me._稅別 = value
            End If
        End Set
    End Property

    <Column(Storage:="_稅率", DbType:="Decimal(12,2)")> _
    Public Property 稅率() As Decimal?
        Get
            Return Me._稅率
        End Get
        Set(value As Decimal?)
            If (Me._稅率.Equals(value) = False) Then
                Me._稅率 = value
            End If
        End Set
    End Property

    <Column(Storage:="_到貨金額", DbType:="Real NOT NULL")> _
    Public Property 到貨金額() As Single
        Get
            Return Me._到貨金額
        End Get
        Set(value As Single)
            If ((Me._到貨金額 = value) = False) Then
                Me._到貨金額 = value
            End If
        End Set
    End Property

    <Column(Storage:="_未稅", DbType:="Real NOT NULL")> _
    Public Property 未稅() As Single
        Get
            Return Me._未稅
        End Get
        Set(value As Single)
            If ((Me._未稅 = value) = False) Then
                Me._未稅 = value
            End If
        End Set
    End Property

    <Column(Storage:="_稅额", DbType:="Real NOT NULL")> _
    Public Property 稅额() As Single
        Get
            Return Me._稅额
        End Get
        Set(value As Single)
            If ((Me._稅额 = value) = False) Then
                Me._稅额 = value
            End If
        End Set
    End Property

    <Column(Storage:="_总额", DbType:="Real NOT NULL")> _
    Public Property 总额() As Single
        Get
            Return Me._总额
        End Get
        Set(value As Single)
            If ((Me._总额 = value) = False) Then
                Me._总额 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' 已付, 折讓 and 未付 are three independent Real columns. The class enforces no arithmetic relation
    ''' among them.
    ''' </summary>
    <Column(Storage:="_已付", DbType:="Real NOT NULL")> _
    Public Property 已付() As Single
        Get
            Return Me._已付
        End Get
        Set(value As Single)
            If ((Me._已付 = value) = False) Then
                Me._已付 = value
            End If
        End Set
    End Property

    <Column(Storage:="_折讓", DbType:="Real NOT NULL")> _
    Public Property 折讓() As Single
        Get
            Return Me._折讓
        End Get
        Set(value As Single)
            If ((Me._折讓 = value) = False) Then
                Me._折讓 = value
            End If
        End Set
    End Property

    <Column(Storage:="_未付", DbType:="Real NOT NULL")> _
    Public Property 未付() As Single
        Get
            Return Me._未付
        End Get
        Set(value As Single)
            If ((Me._未付 = value) = False) Then
                Me._未付 = value
            End If
        End Set
    End Property

    <Column(Storage:="_账別", CanBeNull:=False, DbType:="NVarChar(2) NOT NULL")> _
    Public Property 账別() As String
        Get
            Return Me._账別
        End Get
        Set(value As String)
            If (String.Equals(Me._账別, value) = False) Then
                Me._账別 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' 訂金金額 and the two amounts after it are Real NOT NULL here, whereas VG46待付現金 keeps them as
    ''' Money. The same figure can therefore show small rounding differences between the two
    ''' classes.
    ''' </summary>
    <Column(Storage:="_訂金金額", DbType:="Real NOT NULL")> _
    Public Property 訂金金額() As Single
        Get
            Return Me._訂金金額
        End Get
        Set(value As Single)
            If ((Me._訂金金額 = value) = False) Then
                Me._訂金金額 = value
            End If
        End Set
    End Property

    <Column(Storage:="_扣訂金額", DbType:="Real NOT NULL")> _
    Public Property 扣訂金額() As Single
        Get
            Return Me._扣訂金額
        End Get
        Set(value As Single)
            If ((Me._扣訂金額 = value) = False) Then
                Me._扣訂金額 = value
            End If
        End Set
    End Property

    <Column(Storage:="_扣訂未付", DbType:="Real NOT NULL")> _
    Public Property 扣訂未付() As Single
        Get
            Return Me._扣訂未付
        End Get
        Set(value As Single)
            If ((Me._扣訂未付 = value) = False) Then
                Me._扣訂未付 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same unmapped selection flag as in VG46待付現金. A selection made on rows of one class is not
    ''' reflected in the other.
    ''' </summary>
    Private m_check As Boolean = False   '選項 (checkbox)
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    <System.ComponentModel.Bindable(True)> _
    Property 选() As Boolean
        Get
            Return m_check
        End Get
        Set(ByVal value As Boolean)
            m_check = value
        End Set
    End Property

    ''' <summary>
    ''' The attribute order differs from VG46待付現金 but has no effect. Like the other unmapped
    ''' members, the value starts at 0 on every loaded row.
    ''' </summary>
    Private m_沖銷金額 As Decimal = 0
    <System.ComponentModel.Bindable(True)> _
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Property 沖銷金額() As Decimal
        Get
            Return m_沖銷金額
        End Get
        Set(ByVal value As Decimal)
            m_沖銷金額 = value
        End Set
    End Property
    Private m_折讓金額 As Decimal = 0
    <System.ComponentModel.Bindable(True)> _
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Property 折讓金額() As Decimal
        Get
            Return m_折讓金額
        End Get
        Set(ByVal value As Decimal)
            m_折讓金額 = value
        End Set
    End Property
    ''' <summary>
    ''' Starts as an empty string, so a freshly loaded row never returns Nothing here.
    ''' </summary>
    Private m_折讓原因 As String = ""
    <System.ComponentModel.Bindable(True)> _
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Property 折讓原因() As String
        Get
            Return m_折讓原因
        End Get
        Set(ByVal value As String)
            m_折讓原因 = value
        End Set
    End Property

End Class

<Table(Name:="Acc32.VG51未付廠商")> _
Partial Public Class VG51未付廠商
    ''' <summary>
    ''' Backing fields for VG51未付廠商, which has only mapped members and none of the unmapped per-row
    ''' state of the two classes above.
    ''' </summary>
    Private _廠商代號 As String
    Private _廠商簡稱 As String
    Private _币別 As String
    ''' <summary>
    ''' Three separate Int32 counts from Int NOT NULL columns. A NULL count from the view stops the
    ''' row from loading rather than reading as 0.
    ''' </summary>
    Private _現金筆數 As Int32
    Private _分期筆數 As Int32
    Private _月結筆數 As Int32

    ''' <summary>
    ''' Same VarChar(8) mapping as 廠商代號 in the other two classes, so values can be compared
    ''' directly. The ordinal String.Equals in the setter treats case as significant.
    ''' </summary>
    <Column(Storage:="_廠商代號", DbType:="VarChar(8)")> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(value As String)
            If (String.Equals(Me._廠商代號, value) = False) Then
                Me._廠商代號 = value
            End If
        End Set
    End Property

    <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> _
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set(value As String)
            If (String.Equals(Me._廠商簡稱, value) = False) Then
                Me._廠商簡稱 = value
            End If
        End Set
    End Property

    <Column(Storage:="_币別", DbType:="VarChar(3)")> _
    Public Property 币別() As String
        Get
            Return Me._币別
        End Get
        Set(value As String)
            If (String.Equals(Me._币別, value) = False) Then
                Me._币別 = value
            End If
        End Set
    End Property

    <Column(Storage:="_現金筆數", DbType:="Int NOT NULL")> _
    Public Property 現金筆數() As Int32
        Get
            Return Me._現金筆數
        End Get
        Set(value As Int32)
            If ((Me._現金筆數 = value) = False) Then
                Me._現金筆數 = value
            End If
        End Set
    End Property

    <Column(Storage:="_分期筆數", DbType:="Int NOT NULL")> _
    Public Property 分期筆數() As Int32
        Get
            Return Me._分期筆數
        End Get
        Set(value As Int32)
            If ((Me._分期筆數 = value) = False) Then
                Me._分期筆數 = value
            End If
        End Set
    End Property

    <Column(Storage:="_月結筆數", DbType:="Int NOT NULL")> _
    Public Property 月結筆數() As Int32
        Get
            Return Me._月結筆數
        End Get
        Set(value As Int32)
            If ((Me._月結筆數 = value) = False) Then
                Me._月結筆數 = value
            End If
        End Set
    End Property

End Class

Partial Public Class Lsp_未收統計結果
    ''' <summary>
    ''' No Table attribute, so this type cannot be used with DataContext.GetTable. Its Column
    ''' attributes describe how result columns fill the fields when it serves as the element type of
    ''' a query result, such as DataContext.ExecuteQuery.
    ''' </summary>
    Private _客戶代號 As String
    Private _客戶簡稱 As String
    ''' <summary>
    ''' Int NOT NULL maps to Int32. A NULL in this result column fails the load of the row.
    ''' </summary>
    Private _服務業務 As Int32
    Private _服務姓名 As String
    Private _币別 As String
    Private _稅別 As Byte
    Private _稅率 As Decimal
    ''' <summary>
    ''' Four Double fields from Float NOT NULL columns. Double holds about fifteen significant
    ''' digits, so unlike the Single amounts elsewhere in this file, a value such as 1234567.89
    ''' keeps its cents.
    ''' </summary>
    Private _更早 As Double
    Private _M3 As Double
    Private _M2 As Double
    Private _M1 As Double

    ''' <summary>
    ''' VarChar(8) NOT NULL with CanBeNull:=False, so unlike the nullable 廠商代號 columns above, this
    ''' code is declared always present.
    ''' </summary>
    <Column(Storage:="_客戶代號", CanBeNull:=False, DbType:="VarChar(8) NOT NULL")> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(value As String)
            If (String.Equals(Me._客戶代號, value) = False) Then
                Me._客戶代號 = value
            End If
        End Set
    End Property

    <Column(Storage:="_客戶簡稱", CanBeNull:=False, DbType:="NVarChar(12) NOT NULL")> _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set(value As String)
            If (String.Equals(Me._客戶簡稱, value) = False) Then
                Me._客戶簡稱 = value
            End If
        End Set
    End Property

    <Column(Storage:="_服務業務", DbType:="Int NOT NULL")> _
    Public Property 服務業務() As Int32
        Get
            Return Me._服務業務
        End Get
        Set(value As Int32)
            If ((Me._服務業務 = value) = False) Then
                Me._服務業務 = value
            End If
        End Set
    End Property

    <Column(Storage:="_服務姓名", CanBeNull:=False, DbType:="NVarChar(12) NOT NULL")> _
    Public Property 服務姓名() As String
        Get
            Return Me._服務姓名
        End Get
        Set(value As String)
            If (String.Equals(Me._服務姓名, value) = False) Then
                Me._服務姓名 = value
            End If
        End Set
    End Property

    <Column(Storage:="_币別", DbType:="VarChar(3)")> _
    Public Property 币別() As String
        Get
            Return Me._币別
        End Get
        Set(value As String)
            If (String.Equals(Me._币別, value) = False) Then
                Me._币別 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt to Byte, the same mapping as 稅別 in VG46待付現金, with the same 0 to 255 range.
    ''' </summary>
    <Column(Storage:="_稅別", DbType:="TinyInt NOT NULL")> _
    Public Property 稅別() As Byte
        Get
            Return Me._稅別
        End Get
        Set(value As Byte)
            If ((Me._稅別 = value) = False) Then
                Me._稅別 = value
            End If
        End Set
    End Property

    <Column(Storage:="_稅率", DbType:="Decimal(0,0) NOT NULL")> _
    Public Property 稅率() As Decimal
        Get
            Return Me._稅率
        End Get
        Set(value As Decimal)
            If ((Me._稅率 = value) = False) Then
                Me._稅率 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The setter compares Doubles with =. Assigning Double.NaN is therefore written every time,
    ''' since NaN never equals itself.
    ''' </summary>
    <Column(Storage:="_更早", DbType:="Float NOT NULL")> _
    Public Property 更早() As Double
        Get
            Return Me._更早
        End Get
        Set(value As Double)
            If ((Me._更早 = value) = False) Then
                Me._更早 = value
            End If
        End Set
    End Property

    <Column(Storage:="_M3", DbType:="Float NOT NULL")> _
    Public Property M3() As Double
        Get
            Return Me._M3
        End Get
        Set(value As Double)
            If ((Me._M3 = value) = False) Then
                Me._M3 = value
            End If
        End Set
    End Property

    <Column(Storage:="_M2", DbType:="Float NOT NULL")>
    Public Property M2() As Double
        Get
            Return Me._M2
        End Get
        Set(value As Double)
            If ((Me._M2 = value) = False) Then
                Me._M2 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' M1 follows the same Float NOT NULL to Double mapping as 更早, M3 and M2. A NULL in any of the
    ''' four fails the load of the whole row.
    ''' </summary>
    <Column(Storage:="_M1", DbType:="Float NOT NULL")>
    Public Property M1() As Double
        Get
            Return Me._M1
        End Get
        Set(value As Double)
            If ((Me._M1 = value) = False) Then
                Me._M1 = value
            End If
        End Set
    End Property
End Class
End Namespace
