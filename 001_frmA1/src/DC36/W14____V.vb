' Maps each row of Wag.W14調班明細V to a LINQ to SQL entity with notifying setters in the same
' compare, changing, assign, changed order as the other entities. It carries the same scheduling
' columns, with the same names and SQL types, as W14調班明細. It adds three NVarChar string columns
' and uses W14序號 as a primary key that is not generated by the database. String setters compare
' with String.Equals, so Nothing is handled without a null check. No setter checks the length or
' range limits written in the DbType strings.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

Namespace DC36
    ''' <summary>
    ''' No Column sets Name, so each column name is taken from its property name.
    ''' </summary>
    <Table(Name:="Wag.W14調班明細V")> _
     Public Class W14調班明細V
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        ''' <summary>
        ''' Shared by every instance and every property, and passed on each changing notification.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
        Private _W14序號 As Integer
        Private _X01序號 As Integer
        Private _代號 As String
        Private _姓名 As String
        Private _部門 As String
        Private _來源日期 As Date
        Private _目標日期 As Date
        Private _上班時間 As TimeSpan
        Private _下班時間 As TimeSpan
        Private _中間休息分鐘數 As Integer
        Private _時數 As Decimal
        Private _加班時段1起點 As TimeSpan
        Private _加班時段1倍率 As Decimal
        Private _加班時段2起點 As TimeSpan
        Private _加班時段2倍率 As Decimal

        ''' <summary>
        ''' Primary key without IsDbGenerated, so any insert must supply its value. The
        ''' DataContext's identity cache keys objects on it, so two rows with the same W14序號 read
        ''' through one DataContext resolve to one object.
        ''' </summary>
        <Column(Storage:="_W14序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
        Public Property W14序號() As Integer
            Get
                Return Me._W14序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._W14序號 <> value)) Then
                    Me.SendPropertyChanging()
                    Me._W14序號 = value
                    Me.SendPropertyChanged("W14序號")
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
        ''' <summary>
        ''' CanBeNull:=False marks the column as non-nullable for LINQ to SQL. The eight-character
        ''' limit in DbType is not checked by the setter, so a longer string is only refused by the
        ''' server when changes are submitted.
        ''' </summary>
        <Column(Storage:="_代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 代號() As String
            Get
                Return Me._代號
            End Get
            Set(ByVal value As String)
                ' The shared String.Equals overload accepts Nothing on either side and compares
                ' ordinally and case-sensitively. Changing "ab" to "AB" raises both events, and
                ' Nothing versus a non-empty string counts as different.
                If (String.Equals(Me._代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._代號 = value
                    Me.SendPropertyChanged("代號")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Nullable column. Nothing here is written as NULL, and the twelve-character limit is
        ''' enforced only by the server.
        ''' </summary>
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
        ''' <summary>
        ''' Same pattern as 姓名, with a fifty-character limit declared only in DbType.
        ''' </summary>
        <Column(Storage:="_部門", DbType:="NVarChar(50)")> _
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
        ''' Date-only column. Any time part on an assigned value is lost when stored, although the
        ''' setter's comparison still sees it.
        ''' </summary>
        <Column(Storage:="_來源日期", DbType:="Date NOT NULL")> _
        Public Property 來源日期() As Date
            Get
                Return Me._來源日期
            End Get
            Set(ByVal value As Date)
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
        ''' <summary>
        ''' Time column. The TimeSpan must lie within a single day to be storable, which is the same
        ''' limit as in W14調班明細.
        ''' </summary>
        <Column(Storage:="_上班時間", DbType:="Time NOT NULL")> _
        Public Property 上班時間() As TimeSpan
            Get
                Return Me._上班時間
            End Get
            Set(ByVal value As TimeSpan)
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
        ''' <summary>
        ''' SmallMoney keeps four decimal places. Decimal &lt;&gt; ignores scale, so 8 and 8.0000
        ''' compare equal and raise no events.
        ''' </summary>
        <Column(Storage:="_時數", DbType:="SmallMoney NOT NULL")> _
        Public Property 時數() As Decimal
            Get
                Return Me._時數
            End Get
            Set(ByVal value As Decimal)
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
        ''' Only the base constructor runs. Strings start as Nothing, which 代號 may not hold when
        ''' saved, so it must be assigned before an insert.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' The subscriber check only avoids allocating event args. RaiseEvent would already skip an
        ''' event with no handlers.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' Always passes the shared args, so handlers get no property name. The call runs before
        ''' each assignment so originals can be captured.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, W14調班明細V.emptyChangingEventArgs)
            End If
        End Sub

    End Class

End Namespace
