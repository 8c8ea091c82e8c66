' Maps each row of the database table or view "Wag.W08指定上班V" to an object for LINQ to SQL and
' tells listeners before and after any mapped value changes. Every public property follows the
' same setter sequence: skip if the value is unchanged, call the OnXxxChanging hook, raise
' PropertyChanging, store the field, raise PropertyChanged with the property name, then call the
' OnXxxChanged hook. A DataContext that tracks the object listens to PropertyChanging to capture
' original values, so raising it before the field is written is what keeps change tracking and the
' UPDATE it generates correct.
Option Explicit On

Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel


Namespace DC36
<Table(Name:="Wag.W08指定上班V")>
Partial Public Class W08指定上班V
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    ''' <summary>
    ''' One shared instance with an empty property name is reused for every PropertyChanging event,
    ''' so a handler cannot tell from the arguments which property is about to change; only
    ''' PropertyChanged carries the name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs([String].Empty)
    ''' <summary>
    ''' Backing field of the only primary-key column; LINQ to SQL uses it to recognise the same row
    ''' across queries, and it does not allow the key of an object it already tracks to be changed.
    ''' </summary>
    Private _W08序號 As Integer
    Private _X01序號 As Integer
    ''' <summary>
    ''' Mapped with CanBeNull:=False, yet nothing in the setter rejects Nothing or strings longer
    ''' than the 8 characters the column allows; those limits exist only in the mapping.
    ''' </summary>
    Private _代號 As [String]
    Private _姓名 As [String]
    Private _部門 As [String]
    ''' <summary>
    ''' Maps to a SQL Date column, so any time-of-day part kept here is not stored, although the
    ''' setter still treats two values on the same day with different times as different.
    ''' </summary>
    Private _起始日期 As DateTime
    Private _W04序號 As Integer
    Private _班別 As [String]
    ''' <summary>
    ''' All TimeSpan fields map to SQL Time NOT NULL, which only holds times within a single day; a
    ''' negative TimeSpan or one of 24 hours or more fits the field but not the column.
    ''' </summary>
    Private _上班時間 As TimeSpan
    Private _下班時間 As TimeSpan
    Private _下班1 As TimeSpan
    Private _上班2 As TimeSpan
    Private _下班2 As TimeSpan
    Private _上班3 As TimeSpan
    Private _午休分鐘數 As Integer
    Private _加班時段1起點 As TimeSpan
    Private _加班時段2起點 As TimeSpan
    Private _停用 As [Boolean]
    Private _啟用中午刷卡 As [Boolean]
    ''' <summary>
    ''' Both rate fields map to SmallMoney, which keeps four decimal places in a much smaller range
    ''' than Decimal allows.
    ''' </summary>
    Private _加班時段1倍率 As Decimal
    Private _加班時段2倍率 As Decimal
    ''' <summary>
    ''' The only nullable value in the class; Nothing maps to SQL NULL, and the SmallDateTime column
    ''' keeps only whole minutes.
    ''' </summary>
    Private _離職日期 As Nullable(Of DateTime)

