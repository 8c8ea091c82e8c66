' Maps each row of Acc32.VF46待收現金 to an object for LINQ to SQL, with one column-backed property
' per field and D42序號 as the only key column. Every mapped setter follows the same path. It
' compares the new value with the stored one and, only on a difference, raises PropertyChanging,
' stores the value, then raises PropertyChanged with the property name. This lets a DataContext
' track edits and lets bound controls refresh. Four more properties at the end have no Column
' attribute: they live only on each in-memory instance, are never loaded or saved, and change
' without any notification.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Linq.Expressions


Namespace DC68
    <Table(Name:="Acc32.VF46待收現金")> _
     Partial Public Class VF46待收現金
        Implements INotifyPropertyChanging, INotifyPropertyChanged
        ''' <summary>
        ''' One instance is shared by every object of this class and reused on every
        ''' PropertyChanging raise. It carries an empty property name, so a handler of that event
        ''' learns that some field on the row is about to change, but not which one.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Backing field for the key. Each mapped property has such a field named in its Column
        ''' Storage argument. LINQ to SQL fills these fields directly when loading a row, so the
        ''' setters and their events do not run for freshly queried objects.
        ''' </summary>
        Private _D42序號 As Integer

        Private _年 As String

        Private _年月 As String

        Private _應收月份 As String

        Private _可請款 As Boolean

        Private _結帳筆號 As Integer

        Private _沖銷序號 As Integer

        Private _收現金 As Boolean

        Private _轉請款 As Nullable(Of Boolean)

        Private _關帳 As Boolean

        Private _D11序號 As Integer

        Private _D12序號 As Integer

        Private _D14序號 As Integer

        Private _X42序號A As Nullable(Of Integer)

        Private _X42序號B As Nullable(Of Integer)

        Private _出貨日期 As Date

        Private _出貨單號 As Integer

        Private _出貨單號X As String

        Private _順序 As Integer

        Private _出貨數量 As Integer

        Private _請款數量 As Integer

        Private _請款單價 As Single

        Private _請款金額 As Decimal

        Private _備品 As Integer

        Private _出貨備註 As String

        Private _工單編號 As String

        Private _IDA As Nullable(Of Integer)

        Private _IDB As Nullable(Of Integer)

        Private _產品編號 As String

        Private _服務業務 As Integer

        Private _客戶代號 As String

        Private _客戶簡稱 As String

        Private _簡稱合 As String

        Private _訂單號碼 As String

        Private _批號 As String

        Private _客戶料號 As String

        Private _出貨簡稱 As String

        Private _稅別 As Byte

        Private _稅率 As Decimal

        Private _分帳 As Integer

        Private _币別 As String

        Private _匯率 As Nullable(Of Single)

        Private _未稅 As Nullable(Of Single)

        Private _稅额 As Nullable(Of Single)

        Private _总额 As Nullable(Of Single)

        ''' <summary>
        ''' Raised by SendPropertyChanging before a mapped field is overwritten. A LINQ to SQL
        ''' DataContext subscribes to it on entities that implement INotifyPropertyChanging, and
        ''' uses it as the moment to keep a copy of the original values.
        ''' </summary>
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        ''' <summary>
        ''' Raised only after the new value is stored, so a handler that reads the property back
        ''' sees the updated value.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Tests the event's hidden backing delegate first, so nothing is raised and no work is
        ''' done when no handler is attached. Every mapped setter calls it before writing its field.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Unlike the shared changing arguments, this builds a new PropertyChangedEventArgs on
        ''' every call, because each one carries the name of the property that changed. It is also
        ''' skipped when no handler is attached.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' This is the only column marked IsPrimaryKey. LINQ to SQL keys its identity cache on it
        ''' and uses it to find the row in UPDATE and DELETE statements. It does not accept a
        ''' changed key on an entity it already tracks.
        ''' </summary>
        <Column(Storage:="_D42序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
        Public Property D42序號() As Integer
            Get
                Return Me._D42序號
            End Get
            Set(ByVal value As Integer)
                ' Every mapped setter shares this shape. The equality guard means that assigning
                ' the current value raises no events, so an untouched row is not reported as
                ' edited. PropertyChanging must fire before the write, so the tracker can keep the
                ' old value, and PropertyChanged after it.
                If ((Me._D42序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._D42序號 = value
                    Me.SendPropertyChanged("D42序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Char(4) is fixed length, so SQL Server pads shorter values with spaces. For example,
        ''' "99" is read back as "99" followed by two spaces, and a later String.Equals against the
        ''' unpadded text counts as a change.
        ''' </summary>
        <Column(Storage:="_年", DbType:="Char(4)")> _
        Public Property 年() As String
            Get
                Return Me._年
            End Get
            Set(ByVal value As String)
                ' The shared String.Equals accepts Nothing on either side. Nothing against Nothing
                ' is equal and raises no events, while Nothing against an empty string counts as a
                ' change. The comparison is ordinal and case-sensitive.
                If (String.Equals(Me._年, value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._年 = value
                    Me.SendPropertyChanged("年")
                End If
            End Set
        End Property

        ''' <summary>
        ''' No NOT NULL here, so Nothing is saved as NULL. Values shorter than seven characters come
        ''' back space-padded, as with every Char column.
        ''' </summary>
        <Column(Storage:="_年月", DbType:="Char(7)")> _
        Public Property 年月() As String
            Get
                Return Me._年月
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._年月, value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._年月 = value
                    Me.SendPropertyChanged("年月")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The DbType and CanBeNull:=False both declare the column non-nullable, but the setter
        ''' still accepts Nothing. The NOT NULL rule is only enforced when the row reaches the
        ''' database.
        ''' </summary>
        <Column(Storage:="_應收月份", DbType:="Char(4) NOT NULL", CanBeNull:=False)> _
        Public Property 應收月份() As String
            Get
                Return Me._應收月份
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._應收月份, value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._應收月份 = value
                    Me.SendPropertyChanged("應收月份")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Bit NOT NULL maps to a plain Boolean, so a new instance starts as False, and that is
        ''' what gets saved if the property is never assigned.
        ''' </summary>
        <Column(Storage:="_可請款", DbType:="Bit NOT NULL")> _
        Public Property 可請款() As Boolean
            Get
                Return Me._可請款
            End Get
            Set(ByVal value As Boolean)
                If ((Me._可請款 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._可請款 = value
                    Me.SendPropertyChanged("可請款")
                End If
            End Set
        End Property

        <Column(Storage:="_結帳筆號", DbType:="Int NOT NULL")> _
        Public Property 結帳筆號() As Integer
            Get
                Return Me._結帳筆號
            End Get
            Set(ByVal value As Integer)
                If ((Me._結帳筆號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._結帳筆號 = value
                    Me.SendPropertyChanged("結帳筆號")
                End If
            End Set
        End Property

        <Column(Storage:="_沖銷序號", DbType:="Int NOT NULL")> _
        Public Property 沖銷序號() As Integer
            Get
                Return Me._沖銷序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._沖銷序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._沖銷序號 = value
                    Me.SendPropertyChanged("沖銷序號")
                End If
            End Set
        End Property

        <Column(Storage:="_收現金", DbType:="Bit NOT NULL")> _
        Public Property 收現金() As Boolean
            Get
                Return Me._收現金
            End Get
            Set(ByVal value As Boolean)
                If ((Me._收現金 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._收現金 = value
                    Me.SendPropertyChanged("收現金")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The Bit column allows NULL, so this property has three states: True, False and no value.
        ''' </summary>
        <Column(Storage:="_轉請款", DbType:="Bit")> _
        Public Property 轉請款() As Nullable(Of Boolean)
            Get
                Return Me._轉請款
            End Get
            Set(ByVal value As Nullable(Of Boolean))
                ' Nullable(Of T).Equals is True when both sides have no value and False when only
                ' one side does. So clearing a set value, or setting a cleared one, raises both
                ' events. Calling it on a nullable with no value does not throw.
                If (Me._轉請款.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._轉請款 = value
                    Me.SendPropertyChanged("轉請款")
                End If
            End Set
        End Property

        <Column(Storage:="_關帳", DbType:="Bit NOT NULL")> _
        Public Property 關帳() As Boolean
            Get
                Return Me._關帳
            End Get
            Set(ByVal value As Boolean)
                If ((Me._關帳 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._關帳 = value
                    Me.SendPropertyChanged("關帳")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Like every non-nullable Integer column here, a new instance holds 0, and that 0 is
        ''' written if the property is never assigned.
        ''' </summary>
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
        ''' Int without NOT NULL is held as Nullable(Of Integer), so a database NULL stays distinct
        ''' from 0.
        ''' </summary>
        <Column(Storage:="_X42序號A", DbType:="Int")> _
        Public Property X42序號A() As Nullable(Of Integer)
            Get
                Return Me._X42序號A
            End Get
            Set(ByVal value As Nullable(Of Integer))
                ' Worked case: the stored value has none and 0 is assigned. Equals returns False,
                ' so both events fire and the field becomes 0.
                If (Me._X42序號A.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._X42序號A = value
                    Me.SendPropertyChanged("X42序號A")
                End If
            End Set
        End Property

        <Column(Storage:="_X42序號B", DbType:="Int")> _
        Public Property X42序號B() As Nullable(Of Integer)
            Get
                Return Me._X42序號B
            End Get
            Set(ByVal value As Nullable(Of Integer))
                If (Me._X42序號B.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._X42序號B = value
                    Me.SendPropertyChanged("X42序號B")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SQL Server's date type keeps only the calendar day. Any time of day set here is dropped
        ''' on save, so the value read back can differ from the one assigned.
        ''' </summary>
        <Column(Storage:="_出貨日期", DbType:="Date NOT NULL")> _
        Public Property 出貨日期() As Date
            Get
                Return Me._出貨日期
            End Get
            Set(ByVal value As Date)
                ' Date's <> compares the full value including time. So 09:00 and 17:00 on the same
                ' day count as different and raise events, even though both save as the same day.
                If (Me._出貨日期 <> value) Then
                    Me.SendPropertyChanging()
                    Me._出貨日期 = value
                    Me.SendPropertyChanged("出貨日期")
                End If
            End Set
        End Property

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
        ''' NChar(10) is Unicode and fixed length, so shorter values come back padded with spaces to
        ''' ten characters.
        ''' </summary>
        <Column(Storage:="_出貨單號X", DbType:="NChar(10)")> _
        Public Property 出貨單號X() As String
            Get
                Return Me._出貨單號X
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._出貨單號X, value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._出貨單號X = value
                    Me.SendPropertyChanged("出貨單號X")
                End If
            End Set
        End Property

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
        ''' Real maps to Single, which keeps about seven significant digits. For example, 1234.567
        ''' survives, but 12345.678 comes back as 12345.68.
        ''' </summary>
        <Column(Storage:="_請款單價", DbType:="Real NOT NULL")> _
        Public Property 請款單價() As Single
            Get
                Return Me._請款單價
            End Get
            Set(ByVal value As Single)
                ' Single's = operator treats NaN as unequal to itself, so assigning NaN over a
                ' stored NaN still raises both events. 0.0 and -0.0 compare equal and raise none.
                If ((Me._請款單價 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._請款單價 = value
                    Me.SendPropertyChanged("請款單價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money keeps four decimal places, so a Decimal such as 1.23456 is saved as 1.2346.
        ''' </summary>
        <Column(Storage:="_請款金額", DbType:="Money NOT NULL")> _
        Public Property 請款金額() As Decimal
            Get
                Return Me._請款金額
            End Get
            Set(ByVal value As Decimal)
                ' Decimal's <> compares by value and ignores scale. A stored 1.0 and an assigned
                ' 1.00 are equal, so no events fire and the field keeps 1.0.
                If (Me._請款金額 <> value) Then
                    Me.SendPropertyChanging()
                    Me._請款金額 = value
                    Me.SendPropertyChanged("請款金額")
                End If
            End Set
        End Property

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

        ''' <summary>
        ''' A string longer than 50 characters is accepted by this setter but refused by the
        ''' database when the row is saved.
        ''' </summary>
        <Column(Storage:="_出貨備註", DbType:="NVarChar(50)")> _
        Public Property 出貨備註() As String
            Get
                Return Me._出貨備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._出貨備註, value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._出貨備註 = value
                    Me.SendPropertyChanged("出貨備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' VarChar is non-Unicode, so characters outside the column's code page may not survive the
        ''' round trip. The limit is 12 characters.
        ''' </summary>
        <Column(Storage:="_工單編號", DbType:="VarChar(12)")> _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._工單編號, value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._工單編號 = value
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property

        <Column(Storage:="_IDA", DbType:="Int")> _
        Public Property IDA() As Nullable(Of Integer)
            Get
                Return Me._IDA
            End Get
            Set(ByVal value As Nullable(Of Integer))
                If (Me._IDA.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._IDA = value
                    Me.SendPropertyChanged("IDA")
                End If
            End Set
        End Property

        <Column(Storage:="_IDB", DbType:="Int")> _
        Public Property IDB() As Nullable(Of Integer)
            Get
                Return Me._IDB
            End Get
            Set(ByVal value As Nullable(Of Integer))
                If (Me._IDB.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._IDB = value
                    Me.SendPropertyChanged("IDB")
                End If
            End Set
        End Property

        <Column(Storage:="_產品編號", DbType:="NVarChar(100)")> _
        Public Property 產品編號() As String
            Get
                Return Me._產品編號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._產品編號, value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._產品編號 = value
                    Me.SendPropertyChanged("產品編號")
                End If
            End Set
        End Property

        <Column(Storage:="_服務業務", DbType:="Int NOT NULL")> _
        Public Property 服務業務() As Integer
            Get
                Return Me._服務業務
            End Get
            Set(ByVal value As Integer)
                If ((Me._服務業務 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._服務業務 = value
                    Me.SendPropertyChanged("服務業務")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Non-nullable key-like text of up to eight non-Unicode characters. As with 應收月份, Nothing
        ''' is only rejected by the database.
        ''' </summary>
        <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶代號, value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(12) NOT NULL allows up to twelve Unicode characters. The same limit and null
        ''' rule apply to 簡稱合 and 出貨簡稱.
        ''' </summary>
        <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶簡稱, value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶簡稱 = value
                    Me.SendPropertyChanged("客戶簡稱")
                End If
            End Set
        End Property

        <Column(Storage:="_簡稱合", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 簡稱合() As String
            Get
                Return Me._簡稱合
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._簡稱合, value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._簡稱合 = value
                    Me.SendPropertyChanged("簡稱合")
                End If
            End Set
        End Property

        <Column(Storage:="_訂單號碼", DbType:="NVarChar(30)")> _
        Public Property 訂單號碼() As String
            Get
                Return Me._訂單號碼
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._訂單號碼, value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._訂單號碼 = value
                    Me.SendPropertyChanged("訂單號碼")
                End If
            End Set
        End Property

        <Column(Storage:="_批號", DbType:="NVarChar(30)")> _
        Public Property 批號() As String
            Get
                Return Me._批號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._批號, value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._批號 = value
                    Me.SendPropertyChanged("批號")
                End If
            End Set
        End Property

        <Column(Storage:="_客戶料號", DbType:="NVarChar(50)")> _
        Public Property 客戶料號() As String
            Get
                Return Me._客戶料號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶料號, value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶料號 = value
                    Me.SendPropertyChanged("客戶料號")
                End If
            End Set
        End Property

        <Column(Storage:="_出貨簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 出貨簡稱() As String
            Get
                Return Me._出貨簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._出貨簡稱, value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._出貨簡稱 = value
                    Me.SendPropertyChanged("出貨簡稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TinyInt holds 0 to 255, exactly Byte's range, so every Byte value fits this column.
        ''' </summary>
        <Column(Storage:="_稅別", DbType:="TinyInt NOT NULL")> _
        Public Property 稅別() As Byte
            Get
                Return Me._稅別
            End Get
            Set(ByVal value As Byte)
                If ((Me._稅別 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._稅別 = value
                    Me.SendPropertyChanged("稅別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal(5,2) keeps two decimals and at most three digits before the point, so 999.99 is
        ''' the largest value. A value such as 1000 makes the save fail with an overflow, and extra
        ''' decimals are rounded.
        ''' </summary>
        <Column(Storage:="_稅率", DbType:="Decimal(5,2) NOT NULL")> _
        Public Property 稅率() As Decimal
            Get
                Return Me._稅率
            End Get
            Set(ByVal value As Decimal)
                If (Me._稅率 <> value) Then
                    Me.SendPropertyChanging()
                    Me._稅率 = value
                    Me.SendPropertyChanged("稅率")
                End If
            End Set
        End Property

        <Column(Storage:="_分帳", DbType:="Int NOT NULL")> _
        Public Property 分帳() As Integer
            Get
                Return Me._分帳
            End Get
            Set(ByVal value As Integer)
                If ((Me._分帳 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._分帳 = value
                    Me.SendPropertyChanged("分帳")
                End If
            End Set
        End Property

        <Column(Storage:="_币別", DbType:="VarChar(3)")> _
        Public Property 币別() As String
            Get
                Return Me._币別
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._币別, value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._币別 = value
                    Me.SendPropertyChanged("币別")
                End If
            End Set
        End Property

        <Column(Storage:="_匯率", DbType:="Real")> _
        Public Property 匯率() As Nullable(Of Single)
            Get
                Return Me._匯率
            End Get
            Set(ByVal value As Nullable(Of Single))
                ' Nullable Equals boxes the argument and compares with Single.Equals, which,
                ' unlike =, treats NaN as equal to NaN. So assigning NaN over a stored NaN raises
                ' nothing here, whereas in 請款單價 it raises both events.
                If (Me._匯率.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._匯率 = value
                    Me.SendPropertyChanged("匯率")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 未稅, 稅额 and 总额 are each set on their own. No code here derives one of them from the
        ''' others or checks that they agree.
        ''' </summary>
        <Column(Storage:="_未稅", DbType:="Real")> _
        Public Property 未稅() As Nullable(Of Single)
            Get
                Return Me._未稅
            End Get
            Set(ByVal value As Nullable(Of Single))
                If (Me._未稅.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._未稅 = value
                    Me.SendPropertyChanged("未稅")
                End If
            End Set
        End Property

        <Column(Storage:="_稅额", DbType:="Real")> _
        Public Property 稅额() As Nullable(Of Single)
            Get
                Return Me._稅额
            End Get
            Set(ByVal value As Nullable(Of Single))
                If (Me._稅额.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._稅额 = value
                    Me.SendPropertyChanged("稅额")
                End If
            End Set
        End Property

        <Column(Storage:="_总额", DbType:="Real")> _
        Public Property 总额() As Nullable(Of Single)
            Get
                Return Me._总额
            End Get
            Set(ByVal value As Nullable(Of Single))
                If (Me._总额.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._总额 = value
                    Me.SendPropertyChanged("总额")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Has no Column attribute, so LINQ to SQL neither loads nor saves it. Every new or queried
        ''' instance starts as False.
        ''' </summary>
        Private m_check As Boolean = False


        ''' <summary>
        ''' Bindable marks the property for data binding, and RefreshProperties.Repaint asks a
        ''' property grid to redraw after an edit through its descriptor. The setter raises neither
        ''' event, so bound controls are not told of changes made in code, and the DataContext never
        ''' counts this property as an edit.
        ''' </summary>
        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
            Public Property 选() As Boolean
            Get
                Return m_check
            End Get
            Set(ByVal value As Boolean)
                m_check = value

            End Set
        End Property

        ''' <summary>
        ''' Starts at 0 on every new or queried instance. Like 选, it is held only on this object and
        ''' is lost when the object is discarded.
        ''' </summary>
        Private m_沖銷金額 As Decimal = 0
        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
       Public Property 沖銷金額() As Decimal
            Get
                Return m_沖銷金額
            End Get
            Set(ByVal value As Decimal)
                ' Stored without comparison or notification, so any Decimal, including a negative
                ' one, is taken as is.
                m_沖銷金額 = value

            End Set
        End Property
        Private m_折讓金額 As Decimal = 0
        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
       Public Property 折讓金額() As Decimal
            Get
                Return m_折讓金額
            End Get
            Set(ByVal value As Decimal)
                ' Same rule as 沖銷金額: stored without comparison or notification, and not persisted.
                m_折讓金額 = value

            End Set
        End Property

        ''' <summary>
        ''' Starts as an empty string rather than Nothing, so reads return a non-null string until
        ''' Nothing is explicitly assigned.
        ''' </summary>
        Private m_折讓原因 As String = ""
        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
       Public Property 折讓原因() As String
            Get
                Return m_折讓原因
            End Get
            Set(ByVal value As String)
                ' Accepts Nothing without complaint, after which the getter returns Nothing.
                m_折讓原因 = value

            End Set
        End Property
    End Class
End Namespace
