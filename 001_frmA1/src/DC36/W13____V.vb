' Maps each row of the Wag.W13刷卡明細V database object to a LINQ to SQL entity whose mapped
' properties mirror its columns: integer keys, text fields, nullable SmallDateTime punch times,
' and Time and integer columns. Every mapped setter follows the same sequence. It returns if the
' new value equals the stored one, raises PropertyChanging through SendPropertyChanging, writes
' the backing field, then raises PropertyChanged with the property's name through
' SendPropertyChanged. When materializing rows, LINQ to SQL fills the backing fields named in each
' ColumnAttribute's Storage directly, so loading raises no events and only later assignments
' through the properties do. Three unmapped read-only properties at the end derive display text
' from 日期時間1 and a sum from the two 加班分鐘數 fields.
Namespace DC36

''' <summary>
''' The Table mapping ties this class to Wag.W13刷卡明細V. Bindable marks it for data binding, and
''' RefreshProperties.Repaint asks a property grid to repaint when a property value changes. W13序號
''' is the only primary key column, so LINQ to SQL uses it alone to recognize the same row across
''' queries in one DataContext.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="Wag.W13刷卡明細V")> _
<Global.System.ComponentModel.Bindable(True)> _
<Global.System.ComponentModel.RefreshPropertiesAttribute(Global.System.ComponentModel.RefreshProperties.Repaint)> _
Public Class W13刷卡明細V
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared args object with an empty property name serves every PropertyChanging raise from
    ''' every instance, so changing notifications never say which property is about to change. LINQ
    ''' to SQL's change tracker only needs the signal to copy the entity's original values before
    ''' the first edit, so it does not need the name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _W13序號 As Integer

    Private _W04序號 As Integer

    Private _W07序號 As Integer

    Private _年度 As String

    Private _月份 As String

    Private _日期 As String

    Private _星期 As System.Nullable(Of Integer)

    Private _日期時間1 As Date

    Private _下班1 As System.Nullable(Of Date)

    Private _上班2 As System.Nullable(Of Date)

    Private _下班2 As System.Nullable(Of Date)

    Private _上班3 As System.Nullable(Of Date)

    Private _日期時間3 As System.Nullable(Of Date)

    Private _外出1 As System.Nullable(Of Date)

    Private _回來1 As System.Nullable(Of Date)

    Private _外出2 As System.Nullable(Of Date)

    Private _回來2 As System.Nullable(Of Date)

    Private _X01序號 As Integer

    Private _代號 As String

    Private _姓名 As String

    Private _部門 As String

    Private _卡片號碼 As String

    Private _發卡日期 As Date

    Private _回收日期 As System.Nullable(Of Date)

    Private _班別 As String

    Private _上班時間 As TimeSpan

    Private _下班時間 As TimeSpan

    Private _午休分鐘數 As Integer

    Private _加班時段1起點 As TimeSpan

    Private _加班時段2起點 As TimeSpan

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
    ''' A new instance starts with defaults: 0 in Integer fields, Date.MinValue in Date fields, zero
    ''' TimeSpans, Nothing in strings and no value in the nullable fields. Nothing is filled in
    ''' here, so those defaults are what an insert sends for any column left unset.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' As the primary key, W13序號 is what the DataContext uses to find a row again. LINQ to SQL
    ''' rejects a change to the key member of an entity it already tracks, so this value is assigned
    ''' on objects that are not yet attached.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_W13序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property W13序號() As Integer
        Get
            Return Me._W13序號
        End Get
        Set(ByVal value As Integer)
            ' The guard keeps a same-value assignment silent. With no PropertyChanging raised, the
            ' tracker copies no original values and does not mark the entity modified, so
            ' rebinding an unchanged value writes nothing back. For example, setting 5 when 5 is
            ' stored returns at once, while setting 6 raises both events.
            If ((Me._W13序號 = value) _
                        = False) Then
                ' Changing is raised before the field is written so the tracker's snapshot holds
                ' the old value. Raising it after the assignment would record the new value as the
                ' original, and the update would then find no difference to send.
                Me.SendPropertyChanging()
                Me._W13序號 = value
                ' The name passed is the property's public name as a literal string. If the
                ' property is renamed without updating this string, bindings listening for the new
                ' name get no refresh.
                Me.SendPropertyChanged("W13序號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_W04序號", DbType:="Int NOT NULL")> _
    Public Property W04序號() As Integer
        Get
            Return Me._W04序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._W04序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._W04序號 = value
                Me.SendPropertyChanged("W04序號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_W07序號", DbType:="Int NOT NULL")> _
   Public Property W07序號() As Integer
        Get
            Return Me._W07序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._W07序號 = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._W07序號 = value
                Me.SendPropertyChanged("W07序號")
            End If
        End Set
    End Property


    ''' <summary>
    ''' 年度 has no CanBeNull setting, so the mapping allows Nothing, matching its nullable VarChar(7)
    ''' column. The field starts as Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年度", DbType:="VarChar(7)")> _
    Public Property 年度() As String
        Get
            Return Me._年度
        End Get
        Set(ByVal value As String)
            ' Shared String.Equals compares ordinally and accepts Nothing on either side. Nothing
            ' against Nothing counts as equal and raises nothing. Nothing against an empty string
            ' counts as a change and raises both events, and so does a change in letter case.
            If (String.Equals(Me._年度, value) = False) Then
                Me.SendPropertyChanging()
                Me._年度 = value
                Me.SendPropertyChanged("年度")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Char(7) is fixed length, so SQL Server pads shorter stored values with trailing spaces and
    ''' they come back padded. For example, "AB" reloads as AB plus five spaces, and assigning "AB"
    ''' again then differs under the ordinal check and counts as a change.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_月份", DbType:="Char(7)")> _
   Public Property 月份() As String
        Get
            Return Me._月份
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._月份, value) = False) Then
                Me.SendPropertyChanging()
                Me._月份 = value
                Me.SendPropertyChanged("月份")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The same fixed-length rule applies as for 月份, with width 10: a three-character value reads
    ''' back as those three characters followed by seven spaces.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_日期", DbType:="Char(10)")> _
   Public Property 日期() As String
        Get
            Return Me._日期
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._日期, value) = False) Then
                Me.SendPropertyChanging()
                Me._日期 = value
                Me.SendPropertyChanged("日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 星期 is the only nullable Integer in the class; having no value maps to SQL NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_星期", DbType:="Int")> _
    Public Property 星期() As System.Nullable(Of Integer)
        Get
            Return Me._星期
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals treats two empty values as equal and an empty value against any
            ' number as different. Moving between no value and 0 is therefore a change that raises
            ' both events.
            If (Me._星期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._星期 = value
                Me.SendPropertyChanged("星期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 日期時間1 is a plain Date for a NOT NULL SmallDateTime column. SmallDateTime keeps whole
    ''' minutes, so SQL Server rounds any seconds on store and the reloaded value can differ from
    ''' the one set. The display properties at the end of the class read this value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_日期時間1", DbType:="SmallDateTime NOT NULL")> _
   Public Property 日期時間1() As Date
        Get
            Return Me._日期時間1
        End Get
        Set(ByVal value As Date)
            ' Date.Compare looks only at ticks. Two values with the same clock reading but a
            ' different Kind count as equal and raise no events.
            If (Date.Compare(Me._日期時間1, value) <> 0) Then
                Me.SendPropertyChanging()
                Me._日期時間1 = value
                Me.SendPropertyChanged("日期時間1")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The nullable SmallDateTime columns from 下班1 through 回來2 use Nothing for an empty database
    ''' value. Each setter's Equals check treats empty-to-empty as no change.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_下班1", DbType:="SmallDateTime")> _
   Public Property 下班1() As System.Nullable(Of Date)
        Get
            Return Me._下班1
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._下班1.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._下班1 = value
                Me.SendPropertyChanged("下班1")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_上班2", DbType:="SmallDateTime")> _
    Public Property 上班2() As System.Nullable(Of Date)
        Get
            Return Me._上班2
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._上班2.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._上班2 = value
                Me.SendPropertyChanged("上班2")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_下班2", DbType:="SmallDateTime")> _
   Public Property 下班2() As System.Nullable(Of Date)
        Get
            Return Me._下班2
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._下班2.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._下班2 = value
                Me.SendPropertyChanged("下班2")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_上班3", DbType:="SmallDateTime")> _
  Public Property 上班3() As System.Nullable(Of Date)
        Get
            Return Me._上班3
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._上班3.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._上班3 = value
                Me.SendPropertyChanged("上班3")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_日期時間3", DbType:="SmallDateTime")> _
   Public Property 日期時間3() As System.Nullable(Of Date)
        Get
            Return Me._日期時間3
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._日期時間3.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._日期時間3 = value
                Me.SendPropertyChanged("日期時間3")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_外出1", DbType:="SmallDateTime")> _
   Public Property 外出1() As System.Nullable(Of Date)
        Get
            Return Me._外出1
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._外出1.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._外出1 = value
                Me.SendPropertyChanged("外出1")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_回來1", DbType:="SmallDateTime")> _
    Public Property 回來1() As System.Nullable(Of Date)
        Get
            Return Me._回來1
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._回來1.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._回來1 = value
                Me.SendPropertyChanged("回來1")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_外出2", DbType:="SmallDateTime")> _
    Public Property 外出2() As System.Nullable(Of Date)
        Get
            Return Me._外出2
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._外出2.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._外出2 = value
                Me.SendPropertyChanged("外出2")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_回來2", DbType:="SmallDateTime")> _
    Public Property 回來2() As System.Nullable(Of Date)
        Get
            Return Me._回來2
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._回來2.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._回來2 = value
                Me.SendPropertyChanged("回來2")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X01序號", DbType:="Int NOT NULL")> _
    Public Property X01序號() As Integer
        Get
            Return Me._X01序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._X01序號 = value) = False) Then
                Me.SendPropertyChanging()
                Me._X01序號 = value
                Me.SendPropertyChanged("X01序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=False declares this string column non-nullable in the mapping, unlike 年度, 月份, 日期,
    ''' 姓名, 部門 and 班別. The field itself still starts as Nothing on a new instance.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_代號", CanBeNull:=False, DbType:="NVarChar(8) NOT NULL")> _
    Public Property 代號() As String
        Get
            Return Me._代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._代號, value) = False) Then
                Me.SendPropertyChanging()
                Me._代號 = value
                Me.SendPropertyChanged("代號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_姓名", DbType:="NVarChar(12)")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_部門", DbType:="NVarChar(50)")> _
   Public Property 部門() As String
        Get
            Return Me._部門
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._部門, value) = False) Then
                Me.SendPropertyChanging()
                Me._部門 = value
                Me.SendPropertyChanged("部門")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 卡片號碼 is the other string column marked CanBeNull:=False. As a Char(10) column, its values
    ''' come back padded with spaces to ten characters, which matters for the ordinal comparison in
    ''' its setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_卡片號碼", CanBeNull:=False, DbType:="Char(10) NOT NULL")> _
    Public Property 卡片號碼() As String
        Get
            Return Me._卡片號碼
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._卡片號碼, value) = False) Then
                Me.SendPropertyChanging()
                Me._卡片號碼 = value
                Me.SendPropertyChanged("卡片號碼")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 發卡日期 maps a SQL Date column, which holds no time of day. A time part assigned here is
    ''' dropped in the database, yet Date.Compare in the setter still counts it as a change.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發卡日期", DbType:="Date NOT NULL")> _
    Public Property 發卡日期() As Date
        Get
            Return Me._發卡日期
        End Get
        Set(ByVal value As Date)
            If (Date.Compare(Me._發卡日期, value) <> 0) Then
                Me.SendPropertyChanging()
                Me._發卡日期 = value
                Me.SendPropertyChanged("發卡日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 回收日期 is the nullable counterpart of 發卡日期, so a row can carry no value here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_回收日期", DbType:="Date")> _
   Public Property 回收日期() As System.Nullable(Of Date)
        Get
            Return Me._回收日期
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._回收日期.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._回收日期 = value
                Me.SendPropertyChanged("回收日期")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_班別", DbType:="NVarChar(10)")> _
   Public Property 班別() As String
        Get
            Return Me._班別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._班別, value) = False) Then
                Me.SendPropertyChanging()
                Me._班別 = value
                Me.SendPropertyChanged("班別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Time columns map to TimeSpan, and the = comparison in the setter matches on ticks. SQL
    ''' Time holds only a time of day, so spans of 24 hours or more, or negative ones, lie outside
    ''' what the column stores.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_上班時間", DbType:="Time NOT NULL")> _
   Public Property 上班時間() As TimeSpan
        Get
            Return Me._上班時間
        End Get
        Set(ByVal value As TimeSpan)
            If ((Me._上班時間 = value) = False) Then
                Me.SendPropertyChanging()
                Me._上班時間 = value
                Me.SendPropertyChanged("上班時間")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_下班時間", DbType:="Time NOT NULL")> _
    Public Property 下班時間() As TimeSpan
        Get
            Return Me._下班時間
        End Get
        Set(ByVal value As TimeSpan)
            If ((Me._下班時間 = value) = False) Then
                Me.SendPropertyChanging()
                Me._下班時間 = value
                Me.SendPropertyChanged("下班時間")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 午休分鐘數 and the integer columns after it are non-nullable Integers for NOT NULL Int columns.
    ''' Each starts at 0 and never carries an empty value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_午休分鐘數", DbType:="Int NOT NULL")> _
 Public Property 午休分鐘數() As Integer
        Get
            Return Me._午休分鐘數
        End Get
        Set(ByVal value As Integer)
            If ((Me._午休分鐘數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._午休分鐘數 = value
                Me.SendPropertyChanged("午休分鐘數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_加班時段1起點", DbType:="Time NOT NULL")> _
    Public Property 加班時段1起點() As TimeSpan
        Get
            Return Me._加班時段1起點
        End Get
        Set(ByVal value As TimeSpan)
            If ((Me._加班時段1起點 = value) = False) Then
                Me.SendPropertyChanging()
                Me._加班時段1起點 = value
                Me.SendPropertyChanged("加班時段1起點")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_加班時段2起點", DbType:="Time NOT NULL")> _
 Public Property 加班時段2起點() As TimeSpan
        Get
            Return Me._加班時段2起點
        End Get
        Set(ByVal value As TimeSpan)
            If ((Me._加班時段2起點 = value) = False) Then
                Me.SendPropertyChanging()
                Me._加班時段2起點 = value
                Me.SendPropertyChanged("加班時段2起點")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The unmapped 加班分鐘數 at the end of the class sums 加班分鐘數1 and 加班分鐘數2. Their setters raise
    ''' PropertyChanged only under their own names, not under 加班分鐘數.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_加班分鐘數1", DbType:="Int NOT NULL")> _
  Public Property 加班分鐘數1() As Integer
        Get
            Return Me._加班分鐘數1
        End Get
        Set(ByVal value As Integer)
            If ((Me._加班分鐘數1 = value) = False) Then
                Me.SendPropertyChanging()
                Me._加班分鐘數1 = value
                Me.SendPropertyChanged("加班分鐘數1")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_加班分鐘數2", DbType:="Int NOT NULL")> _
  Public Property 加班分鐘數2() As Integer
        Get
            Return Me._加班分鐘數2
        End Get
        Set(ByVal value As Integer)
            If ((Me._加班分鐘數2 = value) = False) Then
                Me.SendPropertyChanging()
                Me._加班分鐘數2 = value
                Me.SendPropertyChanged("加班分鐘數2")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_請假扣薪分鐘數", DbType:="Int NOT NULL")> _
  Public Property 請假扣薪分鐘數() As Integer
        Get
            Return Me._請假扣薪分鐘數
        End Get
        Set(ByVal value As Integer)
            If ((Me._請假扣薪分鐘數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._請假扣薪分鐘數 = value
                Me.SendPropertyChanged("請假扣薪分鐘數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_請假半薪分鐘數", DbType:="Int NOT NULL")> _
  Public Property 請假半薪分鐘數() As Integer
        Get
            Return Me._請假半薪分鐘數
        End Get
        Set(ByVal value As Integer)
            If ((Me._請假半薪分鐘數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._請假半薪分鐘數 = value
                Me.SendPropertyChanged("請假半薪分鐘數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_請假給薪分鐘數", DbType:="Int NOT NULL")> _
    Public Property 請假給薪分鐘數() As Integer
        Get
            Return Me._請假給薪分鐘數
        End Get
        Set(ByVal value As Integer)
            If ((Me._請假給薪分鐘數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._請假給薪分鐘數 = value
                Me.SendPropertyChanged("請假給薪分鐘數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_遲到分鐘數", DbType:="Int NOT NULL")> _
 Public Property 遲到分鐘數() As Integer
        Get
            Return Me._遲到分鐘數
        End Get
        Set(ByVal value As Integer)
            If ((Me._遲到分鐘數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._遲到分鐘數 = value
                Me.SendPropertyChanged("遲到分鐘數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_早退分鐘數", DbType:="Int NOT NULL")> _
 Public Property 早退分鐘數() As Integer
        Get
            Return Me._早退分鐘數
        End Get
        Set(ByVal value As Integer)
            If ((Me._早退分鐘數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._早退分鐘數 = value
                Me.SendPropertyChanged("早退分鐘數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出勤分鐘數", DbType:="Int NOT NULL")> _
  Public Property 出勤分鐘數() As Integer
        Get
            Return Me._出勤分鐘數
        End Get
        Set(ByVal value As Integer)
            If ((Me._出勤分鐘數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._出勤分鐘數 = value
                Me.SendPropertyChanged("出勤分鐘數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_曠職分鐘數", DbType:="Int NOT NULL")> _
   Public Property 曠職分鐘數() As Integer
        Get
            Return Me._曠職分鐘數
        End Get
        Set(ByVal value As Integer)
            If ((Me._曠職分鐘數 = value) = False) Then
                Me.SendPropertyChanging()
                Me._曠職分鐘數 = value
                Me.SendPropertyChanged("曠職分鐘數")
            End If
        End Set
    End Property


    ''' <summary>
    ''' LINQ to SQL's change tracker subscribes to PropertyChanging when it tracks the entity, and
    ''' bound UI may also listen.
    ''' </summary>
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Unlike PropertyChanging, PropertyChanged carries the real property name on each raise.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Protected Overridable lets a derived class intercept every changing notification.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the backing delegate VB generates for the event. It is Nothing
        ' while no handler is attached, and the check skips the raise in that case.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    ''' <summary>
    ''' Each call allocates a new PropertyChangedEventArgs, but only after the subscriber check, so
    ''' an entity with no listeners allocates nothing on assignment.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If

    End Sub

    ''' <summary>
    ''' 日期週 has no Column attribute, so LINQ to SQL does not map it. It exists only on loaded
    ''' objects, and a query that filters or sorts on it cannot be translated to SQL. It is
    ''' recomputed from 日期時間1 on every read, and no PropertyChanged is raised under its name when
    ''' 日期時間1 changes.
    ''' </summary>
    Public ReadOnly Property 日期週 As String
        Get
            ' The format gives a four-digit year, month and day joined by hyphens, then the
            ' abbreviated day name in parentheses, all under the current culture. Replace removes
            ' the text 星期 wherever that day name contains it and leaves the string unchanged
            ' otherwise.
            Return 日期時間1.ToString("yyyy-MM-dd (ddd)").Replace("星期", "")
        End Get
    End Property
    ''' <summary>
    ''' 日期週dd is the short form of 日期週. It has the same culture and Replace behavior and likewise
    ''' gets no change notification.
    ''' </summary>
    Public ReadOnly Property 日期週dd As String
        Get
            ' Only the two-digit day and the day name remain; day 7 formats as 07 followed by the
            ' abbreviated day name in parentheses.
            Return 日期時間1.ToString("dd (ddd)").Replace("星期", "")
        End Get
    End Property

    ''' <summary>
    ''' The total is computed on each read and is not mapped to any column.
    ''' </summary>
    Public ReadOnly Property 加班分鐘數 As Integer
        Get
            ' The backing fields are read directly, so the result matches the last assigned
            ' values: 30 and 90 give 120. Under VB's default overflow checking, a sum beyond
            ' Integer.MaxValue throws OverflowException instead of wrapping.
            Return _加班分鐘數1 + _加班分鐘數2
        End Get
    End Property
End Class

End Namespace
