' Maps two SQL Server tables, Wag.W04班別 and Wag.W08指定上班, to LINQ to SQL entity classes. Each
' column property follows the same setter pattern: it returns early on an equal value, and
' otherwise raises PropertyChanging, stores the value, then raises PropertyChanged. A DataContext
' uses these events to track changes and build updates on SubmitChanges. The mapping declares no
' association between the two classes.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace DC36

''' <summary>
''' Each column's Storage names the private field, so LINQ to SQL writes loaded rows straight into
''' the fields; setters and their events do not run while rows are materialized.
''' </summary>
<Table(Name:="Wag.W04班別")> _
Public Class W04班別
    Implements INotifyPropertyChanging, INotifyPropertyChanged

#Region "資料表欄位"
    Private _序 As Integer

    ''' <summary>
    ''' IsDbGenerated with AutoSync.OnInsert means the database assigns 序 on insert, and LINQ to SQL
    ''' copies the new value back into _序 after SubmitChanges. Until then a new object keeps the
    ''' Integer default of 0.
    ''' </summary>
    <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            ' Equal values skip both events, so reassigning the current value does not mark the
            ' entity as modified.
            If ((Me._序 = value) = False) Then
                ' PropertyChanging must fire before the field changes so the tracker can capture
                ' the original value. Firing it after the assignment would leave the tracker
                ' without the true old value.
                Me.SendPropertyChanging()
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property

    Private _班別 As String

    ''' <summary>
    ''' The only nullable column in this class, and NVarChar(10) caps the stored text at ten
    ''' characters.
    ''' </summary>
    <Column(Storage:="_班別", DbType:="NVarChar(10)")> _
    Public Property 班別() As String
        Get
            Return Me._班別
        End Get
        Set(ByVal value As String)
            ' Shared String.Equals accepts Nothing on either side: Nothing against Nothing counts
            ' as equal, but Nothing against "" does not, so that case raises both events.
            If (String.Equals(Me._班別, value) = False) Then
                Me.SendPropertyChanging()
                Me._班別 = value
                Me.SendPropertyChanged("班別")
            End If
        End Set
    End Property

    Private _上班時間 As System.TimeSpan

    ''' <summary>
    ''' SQL Server time holds 00:00:00 through 23:59:59.9999999. A negative TimeSpan, or one of a
    ''' day or more, cannot be stored in these columns.
    ''' </summary>
    <Column(Storage:="_上班時間", DbType:="Time NOT NULL")> _
    Public Property 上班時間() As System.TimeSpan
        Get
            Return Me._上班時間
        End Get
        Set(ByVal value As System.TimeSpan)
            ' TimeSpan equality compares ticks, so 08:00 and 480 minutes built another way count
            ' as the same value.
            If ((Me._上班時間 = value) = False) Then
                Me.SendPropertyChanging()
                Me._上班時間 = value
                Me.SendPropertyChanged("上班時間")
            End If
        End Set
    End Property

    Private _下班時間 As System.TimeSpan

    <Column(Storage:="_下班時間", DbType:="Time NOT NULL")> _
    Public Property 下班時間() As System.TimeSpan
        Get
            Return Me._下班時間
        End Get
        Set(ByVal value As System.TimeSpan)
            If ((Me._下班時間 = value) = False) Then
                Me.SendPropertyChanging()
                Me._下班時間 = value
                Me.SendPropertyChanged("下班時間")
            End If
        End Set
    End Property

    Private _下班1 As System.TimeSpan

    <Column(Storage:="_下班1", DbType:="Time NOT NULL")> _
    Public Property 下班1() As System.TimeSpan
        Get
            Return Me._下班1
        End Get
        Set(ByVal value As System.TimeSpan)
            If ((Me._下班1 = value) = False) Then
                Me.SendPropertyChanging()
                Me._下班1 = value
                Me.SendPropertyChanged("下班1")
            End If
        End Set
    End Property

    Private _上班2 As System.TimeSpan

    <Column(Storage:="_上班2", DbType:="Time NOT NULL")> _
    Public Property 上班2() As System.TimeSpan
        Get
            Return Me._上班2
        End Get
        Set(ByVal value As System.TimeSpan)
            If ((Me._上班2 = value) = False) Then
                Me.SendPropertyChanging()
                Me._上班2 = value
                Me.SendPropertyChanged("上班2")
            End If
        End Set
    End Property

    Private _下班2 As System.TimeSpan

    <Column(Storage:="_下班2", DbType:="Time NOT NULL")> _
    Public Property 下班2() As System.TimeSpan
        Get
            Return Me._下班2
        End Get
        Set(ByVal value As System.TimeSpan)
            If ((Me._下班2 = value) = False) Then
                Me.SendPropertyChanging()
                Me._下班2 = value
                Me.SendPropertyChanged("下班2")
            End If
        End Set
    End Property

    Private _上班3 As System.TimeSpan

    <Column(Storage:="_上班3", DbType:="Time NOT NULL")> _
    Public Property 上班3() As System.TimeSpan
        Get
            Return Me._上班3
        End Get
        Set(ByVal value As System.TimeSpan)
            If ((Me._上班3 = value) = False) Then
                Me.SendPropertyChanging()
                Me._上班3 = value
                Me.SendPropertyChanged("上班3")
            End If
        End Set
    End Property
    Private _午休分鐘數 As Integer

    ''' <summary>
    ''' A plain integer column with no range check in the setter. Negative values pass through
    ''' unchanged.
    ''' </summary>
    <Column(Storage:="_午休分鐘數", DbType:="Int NOT NULL")> _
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
    Private _加班時段1起點 As System.TimeSpan

    <Column(Storage:="_加班時段1起點", DbType:="Time NOT NULL")> _
    Public Property 加班時段1起點() As System.TimeSpan
        Get
            Return Me._加班時段1起點
        End Get
        Set(ByVal value As System.TimeSpan)
            If ((Me._加班時段1起點 = value) = False) Then
                Me.SendPropertyChanging()
                Me._加班時段1起點 = value
                Me.SendPropertyChanged("加班時段1起點")
            End If
        End Set
    End Property
    Private _加班時段2起點 As System.TimeSpan

    <Column(Storage:="_加班時段2起點", DbType:="Time NOT NULL")> _
    Public Property 加班時段2起點() As System.TimeSpan
        Get
            Return Me._加班時段2起點
        End Get
        Set(ByVal value As System.TimeSpan)
            If ((Me._加班時段2起點 = value) = False) Then
                Me.SendPropertyChanging()
                Me._加班時段2起點 = value
                Me.SendPropertyChanged("加班時段2起點")
            End If
        End Set
    End Property
    Private _停用 As Boolean

    ''' <summary>
    ''' Bit NOT NULL maps to a non-nullable Boolean, so a new object starts at False until a value
    ''' is set.
    ''' </summary>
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
    Private _啟用中午刷卡 As Boolean

    <Column(Storage:="_啟用中午刷卡", DbType:="Bit NOT NULL")> _
    Public Property 啟用中午刷卡() As Boolean
        Get
            Return Me._啟用中午刷卡
        End Get
        Set(ByVal value As Boolean)
            If ((Me._啟用中午刷卡 = value) = False) Then
                Me.SendPropertyChanging()
                Me._啟用中午刷卡 = value
                Me.SendPropertyChanged("啟用中午刷卡")
            End If
        End Set
    End Property

    Private _加班時段1倍率 As Decimal

    ''' <summary>
    ''' SmallMoney stores four decimal places in roughly -214,748.3648 to 214,748.3647, so Decimal
    ''' values outside that range or with more places do not round-trip exactly.
    ''' </summary>
    <Column(Storage:="_加班時段1倍率", DbType:="SmallMoney NOT NULL")> _
    Public Property 加班時段1倍率() As Decimal
        Get
            Return Me._加班時段1倍率
        End Get
        Set(ByVal value As Decimal)
            ' Decimal equality ignores trailing zeros: with 1.5 stored, setting 1.50 counts as
            ' equal and raises no events.
            If ((Me._加班時段1倍率 = value) = False) Then
                Me.SendPropertyChanging()
                Me._加班時段1倍率 = value
                Me.SendPropertyChanged("加班時段1倍率")
            End If
        End Set
    End Property
    Private _加班時段2倍率 As Decimal

    <Column(Storage:="_加班時段2倍率", DbType:="SmallMoney NOT NULL")> _
    Public Property 加班時段2倍率() As Decimal
        Get
            Return Me._加班時段2倍率
        End Get
        Set(ByVal value As Decimal)
            If ((Me._加班時段2倍率 = value) = False) Then
                Me.SendPropertyChanging()
                Me._加班時段2倍率 = value
                Me.SendPropertyChanged("加班時段2倍率")
            End If
        End Set
    End Property
#End Region

#Region "事件"
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Every call passes one shared argument object with an empty property name, so handlers learn
    ''' that the entity is about to change but not which property. Overridable lets a subclass add
    ''' behaviour around the notification.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    ''' <summary>
    ''' The names passed in are string literals that must match the property names. A binding or
    ''' handler keyed on the old name stops updating if a property is renamed without its literal.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
    ''' <summary>
    ''' Created once per class and reused by every instance; the event args are read-only, so
    ''' sharing them is harmless.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
#End Region
End Class

''' <summary>
''' The second entity class repeats the identity key and the notification pattern used by W04班別.
''' </summary>
<Table(Name:="Wag.W08指定上班")> _
Public Class W08指定上班
    Implements INotifyPropertyChanging, INotifyPropertyChanged

