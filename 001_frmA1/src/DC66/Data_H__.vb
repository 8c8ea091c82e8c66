' Declares LINQ to SQL row classes for four mapped tables or views in the East schema. Each class
' keeps one private field per column, and each ColumnAttribute names that field as Storage.
' D46來料入庫V is the only class with a primary key and change notification, so it is the only one a
' DataContext can track and write back. The other three are filled only by queries. Several
' classes also add read-only, bindable properties in a Modify Code region. Those properties build
' display text or totals from the raw fields, using helpers from Data_東莞 and VIC.VFunction.
Namespace DC66
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.D46來料入庫V")>
Partial Public Class D46來料入庫V
  Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

  ''' <summary>
  ''' Storage for the primary-key column. Every field here is written directly by LINQ to SQL when a
  ''' row is loaded, because each ColumnAttribute names it as Storage, so loading fires no change
  ''' events.
  ''' </summary>
  Private _D46序號 As Integer
  Private _條碼號 As Integer
  ''' <summary>
  ''' Holds a TinyInt column, so valid values are 0 to 255. A Byte cannot hold anything outside that
  ''' range.
  ''' </summary>
  Private _來料別 As Byte
  Private _來料別S As String
  Private _日期 As Date
  Private _數量 As Integer
  Private _備品 As Integer
  Private _人員 As Integer
  Private _姓名 As String
  Private _備註 As String
  Private _採購單號 As String
  ''' <summary>
  ''' Nullable because the mapped column allows NULL. Nothing here stands for a database NULL and is
  ''' kept apart from 0.
  ''' </summary>
  Private _發出人員 As System.Nullable(Of Integer)
  Private _發出日期 As System.Nullable(Of Date)
  Private _D39序號 As Integer
  Private _計價公式 As System.Nullable(Of Integer)
  Private _工單編號 As String
  Private _D13序號 As Integer
  Private _廠商代號 As String
  Private _廠商簡稱 As String
  Private _ID As System.Nullable(Of Integer)
  ''' <summary>
  ''' Besides mapping a Bit column, this flag makes 採購單號S ignore 採購單號 and return fixed text.
  ''' </summary>
  Private _材料客供 As Boolean
  Private _已對 As Boolean
  Private _可付款 As Boolean
  Private _X42序號B As Integer

  ''' <summary>
  ''' One shared instance with an empty property name is reused for every PropertyChanging event,
  ''' which avoids an allocation per set. Handlers therefore cannot learn from it which property is
  ''' about to change.
  ''' </summary>
  Private Shared emptyChangingEventArgs As New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

  ''' <summary>
  ''' LINQ to SQL needs a public parameterless constructor to create an instance for each row it
  ''' materializes.
  ''' </summary>
  Public Sub New()
    MyBase.New()
  End Sub

  ''' <summary>
  ''' IsPrimaryKey makes this the identity LINQ to SQL uses to match rows to tracked objects and to
  ''' build UPDATE and DELETE statements. Changing it on an entity already tracked by a DataContext
  ''' is rejected by LINQ to SQL.
  ''' </summary>
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D46序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)>
  Public Property D46序號() As Integer
    Get
      Return Me._D46序號
    End Get
    Set(ByVal value As Integer)
      ' Setting the same value again does nothing and raises no events. For example, assigning 5
      ' when the field already holds 5 leaves the entity unmodified in the change tracker.
      If ((Me._D46序號 = value) = False) Then
        ' The changing event must fire before the field is overwritten, so a listening change
        ' tracker can still capture the original value. Swapping this with the assignment would
        ' lose the old value.
        Me.SendPropertyChanging()
        Me._D46序號 = value
        ' The string must match the property name exactly, because binding and listeners match on
        ' it. Renaming the property without renaming this text silently breaks change notification
        ' for it.
        Me.SendPropertyChanged("D46序號")
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_條碼號", DbType:="Int NOT NULL")>
  Public Property 條碼號() As Integer
    Get
      Return Me._條碼號
    End Get
    Set(ByVal value As Integer)
      If ((Me._條碼號 = value) = False) Then
        Me.SendPropertyChanging()
        Me._條碼號 = value
        Me.SendPropertyChanged("條碼號")
      End If
    End Set
  End Property

  ''' <summary>
  ''' Mapped as TinyInt NOT NULL. The Byte type already enforces the 0–255 range, and a value type
  ''' cannot be null.
  ''' </summary>
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來料別", DbType:="TinyInt NOT NULL")>
  Public Property 來料別() As Byte
    Get
      Return Me._來料別
    End Get
    Set(ByVal value As Byte)
      If ((Me._來料別 = value) = False) Then
        Me.SendPropertyChanging()
        Me._來料別 = value
        Me.SendPropertyChanged("來料別")
      End If
    End Set
  End Property

  ''' <summary>
  ''' The column is VarChar(2) and nullable, but the setter does not check length. A longer string
  ''' is only caught by the database when changes are submitted.
  ''' </summary>
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_來料別S", DbType:="VarChar(2)")>
  Public Property 來料別S() As String
    Get
      Return Me._來料別S
    End Get
    Set(ByVal value As String)
      ' The shared String.Equals copes with Nothing on either side and compares ordinally and
      ' case-sensitively. So "ab" to "AB" counts as a change, while Nothing to Nothing does not.
      If (String.Equals(Me._來料別S, value) = False) Then
        Me.SendPropertyChanging()
        Me._來料別S = value
        Me.SendPropertyChanged("來料別S")
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_日期", DbType:="Date NOT NULL")>
  Public Property 日期() As Date
    Get
      Return Me._日期
    End Get
    Set(ByVal value As Date)
      ' Date equality compares ticks only, so two values at the same instant but with different
      ' Kind are treated as unchanged.
      If ((Me._日期 = value) = False) Then
        Me.SendPropertyChanging()
        Me._日期 = value
        Me.SendPropertyChanged("日期")
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Int NOT NULL")>
  Public Property 數量() As Integer
    Get
      Return Me._數量
    End Get
    Set(ByVal value As Integer)
      If ((Me._數量 = value) = False) Then
        Me.SendPropertyChanging()
        Me._數量 = value
        Me.SendPropertyChanged("數量")
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備品", DbType:="Int NOT NULL")>
  Public Property 備品() As Integer
    Get
      Return Me._備品
    End Get
    Set(ByVal value As Integer)
      If ((Me._備品 = value) = False) Then
        Me.SendPropertyChanging()
        Me._備品 = value
        Me.SendPropertyChanged("備品")
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_人員", DbType:="Int NOT NULL")>
  Public Property 人員() As Integer
    Get
      Return Me._人員
    End Get
    Set(ByVal value As Integer)
      If ((Me._人員 = value) = False) Then
        Me.SendPropertyChanging()
        Me._人員 = value
        Me.SendPropertyChanged("人員")
      End If
    End Set
  End Property

  ''' <summary>
  ''' NVarChar(12) limits this to 12 characters in the database. Longer text passes the setter
  ''' unchanged and fails only on submit.
  ''' </summary>
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_姓名", DbType:="NVarChar(12)")>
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

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(50)")>
  Public Property 備註() As String
    Get
      Return Me._備註
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._備註, value) = False) Then
        Me.SendPropertyChanging()
        Me._備註 = value
        Me.SendPropertyChanged("備註")
      End If
    End Set
  End Property

  ''' <summary>
  ''' NChar(10) is fixed-length, so values read back from the database come padded with trailing
  ''' spaces to 10 characters. String.Equals in the setter will then treat "A1" and "A1" followed by
  ''' spaces as different.
  ''' </summary>
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購單號", DbType:="NChar(10)")>
  Public Property 採購單號() As String
    Get
      Return Me._採購單號
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._採購單號, value) = False) Then
        Me.SendPropertyChanging()
        Me._採購單號 = value
        Me.SendPropertyChanged("採購單號")
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發出人員", DbType:="Int")>
  Public Property 發出人員() As System.Nullable(Of Integer)
    Get
      Return Me._發出人員
    End Get
    Set(ByVal value As System.Nullable(Of Integer))
      ' Nullable.Equals treats two Nothing values as equal and Nothing versus 0 as different.
      ' Clearing a set value therefore raises events, and clearing an already empty one does not.
      If (Me._發出人員.Equals(value) = False) Then
        Me.SendPropertyChanging()
        Me._發出人員 = value
        Me.SendPropertyChanged("發出人員")
      End If
    End Set
  End Property

  ''' <summary>
  ''' SmallDateTime keeps time only to the minute, so seconds set here do not survive a round trip
  ''' through the database.
  ''' </summary>
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發出日期", DbType:="SmallDateTime")>
  Public Property 發出日期() As System.Nullable(Of Date)
    Get
      Return Me._發出日期
    End Get
    Set(ByVal value As System.Nullable(Of Date))
      If (Me._發出日期.Equals(value) = False) Then
        Me.SendPropertyChanging()
        Me._發出日期 = value
        Me.SendPropertyChanged("發出日期")
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D39序號", DbType:="Int NOT NULL")>
  Public Property D39序號() As Integer
    Get
      Return Me._D39序號
    End Get
    Set(ByVal value As Integer)
      If ((Me._D39序號 = value) = False) Then
        Me.SendPropertyChanging()
        Me._D39序號 = value
        Me.SendPropertyChanged("D39序號")
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價公式", DbType:="Int")>
  Public Property 計價公式() As System.Nullable(Of Integer)
    Get
      Return Me._計價公式
    End Get
    Set(ByVal value As System.Nullable(Of Integer))
      If (Me._計價公式.Equals(value) = False) Then
        Me.SendPropertyChanging()
        Me._計價公式 = value
        Me.SendPropertyChanged("計價公式")
      End If
    End Set
  End Property

  ''' <summary>
  ''' Mapped as NVarChar(12) and nullable. The setter uses the same null-aware string comparison as
  ''' the other string columns.
  ''' </summary>
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="NVarChar(12)")>
  Public Property 工單編號() As String
    Get
      Return Me._工單編號
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._工單編號, value) = False) Then
        Me.SendPropertyChanging()
        Me._工單編號 = value
        Me.SendPropertyChanged("工單編號")
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D13序號", DbType:="Int NOT NULL")>
  Public Property D13序號() As Integer
    Get
      Return Me._D13序號
    End Get
    Set(ByVal value As Integer)
      If ((Me._D13序號 = value) = False) Then
        Me.SendPropertyChanging()
        Me._D13序號 = value
        Me.SendPropertyChanged("D13序號")
      End If
    End Set
  End Property

  ''' <summary>
  ''' 代號 and 廠商 read this field directly when they format their output. Those properties receive no
  ''' PropertyChanged of their own when it changes here.
  ''' </summary>
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")>
  Public Property 廠商代號() As String
    Get
      Return Me._廠商代號
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._廠商代號, value) = False) Then
        Me.SendPropertyChanging()
        Me._廠商代號 = value
        Me.SendPropertyChanged("廠商代號")
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12)")>
  Public Property 廠商簡稱() As String
    Get
      Return Me._廠商簡稱
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._廠商簡稱, value) = False) Then
        Me.SendPropertyChanging()
        Me._廠商簡稱 = value
        Me.SendPropertyChanged("廠商簡稱")
      End If
    End Set
  End Property

  ''' <summary>
  ''' Nullable and not part of the key. Identity for tracking comes only from D46序號.
  ''' </summary>
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
  Public Property ID() As System.Nullable(Of Integer)
    Get
      Return Me._ID
    End Get
    Set(ByVal value As System.Nullable(Of Integer))
      If (Me._ID.Equals(value) = False) Then
        Me.SendPropertyChanging()
        Me._ID = value
        Me.SendPropertyChanged("ID")
      End If
    End Set
  End Property

  ''' <summary>
  ''' Bit NOT NULL maps to a plain Boolean, so the column can never come back as NULL for this row
  ''' type.
  ''' </summary>
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_材料客供", DbType:="Bit NOT NULL")>
  Public Property 材料客供() As Boolean
    Get
      Return Me._材料客供
    End Get
    Set(ByVal value As Boolean)
      If ((Me._材料客供 = value) = False) Then
        Me.SendPropertyChanging()
        Me._材料客供 = value
        Me.SendPropertyChanged("材料客供")
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已對", DbType:="Bit NOT NULL")>
  Public Property 已對() As Boolean
    Get
      Return Me._已對
    End Get
    Set(ByVal value As Boolean)
      If ((Me._已對 = value) = False) Then
        Me.SendPropertyChanging()
        Me._已對 = value
        Me.SendPropertyChanged("已對")
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_可付款", DbType:="Bit NOT NULL")>
  Public Property 可付款() As Boolean
    Get
      Return Me._可付款
    End Get
    Set(ByVal value As Boolean)
      If ((Me._可付款 = value) = False) Then
        Me.SendPropertyChanging()
        Me._可付款 = value
        Me.SendPropertyChanged("可付款")
      End If
    End Set
  End Property

  ''' <summary>
  ''' Same compare, notify, assign, notify pattern as the other Int NOT NULL columns.
  ''' </summary>
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號B", DbType:="Int NOT NULL")>
  Public Property X42序號B() As Integer
    Get
      Return Me._X42序號B
    End Get
    Set(ByVal value As Integer)
      If ((Me._X42序號B = value) = False) Then
        Me.SendPropertyChanging()
        Me._X42序號B = value
        Me.SendPropertyChanged("X42序號B")
      End If
    End Set
  End Property

  ''' <summary>
  ''' Raised with emptyChangingEventArgs before any mapped column changes. A DataContext subscribes
  ''' to it to snapshot originals for optimistic updates.
  ''' </summary>
  Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

  ''' <summary>
  ''' Raised after the field is updated, carrying the changed property's name. Data-bound controls
  ''' listen to it to refresh.
  ''' </summary>
  Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

  ''' <summary>
  ''' Overridable so a derived class can add work around every column change. An override must still
  ''' raise the event, or change tracking misses edits.
  ''' </summary>
  Protected Overridable Sub SendPropertyChanging()
    ' Testing the hidden PropertyChangingEvent field first skips the RaiseEvent when nothing is
    ' subscribed.
    If ((Me.PropertyChangingEvent Is Nothing) = False) Then
      RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End If
  End Sub

  Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
    If ((Me.PropertyChangedEvent Is Nothing) = False) Then
      ' A new PropertyChangedEventArgs is built per call, but only when there is a subscriber,
      ' thanks to the guard above.
      RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End If
  End Sub

#Region "Modify Code"

  ''' <summary>
  ''' Computed on each read by passing the raw _廠商代號 to Data_東莞.Data_東莞_廠商代號_X. Nothing is cached.
  ''' Repaint asks designers and property grids to redraw when values change.
  ''' </summary>
  <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), System.ComponentModel.Bindable(True)> Public ReadOnly Property 代號() As String
    Get
      Return Data_東莞.Data_東莞_廠商代號_X(_廠商代號)
    End Get
  End Property

  <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), System.ComponentModel.Bindable(True)> Public ReadOnly Property 廠商() As String
    Get
      ' Both the code and the short name go to Data_東莞.Data_東莞_廠商簡稱_X, which decides what text to
      ' show. This property itself raises no change event when either field changes.
      Return Data_東莞.Data_東莞_廠商簡稱_X(_廠商代號, _廠商簡稱)
    End Get
  End Property

  ''' <summary>
  ''' Combines two columns into one display string. The 材料客供 flag takes priority over the stored
  ''' 採購單號.
  ''' </summary>
  <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), System.ComponentModel.Bindable(True)> Public ReadOnly Property 採購單號S() As String
    Get
      ' When the flag is set, this returns the fixed text with a space on each side and never
      ' looks at 採購單號. For example, 材料客供 True with 採購單號 "P001" still yields " 客供 ".
      If _材料客供 Then Return " 客供 "
      ' Otherwise the field goes to VIC.VFunction.IsNull with an empty-string fallback. Any NChar
      ' padding from the database is passed through as read.
      Return VIC.VFunction.IsNull(_採購單號, "")
    End Get
  End Property
#End Region

End Class
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.VH33財務廠商月份")>
Partial Public Class VH33財務廠商月份

  ''' <summary>
  ''' VH33財務廠商月份 marks no primary key and has no change notification, so LINQ to SQL can read these
  ''' rows but cannot update or delete them through a DataContext. Its setters only store the value.
  ''' </summary>
  Private _應付月份 As String
  Private _廠商代號 As String
  Private _年 As String
  Private _年月 As String
  Private _關帳 As System.Nullable(Of Boolean)
  Private _廠商簡稱 As String
  Private _支付方式 As String
  Private _分帳 As Char
  Private _币別 As String
  Private _稅別 As Byte
  Private _稅率 As Decimal
  Private _帳款幣別 As Byte
  Private _已发笔数 As System.Nullable(Of Integer)
  Private _到貨金額 As System.Nullable(Of Decimal)
  Private _到貨金額RMB As System.Nullable(Of Double)
  Private _到貨未稅RMB As System.Nullable(Of Double)
  Private _到貨稅额RMB As System.Nullable(Of Double)
  Private _應付月份廠商代號 As String

  ''' <summary>
  ''' Parameterless constructor required for LINQ to SQL materialization. Fields start at their type
  ''' defaults: Nothing, 0, or Chr(0) for 分帳.
  ''' </summary>
  Public Sub New()
    MyBase.New()
  End Sub

  ''' <summary>
  ''' Char(4) is fixed-length, so shorter stored values come back padded with spaces to four
  ''' characters.
  ''' </summary>
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應付月份", DbType:="Char(4)")>
  Public Property 應付月份() As String
    Get
      Return Me._應付月份
    End Get
    Set(ByVal value As String)
      ' The equality check only avoids a redundant store. No event is raised either way, because
      ' this class implements no notification interface.
      If (String.Equals(Me._應付月份, value) = False) Then
        Me._應付月份 = value
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")>
  Public Property 廠商代號() As String
    Get
      Return Me._廠商代號
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._廠商代號, value) = False) Then
        Me._廠商代號 = value
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年", DbType:="VarChar(6)")>
  Public Property 年() As String
    Get
      Return Me._年
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._年, value) = False) Then
        Me._年 = value
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月", DbType:="VarChar(11)")>
  Public Property 年月() As String
    Get
      Return Me._年月
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._年月, value) = False) Then
        Me._年月 = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Nullable Boolean maps a nullable Bit, so there are three states: True, False and Nothing for a
  ''' database NULL.
  ''' </summary>
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_關帳", DbType:="Bit")>
  Public Property 關帳() As System.Nullable(Of Boolean)
    Get
      Return Me._關帳
    End Get
    Set(ByVal value As System.Nullable(Of Boolean))
      If (Me._關帳.Equals(value) = False) Then
        Me._關帳 = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' CanBeNull:=False tells LINQ to SQL the column is never NULL, matching the NOT NULL DbType,
  ''' even though String itself could hold Nothing.
  ''' </summary>
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)>
  Public Property 廠商簡稱() As String
    Get
      Return Me._廠商簡稱
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._廠商簡稱, value) = False) Then
        Me._廠商簡稱 = value
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_支付方式", DbType:="NVarChar(8)")>
  Public Property 支付方式() As String
    Get
      Return Me._支付方式
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._支付方式, value) = False) Then
        Me._支付方式 = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' A VarChar(1) column held as a single Char. A row never loaded leaves it as Chr(0), not a
  ''' space.
  ''' </summary>
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分帳", DbType:="VarChar(1) NOT NULL")>
  Public Property 分帳() As Char
    Get
      Return Me._分帳
    End Get
    Set(ByVal value As Char)
      If ((Me._分帳 = value) = False) Then
        Me._分帳 = value
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_币別", DbType:="VarChar(3)")>
  Public Property 币別() As String
    Get
      Return Me._币別
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._币別, value) = False) Then
        Me._币別 = value
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅別", DbType:="TinyInt NOT NULL")>
  Public Property 稅別() As Byte
    Get
      Return Me._稅別
    End Get
    Set(ByVal value As Byte)
      If ((Me._稅別 = value) = False) Then
        Me._稅別 = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Decimal(5,2) keeps two decimal places and at most three integer digits, so values from −999.99
  ''' to 999.99. The setter does not round or range-check.
  ''' </summary>
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅率", DbType:="Decimal(5,2) NOT NULL")>
  Public Property 稅率() As Decimal
    Get
      Return Me._稅率
    End Get
    Set(ByVal value As Decimal)
      If ((Me._稅率 = value) = False) Then
        Me._稅率 = value
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL")>
  Public Property 帳款幣別() As Byte
    Get
      Return Me._帳款幣別
    End Get
    Set(ByVal value As Byte)
      If ((Me._帳款幣別 = value) = False) Then
        Me._帳款幣別 = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Nullable Int. It stays Nothing when the source column is NULL, not 0.
  ''' </summary>
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已发笔数", DbType:="Int")>
  Public Property 已发笔数() As System.Nullable(Of Integer)
    Get
      Return Me._已发笔数
    End Get
    Set(ByVal value As System.Nullable(Of Integer))
      If (Me._已发笔数.Equals(value) = False) Then
        Me._已发笔数 = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Money maps to Decimal, while the three RMB amounts below use Float and therefore Double. They
  ''' are different numeric types and can differ in rounding when compared or summed.
  ''' </summary>
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到貨金額", DbType:="Money")>
  Public Property 到貨金額() As System.Nullable(Of Decimal)
    Get
      Return Me._到貨金額
    End Get
    Set(ByVal value As System.Nullable(Of Decimal))
      If (Me._到貨金額.Equals(value) = False) Then
        Me._到貨金額 = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Float column held as a nullable Double, so its values carry binary floating-point rounding.
  ''' </summary>
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到貨金額RMB", DbType:="Float")>
  Public Property 到貨金額RMB() As System.Nullable(Of Double)
    Get
      Return Me._到貨金額RMB
    End Get
    Set(ByVal value As System.Nullable(Of Double))
      If (Me._到貨金額RMB.Equals(value) = False) Then
        Me._到貨金額RMB = value
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到貨未稅RMB", DbType:="Float")>
  Public Property 到貨未稅RMB() As System.Nullable(Of Double)
    Get
      Return Me._到貨未稅RMB
    End Get
    Set(ByVal value As System.Nullable(Of Double))
      If (Me._到貨未稅RMB.Equals(value) = False) Then
        Me._到貨未稅RMB = value
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到貨稅额RMB", DbType:="Float")>
  Public Property 到貨稅额RMB() As System.Nullable(Of Double)
    Get
      Return Me._到貨稅额RMB
    End Get
    Set(ByVal value As System.Nullable(Of Double))
      If (Me._到貨稅额RMB.Equals(value) = False) Then
        Me._到貨稅额RMB = value
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應付月份廠商代號", DbType:="VarChar(12)")>
  Public Property 應付月份廠商代號() As String
    Get
      Return Me._應付月份廠商代號
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._應付月份廠商代號, value) = False) Then
        Me._應付月份廠商代號 = value
      End If
    End Set
  End Property

#Region "Modify Code"

  ''' <summary>
  ''' Same lookup as D46來料入庫V.代號: the raw vendor code goes to Data_東莞.Data_東莞_廠商代號_X on every read.
  ''' </summary>
  <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), System.ComponentModel.Bindable(True)> Public ReadOnly Property 代號() As String
    Get
      Return Data_東莞.Data_東莞_廠商代號_X(_廠商代號)
    End Get
  End Property

  <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), System.ComponentModel.Bindable(True)> Public ReadOnly Property 廠商() As String
    Get
      ' Formats vendor text from the code and short name through the shared Data_東莞 helper, as the
      ' other classes here do.
      Return Data_東莞.Data_東莞_廠商簡稱_X(_廠商代號, _廠商簡稱)
    End Get
  End Property

  ''' <summary>
  ''' A derived total with no stored column. It adds the net and tax RMB amounts, not 到貨金額RMB.
  ''' </summary>
  <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), System.ComponentModel.Bindable(True)> Public ReadOnly Property 到貨总额RMB() As Decimal
    Get
      ' Each nullable Double is passed with a fallback of 0 to VIC.VFunction.IsNull before the two
      ' are added. The sum is converted to Decimal on return. For example, 100 net and 13 tax give
      ' 113.
      Return VIC.VFunction.IsNull(_到貨未稅RMB, 0) + VIC.VFunction.IsNull(_到貨稅额RMB, 0)
    End Get
  End Property

  ''' <summary>
  ''' Turns the stored 支付方式 text into the name of an EI_付款政策 member for display.
  ''' </summary>
  <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), System.ComponentModel.Bindable(True)> Public ReadOnly Property 支付方式S() As String
    Get
      ' Val reads the leading number from the text, so "3" and "3x" both give 3, while "" or
      ' non-numeric text gives 0. The number is then cast to EI_付款政策. If no member has that value,
      ' ToString returns the number as text instead of a name.
      Return CType(Val(VIC.VFunction.IsNull(_支付方式, "")), EI_付款政策).ToString
    End Get
  End Property
