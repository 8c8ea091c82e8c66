' Maps each row of Gra.Tm36客戶交易金額 to an object for LINQ to SQL, keyed by the string column 客戶代號.
' The setters use the same sequence as the other mapped classes: compare, raise PropertyChanging,
' assign, raise PropertyChanged. After the mapped columns come unmapped helpers for display and
' binding: the plain flag 選, enum views over the byte fields 結帳方式, 發票方式, 交易控制 and 營業稅別, and text
' built from 等級代碼 with 等級名稱 and from 營業稅別 with 營業稅率. The helpers read the same private fields on
' every get, so they show current column values, but the writable enum views assign those fields
' without raising either event.
Namespace DC54
  <Global.System.Data.Linq.Mapping.TableAttribute(Name:="Gra.Tm36客戶交易金額")> _
Partial Public Class Tm36客戶交易金額
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Shared by every instance and sent with each PropertyChanging event, so that event carries an
    ''' empty property name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Primary key, declared VarChar(8) NOT NULL with CanBeNull false. The setter itself still
    ''' accepts Nothing, so the restriction only takes effect through the mapping and the database.
    ''' </summary>
    Private _客戶代號 As String

    Private _客戶簡稱 As String

    Private _訂單金額 As Decimal

    Private _銷貨金額 As Decimal

    Private _收款金額 As Decimal

    ''' <summary>
    ''' Nullable fields back the columns declared without NOT NULL; a value with HasValue False
    ''' stands for a database NULL.
    ''' </summary>
    Private _訂單餘額 As System.Nullable(Of Decimal)

    Private _銷貨餘額 As System.Nullable(Of Decimal)

    Private _最近訂單 As System.Nullable(Of Date)

    Private _距今日數 As System.Nullable(Of Integer)

    Private _地區 As String

    Private _客戶等級 As Byte

    Private _等級代碼 As String

    Private _等級名稱 As String

    Private _客戶分類 As String

    Private _負責人 As String

    Private _電話 As String

    Private _接洽人員 As String

    ''' <summary>
    ''' 交易控制, 結帳方式, 發票方式 and 營業稅別 are also read through the enum properties near the end of the
    ''' class, which cast these bytes; Byte matches TinyInt, range 0 to 255.
    ''' </summary>
    Private _交易控制 As Byte

    Private _結帳方式 As Byte

    Private _發票方式 As Byte

    ''' <summary>
    ''' Backs a Decimal(5,2) column, which holds at most three digits before the point and two
    ''' after, so values between -999.99 and 999.99.
    ''' </summary>
    Private _營業稅率 As Decimal

    Private _營業稅別 As Byte

    Public Sub New()
      MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)> _
    Public Property 客戶代號() As String
      Get
        Return Me._客戶代號
      End Get
      Set(value As String)
        ' String.Equals tolerates Nothing on both sides and compares ordinally, so a key differing
        ' only in letter case counts as a change.
        If (String.Equals(Me._客戶代號, value) = false) Then
          Me.SendPropertyChanging
          Me._客戶代號 = value
          Me.SendPropertyChanged("客戶代號")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)> _
    Public Property 客戶簡稱() As String
      Get
        Return Me._客戶簡稱
      End Get
      Set(value As String)
        If (String.Equals(Me._客戶簡稱, value) = false) Then
          Me.SendPropertyChanging
          Me._客戶簡稱 = value
          Me.SendPropertyChanged("客戶簡稱")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_訂單金額", DbType:="Money NOT NULL")> _
    Public Property 訂單金額() As Decimal
      Get
        Return Me._訂單金額
      End Get
      Set(value As Decimal)
        ' Decimal equality ignores scale: with 100 stored, setting 100.00 is treated as unchanged,
        ' and neither the field nor the events are touched.
        If ((Me._訂單金額 = value)  _
              = false) Then
          Me.SendPropertyChanging
          Me._訂單金額 = value
          Me.SendPropertyChanged("訂單金額")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_銷貨金額", DbType:="Money NOT NULL")> _
    Public Property 銷貨金額() As Decimal
      Get
        Return Me._銷貨金額
      End Get
      Set(value As Decimal)
        If ((Me._銷貨金額 = value)  _
              = false) Then
          Me.SendPropertyChanging
          Me._銷貨金額 = value
          Me.SendPropertyChanged("銷貨金額")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_收款金額", DbType:="Money NOT NULL")> _
    Public Property 收款金額() As Decimal
      Get
        Return Me._收款金額
      End Get
      Set(value As Decimal)
        If ((Me._收款金額 = value)  _
              = false) Then
          Me.SendPropertyChanging
          Me._收款金額 = value
          Me.SendPropertyChanged("收款金額")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_訂單餘額", DbType:="Money")> _
    Public Property 訂單餘額() As System.Nullable(Of Decimal)
      Get
        Return Me._訂單餘額
      End Get
      Set(value As System.Nullable(Of Decimal))
        ' Nullable Equals treats two empty values as equal and compares the decimals otherwise:
        ' Nothing to Nothing does nothing, Nothing to 0 raises both events, and 0 to 0.00 does
        ' nothing.
        If (Me._訂單餘額.Equals(value) = false) Then
          Me.SendPropertyChanging
          Me._訂單餘額 = value
          Me.SendPropertyChanged("訂單餘額")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_銷貨餘額", DbType:="Money")> _
    Public Property 銷貨餘額() As System.Nullable(Of Decimal)
      Get
        Return Me._銷貨餘額
      End Get
      Set(value As System.Nullable(Of Decimal))
        If (Me._銷貨餘額.Equals(value) = false) Then
          Me.SendPropertyChanging
          Me._銷貨餘額 = value
          Me.SendPropertyChanged("銷貨餘額")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_最近訂單", DbType:="DateTime")> _
    Public Property 最近訂單() As System.Nullable(Of Date)
      Get
        Return Me._最近訂單
      End Get
      Set(value As System.Nullable(Of Date))
        ' A DateTime column held as Nullable(Of Date); present values compare by ticks, so a
        ' change of Kind alone is not stored.
        If (Me._最近訂單.Equals(value) = false) Then
          Me.SendPropertyChanging
          Me._最近訂單 = value
          Me.SendPropertyChanged("最近訂單")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_距今日數", DbType:="Int")> _
    Public Property 距今日數() As System.Nullable(Of Integer)
      Get
        Return Me._距今日數
      End Get
      Set(value As System.Nullable(Of Integer))
        ' 距今日數 is only stored here; nothing in this class computes it from 最近訂單.
        If (Me._距今日數.Equals(value) = false) Then
          Me.SendPropertyChanging
          Me._距今日數 = value
          Me.SendPropertyChanged("距今日數")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_地區", DbType:="NVarChar(20) NOT NULL", CanBeNull:=false)> _
    Public Property 地區() As String
      Get
        Return Me._地區
      End Get
      Set(value As String)
        If (String.Equals(Me._地區, value) = false) Then
          Me.SendPropertyChanging
          Me._地區 = value
          Me.SendPropertyChanged("地區")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_客戶等級", DbType:="TinyInt NOT NULL")> _
    Public Property 客戶等級() As Byte
      Get
        Return Me._客戶等級
      End Get
      Set(value As Byte)
        If ((Me._客戶等級 = value)  _
              = false) Then
          Me.SendPropertyChanging
          Me._客戶等級 = value
          Me.SendPropertyChanged("客戶等級")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_等級代碼", DbType:="NVarChar(4) NOT NULL", CanBeNull:=false)> _
    Public Property 等級代碼() As String
      Get
        Return Me._等級代碼
      End Get
      Set(value As String)
        If (String.Equals(Me._等級代碼, value) = false) Then
          Me.SendPropertyChanging
          Me._等級代碼 = value
          Me.SendPropertyChanged("等級代碼")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_等級名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)> _
    Public Property 等級名稱() As String
      Get
        Return Me._等級名稱
      End Get
      Set(value As String)
        If (String.Equals(Me._等級名稱, value) = false) Then
          Me.SendPropertyChanging
          Me._等級名稱 = value
          Me.SendPropertyChanged("等級名稱")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_客戶分類", DbType:="NVarChar(8)")> _
    Public Property 客戶分類() As String
      Get
        Return Me._客戶分類
      End Get
      Set(value As String)
        If (String.Equals(Me._客戶分類, value) = false) Then
          Me.SendPropertyChanging
          Me._客戶分類 = value
          Me.SendPropertyChanged("客戶分類")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_負責人", DbType:="NVarChar(8)")> _
    Public Property 負責人() As String
      Get
        Return Me._負責人
      End Get
      Set(value As String)
        If (String.Equals(Me._負責人, value) = false) Then
          Me.SendPropertyChanging
          Me._負責人 = value
          Me.SendPropertyChanged("負責人")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_電話", DbType:="NVarChar(32)")> _
    Public Property 電話() As String
      Get
        Return Me._電話
      End Get
      Set(value As String)
        If (String.Equals(Me._電話, value) = false) Then
          Me.SendPropertyChanging
          Me._電話 = value
          Me.SendPropertyChanged("電話")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_接洽人員", DbType:="NVarChar(MAX)")> _
    Public Property 接洽人員() As String
      Get
        Return Me._接洽人員
      End Get
      Set(value As String)
        If (String.Equals(Me._接洽人員, value) = false) Then
          Me.SendPropertyChanging
          Me._接洽人員 = value
          Me.SendPropertyChanged("接洽人員")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_交易控制", DbType:="TinyInt NOT NULL")> _
    Public Property 交易控制() As Byte
      Get
        Return Me._交易控制
      End Get
      Set(value As Byte)
        If ((Me._交易控制 = value)  _
              = false) Then
          Me.SendPropertyChanging
          Me._交易控制 = value
          Me.SendPropertyChanged("交易控制")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_結帳方式", DbType:="TinyInt NOT NULL")> _
    Public Property 結帳方式() As Byte
      Get
        Return Me._結帳方式
      End Get
      Set(value As Byte)
        If ((Me._結帳方式 = value)  _
              = false) Then
          Me.SendPropertyChanging
          Me._結帳方式 = value
          Me.SendPropertyChanged("結帳方式")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_發票方式", DbType:="TinyInt NOT NULL")> _
    Public Property 發票方式() As Byte
      Get
        Return Me._發票方式
      End Get
      Set(value As Byte)
        If ((Me._發票方式 = value)  _
              = false) Then
          Me.SendPropertyChanging
          Me._發票方式 = value
          Me.SendPropertyChanged("發票方式")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")> _
    Public Property 營業稅率() As Decimal
      Get
        Return Me._營業稅率
      End Get
      Set(value As Decimal)
        If ((Me._營業稅率 = value)  _
              = false) Then
          Me.SendPropertyChanging
          Me._營業稅率 = value
          Me.SendPropertyChanged("營業稅率")
        End If
      End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(storage:="_營業稅別", DbType:="TinyInt NOT NULL")> _
    Public Property 營業稅別() As Byte
      Get
        Return Me._營業稅別
      End Get
      Set(value As Byte)
        If ((Me._營業稅別 = value)  _
              = false) Then
          Me.SendPropertyChanging
          Me._營業稅別 = value
          Me.SendPropertyChanged("營業稅別")
        End If
      End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raised before the field changes and skipped when no handler is attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
      If ((Not (Me.PropertyChangingEvent) Is Nothing) _
            = true) Then
        RaiseEvent PropertyChanging(Me, Tm36客戶交易金額.emptyChangingEventArgs)
      End If
    End Sub

    ''' <summary>
    ''' Raised after the field changes, with new arguments each time because the name varies by
    ''' property.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(propertyName As [String])
      If ((Not (Me.PropertyChangedEvent) Is Nothing) _
            = true) Then
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
      End If
    End Sub


