' Maps each row of the database object East.D42出貨明細V onto a LINQ to SQL entity, with one backing
' field and one public property for each mapped column. LINQ to SQL fills the backing fields
' directly through each Column attribute's Storage name, so loading rows raises no events. Every
' setter follows the same order: compare with the stored value, raise PropertyChanging, assign,
' then raise PropertyChanged with the property's name. The change tracker and any bound UI depend
' on that order. The unmapped read-only properties at the end are recomputed from the backing
' fields on every read, for display, binding and barcode text.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.ComponentModel

Namespace DC63
''' <summary>
''' The schema-qualified name goes into the SQL that LINQ to SQL generates. The columns are matched
''' to the properties below by the Column attributes, not by the order of declaration.
''' </summary>
<Table(Name:="East.D42出貨明細V")>
Public Class D42出貨明細V
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    ''' <summary>
    ''' One shared, immutable instance is reused for every PropertyChanging event, so a setter
    ''' allocates nothing before a change. Its property name is empty, so handlers learn which
    ''' entity is changing but not which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = _
        New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' LINQ to SQL needs a public parameterless constructor to build each row it reads. Until a row
    ''' is loaded or values are set, fields hold their type defaults: 0, False, Nothing, and
    ''' Date.MinValue for 出貨日期.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Backing field named by the Storage setting below. LINQ to SQL reads and writes it directly
    ''' when loading and saving, which skips the setter and its events.
    ''' </summary>
    Private _D42序號 As Integer

    ''' <summary>
    ''' The only column marked IsPrimaryKey. LINQ to SQL keys its identity cache and its UPDATE and
    ''' DELETE statements on it, so within one DataContext two reads of the same D42序號 return the
    ''' same object.
    ''' </summary>
    <Column(Storage:="_D42序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property D42序號() As Integer
        Get
            Return Me._D42序號
        End Get
        Set(ByVal value As Integer)
            ' The pattern used by every mapped setter: assigning the value already stored does
            ' nothing. For example, setting 7 when the field is 7 raises no events and marks
            ' nothing as changed.
            If ((Me._D42序號 = value) _
                            = False) Then
                ' Raised before the assignment so a listening change tracker can copy the entity's
                ' original values while the field still holds the old number. Swapping this with
                ' the next line would make the old value unrecoverable.
                Me.SendPropertyChanging()
                Me._D42序號 = value
                ' The literal must match the property name exactly, because binding clients
                ' refresh by name. Renaming the property without this string would leave bound
                ' controls stale.
                Me.SendPropertyChanged("D42序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Plain Integer for an Int NOT NULL column, so it never holds Nothing. Code128出貨單號 further
    ''' down reads this field directly.
    ''' </summary>
    Private _出貨單號 As Integer

    <Column(Storage:="_出貨單號", DbType:="Int NOT NULL")> _
    Public Property 出貨單號() As Integer
        Get
            Return Me._出貨單號
        End Get
        Set(ByVal value As Integer)
            If ((Me._出貨單號 = value) _
                            = False) Then
                Me.SendPropertyChanging()
                Me._出貨單號 = value
                Me.SendPropertyChanged("出貨單號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NChar(10) is fixed width, so the database pads shorter values with trailing spaces. A value
    ''' read back may therefore differ from the shorter text that was assigned.
    ''' </summary>
    Private _出貨單號X As String

    <Column(Storage:="_出貨單號X", DbType:="NChar(10)")> _
    Public Property 出貨單號X() As String
        Get
            Return Me._出貨單號X
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side without throwing and
            ' compares ordinally and case-sensitively. So "a" to "A" counts as a change, and
            ' Nothing to "" does too.
            If (String.Equals(Me._出貨單號X, value) = False) Then
                Me.SendPropertyChanging()
                Me._出貨單號X = value
                Me.SendPropertyChanged("出貨單號X")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Char(4) column. Like the other Char(n) columns below, it returns space-padded text when the
    ''' stored value is shorter than its width.
    ''' </summary>
    Private _年 As String

    <Column(Storage:="_年", DbType:="Char(4)")> _
    Public Property 年() As String
        Get
            Return Me._年
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._年, value) = False) Then
                Me.SendPropertyChanging()
                Me._年 = value
                Me.SendPropertyChanged("年")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Char(2) column, compared the same way as the other string properties. A padded "1 " and an
    ''' unpadded "1" are different values to the setter.
    ''' </summary>
    Private _月 As String

    <Column(Storage:="_月", DbType:="Char(2)")> _
    Public Property 月() As String
        Get
            Return Me._月
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._月, value) = False) Then
                Me.SendPropertyChanging()
                Me._月 = value
                Me.SendPropertyChanged("月")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Char(2) column with the same padding and comparison rules as 月.
    ''' </summary>
    Private _日 As String

    <Column(Storage:="_日", DbType:="Char(2)")> _
    Public Property 日() As String
        Get
            Return Me._日
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._日, value) = False) Then
                Me.SendPropertyChanging()
                Me._日 = value
                Me.SendPropertyChanged("日")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Char(5) column, fixed width like 年, 月 and 日 above.
    ''' </summary>
    Private _月日 As String

    <Column(Storage:="_月日", DbType:="Char(5)")> _
    Public Property 月日() As String
        Get
            Return Me._月日
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._月日, value) = False) Then
                Me.SendPropertyChanging()
                Me._月日 = value
                Me.SendPropertyChanged("月日")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Char(10) column. Unlike 年月日2 just below, it is fixed width and padded.
    ''' </summary>
    Private _年月日 As String

    <Column(Storage:="_年月日", DbType:="Char(10)")> _
    Public Property 年月日() As String
        Get
            Return Me._年月日
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._年月日, value) = False) Then
                Me.SendPropertyChanging()
                Me._年月日 = value
                Me.SendPropertyChanged("年月日")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(10) keeps the length that was stored, so no trailing padding is added. It holds
    ''' single-byte text only, unlike the NChar and NVarChar columns.
    ''' </summary>
    Private _年月日2 As String

    <Column(Storage:="_年月日2", DbType:="VarChar(10)")> _
    Public Property 年月日2() As String
        Get
            Return Me._年月日2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._年月日2, value) = False) Then
                Me.SendPropertyChanging()
                Me._年月日2 = value
                Me.SendPropertyChanged("年月日2")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL maps to a plain Boolean, so only True and False exist, defaulting to False on a
    ''' new instance.
    ''' </summary>
    Private _不列帳 As Boolean

    <Column(Storage:="_不列帳", DbType:="Bit NOT NULL")> _
    Public Property 不列帳() As Boolean
        Get
            Return Me._不列帳
        End Get
        Set(ByVal value As Boolean)
            If ((Me._不列帳 = value) _
                            = False) Then
                Me.SendPropertyChanging()
                Me._不列帳 = value
                Me.SendPropertyChanged("不列帳")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Date NOT NULL. The SQL date type keeps no time of day, so any time part set here is not kept
    ''' after a save and reload.
    ''' </summary>
    Private _出貨日期 As Date
    <Column(Storage:="_出貨日期", DbType:="Date NOT NULL")>
    Public Property 出貨日期() As Date
        Get
            Return Me._出貨日期
        End Get
        Set(ByVal value As Date)
            ' Date.Compare looks only at ticks and ignores DateTimeKind. The same instant marked
            ' Local and Utc therefore counts as no change and raises no events.
            If Date.Compare(Me._出貨日期, value) <> 0 Then
                Me.SendPropertyChanging()
                Me._出貨日期 = value
                Me.SendPropertyChanged("出貨日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL column, handled with the same integer pattern as D42序號.
    ''' </summary>
    Private _順序 As Integer

    <Column(Storage:="_順序", DbType:="Int NOT NULL")> _
    Public Property 順序() As Integer
        Get
            Return Me._順序
        End Get
        Set(ByVal value As Integer)
            If ((Me._順序 = value) _
                            = False) Then
                Me.SendPropertyChanging()
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL like the D12序號 and D14序號 fields below it. None of the three is a key in this
    ''' mapping; only D42序號 is.
    ''' </summary>
    Private _D11序號 As Integer

    <Column(Storage:="_D11序號", DbType:="Int NOT NULL")> _
    Public Property D11序號() As Integer
        Get
            Return Me._D11序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._D11序號 = value) _
                            = False) Then
                Me.SendPropertyChanging()
                Me._D11序號 = value
                Me.SendPropertyChanged("D11序號")
            End If
        End Set
    End Property

    Private _D12序號 As Integer

    <Column(Storage:="_D12序號", DbType:="Int NOT NULL")> _
    Public Property D12序號() As Integer
        Get
            Return Me._D12序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._D12序號 = value) _
                            = False) Then
                Me.SendPropertyChanging()
                Me._D12序號 = value
                Me.SendPropertyChanged("D12序號")
            End If
        End Set
    End Property

    Private _D14序號 As Integer

    <Column(Storage:="_D14序號", DbType:="Int NOT NULL")> _
    Public Property D14序號() As Integer
        Get
            Return Me._D14序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._D14序號 = value) _
                            = False) Then
                Me.SendPropertyChanging()
                Me._D14序號 = value
                Me.SendPropertyChanged("D14序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL. Nothing in this class relates this quantity to 請款數量 or the nullable quantities
    ''' further down; any such rule lives outside the entity.
    ''' </summary>
    Private _出貨數量 As Integer

    <Column(Storage:="_出貨數量", DbType:="Int NOT NULL")> _
    Public Property 出貨數量() As Integer
        Get
            Return Me._出貨數量
        End Get
        Set(ByVal value As Integer)
            If ((Me._出貨數量 = value) _
                            = False) Then
                Me.SendPropertyChanging()
                Me._出貨數量 = value
                Me.SendPropertyChanged("出貨數量")
            End If
        End Set
    End Property

    Private _請款數量 As Integer

    <Column(Storage:="_請款數量", DbType:="Int NOT NULL")> _
    Public Property 請款數量() As Integer
        Get
            Return Me._請款數量
        End Get
        Set(ByVal value As Integer)
            If ((Me._請款數量 = value) _
                            = False) Then
                Me.SendPropertyChanging()
                Me._請款數量 = value
                Me.SendPropertyChanged("請款數量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Single for a Real column, so values carry about seven significant digits. Amounts kept as
    ''' Money use Decimal instead.
    ''' </summary>
    Private _請款單價 As Single

    <Column(Storage:="_請款單價", DbType:="Real NOT NULL")> _
    Public Property 請款單價() As Single
        Get
            Return Me._請款單價
        End Get
        Set(ByVal value As Single)
            ' The = operator on Single is False for NaN against NaN. Assigning NaN when the field
            ' already holds NaN still counts as a change and raises both events every time.
            If ((Me._請款單價 = value) _
                            = False) Then
                Me.SendPropertyChanging()
                Me._請款單價 = value
                Me.SendPropertyChanged("請款單價")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money column held as Decimal, which is exact in base ten, unlike the Single price above.
    ''' </summary>
    Private _請款金額 As Decimal

    <Column(Storage:="_請款金額", DbType:="Money NOT NULL")> _
    Public Property 請款金額() As Decimal
        Get
            Return Me._請款金額
        End Get
        Set(ByVal value As Decimal)
            ' Decimal.Compare ignores trailing zeros. Setting 1.00 when the field holds 1.0 counts
            ' as equal, so no events are raised and the stored scale stays as it was.
            If Decimal.Compare(Me._請款金額, value) <> 0 Then
                Me.SendPropertyChanging()
                Me._請款金額 = value
                Me.SendPropertyChanged("請款金額")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Also Money NOT NULL, compared with Decimal.Compare like 請款金額.
    ''' </summary>
    Private _公斤 As Decimal

    <Column(Storage:="_公斤", DbType:="Money NOT NULL")> _
    Public Property 公斤() As Decimal
        Get
            Return Me._公斤
        End Get
        Set(ByVal value As Decimal)
            If Decimal.Compare(Me._公斤, value) <> 0 Then
                Me.SendPropertyChanging()
                Me._公斤 = value
                Me.SendPropertyChanged("公斤")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL. This and the next several integer columns share the unchanged-value guard from
    ''' D42序號.
    ''' </summary>
    Private _每件 As Integer

    <Column(Storage:="_每件", DbType:="Int NOT NULL")> _
    Public Property 每件() As Integer
        Get
            Return Me._每件
        End Get
        Set(ByVal value As Integer)
            If ((Me._每件 = value) _
                            = False) Then
                Me.SendPropertyChanging()
                Me._每件 = value
                Me.SendPropertyChanged("每件")
            End If
        End Set
    End Property

    Private _件數 As Integer

    <Column(Storage:="_件數", DbType:="Int NOT NULL")> _
    Public Property 件數() As Integer
        Get
            Return Me._件數
        End Get
        Set(ByVal value As Integer)
            If ((Me._件數 = value) _
                            = False) Then
                Me.SendPropertyChanging()
                Me._件數 = value
                Me.SendPropertyChanged("件數")
            End If
        End Set
    End Property

    Private _備品 As Integer

    <Column(Storage:="_備品", DbType:="Int NOT NULL")> _
    Public Property 備品() As Integer
        Get
            Return Me._備品
        End Get
        Set(ByVal value As Integer)
            If ((Me._備品 = value) _
                            = False) Then
                Me.SendPropertyChanging()
                Me._備品 = value
                Me.SendPropertyChanged("備品")
            End If
        End Set
    End Property

    Private _尾數 As Integer

    <Column(Storage:="_尾數", DbType:="Int NOT NULL")> _
    Public Property 尾數() As Integer
        Get
            Return Me._尾數
        End Get
        Set(ByVal value As Integer)
            If ((Me._尾數 = value) _
                            = False) Then
                Me.SendPropertyChanging()
                Me._尾數 = value
                Me.SendPropertyChanged("尾數")
            End If
        End Set
    End Property

    Private _回收 As Integer

    <Column(Storage:="_回收", DbType:="Int NOT NULL")> _
    Public Property 回收() As Integer
        Get
            Return Me._回收
        End Get
        Set(ByVal value As Integer)
            If ((Me._回收 = value) _
                            = False) Then
                Me.SendPropertyChanging()
                Me._回收 = value
                Me.SendPropertyChanged("回收")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(50) column. No length check happens here; overlong text only fails or is rejected
    ''' when the database receives it.
    ''' </summary>
    Private _出貨備註 As String

    <Column(Storage:="_出貨備註", DbType:="NVarChar(50)")> _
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
    ''' VarChar(12) nullable column. Nothing is a legal value, and the String.Equals guard handles
    ''' it.
    ''' </summary>
    Private _工單編號 As String

    <Column(Storage:="_工單編號", DbType:="VarChar(12)")> _
    Public Property 工單編號() As String
        Get
            Return Me._工單編號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._工單編號, value) = False) Then
                Me.SendPropertyChanging()
                Me._工單編號 = value
                Me.SendPropertyChanged("工單編號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int column. Nothing stands for SQL NULL and, with X42序號B, decides the 訂單 property
    ''' below.
    ''' </summary>
    Private _X42序號A As Global.System.Nullable(Of Integer)

    <Column(Storage:="_X42序號A", DbType:="Int")> _
    Public Property X42序號A() As Global.System.Nullable(Of Integer)
        Get
            Return Me._X42序號A
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ' Nullable.Equals treats two Nothing values as equal but Nothing and 0 as different.
            ' Clearing to Nothing from 0 raises both events; clearing from Nothing does not.
            If (Me._X42序號A.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._X42序號A = value
                Me.SendPropertyChanged("X42序號A")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Pairs with X42序號A in the 訂單 check. Only equality between the two values matters there.
    ''' </summary>
    Private _X42序號B As Global.System.Nullable(Of Integer)

    <Column(Storage:="_X42序號B", DbType:="Int")> _
    Public Property X42序號B() As Global.System.Nullable(Of Integer)
        Get
            Return Me._X42序號B
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            If (Me._X42序號B.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._X42序號B = value
                Me.SendPropertyChanged("X42序號B")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int column with the same Equals guard as X42序號A.
    ''' </summary>
    Private _IDA As Global.System.Nullable(Of Integer)

    <Column(Storage:="_IDA", DbType:="Int")> _
    Public Property IDA() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDA
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            If (Me._IDA.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._IDA = value
                Me.SendPropertyChanged("IDA")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int column, compared the same way as IDA.
    ''' </summary>
    Private _IDB As Global.System.Nullable(Of Integer)

    <Column(Storage:="_IDB", DbType:="Int")> _
    Public Property IDB() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDB
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            If (Me._IDB.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._IDB = value
                Me.SendPropertyChanged("IDB")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable quantity. Nothing here means NULL in the row, not zero.
    ''' </summary>
    Private _訂單數量 As Global.System.Nullable(Of Integer)

    <Column(Storage:="_訂單數量", DbType:="Int")> _
    Public Property 訂單數量() As Global.System.Nullable(Of Integer)
        Get
            Return Me._訂單數量
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            If (Me._訂單數量.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單數量 = value
                Me.SendPropertyChanged("訂單數量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Real column held as Nullable(Of Single).
    ''' </summary>
    Private _訂單單價 As Global.System.Nullable(Of Single)

    <Column(Storage:="_訂單單價", DbType:="Real")> _
    Public Property 訂單單價() As Global.System.Nullable(Of Single)
        Get
            Return Me._訂單單價
        End Get
        Set(ByVal value As Global.System.Nullable(Of Single))
            ' Here Nullable.Equals defers to Single.Equals, which treats NaN as equal to NaN.
            ' Unlike the = test in 請款單價, assigning NaN over NaN raises no events.
            If (Me._訂單單價.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單單價 = value
                Me.SendPropertyChanged("訂單單價")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(100) nullable text columns; this and the next two share the same comparison.
    ''' </summary>
    Private _產品編號 As String

    <Column(Storage:="_產品編號", DbType:="NVarChar(100)")> _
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

    Private _產品品名 As String

    <Column(Storage:="_產品品名", DbType:="NVarChar(100)")> _
    Public Property 產品品名() As String
        Get
            Return Me._產品品名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._產品品名, value) = False) Then
                Me.SendPropertyChanging()
                Me._產品品名 = value
                Me.SendPropertyChanged("產品品名")
            End If
        End Set
    End Property

    Private _编号品名 As String

    <Column(Storage:="_编号品名", DbType:="NVarChar(100)")> _
    Public Property 编号品名() As String
        Get
            Return Me._编号品名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._编号品名, value) = False) Then
                Me.SendPropertyChanging()
                Me._编号品名 = value
                Me.SendPropertyChanged("编号品名")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(16) column, compared ordinally like the other text properties.
    ''' </summary>
    Private _产品类別 As String

    <Column(Storage:="_产品类別", DbType:="NVarChar(16)")> _
    Public Property 产品类別() As String
        Get
            Return Me._产品类別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._产品类別, value) = False) Then
                Me.SendPropertyChanging()
                Me._产品类別 = value
                Me.SendPropertyChanged("产品类別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(2) column; 低图 below uses the same width.
    ''' </summary>
    Private _高图 As String

    <Column(Storage:="_高图", DbType:="NVarChar(2)")> _
    Public Property 高图() As String
        Get
            Return Me._高图
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._高图, value) = False) Then
                Me.SendPropertyChanging()
                Me._高图 = value
                Me.SendPropertyChanged("高图")
            End If
        End Set
    End Property

    Private _低图 As String

    <Column(Storage:="_低图", DbType:="NVarChar(2)")> _
    Public Property 低图() As String
        Get
            Return Me._低图
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._低图, value) = False) Then
                Me.SendPropertyChanging()
                Me._低图 = value
                Me.SendPropertyChanged("低图")
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt maps to Byte, so only 0 to 255 fit. 單據類別S reads this field to produce display text.
    ''' </summary>
    Private _單據類別 As Byte
    <Column(Storage:="_單據類別", DbType:="TinyInt NOT NULL")>
    Public Property 單據類別() As Byte
        Get
            Return Me._單據類別
        End Get
        Set(ByVal value As Byte)
            ' Same guard as the integer setters, written without the line continuation.
            If (Me._單據類別 = value) = False Then
                Me.SendPropertyChanging()
                Me._單據類別 = value
                Me.SendPropertyChanged("單據類別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL, with the same compare-then-notify pattern.
    ''' </summary>
    Private _服務業務 As Integer
    <Column(Storage:="_服務業務", DbType:="Int NOT NULL")>
    Public Property 服務業務() As Integer
        Get
            Return Me._服務業務
        End Get
        Set(ByVal value As Integer)
            If (Me._服務業務 = value) = False Then
                Me.SendPropertyChanging()
                Me._服務業務 = value
                Me.SendPropertyChanged("服務業務")
            End If
        End Set
    End Property

    Private _客戶代號 As String
    ''' <summary>
    ''' CanBeNull:=False declares the column non-nullable to LINQ to SQL. The setter itself still
    ''' stores Nothing if given it. The 代號 and 客戶 properties read this field.
    ''' </summary>
    <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    Private _客戶簡稱 As String
    ''' <summary>
    ''' Non-nullable NVarChar(12). 客戶 passes it along with 客戶代號 to build its text.
    ''' </summary>
    <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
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
    ''' Nullable NVarChar(30) column; 批號 and 送貨方式 below use the same width.
    ''' </summary>
    Private _訂單號碼 As String

    <Column(Storage:="_訂單號碼", DbType:="NVarChar(30)")> _
    Public Property 訂單號碼() As String
        Get
            Return Me._訂單號碼
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._訂單號碼, value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單號碼 = value
                Me.SendPropertyChanged("訂單號碼")
            End If
        End Set
    End Property

    Private _批號 As String

    <Column(Storage:="_批號", DbType:="NVarChar(30)")> _
    Public Property 批號() As String
        Get
            Return Me._批號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._批號, value) = False) Then
                Me.SendPropertyChanging()
                Me._批號 = value
                Me.SendPropertyChanged("批號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stored as VarChar text even though it is named like a quantity, so comparisons are on
    ''' strings: "10" and "010" count as different values.
    ''' </summary>
    Private _對應數量 As String

    <Column(Storage:="_對應數量", DbType:="VarChar(10)")> _
    Public Property 對應數量() As String
        Get
            Return Me._對應數量
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._對應數量, value) = False) Then
                Me.SendPropertyChanging()
                Me._對應數量 = value
                Me.SendPropertyChanged("對應數量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(50) nullable column.
    ''' </summary>
    Private _客戶料號 As String

    <Column(Storage:="_客戶料號", DbType:="NVarChar(50)")> _
    Public Property 客戶料號() As String
        Get
            Return Me._客戶料號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶料號, value) = False) Then
                Me.SendPropertyChanging()
                Me._客戶料號 = value
                Me.SendPropertyChanged("客戶料號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable quantity. This and the next four nullable integer columns use the same Equals guard
    ''' as X42序號A.
    ''' </summary>
    Private _已出數量 As Global.System.Nullable(Of Integer)

    <Column(Storage:="_已出數量", DbType:="Int")> _
    Public Property 已出數量() As Global.System.Nullable(Of Integer)
        Get
            Return Me._已出數量
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            If (Me._已出數量.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._已出數量 = value
                Me.SendPropertyChanged("已出數量")
            End If
        End Set
    End Property

    Private _已請數量 As Global.System.Nullable(Of Integer)

    <Column(Storage:="_已請數量", DbType:="Int")> _
    Public Property 已請數量() As Global.System.Nullable(Of Integer)
        Get
            Return Me._已請數量
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            If (Me._已請數量.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._已請數量 = value
                Me.SendPropertyChanged("已請數量")
            End If
        End Set
    End Property

    Private _應出數量 As Global.System.Nullable(Of Integer)

    <Column(Storage:="_應出數量", DbType:="Int")> _
    Public Property 應出數量() As Global.System.Nullable(Of Integer)
        Get
            Return Me._應出數量
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            If (Me._應出數量.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._應出數量 = value
                Me.SendPropertyChanged("應出數量")
            End If
        End Set
    End Property

    Private _未出數量 As Global.System.Nullable(Of Integer)

    <Column(Storage:="_未出數量", DbType:="Int")> _
    Public Property 未出數量() As Global.System.Nullable(Of Integer)
        Get
            Return Me._未出數量
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            If (Me._未出數量.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._未出數量 = value
                Me.SendPropertyChanged("未出數量")
            End If
        End Set
    End Property

    Private _未請數量 As Global.System.Nullable(Of Integer)

    <Column(Storage:="_未請數量", DbType:="Int")> _
    Public Property 未請數量() As Global.System.Nullable(Of Integer)
        Get
            Return Me._未請數量
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            If (Me._未請數量.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._未請數量 = value
                Me.SendPropertyChanged("未請數量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(30) nullable text column.
    ''' </summary>
    Private _送貨方式 As String

    <Column(Storage:="_送貨方式", DbType:="NVarChar(30)")> _
    Public Property 送貨方式() As String
        Get
            Return Me._送貨方式
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._送貨方式, value) = False) Then
                Me.SendPropertyChanging()
                Me._送貨方式 = value
                Me.SendPropertyChanged("送貨方式")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL flags. This and the next two default to False on a new instance.
    ''' </summary>
    Private _印出 As Boolean

    <Column(Storage:="_印出", DbType:="Bit NOT NULL")> _
    Public Property 印出() As Boolean
        Get
            Return Me._印出
        End Get
        Set(ByVal value As Boolean)
            If ((Me._印出 = value) _
                            = False) Then
                Me.SendPropertyChanging()
                Me._印出 = value
                Me.SendPropertyChanged("印出")
            End If
        End Set
    End Property

    Private _已出 As Boolean

    <Column(Storage:="_已出", DbType:="Bit NOT NULL")> _
    Public Property 已出() As Boolean
        Get
            Return Me._已出
        End Get
        Set(ByVal value As Boolean)
            If ((Me._已出 = value) _
                            = False) Then
                Me.SendPropertyChanging()
                Me._已出 = value
                Me.SendPropertyChanged("已出")
            End If
        End Set
    End Property

    Private _簽回 As Boolean

    <Column(Storage:="_簽回", DbType:="Bit NOT NULL")> _
    Public Property 簽回() As Boolean
        Get
            Return Me._簽回
        End Get
        Set(ByVal value As Boolean)
            If ((Me._簽回 = value) _
                            = False) Then
                Me.SendPropertyChanging()
                Me._簽回 = value
                Me.SendPropertyChanged("簽回")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Non-nullable NVarChar(12), declared with CanBeNull:=False like 客戶簡稱.
    ''' </summary>
    Private _出貨簡稱 As String
    <Column(Storage:="_出貨簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 出貨簡稱() As String
        Get
            Return Me._出貨簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._出貨簡稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._出貨簡稱 = value
                Me.SendPropertyChanged("出貨簡稱")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Money column. Nullable.Equals with a value defers to Decimal.Equals, which ignores
    ''' trailing zeros, so 5.0 over 5.00 raises nothing.
    ''' </summary>
    Private _訂單金額 As Global.System.Nullable(Of Decimal)

    <Column(Storage:="_訂單金額", DbType:="Money")> _
    Public Property 訂單金額() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._訂單金額
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            If (Me._訂單金額.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單金額 = value
                Me.SendPropertyChanged("訂單金額")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Money column, compared like 訂單金額.
    ''' </summary>
    Private _訂單另計 As Global.System.Nullable(Of Decimal)

    <Column(Storage:="_訂單另計", DbType:="Money")> _
    Public Property 訂單另計() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._訂單另計
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            If (Me._訂單另計.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單另計 = value
                Me.SendPropertyChanged("訂單另計")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Money column. Nothing in this class computes it from 訂單金額 or 訂單另計.
    ''' </summary>
    Private _訂單小計 As Global.System.Nullable(Of Decimal)

    <Column(Storage:="_訂單小計", DbType:="Money")> _
    Public Property 訂單小計() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._訂單小計
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            If (Me._訂單小計.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單小計 = value
                Me.SendPropertyChanged("訂單小計")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Widest text column here at NVarChar(2048). 出貨標籤S below is a separate NVarChar(10) column,
    ''' not derived from it.
    ''' </summary>
    Private _出貨標籤 As String

    <Column(Storage:="_出貨標籤", DbType:="NVarChar(2048)")> _
    Public Property 出貨標籤() As String
        Get
            Return Me._出貨標籤
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._出貨標籤, value) = False) Then
                Me.SendPropertyChanging()
                Me._出貨標籤 = value
                Me.SendPropertyChanged("出貨標籤")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(10) nullable column, independent of 出貨標籤.
    ''' </summary>
    Private _出貨標籤S As String
    <Column(Storage:="_出貨標籤S", DbType:="NVarChar(10)")>
    Public Property 出貨標籤S() As String
        Get
            Return Me._出貨標籤S
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._出貨標籤S, value) = False) Then
                Me.SendPropertyChanging()
                Me._出貨標籤S = value
                Me.SendPropertyChanged("出貨標籤S")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL flag, compared with = like the other Boolean columns.
    ''' </summary>
    Private _可請款 As Boolean
    <Column(Storage:="_可請款", DbType:="Bit NOT NULL")> _
    Public Property 可請款() As Boolean
        Get
            Return Me._可請款
        End Get
        Set(ByVal value As Boolean)
            If (Me._可請款 = value) = False Then
                Me.SendPropertyChanging()
                Me._可請款 = value
                Me.SendPropertyChanged("可請款")
            End If
        End Set
    End Property

    Private _應收月份 As String
    ''' <summary>
    ''' Char(4) NOT NULL. It is fixed width and declared non-nullable, so the database pads it and
    ''' LINQ to SQL expects a value.
    ''' </summary>
    <Column(Storage:="_應收月份", DbType:="Char(4) NOT NULL", CanBeNull:=False)> _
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
    ''' VarChar(3) nullable column.
    ''' </summary>
    Private _币別 As String
    <Column(Storage:="_币別", DbType:="VarChar(3)")>
    Public Property 币別() As String
        Get
            Return Me._币別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._币別, value) = False) Then
                Me.SendPropertyChanging()
                Me._币別 = value
                Me.SendPropertyChanged("币別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt NOT NULL mapped to Byte, so values range from 0 to 255.
    ''' </summary>
    Private _營業稅別 As Byte
    <Column(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")> _
    Public Property 營業稅別() As Byte
        Get
            Return Me._營業稅別
        End Get
        Set(ByVal value As Byte)
            If (Me._營業稅別 = value) = False Then
                Me.SendPropertyChanging()
                Me._營業稅別 = value
                Me.SendPropertyChanged("營業稅別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(5,2) holds at most five digits with two after the point, so the largest value the
    ''' column accepts is 999.99.
    ''' </summary>
    Private _營業稅率 As Decimal
    <Column(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")> _
    Public Property 營業稅率() As Decimal
        Get
            Return Me._營業稅率
        End Get
        Set(ByVal value As Decimal)
            ' Decimal.Compare makes 5 and 5.00 equal, so that reassignment raises no events.
            If Decimal.Compare(Me._營業稅率, value) <> 0 Then
                Me.SendPropertyChanging()
                Me._營業稅率 = value
                Me.SendPropertyChanged("營業稅率")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL. 財務對帳 below is True exactly when this value is greater than zero.
    ''' </summary>
    Private _結帳筆號 As Integer
    <Column(Storage:="_結帳筆號", DbType:="Int NOT NULL")>
    Public Property 結帳筆號() As Integer
        Get
            Return Me._結帳筆號
        End Get
        Set(ByVal value As Integer)
            If (Me._結帳筆號 = value) = False Then
                Me.SendPropertyChanging()
                Me._結帳筆號 = value
                Me.SendPropertyChanged("結帳筆號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL flag.
    ''' </summary>
    Private _收現金 As Boolean
    <Column(Storage:="_收現金", DbType:="Bit NOT NULL")>
    Public Property 收現金() As Boolean
        Get
            Return Me._收現金
        End Get
        Set(ByVal value As Boolean)
            If (Me._收現金 = value) = False Then
                Me.SendPropertyChanging()
                Me._收現金 = value
                Me.SendPropertyChanged("收現金")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL column with the usual integer guard.
    ''' </summary>
    Private _沖銷序號 As Integer
    <Column(Storage:="_沖銷序號", DbType:="Int NOT NULL")>
    Public Property 沖銷序號() As Integer
        Get
            Return Me._沖銷序號
        End Get
        Set(ByVal value As Integer)
            If (Me._沖銷序號 = value) = False Then
                Me.SendPropertyChanging()
                Me._沖銷序號 = value
                Me.SendPropertyChanged("沖銷序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int column, separate from the non-nullable D12序號 above.
    ''' </summary>
    Private _D12順序 As Global.System.Nullable(Of Integer)
    <Column(Storage:="_D12順序", DbType:="Int")>
    Public Property D12順序() As Global.System.Nullable(Of Integer)
        Get
            Return Me._D12順序
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            If (Me._D12順序.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._D12順序 = value
                Me.SendPropertyChanged("D12順序")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Bit, so it has three states: True, False and Nothing. 訂圖S turns it into display
    ''' text.
    ''' </summary>
    Private _訂圖 As Global.System.Nullable(Of Boolean)
    <Column(Storage:="_訂圖", DbType:="Bit")>
    Public Property 訂圖() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._訂圖
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            If (Me._訂圖.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._訂圖 = value
                Me.SendPropertyChanged("訂圖")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable TinyInt held as Nullable(Of Byte), which 進度出貨S passes on unchanged.
    ''' </summary>
    Private _進度出貨 As Global.System.Nullable(Of Byte)
    <Column(Storage:="_進度出貨", DbType:="TinyInt")>
    Public Property 進度出貨() As Global.System.Nullable(Of Byte)
        Get
            Return Me._進度出貨
        End Get
        Set(ByVal value As Global.System.Nullable(Of Byte))
            If (Me._進度出貨.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._進度出貨 = value
                Me.SendPropertyChanged("進度出貨")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int column with the shared Equals guard.
    ''' </summary>
    Private _基本價 As Global.System.Nullable(Of Integer)
    <Column(Storage:="_基本價", DbType:="Int")>
    Public Property 基本價() As Global.System.Nullable(Of Integer)
        Get
            Return Me._基本價
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            If (Me._基本價.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._基本價 = value
                Me.SendPropertyChanged("基本價")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL column.
    ''' </summary>
    Private _訂單分帳 As Integer
    <Column(Storage:="_訂單分帳", DbType:="Int NOT NULL")>
    Public Property 訂單分帳() As Integer
        Get
            Return Me._訂單分帳
        End Get
        Set(ByVal value As Integer)
            If (Me._訂單分帳 = value) = False Then
                Me.SendPropertyChanging()
                Me._訂單分帳 = value
                Me.SendPropertyChanged("訂單分帳")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL flag.
    ''' </summary>
    Private _關帳 As Boolean
    <Column(Storage:="_關帳", DbType:="Bit NOT NULL")>
    Public Property 關帳() As Boolean
        Get
            Return Me._關帳
        End Get
        Set(ByVal value As Boolean)
            If (Me._關帳 = value) = False Then
                Me.SendPropertyChanging()
                Me._關帳 = value
                Me.SendPropertyChanged("關帳")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Non-nullable NVarChar(12), declared with CanBeNull:=False like the other short-name columns.
    ''' </summary>
    Private _簡稱合 As String
    <Column(Storage:="_簡稱合", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 簡稱合() As String
        Get
            Return Me._簡稱合
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._簡稱合, value) = False) Then
                Me.SendPropertyChanging()
                Me._簡稱合 = value
                Me.SendPropertyChanged("簡稱合")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Last mapped column: a nullable Money value compared with Nullable.Equals.
    ''' </summary>
    Private _訂單退款 As Global.System.Nullable(Of Decimal)
    <Column(Storage:="_訂單退款", DbType:="Money")>
    Public Property 訂單退款() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._訂單退款
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            If (Me._訂單退款.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._訂單退款 = value
                Me.SendPropertyChanged("訂單退款")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raised by SendPropertyChanging before any mapped field is overwritten. It always carries the
    ''' shared args with an empty property name.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    ''' <summary>
    ''' Raised after each real change, with the exact property name. The computed properties below
    ''' never raise it themselves.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Protected Overridable, so a derived class can hook or replace the notification. Every mapped
    ''' setter calls it before assigning.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden delegate field VB creates for the event. When
        ' nothing has subscribed it is Nothing and no event is raised.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, D42出貨明細V.emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Called last in every mapped setter with that property's name, after the field already holds
    ''' the new value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' A new args object is made for each call because each one carries a different
            ' property name, unlike the shared changing args.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

#Region "客戶代號, 客戶簡稱"
    ''' <summary>
    ''' None of the properties from here down has a Column attribute, so LINQ to SQL neither loads
    ''' nor saves them. Bindable(True) and RefreshProperties.Repaint are metadata for binding and
    ''' designer surfaces, and each value is recomputed on every read.
    ''' </summary>
    <Bindable(True)>
    <RefreshProperties(RefreshProperties.Repaint)>
    Public ReadOnly Property 代號() As String
        Get
            ' Reads the backing field, not the property, and returns whatever Data_東莞_客戶代號_X makes
            ' of the current 客戶代號.
            Return Data_東莞_客戶代號_X(Me._客戶代號)
        End Get
    End Property

    <Bindable(True)>
    <RefreshProperties(RefreshProperties.Repaint)>
    Public ReadOnly Property 客戶() As String
        Get
            ' Passes both the code and the short name to Data_東莞_客戶簡稱_X and returns its string
            ' unchanged. Nothing here raises PropertyChanged for 客戶.
            Return Data_東莞_客戶簡稱_X(Me._客戶代號, Me._客戶簡稱)
        End Get
    End Property
#End Region

#Region "BarCode"
    ''' <summary>
    ''' Unmapped barcode-text property computed from the shipment number.
    ''' </summary>
    Public ReadOnly Property Code128出貨單號() As String
        Get
            ' A new FontEncoder is created on every read, so this code keeps no encoder state
            ' between reads.
            Dim code As New FontEncoder
            ' Integer.ToString gives plain digits with no group separators. For example, 12345
            ' becomes "12345", and a negative number keeps its leading minus sign. That text, 0
            ' and False go to Code128, and its result is returned unchanged.
            Return code.Code128(Me._出貨單號.ToString, 0, False)
        End Get
    End Property

    ''' <summary>
    ''' Same steps as Code128出貨單號, but applied to the primary key D42序號.
    ''' </summary>
    Public ReadOnly Property Code128D42序號() As String
        Get
            Dim code As New FontEncoder
            Return code.Code128(Me._D42序號.ToString, 0, False)
        End Get
    End Property
#End Region

    ''' <summary>
    ''' Display text for the byte in 單據類別, recomputed on each read.
    ''' </summary>
    <Bindable(True)>
    <RefreshProperties(RefreshProperties.Repaint)>
    Public ReadOnly Property 單據類別S() As String
        Get
            ' CType turns the byte into EI_單據類別 and returns that value's ToString text.
            Return CType(Me._單據類別, EI_單據類別).ToString
        End Get
    End Property

    ''' <summary>
    ''' True only when both X42 numbers are present and equal, for a single order-linked row.
    ''' </summary>
    <Bindable(True)>
    <RefreshProperties(RefreshProperties.Repaint)>
    Public ReadOnly Property 訂單() As Boolean
        Get
            ' AndAlso stops early, so the comparison runs only when both Nullables hold values and
            ' yields a plain True or False. For example, 5 and 5 give True, 5 and 6 give False,
            ' and 5 with Nothing, or both Nothing, give False.
            Return (Me._X42序號A Is Nothing) = False AndAlso (Me._X42序號B Is Nothing) = False AndAlso Me._X42序號A = Me._X42序號B
        End Get
    End Property

    ''' <summary>
    ''' Display text for the nullable 訂圖 flag.
    ''' </summary>
    <Bindable(True)>
    <RefreshProperties(RefreshProperties.Repaint)>
    Public ReadOnly Property 訂圖S() As String
        Get
            ' A True flag yields "◎" and a False flag yields "無".
            Return If(Me._訂圖, "◎", "無")
        End Get
    End Property

    ''' <summary>
    ''' Display text for the progress byte, supplied by Data_進度東莞.
    ''' </summary>
    <Bindable(True)>
    <RefreshProperties(RefreshProperties.Repaint)>
    Public ReadOnly Property 進度出貨S() As String
        Get
            ' Passes the Nullable(Of Byte) itself, including Nothing, and returns the helper's
            ' string unchanged.
            Return Data_進度東莞(Me._進度出貨)
        End Get
    End Property

    ''' <summary>
    ''' Derived flag with no column of its own, so it cannot be set or saved.
    ''' </summary>
    <Bindable(True)>
    <RefreshProperties(RefreshProperties.Repaint)>
    Public ReadOnly Property 財務對帳() As Boolean
        Get
            ' Greater than zero only. For example, 結帳筆號 of 3 gives True, while 0, the default for
            ' a new instance, or any negative number gives False.
            Return Me._結帳筆號 > 0
        End Get
    End Property

End Class
End Namespace
