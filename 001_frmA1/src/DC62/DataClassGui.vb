' Maps one row of the Stock.LMO材料採購 table to a LINQ to SQL entity. Each mapped property raises
' PropertyChanging before and PropertyChanged after a real change, so a DataContext can track
' edits and bound controls can refresh. Below the mapped columns are unmapped, bindable properties
' that turn stored values into display text: price, amount and quantity strings, a decoded tax
' enum, a progress label and a Code128 barcode string. Two properties reach a separate image
' database through DC611組件圖檔DataContext, keyed by M1序號, on every access, so M1序號 must be set
' before they are used.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping
Imports Vic

Namespace DC62

''' <summary>
''' The Table attribute ties the class to Stock.LMO材料採購, and only members carrying a Column
''' attribute are read from or written to it. The display properties after the mapped columns are
''' not columns, so LINQ to SQL ignores them when it loads or submits rows.
''' </summary>
<Table(Name:="Stock.LMO材料採購")> Public Class LMO材料採購
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    ''' <summary>
    ''' One shared instance with an empty property name is reused for every PropertyChanging event,
    ''' so a set allocates nothing for it. Listeners learn only that this object is about to change,
    ''' not which property will change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' 條碼號 is the only column marked IsPrimaryKey, so LINQ to SQL uses it to identify the row in
    ''' its identity cache and in the WHERE clause of updates and deletes.
    ''' </summary>
    Private _條碼號 As System.Nullable(Of Integer)
    ''' <summary>
    ''' Value-type fields such as this start at 0, False or Nothing-date until a row is loaded or a
    ''' setter runs. A new entity inserted without setting them sends those defaults to the NOT NULL
    ''' columns.
    ''' </summary>
    Private _序號 As Integer
    Private _採購日期 As System.Nullable(Of Date)
    Private _採購人員 As System.Nullable(Of Integer)
    Private _代號 As String
    Private _姓名 As String
    Private _M1序號 As Integer
    Private _廠商代號 As String
    Private _廠商簡稱 As String
    Private _廠商寶號 As String
    Private _電話 As String
    Private _傳真 As String
    Private _接洽人員 As String
    Private _採購備註 As String
    Private _廠商表尾 As String
    ''' <summary>
    ''' This nullable byte holds the currency code that 單價S casts to EI_中心幣別 to pick its suffix
    ''' letter.
    ''' </summary>
    Private _帳款幣別 As System.Nullable(Of Byte)
    Private _稅別 As Byte
    ''' <summary>
    ''' Decimal(5,2) in the database keeps two decimal places and at most three integer digits, so
    ''' values from -999.99 to 999.99 survive a round trip. Extra decimals set here are rounded by
    ''' the server.
    ''' </summary>
    Private _稅率 As Decimal
    ''' <summary>
    ''' Money columns keep four decimal places, which is why the display formats below show at most
    ''' four digits after the point.
    ''' </summary>
    Private _單價1 As Decimal
    Private _單價2 As Decimal
    Private _單價3 As Decimal
    Private _數量 As Decimal
    Private _備註 As String
    Private _貨到日期 As System.Nullable(Of Date)
    ''' <summary>
    ''' The Char(4) column is fixed width, so SQL Server pads a shorter value with trailing spaces.
    ''' A value read back can therefore differ from the one written.
    ''' </summary>
    Private _應付月份 As String
    Private _應付沖銷 As Boolean
    Private _料號 As String
    Private _品名規格 As String
    Private _分類 As String
    Private _分類2 As String
    Private _單位 As String
    Private _停用 As Boolean
    Private _廠商品名 As String
    Private _廠商料號 As String
    Private _單價 As Decimal
    ''' <summary>
    ''' 金額 is the only Money column that is nullable. 金額S reads its Value, so it expects a stored
    ''' amount.
    ''' </summary>
    Private _金額 As Decimal?
    Private _採購狀態 As Byte
    Private _簽核人員 As Integer
    ''' <summary>
    ''' Whether this date has a value is the whole basis of the read-only 簽核 flag.
    ''' </summary>
    Private _簽核日期 As Date?
    Private _簽核姓名 As String
    Private _報價姓名 As String
    Private _工作說明 As String
    Private _領料部門 As String
    Private _年月 As String
    Private _可採購 As Boolean
    Private _可庫存 As Boolean
    Private _條碼 As String
    ''' <summary>
    ''' This byte is decoded for display by 進度S. It is a TinyInt, so any value from 0 to 255 can
    ''' arrive from the table.
    ''' </summary>
    Private _進度 As Byte
    Private _品圖 As Boolean
    Private _已對 As Boolean
    Private _到貨量 As Integer
    Private _在途量 As Integer
    Private _入庫量 As Integer
    Private _備品 As Integer
    Private _可付款 As Boolean
    Private _發出日期 As Date?
    Private _單張價 As Decimal
    Private _已付款 As Boolean
    Private _付款廠代 As String
    Private _高图 As String

    '定義事件
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' This must run before the field is assigned. LINQ to SQL uses the changing event on
    ''' INotifyPropertyChanging entities to capture original values. If a setter skipped it, the
    ''' DataContext could miss the edit and leave it out of SubmitChanges. It is Overridable so a
    ''' subclass can add work at that moment.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    ''' <summary>
    ''' Unlike the changing event, this builds new args each time so listeners receive the exact
    ''' property name. Each setter passes its own property name as a literal, so renaming a property
    ''' means updating that string too.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub


    ''' <summary>
    ''' Storage names the backing field, so when LINQ to SQL materializes a row it writes _條碼號
    ''' directly and bypasses this setter. Loading a row therefore raises no change events.
    ''' </summary>
    <Column(Storage:="_條碼號", DbType:="Int", IsPrimaryKey:=True)> _
    Public Property 條碼號() As System.Nullable(Of Integer)
        Get
            Return Me._條碼號
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable.Equals treats two Nothing values as equal and Nothing versus 0 as
            ' different. Setting Nothing over Nothing raises nothing, while setting 0 over Nothing
            ' raises both events.
            If (Me._條碼號.Equals(value) = False) Then
                ' The order is changing event, then assignment, then changed event. Listeners on
                ' PropertyChanging still see the old value, and listeners on PropertyChanged see
                ' the new one.
                Me.SendPropertyChanging()
                Me._條碼號 = value
                Me.SendPropertyChanged("條碼號")
            End If
        End Set
    End Property

    <Column(Storage:="_序號", DbType:="Int NOT NULL")> _
    Public Property 序號() As Integer
        Get
            Return Me._序號
        End Get
        Set(ByVal value As Integer)
            ' Plain value comparison. Assigning the same number again leaves the entity unmodified
            ' and raises no events.
            If ((Me._序號 = value) = False) Then
                Me.SendPropertyChanging()
                Me._序號 = value
                Me.SendPropertyChanged("序號")
            End If
        End Set
    End Property

    <Column(Storage:="_採購日期", DbType:="Date")> _
    Public Property 採購日期() As System.Nullable(Of Date)
        Get
            Return Me._採購日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._採購日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._採購日期 = value
                Me.SendPropertyChanged("採購日期")
            End If
        End Set
    End Property

    <Column(Storage:="_採購人員", DbType:="Int")> _
    Public Property 採購人員() As System.Nullable(Of Integer)
        Get
            Return Me._採購人員
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._採購人員.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._採購人員 = value
                Me.SendPropertyChanged("採購人員")
            End If
        End Set
    End Property

    <Column(Storage:="_代號", DbType:="VarChar(8)")> _
    Public Property 代號() As String
        Get
            Return Me._代號
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side and compares ordinally.
            ' Nothing versus Nothing counts as equal, but Nothing versus an empty string, or a
            ' change only in letter case, counts as a change and raises both events.
            If (String.Equals(Me._代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._代號 = value
                Me.SendPropertyChanged("代號")
            End If
        End Set
    End Property

    <Column(Storage:="_姓名", DbType:="NVarChar(12)")> _
    Public Property 姓名() As String
        Get
            Return Me._姓名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._姓名, value) = False) Then
                Me.SendPropertyChanging()
                Me._姓名 = value
                Me.SendPropertyChanged("姓名")
            End If
        End Set
    End Property

    <Column(Storage:="_M1序號", DbType:="Int NOT NULL")> _
    Public Property M1序號() As Integer
        Get
            Return Me._M1序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._M1序號 = value) = False) Then
                Me.SendPropertyChanging()
                Me._M1序號 = value
                Me.SendPropertyChanged("M1序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull False matches the NOT NULL column. Leaving this string as Nothing on a new row
    ''' conflicts with the mapping when the row is submitted.
    ''' </summary>
    <Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._廠商代號 = value
                Me.SendPropertyChanged("廠商代號")
            End If
        End Set
    End Property

    <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> _
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商簡稱, value) = False) Then
                Me.SendPropertyChanging()
                Me._廠商簡稱 = value
                Me.SendPropertyChanged("廠商簡稱")
            End If
        End Set
    End Property

    <Column(Storage:="_廠商寶號", DbType:="NVarChar(40)")> _
    Public Property 廠商寶號() As String
        Get
            Return Me._廠商寶號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商寶號, value) = False) Then
                Me.SendPropertyChanging()
                Me._廠商寶號 = value
                Me.SendPropertyChanged("廠商寶號")
            End If
        End Set
    End Property

    <Column(Storage:="_電話", DbType:="NVarChar(32)")> _
    Public Property 電話() As String
        Get
            Return Me._電話
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._電話, value) = False) Then
                Me.SendPropertyChanging()
                Me._電話 = value
                Me.SendPropertyChanged("電話")
            End If
        End Set
    End Property

    <Column(Storage:="_傳真", DbType:="NVarChar(32)")> _
    Public Property 傳真() As String
        Get
            Return Me._傳真
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._傳真, value) = False) Then
                Me.SendPropertyChanging()
                Me._傳真 = value
                Me.SendPropertyChanged("傳真")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(MAX) has no length limit here, unlike the sized text columns around it, whose data
    ''' the server cuts off or rejects when it is too long.
    ''' </summary>
    <Column(Storage:="_接洽人員", DbType:="NVarChar(MAX)")> _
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

    <Column(Storage:="_採購備註", DbType:="NVarChar(MAX)")> _
    Public Property 採購備註() As String
        Get
            Return Me._採購備註
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._採購備註, value) = False) Then
                Me.SendPropertyChanging()
                Me._採購備註 = value
                Me.SendPropertyChanged("採購備註")
            End If
        End Set
    End Property

    <Column(Storage:="_廠商表尾", DbType:="NVarChar(MAX)")> _
    Public Property 廠商表尾() As String
        Get
            Return Me._廠商表尾
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商表尾, value) = False) Then
                Me.SendPropertyChanging()
                Me._廠商表尾 = value
                Me.SendPropertyChanged("廠商表尾")
            End If
        End Set
    End Property

    <Column(Storage:="_帳款幣別", DbType:="TinyInt")> _
    Public Property 帳款幣別() As System.Nullable(Of Byte)
        Get
            Return Me._帳款幣別
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If (Me._帳款幣別.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._帳款幣別 = value
                Me.SendPropertyChanged("帳款幣別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The tax kind is stored as a raw byte. 稅別E converts it to E0_營業稅別 for display and binding,
    ''' and this property remains the one that is persisted.
    ''' </summary>
    <Column(Storage:="_稅別", DbType:="TinyInt NOT NULL")> _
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
    ''' Changing the rate does not recompute 金額 or any other field. No setter in this class touches
    ''' a second field.
    ''' </summary>
    <Column(Storage:="_稅率", DbType:="Decimal(5,2) NOT NULL")> _
    Public Property 稅率() As Decimal
        Get
            Return Me._稅率
        End Get
        Set(ByVal value As Decimal)
            If ((Me._稅率 = value) = False) Then
                Me.SendPropertyChanging()
                Me._稅率 = value
                Me.SendPropertyChanged("稅率")
            End If
        End Set
    End Property

    <Column(Storage:="_單價1", DbType:="Money NOT NULL")> _
    Public Property 單價1() As Decimal
        Get
            Return Me._單價1
        End Get
        Set(ByVal value As Decimal)
            If ((Me._單價1 = value) = False) Then
                Me.SendPropertyChanging()
                Me._單價1 = value
                Me.SendPropertyChanged("單價1")
            End If
        End Set
    End Property

    <Column(Storage:="_單價2", DbType:="Money NOT NULL")> _
    Public Property 單價2() As Decimal
        Get
            Return Me._單價2
        End Get
        Set(ByVal value As Decimal)
            If ((Me._單價2 = value) = False) Then
                Me.SendPropertyChanging()
                Me._單價2 = value
                Me.SendPropertyChanged("單價2")
            End If
        End Set
    End Property

    <Column(Storage:="_單價3", DbType:="Money NOT NULL")> _
    Public Property 單價3() As Decimal
        Get
            Return Me._單價3
        End Get
        Set(ByVal value As Decimal)
            If ((Me._單價3 = value) = False) Then
                Me.SendPropertyChanging()
                Me._單價3 = value
                Me.SendPropertyChanged("單價3")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Quantity is stored in a Money column, so fractional quantities up to four decimals are kept.
    ''' 數量S formats the number together with 單位.
    ''' </summary>
    <Column(Storage:="_數量", DbType:="Money NOT NULL")> _
    Public Property 數量() As Decimal
        Get
            Return Me._數量
        End Get
        Set(ByVal value As Decimal)
            If ((Me._數量 = value) = False) Then
                Me.SendPropertyChanging()
                Me._數量 = value
                Me.SendPropertyChanged("數量")
            End If
        End Set
    End Property

    <Column(Storage:="_備註", DbType:="NVarChar(100)")> _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._備註, value) = False) Then
                Me.SendPropertyChanging()
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property

    <Column(Storage:="_貨到日期", DbType:="Date")> _
    Public Property 貨到日期() As System.Nullable(Of Date)
        Get
            Return Me._貨到日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._貨到日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._貨到日期 = value
                Me.SendPropertyChanged("貨到日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 應付月份 is a four-character fixed-width field. Shorter values come back space-padded, as with
    ''' the other Char(4) column 年月.
    ''' </summary>
    <Column(Storage:="_應付月份", DbType:="Char(4)")> _
    Public Property 應付月份() As String
        Get
            Return Me._應付月份
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._應付月份, value) = False) Then
                Me.SendPropertyChanging()
                Me._應付月份 = value
                Me.SendPropertyChanged("應付月份")
            End If
        End Set
    End Property

    <Column(Storage:="_應付沖銷", DbType:="Bit NOT NULL")> _
    Public Property 應付沖銷() As Boolean
        Get
            Return Me._應付沖銷
        End Get
        Set(ByVal value As Boolean)
            If ((Me._應付沖銷 = value) = False) Then
                Me.SendPropertyChanging()
                Me._應付沖銷 = value
                Me.SendPropertyChanged("應付沖銷")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 料號 is one of four string columns marked CanBeNull False, together with 廠商代號, 簽核姓名 and the
    ''' NOT NULL mapping in the database.
    ''' </summary>
    <Column(Storage:="_料號", DbType:="NVarChar(100) NOT NULL", CanBeNull:=False)> _
    Public Property 料號() As String
        Get
            Return Me._料號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._料號, value) = False) Then
                Me.SendPropertyChanging()
                Me._料號 = value
                Me.SendPropertyChanged("料號")
            End If
        End Set
    End Property

    <Column(Storage:="_品名規格", DbType:="NVarChar(100)")> _
    Public Property 品名規格() As String
        Get
            Return Me._品名規格
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._品名規格, value) = False) Then
                Me.SendPropertyChanging()
                Me._品名規格 = value
                Me.SendPropertyChanged("品名規格")
            End If
        End Set
    End Property

    <Column(Storage:="_分類", DbType:="NVarChar(20)")> _
    Public Property 分類() As String
        Get
            Return Me._分類
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._分類, value) = False) Then
                Me.SendPropertyChanging()
                Me._分類 = value
                Me.SendPropertyChanged("分類")
            End If
        End Set
    End Property

    <Column(Storage:="_分類2", DbType:="NVarChar(20)")> _
    Public Property 分類2() As String
        Get
            Return Me._分類2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._分類2, value) = False) Then
                Me.SendPropertyChanging()
                Me._分類2 = value
                Me.SendPropertyChanged("分類2")
            End If
        End Set
    End Property

    <Column(Storage:="_單位", DbType:="NVarChar(4)")> _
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

    <Column(Storage:="_停用", DbType:="Bit NOT NULL")> _
    Public Property 停用() As Boolean
        Get
            Return Me._停用
        End Get
        Set(ByVal value As Boolean)
            If ((Me._停用 = value) = False) Then
                Me.SendPropertyChanging()
                Me._停用 = value
                Me.SendPropertyChanged("停用")
            End If
        End Set
    End Property

    <Column(Storage:="_廠商品名", DbType:="NVarChar(100)")> _
    Public Property 廠商品名() As String
        Get
            Return Me._廠商品名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商品名, value) = False) Then
                Me.SendPropertyChanging()
                Me._廠商品名 = value
                Me.SendPropertyChanged("廠商品名")
            End If
        End Set
    End Property

    <Column(Storage:="_廠商料號", DbType:="NVarChar(100)")> _
    Public Property 廠商料號() As String
        Get
            Return Me._廠商料號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商料號, value) = False) Then
                Me.SendPropertyChanging()
                Me._廠商料號 = value
                Me.SendPropertyChanged("廠商料號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 單價 is the value that 單價S formats. The three numbered prices above it are stored alongside
    ''' it, but no code here reads them.
    ''' </summary>
    <Column(Storage:="_單價", DbType:="Money NOT NULL")> _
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
    ''' Because 金額 is Decimal?, the equality check uses Nullable.Equals rather than the = operator
    ''' used for the non-nullable Money columns.
    ''' </summary>
    <Column(Storage:="_金額", DbType:="Money")> _
    Public Property 金額() As Decimal?
        Get
            Return Me._金額
        End Get
        Set(ByVal value As Decimal?)
            If (Me._金額.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._金額 = value
                Me.SendPropertyChanged("金額")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The status byte is stored raw. Nothing in this class restricts which values are allowed.
    ''' </summary>
    <Column(Storage:="_採購狀態", DbType:="TinyInt NOT NULL")> _
    Public Property 採購狀態() As Byte
        Get
            Return Me._採購狀態
        End Get
        Set(ByVal value As Byte)
            If ((Me._採購狀態 = value) = False) Then
                Me.SendPropertyChanging()
                Me._採購狀態 = value
                Me.SendPropertyChanged("採購狀態")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 簽核人員 is NOT NULL, so an unsigned row still stores a number, 0 by default. Whether the row is
    ''' signed is read from 簽核日期 instead.
    ''' </summary>
    <Column(Storage:="_簽核人員", DbType:="Int NOT NULL")> _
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
    ''' SmallDateTime keeps minutes only. Seconds set here are lost once the row is saved and
    ''' reloaded, so comparing a reloaded value with the original can show a change.
    ''' </summary>
    <Column(Storage:="_簽核日期", DbType:="SmallDateTime")> _
    Public Property 簽核日期() As Date?
        Get
            Return Me._簽核日期
        End Get
        Set(ByVal value As Date?)
            If (Me._簽核日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._簽核日期 = value
                Me.SendPropertyChanged("簽核日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Despite belonging with the nullable 簽核日期, this name column is NOT NULL. Unsigned rows must
    ''' still carry a string, for example an empty one.
    ''' </summary>
    <Column(Storage:="_簽核姓名", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 簽核姓名() As String
        Get
            Return Me._簽核姓名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._簽核姓名, value) = False) Then
                Me.SendPropertyChanging()
                Me._簽核姓名 = value
                Me.SendPropertyChanged("簽核姓名")
            End If
        End Set
    End Property

    <Column(Storage:="_報價姓名", DbType:="NVarChar(14)")> _
    Public Property 報價姓名() As String
        Get
            Return Me._報價姓名
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._報價姓名, value) = False) Then
                Me.SendPropertyChanging()
                Me._報價姓名 = value
                Me.SendPropertyChanged("報價姓名")
            End If
        End Set
    End Property

    <Column(Storage:="_工作說明", DbType:="NVarChar(100)")> _
    Public Property 工作說明() As String
        Get
            Return Me._工作說明
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._工作說明, value) = False) Then
                Me.SendPropertyChanging()
                Me._工作說明 = value
                Me.SendPropertyChanged("工作說明")
            End If
        End Set
    End Property

    <Column(Storage:="_領料部門", DbType:="NVarChar(8)")> _
    Public Property 領料部門() As String
        Get
            Return Me._領料部門
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._領料部門, value) = False) Then
                Me.SendPropertyChanging()
                Me._領料部門 = value
                Me.SendPropertyChanged("領料部門")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 年月 shares the Char(4) width and padding behavior of 應付月份.
    ''' </summary>
    <Column(Storage:="_年月", DbType:="Char(4)")> _
    Public Property 年月() As String
        Get
            Return Me._年月
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._年月, value) = False) Then
                Me.SendPropertyChanging()
                Me._年月 = value
                Me.SendPropertyChanged("年月")
            End If
        End Set
    End Property

    <Column(Storage:="_可採購", DbType:="Bit NOT NULL")> _
    Public Property 可採購() As Boolean
        Get
            Return Me._可採購
        End Get
        Set(ByVal value As Boolean)
            If ((Me._可採購 = value) = False) Then
                Me.SendPropertyChanging()
                Me._可採購 = value
                Me.SendPropertyChanged("可採購")
            End If
        End Set
    End Property

    <Column(Storage:="_可庫存", DbType:="Bit NOT NULL")> _
    Public Property 可庫存() As Boolean
        Get
            Return Me._可庫存
        End Get
        Set(ByVal value As Boolean)
            If ((Me._可庫存 = value) = False) Then
                Me.SendPropertyChanging()
                Me._可庫存 = value
                Me.SendPropertyChanged("可庫存")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The text in 條碼 is the input that Code128 encodes. VarChar(50) limits it to 50 single-byte
    ''' characters in the database.
    ''' </summary>
    <Column(Storage:="_條碼", DbType:="VarChar(50)")> _
    Public Property 條碼() As String
        Get
            Return Me._條碼
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._條碼, value) = False) Then
                Me.SendPropertyChanging()
                Me._條碼 = value
                Me.SendPropertyChanged("條碼")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 進度 raises PropertyChanged("進度") only. Bound controls showing 進度S rely on the Repaint
    ''' attribute on that property, not on a notification, to show the new label.
    ''' </summary>
    <Column(Storage:="_進度", DbType:="TinyInt NOT NULL")> _
    Public Property 進度() As Byte
        Get
            Return Me._進度
        End Get
        Set(ByVal value As Byte)
            If ((Me._進度 = value) = False) Then
                Me.SendPropertyChanging()
                Me._進度 = value
                Me.SendPropertyChanged("進度")
            End If
        End Set
    End Property

    <Column(Storage:="_品圖", DbType:="Bit NOT NULL")> _
    Public Property 品圖() As Boolean
        Get
            Return Me._品圖
        End Get
        Set(ByVal value As Boolean)
            If ((Me._品圖 = value) = False) Then
                Me.SendPropertyChanging()
                Me._品圖 = value
                Me.SendPropertyChanged("品圖")
            End If
        End Set
    End Property

    <Column(Storage:="_已對", DbType:="Bit NOT NULL")> _
    Public Property 已對() As Boolean
        Get
            Return Me._已對
        End Get
        Set(ByVal value As Boolean)
            If ((Me._已對 = value) = False) Then
                Me.SendPropertyChanging()
                Me._已對 = value
                Me.SendPropertyChanged("已對")
            End If
        End Set
    End Property

    <Column(Storage:="_到貨量", DbType:="Int NOT NULL")> _
    Public Property 到貨量() As Integer
        Get
            Return Me._到貨量
        End Get
        Set(ByVal value As Integer)
            If ((Me._到貨量 = value) = False) Then
                Me.SendPropertyChanging()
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
            If ((Me._在途量 = value) = False) Then
                Me.SendPropertyChanging()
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
            If ((Me._入庫量 = value) = False) Then
                Me.SendPropertyChanging()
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
            If ((Me._備品 = value) = False) Then
                Me.SendPropertyChanging()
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
            If ((Me._可付款 = value) = False) Then
                Me.SendPropertyChanging()
                Me._可付款 = value
                Me.SendPropertyChanged("可付款")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 發出日期 shares the minute-only SmallDateTime precision of 簽核日期.
    ''' </summary>
    <Column(Storage:="_發出日期", DbType:="SmallDateTime")> _
    Public Property 發出日期() As Date?
        Get
            Return Me._發出日期
        End Get
        Set(ByVal value As Date?)
            If (Me._發出日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._發出日期 = value
                Me.SendPropertyChanged("發出日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 單張價 is another NOT NULL Money column with four decimals. No display property in this class
    ''' formats it.
    ''' </summary>
    <Column(Storage:="_單張價", DbType:="Money NOT NULL")> _
    Public Property 單張價() As Decimal
        Get
            Return Me._單張價
        End Get
        Set(ByVal value As Decimal)
            If ((Me._單張價 = value) = False) Then
                Me.SendPropertyChanging()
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
            If ((Me._已付款 = value) = False) Then
                Me.SendPropertyChanging()
                Me._已付款 = value
                Me.SendPropertyChanged("已付款")
            End If
        End Set
    End Property

    <Column(Storage:="_付款廠代", DbType:="VarChar(8)")> _
    Public Property 付款廠代() As String
        Get
            Return Me._付款廠代
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._付款廠代, value) = False) Then
                Me.SendPropertyChanging()
                Me._付款廠代 = value
                Me.SendPropertyChanged("付款廠代")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(2) allows at most two characters in the database, so a longer string here fails or
    ''' is cut off on submit.
    ''' </summary>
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

    ''' <summary>
    ''' 選 has no Column attribute, so it is never loaded from or saved to the table. It always
    ''' starts False on every new or materialized instance.
    ''' </summary>
    Private m_選 As Boolean = False
    ''' <summary>
    ''' The setter assigns without raising PropertyChanged or PropertyChanging. Toggling 選 in code
    ''' does not refresh bound controls and never marks the entity as modified.
    ''' </summary>
    <ComponentModel.Bindable(True)> Public Property 選() As Boolean
        Get
            Return m_選
        End Get
        Set(ByVal value As Boolean)
            m_選 = value
        End Set
    End Property

    <ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
<ComponentModel.Bindable(True)> Public ReadOnly Property 簽核() As Boolean
        Get
            ' This returns True exactly when 簽核日期 holds a date. Clearing the date to Nothing makes
            ' it False. Only "簽核日期" is raised when the date changes, never "簽核".
            Return _簽核日期.HasValue
        End Get
    End Property

    <ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
<ComponentModel.Bindable(True)> Public ReadOnly Property 進度S() As String
        Get
            ' The stored byte is handed to Data_進度東莞, which supplies the display text. This
            ' property adds no formatting of its own.
            Return Data_進度東莞(_進度)
        End Get
    End Property

    <ComponentModel.Bindable(True)> Public ReadOnly Property 單價S() As String
        Get
            ' When this SYS flag is on, the price is shown without the currency suffix. Otherwise
            ' the first letter of the currency name is appended.
            If SYS.東莞_運行_啟用安全模式 Then
                ' With "#0.####;;", a positive price such as 12.5 gives "12.5", 3 gives "3", and
                ' 1.23456 is rounded to four places, giving "1.2346".
                Return 單價.ToString("#0.####;;")
            Else
                ' 帳款幣別 is cast to EI_中心幣別 and only the first character of its name is kept. A code
                ' with no named member prints as digits, so only its first digit would appear. The
                ' cast and Substring expect 帳款幣別 to hold a value.
                Dim sss As String = CType(帳款幣別, EI_中心幣別).ToString.Substring(0, 1)
                ' The suffix is separated by one space, so a price of 12.5 becomes "12.5 "
                ' followed by that single currency character.
                Return 單價.ToString("#0.####;;") & " " & sss
            End If
        End Get
    End Property
    
    <ComponentModel.Bindable(True)> Public ReadOnly Property 金額S() As String
        Get
            ' "#,0.####;;" adds the current culture's group separators, so 1234567.5 shows as
            ' "1,234,567.5" under a comma-grouping culture. Reading .Value requires 金額 to be set.
            Return 金額.Value.ToString("#,0.####;;")
        End Get
    End Property

    <ComponentModel.Bindable(True)> Public ReadOnly Property 數量S() As String
        Get
            ' The unit is passed through VFunction.IsNull with an empty default before it is
            ' joined to the quantity.
            Dim uu As String = VFunction.IsNull(單位, "")
            ' A quantity of 2.5 with unit "pcs" gives "2.5 pcs". The space is always inserted,
            ' even when the unit part is empty.
            Return 數量.ToString("#0.####;;") & " " & uu
        End Get
    End Property
    
    <ComponentModel.Bindable(True)> Public ReadOnly Property 稅別E() As E0_營業稅別
        Get
            ' The raw 稅別 byte is converted through Vic.Func.EnumParse into E0_營業稅別. Every read
            ' re-parses the byte, so the result always follows the stored value.
            Return Vic.Func.EnumParse(Of E0_營業稅別)(稅別)
        End Get
    End Property
    
    <ComponentModel.Bindable(True)> Public ReadOnly Property Code128() As String
        Get
            ' A new FontEncoder is built on each read, so the barcode string is recomputed from
            ' the current 條碼 every time the property is bound or read.
            Dim a As New FontEncoder
            ' The arguments 0 and False passed with 條碼 are fixed, so every row is encoded the same
            ' way, and only the barcode text varies.
            Return a.Code128(條碼, 0, False)
        End Get
    End Property

    <ComponentModel.Bindable(True)> <ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 是否本圖 As Boolean
        Get
            ' Each read opens its own DC611組件圖檔DataContext against VFunction.ConnString_圖庫 and
            ' disposes it at End Using. Binding this to many rows makes one image-database query
            ' per row per read.
            Using db00 As New DC611組件圖檔DataContext(VFunction.ConnString_圖庫)
                ' The row is matched on this entity's M1序號. SingleOrDefault yields Nothing when no
                ' image row exists and throws when more than one row shares that M1序號.
                Dim q00 = (From r In db00.M1圖檔 Where r.M1序號 = _M1序號).SingleOrDefault
                ' No matching image row means there is no image.
                If IsNothing(q00) Then Return False
                ' An image row whose 本圖 is Nothing also counts as having no image. True is
                ' returned only when a row exists and its 本圖 is set.
                If IsNothing(q00.本圖) Then Return False
                Return True
            End Using
        End Get
    End Property

    <ComponentModel.Bindable(True)> <ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> Public Property 本圖() As Data.Linq.Binary
        Get
            ' The getter repeats the lookup of 是否本圖 in a fresh context, so reading both properties
            ' costs two separate queries.
            Using db00 As New DC611組件圖檔DataContext(VFunction.ConnString_圖庫)
                Dim q00 = (From r In db00.M1圖檔 Where r.M1序號 = _M1序號).SingleOrDefault
                ' When no image row exists, the getter returns Nothing, the same as a row whose
                ' image is empty. Callers cannot tell the two apart here.
                If IsNothing(q00) Then Return Nothing
                Return q00.本圖
            End Using
        End Get
        Set(ByVal value As Data.Linq.Binary)
            ' The setter works in its own context, separate from whatever DataContext tracks this
            ' entity. Its write is committed on its own and does not wait for, or roll back with,
            ' that context's SubmitChanges.
            Using db00 As New DC611組件圖檔DataContext(VFunction.ConnString_圖庫)
                Dim q00 = (From r In db00.M1圖檔 Where r.M1序號 = _M1序號).SingleOrDefault
                ' When the image row is missing, a new M1圖檔 keyed by this M1序號 is queued for
                ' insert. The first assignment therefore creates the row, and later ones update
                ' it.
                If IsNothing(q00) Then
                    q00 = New frm.A1.DC611.M1圖檔
                    q00.M1序號 = _M1序號
                    db00.M1圖檔.InsertOnSubmit(q00)
                End If
                ' Assigning Nothing is written as is. On an existing row it clears the image, and
                ' on a missing row it inserts a row with no image, which 是否本圖 still reports as
                ' False.
                q00.本圖 = value
                ' Changes are submitted at once, inside the setter. No PropertyChanged is raised,
                ' so bound views of 本圖 or 是否本圖 refresh only through their Repaint attributes or a
                ' re-read.
                db00.SubmitChanges()
            End Using
        End Set
    End Property

End Class


End Namespace