#Region "-----------------------"
    ''' <summary>
    ''' Backs 選, which has no ColumnAttribute, so the mapper neither loads nor saves it and every
    ''' newly constructed object starts with False.
    ''' </summary>
    Private m_check As Boolean = False
    ''' <summary>
    ''' The setter raises no PropertyChanged, so handlers of that event are not told when code
    ''' changes 選. Bindable and RefreshProperties.Repaint are hints read by designers and grids.
    ''' </summary>
    <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public Property 選() As Boolean
      Get
        Return m_check
      End Get
      Set(ByVal value As Boolean)
        m_check = value
      End Set
    End Property
#End Region

#Region "-----------------------"
    Public ReadOnly Property 結帳方式S() As String
      Get
        ' Casts the byte to E0_結帳方式 and returns the member's name. A byte with no matching member
        ' comes back as its digits, for example "9" when no member equals 9.
        Return CType(Me._結帳方式, E0_結帳方式).ToString
      End Get
    End Property
    Public Property 結帳方式E() As E0_結帳方式
      Get
        Return CType(Me._結帳方式, E0_結帳方式)
      End Get
      Set(ByVal value As E0_結帳方式)
        ' Writes the backing field without calling SendPropertyChanging or SendPropertyChanged, so
        ' neither event fires for changes made through this property, unlike the 結帳方式 setter.
        ' CByte throws OverflowException for an enum value outside 0 to 255.
        Me._結帳方式 = CByte(value)
      End Set
    End Property