#End Region

End Class
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.VH34財務廠商年度")>
Partial Public Class VH34財務廠商年度

  ''' <summary>
  ''' VH34財務廠商年度 has the same columns as VH33財務廠商月份 without the month fields 應付月份, 年月, 關帳 and
  ''' 應付月份廠商代號. It likewise has no key or notification, so rows are read-only to LINQ to SQL.
  ''' </summary>
  Private _廠商代號 As String
  Private _年 As String
  Private _廠商簡稱 As String
  Private _支付方式 As String
  Private _分帳 As Char
  Private _币別 As String
  Private _稅別 As Byte
  Private _稅率 As Decimal
  Private _帳款幣別 As Byte
  Private _已发笔数 As System.Nullable(Of Integer)
  Private _到貨金額 As System.Nullable(Of Decimal)
  Private _到貨金額RMB As System.Nullable(Of Double)
  Private _到貨未稅RMB As System.Nullable(Of Double)
  Private _到貨稅额RMB As System.Nullable(Of Double)

  Public Sub New()
    MyBase.New()
  End Sub

  ''' <summary>
  ''' Mapped as VarChar(8). 代號 and 廠商 below read this field directly.
  ''' </summary>
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")>
  Public Property 廠商代號() As String
    Get
      Return Me._廠商代號
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._廠商代號, value) = False) Then
        Me._廠商代號 = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' VarChar(6). Like every string here, its length is enforced only by the database.
  ''' </summary>
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年", DbType:="VarChar(6)")>
  Public Property 年() As String
    Get
      Return Me._年
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._年, value) = False) Then
        Me._年 = value
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)>
  Public Property 廠商簡稱() As String
    Get
      Return Me._廠商簡稱
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._廠商簡稱, value) = False) Then
        Me._廠商簡稱 = value
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_支付方式", DbType:="NVarChar(8)")>
  Public Property 支付方式() As String
    Get
      Return Me._支付方式
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._支付方式, value) = False) Then
        Me._支付方式 = value
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分帳", DbType:="VarChar(1) NOT NULL")>
  Public Property 分帳() As Char
    Get
      Return Me._分帳
    End Get
    Set(ByVal value As Char)
      If ((Me._分帳 = value) = False) Then
        Me._分帳 = value
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_币別", DbType:="VarChar(3)")>
  Public Property 币別() As String
    Get
      Return Me._币別
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._币別, value) = False) Then
        Me._币別 = value
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅別", DbType:="TinyInt NOT NULL")>
  Public Property 稅別() As Byte
    Get
      Return Me._稅別
    End Get
    Set(ByVal value As Byte)
      If ((Me._稅別 = value) = False) Then
        Me._稅別 = value
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅率", DbType:="Decimal(5,2) NOT NULL")>
  Public Property 稅率() As Decimal
    Get
      Return Me._稅率
    End Get
    Set(ByVal value As Decimal)
      If ((Me._稅率 = value) = False) Then
        Me._稅率 = value
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳款幣別", DbType:="TinyInt NOT NULL")>
  Public Property 帳款幣別() As Byte
    Get
      Return Me._帳款幣別
    End Get
    Set(ByVal value As Byte)
      If ((Me._帳款幣別 = value) = False) Then
        Me._帳款幣別 = value
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已发笔数", DbType:="Int")>
  Public Property 已发笔数() As System.Nullable(Of Integer)
    Get
      Return Me._已发笔数
    End Get
    Set(ByVal value As System.Nullable(Of Integer))
      If (Me._已发笔数.Equals(value) = False) Then
        Me._已发笔数 = value
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到貨金額", DbType:="Money")>
  Public Property 到貨金額() As System.Nullable(Of Decimal)
    Get
      Return Me._到貨金額
    End Get
    Set(ByVal value As System.Nullable(Of Decimal))
      If (Me._到貨金額.Equals(value) = False) Then
        Me._到貨金額 = value
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到貨金額RMB", DbType:="Float")>
  Public Property 到貨金額RMB() As System.Nullable(Of Double)
    Get
      Return Me._到貨金額RMB
    End Get
    Set(ByVal value As System.Nullable(Of Double))
      If (Me._到貨金額RMB.Equals(value) = False) Then
        Me._到貨金額RMB = value
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到貨未稅RMB", DbType:="Float")>
  Public Property 到貨未稅RMB() As System.Nullable(Of Double)
    Get
      Return Me._到貨未稅RMB
    End Get
    Set(ByVal value As System.Nullable(Of Double))
      If (Me._到貨未稅RMB.Equals(value) = False) Then
        Me._到貨未稅RMB = value
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到貨稅额RMB", DbType:="Float")>
  Public Property 到貨稅额RMB() As System.Nullable(Of Double)
    Get
      Return Me._到貨稅额RMB
    End Get
    Set(ByVal value As System.Nullable(Of Double))
      If (Me._到貨稅额RMB.Equals(value) = False) Then
        Me._到貨稅额RMB = value
      End If
    End Set
  End Property

