' Maps one row of table dbo.B0B估價編號, keyed by 估價編號, to a LINQ to SQL entity that reports its own
' edits. Each mapped setter compares the old and new value first, and only on a real change raises
' PropertyChanging, stores the field, then raises PropertyChanged with the property name; the
' DataContext relies on this to track which rows are dirty. Two child EntitySets and one EntityRef
' are joined to other tables on 估價編號, and their callbacks keep each child's vB0B估價編號
' back-reference in step with this object. The unmapped members at the end are not stored: 選 is an
' in-memory flag, and the read-only properties look up display text through TOP_DC常駐 and
' Show_異動紀錄_建檔姓名. Two of them open a new DataContext on every read.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace DC25
<Table(Name:="dbo.B0B估價編號")> _
Public Class B0B估價編號
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance with an empty property name is passed to every PropertyChanging event,
    ''' so the setters allocate nothing before a change. Listeners therefore cannot tell from this
    ''' event which property is about to change; they have to wait for PropertyChanged, which
    ''' carries the name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Backing fields are named in each Column attribute's Storage. When LINQ to SQL loads a row it
    ''' writes these fields directly, so loading raises no change events and the object starts out
    ''' clean.
    ''' </summary>
    Private _估價編號 As String

    Private _估價日期 As Date

    Private _客戶代號 As String

    Private _客戶簡稱 As String

    Private _營業稅別 As Byte

    Private _營業稅率 As Decimal

    Private _接洽人員 As String

    Private _業務姓名 As String

    Private _分機號碼 As String

    Private _組別 As Char

    Private _產品編號 As String

    Private _品名名稱 As String

    Private _規格描述 As String

    Private _估價數量 As Integer

    Private _單位 As String

    Private _估價單價 As Decimal

    Private _估價金額 As Decimal

    Private _成品規格 As String

    Private _成品尺寸 As String

    Private _有效期限 As String

    Private _估價備註 As String

    Private _工單備註 As String

    Private _加工備註 As String

    Private _交易備註 As String

    Private _列印製程 As Boolean

    Private _列印摘要 As Boolean

    Private _列印數量 As Boolean

    Private _列印單價 As Boolean

    Private _列印金額 As Boolean

    Private _列印均價 As Boolean

    Private _列印合計 As Boolean

    Private _牌價等級 As String

    Private _狀態 As Integer

    Private _未稅總額 As Decimal

    Private _未稅成本 As Decimal

    Private _未稅毛利 As Decimal

    Private _未稅利率 As Decimal

    Private _已作廢 As Boolean

    Private _售價估 As Boolean

    Private _長mm As Decimal

    Private _寬mm As Decimal

    Private _高mm As Decimal

    Private _簽核人員 As Integer

    ''' <summary>
    ''' Nullable because the column allows NULL; Nothing here is what makes the read-only 簽核
    ''' property return False.
    ''' </summary>
    Private _簽核日期 As System.Nullable(Of Date)

    Private _送貨方式 As Integer

    Private _X12序號 As Integer

    Private _已訂 As Boolean

    Private _出貨備註 As String

    Private _已印 As Boolean

    Private _產品型式 As String

    ''' <summary>
    ''' Rows of B9B估價明細 whose 估價編號 matches this key. The constructor creates the set with the attach
    ''' and detach callbacks, so adding or removing an item also updates that item's back-reference.
    ''' </summary>
    Private _dbB9B估價明細 As EntitySet(Of B9B估價明細)

    ''' <summary>
    ''' Same pattern as _dbB9B估價明細, for B0B1估價另計 rows joined on 估價編號.
    ''' </summary>
    Private _dbB0B1估價另計 As EntitySet(Of B0B1估價另計)

    ''' <summary>
    ''' A single related B0B2估價合版 rather than a collection, read and written through its Entity
    ''' member by the dbB0B2估價合版 property.
    ''' </summary>
    Private _B0B2估價合版 As EntityRef(Of B0B2估價合版)

    ''' <summary>
    ''' The association containers must exist before any property touches them: the getters return
    ''' these fields as they are, and the setters call Assign or Entity on them. Without this
    ''' constructor, the first access would throw a NullReferenceException.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' The callbacks passed here run whenever an item is added to or removed from the set,
        ' including items passed through Assign in the property setter.
        Me._dbB9B估價明細 = New EntitySet(Of B9B估價明細)(AddressOf Me.attach_dbB9B估價明細, AddressOf Me.detach_dbB9B估價明細)
        Me._dbB0B1估價另計 = New EntitySet(Of B0B1估價另計)(AddressOf Me.attach_dbB0B1估價另計, AddressOf Me.detach_dbB0B1估價另計)
        Me._B0B2估價合版 = New EntityRef(Of B0B2估價合版)()
    End Sub

    ''' <summary>
    ''' Primary key, and the ThisKey of all three associations below, so related rows are matched on
    ''' this value. VarChar(12) NOT NULL with CanBeNull false means Nothing cannot be stored.
    ''' </summary>
    <Column(Storage:="_估價編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)> _
    Public Property 估價編號() As String
        Get
            Return Me._估價編號
        End Get
        Set
            ' The shared String.Equals accepts Nothing on either side, so setting Nothing over
            ' Nothing raises no events, and Nothing versus "" counts as a change. The comparison
            ' is ordinal and case-sensitive, so changing only the letter case does count as a
            ' change.
            If (String.Equals(Me._估價編號, value) = false) Then
                Me.SendPropertyChanging()
                Me._估價編號 = value
                Me.SendPropertyChanged("估價編號")
            End If
        End Set
    End Property

    <Column(Storage:="_估價日期", DbType:="SmallDateTime NOT NULL")> _
    Public Property 估價日期() As Date
        Get
            Return Me._估價日期
        End Get
        Set
            ' Value-type setters compare with =. Assigning the current value again, for example
            ' 估價日期 set to the date it already holds, raises no events, so the DataContext never
            ' sees the row as modified.
            If ((Me._估價日期 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._估價日期 = value
                Me.SendPropertyChanged("估價日期")
            End If
        End Set
    End Property

    <Column(Storage:="_客戶代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set
            If (String.Equals(Me._客戶代號, value) = false) Then
                Me.SendPropertyChanging()
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12)")> _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set
            If (String.Equals(Me._客戶簡稱, value) = false) Then
                Me.SendPropertyChanging()
                Me._客戶簡稱 = value
                Me.SendPropertyChanged("客戶簡稱")
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt maps to Byte, so only 0 to 255 fit; a larger Integer fails at conversion before
    ''' reaching this setter.
    ''' </summary>
    <Column(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")> _
    Public Property 營業稅別() As Byte
        Get
            Return Me._營業稅別
        End Get
        Set
            If ((Me._營業稅別 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._營業稅別 = value
                Me.SendPropertyChanged("營業稅別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(5,2) holds at most three digits before the point and two after, so 5.00 fits and
    ''' 1000 does not. The same limit applies to 未稅利率.
    ''' </summary>
    <Column(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")> _
    Public Property 營業稅率() As Decimal
        Get
            Return Me._營業稅率
        End Get
        Set
            If ((Me._營業稅率 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._營業稅率 = value
                Me.SendPropertyChanged("營業稅率")
            End If
        End Set
    End Property

    <Column(Storage:="_接洽人員", DbType:="NVarChar(40)")> _
    Public Property 接洽人員() As String
        Get
            Return Me._接洽人員
        End Get
        Set
            If (String.Equals(Me._接洽人員, value) = false) Then
                Me.SendPropertyChanging()
                Me._接洽人員 = value
                Me.SendPropertyChanged("接洽人員")
            End If
        End Set
    End Property

    <Column(Storage:="_業務姓名", DbType:="NVarChar(8)")> _
    Public Property 業務姓名() As String
        Get
            Return Me._業務姓名
        End Get
        Set
            If (String.Equals(Me._業務姓名, value) = false) Then
                Me.SendPropertyChanging()
                Me._業務姓名 = value
                Me.SendPropertyChanged("業務姓名")
            End If
        End Set
    End Property

    <Column(Storage:="_分機號碼", DbType:="NChar(4)")> _
    Public Property 分機號碼() As String
        Get
            Return Me._分機號碼
        End Get
        Set
            If (String.Equals(Me._分機號碼, value) = false) Then
                Me.SendPropertyChanging()
                Me._分機號碼 = value
                Me.SendPropertyChanged("分機號碼")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A Char compared with =, so 'A' and 'a' are different values; the column is NChar(1) NOT
    ''' NULL, a single character.
    ''' </summary>
    <Column(Storage:="_組別", DbType:="NChar(1) NOT NULL")> _
    Public Property 組別() As Char
        Get
            Return Me._組別
        End Get
        Set
            If ((Me._組別 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._組別 = value
                Me.SendPropertyChanged("組別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NOT NULL with CanBeNull false; 估價編號, 客戶代號 and 牌價等級 are the other strings with this rule.
    ''' </summary>
    <Column(Storage:="_產品編號", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false)> _
    Public Property 產品編號() As String
        Get
            Return Me._產品編號
        End Get
        Set
            If (String.Equals(Me._產品編號, value) = false) Then
                Me.SendPropertyChanging()
                Me._產品編號 = value
                Me.SendPropertyChanged("產品編號")
            End If
        End Set
    End Property

    <Column(Storage:="_品名名稱", DbType:="NVarChar(100)")> _
    Public Property 品名名稱() As String
        Get
            Return Me._品名名稱
        End Get
        Set
            If (String.Equals(Me._品名名稱, value) = false) Then
                Me.SendPropertyChanging()
                Me._品名名稱 = value
                Me.SendPropertyChanged("品名名稱")
            End If
        End Set
    End Property

    <Column(Storage:="_規格描述", DbType:="NVarChar(200)")> _
    Public Property 規格描述() As String
        Get
            Return Me._規格描述
        End Get
        Set
            If (String.Equals(Me._規格描述, value) = false) Then
                Me.SendPropertyChanging()
                Me._規格描述 = value
                Me.SendPropertyChanged("規格描述")
            End If
        End Set
    End Property

    <Column(Storage:="_估價數量", DbType:="Int NOT NULL")> _
    Public Property 估價數量() As Integer
        Get
            Return Me._估價數量
        End Get
        Set
            If ((Me._估價數量 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._估價數量 = value
                Me.SendPropertyChanged("估價數量")
            End If
        End Set
    End Property

    <Column(Storage:="_單位", DbType:="NVarChar(4)")> _
    Public Property 單位() As String
        Get
            Return Me._單位
        End Get
        Set
            If (String.Equals(Me._單位, value) = false) Then
                Me.SendPropertyChanging()
                Me._單位 = value
                Me.SendPropertyChanged("單位")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money columns (估價單價, 估價金額 and the 未稅 amounts) map to Decimal; the setters store whatever
    ''' they are given and do no arithmetic between them.
    ''' </summary>
    <Column(Storage:="_估價單價", DbType:="Money NOT NULL")> _
    Public Property 估價單價() As Decimal
        Get
            Return Me._估價單價
        End Get
        Set
            If ((Me._估價單價 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._估價單價 = value
                Me.SendPropertyChanged("估價單價")
            End If
        End Set
    End Property

    <Column(Storage:="_估價金額", DbType:="Money NOT NULL")> _
    Public Property 估價金額() As Decimal
        Get
            Return Me._估價金額
        End Get
        Set
            If ((Me._估價金額 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._估價金額 = value
                Me.SendPropertyChanged("估價金額")
            End If
        End Set
    End Property

    <Column(Storage:="_成品規格", DbType:="NVarChar(14)")> _
    Public Property 成品規格() As String
        Get
            Return Me._成品規格
        End Get
        Set
            If (String.Equals(Me._成品規格, value) = false) Then
                Me.SendPropertyChanging()
                Me._成品規格 = value
                Me.SendPropertyChanged("成品規格")
            End If
        End Set
    End Property

    <Column(Storage:="_成品尺寸", DbType:="NVarChar(18)")> _
    Public Property 成品尺寸() As String
        Get
            Return Me._成品尺寸
        End Get
        Set
            If (String.Equals(Me._成品尺寸, value) = false) Then
                Me.SendPropertyChanging()
                Me._成品尺寸 = value
                Me.SendPropertyChanged("成品尺寸")
            End If
        End Set
    End Property

    <Column(Storage:="_有效期限", DbType:="NVarChar(12)")> _
    Public Property 有效期限() As String
        Get
            Return Me._有效期限
        End Get
        Set
            If (String.Equals(Me._有效期限, value) = false) Then
                Me.SendPropertyChanging()
                Me._有效期限 = value
                Me.SendPropertyChanged("有效期限")
            End If
        End Set
    End Property

    <Column(Storage:="_估價備註", DbType:="NVarChar(MAX)")> _
    Public Property 估價備註() As String
        Get
            Return Me._估價備註
        End Get
        Set
            If (String.Equals(Me._估價備註, value) = false) Then
                Me.SendPropertyChanging()
                Me._估價備註 = value
                Me.SendPropertyChanged("估價備註")
            End If
        End Set
    End Property

    <Column(Storage:="_工單備註", DbType:="NVarChar(MAX)")> _
    Public Property 工單備註() As String
        Get
            Return Me._工單備註
        End Get
        Set
            If (String.Equals(Me._工單備註, value) = false) Then
                Me.SendPropertyChanging()
                Me._工單備註 = value
                Me.SendPropertyChanged("工單備註")
            End If
        End Set
    End Property

    <Column(Storage:="_加工備註", DbType:="NVarChar(MAX)")> _
    Public Property 加工備註() As String
        Get
            Return Me._加工備註
        End Get
        Set
            If (String.Equals(Me._加工備註, value) = false) Then
                Me.SendPropertyChanging()
                Me._加工備註 = value
                Me.SendPropertyChanged("加工備註")
            End If
        End Set
    End Property

    <Column(Storage:="_交易備註", DbType:="NVarChar(MAX)")> _
    Public Property 交易備註() As String
        Get
            Return Me._交易備註
        End Get
        Set
            If (String.Equals(Me._交易備註, value) = false) Then
                Me.SendPropertyChanging()
                Me._交易備註 = value
                Me.SendPropertyChanged("交易備註")
            End If
        End Set
    End Property

    <Column(Storage:="_列印製程", DbType:="Bit NOT NULL")> _
    Public Property 列印製程() As Boolean
        Get
            Return Me._列印製程
        End Get
        Set
            If ((Me._列印製程 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._列印製程 = value
                Me.SendPropertyChanged("列印製程")
            End If
        End Set
    End Property

    <Column(Storage:="_列印摘要", DbType:="Bit NOT NULL")> _
    Public Property 列印摘要() As Boolean
        Get
            Return Me._列印摘要
        End Get
        Set
            If ((Me._列印摘要 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._列印摘要 = value
                Me.SendPropertyChanged("列印摘要")
            End If
        End Set
    End Property

    <Column(Storage:="_列印數量", DbType:="Bit NOT NULL")> _
    Public Property 列印數量() As Boolean
        Get
            Return Me._列印數量
        End Get
        Set
            If ((Me._列印數量 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._列印數量 = value
                Me.SendPropertyChanged("列印數量")
            End If
        End Set
    End Property

    <Column(Storage:="_列印單價", DbType:="Bit NOT NULL")> _
    Public Property 列印單價() As Boolean
        Get
            Return Me._列印單價
        End Get
        Set
            If ((Me._列印單價 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._列印單價 = value
                Me.SendPropertyChanged("列印單價")
            End If
        End Set
    End Property

    <Column(Storage:="_列印金額", DbType:="Bit NOT NULL")> _
    Public Property 列印金額() As Boolean
        Get
            Return Me._列印金額
        End Get
        Set
            If ((Me._列印金額 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._列印金額 = value
                Me.SendPropertyChanged("列印金額")
            End If
        End Set
    End Property

    <Column(Storage:="_列印均價", DbType:="Bit NOT NULL")> _
    Public Property 列印均價() As Boolean
        Get
            Return Me._列印均價
        End Get
        Set
            If ((Me._列印均價 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._列印均價 = value
                Me.SendPropertyChanged("列印均價")
            End If
        End Set
    End Property

    <Column(Storage:="_列印合計", DbType:="Bit NOT NULL")> _
    Public Property 列印合計() As Boolean
        Get
            Return Me._列印合計
        End Get
        Set
            If ((Me._列印合計 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._列印合計 = value
                Me.SendPropertyChanged("列印合計")
            End If
        End Set
    End Property

    <Column(Storage:="_牌價等級", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)> _
    Public Property 牌價等級() As String
        Get
            Return Me._牌價等級
        End Get
        Set
            If (String.Equals(Me._牌價等級, value) = false) Then
                Me.SendPropertyChanging()
                Me._牌價等級 = value
                Me.SendPropertyChanged("牌價等級")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stored as a plain Int; the setter places no range on it.
    ''' </summary>
    <Column(Storage:="_狀態", DbType:="Int NOT NULL")> _
    Public Property 狀態() As Integer
        Get
            Return Me._狀態
        End Get
        Set
            If ((Me._狀態 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._狀態 = value
                Me.SendPropertyChanged("狀態")
            End If
        End Set
    End Property

    <Column(Storage:="_未稅總額", DbType:="Money NOT NULL")> _
    Public Property 未稅總額() As Decimal
        Get
            Return Me._未稅總額
        End Get
        Set
            If ((Me._未稅總額 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._未稅總額 = value
                Me.SendPropertyChanged("未稅總額")
            End If
        End Set
    End Property

    <Column(Storage:="_未稅成本", DbType:="Money NOT NULL")> _
    Public Property 未稅成本() As Decimal
        Get
            Return Me._未稅成本
        End Get
        Set
            If ((Me._未稅成本 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._未稅成本 = value
                Me.SendPropertyChanged("未稅成本")
            End If
        End Set
    End Property

    <Column(Storage:="_未稅毛利", DbType:="Money NOT NULL")> _
    Public Property 未稅毛利() As Decimal
        Get
            Return Me._未稅毛利
        End Get
        Set
            If ((Me._未稅毛利 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._未稅毛利 = value
                Me.SendPropertyChanged("未稅毛利")
            End If
        End Set
    End Property

    <Column(Storage:="_未稅利率", DbType:="Decimal(5,2) NOT NULL")> _
    Public Property 未稅利率() As Decimal
        Get
            Return Me._未稅利率
        End Get
        Set
            If ((Me._未稅利率 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._未稅利率 = value
                Me.SendPropertyChanged("未稅利率")
            End If
        End Set
    End Property

    <Column(Storage:="_已作廢", DbType:="Bit NOT NULL")> _
    Public Property 已作廢() As Boolean
        Get
            Return Me._已作廢
        End Get
        Set
            If ((Me._已作廢 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._已作廢 = value
                Me.SendPropertyChanged("已作廢")
            End If
        End Set
    End Property

    <Column(Storage:="_售價估", DbType:="Bit NOT NULL")> _
    Public Property 售價估() As Boolean
        Get
            Return Me._售價估
        End Get
        Set
            If ((Me._售價估 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._售價估 = value
                Me.SendPropertyChanged("售價估")
            End If
        End Set
    End Property

    <Column(Storage:="_長mm", DbType:="Decimal(9,2) NOT NULL")> _
    Public Property 長mm() As Decimal
        Get
            Return Me._長mm
        End Get
        Set
            If ((Me._長mm = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._長mm = value
                Me.SendPropertyChanged("長mm")
            End If
        End Set
    End Property

    <Column(Storage:="_寬mm", DbType:="Decimal(9,2) NOT NULL")> _
    Public Property 寬mm() As Decimal
        Get
            Return Me._寬mm
        End Get
        Set
            If ((Me._寬mm = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._寬mm = value
                Me.SendPropertyChanged("寬mm")
            End If
        End Set
    End Property

    <Column(Storage:="_高mm", DbType:="Decimal(9,2) NOT NULL")> _
    Public Property 高mm() As Decimal
        Get
            Return Me._高mm
        End Get
        Set
            If ((Me._高mm = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._高mm = value
                Me.SendPropertyChanged("高mm")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Holds an employee sequence number used by 簽核姓名 and 分機簽核. 分機簽核 treats 0 or below as no
    ''' sign-off person.
    ''' </summary>
    <Column(Storage:="_簽核人員", DbType:="Int NOT NULL")> _
    Public Property 簽核人員() As Integer
        Get
            Return Me._簽核人員
        End Get
        Set
            If ((Me._簽核人員 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._簽核人員 = value
                Me.SendPropertyChanged("簽核人員")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The only nullable mapped column besides the reference-type strings; SmallDateTime allows
    ''' NULL here.
    ''' </summary>
    <Column(Storage:="_簽核日期", DbType:="SmallDateTime")> _
    Public Property 簽核日期() As System.Nullable(Of Date)
        Get
            Return Me._簽核日期
        End Get
        Set
            ' Nullable(Of Date).Equals treats two Nothing values as equal and Nothing versus a
            ' date as unequal, so clearing an unset date raises no events.
            If (_簽核日期.Equals(value) = false) Then
                Me.SendPropertyChanging()
                Me._簽核日期 = value
                Me.SendPropertyChanged("簽核日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Matched against SS送貨方式.序號 by 送貨名稱.
    ''' </summary>
    <Column(Storage:="_送貨方式", DbType:="Int NOT NULL")> _
    Public Property 送貨方式() As Integer
        Get
            Return Me._送貨方式
        End Get
        Set
            If ((Me._送貨方式 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._送貨方式 = value
                Me.SendPropertyChanged("送貨方式")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Sequence number passed to TOP_DC常駐.Take_送貨_簡稱 by 收貨簡稱.
    ''' </summary>
    <Column(Storage:="_X12序號", DbType:="Int NOT NULL")> _
    Public Property X12序號() As Integer
        Get
            Return Me._X12序號
        End Get
        Set
            If ((Me._X12序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._X12序號 = value
                Me.SendPropertyChanged("X12序號")
            End If
        End Set
    End Property

    <Column(Storage:="_已訂", DbType:="Bit NOT NULL")> _
    Public Property 已訂() As Boolean
        Get
            Return Me._已訂
        End Get
        Set
            If ((Me._已訂 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._已訂 = value
                Me.SendPropertyChanged("已訂")
            End If
        End Set
    End Property

    <Column(Storage:="_出貨備註", DbType:="NVarChar(200)")> _
    Public Property 出貨備註() As String
        Get
            Return Me._出貨備註
        End Get
        Set
            If (String.Equals(Me._出貨備註, value) = false) Then
                Me.SendPropertyChanging()
                Me._出貨備註 = value
                Me.SendPropertyChanged("出貨備註")
            End If
        End Set
    End Property

    <Column(Storage:="_已印", DbType:="Bit NOT NULL")> _
    Public Property 已印() As Boolean
        Get
            Return Me._已印
        End Get
        Set
            If ((Me._已印 = value)  _
                        = false) Then
                Me.SendPropertyChanging()
                Me._已印 = value
                Me.SendPropertyChanged("已印")
            End If
        End Set
    End Property

    <Column(Storage:="_產品型式", DbType:="NVarChar(16)")> _
    Public Property 產品型式() As String
        Get
            Return Me._產品型式
        End Get
        Set
            If (String.Equals(Me._產品型式, value) = false) Then
                Me.SendPropertyChanging()
                Me._產品型式 = value
                Me.SendPropertyChanged("產品型式")
            End If
        End Set
    End Property

    ''' <summary>
    ''' One-to-many association: the rows of B9B估價明細 whose 估價編號 equals this one.
    ''' </summary>
    <Association(Name:="B0B估價編號_B9B估價明細", Storage:="_dbB9B估價明細", ThisKey:="估價編號", OtherKey:="估價編號")> _
    Public Property dbB9B估價明細() As EntitySet(Of B9B估價明細)
        Get
            Return Me._dbB9B估價明細
        End Get
        Set
            ' Assign replaces the set's contents rather than the set object. The detach callback
            ' runs for items removed and the attach callback for items added, so back-references
            ' stay correct.
            Me._dbB9B估價明細.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' Same one-to-many pattern as dbB9B估價明細, for B0B1估價另計.
    ''' </summary>
    <Association(Name:="B0B估價編號_B0B1估價另計", Storage:="_dbB0B1估價另計", ThisKey:="估價編號", OtherKey:="估價編號")> _
    Public Property dbB0B1估價另計() As EntitySet(Of B0B1估價另計)
        Get
            Return Me._dbB0B1估價另計
        End Get
        Set
            Me._dbB0B1估價另計.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' IsUnique with IsForeignKey false makes this a one-to-one link whose key is held on the
    ''' B0B2估價合版 side, matched on 估價編號.
    ''' </summary>
    <Association(Name:="B0B估價編號_B0B2估價合版", Storage:="_B0B2估價合版", ThisKey:="估價編號", OtherKey:="估價編號", IsUnique:=true, IsForeignKey:=false)> _
    Public Property dbB0B2估價合版() As B0B2估價合版
        Get
            ' Reading Entity may trigger a deferred load of the related row the first time, if the
            ' DataContext loads it lazily.
            Return Me._B0B2估價合版.Entity
        End Get
        Set
            Dim previousValue As B0B2估價合版 = Me._B0B2估價合版.Entity
            ' The HasLoadedOrAssignedValue test forces the assignment even when the values look
            ' equal. For example, Nothing assigned over an unloaded Nothing still runs, so the
            ' reference is marked as assigned.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._B0B2估價合版.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                ' The old partner is unlinked on both sides before the new one is set. The Entity
                ' is cleared first, so this side already reads Nothing when the old partner's
                ' vB0B估價編號 is reset.
                If (Not (previousValue) Is Nothing) Then
                    Me._B0B2估價合版.Entity = Nothing
                    previousValue.vB0B估價編號 = Nothing
                End If
                Me._B0B2估價合版.Entity = value
                ' Setting value.vB0B估價編號 back to Me makes the link two-way. Assigning Nothing
                ' skips this step and only clears the old partner.
                If (Not (value) Is Nothing) Then
                    value.vB0B估價編號 = Me
                End If
                Me.SendPropertyChanged("dbB0B2估價合版")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Overridable so a subclass can change how notifications are raised. The null check skips the
    ''' event when nothing is listening.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Allocates new event args carrying the property name on each real change, unlike
    ''' SendPropertyChanging, which reuses the shared empty args.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Called by the EntitySet when an item is added. The parent raises PropertyChanging before the
    ''' child's back-reference is pointed at Me.
    ''' </summary>
    Private Sub attach_dbB9B估價明細(ByVal entity As B9B估價明細)
        Me.SendPropertyChanging
        entity.vB0B估價編號 = Me
    End Sub

    ''' <summary>
    ''' Called on removal. The child's back-reference is set to Nothing, so it no longer points to
    ''' this parent.
    ''' </summary>
    Private Sub detach_dbB9B估價明細(ByVal entity As B9B估價明細)
        Me.SendPropertyChanging
        entity.vB0B估價編號 = Nothing
    End Sub

    Private Sub attach_dbB0B1估價另計(ByVal entity As B0B1估價另計)
        Me.SendPropertyChanging
        entity.vB0B估價編號 = Me
    End Sub

    Private Sub detach_dbB0B1估價另計(ByVal entity As B0B1估價另計)
        Me.SendPropertyChanging
        entity.vB0B估價編號 = Nothing
    End Sub


    ''' <summary>
    ''' Not mapped to any column, so it is never saved and is False on every freshly loaded object.
    ''' It exists only for selection in bound lists.
    ''' </summary>
    Dim m_select As Boolean = False
    ''' <summary>
    ''' Repaint tells bound designers and grids to redraw when this value changes; the setter raises
    ''' no change events of its own.
    ''' </summary>
    <RefreshProperties(RefreshProperties.Repaint)> _
    <Bindable(True)> _
    Property 選() As Boolean
        Set(ByVal value As Boolean)
            m_select = value
        End Set
        Get
            Return m_select
        End Get
    End Property

    ''' <summary>
    ''' Recomputed on every read by calling Show_異動紀錄_建檔姓名 with this table's identifier and key. A
    ''' grid showing this column triggers one call per row per refresh.
    ''' </summary>
    ReadOnly Property 打單() As String
        Get
            Return Show_異動紀錄_建檔姓名(E0_SQLTable.B0B估價編號, _估價編號)
        End Get
    End Property
    ''' <summary>
    ''' Looks up the name for _簽核人員 in TOP_DC常駐. What it returns for 0 depends on Take_員工_姓名.
    ''' </summary>
    ReadOnly Property 簽核姓名() As String
        Get
            Return TOP_DC常駐.Take_員工_姓名(_簽核人員)
        End Get
    End Property
    ''' <summary>
    ''' True exactly when 簽核日期 holds a value; 簽核人員 is not consulted.
    ''' </summary>
    ReadOnly Property 簽核() As Boolean
        Get
            If _簽核日期.HasValue Then
                Return True
            Else
                Return False
            End If
        End Get
    End Property
    ReadOnly Property 收貨簡稱() As String
        Get
            Return TOP_DC常駐.Take_送貨_簡稱(_X12序號)
        End Get
    End Property
    ''' <summary>
    ''' SingleOrDefault gives Nothing when no 序號 matches, and the code turns that into String.Empty.
    ''' It throws if two rows share the same 序號.
    ''' </summary>
    ReadOnly Property 送貨名稱() As String
        Get
            Dim qrow As DC21.SS送貨方式 = (From r As DC21.SS送貨方式 In TOP_DC常駐.SS送貨方式 Where r.序號 = _送貨方式).SingleOrDefault
            If qrow Is Nothing Then
                Return String.Empty
            End If
            Return qrow.名稱
        End Get
    End Property
    ''' <summary>
    ''' Resolves 業務姓名 to an employee sequence number first. A result of 0 or below, such as for an
    ''' unknown name, yields String.Empty instead of a lookup.
    ''' </summary>
    ReadOnly Property 分機業務() As String
        Get
            Dim fNo As Integer = TOP_DC常駐.Take_員工_序(_業務姓名)
            If fNo > 0 Then
                Return TOP_DC常駐.Take_員工_String(fNo, "")
            End If
            Return String.Empty
        End Get
    End Property
    ''' <summary>
    ''' Two-step lookup: the creator's name from Show_異動紀錄_建檔姓名, then that name's employee number.
    ''' Returns empty if the name is Nothing or "" or the number is 0; unlike 分機業務, a negative
    ''' number still goes on to Take_員工_String.
    ''' </summary>
    ReadOnly Property 分機打單() As String
        Get
            Dim A1Name As String = Show_異動紀錄_建檔姓名(E0_SQLTable.B0B估價編號, _估價編號)
            If String.IsNullOrEmpty(A1Name) Then
                Return String.Empty
            End If
            Dim A1No As Integer = TOP_DC常駐.Take_員工_序(A1Name)
            If A1No = 0 Then
                Return String.Empty
            End If
            Return TOP_DC常駐.Take_員工_String(A1No, "")
        End Get
    End Property
    ''' <summary>
    ''' Uses _簽核人員 directly as the employee number; a value of 0 or below, meaning no sign-off
    ''' person, returns String.Empty.
    ''' </summary>
    ReadOnly Property 分機簽核() As String
        Get
            If _簽核人員 > 0 Then
                Return TOP_DC常駐.Take_員工_String(_簽核人員, "")
            End If
            Return String.Empty
        End Get
    End Property
    ''' <summary>
    ''' Opens and disposes a new DC25製程估價DataContext on every read, outside any DataContext that
    ''' loaded this entity. The amount from Take_估價_另計金額 is returned as an Integer.
    ''' </summary>
    ReadOnly Property 估價另計() As Integer
        Get
            Dim Valuables As Integer = 0
            Using db As New DC25製程估價DataContext(Pridania.VFunction.ConnString)
                Valuables = db.Take_估價_另計金額(_估價編號)
            End Using
            Return Valuables
        End Get
    End Property
    ''' <summary>
    ''' Opens its own DC26製程工單DataContext for each read. FirstOrDefault with no ordering returns an
    ''' arbitrary match when several work orders share this 估價編號, and String.Empty when none do.
    ''' </summary>
    ReadOnly Property 工單編號() As String
        Get
            Using db As New DC26製程工單DataContext(Pridania.VFunction.ConnString)
                Dim qrow As DC26.B0C工單編號 = (From r In db.B0C工單編號 Where r.估價編號 = _估價編號).FirstOrDefault
                If qrow Is Nothing Then
                    Return String.Empty
                End If
                ' Returning from inside Using still disposes the DataContext; 工單編號 is read before
                ' disposal, so the value is already a string.
                Return qrow.工單編號
            End Using
        End Get
    End Property

End Class
End Namespace
