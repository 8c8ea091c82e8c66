' Maps each row of the Wag.W13刷卡明細 table to a LINQ to SQL entity whose properties raise change
' notifications. Every setter follows the same sequence: compare the incoming value with the
' stored field, and only when they differ call SendPropertyChanging, assign the field, then call
' SendPropertyChanged with the property's own name. A DataContext tracking this entity relies on
' the changing event to record original values before any field is overwritten, so that order
' inside each setter must be kept. Rows loaded from the database are written straight into the
' private fields named by each Column's Storage, so loading raises no events.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace DC36
    ''' <summary>
    ''' The table name is schema-qualified. No Column below sets Name, so each column name defaults
    ''' to its property name, and renaming a property changes the column LINQ to SQL reads and
    ''' writes.
    ''' </summary>
    <Table(Name:="Wag.W13刷卡明細")> _
    Public Class W13刷卡明細
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' A tracking DataContext listens here so it can copy the entity's original values the
        ''' first time any property is about to change. Without this event it would have to keep a
        ''' copy of every loaded object.
        ''' </summary>
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        ''' <summary>
        ''' Raised after the field already holds the new value, carrying the property's own name so
        ''' listeners know which value to re-read.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        ''' <summary>
        ''' One shared instance is passed on every changing notification for every property of every
        ''' W13刷卡明細 object. This avoids allocating new event args on each set, but handlers cannot
        ''' learn from it which property is about to change.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
        ''' <summary>
        ''' Backing fields. Each Column's Storage names one of these, so materialized rows fill them
        ''' directly and bypass the setters.
        ''' </summary>
        Private _序 As Integer
        Private _W04序號 As Integer
        Private _W04序號週 As Integer
        Private _W07序號 As Integer
        ''' <summary>
        ''' Non-nullable, so a new object starts at Date.MinValue (year 1), which lies below
        ''' SmallDateTime's lowest value of 1900-01-01. This property must be set before an insert
        ''' is submitted, or the server rejects the value.
        ''' </summary>
        Private _日期時間1 As Date
        ''' <summary>
        ''' Nullable dates map the nullable SmallDateTime columns. Nothing is written as NULL and
        ''' comes back as Nothing.
        ''' </summary>
        Private _下班1 As Date?
        Private _上班2 As Date?
        Private _下班2 As Date?
        Private _上班3 As Date?
        Private _日期時間3 As Date?
        Private _外出1 As Date?
        Private _回來1 As Date?
        Private _外出2 As Date?
        Private _回來2 As Date?
        ''' <summary>
        ''' Integer counts for NOT NULL Int columns start at 0 in a new object. No setter checks a
        ''' range, so any Integer, including a negative one, is accepted and stored.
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
        ''' Identity primary key. IsDbGenerated keeps it out of the INSERT so the server assigns it,
        ''' and AutoSync.OnInsert copies that generated number back into _序 once SubmitChanges
        ''' inserts the row. A new object reads 0 until then.
        ''' </summary>
        <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(ByVal value As Integer)
                ' Assigning the value already held does nothing, so no events fire and the tracker
                ' sees no change to write back.
                If ((Me._序 <> value)) Then
                    ' Must come before the assignment. A tracker that snapshots originals on this
                    ' call would otherwise copy the new value and detect no update.
                    Me.SendPropertyChanging()
                    Me._序 = value
                    ' The string must match the property name exactly, or listeners filtering by
                    ' name will miss the change.
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property
        ''' <summary>
        ''' A plain Int column. This class declares no association, so it holds the number only and
        ''' gives no way to navigate to another entity.
        ''' </summary>
        <Column(Storage:="_W04序號", DbType:="Int NOT NULL")> _
        Public Property W04序號() As Integer
            Get
                Return Me._W04序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._W04序號 <> value)) Then
                    Me.SendPropertyChanging()
                    Me._W04序號 = value
                    Me.SendPropertyChanged("W04序號")
                End If
            End Set
        End Property
        <Column(Storage:="_W04序號週", DbType:="Int NOT NULL")> _
        Public Property W04序號週() As Integer
            Get
                Return Me._W04序號週
            End Get
            Set(ByVal value As Integer)
                If ((Me._W04序號週 <> value)) Then
                    Me.SendPropertyChanging()
                    Me._W04序號週 = value
                    Me.SendPropertyChanged("W04序號週")
                End If
            End Set
        End Property
        <Column(Storage:="_W07序號", DbType:="Int NOT NULL")> _
        Public Property W07序號() As Integer
            Get
                Return Me._W07序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._W07序號 <> value)) Then
                    Me.SendPropertyChanging()
                    Me._W07序號 = value
                    Me.SendPropertyChanged("W07序號")
                End If
            End Set
        End Property
        ''' <summary>
        ''' SmallDateTime keeps minutes only. The server rounds seconds, so a time set to 08:15:40
        ''' is stored as 08:16, and a refreshed object can differ from the value that was assigned
        ''' here.
        ''' </summary>
        <Column(Storage:="_日期時間1", DbType:="SmallDateTime NOT NULL")> _
        Public Property 日期時間1() As Date
            Get
                Return Me._日期時間1
            End Get
            Set(ByVal value As Date)
                ' Plain Date comparison is enough here because the field can never be Nothing.
                If (Me._日期時間1 <> value) Then
                    Me.SendPropertyChanging()
                    Me._日期時間1 = value
                    Me.SendPropertyChanged("日期時間1")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Nullable SmallDateTime column. It has the same minute rounding as 日期時間1 and the same
        ''' 1900-01-01 lower bound, but may also hold Nothing.
        ''' </summary>
        <Column(Storage:="_下班1", DbType:="SmallDateTime")> _
        Public Property 下班1() As Date?
            Get
                Return Me._下班1
            End Get
            Set(ByVal value As Date?)
                ' Nullable Equals is used because VB's <> on two Date? values yields Nothing when
                ' either side is Nothing, and If treats that as False. With Equals, a field
                ' holding Nothing set to 18:00 gives Equals = False, so the events fire. Setting
                ' Nothing again over Nothing gives True, so nothing happens.
                If (Not Me._下班1.Equals(value)) Then
                    Me.SendPropertyChanging()
                    Me._下班1 = value
                    Me.SendPropertyChanged("下班1")
                End If
            End Set
        End Property
        <Column(Storage:="_上班2", DbType:="SmallDateTime")> _
        Public Property 上班2() As Date?
            Get
                Return Me._上班2
            End Get
            Set(ByVal value As Date?)
                If (Not Me._上班2.Equals(value)) Then
                    Me.SendPropertyChanging()
                    Me._上班2 = value
                    Me.SendPropertyChanged("上班2")
                End If
            End Set
        End Property
        <Column(Storage:="_下班2", DbType:="SmallDateTime")> _
        Public Property 下班2() As Date?
            Get
                Return Me._下班2
            End Get
            Set(ByVal value As Date?)
                If (Not Me._下班2.Equals(value)) Then
                    Me.SendPropertyChanging()
                    Me._下班2 = value
                    Me.SendPropertyChanged("下班2")
                End If
            End Set
        End Property
        <Column(Storage:="_上班3", DbType:="SmallDateTime")> _
        Public Property 上班3() As Date?
            Get
                Return Me._上班3
            End Get
            Set(ByVal value As Date?)
                If (Not Me._上班3.Equals(value)) Then
                    Me.SendPropertyChanging()
                    Me._上班3 = value
                    Me.SendPropertyChanged("上班3")
                End If
            End Set
        End Property
        <Column(Storage:="_日期時間3", DbType:="SmallDateTime")> _
        Public Property 日期時間3() As Date?
            Get
                Return Me._日期時間3
            End Get
            Set(ByVal value As Date?)
                If (Not Me._日期時間3.Equals(value)) Then
                    Me.SendPropertyChanging()
                    Me._日期時間3 = value
                    Me.SendPropertyChanged("日期時間3")
                End If
            End Set
        End Property
        <Column(Storage:="_外出1", DbType:="SmallDateTime")> _
        Public Property 外出1() As Date?
            Get
                Return Me._外出1
            End Get
            Set(ByVal value As Date?)
                If (Not Me._外出1.Equals(value)) Then
                    Me.SendPropertyChanging()
                    Me._外出1 = value
                    Me.SendPropertyChanged("外出1")
                End If
            End Set
        End Property
        <Column(Storage:="_回來1", DbType:="SmallDateTime")> _
        Public Property 回來1() As Date?
            Get
                Return Me._回來1
            End Get
            Set(ByVal value As Date?)
                If (Not Me._回來1.Equals(value)) Then
                    Me.SendPropertyChanging()
                    Me._回來1 = value
                    Me.SendPropertyChanged("回來1")
                End If
            End Set
        End Property
        <Column(Storage:="_外出2", DbType:="SmallDateTime")> _
        Public Property 外出2() As Date?
            Get
                Return Me._外出2
            End Get
            Set(ByVal value As Date?)
                If (Not Me._外出2.Equals(value)) Then
                    Me.SendPropertyChanging()
                    Me._外出2 = value
                    Me.SendPropertyChanged("外出2")
                End If
            End Set
        End Property
        <Column(Storage:="_回來2", DbType:="SmallDateTime")> _
        Public Property 回來2() As Date?
            Get
                Return Me._回來2
            End Get
            Set(ByVal value As Date?)
                If (Not Me._回來2.Equals(value)) Then
                    Me.SendPropertyChanging()
                    Me._回來2 = value
                    Me.SendPropertyChanged("回來2")
                End If
            End Set
        End Property
        ''' <summary>
        ''' The remaining Integer columns repeat the Integer setter pattern. Each compares with
        ''' &lt;&gt;, which is never Nothing for non-nullable values, so no Equals call is needed.
        ''' </summary>
        <Column(Storage:="_加班分鐘數1", DbType:="Int NOT NULL")> _
        Public Property 加班分鐘數1() As Integer
            Get
                Return Me._加班分鐘數1
            End Get
            Set(ByVal value As Integer)
                If ((Me._加班分鐘數1 <> value)) Then
                    Me.SendPropertyChanging()
                    Me._加班分鐘數1 = value
                    Me.SendPropertyChanged("加班分鐘數1")
                End If
            End Set
        End Property
        <Column(Storage:="_加班分鐘數2", DbType:="Int NOT NULL")> _
        Public Property 加班分鐘數2() As Integer
            Get
                Return Me._加班分鐘數2
            End Get
            Set(ByVal value As Integer)
                If ((Me._加班分鐘數2 <> value)) Then
                    Me.SendPropertyChanging()
                    Me._加班分鐘數2 = value
                    Me.SendPropertyChanged("加班分鐘數2")
                End If
            End Set
        End Property
        <Column(Storage:="_請假扣薪分鐘數", DbType:="Int NOT NULL")> _
        Public Property 請假扣薪分鐘數() As Integer
            Get
                Return Me._請假扣薪分鐘數
            End Get
            Set(ByVal value As Integer)
                If ((Me._請假扣薪分鐘數 <> value)) Then
                    Me.SendPropertyChanging()
                    Me._請假扣薪分鐘數 = value
                    Me.SendPropertyChanged("請假扣薪分鐘數")
                End If
            End Set
        End Property
        <Column(Storage:="_請假半薪分鐘數", DbType:="Int NOT NULL")> _
        Public Property 請假半薪分鐘數() As Integer
            Get
                Return Me._請假半薪分鐘數
            End Get
            Set(ByVal value As Integer)
                If ((Me._請假半薪分鐘數 <> value)) Then
                    Me.SendPropertyChanging()
                    Me._請假半薪分鐘數 = value
                    Me.SendPropertyChanged("請假半薪分鐘數")
                End If
            End Set
        End Property
        <Column(Storage:="_請假給薪分鐘數", DbType:="Int NOT NULL")> _
        Public Property 請假給薪分鐘數() As Integer
            Get
                Return Me._請假給薪分鐘數
            End Get
            Set(ByVal value As Integer)
                If ((Me._請假給薪分鐘數 <> value)) Then
                    Me.SendPropertyChanging()
                    Me._請假給薪分鐘數 = value
                    Me.SendPropertyChanged("請假給薪分鐘數")
                End If
            End Set
        End Property
        <Column(Storage:="_遲到分鐘數", DbType:="Int NOT NULL")> _
        Public Property 遲到分鐘數() As Integer
            Get
                Return Me._遲到分鐘數
            End Get
            Set(ByVal value As Integer)
                If ((Me._遲到分鐘數 <> value)) Then
                    Me.SendPropertyChanging()
                    Me._遲到分鐘數 = value
                    Me.SendPropertyChanged("遲到分鐘數")
                End If
            End Set
        End Property
        <Column(Storage:="_早退分鐘數", DbType:="Int NOT NULL")> _
        Public Property 早退分鐘數() As Integer
            Get
                Return Me._早退分鐘數
            End Get
            Set(ByVal value As Integer)
                If ((Me._早退分鐘數 <> value)) Then
                    Me.SendPropertyChanging()
                    Me._早退分鐘數 = value
                    Me.SendPropertyChanged("早退分鐘數")
                End If
            End Set
        End Property
        <Column(Storage:="_出勤分鐘數", DbType:="Int NOT NULL")> _
        Public Property 出勤分鐘數() As Integer
            Get
                Return Me._出勤分鐘數
            End Get
            Set(ByVal value As Integer)
                If ((Me._出勤分鐘數 <> value)) Then
                    Me.SendPropertyChanging()
                    Me._出勤分鐘數 = value
                    Me.SendPropertyChanged("出勤分鐘數")
                End If
            End Set
        End Property
        <Column(Storage:="_曠職分鐘數", DbType:="Int NOT NULL")> _
        Public Property 曠職分鐘數() As Integer
            Get
                Return Me._曠職分鐘數
            End Get
            Set(ByVal value As Integer)
                If ((Me._曠職分鐘數 <> value)) Then
                    Me.SendPropertyChanging()
                    Me._曠職分鐘數 = value
                    Me.SendPropertyChanged("曠職分鐘數")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Only the base constructor runs. Integers start at 0, nullable dates at Nothing, and
        ''' 日期時間1 at Date.MinValue, and no events are raised.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' The test reads the hidden event field VB generates for PropertyChanged. RaiseEvent would
        ''' already do nothing with no handlers, so the check only skips allocating
        ''' PropertyChangedEventArgs when nobody listens. Overridable lets a subclass intercept
        ''' every notification.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' Uses the same subscriber test as SendPropertyChanged and passes the shared
        ''' emptyChangingEventArgs. It is called before every assignment the setters make.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, W13刷卡明細.emptyChangingEventArgs)
            End If
        End Sub

    End Class

End Namespace
