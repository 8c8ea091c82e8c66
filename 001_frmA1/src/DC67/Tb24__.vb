' Maps each row of the table "East.Tb24班別" to an object for LINQ to SQL. Every mapped property
' stores its value in the private field named by its Column Storage setting. Each setter raises
' PropertyChanging before it assigns and PropertyChanged with the property name after, so a
' DataContext tracking changes and any bound controls both see the edit. The read-only 上班日期S
' builds a display string from the stored 日期S and 星期N values and is not mapped to any column.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping
Namespace DC67
<Table(Name:="East.Tb24班別")> _
Public Class Tb24班別
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    ''' <summary>
    ''' One shared instance with an empty property name is reused for every PropertyChanging event,
    ''' so listeners learn only that some property is about to change, not which one.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(System.String.Empty)
    Private _D48序號 As Integer
    Private _製程名稱 As String
    Private _廠商代號 As String
    Private _廠商簡稱 As String
    Private _班別 As String
    Private _姓名 As String
    Private _上班時間 As DateTime
    Private _下班時間 As Nullable(Of DateTime)
    Private _分鐘數 As Integer
    Private _年度S As String
    Private _月份S As String
    Private _日期S As String
    Private _星期N As Nullable(Of Integer)
    Private _完工數量 As Integer
    Private _完工金額 As Decimal
    Private _印刷版數 As Integer
    Private _笔数 As Integer
    ''' <summary>
    ''' This is the only column marked as primary key, so LINQ to SQL uses it to identify the row
    ''' when it tracks the object and when it writes updates or deletes.
    ''' </summary>
    <Column(Storage:="_D48序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property D48序號() As Integer
      Get
      Return Me._D48序號
      End Get
      Set(ByVal value As Integer)
      ' Assigning the value already held raises no events, so a tracked entity is not marked as
      ' modified by a no-op set.
      If ((Me._D48序號 = value) = False) Then
        Me.SendPropertyChanging
        Me._D48序號 = value
        Me.SendPropertyChanged("D48序號")
      End If
      End Set
    End Property
    ''' <summary>
    ''' The setter itself checks neither null nor length; a Nothing value or one longer than 8
    ''' characters is only rejected when the row reaches the database.
    ''' </summary>
    <Column(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 製程名稱() As String
      Get
      Return Me._製程名稱
      End Get
      Set(ByVal value As String)
      ' The shared String.Equals accepts Nothing on either side, and it treats Nothing and "" as
      ' different, so switching between them still raises both events.
      If (String.Equals(Me._製程名稱, value) = False) Then
        Me.SendPropertyChanging
        Me._製程名稱 = value
        Me.SendPropertyChanged("製程名稱")
      End If
      End Set
    End Property
    <Column(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 廠商代號() As String
      Get
      Return Me._廠商代號
      End Get
      Set(ByVal value As String)
      If (String.Equals(Me._廠商代號, value) = False) Then
        Me.SendPropertyChanging
        Me._廠商代號 = value
        Me.SendPropertyChanged("廠商代號")
      End If
      End Set
    End Property
    ''' <summary>
    ''' Without NOT NULL this column accepts Nothing, unlike the name columns around it.
    ''' </summary>
    <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> _
    Public Property 廠商簡稱() As String
      Get
      Return Me._廠商簡稱
      End Get
      Set(ByVal value As String)
      If (String.Equals(Me._廠商簡稱, value) = False) Then
        Me.SendPropertyChanging
        Me._廠商簡稱 = value
        Me.SendPropertyChanged("廠商簡稱")
      End If
      End Set
    End Property
    <Column(Storage:="_班別", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 班別() As String
      Get
      Return Me._班別
      End Get
      Set(ByVal value As String)
      If (String.Equals(Me._班別, value) = False) Then
        Me.SendPropertyChanging
        Me._班別 = value
        Me.SendPropertyChanged("班別")
      End If
      End Set
    End Property
    <Column(Storage:="_姓名", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 姓名() As String
      Get
      Return Me._姓名
      End Get
      Set(ByVal value As String)
      If (String.Equals(Me._姓名, value) = False) Then
        Me.SendPropertyChanging
        Me._姓名 = value
        Me.SendPropertyChanged("姓名")
      End If
      End Set
    End Property
    ''' <summary>
    ''' SmallDateTime stores values only to the minute, so seconds set here are rounded when saved
    ''' and may differ after a reload.
    ''' </summary>
    <Column(Storage:="_上班時間", DbType:="SmallDateTime NOT NULL")> _
    Public Property 上班時間() As DateTime
      Get
      Return Me._上班時間
      End Get
      Set(ByVal value As DateTime)
      If ((Me._上班時間 = value) = False) Then
        Me.SendPropertyChanging
        Me._上班時間 = value
        Me.SendPropertyChanged("上班時間")
      End If
      End Set
    End Property
    <Column(Storage:="_下班時間", DbType:="SmallDateTime")> _
    Public Property 下班時間() As Nullable(Of DateTime)
      Get
      Return Me._下班時間
      End Get
      Set(ByVal value As Nullable(Of DateTime))
      ' Nullable Equals treats two empty values as equal, and an empty value and a set value as
      ' different, so clearing or first setting the time both raise events.
      If (Me._下班時間.Equals(value) = False) Then
        Me.SendPropertyChanging
        Me._下班時間 = value
        Me.SendPropertyChanged("下班時間")
      End If
      End Set
    End Property
    ''' <summary>
    ''' The minute count is stored as its own column; nothing in this class derives it from the two
    ''' times.
    ''' </summary>
    <Column(Storage:="_分鐘數", DbType:="Int NOT NULL")> _
    Public Property 分鐘數() As Integer
      Get
      Return Me._分鐘數
      End Get
      Set(ByVal value As Integer)
      If ((Me._分鐘數 = value) = False) Then
        Me.SendPropertyChanging
        Me._分鐘數 = value
        Me.SendPropertyChanged("分鐘數")
      End If
      End Set
    End Property
    <Column(Storage:="_年度S", DbType:="VarChar(8)")> _
    Public Property 年度S() As String
      Get
      Return Me._年度S
      End Get
      Set(ByVal value As String)
      If (String.Equals(Me._年度S, value) = False) Then
        Me.SendPropertyChanging
        Me._年度S = value
        Me.SendPropertyChanged("年度S")
      End If
      End Set
    End Property
    <Column(Storage:="_月份S", DbType:="VarChar(10)")> _
    Public Property 月份S() As String
      Get
      Return Me._月份S
      End Get
      Set(ByVal value As String)
      If (String.Equals(Me._月份S, value) = False) Then
        Me.SendPropertyChanging
        Me._月份S = value
        Me.SendPropertyChanged("月份S")
      End If
      End Set
    End Property
    ''' <summary>
    ''' Char(10) is fixed width, so a shorter value read back from the database carries trailing
    ''' spaces, and those spaces also appear in 上班日期S.
    ''' </summary>
    <Column(Storage:="_日期S", DbType:="Char(10)")> _
    Public Property 日期S() As String
      Get
      Return Me._日期S
      End Get
      Set(ByVal value As String)
      If (String.Equals(Me._日期S, value) = False) Then
        Me.SendPropertyChanging
        Me._日期S = value
        Me.SendPropertyChanged("日期S")
      End If
      End Set
    End Property
    <Column(Storage:="_星期N", DbType:="Int")> _
    Public Property 星期N() As Nullable(Of Integer)
      Get
      Return Me._星期N
      End Get
      Set(ByVal value As Nullable(Of Integer))
      If (Me._星期N.Equals(value) = False) Then
        Me.SendPropertyChanging
        Me._星期N = value
        Me.SendPropertyChanged("星期N")
      End If
      End Set
    End Property
    <Column(Storage:="_完工數量", DbType:="Int NOT NULL")> _
    Public Property 完工數量() As Integer
      Get
      Return Me._完工數量
      End Get
      Set(ByVal value As Integer)
      If ((Me._完工數量 = value) = False) Then
        Me.SendPropertyChanging
        Me._完工數量 = value
        Me.SendPropertyChanged("完工數量")
      End If
      End Set
    End Property
    ''' <summary>
    ''' Money is mapped to Decimal, so amounts keep exact fractional digits rather than binary
    ''' floating-point values.
    ''' </summary>
    <Column(Storage:="_完工金額", DbType:="Money NOT NULL")> _
    Public Property 完工金額() As Decimal
      Get
      Return Me._完工金額
      End Get
      Set(ByVal value As Decimal)
      If ((Me._完工金額 = value) = False) Then
        Me.SendPropertyChanging
        Me._完工金額 = value
        Me.SendPropertyChanged("完工金額")
      End If
      End Set
    End Property
    <Column(Storage:="_印刷版數", DbType:="Int NOT NULL")> _
    Public Property 印刷版數() As Integer
      Get
      Return Me._印刷版數
      End Get
      Set(ByVal value As Integer)
      If ((Me._印刷版數 = value) = False) Then
        Me.SendPropertyChanging
        Me._印刷版數 = value
        Me.SendPropertyChanged("印刷版數")
      End If
      End Set
    End Property
    <Column(Storage:="_笔数", DbType:="Int NOT NULL")> _
    Public Property 笔数() As Integer
      Get
      Return Me._笔数
      End Get
      Set(ByVal value As Integer)
      If ((Me._笔数 = value) = False) Then
        Me.SendPropertyChanging
        Me._笔数 = value
        Me.SendPropertyChanged("笔数")
      End If
      End Set
    End Property
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    ''' <summary>
    ''' The check reads the compiler-generated event field and skips raising the event when no
    ''' handler is attached. Overridable lets a derived class add work on every change.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
      If (Not (Me.PropertyChangingEvent) Is Nothing) Then
      RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
      End If
    End Sub
    ''' <summary>
    ''' Unlike PropertyChanging, each call allocates fresh arguments carrying the property name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
      If (Not (Me.PropertyChangedEvent) Is Nothing) Then
      RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
      End If
    End Sub

    ''' <summary>
    ''' This property has no Column attribute, so it is never stored and cannot be used in a query
    ''' translated to SQL. Neither setter of its source values raises a change notification under
    ''' this name.
    ''' </summary>
    <RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    <Bindable(True)> _
    Public ReadOnly Property 上班日期S() As String
      Get
      Dim R As String = ""
      ' 星期N is compared as a nullable value, so when it is Nothing no Case matches. Only 0 through
      ' 6 are handled. For example, 星期N = 3 appends "(三)" to 日期S. Nothing, or any value outside 0
      ' to 6, leaves R as "", so the date is dropped as well as the weekday.
      Select Case _星期N
        Case 0
        R = _日期S & "(日)"
        Case 1
        R = _日期S & "(一)"
        Case 2
        R = _日期S & "(二)"
        Case 3
        R = _日期S & "(三)"
        Case 4
        R = _日期S & "(四)"
        Case 5
        R = _日期S & "(五)"
        Case 6
        R = _日期S & "(六)"
      End Select
      Return R
      End Get
    End Property
End Class
End Namespace
