' Maps three database tables to LINQ to SQL entity classes: cash write-off detail rows and monthly
' write-off rows, both tied to a 收款明細 parent, and customer account-month rows tied to an X11客戶資料
' parent. Every column setter ignores unchanged values, raises PropertyChanging before writing its
' backing field and PropertyChanged after, so a tracking DataContext can snapshot the original and
' mark the entity dirty. Each association setter keeps both sides in step: it detaches the row
' from the old parent's child collection, attaches it to the new one, and copies the parent's key
' into the local foreign-key field. Once a parent reference has been loaded or assigned, the
' matching foreign-key property refuses direct edits, so keys must be changed through the
' reference. The read-only 合計 properties derive totals from the stored amounts.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace A3訂單
    ''' <summary>
    ''' One write-off row per receipt and shipment, since the composite primary key is 收款序號 plus
    ''' 出貨單號.
    ''' </summary>
    <Table(Name:="Account.VA現金沖帳明細")> _
    Public Class VA現金沖帳
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' A single shared args instance with an empty property name is reused for every
        ''' PropertyChanging raise, so no per-set allocation happens and listeners are not told
        ''' which property is about to change.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Private _收款序號 As Integer
        Private _客戶代號 As String
        Private _出貨單號 As Integer
        Private _出貨日期 As Date
        ''' <summary>
        ''' 未稅金額 and 稅額 may be Nothing while 出貨折讓 below is a plain Decimal; this difference matters
        ''' when 合計 combines them.
        ''' </summary>
        Private _未稅金額 As Nullable(Of Decimal)
        Private _稅額 As Nullable(Of Decimal)
        Private _出貨折讓 As Decimal
        Private _沖銷金額 As Decimal
        Private _沖銷折讓 As Decimal
        Private _折讓原因 As String
        Private _備註 As String
        Private _出貨年月 As String
        ''' <summary>
        ''' Holds the parent 收款明細 row, either lazily loaded or assigned; its 序號 is mirrored in
        ''' _收款序號.
        ''' </summary>
        Private _v收款明細 As EntityRef(Of 收款明細)

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Public Sub New()
            MyBase.New()
            ' Resets the EntityRef to its default empty state, so HasLoadedOrAssignedValue stays
            ' False until a parent is loaded or assigned.
            Me._v收款明細 = CType(Nothing, EntityRef(Of 收款明細))
        End Sub

        ''' <summary>
        ''' 收款序號 is both part of the primary key and the foreign key to 收款明細.序號.
        ''' </summary>
        <Column(Storage:="_收款序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
        Public Property 收款序號() As Integer
            Get
                Return Me._收款序號
            End Get
            Set(ByVal value As Integer)
                ' Equal values return early, so re-assigning the same number raises no events and
                ' does not mark the entity changed.
                If ((Me._收款序號 = value) = False) Then
                    ' After the parent reference is loaded or assigned, changing the raw key would
                    ' leave it pointing at a different row than v收款明細, so the edit is refused with
                    ' an exception; change the parent instead.
                    If Me._v收款明細.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    ' PropertyChanging must fire before the field is written so the change tracker
                    ' can record the old value.
                    Me.SendPropertyChanging()
                    Me._收款序號 = value
                    Me.SendPropertyChanged("收款序號")
                End If
            End Set
        End Property

        <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                ' The shared String.Equals form compares safely when either side is Nothing, and
                ' treats Nothing and an empty string as different.
                If (String.Equals(Me._客戶代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Second half of the composite key; unlike 收款序號 it has no association guard and can be
        ''' changed freely.
        ''' </summary>
        <Column(Storage:="_出貨單號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
        Public Property 出貨單號() As Integer
            Get
                Return Me._出貨單號
            End Get
            Set(ByVal value As Integer)
                If ((Me._出貨單號 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._出貨單號 = value
                    Me.SendPropertyChanged("出貨單號")
                End If
            End Set
        End Property

        <Column(Storage:="_出貨日期", DbType:="Date NOT NULL")> _
        Public Property 出貨日期() As Date
            Get
                Return Me._出貨日期
            End Get
            Set(ByVal value As Date)
                If ((Me._出貨日期 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._出貨日期 = value
                    Me.SendPropertyChanged("出貨日期")
                End If
            End Set
        End Property

        <Column(Storage:="_未稅金額", DbType:="Money")> _
        Public Property 未稅金額() As Nullable(Of Decimal)
            Get
                Return Me._未稅金額
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                ' Nullable Equals treats two Nothing values as equal and a value versus Nothing as
                ' unequal, so clearing an amount still raises notifications.
                If (Me._未稅金額.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._未稅金額 = value
                    Me.SendPropertyChanged("未稅金額")
                End If
            End Set
        End Property

        <Column(Storage:="_稅額", DbType:="Money")> _
        Public Property 稅額() As Nullable(Of Decimal)
            Get
                Return Me._稅額
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                If (Me._稅額.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._稅額 = value
                    Me.SendPropertyChanged("稅額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney NOT NULL maps to a non-nullable Decimal, so an unset value is stored as 0.
        ''' </summary>
        <Column(Storage:="_出貨折讓", DbType:="SmallMoney NOT NULL")> _
        Public Property 出貨折讓() As Decimal
            Get
                Return Me._出貨折讓
            End Get
            Set(ByVal value As Decimal)
                If ((Me._出貨折讓 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._出貨折讓 = value
                    Me.SendPropertyChanged("出貨折讓")
                End If
            End Set
        End Property

        <Column(Storage:="_沖銷金額", DbType:="Money NOT NULL")> _
        Public Property 沖銷金額() As Decimal
            Get
                Return Me._沖銷金額
            End Get
            Set(ByVal value As Decimal)
                If ((Me._沖銷金額 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._沖銷金額 = value
                    Me.SendPropertyChanged("沖銷金額")
                End If
            End Set
        End Property

        <Column(Storage:="_沖銷折讓", DbType:="Money NOT NULL")> _
        Public Property 沖銷折讓() As Decimal
            Get
                Return Me._沖銷折讓
            End Get
            Set(ByVal value As Decimal)
                If ((Me._沖銷折讓 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._沖銷折讓 = value
                    Me.SendPropertyChanged("沖銷折讓")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The NVarChar(12) limit is declared only in the mapping; the setter accepts any length.
        ''' </summary>
        <Column(Storage:="_折讓原因", DbType:="NVarChar(12)")> _
        Public Property 折讓原因() As String
            Get
                Return Me._折讓原因
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._折讓原因, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._折讓原因 = value
                    Me.SendPropertyChanged("折讓原因")
                End If
            End Set
        End Property

        <Column(Storage:="_備註", DbType:="NVarChar(60)")> _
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
        ''' Char(4) nullable column; the setter does not check the format or length of the string.
        ''' </summary>
        <Column(Storage:="_出貨年月", DbType:="Char(4)")> _
        Public Property 出貨年月() As String
            Get
                Return Me._出貨年月
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._出貨年月, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._出貨年月 = value
                    Me.SendPropertyChanged("出貨年月")
                End If
            End Set
        End Property

        ''' <summary>
        ''' IsForeignKey marks this side as holding the key: assigning a parent here updates 收款序號
        ''' and the parent's dbVA現金沖帳 collection.
        ''' </summary>
        <Association(Name:="收款明細_VA現金沖帳", Storage:="_v收款明細", ThisKey:="收款序號", OtherKey:="序號", IsForeignKey:=True)> _
        Public Property v收款明細() As 收款明細
            Get
                Return Me._v收款明細.Entity
            End Get
            Set(ByVal value As 收款明細)
                Dim previousValue As 收款明細 = Me._v收款明細.Entity
                ' Work proceeds when the parent differs or when the reference was never loaded or
                ' assigned, so even assigning Nothing to a fresh entity marks the reference as
                ' assigned and locks 收款序號 afterwards.
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._v收款明細.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    ' The reference is cleared before the row is removed from the old parent's
                    ' dbVA現金沖帳 collection, so that collection sees this row already detached.
                    If ((previousValue Is Nothing) = False) Then
                        Me._v收款明細.Entity = Nothing
                        previousValue.dbVA現金沖帳.Remove(Me)
                    End If
                    Me._v收款明細.Entity = value
                    If ((value Is Nothing) = False) Then
                        ' Adding to the new parent's collection keeps the parent side of the
                        ' association consistent with this reference.
                        value.dbVA現金沖帳.Add(Me)
                        ' The key field is written directly rather than through the 收款序號 setter,
                        ' which would throw now that the reference holds a value.
                        Me._收款序號 = value.序號
                    Else
                        ' Detaching from a parent resets the key to 0, the Integer default.
                        Me._收款序號 = CType(Nothing, Integer)
                    End If
                    ' Only v收款明細 is announced; no separate PropertyChanged is raised for 收款序號 even
                    ' though its field changed.
                    Me.SendPropertyChanged("v收款明細")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Every setter funnels through these two overridable methods, so a derived class can
        ''' intercept all change notifications in one place.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

        ''' <summary>
        ''' Bindable with RefreshProperties.All asks bound designers and grids to re-read all
        ''' properties when this one changes; the input setters notify only their own names, not 合計.
        ''' </summary>
        <Bindable(True), _
         RefreshProperties(RefreshProperties.All)> _
        Public ReadOnly Property 合計() As Decimal
            Get
                ' Nullable arithmetic: amounts of 1000 and 50 with a 20 allowance give 1000 + 50 -
                ' 20 = 1030; both nullable amounts must hold values for a numeric result.
                Return (_未稅金額 + _稅額) - _出貨折讓
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Monthly write-off rows keyed by 收款序號 plus 應收月份; unlike VA現金沖帳 there is no shipment number or
    ''' date, and 出貨折讓 is nullable.
    ''' </summary>
    <Table(Name:="Account.VAS月結沖帳出貨")> _
    Public Class VAS月結沖帳
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        ''' <summary>
        ''' Same shared empty-name PropertyChanging args pattern as the cash class, one instance per
        ''' class.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Private _收款序號 As Integer
        Private _客戶代號 As String
        Private _應收月份 As String
        Private _未稅金額 As Nullable(Of Decimal)
        Private _稅額 As Nullable(Of Decimal)
        Private _出貨折讓 As Nullable(Of Decimal)
        Private _沖銷金額 As Decimal
        Private _沖銷折讓 As Decimal
        Private _折讓原因 As String
        Private _備註 As String
        ''' <summary>
        ''' Parent 收款明細 reference; its key is mirrored in _收款序號 exactly as in VA現金沖帳.
        ''' </summary>
        Private _v收款明細 As EntityRef(Of 收款明細)

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Public Sub New()
            MyBase.New()
            Me._v收款明細 = CType(Nothing, EntityRef(Of 收款明細))
        End Sub

        ''' <summary>
        ''' Foreign-key half of the composite key; same lock rule as the cash class once v收款明細 holds
        ''' a value.
        ''' </summary>
        <Column(Storage:="_收款序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
        Public Property 收款序號() As Integer
            Get
                Return Me._收款序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._收款序號 = value) = False) Then
                    ' Refuses a direct key change after the parent is loaded or assigned, keeping
                    ' key and reference from disagreeing.
                    If Me._v收款明細.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._收款序號 = value
                    Me.SendPropertyChanged("收款序號")
                End If
            End Set
        End Property

        <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 應收月份 is part of the primary key, yet its Char(4) column is not declared NOT NULL in the
        ''' mapping.
        ''' </summary>
        <Column(Storage:="_應收月份", DbType:="Char(4)", IsPrimaryKey:=True)> _
        Public Property 應收月份() As String
            Get
                Return Me._應收月份
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._應收月份, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._應收月份 = value
                    Me.SendPropertyChanged("應收月份")
                End If
            End Set
        End Property

        <Column(Storage:="_未稅金額", DbType:="Money")> _
        Public Property 未稅金額() As Nullable(Of Decimal)
            Get
                Return Me._未稅金額
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                If (Me._未稅金額.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._未稅金額 = value
                    Me.SendPropertyChanged("未稅金額")
                End If
            End Set
        End Property

        <Column(Storage:="_稅額", DbType:="Money")> _
        Public Property 稅額() As Nullable(Of Decimal)
            Get
                Return Me._稅額
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                If (Me._稅額.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._稅額 = value
                    Me.SendPropertyChanged("稅額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money column without NOT NULL, so a missing allowance stays Nothing rather than 0.
        ''' </summary>
        <Column(Storage:="_出貨折讓", DbType:="Money")> _
        Public Property 出貨折讓() As Nullable(Of Decimal)
            Get
                Return Me._出貨折讓
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                If (Me._出貨折讓.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._出貨折讓 = value
                    Me.SendPropertyChanged("出貨折讓")
                End If
            End Set
        End Property

        <Column(Storage:="_沖銷金額", DbType:="Money NOT NULL")> _
        Public Property 沖銷金額() As Decimal
            Get
                Return Me._沖銷金額
            End Get
            Set(ByVal value As Decimal)
                If ((Me._沖銷金額 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._沖銷金額 = value
                    Me.SendPropertyChanged("沖銷金額")
                End If
            End Set
        End Property

        <Column(Storage:="_沖銷折讓", DbType:="Money NOT NULL")> _
        Public Property 沖銷折讓() As Decimal
            Get
                Return Me._沖銷折讓
            End Get
            Set(ByVal value As Decimal)
                If ((Me._沖銷折讓 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._沖銷折讓 = value
                    Me.SendPropertyChanged("沖銷折讓")
                End If
            End Set
        End Property

        <Column(Storage:="_折讓原因", DbType:="NVarChar(12)")> _
        Public Property 折讓原因() As String
            Get
                Return Me._折讓原因
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._折讓原因, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._折讓原因 = value
                    Me.SendPropertyChanged("折讓原因")
                End If
            End Set
        End Property

        <Column(Storage:="_備註", DbType:="NVarChar(60)")> _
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
        ''' Same two-sided synchronisation as the cash class, but against the parent's dbVAS月結沖帳
        ''' collection.
        ''' </summary>
        <Association(Name:="收款明細_VAS月結沖帳", Storage:="_v收款明細", ThisKey:="收款序號", OtherKey:="序號", IsForeignKey:=True)> _
        Public Property v收款明細() As 收款明細
            Get
                Return Me._v收款明細.Entity
            End Get
            Set(ByVal value As 收款明細)
                Dim previousValue As 收款明細 = Me._v收款明細.Entity
                ' Also runs on a never-assigned reference, so the first assignment, even of
                ' Nothing, locks 收款序號.
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._v收款明細.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If ((previousValue Is Nothing) = False) Then
                        Me._v收款明細.Entity = Nothing
                        ' Clears the reference first, then removes the row from the old parent's
                        ' monthly collection.
                        previousValue.dbVAS月結沖帳.Remove(Me)
                    End If
                    Me._v收款明細.Entity = value
                    If ((value Is Nothing) = False) Then
                        value.dbVAS月結沖帳.Add(Me)
                        ' Copies the parent's 序號 straight into the field, bypassing the guarded
                        ' 收款序號 setter.
                        Me._收款序號 = value.序號
                    Else
                        ' Without a parent the key falls back to 0.
                        Me._收款序號 = CType(Nothing, Integer)
                    End If
                    Me.SendPropertyChanged("v收款明細")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Central hook for PropertyChanging; overridable so subclasses can observe every edit.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

        ''' <summary>
        ''' Bound UI is told to refresh all properties when 合計 changes, though no setter raises a
        ''' change for 合計 itself.
        ''' </summary>
        <Bindable(True), _
         RefreshProperties(RefreshProperties.All)> _
        Public ReadOnly Property 合計() As Decimal
            Get
                ' Unlike VA現金沖帳, the allowance is not subtracted: 1000 + 50 gives 1050; both
                ' amounts must hold values for a numeric result.
                Return (_未稅金額 + _稅額)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Customer account-month rows keyed by 客戶代號, 月份 and 結帳方式, linked to the customer master
    ''' X11客戶資料.
    ''' </summary>
    <Table(Name:="dbo.X13客戶帳務")> _
    Public Class X13客戶帳務
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        Private _客戶代號 As String
        Private _月份 As String
        Private _備註 As String
        Private _關帳 As Boolean
        Private _沖銷 As Boolean
        Private _結帳方式 As Byte
        ''' <summary>
        ''' Parent customer reference; its 客戶代號 is mirrored in _客戶代號.
        ''' </summary>
        Private _X11客戶資料 As EntityRef(Of X11客戶資料)

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Public Sub New()
            MyBase.New()
            ' Starts with an empty EntityRef so the 客戶代號 guard stays open until a customer is
            ' loaded or assigned.
            Me._X11客戶資料 = CType(Nothing, EntityRef(Of X11客戶資料))
        End Sub

        ''' <summary>
        ''' Key column that doubles as the foreign key to X11客戶資料.客戶代號.
        ''' </summary>
        <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶代號, value) = False) Then
                    ' Once the customer reference is loaded or assigned, the key can only change
                    ' by assigning a different X11客戶資料.
                    If Me._X11客戶資料.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Char(4) key column, required non-null by the mapping; the setter itself does not
        ''' validate the value.
        ''' </summary>
        <Column(Storage:="_月份", DbType:="Char(4) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
        Public Property 月份() As String
            Get
                Return Me._月份
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._月份, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._月份 = value
                    Me.SendPropertyChanged("月份")
                End If
            End Set
        End Property

        <Column(Storage:="_備註", DbType:="NVarChar(200)")> _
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
        ''' 關帳 and 沖銷 are independent NOT NULL bit flags that default to False on a new instance.
        ''' </summary>
        <Column(Storage:="_關帳", DbType:="Bit NOT NULL")> _
        Public Property 關帳() As Boolean
            Get
                Return Me._關帳
            End Get
            Set(ByVal value As Boolean)
                If ((Me._關帳 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._關帳 = value
                    Me.SendPropertyChanged("關帳")
                End If
            End Set
        End Property

        <Column(Storage:="_沖銷", DbType:="Bit NOT NULL")> _
        Public Property 沖銷() As Boolean
            Get
                Return Me._沖銷
            End Get
            Set(ByVal value As Boolean)
                If ((Me._沖銷 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._沖銷 = value
                    Me.SendPropertyChanged("沖銷")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Being part of the key, 結帳方式 lets one customer and month hold several rows, one per
        ''' distinct byte value.
        ''' </summary>
        <Column(Storage:="_結帳方式", DbType:="TinyInt NOT NULL", IsPrimaryKey:=True)> _
        Public Property 結帳方式() As Byte
            Get
                Return Me._結帳方式
            End Get
            Set(ByVal value As Byte)
                If ((Me._結帳方式 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._結帳方式 = value
                    Me.SendPropertyChanged("結帳方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' DeleteOnNull means setting this reference to Nothing on a tracked row deletes the row at
        ''' submit instead of updating it; the CASCADE rule describes the database relationship.
        ''' </summary>
        <Association(Name:="X11客戶資料_X13客戶帳務", Storage:="_X11客戶資料", ThisKey:="客戶代號", OtherKey:="客戶代號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")> _
        Public Property X11客戶資料() As X11客戶資料
            Get
                Return Me._X11客戶資料.Entity
            End Get
            Set(ByVal value As X11客戶資料)
                Dim previousValue As X11客戶資料 = Me._X11客戶資料.Entity
                ' Proceeds on a different parent or on a never-assigned reference, so the first
                ' assignment always registers.
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._X11客戶資料.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If ((previousValue Is Nothing) = False) Then
                        Me._X11客戶資料.Entity = Nothing
                        ' Removes this row from the old customer's X13客戶帳務 collection after
                        ' clearing the reference.
                        previousValue.X13客戶帳務.Remove(Me)
                    End If
                    Me._X11客戶資料.Entity = value
                    If ((value Is Nothing) = False) Then
                        ' Adds the row to the new customer's collection so both sides agree before
                        ' the key is copied.
                        value.X13客戶帳務.Add(Me)
                        ' Copies the customer code directly into the field, bypassing the guarded
                        ' 客戶代號 setter.
                        Me._客戶代號 = value.客戶代號
                    Else
                        ' With no customer the key becomes Nothing; combined with DeleteOnNull,
                        ' such a tracked row is removed at submit rather than saved with an empty
                        ' key.
                        Me._客戶代號 = CType(Nothing, String)
                    End If
                    Me.SendPropertyChanged("X11客戶資料")
                End If
            End Set
        End Property

        ''' <summary>
        ''' All change notifications for this class pass through these two overridable methods.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
