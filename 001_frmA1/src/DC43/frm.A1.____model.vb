' Maps three Acc32 tables to LINQ to SQL entity classes: a transaction row keyed by a database
' identity, a wider transaction row that carries payer and payee bank details as text, and a bank
' account master row. Every mapped property follows one pattern. The setter compares the new value
' with its backing field and acts only when they differ: it raises PropertyChanging, assigns the
' field, then raises PropertyChanged with the property name. That order lets a DataContext
' snapshot original values before a field changes and lets bound controls refresh afterwards. The
' last two classes add unmapped read-only properties that join two text fields through IsNull for
' display.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping
Imports Vic.VFunction

Namespace DC43
''' <summary>
''' Binds the class to the Acc32 table named in the attribute; queries and SubmitChanges rely on the
''' property mappings below matching that table's columns.
''' </summary>
<Table(Name:="Acc32.H02交易明細")>
Public Class H02交易明細
    Implements INotifyPropertyChanging, INotifyPropertyChanged

#Region "資料庫欄位對應"

    ''' <summary>
    ''' These are the backing fields named in each Column Storage argument. LINQ to SQL writes them
    ''' directly when it loads a row, so loading raises no change events, while code assigning
    ''' through the properties does.
    ''' </summary>
    Private _序 As Integer
    Private _交易日期 As Date
    Private _付款行序 As Integer
    Private _收款行序 As Integer
    ''' <summary>
    ''' Money columns map to Decimal, so amounts keep exact decimal cents with no binary rounding.
    ''' </summary>
    Private _付款金額 As Decimal
    Private _手續費 As Decimal
    ''' <summary>
    ''' Real maps to Single, a 32-bit float. The setter's equality test is exact, so a rate
    ''' recomputed with a tiny rounding difference counts as a change and raises events.
    ''' </summary>
    Private _匯率 As Single
    Private _收款金額 As Decimal
    Private _摘要 As String
    ''' <summary>
    ''' The database assigns this identity on insert. AutoSync.OnInsert copies the generated value
    ''' back into _序 after SubmitChanges, so a newly created object reads 0 here until it has been
    ''' submitted.
    ''' </summary>
    <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            ' Equal values skip the whole block, so re-assigning the current value raises neither
            ' event and gives a change tracker nothing to record.
            If ((Me._序 = value) _
                        = False) Then
                ' This call must run before the assignment. A DataContext tracking this entity
                ' copies the original values when this event fires, and moving the call below the
                ' store would make that copy hold the new value.
                Me.SendPropertyChanging
                Me._序 = value
                ' Raised after the store with the literal property name. The name must match the
                ' property exactly for bindings to refresh the right column.
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column type is Date, so only the calendar day is stored; any time part set here is
    ''' dropped once the row is saved and read back.
    ''' </summary>
    <Column(Storage:="_交易日期", DbType:="Date NOT NULL")>
    Public Property 交易日期() As Date
        Get
            Return Me._交易日期
        End Get
        Set(ByVal value As Date)
            If ((Me._交易日期 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._交易日期 = value
                Me.SendPropertyChanged("交易日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 付款行序 and 收款行序 are plain integer columns; this class defines no association or check tying
    ''' them to another row.
    ''' </summary>
    <Column(Storage:="_付款行序", DbType:="Int NOT NULL")>
    Public Property 付款行序() As Integer
        Get
            Return Me._付款行序
        End Get
        Set(ByVal value As Integer)
            If ((Me._付款行序 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._付款行序 = value
                Me.SendPropertyChanged("付款行序")
            End If
        End Set
    End Property

    <Column(Storage:="_收款行序", DbType:="Int NOT NULL")>
    Public Property 收款行序() As Integer
        Get
            Return Me._收款行序
        End Get
        Set(ByVal value As Integer)
            If ((Me._收款行序 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._收款行序 = value
                Me.SendPropertyChanged("收款行序")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 付款金額, 手續費 and 收款金額 are stored separately, and none is computed from the others or from 匯率
    ''' here. Any arithmetic relation among them is kept by callers, not by this class.
    ''' </summary>
    <Column(Storage:="_付款金額", DbType:="Money NOT NULL")>
    Public Property 付款金額() As Decimal
        Get
            Return Me._付款金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._付款金額 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._付款金額 = value
                Me.SendPropertyChanged("付款金額")
            End If
        End Set
    End Property

    <Column(Storage:="_手續費", DbType:="Money NOT NULL")>
    Public Property 手續費() As Decimal
        Get
            Return Me._手續費
        End Get
        Set(ByVal value As Decimal)
            If ((Me._手續費 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._手續費 = value
                Me.SendPropertyChanged("手續費")
            End If
        End Set
    End Property

    <Column(Storage:="_匯率", DbType:="Real NOT NULL")>
    Public Property 匯率() As Single
        Get
            Return Me._匯率
        End Get
        Set(ByVal value As Single)
            If ((Me._匯率 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._匯率 = value
                Me.SendPropertyChanged("匯率")
            End If
        End Set
    End Property

    <Column(Storage:="_收款金額", DbType:="Money NOT NULL")>
    Public Property 收款金額() As Decimal
        Get
            Return Me._收款金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._收款金額 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._收款金額 = value
                Me.SendPropertyChanged("收款金額")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This mapping has no NOT NULL and no CanBeNull setting, so the column is nullable and Nothing
    ''' is a valid stored value, unlike every other column of this class.
    ''' </summary>
    <Column(Storage:="_摘要", DbType:="NVarChar(50)")>
    Public Property 摘要() As String
        Get
            Return Me._摘要
        End Get
        Set(ByVal value As String)
            ' The shared Object.Equals handles Nothing on either side. Nothing to Nothing is no
            ' change, while Nothing to a string is a change. Two strings compare by exact ordinal
            ' value, so changing letter case alone still raises events.
            If (Equals(Me._摘要, value) = False) Then
                Me.SendPropertyChanging
                Me._摘要 = value
                Me.SendPropertyChanged("摘要")
            End If
        End Set
    End Property

#End Region

#Region "INotifyPropertyChanging、INotifyPropertyChanged 設定"

    ''' <summary>
    ''' LINQ to SQL change tracking and data binding subscribe to these two events; they stay empty
    ''' until some caller attaches a handler.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    ''' <summary>
    ''' One shared argument object serves every instance and every property. PropertyChanging
    ''' handlers therefore receive an empty name and cannot tell which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the backing delegate VB generates for the event. When no
        ' handler is attached, the method does nothing.
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = True) Then
            ' A new argument object is built on each call because each carries a different
            ' property name, unlike the single shared Changing arguments.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

#End Region
End Class

''' <summary>
''' Maps a second Acc32 table whose rows hold the payer's and payee's bank name, branch, holder,
''' account number and currency as text beside the amounts and rate.
''' </summary>
<Table(Name:="Acc32.H02交易明細V")>
Public Class H02交易明細V
    Implements INotifyPropertyChanging, INotifyPropertyChanged

#Region "資料庫欄位對應"

    Private _H02序號 As Integer
    Private _H01序號A As Integer
    Private _H01序號B As Integer
    Private _交易日期 As Date
    Private _付款名稱 As String
    Private _付款分行 As String
    Private _付款戶名 As String
    Private _付款帳號 As String
    Private _付款幣別 As String
    Private _收款名稱 As String
    Private _收款分行 As String
    Private _收款戶名 As String
    Private _收款帳號 As String
    Private _收款幣別 As String
    Private _匯率 As Single
    Private _付款金額 As Decimal
    Private _手續費 As Decimal
    Private _收款金額 As Decimal
    Private _摘要 As String
    ''' <summary>
    ''' This primary key has no IsDbGenerated or AutoSync, unlike 序 in the other two classes. LINQ
    ''' to SQL therefore sends whatever value the caller assigned when inserting.
    ''' </summary>
    <Column(Storage:="_H02序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)>
    Public Property H02序號() As Integer
        Get
            Return Me._H02序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._H02序號 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._H02序號 = value
                Me.SendPropertyChanged("H02序號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' H01序號A and H01序號B are integer columns, but this class declares no association to H01銀行資料;
    ''' any join between them happens in queries.
    ''' </summary>
    <Column(Storage:="_H01序號A", DbType:="Int NOT NULL")>
    Public Property H01序號A() As Integer
        Get
            Return Me._H01序號A
        End Get
        Set(ByVal value As Integer)
            If ((Me._H01序號A = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._H01序號A = value
                Me.SendPropertyChanged("H01序號A")
            End If
        End Set
    End Property

    <Column(Storage:="_H01序號B", DbType:="Int NOT NULL")>
    Public Property H01序號B() As Integer
        Get
            Return Me._H01序號B
        End Get
        Set(ByVal value As Integer)
            If ((Me._H01序號B = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._H01序號B = value
                Me.SendPropertyChanged("H01序號B")
            End If
        End Set
    End Property

    <Column(Storage:="_交易日期", DbType:="Date NOT NULL")>
    Public Property 交易日期() As Date
        Get
            Return Me._交易日期
        End Get
        Set(ByVal value As Date)
            If ((Me._交易日期 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._交易日期 = value
                Me.SendPropertyChanged("交易日期")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Every bank text column from here through 收款幣別 is mapped NOT NULL with CanBeNull set to
    ''' False; only 摘要 below is nullable.
    ''' </summary>
    <Column(Storage:="_付款名稱", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)>
    Public Property 付款名稱() As String
        Get
            Return Me._付款名稱
        End Get
        Set(ByVal value As String)
            If (Equals(Me._付款名稱, value) = False) Then
                Me.SendPropertyChanging
                Me._付款名稱 = value
                Me.SendPropertyChanged("付款名稱")
            End If
        End Set
    End Property

    <Column(Storage:="_付款分行", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)>
    Public Property 付款分行() As String
        Get
            Return Me._付款分行
        End Get
        Set(ByVal value As String)
            If (Equals(Me._付款分行, value) = False) Then
                Me.SendPropertyChanging
                Me._付款分行 = value
                Me.SendPropertyChanged("付款分行")
            End If
        End Set
    End Property

    <Column(Storage:="_付款戶名", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)>
    Public Property 付款戶名() As String
        Get
            Return Me._付款戶名
        End Get
        Set(ByVal value As String)
            If (Equals(Me._付款戶名, value) = False) Then
                Me.SendPropertyChanging
                Me._付款戶名 = value
                Me.SendPropertyChanged("付款戶名")
            End If
        End Set
    End Property

    <Column(Storage:="_付款帳號", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)>
    Public Property 付款帳號() As String
        Get
            Return Me._付款帳號
        End Get
        Set(ByVal value As String)
            If (Equals(Me._付款帳號, value) = False) Then
                Me.SendPropertyChanging
                Me._付款帳號 = value
                Me.SendPropertyChanged("付款帳號")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Currency uses VarChar(10), a non-Unicode type, unlike the NVarChar(50) name fields. Only
    ''' characters in the database code page survive storage.
    ''' </summary>
    <Column(Storage:="_付款幣別", DbType:="VarChar(10) NOT NULL", CanBeNull:=False)>
    Public Property 付款幣別() As String
        Get
            Return Me._付款幣別
        End Get
        Set(ByVal value As String)
            If (Equals(Me._付款幣別, value) = False) Then
                Me.SendPropertyChanging
                Me._付款幣別 = value
                Me.SendPropertyChanged("付款幣別")
            End If
        End Set
    End Property

    <Column(Storage:="_收款名稱", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)>
    Public Property 收款名稱() As String
        Get
            Return Me._收款名稱
        End Get
        Set(ByVal value As String)
            If (Equals(Me._收款名稱, value) = False) Then
                Me.SendPropertyChanging
                Me._收款名稱 = value
                Me.SendPropertyChanged("收款名稱")
            End If
        End Set
    End Property

    <Column(Storage:="_收款分行", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)>
    Public Property 收款分行() As String
        Get
            Return Me._收款分行
        End Get
        Set(ByVal value As String)
            If (Equals(Me._收款分行, value) = False) Then
                Me.SendPropertyChanging
                Me._收款分行 = value
                Me.SendPropertyChanged("收款分行")
            End If
        End Set
    End Property

    <Column(Storage:="_收款戶名", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)>
    Public Property 收款戶名() As String
        Get
            Return Me._收款戶名
        End Get
        Set(ByVal value As String)
            If (Equals(Me._收款戶名, value) = False) Then
                Me.SendPropertyChanging
                Me._收款戶名 = value
                Me.SendPropertyChanged("收款戶名")
            End If
        End Set
    End Property

    <Column(Storage:="_收款帳號", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)>
    Public Property 收款帳號() As String
        Get
            Return Me._收款帳號
        End Get
        Set(ByVal value As String)
            If (Equals(Me._收款帳號, value) = False) Then
                Me.SendPropertyChanging
                Me._收款帳號 = value
                Me.SendPropertyChanged("收款帳號")
            End If
        End Set
    End Property

    <Column(Storage:="_收款幣別", DbType:="VarChar(10) NOT NULL", CanBeNull:=False)>
    Public Property 收款幣別() As String
        Get
            Return Me._收款幣別
        End Get
        Set(ByVal value As String)
            If (Equals(Me._收款幣別, value) = False) Then
                Me.SendPropertyChanging
                Me._收款幣別 = value
                Me.SendPropertyChanged("收款幣別")
            End If
        End Set
    End Property

    <Column(Storage:="_匯率", DbType:="Real NOT NULL")>
    Public Property 匯率() As Single
        Get
            Return Me._匯率
        End Get
        Set(ByVal value As Single)
            If ((Me._匯率 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._匯率 = value
                Me.SendPropertyChanged("匯率")
            End If
        End Set
    End Property

    <Column(Storage:="_付款金額", DbType:="Money NOT NULL")>
    Public Property 付款金額() As Decimal
        Get
            Return Me._付款金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._付款金額 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._付款金額 = value
                Me.SendPropertyChanged("付款金額")
            End If
        End Set
    End Property

    <Column(Storage:="_手續費", DbType:="Money NOT NULL")>
    Public Property 手續費() As Decimal
        Get
            Return Me._手續費
        End Get
        Set(ByVal value As Decimal)
            If ((Me._手續費 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._手續費 = value
                Me.SendPropertyChanged("手續費")
            End If
        End Set
    End Property

    <Column(Storage:="_收款金額", DbType:="Money NOT NULL")>
    Public Property 收款金額() As Decimal
        Get
            Return Me._收款金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._收款金額 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._收款金額 = value
                Me.SendPropertyChanged("收款金額")
            End If
        End Set
    End Property

    <Column(Storage:="_摘要", DbType:="NVarChar(50)")>
    Public Property 摘要() As String
        Get
            Return Me._摘要
        End Get
        Set(ByVal value As String)
            If (Equals(Me._摘要, value) = False) Then
                Me.SendPropertyChanging
                Me._摘要 = value
                Me.SendPropertyChanged("摘要")
            End If
        End Set
    End Property

#End Region

#Region "INotifyPropertyChanging、INotifyPropertyChanged 設定"

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

#End Region

#Region "複合欄位"

    ''' <summary>
    ''' Bindable exposes this computed property to data binding. RefreshProperties.Repaint tells a
    ''' property grid to repaint after the value changes.
    ''' </summary>
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)>
    Public ReadOnly Property 付款行S As String
        Get
            ' The value is rebuilt on every read from the raw fields, with IsNull given an empty
            ' fallback and one space between the parts. Given 付款名稱 "甲銀行" and 付款分行 "乙分行", and if
            ' IsNull passes set text through, it reads "甲銀行 乙分行". It has no Column attribute, so
            ' it is never stored. No setter raises a notification under this name, so bound
            ' controls show a new value only when they read again.
            Return IsNull(_付款名稱, "") & " " & IsNull(_付款分行, "")
        End Get
    End Property
    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)>
    Public ReadOnly Property 收款行S As String
        Get
            ' Built the same way as 付款行S, but from 收款名稱 and 收款分行.
            Return IsNull(_收款名稱, "") & " " & IsNull(_收款分行, "")
        End Get
    End Property
#End Region

End Class

''' <summary>
''' Maps the bank account master: an identity key, text details of the account, and four Bit flags.
''' </summary>
<Table(Name:="Acc32.H01銀行資料")>
Public Class H01銀行資料
    Implements INotifyPropertyChanging, INotifyPropertyChanged