#Region "Modify Code"

  ''' <summary>
  ''' Same vendor-code display as in the other classes. It recomputes on each read through
  ''' Data_東莞.Data_東莞_廠商代號_X.
  ''' </summary>
  <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 代號() As String
    Get
      Return Data_東莞.Data_東莞_廠商代號_X(_廠商代號)
    End Get
  End Property

  <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 廠商() As String
    Get
      Return Data_東莞.Data_東莞_廠商簡稱_X(_廠商代號, _廠商簡稱)
    End Get
  End Property

  ''' <summary>
  ''' Net plus tax in RMB, with nulls replaced through VIC.VFunction.IsNull with 0. For example, net
  ''' 200 with a NULL tax gives 200 if that helper returns the fallback.
  ''' </summary>
  <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 到貨总额RMB() As Decimal
    Get
      Return VIC.VFunction.IsNull(_到貨未稅RMB, 0) + VIC.VFunction.IsNull(_到貨稅额RMB, 0)
    End Get
  End Property

  ''' <summary>
  ''' Same Val-then-enum conversion as VH33財務廠商月份.支付方式S. Empty or non-numeric 支付方式 maps to the
  ''' EI_付款政策 value 0.
  ''' </summary>
  <System.ComponentModel.Bindable(True), System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> Public ReadOnly Property 支付方式S() As String
    Get
      Return CType(Val(VIC.VFunction.IsNull(_支付方式, "")), EI_付款政策).ToString
    End Get
  End Property
