' Maps one row of POrder.VO訂單明細 to a LINQ to SQL entity keyed by O2序號. Each column is exposed as a
' property that raises notifications when it changes. EntitySet and EntityRef fields link the row
' to related address, fee, work, shipment, product, customer and settlement rows. Every column
' setter compares the old and new values, raises PropertyChanging before writing and
' PropertyChanged after, which is how a DataContext records edits. Foreign-key column setters
' throw once their reference is loaded or assigned, while reference setters write those key fields
' directly. Unmapped bindable properties at the end turn byte codes into enums and summarise the
' related sets for grids.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports frm

Namespace A3訂單
''' <summary>
''' LINQ to SQL builds its queries and updates from the TableAttribute and ColumnAttribute metadata.
''' The two notification interfaces let a DataContext capture original values only when a property
''' is about to change, rather than copying every row it loads.
''' </summary>
<TableAttribute(Name:="POrder.VO訂單明細")> _
Public Class VO訂單明細
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' A single shared instance with an empty property name serves every PropertyChanging raise.
    ''' Subscribers learn that something on this entity is about to change, but not which property;
    ''' PropertyChanged, by contrast, names the property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' These are the backing fields named in each ColumnAttribute Storage setting. LINQ to SQL
    ''' writes them directly when it loads rows, so loading from the database raises no change
    ''' events.
    ''' </summary>
    Private _序號 As Integer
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
    Private _訂單類別 As Byte
    Private _訂單日期 As Date
    Private _會員等級 As Integer
    Private _等級名稱 As String
    ''' <summary>
    ''' Nullable fields match columns declared without NOT NULL, and Nothing in them is written to
    ''' the database as NULL.
    ''' </summary>
    Private _價格序號 As System.Nullable(Of Byte)
    Private _稅別 As Byte
    Private _未稅金額 As Decimal
    Private _送貨簽單 As Byte
    Private _發票方式 As Byte
    Private _發票號碼 As String
    Private _結帳方式 As Byte
    Private _支付方式 As String
    Private _說明 As String
    Private _備註 As String
    Private _應收月份 As String
    Private _進度 As Byte
    Private _收款金額 As Decimal
    Private _O2序號 As Integer
    Private _品名 As String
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
    Private _BPP序號 As System.Nullable(Of Integer)
    Private _B單雙面 As System.Nullable(Of Boolean)
    Private _B樣式 As String
    Private _B模數 As Integer
    Private _B免運費 As System.Nullable(Of Boolean)
    Private _送貨地點 As System.Nullable(Of Byte)
    Private _收款 As System.Nullable(Of Boolean)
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
    Private _摘要 As String
    Private _CM1序號 As System.Nullable(Of Integer)
    Private _C尺寸 As String
    Private _C才數 As System.Nullable(Of Integer)
    Private _C基本價 As System.Nullable(Of Integer)
    Private _D急件 As System.Nullable(Of Boolean)
    Private _DPW序號 As System.Nullable(Of Integer)
    Private _DC1序號 As System.Nullable(Of Integer)
    Private _O3金額 As Decimal
    Private _小計 As System.Nullable(Of Decimal)
    Private _A批號 As String
    Private _AX42序號 As System.Nullable(Of Integer)
    Private _狀態 As Integer
    Private _補做 As System.Nullable(Of Boolean)
    Private _作廢 As System.Nullable(Of Boolean)
    Private _產品編號 As String
    Private _產品分類 As String
    Private _產品型式 As String
    Private _磅數 As String
    Private _顏色1 As String
    Private _會員點數 As Decimal
    Private _發票日期 As System.Nullable(Of Date)
    Private _派工單 As System.Nullable(Of Boolean)
    Private _轉出 As System.Nullable(Of Boolean)
    Private _印出 As System.Nullable(Of Boolean)
    Private _簽核人員 As Integer
    Private _簽核日期 As System.Nullable(Of Date)
    Private _分類業助 As String
    Private _累計請款 As Integer
    Private _累計出貨 As Integer

    ''' <summary>
    ''' Each child collection joins on O2序號. The constructor creates each one with attach and detach
    ''' callbacks that keep every child's back-reference pointing at this entity.
    ''' </summary>
    Private _db送貨地址V As EntitySet(Of VO送貨地址)
    Private _db另計費用 As EntitySet(Of O3B另計費用)
    ''' <summary>
    ''' Single-entity references. A default EntityRef holds Nothing and reports no loaded or
    ''' assigned value until LINQ to SQL loads it or a setter assigns one.
    ''' </summary>
    Private _v大圖工單V As EntityRef(Of VC1大圖工單)
    Private _db訂單製作 As EntitySet(Of OW訂單製作)
    Private _db出貨明細 As EntitySet(Of S2出貨明細)
    Private _db出貨明細V As EntitySet(Of VS2出貨明細)
    ''' <summary>
    ''' This reference is exposed as v出貨單結帳. Its loaded state is what locks the 客戶代號, 訂單日期 and 結帳方式
    ''' setters.
    ''' </summary>
    Private _v預繳餘額 As EntityRef(Of VSS出貨單結帳)
    Private _vX42產品 As EntityRef(Of X42產品資料)
    Private _v客戶資料 As EntityRef(Of X11客戶資料)

    ''' <summary>
    ''' Backs 選. It has no Storage mapping, so it is never persisted.
    ''' </summary>
    Private m_sel As Boolean

    ''' <summary>
    ''' Creates the EntitySets up front, so the collection getters return a usable set even on a new
    ''' entity that has not yet been added to a DataContext.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' The callbacks run whenever a child is added to or removed from the set, whether by
        ' calling code or by Assign.
        Me._db送貨地址V = New EntitySet(Of VO送貨地址)(AddressOf Me.attach_db送貨地址V, AddressOf Me.detach_db送貨地址V)
        Me._db另計費用 = New EntitySet(Of O3B另計費用)(AddressOf Me.attach_db另計費用, AddressOf Me.detach_db另計費用)
        ' CType(Nothing, ...) yields the default EntityRef structure: no entity, and
        ' HasLoadedOrAssignedValue is False. The reference setters test exactly this state.
        Me._v大圖工單V = CType(Nothing, EntityRef(Of VC1大圖工單))
        Me._db訂單製作 = New EntitySet(Of OW訂單製作)(AddressOf Me.attach_db訂單製作, AddressOf Me.detach_db訂單製作)
        Me._db出貨明細 = New EntitySet(Of S2出貨明細)(AddressOf Me.attach_db出貨明細, AddressOf Me.detach_db出貨明細)
        Me._db出貨明細V = New EntitySet(Of VS2出貨明細)(AddressOf Me.attach_db出貨明細V, AddressOf Me.detach_db出貨明細V)
        Me._v預繳餘額 = CType(Nothing, EntityRef(Of VSS出貨單結帳))
        Me._vX42產品 = CType(Nothing, EntityRef(Of X42產品資料))
        Me._v客戶資料 = CType(Nothing, EntityRef(Of X11客戶資料))
    End Sub

    ''' <summary>
    ''' Mapped Int NOT NULL, but IsPrimaryKey sits on O2序號, so the mapping places no uniqueness on
    ''' this column. The property name O1序號 differs from its field _序號.
    ''' </summary>
    <ColumnAttribute(Storage:="_序號", DbType:="Int NOT NULL")> _
    Public Property O1序號() As Integer
        Get
            Return Me._序號
        End Get
        Set(ByVal value As Integer)
            ' Equal values are skipped, so no PropertyChanging is raised and the DataContext
            ' records no original value. An assignment that changes nothing therefore produces no
            ' UPDATE.
            If ((Me._序號 = value) = False) Then
                ' This must run before the field is written. The change tracker copies the
                ' entity's current state at this moment to use as the original values for the
                ' UPDATE and its concurrency check.
                Me.SendPropertyChanging()
                Me._序號 = value
                ' The name passed is the public property name, not the field name. Bindings match
                ' on it, so it must change if the property is renamed.
                Me.SendPropertyChanged("O1序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar is single-byte, unlike the NVarChar columns around it, so characters outside the
    ''' database code page can be altered on the way in. CanBeNull False tells LINQ to SQL that the
    ''' column rejects NULL.
    ''' </summary>
    <ColumnAttribute(Storage:="_訂單號碼", DbType:="VarChar(20) NOT NULL", CanBeNull:=False)> _
    Public Property 訂單號碼() As String
        Get
            Return Me._訂單號碼
        End Get
        Set(ByVal value As String)
            ' Shared String.Equals treats two Nothing values as equal, but Nothing versus an empty
            ' string as different. Switching between those two therefore counts as a change and is
            ' written back.
            If (String.Equals(Me._訂單號碼, value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單號碼 = value
                Me.SendPropertyChanged("訂單號碼")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This column is part of the composite key of the v出貨單結帳 association and is the key of v客戶資料.
    ''' Assigning v客戶資料 also overwrites this field.
    ''' </summary>
    <ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶代號, value) = False) Then
                ' Once the settlement reference is loaded or assigned, changing a key column
                ' beneath it would leave that reference inconsistent. LINQ to SQL's
                ' ForeignKeyReferenceAlreadyHasValueException is thrown instead.
                If Me._v預繳餘額.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 收件人 returns this value when 送貨地點 selects the customer. NVarChar(12) holds at most twelve
    ''' Unicode characters.
    ''' </summary>
    <ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12)")> _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶簡稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._客戶簡稱 = value
                Me.SendPropertyChanged("客戶簡稱")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A Unicode column sized in characters, forty at most. Assigning Nothing stores NULL.
    ''' </summary>
    <ColumnAttribute(Storage:="_接洽人員", DbType:="NVarChar(40)")> _
    Public Property 接洽人員() As String
        Get
            Return Me._接洽人員
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._接洽人員, value) = False) Then
                Me.SendPropertyChanging()
                Me._接洽人員 = value
                Me.SendPropertyChanged("接洽人員")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Holds up to 250 Unicode characters. The setter stores the value exactly as given, with no
    ''' trimming or path handling.
    ''' </summary>
    <ColumnAttribute(Storage:="_來源檔名", DbType:="NVarChar(250)")> _
    Public Property 來源檔名() As String
        Get
            Return Me._來源檔名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._來源檔名, value) = False) Then
                Me.SendPropertyChanging()
                Me._來源檔名 = value
                Me.SendPropertyChanged("來源檔名")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL maps to a non-nullable Integer. A new entity carries 0 here until it is set,
    ''' and that 0 is what gets inserted.
    ''' </summary>
    <ColumnAttribute(Storage:="_入單來源", DbType:="Int NOT NULL")> _
    Public Property 入單來源() As Integer
        Get
            Return Me._入單來源
        End Get
        Set(ByVal value As Integer)
            If ((Me._入單來源 = value) = False) Then
                Me.SendPropertyChanging()
                Me._入單來源 = value
                Me.SendPropertyChanged("入單來源")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable NVarChar(8). Nothing stores NULL, which the setter's String.Equals check treats as
    ''' different from an empty string.
    ''' </summary>
    <ColumnAttribute(Storage:="_入單公司", DbType:="NVarChar(8)")> _
    Public Property 入單公司() As String
        Get
            Return Me._入單公司
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._入單公司, value) = False) Then
                Me.SendPropertyChanging()
                Me._入單公司 = value
                Me.SendPropertyChanged("入單公司")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stored independently of 業務姓名; nothing in this class keeps the number and the name in step.
    ''' </summary>
    <ColumnAttribute(Storage:="_服務業務", DbType:="Int NOT NULL")> _
    Public Property 服務業務() As Integer
        Get
            Return Me._服務業務
        End Get
        Set(ByVal value As Integer)
            If ((Me._服務業務 = value) = False) Then
                Me.SendPropertyChanging()
                Me._服務業務 = value
                Me.SendPropertyChanged("服務業務")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable name text of up to twelve characters, set separately from 服務業務.
    ''' </summary>
    <ColumnAttribute(Storage:="_業務姓名", DbType:="NVarChar(12)")> _
    Public Property 業務姓名() As String
        Get
            Return Me._業務姓名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._業務姓名, value) = False) Then
                Me.SendPropertyChanging()
                Me._業務姓名 = value
                Me.SendPropertyChanged("業務姓名")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Has the same pairing as 服務業務 and 業務姓名: this number and 助理姓名 are assigned separately.
    ''' </summary>
    <ColumnAttribute(Storage:="_助理業務", DbType:="Int NOT NULL")> _
    Public Property 助理業務() As Integer
        Get
            Return Me._助理業務
        End Get
        Set(ByVal value As Integer)
            If ((Me._助理業務 = value) = False) Then
                Me.SendPropertyChanging()
                Me._助理業務 = value
                Me.SendPropertyChanged("助理業務")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Twelve-character name column, independent of 助理業務.
    ''' </summary>
    <ColumnAttribute(Storage:="_助理姓名", DbType:="NVarChar(12)")> _
    Public Property 助理姓名() As String
        Get
            Return Me._助理姓名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._助理姓名, value) = False) Then
                Me.SendPropertyChanging()
                Me._助理姓名 = value
                Me.SendPropertyChanged("助理姓名")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raw TinyInt behind 訂單類別E. A Byte holds 0 to 255, but E1_訂單類別 defines members only for 0 to
    ''' 3.
    ''' </summary>
    <ColumnAttribute(Storage:="_訂單類別", DbType:="TinyInt NOT NULL")> _
    Public Property 訂單類別() As Byte
        Get
            Return Me._訂單類別
        End Get
        Set(ByVal value As Byte)
            If ((Me._訂單類別 = value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單類別 = value
                Me.SendPropertyChanged("訂單類別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A Date column keeps only the calendar day, so any time part is dropped on save. It also
    ''' pairs with the settlement row's 出貨日期 in the v出貨單結帳 key. 工單訂單日期 formats it when there are no
    ''' work orders.
    ''' </summary>
    <ColumnAttribute(Storage:="_訂單日期", DbType:="Date NOT NULL")> _
    Public Property 訂單日期() As Date
        Get
            Return Me._訂單日期
        End Get
        Set(ByVal value As Date)
            If ((Me._訂單日期 = value) = False) Then
                ' Uses the same guard as 客戶代號, because this column is the second of the three
                ' composite key columns.
                If Me._v預繳餘額.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._訂單日期 = value
                Me.SendPropertyChanged("訂單日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL code, stored apart from 等級名稱 and 等級代碼 with no link between them here.
    ''' </summary>
    <ColumnAttribute(Storage:="_會員等級", DbType:="Int NOT NULL")> _
    Public Property 會員等級() As Integer
        Get
            Return Me._會員等級
        End Get
        Set(ByVal value As Integer)
            If ((Me._會員等級 = value) = False) Then
                Me.SendPropertyChanging()
                Me._會員等級 = value
                Me.SendPropertyChanged("會員等級")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Up to eight Unicode characters; nullable.
    ''' </summary>
    <ColumnAttribute(Storage:="_等級名稱", DbType:="NVarChar(8)")> _
    Public Property 等級名稱() As String
        Get
            Return Me._等級名稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._等級名稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._等級名稱 = value
                Me.SendPropertyChanged("等級名稱")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable comparisons go through Nullable.Equals. Two empty values are equal, and empty
    ''' versus 0 is a change, so clearing a zero still raises both events.
    ''' </summary>
    <ColumnAttribute(Storage:="_價格序號", DbType:="TinyInt")> _
    Public Property 價格序號() As System.Nullable(Of Byte)
        Get
            Return Me._價格序號
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If (Me._價格序號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._價格序號 = value
                Me.SendPropertyChanged("價格序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt tax code, exposed as Vic.E0_營業稅別 through 稅別E.
    ''' </summary>
    <ColumnAttribute(Storage:="_稅別", DbType:="TinyInt NOT NULL")> _
    Public Property 稅別() As Byte
        Get
            Return Me._稅別
        End Get
        Set(ByVal value As Byte)
            If ((Me._稅別 = value) = False) Then
                Me.SendPropertyChanging()
                Me._稅別 = value
                Me.SendPropertyChanged("稅別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money keeps four decimal places. Decimal equality ignores scale, so assigning 1.00 over 1.0
    ''' counts as no change and raises nothing.
    ''' </summary>
    <ColumnAttribute(Storage:="_未稅金額", DbType:="Money NOT NULL")> _
    Public Property O1未稅金額() As Decimal
        Get
            Return Me._未稅金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._未稅金額 = value) = False) Then
                Me.SendPropertyChanging()
                Me._未稅金額 = value
                Me.SendPropertyChanged("O1未稅金額")
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt NOT NULL. This class offers no enum view for it, so the numeric code is the only
    ''' form exposed.
    ''' </summary>
    <ColumnAttribute(Storage:="_送貨簽單", DbType:="TinyInt NOT NULL")> _
    Public Property 送貨簽單() As Byte
        Get
            Return Me._送貨簽單
        End Get
        Set(ByVal value As Byte)
            If ((Me._送貨簽單 = value) = False) Then
                Me.SendPropertyChanging()
                Me._送貨簽單 = value
                Me.SendPropertyChanged("送貨簽單")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Code read by 發票方式E as A1.E0_發票方式.
    ''' </summary>
    <ColumnAttribute(Storage:="_發票方式", DbType:="TinyInt NOT NULL")> _
    Public Property 發票方式() As Byte
        Get
            Return Me._發票方式
        End Get
        Set(ByVal value As Byte)
            If ((Me._發票方式 = value) = False) Then
                Me.SendPropertyChanging()
                Me._發票方式 = value
                Me.SendPropertyChanged("發票方式")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable VarChar(20). It is kept separately from 發票日期, and nothing here links the two.
    ''' </summary>
    <ColumnAttribute(Storage:="_發票號碼", DbType:="VarChar(20)")> _
    Public Property 發票號碼() As String
        Get
            Return Me._發票號碼
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._發票號碼, value) = False) Then
                Me.SendPropertyChanging()
                Me._發票號碼 = value
                Me.SendPropertyChanged("發票號碼")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Third key column of the v出貨單結帳 association, and the source of 結帳方式E.
    ''' </summary>
    <ColumnAttribute(Storage:="_結帳方式", DbType:="TinyInt NOT NULL")> _
    Public Property 結帳方式() As Byte
        Get
            Return Me._結帳方式
        End Get
        Set(ByVal value As Byte)
            If ((Me._結帳方式 = value) = False) Then
                ' Guarded like 客戶代號 and 訂單日期, because all three form the composite key.
                If Me._v預繳餘額.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._結帳方式 = value
                Me.SendPropertyChanged("結帳方式")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(8) text, stored independently of the 結帳方式 code.
    ''' </summary>
    <ColumnAttribute(Storage:="_支付方式", DbType:="NVarChar(8)")> _
    Public Property 支付方式() As String
        Get
            Return Me._支付方式
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._支付方式, value) = False) Then
                Me.SendPropertyChanging()
                Me._支付方式 = value
                Me.SendPropertyChanged("支付方式")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The ColumnAttribute has no Name, so the database column takes the property name O1說明. The
    ''' Storage setting only points at the field _說明.
    ''' </summary>
    <ColumnAttribute(Storage:="_說明", DbType:="NVarChar(MAX)")> _
    Public Property O1說明() As String
        Get
            Return Me._說明
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._說明, value) = False) Then
                Me.SendPropertyChanging()
                Me._說明 = value
                Me.SendPropertyChanged("O1說明")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Has the same naming split as O1說明: the column is O1備註 and the field is _備註.
    ''' </summary>
    <ColumnAttribute(Storage:="_備註", DbType:="NVarChar(MAX)")> _
    Public Property O1備註() As String
        Get
            Return Me._備註
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._備註, value) = False) Then
                Me.SendPropertyChanging()
                Me._備註 = value
                Me.SendPropertyChanged("O1備註")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Char(4) is fixed length. The server pads shorter values with trailing spaces, so a
    ''' two-character value reloads with two spaces appended and then compares unequal in this
    ''' setter.
    ''' </summary>
    <ColumnAttribute(Storage:="_應收月份", DbType:="Char(4)")> _
    Public Property 應收月份() As String
        Get
            Return Me._應收月份
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._應收月份, value) = False) Then
                Me.SendPropertyChanging()
                Me._應收月份 = value
                Me.SendPropertyChanged("應收月份")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Progress code read through O1進度E as E1_訂單進度. It is distinct from O2進度, which is the column
    ''' 出貨進度日期 consults.
    ''' </summary>
    <ColumnAttribute(Storage:="_進度", DbType:="TinyInt NOT NULL")> _
    Public Property O1進度() As Byte
        Get
            Return Me._進度
        End Get
        Set(ByVal value As Byte)
            If ((Me._進度 = value) = False) Then
                Me.SendPropertyChanging()
                Me._進度 = value
                Me.SendPropertyChanged("O1進度")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money NOT NULL; a new entity carries 0 here.
    ''' </summary>
    <ColumnAttribute(Storage:="_收款金額", DbType:="Money NOT NULL")> _
    Public Property 收款金額() As Decimal
        Get
            Return Me._收款金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._收款金額 = value) = False) Then
                Me.SendPropertyChanging()
                Me._收款金額 = value
                Me.SendPropertyChanged("收款金額")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The only IsPrimaryKey member, and the ThisKey of every collection association and of v大圖工單V.
    ''' It is not database-generated, so it must be set before insert. LINQ to SQL refuses to submit
    ''' a changed identity member on a tracked entity.
    ''' </summary>
    <ColumnAttribute(Storage:="_O2序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property O2序號() As Integer
        Get
            Return Me._O2序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._O2序號 = value) = False) Then
                Me.SendPropertyChanging()
                Me._O2序號 = value
                Me.SendPropertyChanged("O2序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(100); nullable.
    ''' </summary>
    <ColumnAttribute(Storage:="_品名", DbType:="NVarChar(100)")> _
    Public Property 品名() As String
        Get
            Return Me._品名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._品名, value) = False) Then
                Me.SendPropertyChanging()
                Me._品名 = value
                Me.SendPropertyChanged("品名")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money NOT NULL with four decimal places; defaults to 0.
    ''' </summary>
    <ColumnAttribute(Storage:="_單價", DbType:="Money NOT NULL")> _
    Public Property 單價() As Decimal
        Get
            Return Me._單價
        End Get
        Set(ByVal value As Decimal)
            If ((Me._單價 = value) = False) Then
                Me.SendPropertyChanging()
                Me._單價 = value
                Me.SendPropertyChanged("單價")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL, held separately from 計價數量; this class never derives one from the other.
    ''' </summary>
    <ColumnAttribute(Storage:="_數量", DbType:="Int NOT NULL")> _
    Public Property 數量() As Integer
        Get
            Return Me._數量
        End Get
        Set(ByVal value As Integer)
            If ((Me._數量 = value) = False) Then
                Me.SendPropertyChanging()
                Me._數量 = value
                Me.SendPropertyChanged("數量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL and independent of 數量; a new entity writes 0 here unless it is set.
    ''' </summary>
    <ColumnAttribute(Storage:="_計價數量", DbType:="Int NOT NULL")> _
    Public Property 計價數量() As Integer
        Get
            Return Me._計價數量
        End Get
        Set(ByVal value As Integer)
            If ((Me._計價數量 = value) = False) Then
                Me.SendPropertyChanging()
                Me._計價數量 = value
                Me.SendPropertyChanged("計價數量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' At most four Unicode characters.
    ''' </summary>
    <ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")> _
    Public Property 單位() As String
        Get
            Return Me._單位
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._單位, value) = False) Then
                Me.SendPropertyChanging()
                Me._單位 = value
                Me.SendPropertyChanged("單位")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int. Nothing means the column is NULL, not zero.
    ''' </summary>
    <ColumnAttribute(Storage:="_促銷序號", DbType:="Int")> _
    Public Property 促銷序號() As System.Nullable(Of Integer)
        Get
            Return Me._促銷序號
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._促銷序號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._促銷序號 = value
                Me.SendPropertyChanged("促銷序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int, so an empty value and 0 are different states and switching between them counts
    ''' as a change.
    ''' </summary>
    <ColumnAttribute(Storage:="_折扣", DbType:="Int")> _
    Public Property 折扣() As System.Nullable(Of Integer)
        Get
            Return Me._折扣
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._折扣.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._折扣 = value
                Me.SendPropertyChanged("折扣")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallDateTime stores minutes only. Seconds are rounded on save, so the reloaded value can
    ''' differ from the one assigned.
    ''' </summary>
    <ColumnAttribute(Storage:="_預交日期", DbType:="SmallDateTime")> _
    Public Property 預交日期() As System.Nullable(Of Date)
        Get
            Return Me._預交日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._預交日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._預交日期 = value
                Me.SendPropertyChanged("預交日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL code, set independently of the 送貨名稱 text.
    ''' </summary>
    <ColumnAttribute(Storage:="_送貨方式", DbType:="Int NOT NULL")> _
    Public Property 送貨方式() As Integer
        Get
            Return Me._送貨方式
        End Get
        Set(ByVal value As Integer)
            If ((Me._送貨方式 = value) = False) Then
                Me.SendPropertyChanging()
                Me._送貨方式 = value
                Me.SendPropertyChanged("送貨方式")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(20) text kept alongside 送貨方式.
    ''' </summary>
    <ColumnAttribute(Storage:="_送貨名稱", DbType:="NVarChar(20)")> _
    Public Property 送貨名稱() As String
        Get
            Return Me._送貨名稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._送貨名稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._送貨名稱 = value
                Me.SendPropertyChanged("送貨名稱")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL maps to a plain Boolean that defaults to False. The nullable Bit columns below
    ''' use Nullable(Of Boolean), which adds a third, empty state.
    ''' </summary>
    <ColumnAttribute(Storage:="_轉單", DbType:="Bit NOT NULL")> _
    Public Property 轉單() As Boolean
        Get
            Return Me._轉單
        End Get
        Set(ByVal value As Boolean)
            If ((Me._轉單 = value) = False) Then
                Me.SendPropertyChanging()
                Me._轉單 = value
                Me.SendPropertyChanged("轉單")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int; NULL when unset.
    ''' </summary>
    <ColumnAttribute(Storage:="_加強提示", DbType:="Int")> _
    Public Property 加強提示() As System.Nullable(Of Integer)
        Get
            Return Me._加強提示
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._加強提示.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._加強提示 = value
                Me.SendPropertyChanged("加強提示")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL, so a new entity inserts False unless it is set.
    ''' </summary>
    <ColumnAttribute(Storage:="_分批出貨", DbType:="Bit NOT NULL")> _
    Public Property 分批出貨() As Boolean
        Get
            Return Me._分批出貨
        End Get
        Set(ByVal value As Boolean)
            If ((Me._分批出貨 = value) = False) Then
                Me.SendPropertyChanging()
                Me._分批出貨 = value
                Me.SendPropertyChanged("分批出貨")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Column O2說明 is separate from O1說明, and each raises its own notification name.
    ''' </summary>
    <ColumnAttribute(Storage:="_O2說明", DbType:="NVarChar(MAX)")> _
    Public Property O2說明() As String
        Get
            Return Me._O2說明
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._O2說明, value) = False) Then
                Me.SendPropertyChanging()
                Me._O2說明 = value
                Me.SendPropertyChanged("O2說明")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_O2備註", DbType:="NVarChar(MAX)")> _
    Public Property O2備註() As String
        Get
            Return Me._O2備註
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._O2備註, value) = False) Then
                Me.SendPropertyChanging()
                Me._O2備註 = value
                Me.SendPropertyChanged("O2備註")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Read by O2進度E and by 出貨進度日期, which compares it numerically with 大貨.
    ''' </summary>
    <ColumnAttribute(Storage:="_O2進度", DbType:="TinyInt NOT NULL")> _
    Public Property O2進度() As Byte
        Get
            Return Me._O2進度
        End Get
        Set(ByVal value As Byte)
            If ((Me._O2進度 = value) = False) Then
                Me.SendPropertyChanging()
                Me._O2進度 = value
                Me.SendPropertyChanged("O2進度")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL flag that defaults to False.
    ''' </summary>
    <ColumnAttribute(Storage:="_不列帳", DbType:="Bit NOT NULL")> _
    Public Property 不列帳() As Boolean
        Get
            Return Me._不列帳
        End Get
        Set(ByVal value As Boolean)
            If ((Me._不列帳 = value) = False) Then
                Me.SendPropertyChanging()
                Me._不列帳 = value
                Me.SendPropertyChanged("不列帳")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL flag that defaults to False on a new entity.
    ''' </summary>
    <ColumnAttribute(Storage:="_不印單價", DbType:="Bit NOT NULL")> _
    Public Property 不印單價() As Boolean
        Get
            Return Me._不印單價
        End Get
        Set(ByVal value As Boolean)
            If ((Me._不印單價 = value) = False) Then
                Me.SendPropertyChanging()
                Me._不印單價 = value
                Me.SendPropertyChanged("不印單價")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(5,1) allows one decimal place and four digits before it, so values reach at most
    ''' 9999.9 in magnitude. The server rounds extra decimals, for example 2.35 to 2.4.
    ''' </summary>
    <ColumnAttribute(Storage:="_業績點數", DbType:="Decimal(5,1) NOT NULL")> _
    Public Property 業績點數() As Decimal
        Get
            Return Me._業績點數
        End Get
        Set(ByVal value As Decimal)
            If ((Me._業績點數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._業績點數 = value
                Me.SendPropertyChanged("業績點數")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable staff number kept alongside 美工姓名; unset means NULL.
    ''' </summary>
    <ColumnAttribute(Storage:="_美工人員", DbType:="Int")> _
    Public Property 美工人員() As System.Nullable(Of Integer)
        Get
            Return Me._美工人員
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._美工人員.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._美工人員 = value
                Me.SendPropertyChanged("美工人員")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Twelve-character nullable name, set separately from 美工人員.
    ''' </summary>
    <ColumnAttribute(Storage:="_美工姓名", DbType:="NVarChar(12)")> _
    Public Property 美工姓名() As String
        Get
            Return Me._美工姓名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._美工姓名, value) = False) Then
                Me.SendPropertyChanging()
                Me._美工姓名 = value
                Me.SendPropertyChanged("美工姓名")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int with no association declared on it in this class.
    ''' </summary>
    <ColumnAttribute(Storage:="_BPP序號", DbType:="Int")> _
    Public Property BPP序號() As System.Nullable(Of Integer)
        Get
            Return Me._BPP序號
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._BPP序號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._BPP序號 = value
                Me.SendPropertyChanged("BPP序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Bit, giving three states: True, False and empty.
    ''' </summary>
    <ColumnAttribute(Storage:="_B單雙面", DbType:="Bit")> _
    Public Property B單雙面() As System.Nullable(Of Boolean)
        Get
            Return Me._B單雙面
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._B單雙面.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._B單雙面 = value
                Me.SendPropertyChanged("B單雙面")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(20); nullable.
    ''' </summary>
    <ColumnAttribute(Storage:="_B樣式", DbType:="NVarChar(20)")> _
    Public Property B樣式() As String
        Get
            Return Me._B樣式
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._B樣式, value) = False) Then
                Me.SendPropertyChanging()
                Me._B樣式 = value
                Me.SendPropertyChanged("B樣式")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The only NOT NULL column in the B-prefixed group, so it defaults to 0 while its neighbours
    ''' default to Nothing.
    ''' </summary>
    <ColumnAttribute(Storage:="_B模數", DbType:="Int NOT NULL")> _
    Public Property B模數() As Integer
        Get
            Return Me._B模數
        End Get
        Set(ByVal value As Integer)
            If ((Me._B模數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._B模數 = value
                Me.SendPropertyChanged("B模數")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Bit. Empty and False are distinct, and switching between them raises both events.
    ''' </summary>
    <ColumnAttribute(Storage:="_B免運費", DbType:="Bit")> _
    Public Property B免運費() As System.Nullable(Of Boolean)
        Get
            Return Me._B免運費
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._B免運費.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._B免運費 = value
                Me.SendPropertyChanged("B免運費")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable TinyInt that 收件人 casts to A1.E1_送貨地點. When it is empty, 收件人 returns an empty
    ''' string.
    ''' </summary>
    <ColumnAttribute(Storage:="_送貨地點", DbType:="TinyInt")> _
    Public Property 送貨地點() As System.Nullable(Of Byte)
        Get
            Return Me._送貨地點
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If (Me._送貨地點.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._送貨地點 = value
                Me.SendPropertyChanged("送貨地點")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The property SS收款 maps to a column of the same name, because no Name is given, through the
    ''' field _收款.
    ''' </summary>
    <ColumnAttribute(Storage:="_收款", DbType:="Bit")> _
    Public Property SS收款() As System.Nullable(Of Boolean)
        Get
            Return Me._收款
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._收款.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._收款 = value
                Me.SendPropertyChanged("SS收款")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Bit flag.
    ''' </summary>
    <ColumnAttribute(Storage:="_單獨打包", DbType:="Bit")> _
    Public Property 單獨打包() As System.Nullable(Of Boolean)
        Get
            Return Me._單獨打包
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._單獨打包.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._單獨打包 = value
                Me.SendPropertyChanged("單獨打包")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Bit; Nothing stores NULL.
    ''' </summary>
    <ColumnAttribute(Storage:="_運費到付", DbType:="Bit")> _
    Public Property 運費到付() As System.Nullable(Of Boolean)
        Get
            Return Me._運費到付
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._運費到付.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._運費到付 = value
                Me.SendPropertyChanged("運費到付")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(4) code stored apart from the Int 會員等級.
    ''' </summary>
    <ColumnAttribute(Storage:="_等級代碼", DbType:="NVarChar(4)")> _
    Public Property 等級代碼() As String
        Get
            Return Me._等級代碼
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._等級代碼, value) = False) Then
                Me.SendPropertyChanging()
                Me._等級代碼 = value
                Me.SendPropertyChanged("等級代碼")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Bit; empty differs from False.
    ''' </summary>
    <ColumnAttribute(Storage:="_是否會員", DbType:="Bit")> _
    Public Property 是否會員() As System.Nullable(Of Boolean)
        Get
            Return Me._是否會員
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._是否會員.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._是否會員 = value
                Me.SendPropertyChanged("是否會員")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Bit flag.
    ''' </summary>
    <ColumnAttribute(Storage:="_加工免費", DbType:="Bit")> _
    Public Property 加工免費() As System.Nullable(Of Boolean)
        Get
            Return Me._加工免費
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._加工免費.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._加工免費 = value
                Me.SendPropertyChanged("加工免費")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Bit stored independently of 超額提醒 and 超額鎖定; the setter does not check them.
    ''' </summary>
    <ColumnAttribute(Storage:="_啟用超額", DbType:="Bit")> _
    Public Property 啟用超額() As System.Nullable(Of Boolean)
        Get
            Return Me._啟用超額
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._啟用超額.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._啟用超額 = value
                Me.SendPropertyChanged("啟用超額")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int. The setter stores the number without comparing it with 超額鎖定.
    ''' </summary>
    <ColumnAttribute(Storage:="_超額提醒", DbType:="Int")> _
    Public Property 超額提醒() As System.Nullable(Of Integer)
        Get
            Return Me._超額提醒
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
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
    <ColumnAttribute(Storage:="_超額鎖定", DbType:="Int")> _
    Public Property 超額鎖定() As System.Nullable(Of Integer)
        Get
            Return Me._超額鎖定
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._超額鎖定.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._超額鎖定 = value
                Me.SendPropertyChanged("超額鎖定")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(100); nullable.
    ''' </summary>
    <ColumnAttribute(Storage:="_提醒文字", DbType:="NVarChar(100)")> _
    Public Property 提醒文字() As String
        Get
            Return Me._提醒文字
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._提醒文字, value) = False) Then
                Me.SendPropertyChanging()
                Me._提醒文字 = value
                Me.SendPropertyChanged("提醒文字")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Up to 500 Unicode characters.
    ''' </summary>
    <ColumnAttribute(Storage:="_出貨備註", DbType:="NVarChar(500)")> _
    Public Property 出貨備註() As String
        Get
            Return Me._出貨備註
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._出貨備註, value) = False) Then
                Me.SendPropertyChanging()
                Me._出貨備註 = value
                Me.SendPropertyChanged("出貨備註")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money NOT NULL, alongside O3金額 and the nullable 小計. Nothing in this class computes one from
    ''' another.
    ''' </summary>
    <ColumnAttribute(Storage:="_O2金額", DbType:="Money NOT NULL")> _
    Public Property O2金額() As Decimal
        Get
            Return Me._O2金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._O2金額 = value) = False) Then
                Me.SendPropertyChanging()
                Me._O2金額 = value
                Me.SendPropertyChanged("O2金額")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(200); nullable.
    ''' </summary>
    <ColumnAttribute(Storage:="_摘要", DbType:="NVarChar(200)")> _
    Public Property 摘要() As String
        Get
            Return Me._摘要
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._摘要, value) = False) Then
                Me.SendPropertyChanging()
                Me._摘要 = value
                Me.SendPropertyChanged("摘要")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int with no association declared on it here.
    ''' </summary>
    <ColumnAttribute(Storage:="_CM1序號", DbType:="Int")> _
    Public Property CM1序號() As System.Nullable(Of Integer)
        Get
            Return Me._CM1序號
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._CM1序號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CM1序號 = value
                Me.SendPropertyChanged("CM1序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(18) text, stored apart from the numeric C才數 and C基本價.
    ''' </summary>
    <ColumnAttribute(Storage:="_C尺寸", DbType:="NVarChar(18)")> _
    Public Property C尺寸() As String
        Get
            Return Me._C尺寸
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._C尺寸, value) = False) Then
                Me.SendPropertyChanging()
                Me._C尺寸 = value
                Me.SendPropertyChanged("C尺寸")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int.
    ''' </summary>
    <ColumnAttribute(Storage:="_C才數", DbType:="Int")> _
    Public Property C才數() As System.Nullable(Of Integer)
        Get
            Return Me._C才數
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._C才數.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._C才數 = value
                Me.SendPropertyChanged("C才數")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int; empty and 0 are different states.
    ''' </summary>
    <ColumnAttribute(Storage:="_C基本價", DbType:="Int")> _
    Public Property C基本價() As System.Nullable(Of Integer)
        Get
            Return Me._C基本價
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._C基本價.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._C基本價 = value
                Me.SendPropertyChanged("C基本價")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Bit flag.
    ''' </summary>
    <ColumnAttribute(Storage:="_D急件", DbType:="Bit")> _
    Public Property D急件() As System.Nullable(Of Boolean)
        Get
            Return Me._D急件
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._D急件.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._D急件 = value
                Me.SendPropertyChanged("D急件")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int; NULL when unset.
    ''' </summary>
    <ColumnAttribute(Storage:="_DPW序號", DbType:="Int")> _
    Public Property DPW序號() As System.Nullable(Of Integer)
        Get
            Return Me._DPW序號
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._DPW序號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._DPW序號 = value
                Me.SendPropertyChanged("DPW序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int, with no association declared on it in this class.
    ''' </summary>
    <ColumnAttribute(Storage:="_DC1序號", DbType:="Int")> _
    Public Property DC1序號() As System.Nullable(Of Integer)
        Get
            Return Me._DC1序號
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._DC1序號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._DC1序號 = value
                Me.SendPropertyChanged("DC1序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money NOT NULL; defaults to 0.
    ''' </summary>
    <ColumnAttribute(Storage:="_O3金額", DbType:="Money NOT NULL")> _
    Public Property O3金額() As Decimal
        Get
            Return Me._O3金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._O3金額 = value) = False) Then
                Me.SendPropertyChanging()
                Me._O3金額 = value
                Me.SendPropertyChanged("O3金額")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Money, so unlike O2金額 and O3金額 it can be NULL. Nothing and 0 count as different
    ''' values.
    ''' </summary>
    <ColumnAttribute(Storage:="_小計", DbType:="Money")> _
    Public Property 小計() As System.Nullable(Of Decimal)
        Get
            Return Me._小計
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._小計.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._小計 = value
                Me.SendPropertyChanged("小計")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(30); nullable.
    ''' </summary>
    <ColumnAttribute(Storage:="_A批號", DbType:="NVarChar(30)")> _
    Public Property A批號() As String
        Get
            Return Me._A批號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._A批號, value) = False) Then
                Me.SendPropertyChanging()
                Me._A批號 = value
                Me.SendPropertyChanged("A批號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Foreign key to X42產品資料.序號. Assigning vX42產品 rewrites it.
    ''' </summary>
    <ColumnAttribute(Storage:="_AX42序號", DbType:="Int")> _
    Public Property AX42序號() As System.Nullable(Of Integer)
        Get
            Return Me._AX42序號
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._AX42序號.Equals(value) = False) Then
                ' Direct edits are blocked once vX42產品 is loaded or assigned. Changing the product
                ' through vX42產品 writes _AX42序號 without passing through this setter.
                If Me._vX42產品.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._AX42序號 = value
                Me.SendPropertyChanged("AX42序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL, separate from both 進度 columns.
    ''' </summary>
    <ColumnAttribute(Storage:="_狀態", DbType:="Int NOT NULL")> _
    Public Property 狀態() As Integer
        Get
            Return Me._狀態
        End Get
        Set(ByVal value As Integer)
            If ((Me._狀態 = value) = False) Then
                Me.SendPropertyChanging()
                Me._狀態 = value
                Me.SendPropertyChanged("狀態")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Bit flag.
    ''' </summary>
    <ColumnAttribute(Storage:="_補做", DbType:="Bit")> _
    Public Property 補做() As System.Nullable(Of Boolean)
        Get
            Return Me._補做
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._補做.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._補做 = value
                Me.SendPropertyChanged("補做")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Bit column, independent of the 作廢 member of E1_訂單進度; nothing here keeps them in
    ''' step.
    ''' </summary>
    <ColumnAttribute(Storage:="_作廢", DbType:="Bit")> _
    Public Property 作廢() As System.Nullable(Of Boolean)
        Get
            Return Me._作廢
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._作廢.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._作廢 = value
                Me.SendPropertyChanged("作廢")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(50) text. It is separate from AX42序號, and assigning vX42產品 does not touch it.
    ''' </summary>
    <ColumnAttribute(Storage:="_產品編號", DbType:="NVarChar(50)")> _
    Public Property 產品編號() As String
        Get
            Return Me._產品編號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._產品編號, value) = False) Then
                Me.SendPropertyChanging()
                Me._產品編號 = value
                Me.SendPropertyChanged("產品編號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(16); nullable.
    ''' </summary>
    <ColumnAttribute(Storage:="_產品分類", DbType:="NVarChar(16)")> _
    Public Property 產品分類() As String
        Get
            Return Me._產品分類
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._產品分類, value) = False) Then
                Me.SendPropertyChanging()
                Me._產品分類 = value
                Me.SendPropertyChanged("產品分類")
            End If
        End Set
    End Property

    ''' <summary>
    ''' At most sixteen Unicode characters.
    ''' </summary>
    <ColumnAttribute(Storage:="_產品型式", DbType:="NVarChar(16)")> _
    Public Property 產品型式() As String
        Get
            Return Me._產品型式
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._產品型式, value) = False) Then
                Me.SendPropertyChanging()
                Me._產品型式 = value
                Me.SendPropertyChanged("產品型式")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stored as text, NVarChar(8), not as a number.
    ''' </summary>
    <ColumnAttribute(Storage:="_磅數", DbType:="NVarChar(8)")> _
    Public Property 磅數() As String
        Get
            Return Me._磅數
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._磅數, value) = False) Then
                Me.SendPropertyChanging()
                Me._磅數 = value
                Me.SendPropertyChanged("磅數")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(8); nullable.
    ''' </summary>
    <ColumnAttribute(Storage:="_顏色1", DbType:="NVarChar(8)")> _
    Public Property 顏色1() As String
        Get
            Return Me._顏色1
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._顏色1, value) = False) Then
                Me.SendPropertyChanging()
                Me._顏色1 = value
                Me.SendPropertyChanged("顏色1")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Has the same Decimal(5,1) limits as 業績點數.
    ''' </summary>
    <ColumnAttribute(Storage:="_會員點數", DbType:="Decimal(5,1) NOT NULL")> _
    Public Property 會員點數() As Decimal
        Get
            Return Me._會員點數
        End Get
        Set(ByVal value As Decimal)
            If ((Me._會員點數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._會員點數 = value
                Me.SendPropertyChanged("會員點數")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Date column, so any time part is dropped on save.
    ''' </summary>
    <ColumnAttribute(Storage:="_發票日期", DbType:="Date")> _
    Public Property 發票日期() As System.Nullable(Of Date)
        Get
            Return Me._發票日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._發票日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._發票日期 = value
                Me.SendPropertyChanged("發票日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Bit flag.
    ''' </summary>
    <ColumnAttribute(Storage:="_派工單", DbType:="Bit")> _
    Public Property 派工單() As System.Nullable(Of Boolean)
        Get
            Return Me._派工單
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._派工單.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._派工單 = value
                Me.SendPropertyChanged("派工單")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Bit; empty differs from False.
    ''' </summary>
    <ColumnAttribute(Storage:="_轉出", DbType:="Bit")> _
    Public Property 轉出() As System.Nullable(Of Boolean)
        Get
            Return Me._轉出
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._轉出.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._轉出 = value
                Me.SendPropertyChanged("轉出")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Bit flag.
    ''' </summary>
    <ColumnAttribute(Storage:="_印出", DbType:="Bit")> _
    Public Property 印出() As System.Nullable(Of Boolean)
        Get
            Return Me._印出
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._印出.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._印出 = value
                Me.SendPropertyChanged("印出")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL, so a new entity carries 0 here. 簽核 looks only at 簽核日期.
    ''' </summary>
    <ColumnAttribute(Storage:="_簽核人員", DbType:="Int NOT NULL")> _
    Public Property 簽核人員() As Integer
        Get
            Return Me._簽核人員
        End Get
        Set(ByVal value As Integer)
            If ((Me._簽核人員 = value) = False) Then
                Me.SendPropertyChanging()
                Me._簽核人員 = value
                Me.SendPropertyChanged("簽核人員")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 簽核 is True exactly when this has a value. SmallDateTime keeps minute precision.
    ''' </summary>
    <ColumnAttribute(Storage:="_簽核日期", DbType:="SmallDateTime")> _
    Public Property 簽核日期() As System.Nullable(Of Date)
        Get
            Return Me._簽核日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._簽核日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._簽核日期 = value
                Me.SendPropertyChanged("簽核日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NOT NULL with CanBeNull False, like 訂單號碼 and 客戶代號. A new entity starts with Nothing here,
    ''' and the server rejects that on insert.
    ''' </summary>
    <ColumnAttribute(Storage:="_分類業助", DbType:="NVarChar(16) NOT NULL", CanBeNull:=False)> _
    Public Property 分類業助() As String
        Get
            Return Me._分類業助
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._分類業助, value) = False) Then
                Me.SendPropertyChanging()
                Me._分類業助 = value
                Me.SendPropertyChanged("分類業助")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL counter. This class never updates it from dbS2出貨明細 or any other set.
    ''' </summary>
    <ColumnAttribute(Storage:="_累計請款", DbType:="Int NOT NULL")> _
    Public Property 累計請款() As Integer
        Get
            Return Me._累計請款
        End Get
        Set(ByVal value As Integer)
            If ((Me._累計請款 = value) = False) Then
                Me.SendPropertyChanging()
                Me._累計請款 = value
                Me.SendPropertyChanged("累計請款")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL, maintained outside this class.
    ''' </summary>
    <ColumnAttribute(Storage:="_累計出貨", DbType:="Int NOT NULL")> _
    Public Property 累計出貨() As Integer
        Get
            Return Me._累計出貨
        End Get
        Set(ByVal value As Integer)
            If ((Me._累計出貨 = value) = False) Then
                Me.SendPropertyChanging()
                Me._累計出貨 = value
                Me.SendPropertyChanged("累計出貨")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Addresses whose O2序號 equals this row's key. X12List and 收件人 read this set.
    ''' </summary>
    <AssociationAttribute(Name:="VO訂單明細_VO送貨地址", Storage:="_db送貨地址V", ThisKey:="O2序號", OtherKey:="O2序號")> _
    Public Property db送貨地址V() As EntitySet(Of VO送貨地址)
        Get
            Return Me._db送貨地址V
        End Get
        Set(ByVal value As EntitySet(Of VO送貨地址))
            ' Assign replaces the set's contents with the given items, firing detach for removed
            ' entities and attach for added ones. The existing set object is kept.
            Me._db送貨地址V.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' Fee rows joined on O2序號; their back-reference is kept by the attach and detach callbacks.
    ''' </summary>
    <AssociationAttribute(Name:="VO訂單明細_O3B另計費用", Storage:="_db另計費用", ThisKey:="O2序號", OtherKey:="O2序號")> _
    Public Property db另計費用() As EntitySet(Of O3B另計費用)
        Get
            Return Me._db另計費用
        End Get
        Set(ByVal value As EntitySet(Of O3B另計費用))
            Me._db另計費用.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' A one-to-one link (IsUnique) in which the work-order side holds the key (IsForeignKey
    ''' False). This setter therefore maintains only the paired back-reference and writes no key
    ''' field.
    ''' </summary>
    <AssociationAttribute(Name:="VO訂單明細_VC1大圖工單", Storage:="_v大圖工單V", ThisKey:="O2序號", OtherKey:="O2序號", IsUnique:=True, IsForeignKey:=False)> _
    Public Property v大圖工單V() As VC1大圖工單
        Get
            Return Me._v大圖工單V.Entity
        End Get
        Set(ByVal value As VC1大圖工單)
            Dim previousValue As VC1大圖工單 = Me._v大圖工單V.Entity
            ' The setter also proceeds when nothing has been loaded or assigned. Assigning Nothing
            ' to a fresh reference still marks it assigned, which stops a later deferred load.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._v大圖工單V.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    ' This side's reference is dropped first, then the old partner's
                    ' back-reference is cleared, leaving neither side pointing at the other.
                    Me._v大圖工單V.Entity = Nothing
                    previousValue.v訂單明細V = Nothing
                End If
                Me._v大圖工單V.Entity = value
                If (Object.Equals(value, Nothing) = False) Then
                    ' Sets the new partner's back-reference, so both ends agree without a reload.
                    value.v訂單明細V = Me
                End If
                Me.SendPropertyChanged("v大圖工單V")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Work-order rows. 工單筆數, 工單編號 and 工單訂單日期 read this set.
    ''' </summary>
    <AssociationAttribute(Name:="VO訂單明細_OW訂單製作", Storage:="_db訂單製作", ThisKey:="O2序號", OtherKey:="O2序號")> _
    Public Property db訂單製作() As EntitySet(Of OW訂單製作)
        Get
            Return Me._db訂單製作
        End Get
        Set(ByVal value As EntitySet(Of OW訂單製作))
            Me._db訂單製作.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' S2出貨明細 rows, whose back-reference property is vVO訂單明細 rather than v訂單明細V. 出貨筆數, 出貨單號, 出貨日期,
    ''' 出貨進度 and 出貨進度日期 all read this set.
    ''' </summary>
    <AssociationAttribute(Name:="VO訂單明細_S2出貨明細", Storage:="_db出貨明細", ThisKey:="O2序號", OtherKey:="O2序號")> _
    Public Property dbS2出貨明細() As EntitySet(Of S2出貨明細)
        Get
            Return Me._db出貨明細
        End Get
        Set(ByVal value As EntitySet(Of S2出貨明細))
            Me._db出貨明細.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' VS2出貨明細 rows joined on the same key. None of the summary properties below read this set.
    ''' </summary>
    <AssociationAttribute(Name:="VO訂單明細_VS2出貨明細", Storage:="_db出貨明細V", ThisKey:="O2序號", OtherKey:="O2序號")> _
    Public Property db出貨明細V() As EntitySet(Of VS2出貨明細)
        Get
            Return Me._db出貨明細V
        End Get
        Set(ByVal value As EntitySet(Of VS2出貨明細))
            Me._db出貨明細V.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' Composite key: 客戶代號 to 客戶代號, 訂單日期 to 出貨日期, and 結帳方式 to 結帳方式. Because this side holds the
    ''' key, those three setters refuse changes once the reference is set.
    ''' </summary>
    <AssociationAttribute(Name:="VSS出貨單結帳_VO訂單明細", Storage:="_v預繳餘額", ThisKey:="客戶代號,訂單日期,結帳方式", OtherKey:="客戶代號,出貨日期,結帳方式", IsForeignKey:=True)> _
    Public Property v出貨單結帳() As VSS出貨單結帳
        Get
            Return Me._v預繳餘額.Entity
        End Get
        Set(ByVal value As VSS出貨單結帳)
            ' Unlike the other reference setters, this one only swaps the entity. It copies no key
            ' values, touches no collection on VSS出貨單結帳 and skips the HasLoadedOrAssignedValue
            ' condition, so assigning Nothing to an unloaded reference changes nothing.
            If (Object.Equals(Me._v預繳餘額.Entity, value) = False) Then
                Me.SendPropertyChanging()
                Me._v預繳餘額.Entity = value
                Me.SendPropertyChanged("v出貨單結帳")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Product reference keyed by AX42序號. The setter keeps the key field, this entity's membership
    ''' in the product's db訂單明細V and the notifications consistent.
    ''' </summary>
    <AssociationAttribute(Name:="X42產品資料_VO訂單明細", Storage:="_vX42產品", ThisKey:="AX42序號", OtherKey:="序號", IsForeignKey:=True)> _
    Public Property vX42產品() As X42產品資料
        Get
            Return Me._vX42產品.Entity
        End Get
        Set(ByVal value As X42產品資料)
            Dim previousValue As X42產品資料 = Me._vX42產品.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._vX42產品.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    ' The reference is cleared before this entity is removed from the old
                    ' product's collection, so it no longer points at the product it is leaving.
                    Me._vX42產品.Entity = Nothing
                    previousValue.db訂單明細V.Remove(Me)
                End If
                Me._vX42產品.Entity = value
                If ((value Is Nothing) = False) Then
                    ' After joining the new product's collection, the key is copied into the field
                    ' directly. This bypasses the AX42序號 setter, which would throw now that the
                    ' reference is assigned, and no AX42序號 PropertyChanged is raised.
                    value.db訂單明細V.Add(Me)
                    Me._AX42序號 = value.序號
                Else
                    ' With no product, the key becomes an empty Nullable, which is stored as NULL.
                    Me._AX42序號 = New System.Nullable(Of Integer)()
                End If
                Me.SendPropertyChanged("vX42產品")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Customer reference keyed by 客戶代號. Assigning it rewrites the 客戶代號 field and moves this entity
    ''' between the customers' db訂單明細V collections.
    ''' </summary>
    <AssociationAttribute(Name:="X11客戶資料_VO訂單明細", Storage:="_v客戶資料", ThisKey:="客戶代號", OtherKey:="客戶代號", IsForeignKey:=True)> _
    Public Property v客戶資料() As X11客戶資料
        Get
            Return Me._v客戶資料.Entity
        End Get
        Set(ByVal value As X11客戶資料)
            Dim previousValue As X11客戶資料 = Me._v客戶資料.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._v客戶資料.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    Me._v客戶資料.Entity = Nothing
                    previousValue.db訂單明細V.Remove(Me)
                End If
                Me._v客戶資料.Entity = value
                If ((value Is Nothing) = False) Then
                    value.db訂單明細V.Add(Me)
                    ' The field is written directly, so only v客戶資料 is announced, not 客戶代號.
                    Me._客戶代號 = value.客戶代號
                Else
                    Me._客戶代號 = Nothing
                End If
                Me.SendPropertyChanged("v客戶資料")
            End If
        End Set
    End Property

    ''' <summary>
    ''' LINQ to SQL change tracking and data-binding controls subscribe to these events.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Overridable, so a derived class can intercept notifications. Every column setter, reference
    ''' setter and attach or detach callback goes through this method.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden delegate field VB generates for the event; it stays
        ' Nothing until something subscribes.
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            ' A fresh argument object carries the property name each time, unlike the shared
            ' changing arguments.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Runs when an address is added to db送貨地址V: it announces the change on this entity, then
    ''' points the address back here.
    ''' </summary>
    Private Sub attach_db送貨地址V(ByVal entity As VO送貨地址)
        Me.SendPropertyChanging()
        entity.v訂單明細V = Me
    End Sub

    ''' <summary>
    ''' Removal counterpart: clears the address's back-reference after announcing the change.
    ''' </summary>
    Private Sub detach_db送貨地址V(ByVal entity As VO送貨地址)
        Me.SendPropertyChanging()
        entity.v訂單明細V = Nothing
    End Sub

    ''' <summary>
    ''' Same pattern for fee rows added to db另計費用.
    ''' </summary>
    Private Sub attach_db另計費用(ByVal entity As O3B另計費用)
        Me.SendPropertyChanging()
        entity.v訂單明細V = Me
    End Sub

    Private Sub detach_db另計費用(ByVal entity As O3B另計費用)
        Me.SendPropertyChanging()
        entity.v訂單明細V = Nothing
    End Sub

    ''' <summary>
    ''' Work-order rows receive this entity as v訂單明細V when they are added.
    ''' </summary>
    Private Sub attach_db訂單製作(ByVal entity As OW訂單製作)
        Me.SendPropertyChanging()
        entity.v訂單明細V = Me
    End Sub

    Private Sub detach_db訂單製作(ByVal entity As OW訂單製作)
        Me.SendPropertyChanging()
        entity.v訂單明細V = Nothing
    End Sub

    ''' <summary>
    ''' S2出貨明細 names its back-reference vVO訂單明細, while the other child types use v訂單明細V.
    ''' </summary>
    Private Sub attach_db出貨明細(ByVal entity As S2出貨明細)
        Me.SendPropertyChanging()
        entity.vVO訂單明細 = Me
    End Sub

    Private Sub detach_db出貨明細(ByVal entity As S2出貨明細)
        Me.SendPropertyChanging()
        entity.vVO訂單明細 = Nothing
    End Sub

    ''' <summary>
    ''' Keeps VS2出貨明細 back-references aligned with db出貨明細V.
    ''' </summary>
    Private Sub attach_db出貨明細V(ByVal entity As VS2出貨明細)
        Me.SendPropertyChanging()
        entity.v訂單明細V = Me
    End Sub

    Private Sub detach_db出貨明細V(ByVal entity As VS2出貨明細)
        Me.SendPropertyChanging()
        entity.v訂單明細V = Nothing
    End Sub

#Region " 檢視屬性 - Show Property "

    ''' <summary> 用於 Listview 及 DataGridView 顯示勾選及列印勾選 </summary>
    <Bindable(True)> _
    Public Property 選() As Boolean
        Get
            ' A plain field with no change notification and no column mapping, so the flag resets
            ' whenever the entity is reloaded.
            Return m_sel
        End Get
        Set(ByVal value As Boolean)
            m_sel = value
        End Set
    End Property

    <Bindable(True)> _
    Public ReadOnly Property 稅別E() As Vic.E0_營業稅別
        Get
            ' Bindable(True) marks these read-only views for data binding. Each converts the
            ' stored byte through Vic.Func.EnumParse on every read and raises no notification of
            ' its own when the underlying column changes.
            Return Vic.Func.EnumParse(Of Vic.E0_營業稅別)(稅別)
        End Get
    End Property


    <Bindable(True)> _
    Public ReadOnly Property 結帳方式E() As A1.E0_結帳方式
        Get
            ' Reads the 結帳方式 column, which is guarded by the settlement reference.
            Return Vic.Func.EnumParse(Of A1.E0_結帳方式)(結帳方式)
        End Get
    End Property

    <Bindable(True)> _
    Public ReadOnly Property 發票方式E() As A1.E0_發票方式
        Get
            ' Enum view of the invoice-method byte; it is recomputed on each read.
            Return Vic.Func.EnumParse(Of A1.E0_發票方式)(發票方式)
        End Get
    End Property

    <Bindable(True)> _
    Public Property 訂單類別E() As E1_訂單類別
        Get
            ' The setter stores the enum in the Byte property, so it runs through the 訂單類別 setter
            ' and its notifications. Only 訂單類別 is announced, never 訂單類別E.
            Return Vic.Func.EnumParse(Of E1_訂單類別)(訂單類別)
        End Get
        Set(ByVal value As E1_訂單類別)
            訂單類別 = value
        End Set
    End Property

    <Bindable(True)> _
    Public Property O1進度E() As E1_訂單進度
        Get
            ' Writing goes through O1進度; for example, E1_訂單進度.結案 stores 4.
            Return Vic.Func.EnumParse(Of E1_訂單進度)(O1進度)
        End Get
        Set(ByVal value As E1_訂單進度)
            O1進度 = value
        End Set
    End Property

    <Bindable(True)> _
    Public Property O2進度E() As E1_訂單進度
        Get
            ' The getter reads the field _O2進度 directly, while the setter goes through O2進度 and
            ' its notifications. For example, assigning 大貨 stores 3.
            Return Vic.Func.EnumParse(Of E1_訂單進度)(Me._O2進度)
        End Get
        Set(ByVal value As E1_訂單進度)
            O2進度 = value
        End Set
    End Property

#End Region

#Region " 輔助屬性 - Add Property "

    Public ReadOnly Property X12List() As String
        Get
            ' Builds a comma-separated list of X12序號 values in set order. Addresses numbered 5 and
            ' 9 give "5,9", and an empty set gives an empty string.
            Dim lst As String = String.Empty
            For Each rec In Me.db送貨地址V
                ' An empty accumulator marks the first item, so no leading comma is written.
                If lst = String.Empty Then
                    lst = rec.X12序號.ToString
                Else
                    lst = lst & "," & rec.X12序號.ToString
                End If
            Next

            Return lst
        End Get
    End Property

    <Bindable(True)> <RefreshProperties(RefreshProperties.All)> _
    Public ReadOnly Property 收件人() As String
        Get
            ' RefreshProperties.All asks property grids and designers to requery all properties
            ' when this one changes. Without a 送貨地點 value, the result is an empty string.
            If _送貨地點.HasValue Then
                ' Chooses the recipient label from the delivery-location code.
                Select Case CType(_送貨地點.Value, A1.E1_送貨地點)
                    Case A1.E1_送貨地點.自取
                        Return "(自取)"
                    Case A1.E1_送貨地點.客戶
                        Return Me._客戶簡稱
                    Case Else
                        ' Any other code falls back to the address set. Three addresses whose
                        ' first 簡稱 is X give "(3)X"; one address gives its 簡稱 alone; none gives an
                        ' empty string.
                        If Me._db送貨地址V.Count > 1 Then
                            Return "(" & Me._db送貨地址V.Count.ToString & ")" & Me._db送貨地址V.First.簡稱
                        ElseIf Me._db送貨地址V.Count = 1 Then
                            Return Me._db送貨地址V.First.簡稱
                        Else
                            Return ""
                        End If
                End Select
            Else
                Return ""
            End If
        End Get
    End Property

    <Bindable(True)> <RefreshProperties(RefreshProperties.All)> _
    Public ReadOnly Property 出貨筆數() As Integer
        Get
            ' Reading Count makes LINQ to SQL load the deferred set if it has not been loaded yet,
            ' so this can query the database.
            Return _db出貨明細.Count
        End Get
    End Property

    <Bindable(True)> <RefreshProperties(RefreshProperties.All)> _
    Public ReadOnly Property 出貨單號() As String
        Get
            If 出貨筆數 > 0 Then
                ' First is the first row held by the set. No ordering is applied, so with several
                ' shipments the choice follows load order.
                Return _db出貨明細.First.出貨單號.ToString
            Else
                Return ""
            End If
        End Get
    End Property

    <Bindable(True)> <RefreshProperties(RefreshProperties.All)> _
    Public ReadOnly Property 工單筆數() As Integer
        Get
            ' Counts work-order rows, loading the set on first use.
            Return _db訂單製作.Count
        End Get
    End Property

    <Bindable(True)> <RefreshProperties(RefreshProperties.All)> _
    Public ReadOnly Property 出貨日期() As Date?
        Get
            If 出貨筆數 > 0 Then
                ' Goes through the shipment line's v出貨單 header, which must resolve. With no
                ' shipment lines the getter ends without a Return, and VB then returns Nothing for
                ' the Date?.
                Return _db出貨明細.First.v出貨單.出貨日期
            End If
        End Get
    End Property

    <Bindable(True)> <RefreshProperties(RefreshProperties.All)> _
    Public ReadOnly Property 出貨進度() As A1.E1_出貨進度
        Get
            If 出貨筆數 > 0 Then
                ' Takes the progress from the first shipment's header. With no lines, the zero
                ' value of A1.E1_出貨進度 is returned.
                Return _db出貨明細.First.v出貨單.出貨進度E
            Else
                Return CType(0, A1.E1_出貨進度)
            End If
        End Get
    End Property

    <Bindable(True)> <RefreshProperties(RefreshProperties.All)> _
   Public ReadOnly Property 出貨進度日期() As String
        Get
            If 出貨筆數 > 0 Then
                ' Codes below 大貨 (新建, 確認 and 列印, i.e. 0 to 2) show the triangle marker even when a
                ' shipment exists. 大貨 or any later code, including 作廢 at 6, shows the first
                ' shipment date as year/month/day.
                If Vic.Func.EnumParse(Of E1_訂單進度)(Me._O2進度) < E1_訂單進度.大貨 Then
                    Return "△"
                Else
                    Return _db出貨明細.First.v出貨單.出貨日期.ToString("yyyy/MM/dd")
                End If
            Else
                ' With no shipment lines the result is an empty string, whatever the progress.
                Return String.Empty
            End If
        End Get
    End Property

    <Bindable(True)> <RefreshProperties(RefreshProperties.All)> _
    Public ReadOnly Property 工單編號() As String
        Get
            If 工單筆數 > 0 Then
                ' The first work order's number, in set order.
                Return _db訂單製作.First.工單編號
            Else
                Return String.Empty
            End If
        End Get
    End Property

    <Bindable(True)> <RefreshProperties(RefreshProperties.All)> _
    Public ReadOnly Property 工單訂單日期() As String
        Get
            If 工單筆數 > 0 Then
                ' Returns the work-order number when any exist, otherwise the order date as
                ' two-digit year and month, a slash, then the day. One column therefore mixes two
                ' formats.
                Return _db訂單製作.First.工單編號
            Else
                Return Me._訂單日期.ToString("yyMM/dd")
            End If
        End Get
    End Property


    <Bindable(True)> _
    Public ReadOnly Property 幣別E() As A1.E0_幣別
        Get
            ' Reads 帳款幣別 through v客戶資料, so the customer reference must resolve to an entity; if it
            ' is Nothing, this throws NullReferenceException.
            Return Vic.Func.EnumParse(Of A1.E0_幣別)(v客戶資料.帳款幣別)
        End Get
    End Property

    <Bindable(True)> _
    Public ReadOnly Property 幣別() As String
        Get
            ' Enum ToString gives the member name, or the number itself when the code matches no
            ' member.
            Return 幣別E.ToString
        End Get
    End Property

    ReadOnly Property 簽核() As Boolean
        Get
            ' Approval is inferred from the date alone; 簽核人員 is not consulted.
            Return _簽核日期.HasValue
        End Get
    End Property

#End Region

End Class
End Namespace