#Region "資料庫欄位對應"

    Private _序 As Integer
    Private _名稱 As String
    Private _分行 As String
    Private _戶名 As String
    Private _帳號 As String
    Private _幣別 As String
    Private _停用 As Boolean
    Private _我司 As Boolean
    Private _客戶 As Boolean
    Private _廠商 As Boolean
    ''' <summary>
    ''' This identity key behaves like 序 in H02交易明細: the database assigns it and it is copied back
    ''' on insert.
    ''' </summary>
    <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            If ((Me._序 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property

    <Column(Storage:="_名稱", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)>
    Public Property 名稱() As String
        Get
            Return Me._名稱
        End Get
        Set(ByVal value As String)
            If (Equals(Me._名稱, value) = False) Then
                Me.SendPropertyChanging
                Me._名稱 = value
                Me.SendPropertyChanged("名稱")
            End If
        End Set
    End Property

    <Column(Storage:="_分行", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)>
    Public Property 分行() As String
        Get
            Return Me._分行
        End Get
        Set(ByVal value As String)
            If (Equals(Me._分行, value) = False) Then
                Me.SendPropertyChanging
                Me._分行 = value
                Me.SendPropertyChanged("分行")
            End If
        End Set
    End Property

    <Column(Storage:="_戶名", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)>
    Public Property 戶名() As String
        Get
            Return Me._戶名
        End Get
        Set(ByVal value As String)
            If (Equals(Me._戶名, value) = False) Then
                Me.SendPropertyChanging
                Me._戶名 = value
                Me.SendPropertyChanged("戶名")
            End If
        End Set
    End Property

    <Column(Storage:="_帳號", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)>
    Public Property 帳號() As String
        Get
            Return Me._帳號
        End Get
        Set(ByVal value As String)
            If (Equals(Me._帳號, value) = False) Then
                Me.SendPropertyChanging
                Me._帳號 = value
                Me.SendPropertyChanged("帳號")
            End If
        End Set
    End Property

    <Column(Storage:="_幣別", DbType:="VarChar(10) NOT NULL", CanBeNull:=False)>
    Public Property 幣別() As String
        Get
            Return Me._幣別
        End Get
        Set(ByVal value As String)
            If (Equals(Me._幣別, value) = False) Then
                Me.SendPropertyChanging
                Me._幣別 = value
                Me.SendPropertyChanged("幣別")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 停用, 我司, 客戶 and 廠商 are independent Bit columns. Nothing in this class makes them exclusive,
    ''' so one account may carry several flags at once.
    ''' </summary>
    <Column(Storage:="_停用", DbType:="Bit NOT NULL")>
    Public Property 停用() As Boolean
        Get
            Return Me._停用
        End Get
        Set(ByVal value As Boolean)
            If ((Me._停用 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._停用 = value
                Me.SendPropertyChanged("停用")
            End If
        End Set
    End Property

    <Column(Storage:="_我司", DbType:="Bit NOT NULL")>
    Public Property 我司() As Boolean
        Get
            Return Me._我司
        End Get
        Set(ByVal value As Boolean)
            If ((Me._我司 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._我司 = value
                Me.SendPropertyChanged("我司")
            End If
        End Set
    End Property

    <Column(Storage:="_客戶", DbType:="Bit NOT NULL")>
    Public Property 客戶() As Boolean
        Get
            Return Me._客戶
        End Get
        Set(ByVal value As Boolean)
            If ((Me._客戶 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._客戶 = value
                Me.SendPropertyChanged("客戶")
            End If
        End Set
    End Property

    <Column(Storage:="_廠商", DbType:="Bit NOT NULL")>
    Public Property 廠商() As Boolean
        Get
            Return Me._廠商
        End Get
        Set(ByVal value As Boolean)
            If ((Me._廠商 = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._廠商 = value
                Me.SendPropertyChanged("廠商")
            End If
        End Set
    End Property

#End Region

#Region "INotifyPropertyChanging、INotifyPropertyChanged 設定"

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

#End Region

#Region "複合欄位"

    <Bindable(True), RefreshProperties(RefreshProperties.Repaint)>
    Public ReadOnly Property 幣別戶名S As String
        Get
            ' The currency comes first, then the account holder, joined by a comma with no space.
            ' Given 幣別 "TWD" and 戶名 "甲", and if IsNull passes set text through, the result is
            ' "TWD,甲".
            Return IsNull(_幣別, "") & "," & IsNull(_戶名, "")
        End Get
    End Property
#End Region
End Class

End Namespace
