' Maps three database tables to LINQ to SQL entity classes, each a child of a customer row of type
' X11客戶資料 joined on 客戶代號. Every mapped setter raises PropertyChanging before it writes and
' PropertyChanged after, so a DataContext that subscribes can record the original value and mark
' the entity dirty. Each class's vX11客戶資料 setter keeps three things in step: the child's
' reference, the parent's back side, and the 客戶代號 foreign-key field. X15客戶紙箱 links to its parent
' through a single back-reference (dbX15客戶紙箱), while X12送貨地點 and X13客戶帳務 are added to or removed
' from a parent collection. Once the parent reference has been loaded or assigned, 客戶代號 can no
' longer be set directly.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel


Namespace DC12
    '客戶紙箱
    <Table(Name:="dbo.X15客戶紙箱")> _
    Public Class X15客戶紙箱
        Implements INotifyPropertyChanging, INotifyPropertyChanged


        ''' <summary>
        ''' One shared instance with an empty property name is reused for every PropertyChanging
        ''' event, so no object is allocated per change; handlers are not told which property is
        ''' about to change.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Serves as both the primary key and the foreign key to X11客戶資料; the VarChar(8) mapping
        ''' limits stored values to 8 characters.
        ''' </summary>
        Private _客戶代號 As String

        ''' <summary>
        ''' The three Byte fields map to TinyInt NOT NULL, so they hold 0 to 255 and start at 0 on a
        ''' new instance.
        ''' </summary>
        Private _尺寸單位 As Byte

        Private _單張單價小數 As Byte

        Private _單筆金額小數 As Byte

        ''' <summary>
        ''' Holds the parent row; vX11客戶資料 reads and writes it, and the 客戶代號 setter checks it.
        ''' </summary>
        Private _X11客戶資料 As EntityRef(Of X11客戶資料)

        Public Sub New()
            MyBase.New()
            ' Must exist before any property is used, because both the key setter and the
            ' association setter read HasLoadedOrAssignedValue and Entity on it.
            Me._X11客戶資料 = New EntityRef(Of X11客戶資料)
        End Sub

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                ' Assigning an equal string does nothing and raises no events; String.Equals also
                ' treats two Nothing values as equal.
                If (String.Equals(Me._客戶代號, value) = False) Then
                    ' After the parent is loaded or assigned, the key may only change through
                    ' vX11客戶資料; changing it here would leave the key and the parent reference
                    ' disagreeing, so the setter throws instead.
                    If Me._X11客戶資料.HasLoadedOrAssignedValue Then
                        Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    ' Raised before the field write so a change tracker can capture the old state
                    ' first.
                    Me.SendPropertyChanging()
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_尺寸單位", DbType:="TinyInt NOT NULL")> _
        Public Property 尺寸單位() As Byte
            Get
                Return Me._尺寸單位
            End Get
            Set(ByVal value As Byte)
                If (Me._尺寸單位 <> value) Then
                    Me.SendPropertyChanging()
                    Me._尺寸單位 = value
                    Me.SendPropertyChanged("尺寸單位")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單張單價小數", DbType:="TinyInt NOT NULL")> _
        Public Property 單張單價小數() As Byte
            Get
                Return Me._單張單價小數
            End Get
            Set(ByVal value As Byte)
                If (Me._單張單價小數 <> value) Then
                    Me.SendPropertyChanging()
                    Me._單張單價小數 = value
                    Me.SendPropertyChanged("單張單價小數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單筆金額小數", DbType:="TinyInt NOT NULL")> _
        Public Property 單筆金額小數() As Byte
            Get
                Return Me._單筆金額小數
            End Get
            Set(ByVal value As Byte)
                If (Me._單筆金額小數 <> value) Then
                    Me.SendPropertyChanging()
                    Me._單筆金額小數 = value
                    Me.SendPropertyChanged("單筆金額小數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Both sides join on 客戶代號. DeleteOnNull means that setting the parent to Nothing marks
        ''' this row for deletion when changes are submitted, rather than saving it with a null key;
        ''' DeleteRule records the cascade rule for the database relationship.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_X15客戶紙箱", Storage:="_X11客戶資料", ThisKey:="客戶代號", OtherKey:="客戶代號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")> _
        Public Property vX11客戶資料() As X11客戶資料
            Get
                Return Me._X11客戶資料.Entity
            End Get
            Set(ByVal value As X11客戶資料)
                Dim previousValue As X11客戶資料 = Me._X11客戶資料.Entity
                ' Also runs when the reference was never loaded or assigned, so a first assignment
                ' of Nothing still counts as assigned and raises events.
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._X11客戶資料.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    ' The old parent is detached before the new one is attached. The own reference
                    ' is cleared before the parent's back-reference, so any nested call back into
                    ' this setter finds nothing left to change.
                    If (previousValue IsNot Nothing) Then
                        Me._X11客戶資料.Entity = Nothing
                        previousValue.dbX15客戶紙箱 = Nothing
                    End If
                    Me._X11客戶資料.Entity = value
                    If (value IsNot Nothing) Then
                        ' Points the new parent's single back-reference at this row; this is the
                        ' one-to-one side of the pairing.
                        value.dbX15客戶紙箱 = Me
                        ' Writes the backing field directly, because the 客戶代號 setter would now
                        ' throw with the reference assigned; no separate PropertyChanged is raised
                        ' for 客戶代號. Example: assigning a parent whose key is "C001" sets this
                        ' row's key to "C001".
                        Me._客戶代號 = value.客戶代號
                    Else
                        ' A null key together with DeleteOnNull leads to deletion on submit.
                        Me._客戶代號 = Nothing
                    End If
                    Me.SendPropertyChanged("vX11客戶資料")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Checks the event's hidden backing delegate so the raise is skipped when nobody has
        ''' subscribed; it is Overridable so subclasses can intercept notifications.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Unlike the changing event, a new argument object is created per call so it can carry the
        ''' property name.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    '送貨地點
    <Table(Name:="dbo.X12送貨地點")> _
    Public Class X12送貨地點
        Implements INotifyPropertyChanging, INotifyPropertyChanged


        ''' <summary>
        ''' Same shared empty-name argument used by this class's PropertyChanging events.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' IDENTITY primary key generated by the database; AutoSync.OnInsert reads the generated
        ''' value back into this field after an insert, so a new unsaved row holds 0.
        ''' </summary>
        Private _序 As Integer

        ''' <summary>
        ''' Foreign key only, not part of the primary key here, so many rows of this table can share
        ''' one customer key.
        ''' </summary>
        Private _客戶代號 As String

        Private _稱呼 As String

        Private _簡稱 As String

        Private _電話 As String

        Private _接洽人 As String

        Private _郵遞區號 As String

        Private _縣市鄉鎮 As String

        Private _送貨地址 As String

        Private _備註 As String

        ''' <summary>
        ''' The only nullable numeric column in this class; the Int mapping has no NOT NULL.
        ''' </summary>
        Private _順序 As System.Nullable(Of Integer)

        Private _傳真 As String

        Private _Email As String

        ''' <summary>
        ''' Parent reference; created in the constructor for the same reason as in X15客戶紙箱.
        ''' </summary>
        Private _vX11客戶資料 As EntityRef(Of X11客戶資料)

        Public Sub New()
            MyBase.New()
            Me._vX11客戶資料 = New EntityRef(Of X11客戶資料)
        End Sub

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(ByVal value As Integer)
                If (Me._序 <> value) Then
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶代號, value) = False) Then
                    ' Same rule as in the other classes: once the parent reference is set, the key
                    ' only changes through vX11客戶資料.
                    If Me._vX11客戶資料.HasLoadedOrAssignedValue Then
                        Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稱呼", DbType:="NVarChar(40)")> _
        Public Property 稱呼() As String
            Get
                Return Me._稱呼
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._稱呼, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._稱呼 = value
                    Me.SendPropertyChanged("稱呼")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NOT NULL with CanBeNull False, unlike the other text columns here, so a row must have
        ''' this value before it is saved.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 簡稱() As String
            Get
                Return Me._簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._簡稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._簡稱 = value
                    Me.SendPropertyChanged("簡稱")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電話", DbType:="NVarChar(32)")> _
        Public Property 電話() As String
            Get
                Return Me._電話
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._電話, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._電話 = value
                    Me.SendPropertyChanged("電話")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_接洽人", DbType:="NVarChar(14)")> _
        Public Property 接洽人() As String
            Get
                Return Me._接洽人
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._接洽人, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._接洽人 = value
                    Me.SendPropertyChanged("接洽人")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_郵遞區號", DbType:="VarChar(6)")> _
        Public Property 郵遞區號() As String
            Get
                Return Me._郵遞區號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._郵遞區號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._郵遞區號 = value
                    Me.SendPropertyChanged("郵遞區號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_縣市鄉鎮", DbType:="NVarChar(20)")> _
        Public Property 縣市鄉鎮() As String
            Get
                Return Me._縣市鄉鎮
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._縣市鄉鎮, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._縣市鄉鎮 = value
                    Me.SendPropertyChanged("縣市鄉鎮")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨地址", DbType:="NVarChar(60)")> _
        Public Property 送貨地址() As String
            Get
                Return Me._送貨地址
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._送貨地址, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._送貨地址 = value
                    Me.SendPropertyChanged("送貨地址")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(60)")> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int")> _
        Public Property 順序() As System.Nullable(Of Integer)
            Get
                Return Me._順序
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                ' Nullable Equals compares presence as well as value: Nothing equals Nothing, but
                ' a change from Nothing to 0 counts as a change and raises both events.
                If (Me._順序.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._順序 = value
                    Me.SendPropertyChanged("順序")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳真", DbType:="NVarChar(32)")> _
        Public Property 傳真() As String
            Get
                Return Me._傳真
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._傳真, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._傳真 = value
                    Me.SendPropertyChanged("傳真")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Email", DbType:="NVarChar(200)")> _
        Public Property Email() As String
            Get
                Return Me._Email
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._Email, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._Email = value
                    Me.SendPropertyChanged("Email")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same key pairing and DeleteOnNull behaviour as the carton association, but the parent
        ''' side holds a collection.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_X12送貨地點", Storage:="_vX11客戶資料", ThisKey:="客戶代號", OtherKey:="客戶代號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")> _
        Public Property vX11客戶資料() As X11客戶資料
            Get
                Return Me._vX11客戶資料.Entity
            End Get
            Set(ByVal value As X11客戶資料)
                Dim previousValue As X11客戶資料 = Me._vX11客戶資料.Entity
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._vX11客戶資料.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (previousValue IsNot Nothing) Then
                        Me._vX11客戶資料.Entity = Nothing
                        ' Removes this row from the old parent's dbX12送貨地點 collection after its
                        ' own reference is cleared, so a nested call back into this setter sees no
                        ' change.
                        previousValue.dbX12送貨地點.Remove(Me)
                    End If
                    Me._vX11客戶資料.Entity = value
                    If (value IsNot Nothing) Then
                        ' Adding to the new parent's collection keeps both sides consistent when
                        ' the reference is set from this side.
                        value.dbX12送貨地點.Add(Me)
                        ' Direct field write for the same reason as in X15客戶紙箱; the key follows
                        ' the parent's 客戶代號.
                        Me._客戶代號 = value.客戶代號
                    Else
                        Me._客戶代號 = Nothing
                    End If
                    Me.SendPropertyChanged("vX11客戶資料")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
        ''' <summary>
        ''' Has no Column attribute, so it is never loaded or saved; every instance, including rows
        ''' read from the database, starts with False.
        ''' </summary>
        Dim m_check As Boolean = False
        ''' <summary>
        ''' The setter raises no PropertyChanged, and the value lives only in memory.
        ''' RefreshProperties.Repaint and Bindable mark it for designers and data binding.
        ''' </summary>
        <RefreshProperties(RefreshProperties.Repaint)> _
        <Bindable(True)> _
        Public Property 選() As Boolean
            Get
                Return m_check
            End Get
            Set(ByVal value As Boolean)
                m_check = value
            End Set
        End Property
        ''' <summary>
        ''' Computed and unmapped; it is rebuilt on every read and raises no change event when 縣市鄉鎮
        ''' or 送貨地址 changes.
        ''' </summary>
        <RefreshProperties(RefreshProperties.Repaint)> _
        <Bindable(True)> _
        Public ReadOnly Property 市鎮地址() As String
            Get
                ' Joins the two IsNull results with & and puts no separator between them; each
                ' call is given an empty-string fallback argument.
                Return Vic.VFunction.IsNull(縣市鄉鎮, "") & Vic.VFunction.IsNull(送貨地址, "")
            End Get
        End Property
    End Class

    '客戶帳務
    <Table(Name:="dbo.X13客戶帳務")> _
    Public Class X13客戶帳務
        Implements INotifyPropertyChanging, INotifyPropertyChanged


        ''' <summary>
        ''' Shared empty-name argument for this class's PropertyChanging events.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' First of three primary-key columns. Together with 月份 and 結帳方式, it identifies one row, so
        ''' one customer can have many rows that differ by month or by 結帳方式.
        ''' </summary>
        Private _客戶代號 As String

        ''' <summary>
        ''' Char(4) is fixed width, so the database stores exactly four characters for this key
        ''' part.
        ''' </summary>
        Private _月份 As String

        Private _備註 As String

        ''' <summary>
        ''' 關帳 and 沖銷 map to Bit NOT NULL and start as False on a new instance.
        ''' </summary>
        Private _關帳 As Boolean

        Private _沖銷 As Boolean

        ''' <summary>
        ''' A TinyInt key part; a new instance starts at 0, which is itself a valid key value.
        ''' </summary>
        Private _結帳方式 As Byte

        Private _vX11客戶資料 As EntityRef(Of X11客戶資料)

        Public Sub New()
            MyBase.New()
            Me._vX11客戶資料 = New EntityRef(Of X11客戶資料)
        End Sub

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶代號, value) = False) Then
                    ' Only 客戶代號 is guarded this way; the other two key parts are not in the
                    ' association and can be set freely.
                    If Me._vX11客戶資料.HasLoadedOrAssignedValue Then
                        Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Part of the composite key but outside the association, so its setter has no foreign-key
        ''' check.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_月份", DbType:="Char(4) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(200)")> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_關帳", DbType:="Bit NOT NULL")> _
        Public Property 關帳() As Boolean
            Get
                Return Me._關帳
            End Get
            Set(ByVal value As Boolean)
                If (Me._關帳 <> value) Then
                    Me.SendPropertyChanging()
                    Me._關帳 = value
                    Me.SendPropertyChanged("關帳")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_沖銷", DbType:="Bit NOT NULL")> _
        Public Property 沖銷() As Boolean
            Get
                Return Me._沖銷
            End Get
            Set(ByVal value As Boolean)
                If (Me._沖銷 <> value) Then
                    Me.SendPropertyChanging()
                    Me._沖銷 = value
                    Me.SendPropertyChanged("沖銷")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Because this Byte is part of the key, two rows for the same customer and month are
        ''' distinct when their 結帳方式 values differ, for example 0 and 1.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結帳方式", DbType:="TinyInt NOT NULL", IsPrimaryKey:=True)> _
        Public Property 結帳方式() As Byte
            Get
                Return Me._結帳方式
            End Get
            Set(ByVal value As Byte)
                If (Me._結帳方式 <> value) Then
                    Me.SendPropertyChanging()
                    Me._結帳方式 = value
                    Me.SendPropertyChanged("結帳方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Parent association, with the same DeleteOnNull semantics as the other two classes.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X11客戶資料_X13客戶帳務", Storage:="_vX11客戶資料", ThisKey:="客戶代號", OtherKey:="客戶代號", IsForeignKey:=True, DeleteOnNull:=True, DeleteRule:="CASCADE")> _
        Public Property vX11客戶資料() As X11客戶資料
            Get
                Return Me._vX11客戶資料.Entity
            End Get
            Set(ByVal value As X11客戶資料)
                Dim previousValue As X11客戶資料 = Me._vX11客戶資料.Entity
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._vX11客戶資料.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (previousValue IsNot Nothing) Then
                        Me._vX11客戶資料.Entity = Nothing
                        ' Detaches this row from the old parent's dbX13客戶帳務 collection before
                        ' attaching it to the new parent.
                        previousValue.dbX13客戶帳務.Remove(Me)
                    End If
                    Me._vX11客戶資料.Entity = value
                    If (value IsNot Nothing) Then
                        ' Joins the new parent's collection, then takes that parent's key so the
                        ' first part of the composite key matches the relationship.
                        value.dbX13客戶帳務.Add(Me)
                        Me._客戶代號 = value.客戶代號
                    Else
                        ' Clears only the customer part of the key; 月份 and 結帳方式 keep their values.
                        Me._客戶代號 = Nothing
                    End If
                    Me.SendPropertyChanged("vX11客戶資料")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raises the shared empty-name argument only when a handler is attached.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Carries the changed property's name, which binding code and trackers use to tell which
        ''' column changed.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

End Namespace