#End Region

#Region "-----------------------"
    Public ReadOnly Property 營業稅別E() As Vic.E0_營業稅別
      Get
        ' Read-only, so the value behind this view can be changed only through 營業稅別.
        Return CType(Me._營業稅別, Vic.E0_營業稅別)
      End Get
    End Property
#End Region

#Region "-----------------------"
    Public Property 發票方式E() As E0_發票方式
      Get
        Return CType(Me._發票方式, E0_發票方式)
      End Get
      Set(ByVal value As E0_發票方式)
        ' Like 結帳方式E, this writes the field without raising either event, and CByte throws for a
        ' value outside 0 to 255.
        Me._發票方式 = CByte(value)
      End Set
    End Property
#End Region

#Region "-----------------------"
    Public Property 交易控制E() As E1_交易控制
      Get
        Return CType(Me._交易控制, E1_交易控制)
      End Get
      Set(ByVal value As E1_交易控制)
        ' Assigns the byte directly with no events, so handlers of the change events are not told
        ' of changes made here.
        Me._交易控制 = CByte(value)
      End Set
    End Property
#End Region

#Region "-----------------------"
    <System.ComponentModel.Bindable(True)> _
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 等級S() As String
      Get
        ' VB's & turns Nothing into an empty string: code "B1" with name "X" gives "B1 X", code
        ' "B1" with name Nothing gives "B1 ", and Nothing for both gives a single space.
        Return Me._等級代碼 & " " & Me._等級名稱
      End Get
    End Property
#End Region

#Region "-----------------------"
    <System.ComponentModel.Bindable(True)> _
    <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
    Public ReadOnly Property 稅別稅率S() As String
      Get
        ' Casts the stored byte to Vic.E0_營業稅別, passes it with 營業稅率 to Data_稅別稅率 and returns that
        ' function's text; the call is made again on every read.
        Return Data_稅別稅率(CType(Me._營業稅別, Vic.E0_營業稅別), Me._營業稅率)
      End Get
    End Property
#End Region

  End Class
End Namespace
