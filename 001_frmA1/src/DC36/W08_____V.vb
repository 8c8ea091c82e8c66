' Maps each row of the database object Wag.W08指定上班週V onto one object for LINQ to SQL. Each private
' field holds one column, and the public property that wraps it is tied to that field through the
' Storage name in its Column attribute. The columns fall into three parts: a header led by the
' sole primary key W08序號, seven groups named 週0 to 週6 that each hold the same nine columns, and a
' closing set of 週時數, 停用 and 離職日期. Every setter runs the same steps in order: compare with the
' held value, call SendPropertyChanging, store the new value, then call SendPropertyChanged with
' the property's own name. That order lets a tracking DataContext capture the original values
' before an edit lands, and those captured values feed the later update. No property computes,
' checks or adjusts any other column, so each one changes on its own.
Namespace DC36
''' <summary>
''' The Name binds the class to this schema-qualified object. LINQ to SQL builds its queries and any
''' insert, update or delete statements against this name, so it must match the database exactly.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Wag.W08指定上班週V")>  _
Public Class W08指定上班週V
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One shared instance with an empty property name serves every PropertyChanging raise, so no
    ''' argument object is allocated per change. Because of this, a listener learns only that some
    ''' column is about to change, not which one.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    ''' <summary>
    ''' Backs the only column marked as primary key. A DataContext uses this value to find the row
    ''' in its identity cache and in the WHERE clause it builds for updates and deletes. Two objects
    ''' loaded with the same value through one DataContext therefore resolve to the same instance.
    ''' </summary>
    Private _W08序號 As Integer
    
    ''' <summary>
    ''' Int NOT NULL but not part of the key, so this mapping lets several rows share a value. An
    ''' object that never assigns it carries the Integer default of 0.
    ''' </summary>
    Private _X01序號 As Integer
    
    ''' <summary>
    ''' NVarChar(8) NOT NULL, and the property also sets CanBeNull false, so LINQ to SQL expects a
    ''' non-Nothing string here when it submits. A string longer than eight characters does not fit
    ''' the column.
    ''' </summary>
    Private _代號 As String
    
    ''' <summary>
    ''' Unlike 代號, this column has no NOT NULL, so a loaded row can leave the field as Nothing and
    ''' readers must allow for that.
    ''' </summary>
    Private _姓名 As String
    
    ''' <summary>
    ''' Fifty characters wide, compared with eight for 代號 and twelve for 姓名. These limits exist only
    ''' in DbType, so nothing in this class rejects an overlong string before the database sees it.
    ''' </summary>
    Private _部門 As String
    
    ''' <summary>
    ''' Maps to a SQL date column, which stores only the day. The Date held here can still carry a
    ''' time of day if code assigns one.
    ''' </summary>
    Private _起始日期 As Date
    
    ''' <summary>
    ''' Another non-key Int NOT NULL column. A new object submits 0 here unless code assigns a
    ''' value.
    ''' </summary>
    Private _W04序號週 As Integer
    
    ''' <summary>
    ''' Nullable NVarChar(20), so the default of Nothing is a storable value here, whereas 代號
    ''' forbids it.
    ''' </summary>
    Private _週班別 As String
    
    ''' <summary>
    ''' First of the nine 週0 fields. The groups 週1 to 週6 repeat the same names, types and column
    ''' declarations, and only the digit in each name tells the seven groups apart.
    ''' </summary>
    Private _週0上班時間 As System.TimeSpan
    
    ''' <summary>
    ''' Nothing here requires this to be later than 週0上班時間. Any two time values are accepted in
    ''' either order, for example 22:00 and 06:00.
    ''' </summary>
    Private _週0下班時間 As System.TimeSpan
    
    ''' <summary>
    ''' Int NOT NULL. An unassigned field is 0, and the class neither caps it nor checks it against
    ''' the span between the two times above.
    ''' </summary>
    Private _週0中間休息分鐘數 As Integer
    
    ''' <summary>
    ''' SmallMoney NOT NULL holds at most four decimal places within about ±214,748. A Decimal with
    ''' more places, such as 7.12345, cannot keep all its digits once stored.
    ''' </summary>
    Private _週0時數 As Decimal
    
    ''' <summary>
    ''' TimeSpan fields start at TimeSpan.Zero, which the time column reads as 00:00, so an object
    ''' whose times are never assigned submits midnight rather than NULL.
    ''' </summary>
    Private _週0加班時段1起點 As System.TimeSpan
    
    ''' <summary>
    ''' A multiplier such as 4/3 held as 1.33333 keeps only four places after storage, 1.3333, so a
    ''' reloaded value can differ from the one assigned.
    ''' </summary>
    Private _週0加班時段1倍率 As Decimal
    
    ''' <summary>
    ''' Nothing orders this after 週0加班時段1起點. The two 起點 values may be equal, reversed or both 00:00.
    ''' </summary>
    Private _週0加班時段2起點 As System.TimeSpan
    
    ''' <summary>
    ''' Same SmallMoney limits as 週0加班時段1倍率. Its default of 0 is a legal value, so a zero here
    ''' cannot be told apart from one that was never set.
    ''' </summary>
    Private _週0加班時段2倍率 As Decimal
    
    ''' <summary>
    ''' Bit NOT NULL: True is stored as 1 and False as 0, and False is also the default for a new
    ''' object.
    ''' </summary>
    Private _週0工作日 As Boolean
    
    ''' <summary>
    ''' Start of the 週1 group, laid out exactly like 週0. The digit also appears in the Storage
    ''' strings and in the names passed to SendPropertyChanged, so the three must stay in step.
    ''' </summary>
    Private _週1上班時間 As System.TimeSpan
    
    Private _週1下班時間 As System.TimeSpan
    
    Private _週1中間休息分鐘數 As Integer
    
    ''' <summary>
    ''' 週1時數 is stored as given and is not derived from 週1上班時間, 週1下班時間 or 週1中間休息分鐘數. These can
    ''' disagree: for example 08:00 to 17:00 with 60 minutes of break can sit next to a 時數 of 7.5.
    ''' </summary>
    Private _週1時數 As Decimal
    
    Private _週1加班時段1起點 As System.TimeSpan
    
    Private _週1加班時段1倍率 As Decimal
    
    Private _週1加班時段2起點 As System.TimeSpan
    
    Private _週1加班時段2倍率 As Decimal
    
    Private _週1工作日 As Boolean
    
    ''' <summary>
    ''' Start of the 週2 group. Like every group it has two 起點 and 倍率 pairs, 加班時段1 and 加班時段2, and
    ''' each pair is independent of the other.
    ''' </summary>
    Private _週2上班時間 As System.TimeSpan
    
    Private _週2下班時間 As System.TimeSpan
    
    Private _週2中間休息分鐘數 As Integer
    
    Private _週2時數 As Decimal
    
    Private _週2加班時段1起點 As System.TimeSpan
    
    Private _週2加班時段1倍率 As Decimal
    
    Private _週2加班時段2起點 As System.TimeSpan
    
    Private _週2加班時段2倍率 As Decimal
    
    Private _週2工作日 As Boolean
    
    ''' <summary>
    ''' Start of the 週3 group. All nine of its columns are NOT NULL, so a row cannot leave any of
    ''' them empty, and a fresh object submits TimeSpan.Zero, 0 or False for any member it never
    ''' assigns.
    ''' </summary>
    Private _週3上班時間 As System.TimeSpan
    
    Private _週3下班時間 As System.TimeSpan
    
    Private _週3中間休息分鐘數 As Integer
    
    Private _週3時數 As Decimal
    
    Private _週3加班時段1起點 As System.TimeSpan
    
    Private _週3加班時段1倍率 As Decimal
    
    Private _週3加班時段2起點 As System.TimeSpan
    
    Private _週3加班時段2倍率 As Decimal
    
    Private _週3工作日 As Boolean
    
    ''' <summary>
    ''' Start of the 週4 group. Because the Column attributes name Storage fields, LINQ to SQL writes
    ''' loaded values straight into fields like these, bypassing the setters, so loading raises no
    ''' change events.
    ''' </summary>
    Private _週4上班時間 As System.TimeSpan
    
    Private _週4下班時間 As System.TimeSpan
    
    Private _週4中間休息分鐘數 As Integer
    
    Private _週4時數 As Decimal
    
    Private _週4加班時段1起點 As System.TimeSpan
    
    Private _週4加班時段1倍率 As Decimal
    
    Private _週4加班時段2起點 As System.TimeSpan
    
    Private _週4加班時段2倍率 As Decimal
    
    Private _週4工作日 As Boolean
    
    ''' <summary>
    ''' Start of the 週5 group. Its 時數 and 倍率 fields are Decimal rather than Double, so a value such
    ''' as 0.1 is held exactly and compares exactly in the setters.
    ''' </summary>
    Private _週5上班時間 As System.TimeSpan
    
    Private _週5下班時間 As System.TimeSpan
    
    Private _週5中間休息分鐘數 As Integer
    
    Private _週5時數 As Decimal
    
    Private _週5加班時段1起點 As System.TimeSpan
    
    Private _週5加班時段1倍率 As Decimal
    
    Private _週5加班時段2起點 As System.TimeSpan
    
    Private _週5加班時段2倍率 As Decimal
    
    Private _週5工作日 As Boolean
    
    ''' <summary>
    ''' Start of the 週6 group, the last of the seven. 週時數 follows it as one separate column, not as
    ''' part of an eighth group.
    ''' </summary>
    Private _週6上班時間 As System.TimeSpan
    
    Private _週6下班時間 As System.TimeSpan
    
    Private _週6中間休息分鐘數 As Integer
    
    Private _週6時數 As Decimal
    
    Private _週6加班時段1起點 As System.TimeSpan
    
    Private _週6加班時段1倍率 As Decimal
    
    Private _週6加班時段2起點 As System.TimeSpan
    
    Private _週6加班時段2倍率 As Decimal
    
    Private _週6工作日 As Boolean
    
    ''' <summary>
    ''' Stored as given. Changing any 週N時數 does not update this field, so setting 週1時數 from 8 to 6
    ''' leaves 週時數 at its old value until code assigns it.
    ''' </summary>
    Private _週時數 As Decimal
    
    ''' <summary>
    ''' Bit NOT NULL, independent of 離職日期. A row may be 停用 False while holding a 離職日期, or True
    ''' without one.
    ''' </summary>
    Private _停用 As Boolean
    
    ''' <summary>
    ''' Nullable Date mapped to SmallDateTime with no NOT NULL, so HasValue False corresponds to a
    ''' database NULL. SmallDateTime keeps only whole minutes, so any seconds in an assigned value
    ''' are not kept once stored.
    ''' </summary>
    Private _離職日期 As System.Nullable(Of Date)

    ''' <summary>
    ''' Raised by SendPropertyChanging before a field changes. A DataContext subscribes here so it
    ''' can copy the entity's original values before the first edit.
    ''' </summary>
    Public Event PropertyChanging As  _
        System.ComponentModel.PropertyChangingEventHandler Implements  _
        System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    ''' <summary>
    ''' Raised after a field already holds its new value, carrying that property's name, for
    ''' bindings and any other listener.
    ''' </summary>
    Public Event PropertyChanged As  _
        System.ComponentModel.PropertyChangedEventHandler Implements  _
        System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' IsPrimaryKey marks the sole identity column. LINQ to SQL refuses a change to an identity
    ''' member of an object it is tracking, so treat this value as fixed once the row is loaded or
    ''' attached.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_W08序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property W08序號() As Integer
        Get
            Return Me._W08序號
        End Get
        Set
            ' Plain Integer comparison. Assigning the value already held raises neither event, so
            ' the entity is not marked changed.
            If ((Me._W08序號 = value)  _
                        = false) Then
                ' Must run before the store on the next line, because this notification is what
                ' lets the tracker capture the old value.
                Me.SendPropertyChanging
                Me._W08序號 = value
                ' The literal string must match the property name exactly. Renaming the property
                ' without updating this string leaves listeners watching a name that no longer
                ' exists.
                Me.SendPropertyChanged("W08序號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Not part of the key, so it can be reassigned on a tracked object, and the new value goes out
    ''' with the next update.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X01序號", DbType:="Int NOT NULL")>  _
    Public Property X01序號() As Integer
        Get
            Return Me._X01序號
        End Get
        Set
            If ((Me._X01序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._X01序號 = value
                Me.SendPropertyChanged("X01序號")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This is the only string column with CanBeNull set to false. 姓名, 部門 and 週班別 leave that
    ''' setting at its default.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property 代號() As String
        Get
            Return Me._代號
        End Get
        Set
            ' The shared String.Equals accepts Nothing on either side and compares ordinally with
            ' case. "A" to "a" counts as a change. Unlike the VB = operator, it treats Nothing and
            ' "" as different, so swapping one for the other raises both events.
            If (String.Equals(Me._代號, value) = false) Then
                Me.SendPropertyChanging
                Me._代號 = value
                Me.SendPropertyChanged("代號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_姓名", DbType:="NVarChar(12)")>  _
    Public Property 姓名() As String
        Get
            Return Me._姓名
        End Get
        Set
            If (String.Equals(Me._姓名, value) = false) Then
                Me.SendPropertyChanging
                Me._姓名 = value
                Me.SendPropertyChanged("姓名")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_部門", DbType:="NVarChar(50)")>  _
    Public Property 部門() As String
        Get
            Return Me._部門
        End Get
        Set
            If (String.Equals(Me._部門, value) = false) Then
                Me.SendPropertyChanging
                Me._部門 = value
                Me.SendPropertyChanged("部門")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Date NOT NULL: a new object submits the Date default unless code assigns a real day first.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_起始日期", DbType:="Date NOT NULL")>  _
    Public Property 起始日期() As Date
        Get
            Return Me._起始日期
        End Get
        Set
            ' Date equality compares ticks. Two values on the same day but at different times
            ' count as different here, even though the column keeps only the day.
            If ((Me._起始日期 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._起始日期 = value
                Me.SendPropertyChanged("起始日期")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_W04序號週", DbType:="Int NOT NULL")>  _
    Public Property W04序號週() As Integer
        Get
            Return Me._W04序號週
        End Get
        Set
            If ((Me._W04序號週 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._W04序號週 = value
                Me.SendPropertyChanged("W04序號週")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週班別", DbType:="NVarChar(20)")>  _
    Public Property 週班別() As String
        Get
            Return Me._週班別
        End Get
        Set
            If (String.Equals(Me._週班別, value) = false) Then
                Me.SendPropertyChanging
                Me._週班別 = value
                Me.SendPropertyChanged("週班別")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Time NOT NULL. The SQL time type covers midnight up to just under 24 hours, so a negative
    ''' TimeSpan, or one of a day or more such as TimeSpan.FromHours(25), cannot be stored.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週0上班時間", DbType:="Time NOT NULL")>  _
    Public Property 週0上班時間() As System.TimeSpan
        Get
            Return Me._週0上班時間
        End Get
        Set
            ' TimeSpan equality is by ticks. 08:00 and 08:00 plus one tick differ, so both events
            ' fire even though the two look identical when shown in minutes.
            If ((Me._週0上班時間 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週0上班時間 = value
                Me.SendPropertyChanged("週0上班時間")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週0下班時間", DbType:="Time NOT NULL")>  _
    Public Property 週0下班時間() As System.TimeSpan
        Get
            Return Me._週0下班時間
        End Get
        Set
            If ((Me._週0下班時間 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週0下班時間 = value
                Me.SendPropertyChanged("週0下班時間")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Int in SQL and Integer here share the same 32-bit range, so any Integer assigned fits the
    ''' column. The class sets no narrower bound.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週0中間休息分鐘數", DbType:="Int NOT NULL")>  _
    Public Property 週0中間休息分鐘數() As Integer
        Get
            Return Me._週0中間休息分鐘數
        End Get
        Set
            If ((Me._週0中間休息分鐘數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週0中間休息分鐘數 = value
                Me.SendPropertyChanged("週0中間休息分鐘數")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' SmallMoney maps to Decimal. Values must lie within -214,748.3648 to 214,748.3647 to be
    ''' stored.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週0時數", DbType:="SmallMoney NOT NULL")>  _
    Public Property 週0時數() As Decimal
        Get
            Return Me._週0時數
        End Get
        Set
            ' Decimal equality is numeric. Assigning 8.0 while 8.00 is held counts as no change:
            ' no events fire and the field keeps 8.00.
            If ((Me._週0時數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週0時數 = value
                Me.SendPropertyChanged("週0時數")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Same time-of-day range as the other Time columns. Its TimeSpan.Zero default is a valid
    ''' 00:00, not a missing value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週0加班時段1起點", DbType:="Time NOT NULL")>  _
    Public Property 週0加班時段1起點() As System.TimeSpan
        Get
            Return Me._週0加班時段1起點
        End Get
        Set
            If ((Me._週0加班時段1起點 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週0加班時段1起點 = value
                Me.SendPropertyChanged("週0加班時段1起點")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The column stores four decimal places, so a multiplier assigned as 1.5 and one assigned as
    ''' 1.50000 reload as the same value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週0加班時段1倍率", DbType:="SmallMoney NOT NULL")>  _
    Public Property 週0加班時段1倍率() As Decimal
        Get
            Return Me._週0加班時段1倍率
        End Get
        Set
            If ((Me._週0加班時段1倍率 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週0加班時段1倍率 = value
                Me.SendPropertyChanged("週0加班時段1倍率")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週0加班時段2起點", DbType:="Time NOT NULL")>  _
    Public Property 週0加班時段2起點() As System.TimeSpan
        Get
            Return Me._週0加班時段2起點
        End Get
        Set
            If ((Me._週0加班時段2起點 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週0加班時段2起點 = value
                Me.SendPropertyChanged("週0加班時段2起點")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週0加班時段2倍率", DbType:="SmallMoney NOT NULL")>  _
    Public Property 週0加班時段2倍率() As Decimal
        Get
            Return Me._週0加班時段2倍率
        End Get
        Set
            If ((Me._週0加班時段2倍率 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週0加班時段2倍率 = value
                Me.SendPropertyChanged("週0加班時段2倍率")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Bit NOT NULL maps directly to Boolean, with no third state for NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週0工作日", DbType:="Bit NOT NULL")>  _
    Public Property 週0工作日() As Boolean
        Get
            Return Me._週0工作日
        End Get
        Set
            ' Only a real flip between True and False passes this test. Setting False over False
            ' leaves the entity untouched.
            If ((Me._週0工作日 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週0工作日 = value
                Me.SendPropertyChanged("週0工作日")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週1上班時間", DbType:="Time NOT NULL")>  _
    Public Property 週1上班時間() As System.TimeSpan
        Get
            Return Me._週1上班時間
        End Get
        Set
            If ((Me._週1上班時間 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週1上班時間 = value
                Me.SendPropertyChanged("週1上班時間")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週1下班時間", DbType:="Time NOT NULL")>  _
    Public Property 週1下班時間() As System.TimeSpan
        Get
            Return Me._週1下班時間
        End Get
        Set
            If ((Me._週1下班時間 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週1下班時間 = value
                Me.SendPropertyChanged("週1下班時間")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週1中間休息分鐘數", DbType:="Int NOT NULL")>  _
    Public Property 週1中間休息分鐘數() As Integer
        Get
            Return Me._週1中間休息分鐘數
        End Get
        Set
            If ((Me._週1中間休息分鐘數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週1中間休息分鐘數 = value
                Me.SendPropertyChanged("週1中間休息分鐘數")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' A value of 214748.3648 is one step past SmallMoney's upper limit. It is accepted here,
    ''' because the setter checks nothing, and fails only when submitted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週1時數", DbType:="SmallMoney NOT NULL")>  _
    Public Property 週1時數() As Decimal
        Get
            Return Me._週1時數
        End Get
        Set
            If ((Me._週1時數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週1時數 = value
                Me.SendPropertyChanged("週1時數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週1加班時段1起點", DbType:="Time NOT NULL")>  _
    Public Property 週1加班時段1起點() As System.TimeSpan
        Get
            Return Me._週1加班時段1起點
        End Get
        Set
            If ((Me._週1加班時段1起點 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週1加班時段1起點 = value
                Me.SendPropertyChanged("週1加班時段1起點")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning 2 while 2.0000 is held is no change to the setter, because the two compare equal
    ''' numerically.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週1加班時段1倍率", DbType:="SmallMoney NOT NULL")>  _
    Public Property 週1加班時段1倍率() As Decimal
        Get
            Return Me._週1加班時段1倍率
        End Get
        Set
            If ((Me._週1加班時段1倍率 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週1加班時段1倍率 = value
                Me.SendPropertyChanged("週1加班時段1倍率")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週1加班時段2起點", DbType:="Time NOT NULL")>  _
    Public Property 週1加班時段2起點() As System.TimeSpan
        Get
            Return Me._週1加班時段2起點
        End Get
        Set
            If ((Me._週1加班時段2起點 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週1加班時段2起點 = value
                Me.SendPropertyChanged("週1加班時段2起點")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週1加班時段2倍率", DbType:="SmallMoney NOT NULL")>  _
    Public Property 週1加班時段2倍率() As Decimal
        Get
            Return Me._週1加班時段2倍率
        End Get
        Set
            If ((Me._週1加班時段2倍率 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週1加班時段2倍率 = value
                Me.SendPropertyChanged("週1加班時段2倍率")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週1工作日", DbType:="Bit NOT NULL")>  _
    Public Property 週1工作日() As Boolean
        Get
            Return Me._週1工作日
        End Get
        Set
            If ((Me._週1工作日 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週1工作日 = value
                Me.SendPropertyChanged("週1工作日")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週2上班時間", DbType:="Time NOT NULL")>  _
    Public Property 週2上班時間() As System.TimeSpan
        Get
            Return Me._週2上班時間
        End Get
        Set
            ' Each day's TimeSpan is compared on its own. Changing 週2上班時間 notifies only 週2上班時間,
            ' even when the same time is meant for every day.
            If ((Me._週2上班時間 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週2上班時間 = value
                Me.SendPropertyChanged("週2上班時間")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週2下班時間", DbType:="Time NOT NULL")>  _
    Public Property 週2下班時間() As System.TimeSpan
        Get
            Return Me._週2下班時間
        End Get
        Set
            If ((Me._週2下班時間 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週2下班時間 = value
                Me.SendPropertyChanged("週2下班時間")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週2中間休息分鐘數", DbType:="Int NOT NULL")>  _
    Public Property 週2中間休息分鐘數() As Integer
        Get
            Return Me._週2中間休息分鐘數
        End Get
        Set
            If ((Me._週2中間休息分鐘數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週2中間休息分鐘數 = value
                Me.SendPropertyChanged("週2中間休息分鐘數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週2時數", DbType:="SmallMoney NOT NULL")>  _
    Public Property 週2時數() As Decimal
        Get
            Return Me._週2時數
        End Get
        Set
            ' Setting 週2時數 raises notifications for 週2時數 alone. A listener showing 週時數 hears
            ' nothing, because that is a separate property.
            If ((Me._週2時數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週2時數 = value
                Me.SendPropertyChanged("週2時數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週2加班時段1起點", DbType:="Time NOT NULL")>  _
    Public Property 週2加班時段1起點() As System.TimeSpan
        Get
            Return Me._週2加班時段1起點
        End Get
        Set
            If ((Me._週2加班時段1起點 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週2加班時段1起點 = value
                Me.SendPropertyChanged("週2加班時段1起點")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週2加班時段1倍率", DbType:="SmallMoney NOT NULL")>  _
    Public Property 週2加班時段1倍率() As Decimal
        Get
            Return Me._週2加班時段1倍率
        End Get
        Set
            If ((Me._週2加班時段1倍率 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週2加班時段1倍率 = value
                Me.SendPropertyChanged("週2加班時段1倍率")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週2加班時段2起點", DbType:="Time NOT NULL")>  _
    Public Property 週2加班時段2起點() As System.TimeSpan
        Get
            Return Me._週2加班時段2起點
        End Get
        Set
            If ((Me._週2加班時段2起點 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週2加班時段2起點 = value
                Me.SendPropertyChanged("週2加班時段2起點")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週2加班時段2倍率", DbType:="SmallMoney NOT NULL")>  _
    Public Property 週2加班時段2倍率() As Decimal
        Get
            Return Me._週2加班時段2倍率
        End Get
        Set
            If ((Me._週2加班時段2倍率 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週2加班時段2倍率 = value
                Me.SendPropertyChanged("週2加班時段2倍率")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週2工作日", DbType:="Bit NOT NULL")>  _
    Public Property 週2工作日() As Boolean
        Get
            Return Me._週2工作日
        End Get
        Set
            ' A toggle back and forth, True then False, raises two rounds of events. The tracker
            ' still compares against the value it captured before the first change.
            If ((Me._週2工作日 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週2工作日 = value
                Me.SendPropertyChanged("週2工作日")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週3上班時間", DbType:="Time NOT NULL")>  _
    Public Property 週3上班時間() As System.TimeSpan
        Get
            Return Me._週3上班時間
        End Get
        Set
            If ((Me._週3上班時間 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週3上班時間 = value
                Me.SendPropertyChanged("週3上班時間")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週3下班時間", DbType:="Time NOT NULL")>  _
    Public Property 週3下班時間() As System.TimeSpan
        Get
            Return Me._週3下班時間
        End Get
        Set
            If ((Me._週3下班時間 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週3下班時間 = value
                Me.SendPropertyChanged("週3下班時間")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週3中間休息分鐘數", DbType:="Int NOT NULL")>  _
    Public Property 週3中間休息分鐘數() As Integer
        Get
            Return Me._週3中間休息分鐘數
        End Get
        Set
            If ((Me._週3中間休息分鐘數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週3中間休息分鐘數 = value
                Me.SendPropertyChanged("週3中間休息分鐘數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週3時數", DbType:="SmallMoney NOT NULL")>  _
    Public Property 週3時數() As Decimal
        Get
            Return Me._週3時數
        End Get
        Set
            If ((Me._週3時數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週3時數 = value
                Me.SendPropertyChanged("週3時數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週3加班時段1起點", DbType:="Time NOT NULL")>  _
    Public Property 週3加班時段1起點() As System.TimeSpan
        Get
            Return Me._週3加班時段1起點
        End Get
        Set
            ' A change of even one tick counts, so two start times that show the same when rounded
            ' to minutes can still raise events here.
            If ((Me._週3加班時段1起點 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週3加班時段1起點 = value
                Me.SendPropertyChanged("週3加班時段1起點")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週3加班時段1倍率", DbType:="SmallMoney NOT NULL")>  _
    Public Property 週3加班時段1倍率() As Decimal
        Get
            Return Me._週3加班時段1倍率
        End Get
        Set
            If ((Me._週3加班時段1倍率 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週3加班時段1倍率 = value
                Me.SendPropertyChanged("週3加班時段1倍率")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週3加班時段2起點", DbType:="Time NOT NULL")>  _
    Public Property 週3加班時段2起點() As System.TimeSpan
        Get
            Return Me._週3加班時段2起點
        End Get
        Set
            If ((Me._週3加班時段2起點 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週3加班時段2起點 = value
                Me.SendPropertyChanged("週3加班時段2起點")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週3加班時段2倍率", DbType:="SmallMoney NOT NULL")>  _
    Public Property 週3加班時段2倍率() As Decimal
        Get
            Return Me._週3加班時段2倍率
        End Get
        Set
            If ((Me._週3加班時段2倍率 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週3加班時段2倍率 = value
                Me.SendPropertyChanged("週3加班時段2倍率")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週3工作日", DbType:="Bit NOT NULL")>  _
    Public Property 週3工作日() As Boolean
        Get
            Return Me._週3工作日
        End Get
        Set
            If ((Me._週3工作日 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週3工作日 = value
                Me.SendPropertyChanged("週3工作日")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週4上班時間", DbType:="Time NOT NULL")>  _
    Public Property 週4上班時間() As System.TimeSpan
        Get
            Return Me._週4上班時間
        End Get
        Set
            If ((Me._週4上班時間 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週4上班時間 = value
                Me.SendPropertyChanged("週4上班時間")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週4下班時間", DbType:="Time NOT NULL")>  _
    Public Property 週4下班時間() As System.TimeSpan
        Get
            Return Me._週4下班時間
        End Get
        Set
            If ((Me._週4下班時間 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週4下班時間 = value
                Me.SendPropertyChanged("週4下班時間")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週4中間休息分鐘數", DbType:="Int NOT NULL")>  _
    Public Property 週4中間休息分鐘數() As Integer
        Get
            Return Me._週4中間休息分鐘數
        End Get
        Set
            ' A negative number passes this setter too. Nothing here limits the range beyond what
            ' the Int column allows.
            If ((Me._週4中間休息分鐘數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週4中間休息分鐘數 = value
                Me.SendPropertyChanged("週4中間休息分鐘數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週4時數", DbType:="SmallMoney NOT NULL")>  _
    Public Property 週4時數() As Decimal
        Get
            Return Me._週4時數
        End Get
        Set
            If ((Me._週4時數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週4時數 = value
                Me.SendPropertyChanged("週4時數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週4加班時段1起點", DbType:="Time NOT NULL")>  _
    Public Property 週4加班時段1起點() As System.TimeSpan
        Get
            Return Me._週4加班時段1起點
        End Get
        Set
            If ((Me._週4加班時段1起點 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週4加班時段1起點 = value
                Me.SendPropertyChanged("週4加班時段1起點")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週4加班時段1倍率", DbType:="SmallMoney NOT NULL")>  _
    Public Property 週4加班時段1倍率() As Decimal
        Get
            Return Me._週4加班時段1倍率
        End Get
        Set
            If ((Me._週4加班時段1倍率 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週4加班時段1倍率 = value
                Me.SendPropertyChanged("週4加班時段1倍率")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週4加班時段2起點", DbType:="Time NOT NULL")>  _
    Public Property 週4加班時段2起點() As System.TimeSpan
        Get
            Return Me._週4加班時段2起點
        End Get
        Set
            If ((Me._週4加班時段2起點 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週4加班時段2起點 = value
                Me.SendPropertyChanged("週4加班時段2起點")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週4加班時段2倍率", DbType:="SmallMoney NOT NULL")>  _
    Public Property 週4加班時段2倍率() As Decimal
        Get
            Return Me._週4加班時段2倍率
        End Get
        Set
            If ((Me._週4加班時段2倍率 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週4加班時段2倍率 = value
                Me.SendPropertyChanged("週4加班時段2倍率")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週4工作日", DbType:="Bit NOT NULL")>  _
    Public Property 週4工作日() As Boolean
        Get
            Return Me._週4工作日
        End Get
        Set
            ' The seven 工作日 flags are independent. All seven may be True or all False, since
            ' nothing here requires any particular count.
            If ((Me._週4工作日 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週4工作日 = value
                Me.SendPropertyChanged("週4工作日")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週5上班時間", DbType:="Time NOT NULL")>  _
    Public Property 週5上班時間() As System.TimeSpan
        Get
            Return Me._週5上班時間
        End Get
        Set
            If ((Me._週5上班時間 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週5上班時間 = value
                Me.SendPropertyChanged("週5上班時間")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週5下班時間", DbType:="Time NOT NULL")>  _
    Public Property 週5下班時間() As System.TimeSpan
        Get
            Return Me._週5下班時間
        End Get
        Set
            If ((Me._週5下班時間 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週5下班時間 = value
                Me.SendPropertyChanged("週5下班時間")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週5中間休息分鐘數", DbType:="Int NOT NULL")>  _
    Public Property 週5中間休息分鐘數() As Integer
        Get
            Return Me._週5中間休息分鐘數
        End Get
        Set
            If ((Me._週5中間休息分鐘數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週5中間休息分鐘數 = value
                Me.SendPropertyChanged("週5中間休息分鐘數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週5時數", DbType:="SmallMoney NOT NULL")>  _
    Public Property 週5時數() As Decimal
        Get
            Return Me._週5時數
        End Get
        Set
            If ((Me._週5時數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週5時數 = value
                Me.SendPropertyChanged("週5時數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週5加班時段1起點", DbType:="Time NOT NULL")>  _
    Public Property 週5加班時段1起點() As System.TimeSpan
        Get
            Return Me._週5加班時段1起點
        End Get
        Set
            If ((Me._週5加班時段1起點 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週5加班時段1起點 = value
                Me.SendPropertyChanged("週5加班時段1起點")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週5加班時段1倍率", DbType:="SmallMoney NOT NULL")>  _
    Public Property 週5加班時段1倍率() As Decimal
        Get
            Return Me._週5加班時段1倍率
        End Get
        Set
            ' Like every 倍率, it is held exactly as a Decimal until stored, where only four decimal
            ' places survive.
            If ((Me._週5加班時段1倍率 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週5加班時段1倍率 = value
                Me.SendPropertyChanged("週5加班時段1倍率")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週5加班時段2起點", DbType:="Time NOT NULL")>  _
    Public Property 週5加班時段2起點() As System.TimeSpan
        Get
            Return Me._週5加班時段2起點
        End Get
        Set
            If ((Me._週5加班時段2起點 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週5加班時段2起點 = value
                Me.SendPropertyChanged("週5加班時段2起點")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週5加班時段2倍率", DbType:="SmallMoney NOT NULL")>  _
    Public Property 週5加班時段2倍率() As Decimal
        Get
            Return Me._週5加班時段2倍率
        End Get
        Set
            If ((Me._週5加班時段2倍率 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週5加班時段2倍率 = value
                Me.SendPropertyChanged("週5加班時段2倍率")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週5工作日", DbType:="Bit NOT NULL")>  _
    Public Property 週5工作日() As Boolean
        Get
            Return Me._週5工作日
        End Get
        Set
            If ((Me._週5工作日 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週5工作日 = value
                Me.SendPropertyChanged("週5工作日")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週6上班時間", DbType:="Time NOT NULL")>  _
    Public Property 週6上班時間() As System.TimeSpan
        Get
            Return Me._週6上班時間
        End Get
        Set
            If ((Me._週6上班時間 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週6上班時間 = value
                Me.SendPropertyChanged("週6上班時間")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週6下班時間", DbType:="Time NOT NULL")>  _
    Public Property 週6下班時間() As System.TimeSpan
        Get
            Return Me._週6下班時間
        End Get
        Set
            If ((Me._週6下班時間 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週6下班時間 = value
                Me.SendPropertyChanged("週6下班時間")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週6中間休息分鐘數", DbType:="Int NOT NULL")>  _
    Public Property 週6中間休息分鐘數() As Integer
        Get
            Return Me._週6中間休息分鐘數
        End Get
        Set
            If ((Me._週6中間休息分鐘數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週6中間休息分鐘數 = value
                Me.SendPropertyChanged("週6中間休息分鐘數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週6時數", DbType:="SmallMoney NOT NULL")>  _
    Public Property 週6時數() As Decimal
        Get
            Return Me._週6時數
        End Get
        Set
            ' As with the other days, storing 週5時數 or 週6時數 does not touch 週時數.
            If ((Me._週6時數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週6時數 = value
                Me.SendPropertyChanged("週6時數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週6加班時段1起點", DbType:="Time NOT NULL")>  _
    Public Property 週6加班時段1起點() As System.TimeSpan
        Get
            Return Me._週6加班時段1起點
        End Get
        Set
            If ((Me._週6加班時段1起點 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週6加班時段1起點 = value
                Me.SendPropertyChanged("週6加班時段1起點")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週6加班時段1倍率", DbType:="SmallMoney NOT NULL")>  _
    Public Property 週6加班時段1倍率() As Decimal
        Get
            Return Me._週6加班時段1倍率
        End Get
        Set
            If ((Me._週6加班時段1倍率 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週6加班時段1倍率 = value
                Me.SendPropertyChanged("週6加班時段1倍率")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週6加班時段2起點", DbType:="Time NOT NULL")>  _
    Public Property 週6加班時段2起點() As System.TimeSpan
        Get
            Return Me._週6加班時段2起點
        End Get
        Set
            If ((Me._週6加班時段2起點 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週6加班時段2起點 = value
                Me.SendPropertyChanged("週6加班時段2起點")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週6加班時段2倍率", DbType:="SmallMoney NOT NULL")>  _
    Public Property 週6加班時段2倍率() As Decimal
        Get
            Return Me._週6加班時段2倍率
        End Get
        Set
            If ((Me._週6加班時段2倍率 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週6加班時段2倍率 = value
                Me.SendPropertyChanged("週6加班時段2倍率")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週6工作日", DbType:="Bit NOT NULL")>  _
    Public Property 週6工作日() As Boolean
        Get
            Return Me._週6工作日
        End Get
        Set
            ' The last per-day property. Each of the 63 group properties follows the same compare,
            ' notify, store, notify order.
            If ((Me._週6工作日 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週6工作日 = value
                Me.SendPropertyChanged("週6工作日")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' A single SmallMoney value, set directly. Keeping it consistent with 週0時數 through 週6時數 is up
    ''' to whoever assigns it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_週時數", DbType:="SmallMoney NOT NULL")>  _
    Public Property 週時數() As Decimal
        Get
            Return Me._週時數
        End Get
        Set
            ' Same numeric comparison as the per-day 時數 values, so 40 and 40.00 count as equal.
            If ((Me._週時數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._週時數 = value
                Me.SendPropertyChanged("週時數")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Bit NOT NULL. Its setter does not touch 離職日期, and the 離職日期 setter does not touch it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_停用", DbType:="Bit NOT NULL")>  _
    Public Property 停用() As Boolean
        Get
            Return Me._停用
        End Get
        Set
            ' Only a change of the flag raises events, so marking an already disabled row as
            ' disabled again adds nothing to the update.
            If ((Me._停用 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._停用 = value
                Me.SendPropertyChanged("停用")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The only nullable value-type column in this class. Nothing marks it NOT NULL, so Nothing is
    ''' a legal value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_離職日期", DbType:="SmallDateTime")>  _
    Public Property 離職日期() As System.Nullable(Of Date)
        Get
            Return Me._離職日期
        End Get
        Set
            ' Equals on a Nullable never throws, even when it holds no value. Two empty values are
            ' equal, an empty and a filled one are not, and two filled ones compare by their Date,
            ' so clearing a set date raises both events.
            If (Me._離職日期.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._離職日期 = value
                Me.SendPropertyChanged("離職日期")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Protected and Overridable, so a derived class can replace it. An override that skips
    ''' MyBase.SendPropertyChanging stops the event from reaching the DataContext.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden delegate field that VB creates for the
        ' PropertyChanging event. This check skips the raise when no handler is attached.
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            ' Passes the shared empty-name argument rather than the property name, so every
            ' handler receives the same instance.
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Called only after the field is stored, so a handler that reads the named property sees the
    ''' new value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        ' Same test on the hidden PropertyChangedEvent delegate field, so no argument object is
        ' built when nobody is listening.
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            ' Each raise builds a fresh PropertyChangedEventArgs carrying the name it was given,
            ' unlike the shared changing argument.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
End Namespace
