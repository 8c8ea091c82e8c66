' Maps rows of the POrder.VO訂單明細 table to objects for LINQ to SQL. Each private field holds one
' column value, and each public property pairs a field with a Column attribute that gives its SQL
' type, its nullability and, for O2序號, its primary-key role. A getter returns its field. A setter
' compares the old and new value and, only when they differ, calls SendPropertyChanging, stores
' the value, then calls SendPropertyChanged with the property name. That order lets a DataContext
' record original values before an edit and lets bound views refresh afterwards. The class
' computes nothing between columns, so totals and counts are stored as given.
#Region " 命名空間 "
Imports System.ComponentModel
Imports System.Data.Linq.Mapping
#End Region

#Region " 資料集 "
Namespace DC27

    ''' <summary>
    ''' 訂單明細
    ''' </summary>
    <Table(Name:="POrder.VO訂單明細")> _
    Public Class VO訂單明細
        Implements INotifyPropertyChanging
        Implements INotifyPropertyChanged

        ''' <summary>
        ''' One shared argument object with an empty property name is reused for every
        ''' PropertyChanging event of every instance. It carries no per-instance data, so sharing it
        ''' avoids an allocation on each edit. The empty name means listeners learn only that
        ''' something on this row is about to change, not which property.
        ''' </summary>
        Private Shared emptyChangingEventArgs As New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' LINQ to SQL writes these fields directly through the Storage names in the Column
        ''' attributes and bypasses the setters. Loading a row from the database therefore raises no
        ''' change events and is not recorded as an edit.
        ''' </summary>
        Private _O2序號 As Integer
        ''' <summary>
        ''' Nullable fields start as Nothing, which is written as SQL NULL. Unset non-nullable
        ''' numeric fields start at zero.
        ''' </summary>
        Private _O1序號 As System.Nullable(Of Integer)
        ''' <summary>
        ''' String fields start as Nothing even where their column is NOT NULL, so the caller must
        ''' assign those before an insert is submitted.
        ''' </summary>
        Private _訂單號碼 As String
        Private _客戶代號 As String
        Private _客戶簡稱 As String
        Private _接洽人員 As String
        Private _來源檔名 As String
        Private _入單來源 As Integer
        Private _入單公司 As String
        Private _服務業務 As Integer
        Private _業務姓名 As String
        Private _助理業務 As Integer
        Private _助理姓名 As String
        ''' <summary>
        ''' Byte fields back TinyInt columns, and both cover 0 to 255, so a value too large for the
        ''' column cannot be placed in the field in the first place.
        ''' </summary>
        Private _訂單類別 As Byte
        ''' <summary>
        ''' A Date field that is never assigned keeps Date's minimum value rather than being empty,
        ''' because its column does not accept NULL.
        ''' </summary>
        Private _訂單日期 As Date
        Private _會員等級 As Integer
        Private _等級名稱 As String
        Private _價格序號 As System.Nullable(Of Byte)
        Private _稅別 As Byte
        Private _O1未稅金額 As Decimal
        Private _送貨簽單 As Byte
        Private _發票方式 As Byte
        Private _發票號碼 As String
        Private _結帳方式 As Byte
        Private _支付方式 As String
        Private _O1說明 As String
        Private _O1備註 As String
        Private _應收月份 As String
        Private _O1進度 As Byte
        Private _收款金額 As Decimal
        Private _品名 As String
        Private _摘要 As String
        Private _單價 As Decimal
        Private _數量 As Integer
        Private _計價數量 As Integer
        Private _單位 As String
        Private _促銷序號 As System.Nullable(Of Integer)
        Private _折扣 As System.Nullable(Of Integer)
        Private _預交日期 As System.Nullable(Of Date)
        Private _送貨方式 As Integer
        Private _送貨名稱 As String
        Private _轉單 As Boolean
        Private _加強提示 As System.Nullable(Of Integer)
        Private _分批出貨 As Boolean
        Private _O2說明 As String
        Private _O2備註 As String
        Private _O2進度 As Byte
        Private _不列帳 As Boolean
        Private _不印單價 As Boolean
        Private _業績點數 As Decimal
        Private _美工人員 As System.Nullable(Of Integer)
        Private _美工姓名 As String
        Private _A批號 As String
        Private _AX42序號 As System.Nullable(Of Integer)
        Private _BPP序號 As System.Nullable(Of Integer)
        Private _B單雙面 As System.Nullable(Of Boolean)
        Private _B樣式 As String
        Private _B模數 As Integer
        Private _B免運費 As System.Nullable(Of Boolean)
        Private _送貨地點 As System.Nullable(Of Byte)
        Private _SS收款 As System.Nullable(Of Boolean)
        Private _單獨打包 As System.Nullable(Of Boolean)
        Private _運費到付 As System.Nullable(Of Boolean)
        Private _等級代碼 As String
        Private _是否會員 As System.Nullable(Of Boolean)
        Private _加工免費 As System.Nullable(Of Boolean)
        Private _啟用超額 As System.Nullable(Of Boolean)
        Private _超額提醒 As System.Nullable(Of Integer)
        Private _超額鎖定 As System.Nullable(Of Integer)
        Private _提醒文字 As String
        Private _出貨備註 As String
        Private _O2金額 As Decimal
        Private _O3金額 As Decimal
        ''' <summary>
        ''' 小計 is stored independently; nothing in this class recalculates it when 單價, 數量 or 計價數量
        ''' change, so callers that rely on it being consistent must set it themselves.
        ''' </summary>
        Private _小計 As System.Nullable(Of Decimal)
        Private _CM1序號 As System.Nullable(Of Integer)
        Private _C尺寸 As String
        Private _C才數 As System.Nullable(Of Integer)
        Private _C基本價 As System.Nullable(Of Integer)
        Private _D急件 As System.Nullable(Of Boolean)
        Private _DPW序號 As System.Nullable(Of Integer)
        Private _DC1序號 As System.Nullable(Of Integer)
        Private _狀態 As Integer
        Private _補做 As System.Nullable(Of Boolean)
        Private _轉出 As System.Nullable(Of Boolean)
        Private _印出 As System.Nullable(Of Boolean)
        Private _派工單 As System.Nullable(Of Boolean)
        Private _作廢 As System.Nullable(Of Boolean)
        Private _產品編號 As String
        Private _產品分類 As String
        Private _產品型式 As String
        Private _磅數 As String
        Private _顏色1 As String
        Private _會員點數 As Decimal
        Private _發票日期 As System.Nullable(Of Date)
        Private _簽核人員 As Integer
        Private _簽核日期 As System.Nullable(Of Date)
        Private _分類業助 As String
        Private _累計請款 As Integer
        Private _累計出貨 As Integer

        ''' <summary>
        ''' The constructor sets no field, so a new instance starts with every column at its type
        ''' default until the caller or LINQ to SQL fills it.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub


        ''' <summary>
        ''' O2序號 is the only column marked IsPrimaryKey. The DataContext identity map and the WHERE
        ''' clause of updates and deletes key on it. It is not marked as database-generated, so the
        ''' caller must supply it before insert. LINQ to SQL does not allow the key of an entity it
        ''' already tracks to be changed.
        ''' </summary>
        <Column(Storage:="_O2序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
        Public Property O2序號() As Integer
            Get
                Return Me._O2序號
            End Get
            Set(value As Integer)
                ' For plain value types the = comparison always yields True or False. Assigning
                ' the same number again raises no events and does not mark the row as modified.
                If ((Me._O2序號 = value) _
                            = False) Then
                    ' The changing notification must come before the field is overwritten. A
                    ' tracking DataContext uses it to copy the original values, and raising it
                    ' afterwards would lose the value needed for the update and its concurrency
                    ' check.
                    Me.SendPropertyChanging()
                    ' The value is stored only after listeners have been told a change is coming,
                    ' and before anyone is told it has happened.
                    Me._O2序號 = value
                    ' The literal passed here must match the property name exactly. Bindings that
                    ' listen for "O2序號" ignore any other spelling, so renaming the property
                    ' requires renaming this string too.
                    Me.SendPropertyChanged("O2序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A nullable Int column: Nothing in the property is written as NULL, and NULL read from
        ''' the database becomes Nothing.
        ''' </summary>
        <Column(Storage:="_O1序號", DbType:="Int")> _
        Public Property O1序號() As System.Nullable(Of Integer)
            Get
                Return Me._O1序號
            End Get
            Set(value As System.Nullable(Of Integer))
                ' Nullable values are compared with Equals rather than =. With =, comparing
                ' against Nothing yields Nothing, the If treats that as not true, and setting the
                ' value to or from Nothing would never be recorded. Equals treats two Nothings as
                ' equal and Nothing versus 0 as different. For example, changing Nothing to 0
                ' raises both events.
                If (Me._O1序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._O1序號 = value
                    Me.SendPropertyChanged("O1序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' CanBeNull:=False together with NOT NULL means LINQ to SQL treats Nothing as invalid for
        ''' this column. VarChar(30) stores at most 30 non-Unicode characters, and the setter does
        ''' not check length, so the limit applies only when the row is written.
        ''' </summary>
        <Column(Storage:="_訂單號碼", DbType:="VarChar(30) NOT NULL", CanBeNull:=False)> _
        Public Property 訂單號碼() As String
            Get
                Return Me._訂單號碼
            End Get
            Set(value As String)
                ' The shared String.Equals accepts Nothing on either side without throwing, and it
                ' compares case-sensitively and ordinally. "ab" to "AB" therefore counts as a
                ' change even if the database collation would treat the two as equal, and Nothing
                ' to "" also counts as a change.
                If (String.Equals(Me._訂單號碼, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._訂單號碼 = value
                    Me.SendPropertyChanged("訂單號碼")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Another required non-Unicode string, limited to eight characters. Characters outside the
        ''' database code page may not survive a round trip in a VarChar column.
        ''' </summary>
        <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(value As String)
                If (String.Equals(Me._客戶代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(12) keeps Unicode text but only up to twelve characters, so a
        ''' thirteen-character value passes the setter and meets the limit only on submit.
        ''' </summary>
        <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12)")> _
        Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set(value As String)
                If (String.Equals(Me._客戶簡稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶簡稱 = value
                    Me.SendPropertyChanged("客戶簡稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Optional Unicode text of up to 40 characters. Nothing and the empty string are stored
        ''' differently, as NULL versus an empty value.
        ''' </summary>
        <Column(Storage:="_接洽人員", DbType:="NVarChar(40)")> _
        Public Property 接洽人員() As String
            Get
                Return Me._接洽人員
            End Get
            Set(value As String)
                If (String.Equals(Me._接洽人員, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._接洽人員 = value
                    Me.SendPropertyChanged("接洽人員")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is the widest bounded text column in the class at 250 Unicode characters. Only the
        ''' O2說明 and O2備註 columns are declared MAX.
        ''' </summary>
        <Column(Storage:="_來源檔名", DbType:="NVarChar(250)")> _
        Public Property 來源檔名() As String
            Get
                Return Me._來源檔名
            End Get
            Set(value As String)
                If (String.Equals(Me._來源檔名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._來源檔名 = value
                    Me.SendPropertyChanged("來源檔名")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NOT NULL Int: an unassigned instance holds 0, which is what gets inserted if the caller
        ''' never sets it.
        ''' </summary>
        <Column(Storage:="_入單來源", DbType:="Int NOT NULL")> _
        Public Property 入單來源() As Integer
            Get
                Return Me._入單來源
            End Get
            Set(value As Integer)
                If ((Me._入單來源 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._入單來源 = value
                    Me.SendPropertyChanged("入單來源")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Optional Unicode text of up to eight characters. Compare with 客戶代號, which is VarChar and
        ''' required.
        ''' </summary>
        <Column(Storage:="_入單公司", DbType:="NVarChar(8)")> _
        Public Property 入單公司() As String
            Get
                Return Me._入單公司
            End Get
            Set(value As String)
                If (String.Equals(Me._入單公司, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._入單公司 = value
                    Me.SendPropertyChanged("入單公司")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Integer column that cannot be NULL. A missing value must be expressed as some number,
        ''' because Nothing is not available for Integer.
        ''' </summary>
        <Column(Storage:="_服務業務", DbType:="Int NOT NULL")> _
        Public Property 服務業務() As Integer
            Get
                Return Me._服務業務
            End Get
            Set(value As Integer)
                If ((Me._服務業務 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._服務業務 = value
                    Me.SendPropertyChanged("服務業務")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Optional twelve-character Unicode text. The class does not keep it in step with 服務業務;
        ''' each is set on its own.
        ''' </summary>
        <Column(Storage:="_業務姓名", DbType:="NVarChar(12)")> _
        Public Property 業務姓名() As String
            Get
                Return Me._業務姓名
            End Get
            Set(value As String)
                If (String.Equals(Me._業務姓名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._業務姓名 = value
                    Me.SendPropertyChanged("業務姓名")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same shape as 服務業務: a required Int defaulting to 0.
        ''' </summary>
        <Column(Storage:="_助理業務", DbType:="Int NOT NULL")> _
        Public Property 助理業務() As Integer
            Get
                Return Me._助理業務
            End Get
            Set(value As Integer)
                If ((Me._助理業務 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._助理業務 = value
                    Me.SendPropertyChanged("助理業務")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Twelve-character Unicode text. No setter in this class updates it when 助理業務 changes.
        ''' </summary>
        <Column(Storage:="_助理姓名", DbType:="NVarChar(12)")> _
        Public Property 助理姓名() As String
            Get
                Return Me._助理姓名
            End Get
            Set(value As String)
                If (String.Equals(Me._助理姓名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._助理姓名 = value
                    Me.SendPropertyChanged("助理姓名")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TinyInt NOT NULL mapped to Byte, so values run from 0 to 255 and an unassigned instance
        ''' holds 0.
        ''' </summary>
        <Column(Storage:="_訂單類別", DbType:="TinyInt NOT NULL")> _
        Public Property 訂單類別() As Byte
            Get
                Return Me._訂單類別
            End Get
            Set(value As Byte)
                If ((Me._訂單類別 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._訂單類別 = value
                    Me.SendPropertyChanged("訂單類別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The Date column stores no time of day, so any time portion is dropped when the row is
        ''' written and comes back as midnight. The setter compares the full DateTime: reassigning
        ''' the same day with a different time still raises both events.
        ''' </summary>
        <Column(Storage:="_訂單日期", DbType:="Date NOT NULL")> _
        Public Property 訂單日期() As Date
            Get
                Return Me._訂單日期
            End Get
            Set(value As Date)
                ' = on two Date values is true only when every tick matches, so 08:00 and 09:00 on
                ' the same day count as different here.
                If ((Me._訂單日期 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._訂單日期 = value
                    Me.SendPropertyChanged("訂單日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required Int defaulting to 0.
        ''' </summary>
        <Column(Storage:="_會員等級", DbType:="Int NOT NULL")> _
        Public Property 會員等級() As Integer
            Get
                Return Me._會員等級
            End Get
            Set(value As Integer)
                If ((Me._會員等級 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._會員等級 = value
                    Me.SendPropertyChanged("會員等級")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Optional Unicode text of up to eight characters.
        ''' </summary>
        <Column(Storage:="_等級名稱", DbType:="NVarChar(8)")> _
        Public Property 等級名稱() As String
            Get
                Return Me._等級名稱
            End Get
            Set(value As String)
                If (String.Equals(Me._等級名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._等級名稱 = value
                    Me.SendPropertyChanged("等級名稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable TinyInt mapped to Nullable(Of Byte): Nothing means NULL, otherwise 0 to 255.
        ''' </summary>
        <Column(Storage:="_價格序號", DbType:="TinyInt")> _
        Public Property 價格序號() As System.Nullable(Of Byte)
            Get
                Return Me._價格序號
            End Get
            Set(value As System.Nullable(Of Byte))
                ' Here, Nothing to 0 counts as a change, while 5 to 5 does not.
                If (Me._價格序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._價格序號 = value
                    Me.SendPropertyChanged("價格序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required TinyInt. The class attaches no meaning to particular values and does not
        ''' validate them.
        ''' </summary>
        <Column(Storage:="_稅別", DbType:="TinyInt NOT NULL")> _
        Public Property 稅別() As Byte
            Get
                Return Me._稅別
            End Get
            Set(value As Byte)
                If ((Me._稅別 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._稅別 = value
                    Me.SendPropertyChanged("稅別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money holds four digits after the decimal point, while Decimal holds more. A value such
        ''' as 12.34567 cannot survive a save and reload unchanged, so comparing a reloaded value
        ''' with the original may show a difference.
        ''' </summary>
        <Column(Storage:="_O1未稅金額", DbType:="Money NOT NULL")> _
        Public Property O1未稅金額() As Decimal
            Get
                Return Me._O1未稅金額
            End Get
            Set(value As Decimal)
                ' Decimal equality ignores trailing zeros, so 10.5 and 10.50 compare equal and
                ' assigning one over the other raises no events.
                If ((Me._O1未稅金額 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._O1未稅金額 = value
                    Me.SendPropertyChanged("O1未稅金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required TinyInt defaulting to 0.
        ''' </summary>
        <Column(Storage:="_送貨簽單", DbType:="TinyInt NOT NULL")> _
        Public Property 送貨簽單() As Byte
            Get
                Return Me._送貨簽單
            End Get
            Set(value As Byte)
                If ((Me._送貨簽單 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._送貨簽單 = value
                    Me.SendPropertyChanged("送貨簽單")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required TinyInt. It is kept separate from 發票號碼, and no check here ties the two
        ''' together.
        ''' </summary>
        <Column(Storage:="_發票方式", DbType:="TinyInt NOT NULL")> _
        Public Property 發票方式() As Byte
            Get
                Return Me._發票方式
            End Get
            Set(value As Byte)
                If ((Me._發票方式 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._發票方式 = value
                    Me.SendPropertyChanged("發票方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Optional non-Unicode text of up to 20 characters.
        ''' </summary>
        <Column(Storage:="_發票號碼", DbType:="VarChar(20)")> _
        Public Property 發票號碼() As String
            Get
                Return Me._發票號碼
            End Get
            Set(value As String)
                If (String.Equals(Me._發票號碼, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._發票號碼 = value
                    Me.SendPropertyChanged("發票號碼")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required TinyInt in the 0 to 255 range.
        ''' </summary>
        <Column(Storage:="_結帳方式", DbType:="TinyInt NOT NULL")> _
        Public Property 結帳方式() As Byte
            Get
                Return Me._結帳方式
            End Get
            Set(value As Byte)
                If ((Me._結帳方式 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._結帳方式 = value
                    Me.SendPropertyChanged("結帳方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Optional Unicode text of up to eight characters.
        ''' </summary>
        <Column(Storage:="_支付方式", DbType:="NVarChar(8)")> _
        Public Property 支付方式() As String
            Get
                Return Me._支付方式
            End Get
            Set(value As String)
                If (String.Equals(Me._支付方式, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._支付方式 = value
                    Me.SendPropertyChanged("支付方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' O1說明 and O1備註 are each capped at 200 Unicode characters. The O2 counterparts further
        ''' down are declared MAX.
        ''' </summary>
        <Column(Storage:="_O1說明", DbType:="NVarChar(200)")> _
        Public Property O1說明() As String
            Get
                Return Me._O1說明
            End Get
            Set(value As String)
                If (String.Equals(Me._O1說明, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._O1說明 = value
                    Me.SendPropertyChanged("O1說明")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Optional 200-character Unicode text.
        ''' </summary>
        <Column(Storage:="_O1備註", DbType:="NVarChar(200)")> _
        Public Property O1備註() As String
            Get
                Return Me._O1備註
            End Get
            Set(value As String)
                If (String.Equals(Me._O1備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._O1備註 = value
                    Me.SendPropertyChanged("O1備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Char(4) is fixed length. A shorter value such as "abc" is padded with spaces by the
        ''' database, comes back as "abc " and then no longer equals the assigned string. Callers
        ''' should supply exactly four characters or trim after reading.
        ''' </summary>
        <Column(Storage:="_應收月份", DbType:="Char(4)")> _
        Public Property 應收月份() As String
            Get
                Return Me._應收月份
            End Get
            Set(value As String)
                ' Because this comparison is exact, a reloaded padded value and an unpadded one
                ' differ, and assigning the unpadded form marks the row as changed.
                If (String.Equals(Me._應收月份, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._應收月份 = value
                    Me.SendPropertyChanged("應收月份")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required TinyInt.
        ''' </summary>
        <Column(Storage:="_O1進度", DbType:="TinyInt NOT NULL")> _
        Public Property O1進度() As Byte
            Get
                Return Me._O1進度
            End Get
            Set(value As Byte)
                If ((Me._O1進度 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._O1進度 = value
                    Me.SendPropertyChanged("O1進度")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required Money value defaulting to 0. Like the other amounts in this class, it is never
        ''' derived from other columns here.
        ''' </summary>
        <Column(Storage:="_收款金額", DbType:="Money NOT NULL")> _
        Public Property 收款金額() As Decimal
            Get
                Return Me._收款金額
            End Get
            Set(value As Decimal)
                If ((Me._收款金額 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._收款金額 = value
                    Me.SendPropertyChanged("收款金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Optional Unicode text of up to 100 characters.
        ''' </summary>
        <Column(Storage:="_品名", DbType:="NVarChar(100)")> _
        Public Property 品名() As String
            Get
                Return Me._品名
            End Get
            Set(value As String)
                If (String.Equals(Me._品名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._品名 = value
                    Me.SendPropertyChanged("品名")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Optional Unicode text of up to 200 characters.
        ''' </summary>
        <Column(Storage:="_摘要", DbType:="NVarChar(200)")> _
        Public Property 摘要() As String
            Get
                Return Me._摘要
            End Get
            Set(value As String)
                If (String.Equals(Me._摘要, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._摘要 = value
                    Me.SendPropertyChanged("摘要")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required Money. For example, 單價 120 with 數量 3 does not produce 小計 360 here; each column
        ''' holds only what is assigned.
        ''' </summary>
        <Column(Storage:="_單價", DbType:="Money NOT NULL")> _
        Public Property 單價() As Decimal
            Get
                Return Me._單價
            End Get
            Set(value As Decimal)
                If ((Me._單價 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._單價 = value
                    Me.SendPropertyChanged("單價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required Int. Negative values are not rejected by the setter.
        ''' </summary>
        <Column(Storage:="_數量", DbType:="Int NOT NULL")> _
        Public Property 數量() As Integer
            Get
                Return Me._數量
            End Get
            Set(value As Integer)
                If ((Me._數量 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A second required Int, independent of 數量. Neither property updates the other.
        ''' </summary>
        <Column(Storage:="_計價數量", DbType:="Int NOT NULL")> _
        Public Property 計價數量() As Integer
            Get
                Return Me._計價數量
            End Get
            Set(value As Integer)
                If ((Me._計價數量 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._計價數量 = value
                    Me.SendPropertyChanged("計價數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' At most four Unicode characters.
        ''' </summary>
        <Column(Storage:="_單位", DbType:="NVarChar(4)")> _
        Public Property 單位() As String
            Get
                Return Me._單位
            End Get
            Set(value As String)
                If (String.Equals(Me._單位, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._單位 = value
                    Me.SendPropertyChanged("單位")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Int: Nothing is stored as NULL and is distinct from 0.
        ''' </summary>
        <Column(Storage:="_促銷序號", DbType:="Int")> _
        Public Property 促銷序號() As System.Nullable(Of Integer)
            Get
                Return Me._促銷序號
            End Get
            Set(value As System.Nullable(Of Integer))
                If (Me._促銷序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._促銷序號 = value
                    Me.SendPropertyChanged("促銷序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Int. Storing 0 and storing Nothing are different values to both the setter and
        ''' the database.
        ''' </summary>
        <Column(Storage:="_折扣", DbType:="Int")> _
        Public Property 折扣() As System.Nullable(Of Integer)
            Get
                Return Me._折扣
            End Get
            Set(value As System.Nullable(Of Integer))
                If (Me._折扣.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._折扣 = value
                    Me.SendPropertyChanged("折扣")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Date. As with 訂單日期, any time portion is dropped by the column, while the setter
        ''' still compares time.
        ''' </summary>
        <Column(Storage:="_預交日期", DbType:="Date")> _
        Public Property 預交日期() As System.Nullable(Of Date)
            Get
                Return Me._預交日期
            End Get
            Set(value As System.Nullable(Of Date))
                ' Nullable(Of Date).Equals compares both presence and value, so clearing a date to
                ' Nothing is recorded as a change.
                If (Me._預交日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._預交日期 = value
                    Me.SendPropertyChanged("預交日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required Int defaulting to 0.
        ''' </summary>
        <Column(Storage:="_送貨方式", DbType:="Int NOT NULL")> _
        Public Property 送貨方式() As Integer
            Get
                Return Me._送貨方式
            End Get
            Set(value As Integer)
                If ((Me._送貨方式 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._送貨方式 = value
                    Me.SendPropertyChanged("送貨方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Optional Unicode text of up to 20 characters.
        ''' </summary>
        <Column(Storage:="_送貨名稱", DbType:="NVarChar(20)")> _
        Public Property 送貨名稱() As String
            Get
                Return Me._送貨名稱
            End Get
            Set(value As String)
                If (String.Equals(Me._送貨名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._送貨名稱 = value
                    Me.SendPropertyChanged("送貨名稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Bit NOT NULL mapped to a plain Boolean, so only True or False exists and a new instance
        ''' starts False.
        ''' </summary>
        <Column(Storage:="_轉單", DbType:="Bit NOT NULL")> _
        Public Property 轉單() As Boolean
            Get
                Return Me._轉單
            End Get
            Set(value As Boolean)
                ' Boolean = Boolean never yields Nothing, so the same pattern as the integer
                ' setters works here.
                If ((Me._轉單 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._轉單 = value
                    Me.SendPropertyChanged("轉單")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Int: Nothing stands for NULL.
        ''' </summary>
        <Column(Storage:="_加強提示", DbType:="Int")> _
        Public Property 加強提示() As System.Nullable(Of Integer)
            Get
                Return Me._加強提示
            End Get
            Set(value As System.Nullable(Of Integer))
                If (Me._加強提示.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._加強提示 = value
                    Me.SendPropertyChanged("加強提示")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required Bit mapped to a two-state Boolean defaulting to False.
        ''' </summary>
        <Column(Storage:="_分批出貨", DbType:="Bit NOT NULL")> _
        Public Property 分批出貨() As Boolean
            Get
                Return Me._分批出貨
            End Get
            Set(value As Boolean)
                If ((Me._分批出貨 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._分批出貨 = value
                    Me.SendPropertyChanged("分批出貨")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(MAX) has no practical length cap. The setter compares the whole string on every
        ''' assignment, which costs more for very long text.
        ''' </summary>
        <Column(Storage:="_O2說明", DbType:="NVarChar(MAX)")> _
        Public Property O2說明() As String
            Get
                Return Me._O2說明
            End Get
            Set(value As String)
                If (String.Equals(Me._O2說明, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._O2說明 = value
                    Me.SendPropertyChanged("O2說明")
                End If
            End Set
        End Property

        <Column(Storage:="_O2備註", DbType:="NVarChar(MAX)")> _
        Public Property O2備註() As String
            Get
                Return Me._O2備註
            End Get
            Set(value As String)
                If (String.Equals(Me._O2備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._O2備註 = value
                    Me.SendPropertyChanged("O2備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required TinyInt.
        ''' </summary>
        <Column(Storage:="_O2進度", DbType:="TinyInt NOT NULL")> _
        Public Property O2進度() As Byte
            Get
                Return Me._O2進度
            End Get
            Set(value As Byte)
                If ((Me._O2進度 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._O2進度 = value
                    Me.SendPropertyChanged("O2進度")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required Bit: two-state Boolean, default False.
        ''' </summary>
        <Column(Storage:="_不列帳", DbType:="Bit NOT NULL")> _
        Public Property 不列帳() As Boolean
            Get
                Return Me._不列帳
            End Get
            Set(value As Boolean)
                If ((Me._不列帳 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._不列帳 = value
                    Me.SendPropertyChanged("不列帳")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required Bit: two-state Boolean, default False.
        ''' </summary>
        <Column(Storage:="_不印單價", DbType:="Bit NOT NULL")> _
        Public Property 不印單價() As Boolean
            Get
                Return Me._不印單價
            End Get
            Set(value As Boolean)
                If ((Me._不印單價 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._不印單價 = value
                    Me.SendPropertyChanged("不印單價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(5,1) keeps one digit after the point and four before it, so values range from
        ''' -9999.9 to 9999.9. A value such as 12.34 cannot be kept exactly, and 10000 does not fit
        ''' at all. The setter checks neither case.
        ''' </summary>
        <Column(Storage:="_業績點數", DbType:="Decimal(5,1) NOT NULL")> _
        Public Property 業績點數() As Decimal
            Get
                Return Me._業績點數
            End Get
            Set(value As Decimal)
                If ((Me._業績點數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._業績點數 = value
                    Me.SendPropertyChanged("業績點數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Int: Nothing for no value, stored as NULL.
        ''' </summary>
        <Column(Storage:="_美工人員", DbType:="Int")> _
        Public Property 美工人員() As System.Nullable(Of Integer)
            Get
                Return Me._美工人員
            End Get
            Set(value As System.Nullable(Of Integer))
                If (Me._美工人員.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._美工人員 = value
                    Me.SendPropertyChanged("美工人員")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Optional twelve-character Unicode text, set independently of 美工人員.
        ''' </summary>
        <Column(Storage:="_美工姓名", DbType:="NVarChar(12)")> _
        Public Property 美工姓名() As String
            Get
                Return Me._美工姓名
            End Get
            Set(value As String)
                If (String.Equals(Me._美工姓名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._美工姓名 = value
                    Me.SendPropertyChanged("美工姓名")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Optional Unicode text of up to 30 characters.
        ''' </summary>
        <Column(Storage:="_A批號", DbType:="NVarChar(30)")> _
        Public Property A批號() As String
            Get
                Return Me._A批號
            End Get
            Set(value As String)
                If (String.Equals(Me._A批號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A批號 = value
                    Me.SendPropertyChanged("A批號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Int column; Nothing maps to NULL.
        ''' </summary>
        <Column(Storage:="_AX42序號", DbType:="Int")> _
        Public Property AX42序號() As System.Nullable(Of Integer)
            Get
                Return Me._AX42序號
            End Get
            Set(value As System.Nullable(Of Integer))
                If (Me._AX42序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._AX42序號 = value
                    Me.SendPropertyChanged("AX42序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Int column; Nothing maps to NULL.
        ''' </summary>
        <Column(Storage:="_BPP序號", DbType:="Int")> _
        Public Property BPP序號() As System.Nullable(Of Integer)
            Get
                Return Me._BPP序號
            End Get
            Set(value As System.Nullable(Of Integer))
                If (Me._BPP序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._BPP序號 = value
                    Me.SendPropertyChanged("BPP序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Bit mapped to Nullable(Of Boolean), giving three states: True, False and
        ''' Nothing for NULL.
        ''' </summary>
        <Column(Storage:="_B單雙面", DbType:="Bit")> _
        Public Property B單雙面() As System.Nullable(Of Boolean)
            Get
                Return Me._B單雙面
            End Get
            Set(value As System.Nullable(Of Boolean))
                ' Equals distinguishes all three states, so False to Nothing is a change. A = test
                ' would yield Nothing here and never fire.
                If (Me._B單雙面.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._B單雙面 = value
                    Me.SendPropertyChanged("B單雙面")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Optional Unicode text of up to 20 characters.
        ''' </summary>
        <Column(Storage:="_B樣式", DbType:="NVarChar(20)")> _
        Public Property B樣式() As String
            Get
                Return Me._B樣式
            End Get
            Set(value As String)
                If (String.Equals(Me._B樣式, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._B樣式 = value
                    Me.SendPropertyChanged("B樣式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required Int. It lies among the nullable B columns but is itself NOT NULL, so it
        ''' defaults to 0 rather than Nothing.
        ''' </summary>
        <Column(Storage:="_B模數", DbType:="Int NOT NULL")> _
        Public Property B模數() As Integer
            Get
                Return Me._B模數
            End Get
            Set(value As Integer)
                If ((Me._B模數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._B模數 = value
                    Me.SendPropertyChanged("B模數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Three-state nullable Bit.
        ''' </summary>
        <Column(Storage:="_B免運費", DbType:="Bit")> _
        Public Property B免運費() As System.Nullable(Of Boolean)
            Get
                Return Me._B免運費
            End Get
            Set(value As System.Nullable(Of Boolean))
                If (Me._B免運費.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._B免運費 = value
                    Me.SendPropertyChanged("B免運費")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable TinyInt: Nothing or a value from 0 to 255.
        ''' </summary>
        <Column(Storage:="_送貨地點", DbType:="TinyInt")> _
        Public Property 送貨地點() As System.Nullable(Of Byte)
            Get
                Return Me._送貨地點
            End Get
            Set(value As System.Nullable(Of Byte))
                If (Me._送貨地點.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._送貨地點 = value
                    Me.SendPropertyChanged("送貨地點")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Three-state nullable Bit.
        ''' </summary>
        <Column(Storage:="_SS收款", DbType:="Bit")> _
        Public Property SS收款() As System.Nullable(Of Boolean)
            Get
                Return Me._SS收款
            End Get
            Set(value As System.Nullable(Of Boolean))
                If (Me._SS收款.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._SS收款 = value
                    Me.SendPropertyChanged("SS收款")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Three-state nullable Bit; Nothing means NULL, not False.
        ''' </summary>
        <Column(Storage:="_單獨打包", DbType:="Bit")> _
        Public Property 單獨打包() As System.Nullable(Of Boolean)
            Get
                Return Me._單獨打包
            End Get
            Set(value As System.Nullable(Of Boolean))
                If (Me._單獨打包.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._單獨打包 = value
                    Me.SendPropertyChanged("單獨打包")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Three-state nullable Bit.
        ''' </summary>
        <Column(Storage:="_運費到付", DbType:="Bit")> _
        Public Property 運費到付() As System.Nullable(Of Boolean)
            Get
                Return Me._運費到付
            End Get
            Set(value As System.Nullable(Of Boolean))
                If (Me._運費到付.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._運費到付 = value
                    Me.SendPropertyChanged("運費到付")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Optional Unicode text of up to four characters. It is NVarChar, so unlike Char(4) it is
        ''' not padded.
        ''' </summary>
        <Column(Storage:="_等級代碼", DbType:="NVarChar(4)")> _
        Public Property 等級代碼() As String
            Get
                Return Me._等級代碼
            End Get
            Set(value As String)
                If (String.Equals(Me._等級代碼, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._等級代碼 = value
                    Me.SendPropertyChanged("等級代碼")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Bit. Code that tests it should handle Nothing separately from False.
        ''' </summary>
        <Column(Storage:="_是否會員", DbType:="Bit")> _
        Public Property 是否會員() As System.Nullable(Of Boolean)
            Get
                Return Me._是否會員
            End Get
            Set(value As System.Nullable(Of Boolean))
                If (Me._是否會員.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._是否會員 = value
                    Me.SendPropertyChanged("是否會員")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Three-state nullable Bit.
        ''' </summary>
        <Column(Storage:="_加工免費", DbType:="Bit")> _
        Public Property 加工免費() As System.Nullable(Of Boolean)
            Get
                Return Me._加工免費
            End Get
            Set(value As System.Nullable(Of Boolean))
                If (Me._加工免費.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._加工免費 = value
                    Me.SendPropertyChanged("加工免費")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Three-state nullable Bit. No logic here links it to 超額提醒 or 超額鎖定.
        ''' </summary>
        <Column(Storage:="_啟用超額", DbType:="Bit")> _
        Public Property 啟用超額() As System.Nullable(Of Boolean)
            Get
                Return Me._啟用超額
            End Get
            Set(value As System.Nullable(Of Boolean))
                If (Me._啟用超額.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._啟用超額 = value
                    Me.SendPropertyChanged("啟用超額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Int; the class does not compare it with 超額鎖定 or enforce any order between them.
        ''' </summary>
        <Column(Storage:="_超額提醒", DbType:="Int")> _
        Public Property 超額提醒() As System.Nullable(Of Integer)
            Get
                Return Me._超額提醒
            End Get
            Set(value As System.Nullable(Of Integer))
                If (Me._超額提醒.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._超額提醒 = value
                    Me.SendPropertyChanged("超額提醒")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Int, independent of 超額提醒.
        ''' </summary>
        <Column(Storage:="_超額鎖定", DbType:="Int")> _
        Public Property 超額鎖定() As System.Nullable(Of Integer)
            Get
                Return Me._超額鎖定
            End Get
            Set(value As System.Nullable(Of Integer))
                If (Me._超額鎖定.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._超額鎖定 = value
                    Me.SendPropertyChanged("超額鎖定")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Optional Unicode text of up to 100 characters.
        ''' </summary>
        <Column(Storage:="_提醒文字", DbType:="NVarChar(100)")> _
        Public Property 提醒文字() As String
            Get
                Return Me._提醒文字
            End Get
            Set(value As String)
                If (String.Equals(Me._提醒文字, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._提醒文字 = value
                    Me.SendPropertyChanged("提醒文字")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Optional Unicode text of up to 500 characters.
        ''' </summary>
        <Column(Storage:="_出貨備註", DbType:="NVarChar(500)")> _
        Public Property 出貨備註() As String
            Get
                Return Me._出貨備註
            End Get
            Set(value As String)
                If (String.Equals(Me._出貨備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._出貨備註 = value
                    Me.SendPropertyChanged("出貨備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required Money defaulting to 0.
        ''' </summary>
        <Column(Storage:="_O2金額", DbType:="Money NOT NULL")> _
        Public Property O2金額() As Decimal
            Get
                Return Me._O2金額
            End Get
            Set(value As Decimal)
                If ((Me._O2金額 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._O2金額 = value
                    Me.SendPropertyChanged("O2金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required Money defaulting to 0. It is not derived from O2金額 or any other amount here.
        ''' </summary>
        <Column(Storage:="_O3金額", DbType:="Money NOT NULL")> _
        Public Property O3金額() As Decimal
            Get
                Return Me._O3金額
            End Get
            Set(value As Decimal)
                If ((Me._O3金額 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._O3金額 = value
                    Me.SendPropertyChanged("O3金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Unlike the other amounts in this class, this Money column is nullable, so Nothing (no
        ''' subtotal) and 0 are distinct.
        ''' </summary>
        <Column(Storage:="_小計", DbType:="Money")> _
        Public Property 小計() As System.Nullable(Of Decimal)
            Get
                Return Me._小計
            End Get
            Set(value As System.Nullable(Of Decimal))
                ' Nullable(Of Decimal).Equals treats 5.0 and 5.00 as equal, and Nothing as
                ' different from 0.
                If (Me._小計.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._小計 = value
                    Me.SendPropertyChanged("小計")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Int column.
        ''' </summary>
        <Column(Storage:="_CM1序號", DbType:="Int")> _
        Public Property CM1序號() As System.Nullable(Of Integer)
            Get
                Return Me._CM1序號
            End Get
            Set(value As System.Nullable(Of Integer))
                If (Me._CM1序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CM1序號 = value
                    Me.SendPropertyChanged("CM1序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Optional Unicode text of up to 18 characters.
        ''' </summary>
        <Column(Storage:="_C尺寸", DbType:="NVarChar(18)")> _
        Public Property C尺寸() As String
            Get
                Return Me._C尺寸
            End Get
            Set(value As String)
                If (String.Equals(Me._C尺寸, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._C尺寸 = value
                    Me.SendPropertyChanged("C尺寸")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Int; Nothing and 0 are different values.
        ''' </summary>
        <Column(Storage:="_C才數", DbType:="Int")> _
        Public Property C才數() As System.Nullable(Of Integer)
            Get
                Return Me._C才數
            End Get
            Set(value As System.Nullable(Of Integer))
                If (Me._C才數.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._C才數 = value
                    Me.SendPropertyChanged("C才數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Int holding whole numbers only, unlike the Money amounts.
        ''' </summary>
        <Column(Storage:="_C基本價", DbType:="Int")> _
        Public Property C基本價() As System.Nullable(Of Integer)
            Get
                Return Me._C基本價
            End Get
            Set(value As System.Nullable(Of Integer))
                If (Me._C基本價.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._C基本價 = value
                    Me.SendPropertyChanged("C基本價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Three-state nullable Bit.
        ''' </summary>
        <Column(Storage:="_D急件", DbType:="Bit")> _
        Public Property D急件() As System.Nullable(Of Boolean)
            Get
                Return Me._D急件
            End Get
            Set(value As System.Nullable(Of Boolean))
                If (Me._D急件.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._D急件 = value
                    Me.SendPropertyChanged("D急件")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Int column.
        ''' </summary>
        <Column(Storage:="_DPW序號", DbType:="Int")> _
        Public Property DPW序號() As System.Nullable(Of Integer)
            Get
                Return Me._DPW序號
            End Get
            Set(value As System.Nullable(Of Integer))
                If (Me._DPW序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DPW序號 = value
                    Me.SendPropertyChanged("DPW序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Int column.
        ''' </summary>
        <Column(Storage:="_DC1序號", DbType:="Int")> _
        Public Property DC1序號() As System.Nullable(Of Integer)
            Get
                Return Me._DC1序號
            End Get
            Set(value As System.Nullable(Of Integer))
                If (Me._DC1序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DC1序號 = value
                    Me.SendPropertyChanged("DC1序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required Int defaulting to 0. The setter accepts any integer and performs no check on
        ''' which transitions are allowed.
        ''' </summary>
        <Column(Storage:="_狀態", DbType:="Int NOT NULL")> _
        Public Property 狀態() As Integer
            Get
                Return Me._狀態
            End Get
            Set(value As Integer)
                If ((Me._狀態 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._狀態 = value
                    Me.SendPropertyChanged("狀態")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Three-state nullable Bit.
        ''' </summary>
        <Column(Storage:="_補做", DbType:="Bit")> _
        Public Property 補做() As System.Nullable(Of Boolean)
            Get
                Return Me._補做
            End Get
            Set(value As System.Nullable(Of Boolean))
                If (Me._補做.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._補做 = value
                    Me.SendPropertyChanged("補做")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Three-state nullable Bit.
        ''' </summary>
        <Column(Storage:="_轉出", DbType:="Bit")> _
        Public Property 轉出() As System.Nullable(Of Boolean)
            Get
                Return Me._轉出
            End Get
            Set(value As System.Nullable(Of Boolean))
                If (Me._轉出.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._轉出 = value
                    Me.SendPropertyChanged("轉出")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Three-state nullable Bit.
        ''' </summary>
        <Column(Storage:="_印出", DbType:="Bit")> _
        Public Property 印出() As System.Nullable(Of Boolean)
            Get
                Return Me._印出
            End Get
            Set(value As System.Nullable(Of Boolean))
                If (Me._印出.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._印出 = value
                    Me.SendPropertyChanged("印出")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Three-state nullable Bit.
        ''' </summary>
        <Column(Storage:="_派工單", DbType:="Bit")> _
        Public Property 派工單() As System.Nullable(Of Boolean)
            Get
                Return Me._派工單
            End Get
            Set(value As System.Nullable(Of Boolean))
                If (Me._派工單.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._派工單 = value
                    Me.SendPropertyChanged("派工單")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Bit. A row whose value is Nothing is neither True nor False, so filters on True
        ''' alone will skip it.
        ''' </summary>
        <Column(Storage:="_作廢", DbType:="Bit")> _
        Public Property 作廢() As System.Nullable(Of Boolean)
            Get
                Return Me._作廢
            End Get
            Set(value As System.Nullable(Of Boolean))
                If (Me._作廢.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._作廢 = value
                    Me.SendPropertyChanged("作廢")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Optional Unicode text of up to 50 characters.
        ''' </summary>
        <Column(Storage:="_產品編號", DbType:="NVarChar(50)")> _
        Public Property 產品編號() As String
            Get
                Return Me._產品編號
            End Get
            Set(value As String)
                If (String.Equals(Me._產品編號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._產品編號 = value
                    Me.SendPropertyChanged("產品編號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Optional Unicode text of up to 16 characters.
        ''' </summary>
        <Column(Storage:="_產品分類", DbType:="NVarChar(16)")> _
        Public Property 產品分類() As String
            Get
                Return Me._產品分類
            End Get
            Set(value As String)
                If (String.Equals(Me._產品分類, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._產品分類 = value
                    Me.SendPropertyChanged("產品分類")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Optional Unicode text of up to 16 characters.
        ''' </summary>
        <Column(Storage:="_產品型式", DbType:="NVarChar(16)")> _
        Public Property 產品型式() As String
            Get
                Return Me._產品型式
            End Get
            Set(value As String)
                If (String.Equals(Me._產品型式, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._產品型式 = value
                    Me.SendPropertyChanged("產品型式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored as Unicode text of up to eight characters rather than as a number, so comparisons
        ''' and sorting are textual. For example, "80" sorts after "120".
        ''' </summary>
        <Column(Storage:="_磅數", DbType:="NVarChar(8)")> _
        Public Property 磅數() As String
            Get
                Return Me._磅數
            End Get
            Set(value As String)
                If (String.Equals(Me._磅數, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._磅數 = value
                    Me.SendPropertyChanged("磅數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Optional Unicode text of up to 16 characters.
        ''' </summary>
        <Column(Storage:="_顏色1", DbType:="NVarChar(16)")> _
        Public Property 顏色1() As String
            Get
                Return Me._顏色1
            End Get
            Set(value As String)
                If (String.Equals(Me._顏色1, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._顏色1 = value
                    Me.SendPropertyChanged("顏色1")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same Decimal(5,1) limits as 業績點數: one decimal place and a magnitude below 10000.
        ''' </summary>
        <Column(Storage:="_會員點數", DbType:="Decimal(5,1) NOT NULL")> _
        Public Property 會員點數() As Decimal
            Get
                Return Me._會員點數
            End Get
            Set(value As Decimal)
                If ((Me._會員點數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._會員點數 = value
                    Me.SendPropertyChanged("會員點數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Date. Any time portion is discarded by the column.
        ''' </summary>
        <Column(Storage:="_發票日期", DbType:="Date")> _
        Public Property 發票日期() As System.Nullable(Of Date)
            Get
                Return Me._發票日期
            End Get
            Set(value As System.Nullable(Of Date))
                If (Me._發票日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._發票日期 = value
                    Me.SendPropertyChanged("發票日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required Int. An unassigned value is 0 rather than NULL, even when 簽核日期 is Nothing.
        ''' </summary>
        <Column(Storage:="_簽核人員", DbType:="Int NOT NULL")> _
        Public Property 簽核人員() As Integer
            Get
                Return Me._簽核人員
            End Get
            Set(value As Integer)
                If ((Me._簽核人員 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._簽核人員 = value
                    Me.SendPropertyChanged("簽核人員")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallDateTime keeps time only to the minute and covers a narrower span of years than
        ''' Date, so seconds are rounded on save. For example, 10:15:20 comes back as 10:15.
        ''' </summary>
        <Column(Storage:="_簽核日期", DbType:="SmallDateTime")> _
        Public Property 簽核日期() As System.Nullable(Of Date)
            Get
                Return Me._簽核日期
            End Get
            Set(value As System.Nullable(Of Date))
                ' A value that already round-tripped through the database differs from one with
                ' seconds set in code, so reassigning the unrounded time raises both events.
                If (Me._簽核日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._簽核日期 = value
                    Me.SendPropertyChanged("簽核日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The attribute arguments are in a different order from the other required strings but
        ''' have the same meaning: Nothing is not allowed, and at most 16 Unicode characters are
        ''' kept.
        ''' </summary>
        <Column(Storage:="_分類業助", CanBeNull:=False, DbType:="NVarChar(16) NOT NULL")> _
        Public Property 分類業助() As String
            Get
                Return Me._分類業助
            End Get
            Set(value As String)
                If (String.Equals(Me._分類業助, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._分類業助 = value
                    Me.SendPropertyChanged("分類業助")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required Int defaulting to 0. It is stored as given and not accumulated by this class.
        ''' </summary>
        <Column(Storage:="_累計請款", DbType:="Int NOT NULL")> _
        Public Property 累計請款() As Integer
            Get
                Return Me._累計請款
            End Get
            Set(value As Integer)
                If ((Me._累計請款 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._累計請款 = value
                    Me.SendPropertyChanged("累計請款")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required Int defaulting to 0. Like 累計請款, it is not accumulated by this class.
        ''' </summary>
        <Column(Storage:="_累計出貨", DbType:="Int NOT NULL")> _
        Public Property 累計出貨() As Integer
            Get
                Return Me._累計出貨
            End Get
            Set(value As Integer)
                If ((Me._累計出貨 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._累計出貨 = value
                    Me.SendPropertyChanged("累計出貨")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The PropertyChanging event that a tracking DataContext subscribes to. It fires with an
        ''' empty property name before any field changes.
        ''' </summary>
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        ''' <summary>
        ''' Raised after each real change with the property's name, so bindings can refresh just
        ''' that property.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Overridable, so a subclass can add work before every edit. An override that skips the
        ''' base call stops the DataContext from learning that the row changed.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            ' RaiseEvent does nothing when no handler is attached, so detached instances can be
            ' edited without a context.
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        ''' <summary>
        ''' Overridable, so a subclass can intercept after-change notifications. The name passed in
        ''' is the one listeners use to decide what to refresh.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(propertyName As [String])
            ' A new argument object is created on each call because, unlike the changing event,
            ' each notification carries a different property name.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
#End Region