#End Region

End Class
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.VH35財務分帳月份")>
Partial Public Class VH35財務分帳月份

  ''' <summary>
  ''' VH35財務分帳月份 keeps only the period fields, 分帳 and the amount columns. Without a vendor code it
  ''' has no 代號 or 廠商 display properties, and no key marks it for updates.
  ''' </summary>
  Private _應付月份 As String
  Private _年 As String
  Private _年月 As String
  Private _分帳 As Char
  Private _已发笔数 As System.Nullable(Of Integer)
  Private _到貨金額 As System.Nullable(Of Decimal)
  Private _到貨金額RMB As System.Nullable(Of Double)
  Private _到貨未稅RMB As System.Nullable(Of Double)
  Private _到貨稅额RMB As System.Nullable(Of Double)

  Public Sub New()
    MyBase.New()
  End Sub

  ''' <summary>
  ''' Char(4), so stored values may come back padded with spaces.
  ''' </summary>
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應付月份", DbType:="Char(4)")>
  Public Property 應付月份() As String
    Get
      Return Me._應付月份
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._應付月份, value) = False) Then
        Me._應付月份 = value
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年", DbType:="VarChar(6)")>
  Public Property 年() As String
    Get
      Return Me._年
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._年, value) = False) Then
        Me._年 = value
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_年月", DbType:="VarChar(11)")>
  Public Property 年月() As String
    Get
      Return Me._年月
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._年月, value) = False) Then
        Me._年月 = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Single-character column held as Char. It stays Chr(0) until a row is loaded into it.
  ''' </summary>
  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分帳", DbType:="VarChar(1) NOT NULL")>
  Public Property 分帳() As Char
    Get
      Return Me._分帳
    End Get
    Set(ByVal value As Char)
      If ((Me._分帳 = value) = False) Then
        Me._分帳 = value
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已发笔数", DbType:="Int")>
  Public Property 已发笔数() As System.Nullable(Of Integer)
    Get
      Return Me._已发笔数
    End Get
    Set(ByVal value As System.Nullable(Of Integer))
      If (Me._已发笔数.Equals(value) = False) Then
        Me._已发笔数 = value
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到貨金額", DbType:="Money")>
  Public Property 到貨金額() As System.Nullable(Of Decimal)
    Get
      Return Me._到貨金額
    End Get
    Set(ByVal value As System.Nullable(Of Decimal))
      If (Me._到貨金額.Equals(value) = False) Then
        Me._到貨金額 = value
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到貨金額RMB", DbType:="Float")>
  Public Property 到貨金額RMB() As System.Nullable(Of Double)
    Get
      Return Me._到貨金額RMB
    End Get
    Set(ByVal value As System.Nullable(Of Double))
      If (Me._到貨金額RMB.Equals(value) = False) Then
        Me._到貨金額RMB = value
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到貨未稅RMB", DbType:="Float")>
  Public Property 到貨未稅RMB() As System.Nullable(Of Double)
    Get
      Return Me._到貨未稅RMB
    End Get
    Set(ByVal value As System.Nullable(Of Double))
      If (Me._到貨未稅RMB.Equals(value) = False) Then
        Me._到貨未稅RMB = value
      End If
    End Set
  End Property

  <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到貨稅额RMB", DbType:="Float")>
  Public Property 到貨稅额RMB() As System.Nullable(Of Double)
    Get
      Return Me._到貨稅额RMB
    End Get
    Set(ByVal value As System.Nullable(Of Double))
      If (Me._到貨稅额RMB.Equals(value) = False) Then
        Me._到貨稅额RMB = value
      End If
    End Set
  End Property

#Region "Modify Code"

  ''' <summary>
  ''' The same derived RMB total as in the other two views, built from the net and tax fields of
  ''' this row only.
  ''' </summary>
  <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint), System.ComponentModel.Bindable(True)> Public ReadOnly Property 到貨总额RMB() As Decimal
    Get
      Return VIC.VFunction.IsNull(_到貨未稅RMB, 0) + VIC.VFunction.IsNull(_到貨稅额RMB, 0)
    End Get
  End Property

#End Region

End Class
End Namespace
