' Maps rows of the database object named in the TableAttribute onto a LINQ to SQL entity, with
' mapped properties for record keys, swipe times, holder and card details, seven blocks of per-day
' schedule columns, and minute totals. Each mapped property reads and writes a private field named
' by its Storage argument. LINQ to SQL fills those fields directly when it materializes a row,
' while setters called by other code run a fixed sequence: compare, raise PropertyChanging,
' assign, raise PropertyChanged. The two Protected Overridable senders near the end are the only
' places the events are raised, and the changing event is raised with one shared empty argument
' object. Three read-only properties at the end derive text and a sum from stored fields at read
' time; they have no column mapping and raise no events of their own.
Namespace DC36

''' <summary>
''' The Table name is the string LINQ to SQL puts into generated SQL for this entity, so renaming
''' the class leaves queries unchanged but editing this string does not. Bindable(True) marks the
''' type for data binding, and RefreshProperties.Repaint asks a designer or property grid to repaint
''' when a value changes. Implementing INotifyPropertyChanging lets a DataContext track edits
''' through events instead of keeping a copy of every loaded object.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Wag.W13刷卡明細週V"),
 Global.System.ComponentModel.Bindable(True),
 Global.System.ComponentModel.RefreshPropertiesAttribute(Global.System.ComponentModel.RefreshProperties.Repaint)>
