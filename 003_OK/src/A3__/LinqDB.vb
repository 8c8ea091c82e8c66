' Maps four database tables and views to LINQ to SQL entity classes, and adds a few unmapped
' properties for data binding. In three of the classes, each mapped setter does nothing when the
' value is unchanged. Otherwise it raises PropertyChanging before storing the new value and
' PropertyChanged after, which lets a DataContext track edits through these notifications. X41產品分類
' owns an EntitySet of X42產品資料 rows joined on the 產品分類 column, and its attach/detach callbacks
' keep each child's back reference in step with the set. VS1月結統計 implements neither notification
' interface and adds write-off figures derived from its mapped amounts, with -1 marking an amount
' not yet entered.
Imports System
Imports System.ComponentModel
Imports System.Runtime.CompilerServices
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq
Imports System.Linq.Expressions

Namespace A3訂單
    
    ''' <summary>
    ''' Row of the POrder.VS1到付未收金額 view, keyed by 出貨單號; both amount columns are nullable, so unread
    ''' database NULLs surface as Nothing rather than zero.
    ''' </summary>
    <Table(Name:="POrder.VS1到付未收金額")>  _
    Public Class VS1到付未收金額
        Implements INotifyPropertyChanging, INotifyPropertyChanged
        
        ''' <summary>
        ''' One shared, immutable argument object is reused for every PropertyChanging raise in this
        ''' class, so no allocation happens per edit; the empty name reports that the object is
        ''' changing without naming which property.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
        
        Private _出貨單號 As Integer
        
        Private _稅後金額 As System.Nullable(Of Integer)
        
        Private _訂金金額 As System.Nullable(Of Decimal)
        
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Public Sub New()
            MyBase.New
        End Sub
        
        <Column(Storage:="_出貨單號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
        Public Property 出貨單號() As Integer
            Get
                Return Me._出貨單號
            End Get
            Set
                ' Equal values are skipped so that reassigning the same number raises no events
                ' and a tracking DataContext does not mark the row as modified.
                If ((Me._出貨單號 = value)  _
                            = false) Then
                    ' PropertyChanging must fire before the field is written, because a listener
                    ' that snapshots original values needs to see the old state.
                    Me.SendPropertyChanging
                    Me._出貨單號 = value
                    Me.SendPropertyChanged("出貨單號")
                End If
            End Set
        End Property
        
        <Column(Storage:="_稅後金額", DbType:="Int")>  _
        Public Property 稅後金額() As System.Nullable(Of Integer)
            Get
                Return Me._稅後金額
            End Get
            Set
                ' Nullable Equals treats two Nothing values as equal and Nothing as different from
                ' 0, so clearing an already empty amount raises nothing, while setting 0 over
                ' Nothing does.
                If (Me._稅後金額.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._稅後金額 = value
                    Me.SendPropertyChanged("稅後金額")
                End If
            End Set
        End Property
        
        <Column(Storage:="_訂金金額", DbType:="Money")>  _
        Public Property 訂金金額() As System.Nullable(Of Decimal)
            Get
                Return Me._訂金金額
            End Get
            Set
                If (Me._訂金金額.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._訂金金額 = value
                    Me.SendPropertyChanged("訂金金額")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Tests the hidden PropertyChangingEvent backing field that Visual Basic generates for the
        ''' event, so nothing is raised when no handler is attached; Overridable lets a subclass
        ''' intercept every notification.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If ((Me.PropertyChangingEvent Is Nothing)  _
                        = false) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub
        
        ''' <summary>
        ''' A new PropertyChangedEventArgs is built per call because, unlike the changing event, it
        ''' carries the specific property name passed by the setter.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If ((Me.PropertyChangedEvent Is Nothing)  _
                        = false) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Row of the Account.VAC收款現金餘額 view, keyed by 序號, carrying a customer's received-cash balance
    ''' plus an unmapped selection flag for grids.
    ''' </summary>
    <Table(Name:="Account.VAC收款現金餘額")>  _
    Public Class VAC收款現金餘額
        Implements INotifyPropertyChanging, INotifyPropertyChanged
        
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
        
        Private _序號 As Integer
        
        Private _收款日期 As Date
        
        Private _客戶代號 As String
        
        Private _客戶簡稱 As String
        
        Private _餘額 As Decimal
        
        Private _沖銷筆數 As Integer
        
        Private _O2序號 As Integer
        
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Public Sub New()
            MyBase.New
        End Sub
        
        <Column(Storage:="_序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
        Public Property 序號() As Integer
            Get
                Return Me._序號
            End Get
            Set
                If ((Me._序號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._序號 = value
                    Me.SendPropertyChanged("序號")
                End If
            End Set
        End Property
        
        <Column(Storage:="_收款日期", DbType:="Date NOT NULL")>  _
        Public Property 收款日期() As Date
            Get
                Return Me._收款日期
            End Get
            Set
                If (Me._收款日期 = value)=false Then
                    Me.SendPropertyChanging
                    Me._收款日期 = value
                    Me.SendPropertyChanged("收款日期")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The shared String.Equals overload compares ordinally and accepts Nothing on either side,
        ''' so Nothing to Nothing is no change, while Nothing to an empty string counts as one.
        ''' </summary>
        <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set
                If (String.Equals(Me._客戶代號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property
        
        <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
        Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set
                If (String.Equals(Me._客戶簡稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._客戶簡稱 = value
                    Me.SendPropertyChanged("客戶簡稱")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Money columns map to Decimal; because this column is NOT NULL, the field is a plain
        ''' Decimal that defaults to 0 before materialization.
        ''' </summary>
        <Column(Storage:="_餘額", DbType:="Money NOT NULL")>  _
        Public Property 餘額() As Decimal
            Get
                Return Me._餘額
            End Get
            Set
                If (Me._餘額 = value)=false Then
                    Me.SendPropertyChanging
                    Me._餘額 = value
                    Me.SendPropertyChanged("餘額")
                End If
            End Set
        End Property
        
        <Column(Storage:="_沖銷筆數", DbType:="Int NOT NULL")>  _
        Public Property 沖銷筆數() As Integer
            Get
                Return Me._沖銷筆數
            End Get
            Set
                If ((Me._沖銷筆數 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._沖銷筆數 = value
                    Me.SendPropertyChanged("沖銷筆數")
                End If
            End Set
        End Property
        
        <Column(Storage:="_O2序號", DbType:="Int NOT NULL")>  _
        Public Property O2序號() As Integer
            Get
                Return Me._O2序號
            End Get
            Set
                If ((Me._O2序號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._O2序號 = value
                    Me.SendPropertyChanged("O2序號")
                End If
            End Set
        End Property
        
        Protected Overridable Sub SendPropertyChanging()
            If ((Me.PropertyChangingEvent Is Nothing)  _
                        = false) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub
        
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If ((Me.PropertyChangedEvent Is Nothing)  _
                        = false) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
        ''' <summary>
        ''' Has no Column attribute, so LINQ to SQL never reads or writes it, and since its setter
        ''' raises no events, ticking it does not mark the row as modified. Bindable and Repaint let
        ''' a bound grid show it as an editable column and redraw after changes.
        ''' </summary>
        <RefreshProperties(RefreshProperties.Repaint)> _
        <Bindable(True)> _
        Public Property 選() As Boolean
            Get
                Return Me.m_check
            End Get
            Set(ByVal value As Boolean)
                Me.m_check = value
            End Set
        End Property
        Private m_check As Boolean
    End Class
    
    ''' <summary>
    ''' Product category table whose rows own the X42產品資料 records that share the same 產品分類 text.
    ''' </summary>
    <Table(Name:="dbo.X41產品分類")>  _
    Public Class X41產品分類
        Implements INotifyPropertyChanging, INotifyPropertyChanged
        
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
        
        Private _序 As Integer
        
        Private _產品分類 As String
        
        Private _註解 As String
        
        Private _順序 As System.Nullable(Of Integer)
        
        Private _排序參數 As String
        
        Private _客戶類別 As String
        
        Private _分類業助 As String
        
        Private _dbX42產品資料 As EntitySet(Of X42產品資料)
        
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Public Sub New()
            MyBase.New
            ' The EntitySet is created with attach/detach callbacks so that adding or removing a
            ' child through the collection also updates that child's reference to its parent.
            Me._dbX42產品資料 = New EntitySet(Of X42產品資料)(AddressOf Me.attach_dbX42產品資料, AddressOf Me.detach_dbX42產品資料)
        End Sub
        
        ''' <summary>
        ''' IDENTITY key: IsDbGenerated keeps this value out of INSERT statements, and
        ''' AutoSync.OnInsert copies the database-assigned number back into the field after
        ''' SubmitChanges inserts the row.
        ''' </summary>
        <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set
                If ((Me._序 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property
        
        <Column(Storage:="_產品分類", DbType:="NVarChar(16) NOT NULL", CanBeNull:=false)>  _
        Public Property 產品分類() As String
            Get
                Return Me._產品分類
            End Get
            Set
                If (String.Equals(Me._產品分類, value) = false) Then
                    Me.SendPropertyChanging
                    Me._產品分類 = value
                    Me.SendPropertyChanged("產品分類")
                End If
            End Set
        End Property
        
        <Column(Storage:="_註解", DbType:="NVarChar(50)")>  _
        Public Property 註解() As String
            Get
                Return Me._註解
            End Get
            Set
                If (String.Equals(Me._註解, value) = false) Then
                    Me.SendPropertyChanging
                    Me._註解 = value
                    Me.SendPropertyChanged("註解")
                End If
            End Set
        End Property
        
        <Column(Storage:="_順序", DbType:="Int")>  _
        Public Property 順序() As System.Nullable(Of Integer)
            Get
                Return Me._順序
            End Get
            Set
                If (Me._順序.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._順序 = value
                    Me.SendPropertyChanged("順序")
                End If
            End Set
        End Property
        
        <Column(Storage:="_排序參數", DbType:="NVarChar(MAX)")>  _
        Public Property 排序參數() As String
            Get
                Return Me._排序參數
            End Get
            Set
                If (String.Equals(Me._排序參數, value) = false) Then
                    Me.SendPropertyChanging
                    Me._排序參數 = value
                    Me.SendPropertyChanged("排序參數")
                End If
            End Set
        End Property
        
        <Column(Storage:="_客戶類別", DbType:="NVarChar(50)")>  _
        Public Property 客戶類別() As String
            Get
                Return Me._客戶類別
            End Get
            Set
                If (String.Equals(Me._客戶類別, value) = false) Then
                    Me.SendPropertyChanging
                    Me._客戶類別 = value
                    Me.SendPropertyChanged("客戶類別")
                End If
            End Set
        End Property
        
        <Column(Storage:="_分類業助", DbType:="NVarChar(16)")>  _
        Public Property 分類業助() As String
            Get
                Return Me._分類業助
            End Get
            Set
                If (String.Equals(Me._分類業助, value) = false) Then
                    Me.SendPropertyChanging
                    Me._分類業助 = value
                    Me.SendPropertyChanged("分類業助")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The association joins on the 產品分類 string, not on the 序 key, so children are matched by
        ''' category text.
        ''' </summary>
        <Association(Name:="X41產品分類_X42產品資料", Storage:="_dbX42產品資料", ThisKey:="產品分類", OtherKey:="產品分類")>  _
        Public Property dbX42產品資料() As EntitySet(Of X42產品資料)
            Get
                Return Me._dbX42產品資料
            End Get
            Set
                ' Assign replaces the set's contents with the given items instead of swapping the
                ' instance, so the attach/detach callbacks run for the entries involved.
                Me._dbX42產品資料.Assign(value)
            End Set
        End Property
        
        Protected Overridable Sub SendPropertyChanging()
            If ((Me.PropertyChangingEvent Is Nothing)  _
                        = false) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub
        
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If ((Me.PropertyChangedEvent Is Nothing)  _
                        = false) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
        
        ''' <summary>
        ''' Raises PropertyChanging on the parent because its collection changed, then points the
        ''' child's vX41產品分類 at this parent.
        ''' </summary>
        Private Sub attach_dbX42產品資料(ByVal entity As X42產品資料)
            Me.SendPropertyChanging
            entity.vX41產品分類 = Me
        End Sub
        
        ''' <summary>
        ''' Clears the child's parent reference after announcing the change, mirroring
        ''' attach_dbX42產品資料.
        ''' </summary>
        Private Sub detach_dbX42產品資料(ByVal entity As X42產品資料)
            Me.SendPropertyChanging
            entity.vX41產品分類 = Nothing
        End Sub
    End Class
    
    ''' <summary>
    ''' Monthly receivables summary per customer from Account.VS1月結統計. It implements neither
    ''' notification interface, so a DataContext tracking it must compare against stored copies of
    ''' the original values. The unmapped members hold grid-entered write-off data.
    ''' </summary>
    <Table(Name:="Account.VS1月結統計")>  _
    Public Class VS1月結統計
        
        Private _客戶代號 As String
        
        Private _應收月份 As String
        
        Private _金額 As System.Nullable(Of Decimal)
        
        Private _稅額 As System.Nullable(Of Decimal)
        
        Private _折讓 As System.Nullable(Of Decimal)
        
        Private _未收款 As System.Nullable(Of Decimal)
        
        <Column(Storage:="_客戶代號", DbType:="VarChar(8)")>  _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set
                ' Setters here only store the value; with no events, bound controls and the
                ' DataContext are not notified.
                If (String.Equals(Me._客戶代號, value) = false) Then
                    Me._客戶代號 = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Char(4) is fixed-width, so values read from the database are padded with spaces to four
        ''' characters.
        ''' </summary>
        <Column(Storage:="_應收月份", DbType:="Char(4)")>  _
        Public Property 應收月份() As String
            Get
                Return Me._應收月份
            End Get
            Set
                If (String.Equals(Me._應收月份, value) = false) Then
                    Me._應收月份 = value
                End If
            End Set
        End Property
        
        <Column(Storage:="_金額", DbType:="Money")>  _
        Public Property 金額() As System.Nullable(Of Decimal)
            Get
                Return Me._金額
            End Get
            Set
                If (Me._金額.Equals(value) = false) Then
                    Me._金額 = value
                End If
            End Set
        End Property
        
        <Column(Storage:="_稅額", DbType:="Money")>  _
        Public Property 稅額() As System.Nullable(Of Decimal)
            Get
                Return Me._稅額
            End Get
            Set
                If (Me._稅額.Equals(value) = false) Then
                    Me._稅額 = value
                End If
            End Set
        End Property
        
        <Column(Storage:="_折讓", DbType:="Money")>  _
        Public Property 折讓() As System.Nullable(Of Decimal)
            Get
                Return Me._折讓
            End Get
            Set
                If (Me._折讓.Equals(value) = false) Then
                    Me._折讓 = value
                End If
            End Set
        End Property
        
        <Column(Storage:="_未收款", DbType:="Money")>  _
        Public Property 未收款() As System.Nullable(Of Decimal)
            Get
                Return Me._未收款
            End Get
            Set
                If (Me._未收款.Equals(value) = false) Then
                    Me._未收款 = value
                End If
            End Set
        End Property
        
        <RefreshProperties(RefreshProperties.Repaint)> _
        <Bindable(True)> _
        Public Property 選() As Boolean
            Get
                Return Me.m_check
            End Get
            Set(ByVal value As Boolean)
                Me.m_check = value
            End Set
        End Property
        
        ''' <summary>
        ''' Computes 金額 + 稅額 - 折讓 with lifted nullable arithmetic: 1000 + 50 - 30 gives 1020. If any
        ''' of the three is Nothing, the sum is Nothing and CDec of an empty Nullable(Of Decimal)
        ''' throws InvalidOperationException.
        ''' </summary>
        <RefreshProperties(RefreshProperties.All)> _
        <Bindable(True)> _
        Public ReadOnly Property 合計() As Decimal
            Get
                Return CDec(((Me._金額 + Me._稅額) _
                                - Me._折讓))
            End Get
        End Property
        
        Private m_check As Boolean
        
        ''' <summary>
        ''' Rebate entered in the grid, default 0; RefreshProperties.All makes the grid re-read 沖銷金額
        ''' and 沖完未收, which both depend on it.
        ''' </summary>
        <Bindable(True)> _
        <RefreshProperties(RefreshProperties.All)> _
        Public Property 沖銷折讓() As Decimal
            Get
                Return Me.m_沖銷折讓
            End Get
            Set(ByVal value As Decimal)
                Me.m_沖銷折讓 = value
            End Set
        End Property
        
        ''' <summary>
        ''' While m_沖銷金額 is -1, meaning not entered, the getter derives 未收款 - 沖銷折讓. With 未收款 500 and
        ''' 沖銷折讓 20, it returns 480. Once any other value is set, that value is returned as is.
        ''' Setting -1 again restores the derived mode. CDec throws when 未收款 is Nothing.
        ''' </summary>
        <RefreshProperties(RefreshProperties.All)> _
        <Bindable(True)> _
        Public Property 沖銷金額() As Decimal
            Get
                If Me.m_沖銷金額 = -1 Then
                    Dim rebate As Decimal = Me.m_沖銷折讓
                    Return CDec((Me.未收款 - rebate))
                Else
                    Return Me.m_沖銷金額
                End If
            End Get
            Set(ByVal value As Decimal)
                Me.m_沖銷金額 = value
            End Set
        End Property
        
        <Bindable(True)> _
        <RefreshProperties(RefreshProperties.All)> _
        Public ReadOnly Property 沖完未收() As Decimal
            Get
                ' Subtracts the stored write-off only when it is positive; 0 and the -1 marker
                ' both fall through. With 未收款 500, 沖銷金額 300 and 沖銷折讓 20, the result is 180. Left
                ' unset, the same row gives 500 - 20 = 480.
                If Me.m_沖銷金額 > 0 Then
                    Return CDec(((Me.未收款 - Me.m_沖銷金額) _
                                    - Me.m_沖銷折讓))
                Else
                    Return CDec((Me.未收款 - Me.m_沖銷折讓))
                End If
            End Get
        End Property
        
        Private m_沖銷折讓 As Decimal = 0
        
        ''' <summary>
        ''' -1 is the not-entered marker tested by 沖銷金額 and 沖完未收; an unset value therefore can never
        ''' be a real entry of -1.
        ''' </summary>
        Private m_沖銷金額 As Decimal = -1
        
        ''' <summary>
        ''' Starts as an empty string rather than Nothing, so bound text cells and string operations
        ''' on the note do not meet a null.
        ''' </summary>
        Private m_沖銷備註 As String = ""
        
        <RefreshProperties(RefreshProperties.All)> _
        <Bindable(True)> _
        Public Property 沖銷備註() As String
            Get
                Return Me.m_沖銷備註
            End Get
            Set(ByVal value As String)
                Me.m_沖銷備註 = value
            End Set
        End Property
    End Class
    
End Namespace