#Region "資料表欄位"
    Private _序 As Integer

    ''' <summary>
    ''' Like W04班別.序, the key is filled from the database after insert and is 0 on a new object.
    ''' </summary>
    <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            If ((Me._序 = value) = False) Then
                Me.SendPropertyChanging()
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property
    Private _X01序號 As Integer

    ''' <summary>
    ''' A plain integer column; no association or foreign-key mapping is declared for it.
    ''' </summary>
    <Column(Storage:="_X01序號", DbType:="Int NOT NULL")> _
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

    Private _起始日期 As System.DateTime

    ''' <summary>
    ''' SQL Server date keeps only the calendar day, so any time of day on the DateTime is lost when
    ''' stored.
    ''' </summary>
    <Column(Storage:="_起始日期", DbType:="Date NOT NULL")> _
    Public Property 起始日期() As System.DateTime
        Get
            Return Me._起始日期
        End Get
        Set(ByVal value As System.DateTime)
            ' The check compares the full DateTime, so a value that differs only in time of day
            ' still raises both events and marks the entity as changed.
            If ((Me._起始日期 = value) = False) Then
                Me.SendPropertyChanging()
                Me._起始日期 = value
                Me.SendPropertyChanged("起始日期")
            End If
        End Set
    End Property
    Private _W04序號 As Integer

    ''' <summary>
    ''' Stored as a bare integer; no mapping ties it to W04班別.序, so any link between them is not
    ''' checked here.
    ''' </summary>
    <Column(Storage:="_W04序號", DbType:="Int NOT NULL")> _
    Public Property W04序號() As Integer
        Get
            Return Me._W04序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._W04序號 = value) = False) Then
                Me.SendPropertyChanging()
                Me._W04序號 = value
                Me.SendPropertyChanged("W04序號")
            End If
        End Set
    End Property
    Private _W04序號週 As Integer

    ''' <summary>
    ''' A separate NOT NULL integer column, independent of W04序號 as far as the mapping is concerned.
    ''' </summary>
    <Column(Storage:="_W04序號週", DbType:="Int NOT NULL")> _
    Public Property W04序號週() As Integer
        Get
            Return Me._W04序號週
        End Get
        Set(ByVal value As Integer)
            If ((Me._W04序號週 = value) = False) Then
                Me.SendPropertyChanging()
                Me._W04序號週 = value
                Me.SendPropertyChanged("W04序號週")
            End If
        End Set
    End Property

#End Region

#Region "事件"
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Uses the same single empty-name argument instance pattern as W04班別.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        ' The property name sent here must match the literal passed by each setter.
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
#End Region
End Class

End Namespace