Public Class W13刷卡明細週V
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One instance is shared by every object of this class and by every property, because the
    ''' changing event never names a property and fresh args per set would add nothing. It is
    ''' assigned only here. Listeners, including the LINQ to SQL change tracker, get an empty
    ''' PropertyName from this event and must not rely on it to tell which property is about to
    ''' change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Backing fields, one per mapped column, each named in the Storage argument of its property's
    ''' ColumnAttribute. LINQ to SQL writes loaded values straight into these fields, so loading a
    ''' row raises no events; only setters called afterwards do. Renaming a field without updating
    ''' its Storage string compiles but breaks the mapping when LINQ to SQL first reads it.
    ''' </summary>
    Private _W13序號 As Integer
    Private _W04序號週 As Integer
    Private _W07序號 As Integer
    ''' <summary>
    ''' String fields start as Nothing on a new instance, not as empty strings, until a row is
    ''' loaded or a setter runs.
    ''' </summary>
    Private _年度 As String
    Private _月份 As String
    Private _日期 As String
    ''' <summary>
    ''' Nullable because its Int column lacks NOT NULL: a database NULL arrives as Nothing rather
    ''' than 0, so callers must test HasValue before reading Value.
    ''' </summary>
    Private _星期 As System.Nullable(Of Integer)
    ''' <summary>
    ''' Non-nullable, unlike the swipe times after it, because its column is SmallDateTime NOT NULL.
    ''' A new instance holds Date.MinValue, which lies before the earliest SmallDateTime value, so
    ''' this must be set before such an instance is written. Both derived date-text properties at
    ''' the end read it.
    ''' </summary>
    Private _日期時間1 As Date
    ''' <summary>
    ''' The later swipe times are Nullable(Of Date) because their SmallDateTime columns allow NULL;
    ''' Nothing marks a slot with no recorded time. SmallDateTime keeps whole minutes, so seconds
    ''' set here are rounded away on a round trip through the database.
    ''' </summary>
    Private _下班1 As System.Nullable(Of Date)
    Private _上班2 As System.Nullable(Of Date)
    Private _下班2 As System.Nullable(Of Date)
    Private _上班3 As System.Nullable(Of Date)
    Private _日期時間3 As System.Nullable(Of Date)
    ''' <summary>
    ''' 外出 and 回來 come in two numbered pairs whose sides are independently nullable; nothing here
    ''' requires both sides of a pair to be set together, or one to precede the other.
    ''' </summary>
    Private _外出1 As System.Nullable(Of Date)
    Private _回來1 As System.Nullable(Of Date)
    Private _外出2 As System.Nullable(Of Date)
    Private _回來2 As System.Nullable(Of Date)
    Private _X01序號 As Integer
    Private _代號 As String
    Private _姓名 As String
    Private _部門 As String
    Private _卡片號碼 As String
    ''' <summary>
    ''' 發卡日期 is non-nullable while 回收日期 is nullable, and no code here ties the order of the two
    ''' dates.
    ''' </summary>
    Private _發卡日期 As Date
    Private _回收日期 As System.Nullable(Of Date)
    Private _週班別 As String
    ''' <summary>
    ''' Day slots 週0 through 週6 each hold the same nine fields, from 上班時間 to 工作日, making 63 schedule
    ''' fields. All are non-nullable value types, so a new instance has TimeSpan.Zero, 0 and False
    ''' in every slot until LINQ to SQL or a caller fills them.
    ''' </summary>
    Private _週0上班時間 As System.TimeSpan
    Private _週0下班時間 As System.TimeSpan
    Private _週0中間休息分鐘數 As Integer
    Private _週0時數 As Decimal
    Private _週0加班時段1起點 As System.TimeSpan
    Private _週0加班時段1倍率 As Decimal
    Private _週0加班時段2起點 As System.TimeSpan
    Private _週0加班時段2倍率 As Decimal
    Private _週0工作日 As Boolean
    Private _週1上班時間 As System.TimeSpan
    Private _週1下班時間 As System.TimeSpan
    Private _週1中間休息分鐘數 As Integer
    Private _週1時數 As Decimal
    Private _週1加班時段1起點 As System.TimeSpan
    Private _週1加班時段1倍率 As Decimal
    Private _週1加班時段2起點 As System.TimeSpan
    Private _週1加班時段2倍率 As Decimal
    Private _週1工作日 As Boolean
    Private _週2上班時間 As System.TimeSpan
    Private _週2下班時間 As System.TimeSpan
    Private _週2中間休息分鐘數 As Integer
    Private _週2時數 As Decimal
    Private _週2加班時段1起點 As System.TimeSpan
    Private _週2加班時段1倍率 As Decimal
    Private _週2加班時段2起點 As System.TimeSpan
    Private _週2加班時段2倍率 As Decimal
    Private _週2工作日 As Boolean
    Private _週3上班時間 As System.TimeSpan
    Private _週3下班時間 As System.TimeSpan
    Private _週3中間休息分鐘數 As Integer
    Private _週3時數 As Decimal
    Private _週3加班時段1起點 As System.TimeSpan
    Private _週3加班時段1倍率 As Decimal
    Private _週3加班時段2起點 As System.TimeSpan
    Private _週3加班時段2倍率 As Decimal
    Private _週3工作日 As Boolean
    Private _週4上班時間 As System.TimeSpan
    Private _週4下班時間 As System.TimeSpan
    Private _週4中間休息分鐘數 As Integer
    Private _週4時數 As Decimal
    Private _週4加班時段1起點 As System.TimeSpan
    Private _週4加班時段1倍率 As Decimal
    Private _週4加班時段2起點 As System.TimeSpan
    Private _週4加班時段2倍率 As Decimal
    Private _週4工作日 As Boolean
    Private _週5上班時間 As System.TimeSpan
    Private _週5下班時間 As System.TimeSpan
    Private _週5中間休息分鐘數 As Integer
    Private _週5時數 As Decimal
    Private _週5加班時段1起點 As System.TimeSpan
    Private _週5加班時段1倍率 As Decimal
    Private _週5加班時段2起點 As System.TimeSpan
    Private _週5加班時段2倍率 As Decimal
    Private _週5工作日 As Boolean
    Private _週6上班時間 As System.TimeSpan
    Private _週6下班時間 As System.TimeSpan
    Private _週6中間休息分鐘數 As Integer
    Private _週6時數 As Decimal
    Private _週6加班時段1起點 As System.TimeSpan
    Private _週6加班時段1倍率 As Decimal
    Private _週6加班時段2起點 As System.TimeSpan
    Private _週6加班時段2倍率 As Decimal
    Private _週6工作日 As Boolean
    Private _週時數 As Decimal
    Private _停用 As Boolean
    ''' <summary>
    ''' The minute counters are Int NOT NULL and start at 0. Only 加班分鐘數1 and 加班分鐘數2 feed a derived
    ''' value in this class, the 加班分鐘數 sum near the end.
    ''' </summary>
    Private _加班分鐘數1 As Integer
    Private _加班分鐘數2 As Integer
    Private _請假扣薪分鐘數 As Integer
    Private _請假半薪分鐘數 As Integer
    Private _請假給薪分鐘數 As Integer
    Private _遲到分鐘數 As Integer
    Private _早退分鐘數 As Integer
    Private _出勤分鐘數 As Integer
    Private _曠職分鐘數 As Integer

    ''' <summary>
    ''' Raised through SendPropertyChanging before a mapped field changes. VB declares a hidden
    ''' PropertyChangingEvent field for this event, which the sender tests for Nothing.
    ''' </summary>
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Raised through SendPropertyChanged after the field holds its new value, carrying the
    ''' property's name as a string literal that bound controls match against.
    ''' </summary>
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Parameterless constructor, which LINQ to SQL needs to create instances while materializing
    ''' rows; it sets no fields, so every column starts at its type's default.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Primary key: LINQ to SQL uses it to keep one tracked instance per row in a DataContext and
    ''' to locate the row for updates and deletes. Without IsDbGenerated the database does not
    ''' supply it, so the caller must set it before inserting. LINQ to SQL rejects a change to the
    ''' key of an instance it already tracks.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_W13序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)>
    Public Property W13序號() As Integer
        Get
            Return Me._W13序號
        End Get
        Set(value As Integer)
            ' Nothing is raised when the new value equals the current one, so repeated assignment
            ' of the same value, common with data binding, does not mark the entity as changed.
            ' For an Integer, 5 over 5 passes silently; 6 over 5 raises both events.
            If ((Me._W13序號 = value) = False) Then
                ' PropertyChanging must come before the assignment: the LINQ to SQL change tracker
                ' records original values when it sees this event, and raising it after the field
                ' changed would make the new value look original, so no update would be detected.
                Me.SendPropertyChanging()
                Me._W13序號 = value
                ' The name passed is a literal and has to stay identical to the property name; a
                ' misspelling compiles but leaves bound controls showing the old value.
                Me.SendPropertyChanged("W13序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' W04序號週 and W07序號 are Int NOT NULL columns stored as plain Integers; unlike W13序號 they are
    ''' not part of the key, so changing them on a tracked instance is an ordinary update.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_W04序號週", DbType:="Int NOT NULL")>
    Public Property W04序號週() As Integer
        Get
            Return Me._W04序號週
        End Get
        Set(value As Integer)
            If ((Me._W04序號週 = value) = False) Then
                Me.SendPropertyChanging()
                Me._W04序號週 = value
                Me.SendPropertyChanged("W04序號週")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_W07序號", DbType:="Int NOT NULL")>
    Public Property W07序號() As Integer
        Get
            Return Me._W07序號
        End Get
        Set(value As Integer)
            If ((Me._W07序號 = value) = False) Then
                Me.SendPropertyChanging()
                Me._W07序號 = value
                Me.SendPropertyChanged("W07序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 年度 is VarChar, a non-Unicode type, unlike the NVarChar columns further down, so characters
    ''' outside the database code page may not survive a write. The length of 7 is not checked by
    ''' the setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年度", DbType:="VarChar(7)")>
    Public Property 年度() As String
        Get
            Return Me._年度
        End Get
        Set(value As String)
            ' Strings use the shared String.Equals, which compares ordinally and accepts Nothing
            ' on either side. Nothing and an empty string count as different, so replacing Nothing
            ' with an empty string raises both events and is written as an empty string rather
            ' than NULL.
            If (String.Equals(Me._年度, value) = False) Then
                Me.SendPropertyChanging()
                Me._年度 = value
                Me.SendPropertyChanged("年度")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 月份 and 日期 are fixed-length Char columns: values read back are padded with trailing spaces to
    ''' 7 and 10 characters, so a shorter string assigned here differs, by String.Equals, from the
    ''' same text after a reload.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_月份", DbType:="Char(7)")>
    Public Property 月份() As String
        Get
            Return Me._月份
        End Get
        Set(value As String)
            If (String.Equals(Me._月份, value) = False) Then
                Me.SendPropertyChanging()
                Me._月份 = value
                Me.SendPropertyChanged("月份")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_日期", DbType:="Char(10)")>
    Public Property 日期() As String
        Get
            Return Me._日期
        End Get
        Set(value As String)
            If (String.Equals(Me._日期, value) = False) Then
                Me.SendPropertyChanging()
                Me._日期 = value
                Me.SendPropertyChanged("日期")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_星期", DbType:="Int")>
    Public Property 星期() As System.Nullable(Of Integer)
        Get
            Return Me._星期
        End Get
        Set(value As System.Nullable(Of Integer))
            ' Nullable values compare with Equals, which treats two Nothings as equal and Nothing
            ' against a value as different: Nothing over Nothing raises nothing, while Nothing to
            ' 3 or 3 to Nothing raises both events.
            If (Me._星期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._星期 = value
                Me.SendPropertyChanged("星期")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_日期時間1", DbType:="SmallDateTime NOT NULL")>
    Public Property 日期時間1() As Date
        Get
            Return Me._日期時間1
        End Get
        Set(value As Date)
            ' Date values compare with =, which looks only at ticks and ignores DateTimeKind, so
            ' assigning the same tick value with a different Kind raises no events and is not
            ' saved.
            If ((Me._日期時間1 = value) = False) Then
                Me.SendPropertyChanging()
                Me._日期時間1 = value
                Me.SendPropertyChanged("日期時間1")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_下班1", DbType:="SmallDateTime")>
    Public Property 下班1() As System.Nullable(Of Date)
        Get
            Return Me._下班1
        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._下班1.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._下班1 = value
                Me.SendPropertyChanged("下班1")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_上班2", DbType:="SmallDateTime")>
    Public Property 上班2() As System.Nullable(Of Date)
        Get
            Return Me._上班2
        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._上班2.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._上班2 = value
                Me.SendPropertyChanged("上班2")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_下班2", DbType:="SmallDateTime")>
    Public Property 下班2() As System.Nullable(Of Date)
        Get
            Return Me._下班2
        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._下班2.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._下班2 = value
                Me.SendPropertyChanged("下班2")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_上班3", DbType:="SmallDateTime")>
    Public Property 上班3() As System.Nullable(Of Date)
        Get
            Return Me._上班3
        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._上班3.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._上班3 = value
                Me.SendPropertyChanged("上班3")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Named like 日期時間1 but nullable, because its column allows NULL; the derived date-text
    ''' properties read only 日期時間1, not this.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_日期時間3", DbType:="SmallDateTime")>
    Public Property 日期時間3() As System.Nullable(Of Date)
        Get
            Return Me._日期時間3
        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._日期時間3.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._日期時間3 = value
                Me.SendPropertyChanged("日期時間3")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_外出1", DbType:="SmallDateTime")>
    Public Property 外出1() As System.Nullable(Of Date)
        Get
            Return Me._外出1
        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._外出1.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._外出1 = value
                Me.SendPropertyChanged("外出1")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_回來1", DbType:="SmallDateTime")>
    Public Property 回來1() As System.Nullable(Of Date)
        Get
            Return Me._回來1
        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._回來1.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._回來1 = value
                Me.SendPropertyChanged("回來1")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_外出2", DbType:="SmallDateTime")>
    Public Property 外出2() As System.Nullable(Of Date)
        Get
            Return Me._外出2
        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._外出2.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._外出2 = value
                Me.SendPropertyChanged("外出2")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_回來2", DbType:="SmallDateTime")>
    Public Property 回來2() As System.Nullable(Of Date)
        Get
            Return Me._回來2
        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._回來2.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._回來2 = value
                Me.SendPropertyChanged("回來2")
            End If
        End Set
    End Property

    ''' <summary>
    ''' X01序號 is mapped as a plain column with no association declared in this class, so any join on
    ''' it is written in queries.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X01序號", DbType:="Int NOT NULL")>
    Public Property X01序號() As Integer
        Get
            Return Me._X01序號
        End Get
        Set(value As Integer)
            If ((Me._X01序號 = value) = False) Then
                Me.SendPropertyChanging()
                Me._X01序號 = value
                Me.SendPropertyChanged("X01序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 代號 is the only NVarChar column here marked NOT NULL, and its mapping also says
    ''' CanBeNull:=False. The setter itself still accepts Nothing; only the mapping records that the
    ''' column disallows NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)>
    Public Property 代號() As String
        Get
            Return Me._代號
        End Get
        Set(value As String)
            If (String.Equals(Me._代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._代號 = value
                Me.SendPropertyChanged("代號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 姓名 and 部門 allow NULL, so Nothing is a normal value for them; lengths 12 and 50 are limits of
    ''' the columns and are not enforced by the setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_姓名", DbType:="NVarChar(12)")>
    Public Property 姓名() As String
        Get
            Return Me._姓名
        End Get
        Set(value As String)
            If (String.Equals(Me._姓名, value) = False) Then
                Me.SendPropertyChanging()
                Me._姓名 = value
                Me.SendPropertyChanged("姓名")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_部門", DbType:="NVarChar(50)")>
    Public Property 部門() As String
        Get
            Return Me._部門
        End Get
        Set(value As String)
            If (String.Equals(Me._部門, value) = False) Then
                Me.SendPropertyChanging()
                Me._部門 = value
                Me.SendPropertyChanged("部門")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 卡片號碼 is the other CanBeNull:=False string and is also Char(10), so values reloaded from the
    ''' database carry trailing-space padding, and comparisons against unpadded input have to allow
    ''' for it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_卡片號碼", DbType:="Char(10) NOT NULL", CanBeNull:=False)>
    Public Property 卡片號碼() As String
        Get
            Return Me._卡片號碼
        End Get
        Set(value As String)
            If (String.Equals(Me._卡片號碼, value) = False) Then
                Me.SendPropertyChanging()
                Me._卡片號碼 = value
                Me.SendPropertyChanged("卡片號碼")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 發卡日期 maps to the SQL Date type, which holds no time of day, so any time part set here is
    ''' dropped on the way to the database.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發卡日期", DbType:="Date NOT NULL")>
    Public Property 發卡日期() As Date
        Get
            Return Me._發卡日期
        End Get
        Set(value As Date)
            If ((Me._發卡日期 = value) = False) Then
                Me.SendPropertyChanging()
                Me._發卡日期 = value
                Me.SendPropertyChanged("發卡日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 回收日期 uses the same Date type but is nullable, and Nothing is kept as NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_回收日期", DbType:="Date")>
    Public Property 回收日期() As System.Nullable(Of Date)
        Get
            Return Me._回收日期
        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._回收日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._回收日期 = value
                Me.SendPropertyChanged("回收日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 週班別 is free text stored beside the seven day slots; nothing here derives the slots from it
    ''' or checks them against it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週班別", DbType:="NVarChar(20)")>
    Public Property 週班別() As String
        Get
            Return Me._週班別
        End Get
        Set(value As String)
            If (String.Equals(Me._週班別, value) = False) Then
                Me.SendPropertyChanging()
                Me._週班別 = value
                Me.SendPropertyChanged("週班別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Time NOT NULL maps to TimeSpan. SQL time covers a single day, so a negative TimeSpan or one
    ''' of 24 hours or more cannot be written even though the setter accepts it:
    ''' TimeSpan.FromHours(25) passes here and fails only at the database.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週0上班時間", DbType:="Time NOT NULL")>
    Public Property 週0上班時間() As System.TimeSpan
        Get
            Return Me._週0上班時間
        End Get
        Set(value As System.TimeSpan)
            If ((Me._週0上班時間 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週0上班時間 = value
                Me.SendPropertyChanged("週0上班時間")
            End If
        End Set
    End Property

    ''' <summary>
    ''' TimeSpan = compares ticks, so 17:30 and 17:30 plus one tick count as a change, while
    ''' re-entering the same time from a picker raises nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週0下班時間", DbType:="Time NOT NULL")>
    Public Property 週0下班時間() As System.TimeSpan
        Get
            Return Me._週0下班時間
        End Get
        Set(value As System.TimeSpan)
            If ((Me._週0下班時間 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週0下班時間 = value
                Me.SendPropertyChanged("週0下班時間")
            End If
        End Set
    End Property

    ''' <summary>
    ''' An Integer of minutes with no range check; the setter accepts negative values as readily as
    ''' positive ones.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週0中間休息分鐘數", DbType:="Int NOT NULL")>
    Public Property 週0中間休息分鐘數() As Integer
        Get
            Return Me._週0中間休息分鐘數
        End Get
        Set(value As Integer)
            If ((Me._週0中間休息分鐘數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週0中間休息分鐘數 = value
                Me.SendPropertyChanged("週0中間休息分鐘數")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallMoney maps to Decimal. Decimal = ignores scale, so assigning 8.00 over 8.0 raises no
    ''' events and the object keeps its old scale; SmallMoney itself keeps four decimal places.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週0時數", DbType:="SmallMoney NOT NULL")>
    Public Property 週0時數() As Decimal
        Get
            Return Me._週0時數
        End Get
        Set(value As Decimal)
            If ((Me._週0時數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週0時數 = value
                Me.SendPropertyChanged("週0時數")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Each overtime period is a start time plus a multiplier. The setter does not compare this
    ''' start with 週0下班時間 or with 週0加班時段2起點, so any ordering between them is left to callers.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週0加班時段1起點", DbType:="Time NOT NULL")>
    Public Property 週0加班時段1起點() As System.TimeSpan
        Get
            Return Me._週0加班時段1起點
        End Get
        Set(value As System.TimeSpan)
            If ((Me._週0加班時段1起點 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週0加班時段1起點 = value
                Me.SendPropertyChanged("週0加班時段1起點")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Multiplier stored as SmallMoney, so only four decimal places reach the database; 1.33335 set
    ''' here does not come back unchanged.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週0加班時段1倍率", DbType:="SmallMoney NOT NULL")>
    Public Property 週0加班時段1倍率() As Decimal
        Get
            Return Me._週0加班時段1倍率
        End Get
        Set(value As Decimal)
            If ((Me._週0加班時段1倍率 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週0加班時段1倍率 = value
                Me.SendPropertyChanged("週0加班時段1倍率")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Second overtime start, independent of the first in this class; both are TimeSpan.Zero on a
    ''' new instance.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週0加班時段2起點", DbType:="Time NOT NULL")>
    Public Property 週0加班時段2起點() As System.TimeSpan
        Get
            Return Me._週0加班時段2起點
        End Get
        Set(value As System.TimeSpan)
            If ((Me._週0加班時段2起點 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週0加班時段2起點 = value
                Me.SendPropertyChanged("週0加班時段2起點")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Second multiplier, SmallMoney like the first and 0 on a new instance until assigned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週0加班時段2倍率", DbType:="SmallMoney NOT NULL")>
    Public Property 週0加班時段2倍率() As Decimal
        Get
            Return Me._週0加班時段2倍率
        End Get
        Set(value As Decimal)
            If ((Me._週0加班時段2倍率 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週0加班時段2倍率 = value
                Me.SendPropertyChanged("週0加班時段2倍率")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL maps to Boolean, leaving no third state: a new instance reads False for every
    ''' 工作日 flag until loaded or set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週0工作日", DbType:="Bit NOT NULL")>
    Public Property 週0工作日() As Boolean
        Get
            Return Me._週0工作日
        End Get
        Set(value As Boolean)
            If ((Me._週0工作日 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週0工作日 = value
                Me.SendPropertyChanged("週0工作日")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 週1 begins the second of seven identical nine-column blocks. Each block's Storage strings,
    ''' field names and SendPropertyChanged literals carry its own digit, and a copied block that
    ''' misses one rename would store into or announce the wrong slot.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週1上班時間", DbType:="Time NOT NULL")>
    Public Property 週1上班時間() As System.TimeSpan
        Get
            Return Me._週1上班時間
        End Get
        Set(value As System.TimeSpan)
            If ((Me._週1上班時間 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週1上班時間 = value
                Me.SendPropertyChanged("週1上班時間")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週1下班時間", DbType:="Time NOT NULL")>
    Public Property 週1下班時間() As System.TimeSpan
        Get
            Return Me._週1下班時間
        End Get
        Set(value As System.TimeSpan)
            If ((Me._週1下班時間 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週1下班時間 = value
                Me.SendPropertyChanged("週1下班時間")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週1中間休息分鐘數", DbType:="Int NOT NULL")>
    Public Property 週1中間休息分鐘數() As Integer
        Get
            Return Me._週1中間休息分鐘數
        End Get
        Set(value As Integer)
            If ((Me._週1中間休息分鐘數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週1中間休息分鐘數 = value
                Me.SendPropertyChanged("週1中間休息分鐘數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週1時數", DbType:="SmallMoney NOT NULL")>
    Public Property 週1時數() As Decimal
        Get
            Return Me._週1時數
        End Get
        Set(value As Decimal)
            If ((Me._週1時數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週1時數 = value
                Me.SendPropertyChanged("週1時數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週1加班時段1起點", DbType:="Time NOT NULL")>
    Public Property 週1加班時段1起點() As System.TimeSpan
        Get
            Return Me._週1加班時段1起點
        End Get
        Set(value As System.TimeSpan)
            If ((Me._週1加班時段1起點 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週1加班時段1起點 = value
                Me.SendPropertyChanged("週1加班時段1起點")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週1加班時段1倍率", DbType:="SmallMoney NOT NULL")>
    Public Property 週1加班時段1倍率() As Decimal
        Get
            Return Me._週1加班時段1倍率
        End Get
        Set(value As Decimal)
            If ((Me._週1加班時段1倍率 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週1加班時段1倍率 = value
                Me.SendPropertyChanged("週1加班時段1倍率")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週1加班時段2起點", DbType:="Time NOT NULL")>
    Public Property 週1加班時段2起點() As System.TimeSpan
        Get
            Return Me._週1加班時段2起點
        End Get
        Set(value As System.TimeSpan)
            If ((Me._週1加班時段2起點 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週1加班時段2起點 = value
                Me.SendPropertyChanged("週1加班時段2起點")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週1加班時段2倍率", DbType:="SmallMoney NOT NULL")>
    Public Property 週1加班時段2倍率() As Decimal
        Get
            Return Me._週1加班時段2倍率
        End Get
        Set(value As Decimal)
            If ((Me._週1加班時段2倍率 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週1加班時段2倍率 = value
                Me.SendPropertyChanged("週1加班時段2倍率")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週1工作日", DbType:="Bit NOT NULL")>
    Public Property 週1工作日() As Boolean
        Get
            Return Me._週1工作日
        End Get
        Set(value As Boolean)
            If ((Me._週1工作日 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週1工作日 = value
                Me.SendPropertyChanged("週1工作日")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 週2 block. The digits 0 to 6 are part of the property names, so code choosing a slot by day
    ''' has to map a number onto these fixed names itself; no indexer or array over the slots exists
    ''' here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週2上班時間", DbType:="Time NOT NULL")>
    Public Property 週2上班時間() As System.TimeSpan
        Get
            Return Me._週2上班時間
        End Get
        Set(value As System.TimeSpan)
            If ((Me._週2上班時間 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週2上班時間 = value
                Me.SendPropertyChanged("週2上班時間")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週2下班時間", DbType:="Time NOT NULL")>
    Public Property 週2下班時間() As System.TimeSpan
        Get
            Return Me._週2下班時間
        End Get
        Set(value As System.TimeSpan)
            If ((Me._週2下班時間 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週2下班時間 = value
                Me.SendPropertyChanged("週2下班時間")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週2中間休息分鐘數", DbType:="Int NOT NULL")>
    Public Property 週2中間休息分鐘數() As Integer
        Get
            Return Me._週2中間休息分鐘數
        End Get
        Set(value As Integer)
            If ((Me._週2中間休息分鐘數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週2中間休息分鐘數 = value
                Me.SendPropertyChanged("週2中間休息分鐘數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週2時數", DbType:="SmallMoney NOT NULL")>
    Public Property 週2時數() As Decimal
        Get
            Return Me._週2時數
        End Get
        Set(value As Decimal)
            If ((Me._週2時數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週2時數 = value
                Me.SendPropertyChanged("週2時數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週2加班時段1起點", DbType:="Time NOT NULL")>
    Public Property 週2加班時段1起點() As System.TimeSpan
        Get
            Return Me._週2加班時段1起點
        End Get
        Set(value As System.TimeSpan)
            If ((Me._週2加班時段1起點 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週2加班時段1起點 = value
                Me.SendPropertyChanged("週2加班時段1起點")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週2加班時段1倍率", DbType:="SmallMoney NOT NULL")>
    Public Property 週2加班時段1倍率() As Decimal
        Get
            Return Me._週2加班時段1倍率
        End Get
        Set(value As Decimal)
            If ((Me._週2加班時段1倍率 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週2加班時段1倍率 = value
                Me.SendPropertyChanged("週2加班時段1倍率")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週2加班時段2起點", DbType:="Time NOT NULL")>
    Public Property 週2加班時段2起點() As System.TimeSpan
        Get
            Return Me._週2加班時段2起點
        End Get
        Set(value As System.TimeSpan)
            If ((Me._週2加班時段2起點 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週2加班時段2起點 = value
                Me.SendPropertyChanged("週2加班時段2起點")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週2加班時段2倍率", DbType:="SmallMoney NOT NULL")>
    Public Property 週2加班時段2倍率() As Decimal
        Get
            Return Me._週2加班時段2倍率
        End Get
        Set(value As Decimal)
            If ((Me._週2加班時段2倍率 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週2加班時段2倍率 = value
                Me.SendPropertyChanged("週2加班時段2倍率")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週2工作日", DbType:="Bit NOT NULL")>
    Public Property 週2工作日() As Boolean
        Get
            Return Me._週2工作日
        End Get
        Set(value As Boolean)
            If ((Me._週2工作日 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週2工作日 = value
                Me.SendPropertyChanged("週2工作日")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 週3 block. As in every slot, all nine columns are NOT NULL, so there is no way to mark a
    ''' value unknown: 0, TimeSpan.Zero and False stand both for unset and for a real zero.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週3上班時間", DbType:="Time NOT NULL")>
    Public Property 週3上班時間() As System.TimeSpan
        Get
            Return Me._週3上班時間
        End Get
        Set(value As System.TimeSpan)
            If ((Me._週3上班時間 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週3上班時間 = value
                Me.SendPropertyChanged("週3上班時間")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週3下班時間", DbType:="Time NOT NULL")>
    Public Property 週3下班時間() As System.TimeSpan
        Get
            Return Me._週3下班時間
        End Get
        Set(value As System.TimeSpan)
            If ((Me._週3下班時間 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週3下班時間 = value
                Me.SendPropertyChanged("週3下班時間")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週3中間休息分鐘數", DbType:="Int NOT NULL")>
    Public Property 週3中間休息分鐘數() As Integer
        Get
            Return Me._週3中間休息分鐘數
        End Get
        Set(value As Integer)
            If ((Me._週3中間休息分鐘數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週3中間休息分鐘數 = value
                Me.SendPropertyChanged("週3中間休息分鐘數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週3時數", DbType:="SmallMoney NOT NULL")>
    Public Property 週3時數() As Decimal
        Get
            Return Me._週3時數
        End Get
        Set(value As Decimal)
            If ((Me._週3時數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週3時數 = value
                Me.SendPropertyChanged("週3時數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週3加班時段1起點", DbType:="Time NOT NULL")>
    Public Property 週3加班時段1起點() As System.TimeSpan
        Get
            Return Me._週3加班時段1起點
        End Get
        Set(value As System.TimeSpan)
            If ((Me._週3加班時段1起點 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週3加班時段1起點 = value
                Me.SendPropertyChanged("週3加班時段1起點")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週3加班時段1倍率", DbType:="SmallMoney NOT NULL")>
    Public Property 週3加班時段1倍率() As Decimal
        Get
            Return Me._週3加班時段1倍率
        End Get
        Set(value As Decimal)
            If ((Me._週3加班時段1倍率 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週3加班時段1倍率 = value
                Me.SendPropertyChanged("週3加班時段1倍率")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週3加班時段2起點", DbType:="Time NOT NULL")>
    Public Property 週3加班時段2起點() As System.TimeSpan
        Get
            Return Me._週3加班時段2起點
        End Get
        Set(value As System.TimeSpan)
            If ((Me._週3加班時段2起點 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週3加班時段2起點 = value
                Me.SendPropertyChanged("週3加班時段2起點")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週3加班時段2倍率", DbType:="SmallMoney NOT NULL")>
    Public Property 週3加班時段2倍率() As Decimal
        Get
            Return Me._週3加班時段2倍率
        End Get
        Set(value As Decimal)
            If ((Me._週3加班時段2倍率 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週3加班時段2倍率 = value
                Me.SendPropertyChanged("週3加班時段2倍率")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週3工作日", DbType:="Bit NOT NULL")>
    Public Property 週3工作日() As Boolean
        Get
            Return Me._週3工作日
        End Get
        Set(value As Boolean)
            If ((Me._週3工作日 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週3工作日 = value
                Me.SendPropertyChanged("週3工作日")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 週4 block. Setting several of its properties in turn raises one PropertyChanging and
    ''' PropertyChanged pair per changed property, not one for the block, so a listener that
    ''' recalculates on each event may run up to nine times.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週4上班時間", DbType:="Time NOT NULL")>
    Public Property 週4上班時間() As System.TimeSpan
        Get
            Return Me._週4上班時間
        End Get
        Set(value As System.TimeSpan)
            If ((Me._週4上班時間 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週4上班時間 = value
                Me.SendPropertyChanged("週4上班時間")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週4下班時間", DbType:="Time NOT NULL")>
    Public Property 週4下班時間() As System.TimeSpan
        Get
            Return Me._週4下班時間
        End Get
        Set(value As System.TimeSpan)
            If ((Me._週4下班時間 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週4下班時間 = value
                Me.SendPropertyChanged("週4下班時間")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週4中間休息分鐘數", DbType:="Int NOT NULL")>
    Public Property 週4中間休息分鐘數() As Integer
        Get
            Return Me._週4中間休息分鐘數
        End Get
        Set(value As Integer)
            If ((Me._週4中間休息分鐘數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週4中間休息分鐘數 = value
                Me.SendPropertyChanged("週4中間休息分鐘數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週4時數", DbType:="SmallMoney NOT NULL")>
    Public Property 週4時數() As Decimal
        Get
            Return Me._週4時數
        End Get
        Set(value As Decimal)
            If ((Me._週4時數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週4時數 = value
                Me.SendPropertyChanged("週4時數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週4加班時段1起點", DbType:="Time NOT NULL")>
    Public Property 週4加班時段1起點() As System.TimeSpan
        Get
            Return Me._週4加班時段1起點
        End Get
        Set(value As System.TimeSpan)
            If ((Me._週4加班時段1起點 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週4加班時段1起點 = value
                Me.SendPropertyChanged("週4加班時段1起點")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週4加班時段1倍率", DbType:="SmallMoney NOT NULL")>
    Public Property 週4加班時段1倍率() As Decimal
        Get
            Return Me._週4加班時段1倍率
        End Get
        Set(value As Decimal)
            If ((Me._週4加班時段1倍率 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週4加班時段1倍率 = value
                Me.SendPropertyChanged("週4加班時段1倍率")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週4加班時段2起點", DbType:="Time NOT NULL")>
    Public Property 週4加班時段2起點() As System.TimeSpan
        Get
            Return Me._週4加班時段2起點
        End Get
        Set(value As System.TimeSpan)
            If ((Me._週4加班時段2起點 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週4加班時段2起點 = value
                Me.SendPropertyChanged("週4加班時段2起點")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週4加班時段2倍率", DbType:="SmallMoney NOT NULL")>
    Public Property 週4加班時段2倍率() As Decimal
        Get
            Return Me._週4加班時段2倍率
        End Get
        Set(value As Decimal)
            If ((Me._週4加班時段2倍率 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週4加班時段2倍率 = value
                Me.SendPropertyChanged("週4加班時段2倍率")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週4工作日", DbType:="Bit NOT NULL")>
    Public Property 週4工作日() As Boolean
        Get
            Return Me._週4工作日
        End Get
        Set(value As Boolean)
            If ((Me._週4工作日 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週4工作日 = value
                Me.SendPropertyChanged("週4工作日")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 週5 block. Each property is mapped on its own, so a LINQ to SQL update sends only the slot
    ''' columns whose values changed, not the whole block.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週5上班時間", DbType:="Time NOT NULL")>
    Public Property 週5上班時間() As System.TimeSpan
        Get
            Return Me._週5上班時間
        End Get
        Set(value As System.TimeSpan)
            If ((Me._週5上班時間 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週5上班時間 = value
                Me.SendPropertyChanged("週5上班時間")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週5下班時間", DbType:="Time NOT NULL")>
    Public Property 週5下班時間() As System.TimeSpan
        Get
            Return Me._週5下班時間
        End Get
        Set(value As System.TimeSpan)
            If ((Me._週5下班時間 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週5下班時間 = value
                Me.SendPropertyChanged("週5下班時間")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週5中間休息分鐘數", DbType:="Int NOT NULL")>
    Public Property 週5中間休息分鐘數() As Integer
        Get
            Return Me._週5中間休息分鐘數
        End Get
        Set(value As Integer)
            If ((Me._週5中間休息分鐘數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週5中間休息分鐘數 = value
                Me.SendPropertyChanged("週5中間休息分鐘數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週5時數", DbType:="SmallMoney NOT NULL")>
    Public Property 週5時數() As Decimal
        Get
            Return Me._週5時數
        End Get
        Set(value As Decimal)
            If ((Me._週5時數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週5時數 = value
                Me.SendPropertyChanged("週5時數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週5加班時段1起點", DbType:="Time NOT NULL")>
    Public Property 週5加班時段1起點() As System.TimeSpan
        Get
            Return Me._週5加班時段1起點
        End Get
        Set(value As System.TimeSpan)
            If ((Me._週5加班時段1起點 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週5加班時段1起點 = value
                Me.SendPropertyChanged("週5加班時段1起點")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週5加班時段1倍率", DbType:="SmallMoney NOT NULL")>
    Public Property 週5加班時段1倍率() As Decimal
        Get
            Return Me._週5加班時段1倍率
        End Get
        Set(value As Decimal)
            If ((Me._週5加班時段1倍率 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週5加班時段1倍率 = value
                Me.SendPropertyChanged("週5加班時段1倍率")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週5加班時段2起點", DbType:="Time NOT NULL")>
    Public Property 週5加班時段2起點() As System.TimeSpan
        Get
            Return Me._週5加班時段2起點
        End Get
        Set(value As System.TimeSpan)
            If ((Me._週5加班時段2起點 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週5加班時段2起點 = value
                Me.SendPropertyChanged("週5加班時段2起點")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週5加班時段2倍率", DbType:="SmallMoney NOT NULL")>
    Public Property 週5加班時段2倍率() As Decimal
        Get
            Return Me._週5加班時段2倍率
        End Get
        Set(value As Decimal)
            If ((Me._週5加班時段2倍率 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週5加班時段2倍率 = value
                Me.SendPropertyChanged("週5加班時段2倍率")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週5工作日", DbType:="Bit NOT NULL")>
    Public Property 週5工作日() As Boolean
        Get
            Return Me._週5工作日
        End Get
        Set(value As Boolean)
            If ((Me._週5工作日 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週5工作日 = value
                Me.SendPropertyChanged("週5工作日")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 週6 closes the last block; an eighth slot would need new fields, Storage strings and name
    ''' literals in the same pattern.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週6上班時間", DbType:="Time NOT NULL")>
    Public Property 週6上班時間() As System.TimeSpan
        Get
            Return Me._週6上班時間
        End Get
        Set(value As System.TimeSpan)
            If ((Me._週6上班時間 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週6上班時間 = value
                Me.SendPropertyChanged("週6上班時間")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週6下班時間", DbType:="Time NOT NULL")>
    Public Property 週6下班時間() As System.TimeSpan
        Get
            Return Me._週6下班時間
        End Get
        Set(value As System.TimeSpan)
            If ((Me._週6下班時間 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週6下班時間 = value
                Me.SendPropertyChanged("週6下班時間")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週6中間休息分鐘數", DbType:="Int NOT NULL")>
    Public Property 週6中間休息分鐘數() As Integer
        Get
            Return Me._週6中間休息分鐘數
        End Get
        Set(value As Integer)
            If ((Me._週6中間休息分鐘數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週6中間休息分鐘數 = value
                Me.SendPropertyChanged("週6中間休息分鐘數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週6時數", DbType:="SmallMoney NOT NULL")>
    Public Property 週6時數() As Decimal
        Get
            Return Me._週6時數
        End Get
        Set(value As Decimal)
            If ((Me._週6時數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週6時數 = value
                Me.SendPropertyChanged("週6時數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週6加班時段1起點", DbType:="Time NOT NULL")>
    Public Property 週6加班時段1起點() As System.TimeSpan
        Get
            Return Me._週6加班時段1起點
        End Get
        Set(value As System.TimeSpan)
            If ((Me._週6加班時段1起點 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週6加班時段1起點 = value
                Me.SendPropertyChanged("週6加班時段1起點")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週6加班時段1倍率", DbType:="SmallMoney NOT NULL")>
    Public Property 週6加班時段1倍率() As Decimal
        Get
            Return Me._週6加班時段1倍率
        End Get
        Set(value As Decimal)
            If ((Me._週6加班時段1倍率 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週6加班時段1倍率 = value
                Me.SendPropertyChanged("週6加班時段1倍率")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週6加班時段2起點", DbType:="Time NOT NULL")>
    Public Property 週6加班時段2起點() As System.TimeSpan
        Get
            Return Me._週6加班時段2起點
        End Get
        Set(value As System.TimeSpan)
            If ((Me._週6加班時段2起點 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週6加班時段2起點 = value
                Me.SendPropertyChanged("週6加班時段2起點")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週6加班時段2倍率", DbType:="SmallMoney NOT NULL")>
    Public Property 週6加班時段2倍率() As Decimal
        Get
            Return Me._週6加班時段2倍率
        End Get
        Set(value As Decimal)
            If ((Me._週6加班時段2倍率 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週6加班時段2倍率 = value
                Me.SendPropertyChanged("週6加班時段2倍率")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週6工作日", DbType:="Bit NOT NULL")>
    Public Property 週6工作日() As Boolean
        Get
            Return Me._週6工作日
        End Get
        Set(value As Boolean)
            If ((Me._週6工作日 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週6工作日 = value
                Me.SendPropertyChanged("週6工作日")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 週時數 is its own column; nothing in this class computes it from, or checks it against, the
    ''' seven per-day 時數 values.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週時數", DbType:="SmallMoney NOT NULL")>
    Public Property 週時數() As Decimal
        Get
            Return Me._週時數
        End Get
        Set(value As Decimal)
            If ((Me._週時數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._週時數 = value
                Me.SendPropertyChanged("週時數")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 停用 is a Bit NOT NULL flag; this class neither filters on it nor changes behaviour because of
    ''' it, so queries must test it themselves.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_停用", DbType:="Bit NOT NULL")>
    Public Property 停用() As Boolean
        Get
            Return Me._停用
        End Get
        Set(value As Boolean)
            If ((Me._停用 = value) = False) Then
                Me.SendPropertyChanging()
                Me._停用 = value
                Me.SendPropertyChanged("停用")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 加班分鐘數1 and 加班分鐘數2 are stored separately and read together through 加班分鐘數. Changing either
    ''' raises PropertyChanged only under its own name, never under 加班分鐘數.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_加班分鐘數1", DbType:="Int NOT NULL")>
    Public Property 加班分鐘數1() As Integer
        Get
            Return Me._加班分鐘數1
        End Get
        Set(value As Integer)
            If ((Me._加班分鐘數1 = value) = False) Then
                Me.SendPropertyChanging()
                Me._加班分鐘數1 = value
                Me.SendPropertyChanged("加班分鐘數1")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_加班分鐘數2", DbType:="Int NOT NULL")>
    Public Property 加班分鐘數2() As Integer
        Get
            Return Me._加班分鐘數2
        End Get
        Set(value As Integer)
            If ((Me._加班分鐘數2 = value) = False) Then
                Me.SendPropertyChanging()
                Me._加班分鐘數2 = value
                Me.SendPropertyChanged("加班分鐘數2")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The three 請假 counters are separate Int columns; nothing here sums them or checks them
    ''' against 出勤分鐘數.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_請假扣薪分鐘數", DbType:="Int NOT NULL")>
    Public Property 請假扣薪分鐘數() As Integer
        Get
            Return Me._請假扣薪分鐘數
        End Get
        Set(value As Integer)
            If ((Me._請假扣薪分鐘數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._請假扣薪分鐘數 = value
                Me.SendPropertyChanged("請假扣薪分鐘數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_請假半薪分鐘數", DbType:="Int NOT NULL")>
    Public Property 請假半薪分鐘數() As Integer
        Get
            Return Me._請假半薪分鐘數
        End Get
        Set(value As Integer)
            If ((Me._請假半薪分鐘數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._請假半薪分鐘數 = value
                Me.SendPropertyChanged("請假半薪分鐘數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_請假給薪分鐘數", DbType:="Int NOT NULL")>
    Public Property 請假給薪分鐘數() As Integer
        Get
            Return Me._請假給薪分鐘數
        End Get
        Set(value As Integer)
            If ((Me._請假給薪分鐘數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._請假給薪分鐘數 = value
                Me.SendPropertyChanged("請假給薪分鐘數")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 遲到分鐘數 and 早退分鐘數 accept any Integer, negative included; the setter checks only whether the
    ''' value changed.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_遲到分鐘數", DbType:="Int NOT NULL")>
    Public Property 遲到分鐘數() As Integer
        Get
            Return Me._遲到分鐘數
        End Get
        Set(value As Integer)
            If ((Me._遲到分鐘數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._遲到分鐘數 = value
                Me.SendPropertyChanged("遲到分鐘數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_早退分鐘數", DbType:="Int NOT NULL")>
    Public Property 早退分鐘數() As Integer
        Get
            Return Me._早退分鐘數
        End Get
        Set(value As Integer)
            If ((Me._早退分鐘數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._早退分鐘數 = value
                Me.SendPropertyChanged("早退分鐘數")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 出勤分鐘數 is stored as given, not derived from the swipe times or the day slots in this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出勤分鐘數", DbType:="Int NOT NULL")>
    Public Property 出勤分鐘數() As Integer
        Get
            Return Me._出勤分鐘數
        End Get
        Set(value As Integer)
            If ((Me._出勤分鐘數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._出勤分鐘數 = value
                Me.SendPropertyChanged("出勤分鐘數")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 曠職分鐘數 is the last mapped column; after it come only the event helpers and the unmapped
    ''' derived properties.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_曠職分鐘數", DbType:="Int NOT NULL")>
    Public Property 曠職分鐘數() As Integer
        Get
            Return Me._曠職分鐘數
        End Get
        Set(value As Integer)
            If ((Me._曠職分鐘數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._曠職分鐘數 = value
                Me.SendPropertyChanged("曠職分鐘數")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Called by every setter before its field changes. Being Protected Overridable lets a subclass
    ''' add work around the event, but an override that skips the base call stops LINQ to SQL from
    ''' seeing the change.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the delegate field VB generates for the event; testing it skips
        ' the raise when nothing has subscribed, such as a new instance no DataContext or control
        ' is attached to.
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            ' Always the shared args with an empty name, whichever property is about to change.
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Called by every setter after the assignment with that property's name; listeners depend on
    ''' the changing, assign, changed order.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            ' A new PropertyChangedEventArgs is built per call because, unlike the shared changing
            ' args, it carries the property name.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Unmapped read-only display text. LINQ to SQL neither loads nor saves it, and using it inside
    ''' a query translated to SQL fails, so filters belong on 日期時間1.
    ''' </summary>
    Public ReadOnly Property 日期週() As String
        Get
            ' The custom format writes the date with literal hyphens and the current culture's
            ' abbreviated day name in parentheses, then removes every occurrence of 星期. If a
            ' culture's abbreviated name for a day were 星期一, the text would end in (一); in a
            ' culture without that substring, such as en-US, the name stays as it is, for example
            ' (Mon). A new instance formats Date.MinValue.
            Return 日期時間1.ToString("yyyy-MM-dd (ddd)").Replace("星期", "")
        End Get
    End Property

    ''' <summary>
    ''' Shorter variant showing only the day of month and the day name.
    ''' </summary>
    Public ReadOnly Property 日期週dd() As String
        Get
            ' dd pads the day to two digits, so the ninth gives 09 before the day name; the same
            ' 星期 removal applies as in 日期週.
            Return 日期時間1.ToString("dd (ddd)").Replace("星期", "")
        End Get
    End Property

    ''' <summary>
    ''' Unmapped sum of the two overtime counters, computed on each read so it is never stale,
    ''' though no PropertyChanged event names it.
    ''' </summary>
    Public ReadOnly Property 加班分鐘數() As Integer
        Get
            ' Integer addition: 90 plus 30 gives 120. Under VB's default overflow checking, a sum
            ' beyond Integer.MaxValue throws OverflowException rather than wrapping.
            Return _加班分鐘數1 + _加班分鐘數2
        End Get
    End Property

End Class
End Namespace
