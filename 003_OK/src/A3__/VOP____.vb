' Maps each row of POrder.VOP待出訂單 onto one object through LINQ to SQL attribute mapping, and adds
' unmapped, bindable members that data-bound controls can edit while a shipping quantity is chosen
' for each order line. Every mapped setter follows one order: compare with the stored field, raise
' PropertyChanging, write the field, then raise PropertyChanged with the property name. When the
' value is unchanged, the setter does nothing. The unmapped members keep their own state in plain
' fields, raise no events, and are neither loaded nor saved by the mapping. 出貨數量 and 剩餘數量 derive
' the remaining quantity from the mapped 未出數量, while 收貨人 picks a consignee name according to the
' delivery-location code in 送貨地點.
Imports VB = Microsoft.VisualBasic
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace A3訂單
''' <summary>
''' The Table attribute names the database object that the Column attributes below map to. Two
''' properties carry IsPrimaryKey, O2序號 and X12簡稱, so LINQ to SQL identifies a row by both values
''' together, as one composite key, when it tracks identity and builds updates.
''' </summary>
<Table(Name:="POrder.VOP待出訂單")> _
Public Class VOP待出訂單
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance is reused for every PropertyChanging notice, so raising that event
    ''' allocates nothing. Because its property name is empty, a listener learns that this object is
    ''' about to change but not which property will change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Each Column attribute below names one of these fields as its Storage. LINQ to SQL therefore
    ''' writes the fields directly when it materializes a row, instead of going through the setters,
    ''' so loading a row raises no change events.
    ''' </summary>
    Private _O2序號 As [Int32]

    ''' <summary>
    ''' A Nullable field matches a column whose DbType lacks NOT NULL, and Nothing in it stands for
    ''' a database NULL.
    ''' </summary>
    Private _O1序號 As Nullable(Of [Int32])

    Private _稅別 As [Byte]

    Private _發票方式 As [Byte]

    Private _送貨簽單 As [Byte]

    Private _結帳方式 As [Byte]

    Private _支付方式 As [String]

    Private _不印單價 As [Boolean]

    Private _客戶代號 As [String]

    Private _客戶簡稱 As [String]

    Private _訂單號碼 As [String]

    Private _X12簡稱 As [String]

    Private _訂單數量 As [Int32]

    Private _AX42序號 As Nullable(Of [Int32])

    Private _A批號 As [String]

    Private _產品編號 As [String]

    Private _產品品名 As [String]

    Private _產品分類 As [String]

    Private _庫存量 As [Int32]

    ''' <summary>
    ''' The shipped quantity is a Decimal that the column keeps to four decimal places, while 未出數量
    ''' further down is a nullable whole number.
    ''' </summary>
    Private _已出數量 As [Decimal]

    Private _備註 As [String]

    Private _X12序號 As Nullable(Of [Int32])

    Private _送貨方式 As [Int32]

    Private _送貨名稱 As [String]

    Private _送貨地點 As Nullable(Of [Byte])

    Private _訂單日期 As [DateTime]

    Private _單價 As [Decimal]

    Private _分送多處 As [Int32]

    Private _工單編號 As [String]

    Private _狀態 As [Int32]

    Private _轉出 As Nullable(Of [Boolean])

    Private _印出 As Nullable(Of [Boolean])

    Private _預交日期 As Nullable(Of [DateTime])

    Private _計價數量 As [Int32]

    Private _未出數量 As Nullable(Of [Int32])

    Private _O3金額 As [Decimal]

    Private _產品型式 As [String]

    Private _工單備註 As [String]

    Private _分類業助 As [String]

    Public Sub New()
    End Sub

    ''' <summary>
    ''' The Int32 setters compare by value, so assigning the number already stored is a no-op: no
    ''' events fire and a change tracker sees nothing to update.
    ''' </summary>
    <Column(Storage:="_O2序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property O2序號() As [Int32]
        Get
            Return Me._O2序號
        End Get
        Set(ByVal value As [Int32])
            ' The doubled comparison (a = b) = False is a plain not-equal test. PropertyChanging
            ' must be raised before the assignment, so that a listener still finds the old value
            ' in the field.
            If ((Me._O2序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._O2序號 = value
                Me.SendPropertyChanged("O2序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Equals treats two Nothing values as equal and treats Nothing versus any value as
    ''' different. Going from NULL to 0 therefore raises both events, while setting NULL over NULL
    ''' raises none.
    ''' </summary>
    <Column(Storage:="_O1序號", DbType:="Int")> _
    Public Property O1序號() As Nullable(Of [Int32])
        Get
            Return Me._O1序號
        End Get
        Set(ByVal value As Nullable(Of [Int32]))
            If (Me._O1序號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._O1序號 = value
                Me.SendPropertyChanged("O1序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt maps to Byte, so only 0 to 255 can reach this field, and the setter needs no range
    ''' check of its own.
    ''' </summary>
    <Column(Storage:="_稅別", DbType:="TinyInt NOT NULL")> _
    Public Property 稅別() As [Byte]
        Get
            Return Me._稅別
        End Get
        Set(ByVal value As [Byte])
            If ((Me._稅別 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._稅別 = value
                Me.SendPropertyChanged("稅別")
            End If
        End Set
    End Property

    <Column(Storage:="_發票方式", DbType:="TinyInt NOT NULL")> _
    Public Property 發票方式() As [Byte]
        Get
            Return Me._發票方式
        End Get
        Set(ByVal value As [Byte])
            If ((Me._發票方式 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._發票方式 = value
                Me.SendPropertyChanged("發票方式")
            End If
        End Set
    End Property

    <Column(Storage:="_送貨簽單", DbType:="TinyInt NOT NULL")> _
    Public Property 送貨簽單() As [Byte]
        Get
            Return Me._送貨簽單
        End Get
        Set(ByVal value As [Byte])
            If ((Me._送貨簽單 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._送貨簽單 = value
                Me.SendPropertyChanged("送貨簽單")
            End If
        End Set
    End Property

    <Column(Storage:="_結帳方式", DbType:="TinyInt NOT NULL")> _
    Public Property 結帳方式() As [Byte]
        Get
            Return Me._結帳方式
        End Get
        Set(ByVal value As [Byte])
            If ((Me._結帳方式 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._結帳方式 = value
                Me.SendPropertyChanged("結帳方式")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The shared String.Equals accepts Nothing on either side and compares ordinally and
    ''' case-sensitively. Nothing and an empty string count as different values, and a change of
    ''' letter case alone raises the events. The setter does not check the column's 8-character
    ''' length.
    ''' </summary>
    <Column(Storage:="_支付方式", DbType:="NVarChar(8)")> _
    Public Property 支付方式() As [String]
        Get
            Return Me._支付方式
        End Get
        Set(ByVal value As [String])
            If ((String.Equals(Me._支付方式, value) = False) _
                        = True) Then
                Me.SendPropertyChanging()
                Me._支付方式 = value
                Me.SendPropertyChanged("支付方式")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A Bit NOT NULL column maps to a plain Boolean, so this property has exactly two states and
    ''' starts as False on a new instance.
    ''' </summary>
    <Column(Storage:="_不印單價", DbType:="Bit NOT NULL")> _
    Public Property 不印單價() As [Boolean]
        Get
            Return Me._不印單價
        End Get
        Set(ByVal value As [Boolean])
            If ((Me._不印單價 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._不印單價 = value
                Me.SendPropertyChanged("不印單價")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=False records that the column never holds NULL, but the setter itself still
    ''' accepts Nothing without complaint.
    ''' </summary>
    <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 客戶代號() As [String]
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As [String])
            If ((String.Equals(Me._客戶代號, value) = False) _
                        = True) Then
                Me.SendPropertyChanging()
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property

    <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 客戶簡稱() As [String]
        Get
            Return Me._客戶簡稱
        End Get
        Set(ByVal value As [String])
            If ((String.Equals(Me._客戶簡稱, value) = False) _
                        = True) Then
                Me.SendPropertyChanging()
                Me._客戶簡稱 = value
                Me.SendPropertyChanged("客戶簡稱")
            End If
        End Set
    End Property

    <Column(Storage:="_訂單號碼", DbType:="VarChar(30) NOT NULL", CanBeNull:=False)> _
    Public Property 訂單號碼() As [String]
        Get
            Return Me._訂單號碼
        End Get
        Set(ByVal value As [String])
            If ((String.Equals(Me._訂單號碼, value) = False) _
                        = True) Then
                Me.SendPropertyChanging()
                Me._訂單號碼 = value
                Me.SendPropertyChanged("訂單號碼")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is the second half of the composite key, with O2序號. 收貨人 below reads it through the
    ''' public property rather than the field.
    ''' </summary>
    <Column(Storage:="_X12簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
    Public Property X12簡稱() As [String]
        Get
            Return Me._X12簡稱
        End Get
        Set(ByVal value As [String])
            If ((String.Equals(Me._X12簡稱, value) = False) _
                        = True) Then
                Me.SendPropertyChanging()
                Me._X12簡稱 = value
                Me.SendPropertyChanged("X12簡稱")
            End If
        End Set
    End Property

    <Column(Storage:="_訂單數量", DbType:="Int NOT NULL")> _
    Public Property 訂單數量() As [Int32]
        Get
            Return Me._訂單數量
        End Get
        Set(ByVal value As [Int32])
            If ((Me._訂單數量 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._訂單數量 = value
                Me.SendPropertyChanged("訂單數量")
            End If
        End Set
    End Property

    <Column(Storage:="_AX42序號", DbType:="Int")> _
    Public Property AX42序號() As Nullable(Of [Int32])
        Get
            Return Me._AX42序號
        End Get
        Set(ByVal value As Nullable(Of [Int32]))
            If (Me._AX42序號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._AX42序號 = value
                Me.SendPropertyChanged("AX42序號")
            End If
        End Set
    End Property

    <Column(Storage:="_A批號", DbType:="NVarChar(30)")> _
    Public Property A批號() As [String]
        Get
            Return Me._A批號
        End Get
        Set(ByVal value As [String])
            If ((String.Equals(Me._A批號, value) = False) _
                        = True) Then
                Me.SendPropertyChanging()
                Me._A批號 = value
                Me.SendPropertyChanged("A批號")
            End If
        End Set
    End Property

    <Column(Storage:="_產品編號", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)> _
    Public Property 產品編號() As [String]
        Get
            Return Me._產品編號
        End Get
        Set(ByVal value As [String])
            If ((String.Equals(Me._產品編號, value) = False) _
                        = True) Then
                Me.SendPropertyChanging()
                Me._產品編號 = value
                Me.SendPropertyChanged("產品編號")
            End If
        End Set
    End Property

    <Column(Storage:="_產品品名", DbType:="NVarChar(100)")> _
    Public Property 產品品名() As [String]
        Get
            Return Me._產品品名
        End Get
        Set(ByVal value As [String])
            If ((String.Equals(Me._產品品名, value) = False) _
                        = True) Then
                Me.SendPropertyChanging()
                Me._產品品名 = value
                Me.SendPropertyChanged("產品品名")
            End If
        End Set
    End Property

    <Column(Storage:="_產品分類", DbType:="NVarChar(16)")> _
    Public Property 產品分類() As [String]
        Get
            Return Me._產品分類
        End Get
        Set(ByVal value As [String])
            If ((String.Equals(Me._產品分類, value) = False) _
                        = True) Then
                Me.SendPropertyChanging()
                Me._產品分類 = value
                Me.SendPropertyChanged("產品分類")
            End If
        End Set
    End Property

    <Column(Storage:="_庫存量", DbType:="Int NOT NULL")> _
    Public Property 庫存量() As [Int32]
        Get
            Return Me._庫存量
        End Get
        Set(ByVal value As [Int32])
            If ((Me._庫存量 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._庫存量 = value
                Me.SendPropertyChanged("庫存量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal equality ignores trailing zeros. Replacing 5.0 with 5.0000 counts as unchanged and
    ''' raises nothing, even though the scale differs.
    ''' </summary>
    <Column(Storage:="_已出數量", DbType:="Decimal(38,4) NOT NULL")> _
    Public Property 已出數量() As [Decimal]
        Get
            Return Me._已出數量
        End Get
        Set(ByVal value As [Decimal])
            If (Me._已出數量 = value) = False Then
                Me.SendPropertyChanging()
                Me._已出數量 = value
                Me.SendPropertyChanged("已出數量")
            End If
        End Set
    End Property

    <Column(Storage:="_備註", DbType:="NVarChar(200)")> _
    Public Property 備註() As [String]
        Get
            Return Me._備註
        End Get
        Set(ByVal value As [String])
            If ((String.Equals(Me._備註, value) = False) _
                        = True) Then
                Me.SendPropertyChanging()
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property

    <Column(Storage:="_X12序號", DbType:="Int")> _
    Public Property X12序號() As Nullable(Of [Int32])
        Get
            Return Me._X12序號
        End Get
        Set(ByVal value As Nullable(Of [Int32]))
            If (Me._X12序號.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._X12序號 = value
                Me.SendPropertyChanged("X12序號")
            End If
        End Set
    End Property

    <Column(Storage:="_送貨方式", DbType:="Int NOT NULL")> _
    Public Property 送貨方式() As [Int32]
        Get
            Return Me._送貨方式
        End Get
        Set(ByVal value As [Int32])
            If ((Me._送貨方式 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._送貨方式 = value
                Me.SendPropertyChanged("送貨方式")
            End If
        End Set
    End Property

    <Column(Storage:="_送貨名稱", DbType:="NVarChar(20)")> _
    Public Property 送貨名稱() As [String]
        Get
            Return Me._送貨名稱
        End Get
        Set(ByVal value As [String])
            If ((String.Equals(Me._送貨名稱, value) = False) _
                        = True) Then
                Me.SendPropertyChanging()
                Me._送貨名稱 = value
                Me.SendPropertyChanged("送貨名稱")
            End If
        End Set
    End Property

    <Column(Storage:="_送貨地點", DbType:="TinyInt")> _
    Public Property 送貨地點() As Nullable(Of [Byte])
        Get
            Return Me._送貨地點
        End Get
        Set(ByVal value As Nullable(Of [Byte]))
            If (Me._送貨地點.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._送貨地點 = value
                Me.SendPropertyChanged("送貨地點")
            End If
        End Set
    End Property

    ''' <summary>
    ''' DateTime equality compares the full tick count, so a value with a time of day differs from
    ''' the same date at midnight and raises the events. The Date column keeps only the date part.
    ''' </summary>
    <Column(Storage:="_訂單日期", DbType:="Date NOT NULL")> _
    Public Property 訂單日期() As [DateTime]
        Get
            Return Me._訂單日期
        End Get
        Set(ByVal value As [DateTime])
            If (Me._訂單日期 = value) = False Then
                Me.SendPropertyChanging()
                Me._訂單日期 = value
                Me.SendPropertyChanged("訂單日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A Money column is read into a Decimal and compared the same way. The database side keeps
    ''' four decimal places.
    ''' </summary>
    <Column(Storage:="_單價", DbType:="Money NOT NULL")> _
    Public Property 單價() As [Decimal]
        Get
            Return Me._單價
        End Get
        Set(ByVal value As [Decimal])
            If (Me._單價 = value) = False Then
                Me.SendPropertyChanging()
                Me._單價 = value
                Me.SendPropertyChanged("單價")
            End If
        End Set
    End Property

    <Column(Storage:="_分送多處", DbType:="Int NOT NULL")> _
    Public Property 分送多處() As [Int32]
        Get
            Return Me._分送多處
        End Get
        Set(ByVal value As [Int32])
            If ((Me._分送多處 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._分送多處 = value
                Me.SendPropertyChanged("分送多處")
            End If
        End Set
    End Property

    <Column(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 工單編號() As [String]
        Get
            Return Me._工單編號
        End Get
        Set(ByVal value As [String])
            If ((String.Equals(Me._工單編號, value) = False) _
                        = True) Then
                Me.SendPropertyChanging()
                Me._工單編號 = value
                Me.SendPropertyChanged("工單編號")
            End If
        End Set
    End Property

    <Column(Storage:="_狀態", DbType:="Int NOT NULL")> _
    Public Property 狀態() As [Int32]
        Get
            Return Me._狀態
        End Get
        Set(ByVal value As [Int32])
            If ((Me._狀態 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._狀態 = value
                Me.SendPropertyChanged("狀態")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A nullable Bit gives three states: True, False, and Nothing for NULL. Equals tells all three
    ''' apart, so setting False over Nothing raises the events.
    ''' </summary>
    <Column(Storage:="_轉出", DbType:="Bit")> _
    Public Property 轉出() As Nullable(Of [Boolean])
        Get
            Return Me._轉出
        End Get
        Set(ByVal value As Nullable(Of [Boolean]))
            If (Me._轉出.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._轉出 = value
                Me.SendPropertyChanged("轉出")
            End If
        End Set
    End Property

    <Column(Storage:="_印出", DbType:="Bit")> _
    Public Property 印出() As Nullable(Of [Boolean])
        Get
            Return Me._印出
        End Get
        Set(ByVal value As Nullable(Of [Boolean]))
            If (Me._印出.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._印出 = value
                Me.SendPropertyChanged("印出")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable DateTime equality needs both sides to be Nothing, or both to hold the same tick
    ''' count, before it counts as unchanged.
    ''' </summary>
    <Column(Storage:="_預交日期", DbType:="Date")> _
    Public Property 預交日期() As Nullable(Of [DateTime])
        Get
            Return Me._預交日期
        End Get
        Set(ByVal value As Nullable(Of [DateTime]))
            If (Me._預交日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._預交日期 = value
                Me.SendPropertyChanged("預交日期")
            End If
        End Set
    End Property

    <Column(Storage:="_計價數量", DbType:="Int NOT NULL")> _
    Public Property 計價數量() As [Int32]
        Get
            Return Me._計價數量
        End Get
        Set(ByVal value As [Int32])
            If ((Me._計價數量 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._計價數量 = value
                Me.SendPropertyChanged("計價數量")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This nullable count is the base that 出貨數量 and 剩餘數量 below subtract from. Its setter does not
    ''' refresh m_剩餘, so that cached value catches up only when 剩餘數量 is read or 出貨數量 is set again.
    ''' </summary>
    <Column(Storage:="_未出數量", DbType:="Int")> _
    Public Property 未出數量() As Nullable(Of [Int32])
        Get
            Return Me._未出數量
        End Get
        Set(ByVal value As Nullable(Of [Int32]))
            If (Me._未出數量.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._未出數量 = value
                Me.SendPropertyChanged("未出數量")
            End If
        End Set
    End Property

    <Column(Storage:="_O3金額", DbType:="Money NOT NULL")> _
    Public Property O3金額() As [Decimal]
        Get
            Return Me._O3金額
        End Get
        Set(ByVal value As [Decimal])
            If (Me._O3金額 = value) = False Then
                Me.SendPropertyChanging()
                Me._O3金額 = value
                Me.SendPropertyChanged("O3金額")
            End If
        End Set
    End Property

    <Column(Storage:="_產品型式", DbType:="NVarChar(16)")> _
    Public Property 產品型式() As [String]
        Get
            Return Me._產品型式
        End Get
        Set(ByVal value As [String])
            If ((String.Equals(Me._產品型式, value) = False) _
                        = True) Then
                Me.SendPropertyChanging()
                Me._產品型式 = value
                Me.SendPropertyChanged("產品型式")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(MAX) puts no practical length limit on the value, unlike the other string columns.
    ''' </summary>
    <Column(Storage:="_工單備註", DbType:="NVarChar(MAX)")> _
    Public Property 工單備註() As [String]
        Get
            Return Me._工單備註
        End Get
        Set(ByVal value As [String])
            If ((String.Equals(Me._工單備註, value) = False) _
                        = True) Then
                Me.SendPropertyChanging()
                Me._工單備註 = value
                Me.SendPropertyChanged("工單備註")
            End If
        End Set
    End Property

    <Column(Storage:="_分類業助", DbType:="NVarChar(16) NOT NULL", CanBeNull:=False)> _
    Public Property 分類業助() As [String]
        Get
            Return Me._分類業助
        End Get
        Set(ByVal value As [String])
            If ((String.Equals(Me._分類業助, value) = False) _
                        = True) Then
                Me.SendPropertyChanging()
                Me._分類業助 = value
                Me.SendPropertyChanged("分類業助")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A change tracker or a bound control can subscribe here. The notice arrives before the field
    ''' is overwritten and carries no property name.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' This event is raised after the field is written, and the property name it carries matches
    ''' the property's own name, which binding needs to find the right column.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' The method is Overridable, so a derived class can intercept the notice. The Nothing test
    ''' reads the hidden PropertyChangingEvent field that VB creates for the event, and skips
    ''' raising when no handler is attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the shared empty arguments used for PropertyChanging, a new arguments object carrying
    ''' the name is made on each call, and the Nothing test skips even that allocation when nobody
    ''' listens.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    '#############################################################################
    '2009/12/09 未出數字為缺貨數量 ,改為出貨數量與剩餘數量分開計算

    Dim m_select As Boolean = False
    ''' <summary>
    ''' This selection flag has no Column attribute, so it is never loaded or saved and starts False
    ''' on every new instance. Its setter raises no PropertyChanged, so bound controls are not told
    ''' when code changes it.
    ''' </summary>
    <Bindable(True)> _
    Public Property 選() As Boolean
        Get
            Return m_select
        End Get
        Set(ByVal value As Boolean)
            m_select = value
        End Set
    End Property

    ''' <summary>
    ''' This field starts at 0, so 剩餘數量 equals 未出數量 until a shipping quantity is entered.
    ''' </summary>
    Dim m_out As Integer = 0
    '輸入轉出數量
    <Bindable(True)> _
    Public Property 出貨數量() As Integer
        Get
            Return m_out
        End Get
        Set(ByVal value As Integer)
            ' The field is stored first, because the next statement reads the new value back
            ' through the 出貨數量 getter.
            m_out = value
            ' Nullable 未出數量 minus an Integer gives a nullable result, which is then narrowed to
            ' Integer. With 未出數量 at 50 and 20 entered, m_剩餘 becomes 30, and an entry above the
            ' open quantity gives a negative remainder, for example 50 - 60 = -10. When 未出數量 is
            ' Nothing, the narrowing throws InvalidOperationException after m_out has already been
            ' changed.
            m_剩餘 = _未出數量 - 出貨數量
        End Set
    End Property

    '件數,管理顯示
    Dim m_qty As Integer = 0
    ''' <summary>
    ''' This count, like 每件 and 單模重量, is a plain unmapped holder: it starts at 0, is never saved,
    ''' and sends no change notice.
    ''' </summary>
    <Bindable(True)> _
    Public Property 件數() As Integer
        Get
            Return m_qty
        End Get
        Set(ByVal value As Integer)
            m_qty = value
        End Set
    End Property

    '收貨人
    <Bindable(True)> _
    Public ReadOnly Property 收貨人() As String
        Get
            ' The nullable Byte code is converted to the enum, so that each delivery-location
            ' member can pick a different source for the consignee name.
            Select Case CType(_送貨地點, frm.A1.E1_送貨地點)
                ' 依客戶資料 returns the customer short name field as it stands, without the IsNull
                ' wrapper that the other branches use.
                Case frm.A1.E1_送貨地點.依客戶資料
                    Return _客戶簡稱

                ' 依送客戶 and 依他地 both take X12簡稱, passed with an empty-string fallback argument.
                Case frm.A1.E1_送貨地點.依送客戶
                    Return Vic.VFunction.IsNull(X12簡稱, "")

                Case frm.A1.E1_送貨地點.依他地
                    Return Vic.VFunction.IsNull(X12簡稱, "")

                ' 依其他 returns no name from the row at all, only the member's own name from
                ' ToString, wrapped in parentheses, giving "(依其他)".
                Case frm.A1.E1_送貨地點.依其他
                    Return "(" & frm.A1.E1_送貨地點.依其他.ToString & ")"

                ' A code that matches none of the listed members gets the same X12簡稱 lookup as
                ' 依送客戶.
                Case Else
                    Return Vic.VFunction.IsNull(X12簡稱, "")

            End Select
        End Get
    End Property

    ''' <summary>
    ''' This field caches the last computed remainder. The 出貨數量 setter writes it, and so does every
    ''' read of 剩餘數量.
    ''' </summary>
    Dim m_剩餘 As Integer = 0
    ''' <summary>
    ''' There is no setter and no Bindable attribute, so the value can only be derived, never
    ''' entered.
    ''' </summary>
    Public ReadOnly Property 剩餘數量() As Integer
        Get
            ' The value is recomputed on every read instead of being taken from the cache, so it
            ' follows a 未出數量 that changed later. For example, 未出數量 40 with 出貨數量 15 gives 25, and
            ' after 未出數量 becomes 45 the next read gives 30. The same nullable narrowing as in the
            ' 出貨數量 setter applies, and the read also overwrites m_剩餘.
            m_剩餘 = _未出數量 - 出貨數量
            Return m_剩餘
        End Get
    End Property

    Dim m_每件 As Integer = 0
    <Bindable(True)> _
    Public Property 每件() As Integer
        Get
            Return m_每件
        End Get
        Set(ByVal value As Integer)
            m_每件 = value
        End Set
    End Property

    ''' <summary>
    ''' This weight holder is a Decimal rather than an Integer, so fractional values keep their
    ''' precision, and it starts at 0 on every new instance.
    ''' </summary>
    Dim m_單模重量 As Decimal = 0
    <Bindable(True)> _
    Public Property 單模重量() As Decimal
        Get
            Return m_單模重量
        End Get
        Set(ByVal value As Decimal)
            m_單模重量 = value
        End Set
    End Property


End Class
End Namespace
