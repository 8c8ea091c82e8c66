' Maps each row of Wag.W14調班明細 to a LINQ to SQL entity with the same notifying-setter pattern as
' the other entity classes: compare, raise PropertyChanging, assign the backing field, then raise
' PropertyChanged by name. The columns mix date-only values, time-of-day values held as TimeSpan,
' Int counts and SmallMoney decimals. Each type carries its own storage limits that the setters do
' not check. The identity key 序 is filled by the server on insert and copied back afterwards.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace DC36
    ''' <summary>
    ''' Column names default to the property names, since no Column sets Name.
    ''' </summary>
    <Table(Name:="Wag.W14調班明細")> _
     Public Class W14調班明細
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        ''' <summary>
        ''' A single shared args object is used for every changing notification, whichever property
        ''' is about to change.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
        Private _序 As Integer
        Private _X01序號 As Integer
        ''' <summary>
        ''' The Date SQL type stores no time of day. Any time part on an assigned value is dropped
        ''' when saved, so a reloaded value reads midnight of the same day.
        ''' </summary>
        Private _來源日期 As Date
        Private _目標日期 As Date
        ''' <summary>
        ''' The SQL Time type holds only 00:00:00 through 23:59:59.9999999. A TimeSpan of a day or
        ''' more, or a negative one, can be assigned here but cannot be stored.
        ''' </summary>
        Private _上班時間 As TimeSpan
        Private _下班時間 As TimeSpan
        Private _中間休息分鐘數 As Integer
        ''' <summary>
        ''' SmallMoney keeps four decimal places within about ±214,748.3647. A value such as 1.33333
        ''' comes back from the server as 1.3333.
        ''' </summary>
        Private _時數 As Decimal
        Private _加班時段1起點 As TimeSpan
        Private _加班時段1倍率 As Decimal
        Private _加班時段2起點 As TimeSpan
        Private _加班時段2倍率 As Decimal

        ''' <summary>
        ''' Identity key generated by the server. It is excluded from inserts and synced back into
        ''' _序 after SubmitChanges, so a new object reads 0 before then.
        ''' </summary>
        <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(ByVal value As Integer)
                If ((Me._序 <> value)) Then
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property
        <Column(Storage:="_X01序號", DbType:="Int NOT NULL")> _
        Public Property X01序號() As Integer
            Get
                Return Me._X01序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._X01序號 <> value)) Then
                    Me.SendPropertyChanging()
                    Me._X01序號 = value
                    Me.SendPropertyChanged("X01序號")
                End If
            End Set
        End Property
        <Column(Storage:="_來源日期", DbType:="Date NOT NULL")> _
        Public Property 來源日期() As Date
            Get
                Return Me._來源日期
            End Get
            Set(ByVal value As Date)
                ' The comparison includes the time of day. Replacing midnight with 09:00 on the
                ' same day raises both events and marks the object changed, even though the Date
                ' column keeps the same day.
                If (Me._來源日期 <> value) Then
                    Me.SendPropertyChanging()
                    Me._來源日期 = value
                    Me.SendPropertyChanged("來源日期")
                End If
            End Set
        End Property
        <Column(Storage:="_目標日期", DbType:="Date NOT NULL")> _
        Public Property 目標日期() As Date
            Get
                Return Me._目標日期
            End Get
            Set(ByVal value As Date)
                If (Me._目標日期 <> value) Then
                    Me.SendPropertyChanging()
                    Me._目標日期 = value
                    Me.SendPropertyChanged("目標日期")
                End If
            End Set
        End Property
        <Column(Storage:="_上班時間", DbType:="Time NOT NULL")> _
        Public Property 上班時間() As TimeSpan
            Get
                Return Me._上班時間
            End Get
            Set(ByVal value As TimeSpan)
                ' TimeSpan equality compares ticks, so any difference, however small, counts as a
                ' change.
                If ((Me._上班時間 <> value)) Then
                    Me.SendPropertyChanging()
                    Me._上班時間 = value
                    Me.SendPropertyChanged("上班時間")
                End If
            End Set
        End Property
        <Column(Storage:="_下班時間", DbType:="Time NOT NULL")> _
        Public Property 下班時間() As TimeSpan
            Get
                Return Me._下班時間
            End Get
            Set(ByVal value As TimeSpan)
                If ((Me._下班時間 <> value)) Then
                    Me.SendPropertyChanging()
                    Me._下班時間 = value
                    Me.SendPropertyChanged("下班時間")
                End If
            End Set
        End Property
        <Column(Storage:="_中間休息分鐘數", DbType:="Int NOT NULL")> _
        Public Property 中間休息分鐘數() As Integer
            Get
                Return Me._中間休息分鐘數
            End Get
            Set(ByVal value As Integer)
                If ((Me._中間休息分鐘數 <> value)) Then
                    Me.SendPropertyChanging()
                    Me._中間休息分鐘數 = value
                    Me.SendPropertyChanged("中間休息分鐘數")
                End If
            End Set
        End Property
        <Column(Storage:="_時數", DbType:="SmallMoney NOT NULL")> _
        Public Property 時數() As Decimal
            Get
                Return Me._時數
            End Get
            Set(ByVal value As Decimal)
                ' Decimal <> compares numeric value and ignores scale. Setting 1.50 over 1.5
                ' therefore raises no events, and the stored scale stays as it was.
                If (Me._時數 <> value) Then
                    Me.SendPropertyChanging()
                    Me._時數 = value
                    Me.SendPropertyChanged("時數")
                End If
            End Set
        End Property
        <Column(Storage:="_加班時段1起點", DbType:="Time NOT NULL")> _
        Public Property 加班時段1起點() As TimeSpan
            Get
                Return Me._加班時段1起點
            End Get
            Set(ByVal value As TimeSpan)
                If ((Me._加班時段1起點 <> value)) Then
                    Me.SendPropertyChanging()
                    Me._加班時段1起點 = value
                    Me.SendPropertyChanged("加班時段1起點")
                End If
            End Set
        End Property
        <Column(Storage:="_加班時段1倍率", DbType:="SmallMoney NOT NULL")> _
        Public Property 加班時段1倍率() As Decimal
            Get
                Return Me._加班時段1倍率
            End Get
            Set(ByVal value As Decimal)
                If (Me._加班時段1倍率 <> value) Then
                    Me.SendPropertyChanging()
                    Me._加班時段1倍率 = value
                    Me.SendPropertyChanged("加班時段1倍率")
                End If
            End Set
        End Property
        <Column(Storage:="_加班時段2起點", DbType:="Time NOT NULL")> _
        Public Property 加班時段2起點() As TimeSpan
            Get
                Return Me._加班時段2起點
            End Get
            Set(ByVal value As TimeSpan)
                If ((Me._加班時段2起點 <> value)) Then
                    Me.SendPropertyChanging()
                    Me._加班時段2起點 = value
                    Me.SendPropertyChanged("加班時段2起點")
                End If
            End Set
        End Property
        <Column(Storage:="_加班時段2倍率", DbType:="SmallMoney NOT NULL")> _
        Public Property 加班時段2倍率() As Decimal
            Get
                Return Me._加班時段2倍率
            End Get
            Set(ByVal value As Decimal)
                If (Me._加班時段2倍率 <> value) Then
                    Me.SendPropertyChanging()
                    Me._加班時段2倍率 = value
                    Me.SendPropertyChanged("加班時段2倍率")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Only the base constructor runs. Dates start at Date.MinValue, TimeSpans at zero, numbers
        ''' at 0, and no events fire.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Skips building event args when no handler is attached. The name passed must equal the
        ''' property name.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' Called before every field assignment the setters make, so a tracking DataContext can
        ''' snapshot original values first.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, W14調班明細.emptyChangingEventArgs)
            End If
        End Sub

    End Class

End Namespace
