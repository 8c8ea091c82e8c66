' Maps each row of Gra.D23裝箱明細V to an object for LINQ to SQL. Each column has a private field and
' a public property, and the property's ColumnAttribute names that field as storage, so the mapper
' reads and writes the fields directly while user code goes through the properties. Every setter
' follows the same order: compare the incoming value with the field, and only when they differ
' call SendPropertyChanging, assign, then call SendPropertyChanged with the property's name. The
' two Send methods are the only places that raise the change events, so listeners get a before
' notice and an after notice around each real change, and nothing for repeated equal values.
Namespace DC54
  <Global.System.Data.Linq.Mapping.TableAttribute(Name:="Gra.D23裝箱明細V")> _
  Partial Public Class D23裝箱明細V
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One instance shared by all objects of this class and passed with every PropertyChanging
    ''' event, so no arguments are allocated for it; the event therefore carries an empty property
    ''' name and does not say which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Backs the only column marked IsPrimaryKey here, so this value alone identifies the row to
    ''' the mapper.
    ''' </summary>
    Private _D22序號 As Integer

    Private _出貨單號 As Integer

    Private _裝箱號碼 As Integer

    Private _D11序號 As Integer

    Private _序5碼 As String

    Private _已沖銷 As Boolean

    Private _已簽回 As Boolean

    ''' <summary>
    ''' Non-nullable Date for a Date NOT NULL column; a newly constructed object holds the default
    ''' Date value until the mapper or the setter fills it.
    ''' </summary>
    Private _發貨日期 As Date

    Private _改後檔名 As String

    Private _發貨人員 As Integer

    Private _品名 As String

    Private _備註 As String

    Private _單位 As String

    ''' <summary>
    ''' These four Decimal fields back Money NOT NULL columns, and SQL Server Money keeps four
    ''' decimal places, so finer fractions set here are not stored exactly.
    ''' </summary>
    Private _數量 As Decimal

    Private _模數 As Decimal

    Private _組數 As Decimal

    Private _小計 As Decimal

    Public Sub New()
      MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_D22序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)> _
    Public Property D22序號() As Integer
      Get
        Return Me._D22序號
      End Get
      Set(value As Integer)
        ' Comparing with "= false" means "not equal", and an equal value returns with no
        ' assignment and no events. For example, setting 5 while the field holds 5 does nothing;
        ' setting 6 raises PropertyChanging while 5 is still in place, stores 6, then raises
        ' PropertyChanged with "D22序號".
        If ((Me._D22序號 = value)  _
              = false) Then
          Me.SendPropertyChanging
          Me._D22序號 = value
          Me.SendPropertyChanged("D22序號")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_出貨單號", DbType:="Int NOT NULL")> _
    Public Property 出貨單號() As Integer
      Get
        Return Me._出貨單號
      End Get
      Set(value As Integer)
        If ((Me._出貨單號 = value)  _
              = false) Then
          Me.SendPropertyChanging
          Me._出貨單號 = value
          Me.SendPropertyChanged("出貨單號")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_裝箱號碼", DbType:="Int NOT NULL")> _
    Public Property 裝箱號碼() As Integer
      Get
        Return Me._裝箱號碼
      End Get
      Set(value As Integer)
        If ((Me._裝箱號碼 = value)  _
              = false) Then
          Me.SendPropertyChanging
          Me._裝箱號碼 = value
          Me.SendPropertyChanged("裝箱號碼")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_D11序號", DbType:="Int NOT NULL")> _
    Public Property D11序號() As Integer
      Get
        Return Me._D11序號
      End Get
      Set(value As Integer)
        If ((Me._D11序號 = value)  _
              = false) Then
          Me.SendPropertyChanging
          Me._D11序號 = value
          Me.SendPropertyChanged("D11序號")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_序5碼", DbType:="Char(5)")> _
    Public Property 序5碼() As String
      Get
        Return Me._序5碼
      End Get
      Set(value As String)
        ' The shared String.Equals accepts Nothing on either side and compares ordinally, so
        ' Nothing to Nothing raises no events, while Nothing to an empty string does because they
        ' are not equal.
        If (String.Equals(Me._序5碼, value) = false) Then
          Me.SendPropertyChanging
          Me._序5碼 = value
          Me.SendPropertyChanged("序5碼")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_已沖銷", DbType:="Bit NOT NULL")> _
    Public Property 已沖銷() As Boolean
      Get
        Return Me._已沖銷
      End Get
      Set(value As Boolean)
        If ((Me._已沖銷 = value)  _
              = false) Then
          Me.SendPropertyChanging
          Me._已沖銷 = value
          Me.SendPropertyChanged("已沖銷")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_已簽回", DbType:="Bit NOT NULL")> _
    Public Property 已簽回() As Boolean
      Get
        Return Me._已簽回
      End Get
      Set(value As Boolean)
        If ((Me._已簽回 = value)  _
              = false) Then
          Me.SendPropertyChanging
          Me._已簽回 = value
          Me.SendPropertyChanged("已簽回")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_發貨日期", DbType:="Date NOT NULL")> _
    Public Property 發貨日期() As Date
      Get
        Return Me._發貨日期
      End Get
      Set(value As Date)
        ' Date equality compares ticks only, so a value with the same ticks but a different Kind
        ' counts as unchanged and is not stored.
        If ((Me._發貨日期 = value)  _
              = false) Then
          Me.SendPropertyChanging
          Me._發貨日期 = value
          Me.SendPropertyChanged("發貨日期")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_改後檔名", DbType:="NVarChar(250)")> _
    Public Property 改後檔名() As String
      Get
        Return Me._改後檔名
      End Get
      Set(value As String)
        If (String.Equals(Me._改後檔名, value) = false) Then
          Me.SendPropertyChanging
          Me._改後檔名 = value
          Me.SendPropertyChanged("改後檔名")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_發貨人員", DbType:="Int NOT NULL")> _
    Public Property 發貨人員() As Integer
      Get
        Return Me._發貨人員
      End Get
      Set(value As Integer)
        If ((Me._發貨人員 = value)  _
              = false) Then
          Me.SendPropertyChanging
          Me._發貨人員 = value
          Me.SendPropertyChanged("發貨人員")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_品名", DbType:="NVarChar(200)")> _
    Public Property 品名() As String
      Get
        Return Me._品名
      End Get
      Set(value As String)
        If (String.Equals(Me._品名, value) = false) Then
          Me.SendPropertyChanging
          Me._品名 = value
          Me.SendPropertyChanged("品名")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_備註", DbType:="NVarChar(200)")> _
    Public Property 備註() As String
      Get
        Return Me._備註
      End Get
      Set(value As String)
        If (String.Equals(Me._備註, value) = false) Then
          Me.SendPropertyChanging
          Me._備註 = value
          Me.SendPropertyChanged("備註")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_單位", DbType:="NVarChar(4)")> _
    Public Property 單位() As String
      Get
        Return Me._單位
      End Get
      Set(value As String)
        If (String.Equals(Me._單位, value) = false) Then
          Me.SendPropertyChanging
          Me._單位 = value
          Me.SendPropertyChanged("單位")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_數量", DbType:="Money NOT NULL")> _
    Public Property 數量() As Decimal
      Get
        Return Me._數量
      End Get
      Set(value As Decimal)
        ' Decimal equality ignores trailing zeros: with 2.5 stored, setting 2.50 compares equal,
        ' so no events fire and the field keeps 2.5 with its old scale.
        If ((Me._數量 = value)  _
              = false) Then
          Me.SendPropertyChanging
          Me._數量 = value
          Me.SendPropertyChanged("數量")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_模數", DbType:="Money NOT NULL")> _
    Public Property 模數() As Decimal
      Get
        Return Me._模數
      End Get
      Set(value As Decimal)
        If ((Me._模數 = value)  _
              = false) Then
          Me.SendPropertyChanging
          Me._模數 = value
          Me.SendPropertyChanged("模數")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_組數", DbType:="Money NOT NULL")> _
    Public Property 組數() As Decimal
      Get
        Return Me._組數
      End Get
      Set(value As Decimal)
        If ((Me._組數 = value)  _
              = false) Then
          Me.SendPropertyChanging
          Me._組數 = value
          Me.SendPropertyChanged("組數")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_小計", DbType:="Money NOT NULL")> _
    Public Property 小計() As Decimal
      Get
        Return Me._小計
      End Get
      Set(value As Decimal)
        ' 小計 is stored exactly as given, because nothing in this class derives it from 數量, 模數 or
        ' 組數.
        If ((Me._小計 = value)  _
              = false) Then
          Me.SendPropertyChanging
          Me._小計 = value
          Me.SendPropertyChanged("小計")
        End If
      End Set
    End Property

    ''' <summary>
    ''' Declaring these events makes VB create the hidden fields PropertyChangingEvent and
    ''' PropertyChangedEvent, which the Send methods below test to see whether any handler is
    ''' attached.
    ''' </summary>
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Each setter calls this before overwriting its field, so a handler can still read the old
    ''' value. Nothing is raised when no handler is attached, and a derived class may override it.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
      If ((Not (Me.PropertyChangingEvent) Is Nothing) _
            = true) Then
        RaiseEvent PropertyChanging(Me, D23裝箱明細V.emptyChangingEventArgs)
      End If
    End Sub

    ''' <summary>
    ''' Each setter calls this after storing the new value. Unlike the changing event, it allocates
    ''' new arguments on every call, because they carry the property's name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(propertyName As [String])
      If ((Not (Me.PropertyChangedEvent) Is Nothing) _
            = true) Then
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
      End If
    End Sub
  End Class

End Namespace
