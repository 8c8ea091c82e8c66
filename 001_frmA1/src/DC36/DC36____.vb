' LINQ to SQL entity classes that map rows of tables and views in the Wag schema: card issue
' records, a variant of those records that adds staff code, name and department, a date paired
' with a flag, and leave totals by month and by year. Only the two card classes report edits;
' their setters raise PropertyChanging before storing a new value and PropertyChanged after it, so
' a DataContext can track the change. The other classes store differing values silently. The
' leave-total classes derive a day count from minutes at 480 minutes per day. They also query
' seniority through a fresh data context every time 年資 is read.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping

Namespace DC36

    ''' <summary>
    ''' Plain data holder with no change events. Each setter stores the incoming value only when it
    ''' differs, so a DataContext receives no notification of edits made here.
    ''' </summary>
    <Table(Name:="")>
    Public Class WXX月份日期

        Private _日期 As DateTime

        Private _標示 As String

        <Column(Storage:="_日期")>
        Public Property 日期() As DateTime
            Get
                Return Me._日期
            End Get
            Set(ByVal value As DateTime)
                If (Me._日期 <> value) Then
                    Me._日期 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' CanBeNull False tells LINQ to SQL the column never holds null. The setter's shared
        ''' String.Equals accepts Nothing on either side, so assigning Nothing over Nothing does
        ''' nothing.
        ''' </summary>
        <Column(Storage:="_標示", CanBeNull:=False)>
        Public Property 標示() As String
            Get
                Return Me._標示
            End Get
            Set(ByVal value As String)
                If (Not String.Equals(Me._標示, value)) Then
                    Me._標示 = value
                End If
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Card issue row. Because it implements both notification interfaces, a listener such as a
    ''' DataContext hears about every real edit twice: once before the field changes and once after.
    ''' </summary>
    <Table(Name:="Wag.W07發卡")>
    Public Class W07發卡
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        Private _序 As Integer

        Private _X01序號 As Integer

        Private _卡片號碼 As String

        Private _發卡日期 As DateTime

        Private _回收日期 As Nullable(Of DateTime)

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Created once and reused for every PropertyChanging event raised by this class. Its
        ''' property name is String.Empty, so handlers cannot learn from it which property is about
        ''' to change.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Database identity primary key. IsDbGenerated means LINQ to SQL does not send this value
        ''' on insert. AutoSync OnInsert copies the generated number back into the property once the
        ''' insert completes, so a new row reads 0 until it is saved.
        ''' </summary>
        <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(ByVal value As Integer)
                ' (a = b) = False has the same effect as a <> b. The order matters: Changing fires
                ' while the old value is still in place, the field is assigned, then Changed fires
                ' with the property name. Equal values raise nothing.
                If ((Me._序 = value) = False) Then

                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        <Column(Storage:="_X01序號", DbType:="Int NOT NULL")>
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

        <Column(Storage:="_卡片號碼", DbType:="Char(10) NOT NULL", CanBeNull:=False)>
        Public Property 卡片號碼() As String
            Get
                Return Me._卡片號碼
            End Get
            Set(ByVal value As String)
                ' String.Equals is ordinal and case-sensitive, so "a" replacing "A" counts as a
                ' change and raises both events.
                If (Not String.Equals(Me._卡片號碼, value)) Then

                    Me.SendPropertyChanging()
                    Me._卡片號碼 = value
                    Me.SendPropertyChanged("卡片號碼")
                End If
            End Set
        End Property

        <Column(Storage:="_發卡日期", DbType:="Date NOT NULL")>
        Public Property 發卡日期() As DateTime
            Get
                Return Me._發卡日期
            End Get
            Set(ByVal value As DateTime)
                ' DateTime <> compares ticks only, so two dates that differ only in Kind count as
                ' equal and raise no events.
                If (Me._發卡日期 <> value) Then

                    Me.SendPropertyChanging()
                    Me._發卡日期 = value
                    Me.SendPropertyChanged("發卡日期")
                End If
            End Set
        End Property

        <Column(Storage:="_回收日期", DbType:="Date")>
        Public Property 回收日期() As Nullable(Of DateTime)
            Get
                Return Me._回收日期
            End Get
            Set(ByVal value As Nullable(Of DateTime))
                ' Nullable Equals treats two empty values as equal and an empty value as unequal
                ' to any date. Clearing an already empty 回收日期 is a no-op, while setting or
                ' clearing a date raises both events.
                If (Not Me._回收日期.Equals(value)) Then
                    Me.SendPropertyChanging()
                    Me._回收日期 = value
                    Me.SendPropertyChanged("回收日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' PropertyChangingEvent is the delegate field VB generates behind the PropertyChanging
        ''' event. When no handler is attached, nothing is raised. The method is Overridable, so a
        ''' subclass can intercept every notification.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not Me.PropertyChangingEvent Is Nothing) Then
                RaiseEvent PropertyChanging(Me, W07發卡.emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' A new args object is built per call so the property name reaches handlers. This differs
        ''' from the shared empty args used for Changing.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not Me.PropertyChangedEvent Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

    End Class

    ''' <summary>
    ''' Row of Wag.W07發卡V. It carries the card columns plus 代號, 姓名 and 部門. Here 序 is a primary key
    ''' that is not database generated, so its value comes only from the fetched row or from an
    ''' explicit assignment.
    ''' </summary>
    <Table(Name:="Wag.W07發卡V")>
    Public Class W07發卡V
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        Private _序 As Integer

        Private _X01序號 As Integer

        Private _代號 As String

        Private _姓名 As String

        Private _部門 As String

        Private _卡片號碼 As String

        Private _發卡日期 As DateTime

        Private _回收日期 As Nullable(Of DateTime)

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Public Sub New()
            MyBase.New()
        End Sub

        <Column(Storage:="_序", DbType:="Int NOT NULL", IsPrimaryKey:=True)>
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

        <Column(Storage:="_X01序號", DbType:="Int NOT NULL")>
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
        ''' 代號 is NVarChar(8) and declared non-null. 姓名 and 部門 below allow null, so callers must
        ''' expect Nothing from them.
        ''' </summary>
        <Column(Storage:="_代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)>
        Public Property 代號() As String
            Get
                Return Me._代號
            End Get
            Set(ByVal value As String)
                If (Not String.Equals(Me._代號, value)) Then

                    Me.SendPropertyChanging()
                    Me._代號 = value
                    Me.SendPropertyChanged("代號")
                End If
            End Set
        End Property

        <Column(Storage:="_姓名", DbType:="NVarChar(12)")>
        Public Property 姓名() As String
            Get
                Return Me._姓名
            End Get
            Set(ByVal value As String)
                If (Not String.Equals(Me._姓名, value)) Then

                    Me.SendPropertyChanging()
                    Me._姓名 = value
                    Me.SendPropertyChanged("姓名")
                End If
            End Set
        End Property

        <Column(Storage:="_部門", DbType:="NVarChar(50)")>
        Public Property 部門() As String
            Get
                Return Me._部門
            End Get
            Set(ByVal value As String)
                If (Not String.Equals(Me._部門, value)) Then

                    Me.SendPropertyChanging()
                    Me._部門 = value
                    Me.SendPropertyChanged("部門")
                End If
            End Set
        End Property

        <Column(Storage:="_卡片號碼", DbType:="Char(10) NOT NULL", CanBeNull:=False)>
        Public Property 卡片號碼() As String
            Get
                Return Me._卡片號碼
            End Get
            Set(ByVal value As String)
                If (Not String.Equals(Me._卡片號碼, value)) Then

                    Me.SendPropertyChanging()
                    Me._卡片號碼 = value
                    Me.SendPropertyChanged("卡片號碼")
                End If
            End Set
        End Property

        <Column(Storage:="_發卡日期", DbType:="Date NOT NULL")>
        Public Property 發卡日期() As DateTime
            Get
                Return Me._發卡日期
            End Get
            Set(ByVal value As DateTime)
                If (Me._發卡日期 <> value) Then

                    Me.SendPropertyChanging()
                    Me._發卡日期 = value
                    Me.SendPropertyChanged("發卡日期")
                End If
            End Set
        End Property

        <Column(Storage:="_回收日期", DbType:="Date")>
        Public Property 回收日期() As Nullable(Of DateTime)
            Get
                Return Me._回收日期
            End Get
            Set(ByVal value As Nullable(Of DateTime))
                If (Not Me._回收日期.Equals(value)) Then
                    Me.SendPropertyChanging()
                    Me._回收日期 = value
                    Me.SendPropertyChanged("回收日期")
                End If
            End Set
        End Property

        Protected Overridable Sub SendPropertyChanging()
            If (Not Me.PropertyChangingEvent Is Nothing) Then
                RaiseEvent PropertyChanging(Me, W07發卡V.emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not Me.PropertyChangedEvent Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

    End Class

    ''' <summary>
    ''' Monthly leave total row with no change notification. Bindable marks the class for data
    ''' binding. RefreshProperties.Repaint asks a property grid to redraw when a value changes.
    ''' </summary>
    <RefreshProperties(RefreshProperties.Repaint)>
    <Bindable(True)>
    <Table(Name:="Wag.Tot請假_月份")>
    Public Class Tot請假_月份
        Private _年度 As String

        Private _月份 As String

        Private _X01序號 As Integer

        Private _代號 As String

        Private _姓名 As String

        Private _請假別 As String

        ''' <summary>
        ''' 分鐘數 and 筆數 are nullable because the Int columns allow null. 日數 below does not tolerate a
        ''' null 分鐘數.
        ''' </summary>
        Private _分鐘數 As Nullable(Of Integer)

        Private _筆數 As Nullable(Of Integer)

        <Column(Storage:="_年度", DbType:="VarChar(7)")>
        Public Property 年度() As String
            Get
                Return Me._年度
            End Get
            Set(ByVal value As String)
                If (Not String.Equals(Me._年度, value)) Then

                    Me._年度 = value
                End If
            End Set
        End Property

        <Column(Storage:="_月份", DbType:="Char(7)")>
        Public Property 月份() As String
            Get
                Return Me._月份
            End Get
            Set(ByVal value As String)
                If (Not String.Equals(Me._月份, value)) Then

                    Me._月份 = value
                End If
            End Set
        End Property


        <Column(Storage:="_X01序號", DbType:="Int NOT NULL")>
        Public Property X01序號() As Integer
            Get
                Return Me._X01序號
            End Get
            Set(ByVal value As Integer)
                If (Me._X01序號 <> value) Then
                    Me._X01序號 = value
                End If
            End Set
        End Property

        <Column(Storage:="_代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)>
        Public Property 代號() As String
            Get
                Return Me._代號
            End Get
            Set(ByVal value As String)
                If (Not String.Equals(Me._代號, value)) Then

                    Me._代號 = value
                End If
            End Set
        End Property

        <Column(Storage:="_姓名", DbType:="NVarChar(12)")>
        Public Property 姓名() As String
            Get
                Return Me._姓名
            End Get
            Set(ByVal value As String)
                If (Not String.Equals(Me._姓名, value)) Then

                    Me._姓名 = value
                End If
            End Set
        End Property

        <Column(Storage:="_請假別", DbType:="NVarChar(10) NOT NULL", CanBeNull:=False)>
        Public Property 請假別() As String
            Get
                Return Me._請假別
            End Get
            Set(ByVal value As String)
                If (Not String.Equals(Me._請假別, value)) Then
                    Me._請假別 = value
                End If
            End Set
        End Property

        <Column(Storage:="_分鐘數", DbType:="Int")>
        Public Property 分鐘數() As Nullable(Of Integer)
            Get
                Return Me._分鐘數
            End Get
            Set(ByVal value As Nullable(Of Integer))
                If (Not Me._分鐘數.Equals(value)) Then
                    Me._分鐘數 = value
                End If

            End Set
        End Property

        <Column(Storage:="_筆數", DbType:="Int")>
        Public Property 筆數() As Nullable(Of Integer)
            Get
                Return Me._筆數
            End Get
            Set(ByVal value As Nullable(Of Integer))
                If (Not Me._筆數.Equals(value)) Then
                    Me._筆數 = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Converts minutes to days at 8 × 60 = 480 minutes per day and rounds to 4 decimals away
        ''' from zero. Integer / Integer in VB yields a Double, which is rounded and then widened to
        ''' Decimal on return. Example: 600 / 480 = 1.25; 100 / 480 = 0.208333… becomes 0.2083.
        ''' Reading .Value when 分鐘數 is empty throws InvalidOperationException.
        ''' </summary>
        Public ReadOnly Property 日數() As Decimal
            Get
                Return Math.Round(Me._分鐘數.Value / (8 * 60), 4, MidpointRounding.AwayFromZero)
            End Get

        End Property

        ''' <summary>
        ''' Each read opens a new DC36薪資刷卡DataContext on the connection string from
        ''' Vic.VFunction.ConnString. It calls Take_特休年資 with 年度 converted by CInt and with X01序號,
        ''' and the Using block disposes the context afterward. A grid bound to many rows therefore
        ''' issues one database call per row per read. A 年度 that CInt cannot convert throws
        ''' InvalidCastException before any query runs.
        ''' </summary>
        Public ReadOnly Property 年資() As Decimal
            Get
                Dim X年資 As Decimal = 0
                Using dc As New DC36薪資刷卡DataContext(Vic.VFunction.ConnString)

                    X年資 = dc.Take_特休年資(CInt(Me._年度), Me._X01序號)
                End Using
                Return X年資
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Yearly leave total row. It matches Tot請假_月份 without the 月份 and 筆數 columns, and it likewise
    ''' stores values without raising change events.
    ''' </summary>
    <Bindable(True)>
    <RefreshProperties(RefreshProperties.Repaint)>
    <Table(Name:="Wag.Tot請假_年度")>
    Public Class Tot請假_年度

        Private _年度 As String

        Private _X01序號 As Integer

        Private _代號 As String

        Private _姓名 As String

        Private _請假別 As String

        Private _分鐘數 As Nullable(Of Integer)

        <Column(Storage:="_年度", DbType:="VarChar(7)")>
        Public Property 年度() As String
            Get
                Return Me._年度
            End Get
            Set(ByVal value As String)
                If (Not String.Equals(Me._年度, value)) Then

                    Me._年度 = value
                End If
            End Set
        End Property

        <Column(Storage:="_X01序號", DbType:="Int NOT NULL")>
        Public Property X01序號() As Integer
            Get
                Return Me._X01序號
            End Get
            Set(ByVal value As Integer)
                If (Me._X01序號 <> value) Then
                    Me._X01序號 = value
                End If
            End Set
        End Property

        <Column(Storage:="_代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)>
        Public Property 代號() As String
            Get
                Return Me._代號
            End Get
            Set(ByVal value As String)
                If (Not String.Equals(Me._代號, value)) Then

                    Me._代號 = value
                End If
            End Set
        End Property

        <Column(Storage:="_姓名", DbType:="NVarChar(12)")>
        Public Property 姓名() As String
            Get
                Return Me._姓名
            End Get
            Set(ByVal value As String)
                If (Not String.Equals(Me._姓名, value)) Then

                    Me._姓名 = value
                End If
            End Set
        End Property

        <Column(Storage:="_請假別", DbType:="NVarChar(10) NOT NULL", CanBeNull:=False)>
        Public Property 請假別() As String
            Get
                Return Me._請假別
            End Get
            Set(ByVal value As String)
                If (Not String.Equals(Me._請假別, value)) Then
                    Me._請假別 = value
                End If
            End Set
        End Property

        <Column(Storage:="_分鐘數", DbType:="Int")>
        Public Property 分鐘數() As Nullable(Of Integer)
            Get
                Return Me._分鐘數
            End Get
            Set(ByVal value As Nullable(Of Integer))
                ' Same Nullable comparison as the monthly class: an empty value equals only
                ' another empty value, so re-assigning Nothing changes nothing.
                If (Not Me._分鐘數.Equals(value)) Then
                    Me._分鐘數 = value
                End If

            End Set
        End Property

        ''' <summary>
        ''' Same 480-minutes-per-day conversion as the monthly class. For example, 2,400 minutes
        ''' gives exactly 5, and 1,000 minutes gives 2.083333… rounded to 2.0833. An empty 分鐘數
        ''' throws InvalidOperationException.
        ''' </summary>
        Public ReadOnly Property 日數() As Decimal
            Get
                Return Math.Round(Me._分鐘數.Value / (8 * 60), 4, MidpointRounding.AwayFromZero)
            End Get

        End Property


        ''' <summary>
        ''' Queries the database on every read, exactly as the monthly 年資 does. Caching the result
        ''' requires keeping it in a field, because nothing here keeps it between reads.
        ''' </summary>
        Public ReadOnly Property 年資() As Decimal
            Get
                Dim X年資 As Decimal = 0
                Using dc As New DC36薪資刷卡DataContext(Vic.VFunction.ConnString)

                    X年資 = dc.Take_特休年資(CInt(Me._年度), Me._X01序號)
                End Using
                Return X年資
            End Get
        End Property

    End Class

End Namespace