#Region "可延伸的方法"
    Partial Private Sub OnCreated()
    End Sub
    Partial Private Sub OnW08序號Changing(value As Integer)
    End Sub
    Partial Private Sub OnW08序號Changed()
    End Sub
    Partial Private Sub OnX01序號Changing(value As Integer)
    End Sub
    Partial Private Sub OnX01序號Changed()
    End Sub
    Partial Private Sub On代號Changing(value As [String])
    End Sub
    Partial Private Sub On代號Changed()
    End Sub
    Partial Private Sub On姓名Changing(value As [String])
    End Sub
    Partial Private Sub On姓名Changed()
    End Sub
    Partial Private Sub On部門Changing(value As [String])
    End Sub
    Partial Private Sub On部門Changed()
    End Sub
    Partial Private Sub On起始日期Changing(value As DateTime)
    End Sub
    Partial Private Sub On起始日期Changed()
    End Sub
    Partial Private Sub OnW04序號Changing(value As Integer)
    End Sub
    Partial Private Sub OnW04序號Changed()
    End Sub
    Partial Private Sub On班別Changing(value As [String])
    End Sub
    Partial Private Sub On班別Changed()
    End Sub
    Partial Private Sub On上班時間Changing(value As TimeSpan)
    End Sub
    Partial Private Sub On上班時間Changed()
    End Sub
    Partial Private Sub On下班時間Changing(value As TimeSpan)
    End Sub
    Partial Private Sub On下班時間Changed()
    End Sub
    Partial Private Sub On下班1Changing(value As TimeSpan)
    End Sub
    Partial Private Sub On下班1Changed()
    End Sub
    Partial Private Sub On上班2Changing(value As TimeSpan)
    End Sub
    Partial Private Sub On上班2Changed()
    End Sub
    Partial Private Sub On下班2Changing(value As TimeSpan)
    End Sub
    Partial Private Sub On下班2Changed()
    End Sub
    Partial Private Sub On上班3Changing(value As TimeSpan)
    End Sub
    Partial Private Sub On上班3Changed()
    End Sub
    Partial Private Sub On午休分鐘數Changing(value As Integer)
    End Sub
    Partial Private Sub On午休分鐘數Changed()
    End Sub
    Partial Private Sub On加班時段1起點Changing(value As TimeSpan)
    End Sub
    Partial Private Sub On加班時段1起點Changed()
    End Sub
    Partial Private Sub On加班時段2起點Changing(value As TimeSpan)
    End Sub
    Partial Private Sub On加班時段2起點Changed()
    End Sub
    Partial Private Sub On停用Changing(value As [Boolean])
    End Sub
    Partial Private Sub On停用Changed()
    End Sub
    Partial Private Sub On啟用中午刷卡Changing(value As [Boolean])
    End Sub
    Partial Private Sub On啟用中午刷卡Changed()
    End Sub
    Partial Private Sub On加班時段1倍率Changing(value As Decimal)
    End Sub
    Partial Private Sub On加班時段1倍率Changed()
    End Sub
    Partial Private Sub On加班時段2倍率Changing(value As Decimal)
    End Sub
    Partial Private Sub On加班時段2倍率Changed()
    End Sub
    Partial Private Sub On離職日期Changing(value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On離職日期Changed()
    End Sub
#End Region

    ''' <summary>
    ''' LINQ to SQL needs this parameterless constructor to create objects for query results as well
    ''' as new rows, so OnCreated runs in both cases.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' A partial hook that does nothing unless another part of this partial class implements
        ' it; it runs after base construction and before any property is set.
        OnCreated()
    End Sub

    ''' <summary>
    ''' Storage names the private field, so when rows are loaded LINQ to SQL writes the field
    ''' directly and none of the setter events or hooks fire.
    ''' </summary>
    <Column(Storage:="_W08序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)>
    Public Property W08序號() As Integer
        Get
            Return Me._W08序號
        End Get
        Set(value As Integer)
            ' Writing the value the field already holds does nothing, so no hooks run, no events
            ' are raised and the object is not marked as changed.
            If (Me._W08序號 <> value) Then
                ' The Changing hook receives the new value while the field still holds the old
                ' one, so an implementation can compare the two or throw to cancel the assignment.
                Me.OnW08序號Changing(value)
                ' Raised before the assignment so a tracking DataContext can record the original
                ' value; if it were raised after, the old value would already be gone.
                Me.SendPropertyChanging()
                Me._W08序號 = value
                ' The name passed here must match the property name exactly, because bindings and
                ' handlers match on this string.
                Me.SendPropertyChanged("W08序號")
                ' Runs last, after listeners have been told, so an implementation sees the new
                ' value already stored.
                Me.OnW08序號Changed()
            End If
        End Set
    End Property

    <Column(Storage:="_X01序號", DbType:="Int NOT NULL")>
    Public Property X01序號() As Integer
        Get
            Return Me._X01序號
        End Get
        Set(value As Integer)
            If (Me._X01序號 <> value) Then
                Me.OnX01序號Changing(value)
                Me.SendPropertyChanging()
                Me._X01序號 = value
                Me.SendPropertyChanged("X01序號")
                Me.OnX01序號Changed()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column is declared with NOT NULL and CanBeNull:=False, so SubmitChanges cannot write
    ''' Nothing here even though the property accepts it.
    ''' </summary>
    <Column(Storage:="_代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)>
    Public Property 代號() As [String]
        Get
            Return Me._代號
        End Get
        Set(value As [String])
            ' The shared String.Equals overload accepts Nothing on either side: Nothing to Nothing
            ' is no change, but Nothing to an empty string counts as a change and raises both
            ' events.
            If (String.Equals(Me._代號, value) = False) Then
                Me.On代號Changing(value)
                Me.SendPropertyChanging()
                Me._代號 = value
                Me.SendPropertyChanged("代號")
                Me.On代號Changed()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike 代號, this column has no NOT NULL, so Nothing is stored as SQL NULL.
    ''' </summary>
    <Column(Storage:="_姓名", DbType:="NVarChar(12)")>
    Public Property 姓名() As [String]
        Get
            Return Me._姓名
        End Get
        Set(value As [String])
            If (String.Equals(Me._姓名, value) = False) Then
                Me.On姓名Changing(value)
                Me.SendPropertyChanging()
                Me._姓名 = value
                Me.SendPropertyChanged("姓名")
                Me.On姓名Changed()
            End If
        End Set
    End Property

    <Column(Storage:="_部門", DbType:="NVarChar(50)")>
    Public Property 部門() As [String]
        Get
            Return Me._部門
        End Get
        Set(value As [String])
            If (String.Equals(Me._部門, value) = False) Then
                Me.On部門Changing(value)
                Me.SendPropertyChanging()
                Me._部門 = value
                Me.SendPropertyChanged("部門")
                Me.On部門Changed()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Any DateTime is accepted by the setter; only the date part reaches the column.
    ''' </summary>
    <Column(Storage:="_起始日期", DbType:="Date NOT NULL")>
    Public Property 起始日期() As DateTime
        Get
            Return Me._起始日期
        End Get
        Set(value As DateTime)
            ' DateTime inequality compares ticks, so 08:00 and 09:00 on the same day count as
            ' different values here even though the column stores the same date for both.
            If (Me._起始日期 <> value) Then
                Me.On起始日期Changing(value)
                Me.SendPropertyChanging()
                Me._起始日期 = value
                Me.SendPropertyChanged("起始日期")
                Me.On起始日期Changed()
            End If
        End Set
    End Property

    <Column(Storage:="_W04序號", DbType:="Int NOT NULL")>
    Public Property W04序號() As Integer
        Get
            Return Me._W04序號
        End Get
        Set(value As Integer)
            If (Me._W04序號 <> value) Then
                Me.OnW04序號Changing(value)
                Me.SendPropertyChanging()
                Me._W04序號 = value
                Me.SendPropertyChanged("W04序號")
                Me.OnW04序號Changed()
            End If
        End Set
    End Property

    <Column(Storage:="_班別", DbType:="NVarChar(10)")>
    Public Property 班別() As [String]
        Get
            Return Me._班別
        End Get
        Set(value As [String])
            If (String.Equals(Me._班別, value) = False) Then
                Me.On班別Changing(value)
                Me.SendPropertyChanging()
                Me._班別 = value
                Me.SendPropertyChanged("班別")
                Me.On班別Changed()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The remaining TimeSpan properties use the same mapping and setter pattern; none checks that
    ''' a start time falls before its matching end time.
    ''' </summary>
    <Column(Storage:="_上班時間", DbType:="Time NOT NULL")>
    Public Property 上班時間() As TimeSpan
        Get
            Return Me._上班時間
        End Get
        Set(value As TimeSpan)
            If (Me._上班時間 <> value) Then
                Me.On上班時間Changing(value)
                Me.SendPropertyChanging()
                Me._上班時間 = value
                Me.SendPropertyChanged("上班時間")
                Me.On上班時間Changed()
            End If
        End Set
    End Property

    <Column(Storage:="_下班時間", DbType:="Time NOT NULL")>
    Public Property 下班時間() As TimeSpan
        Get
            Return Me._下班時間
        End Get
        Set(value As TimeSpan)
            If (Me._下班時間 <> value) Then
                Me.On下班時間Changing(value)
                Me.SendPropertyChanging()
                Me._下班時間 = value
                Me.SendPropertyChanged("下班時間")
                Me.On下班時間Changed()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Marked NOT NULL like the other time columns, so an object created without setting it keeps
    ''' TimeSpan.Zero, which would be written as midnight.
    ''' </summary>
    <Column(Storage:="_下班1", DbType:="Time NOT NULL")>
    Public Property 下班1() As TimeSpan
        Get
            Return Me._下班1
        End Get
        Set(value As TimeSpan)
            If (Me._下班1 <> value) Then
                Me.On下班1Changing(value)
                Me.SendPropertyChanging()
                Me._下班1 = value
                Me.SendPropertyChanged("下班1")
                Me.On下班1Changed()
            End If
        End Set
    End Property

    <Column(Storage:="_上班2", DbType:="Time NOT NULL")>
    Public Property 上班2() As TimeSpan
        Get
            Return Me._上班2
        End Get
        Set(value As TimeSpan)
            If (Me._上班2 <> value) Then
                Me.On上班2Changing(value)
                Me.SendPropertyChanging()
                Me._上班2 = value
                Me.SendPropertyChanged("上班2")
                Me.On上班2Changed()
            End If
        End Set
    End Property

    <Column(Storage:="_下班2", DbType:="Time NOT NULL")>
    Public Property 下班2() As TimeSpan
        Get
            Return Me._下班2
        End Get
        Set(value As TimeSpan)
            If (Me._下班2 <> value) Then
                Me.On下班2Changing(value)
                Me.SendPropertyChanging()
                Me._下班2 = value
                Me.SendPropertyChanged("下班2")
                Me.On下班2Changed()
            End If
        End Set
    End Property

    <Column(Storage:="_上班3", DbType:="Time NOT NULL")>
    Public Property 上班3() As TimeSpan
        Get
            Return Me._上班3
        End Get
        Set(value As TimeSpan)
            If (Me._上班3 <> value) Then
                Me.On上班3Changing(value)
                Me.SendPropertyChanging()
                Me._上班3 = value
                Me.SendPropertyChanged("上班3")
                Me.On上班3Changed()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Holds a whole number of minutes as a plain Integer; the setter accepts negative numbers and
    ''' does not relate the value to the stored times.
    ''' </summary>
    <Column(Storage:="_午休分鐘數", DbType:="Int NOT NULL")>
    Public Property 午休分鐘數() As Integer
        Get
            Return Me._午休分鐘數
        End Get
        Set(value As Integer)
            If (Me._午休分鐘數 <> value) Then
                Me.On午休分鐘數Changing(value)
                Me.SendPropertyChanging()
                Me._午休分鐘數 = value
                Me.SendPropertyChanged("午休分鐘數")
                Me.On午休分鐘數Changed()
            End If
        End Set
    End Property

    <Column(Storage:="_加班時段1起點", DbType:="Time NOT NULL")>
    Public Property 加班時段1起點() As TimeSpan
        Get
            Return Me._加班時段1起點
        End Get
        Set(value As TimeSpan)
            If (Me._加班時段1起點 <> value) Then
                Me.On加班時段1起點Changing(value)
                Me.SendPropertyChanging()
                Me._加班時段1起點 = value
                Me.SendPropertyChanged("加班時段1起點")
                Me.On加班時段1起點Changed()
            End If
        End Set
    End Property

    <Column(Storage:="_加班時段2起點", DbType:="Time NOT NULL")>
    Public Property 加班時段2起點() As TimeSpan
        Get
            Return Me._加班時段2起點
        End Get
        Set(value As TimeSpan)
            If (Me._加班時段2起點 <> value) Then
                Me.On加班時段2起點Changing(value)
                Me.SendPropertyChanging()
                Me._加班時段2起點 = value
                Me.SendPropertyChanged("加班時段2起點")
                Me.On加班時段2起點Changed()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit columns map directly to Boolean, and a new object starts with False because nothing sets
    ''' a default.
    ''' </summary>
    <Column(Storage:="_停用", DbType:="Bit NOT NULL")>
    Public Property 停用() As [Boolean]
        Get
            Return Me._停用
        End Get
        Set(value As [Boolean])
            If (Me._停用 <> value) Then
                Me.On停用Changing(value)
                Me.SendPropertyChanging()
                Me._停用 = value
                Me.SendPropertyChanged("停用")
                Me.On停用Changed()
            End If
        End Set
    End Property

    <Column(Storage:="_啟用中午刷卡", DbType:="Bit NOT NULL")>
    Public Property 啟用中午刷卡() As [Boolean]
        Get
            Return Me._啟用中午刷卡
        End Get
        Set(value As [Boolean])
            If (Me._啟用中午刷卡 <> value) Then
                Me.On啟用中午刷卡Changing(value)
                Me.SendPropertyChanging()
                Me._啟用中午刷卡 = value
                Me.SendPropertyChanged("啟用中午刷卡")
                Me.On啟用中午刷卡Changed()
            End If
        End Set
    End Property

    ''' <summary>
    ''' A value with more than four decimal places, such as 1.33335, is accepted here but has to be
    ''' rounded to fit SmallMoney when stored.
    ''' </summary>
    <Column(Storage:="_加班時段1倍率", DbType:="SmallMoney NOT NULL")>
    Public Property 加班時段1倍率() As Decimal
        Get
            Return Me._加班時段1倍率
        End Get
        Set(value As Decimal)
            If (Me._加班時段1倍率 <> value) Then
                Me.On加班時段1倍率Changing(value)
                Me.SendPropertyChanging()
                Me._加班時段1倍率 = value
                Me.SendPropertyChanged("加班時段1倍率")
                Me.On加班時段1倍率Changed()
            End If
        End Set
    End Property

    <Column(Storage:="_加班時段2倍率", DbType:="SmallMoney NOT NULL")>
    Public Property 加班時段2倍率() As Decimal
        Get
            Return Me._加班時段2倍率
        End Get
        Set(value As Decimal)
            If (Me._加班時段2倍率 <> value) Then
                Me.On加班時段2倍率Changing(value)
                Me.SendPropertyChanging()
                Me._加班時段2倍率 = value
                Me.SendPropertyChanged("加班時段2倍率")
                Me.On加班時段2倍率Changed()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable(Of DateTime) lets this property represent the SQL NULL that the column allows.
    ''' </summary>
    <Column(Storage:="_離職日期", DbType:="SmallDateTime")>
    Public Property 離職日期() As Nullable(Of DateTime)
        Get
            Return Me._離職日期
        End Get
        Set(value As Nullable(Of DateTime))
            ' Equals is used instead of <>: in VB, <> with Nothing on either side yields Nothing,
            ' which If treats as False, so a change from Nothing to a date would be skipped, while
            ' Equals returns False for that pair and the change goes through.
            If (Me._離職日期.Equals(value) = False) Then
                Me.On離職日期Changing(value)
                Me.SendPropertyChanging()
                Me._離職日期 = value
                Me.SendPropertyChanged("離職日期")
                Me.On離職日期Changed()
            End If
        End Set
    End Property

    ''' <summary>
    ''' A DataContext subscribes here when it starts tracking the object; the event is raised once
    ''' for each actual change, before the field is written.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Raised after each actual change with the property name, which data bindings use to refresh.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Overridable so that a derived class can change or extend how notifications are sent; every
    ''' setter goes through this method.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden delegate field VB creates for the PropertyChanging
        ' event, and it is Nothing when no handler is attached.
        If (Not PropertyChangingEvent Is Nothing) Then
            ' Passes the shared empty-name arguments, so a handler that needs to know which
            ' property is changing has to wait for PropertyChanged.
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Takes the property name from the calling setter; a name that does not match a real property
    ''' would leave bound controls out of date.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(propertyName As [String])
        If (Not PropertyChangedEvent Is Nothing) Then
            ' A new PropertyChangedEventArgs is built for each change and only when a handler is
            ' attached, so objects with no listeners allocate nothing here.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

End Namespace
