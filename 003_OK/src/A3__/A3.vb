' LINQ to SQL entity classes for three tables in the POrder schema. O3C備註說明 is a row keyed by an
' O2訂單明細 key, OT傳檔 records a transfer file whose XML content can be turned into a PP合版, and SS送貨方式
' is a standalone row with no associations. Every mapped setter follows the same pattern: it
' compares the old and new values, calls SendPropertyChanging, writes the field, then calls
' SendPropertyChanged. The change tracker relies on that order. Association setters keep both ends
' of a relationship and the foreign-key field in step, so key fields must not be edited directly
' once a parent is attached.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.Xml.Linq
Namespace A3訂單
    ''' <summary>
    ''' Row whose primary key is also the foreign key to O2訂單明細.序號, so each detail row has at most
    ''' one such row. The parent holds a single back-reference (v備註說明) rather than a collection.
    ''' </summary>
    <Table(name:="POrder.O3C備註說明")> Public Class O3C備註說明
        Implements System.ComponentModel.INotifyPropertyChanged, System.ComponentModel.INotifyPropertyChanging

        ''' <summary>
        ''' Written in two ways: by the O2序號 setter, and silently by the v訂單明細 setter, which copies
        ''' the parent's 序號 without raising a change for O2序號.
        ''' </summary>
        Private _O2序號 As Integer
        Private _說明 As String
        Private _備註 As String

        ''' <summary>
        ''' Holds the parent entity, whether loaded from the database or assigned in code.
        ''' HasLoadedOrAssignedValue tells "never touched" apart from "explicitly Nothing".
        ''' </summary>
        Private _v訂單明細 As EntityRef(Of O2訂單明細) = New EntityRef(Of O2訂單明細)()

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
        ''' <summary>
        ''' A single shared instance with an empty property name is reused for every
        ''' PropertyChanging. Listeners therefore learn only that something is about to change, not
        ''' which property.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Public Sub New()
        End Sub

        <Column(Storage:="_O2序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> Public Property O2序號 As Integer
            Get
                Return Me._O2序號
            End Get
            Set(value As Integer)
                If (Me._O2序號 <> value) Then
                    ' Once the parent reference is loaded or assigned, changing the raw key would
                    ' make it disagree with the parent's 序號, so the setter throws. Reassign v訂單明細
                    ' instead.
                    If Me._v訂單明細.HasLoadedOrAssignedValue Then
                        Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    ' Changing must be raised before the field is written so that the change
                    ' tracker can capture the original values.
                    Me.SendPropertyChanging()
                    Me._O2序號 = value
                    Me.SendPropertyChanged("O2序號")
                End If
            End Set
        End Property
        <Column(Storage:="_說明", DbType:="NVarChar(MAX)")> Public Property 說明 As String
            Get
                Return Me._說明
            End Get
            Set(value As String)
                ' The shared String.Equals treats Nothing and "" as different, so replacing
                ' Nothing with "" still raises both events.
                If (String.Equals(Me._說明, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._說明 = value
                    Me.SendPropertyChanged("說明")
                End If
            End Set
        End Property
        <Column(Storage:="_備註", DbType:="NVarChar(MAX)")> Public Property 備註 As String
            Get
                Return Me._備註
            End Get
            Set(value As String)
                If (String.Equals(Me._備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property
        ''' <summary>
        ''' DeleteOnNull together with the CASCADE rule means that setting v訂單明細 to Nothing marks
        ''' this row for deletion on submit, instead of leaving an orphan with key 0.
        ''' </summary>
        <Association(Name:="O2訂單明細_O3C備註說明", Storage:="_v訂單明細", ThisKey:="O2序號", OtherKey:="序號", IsForeignKey:=True, DeleteRule:="CASCADE", DeleteOnNull:=True)>
        Public Property v訂單明細 As O2訂單明細
            Get
                Return Me._v訂單明細.Entity
            End Get
            Set(value As O2訂單明細)
                Dim previousValue As O2訂單明細 = Me._v訂單明細.Entity
                ' The second condition lets the body run even when both sides are Nothing but the
                ' reference was never touched, so assigning Nothing still marks the reference as
                ' assigned.
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._v訂單明細.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (previousValue IsNot Nothing) Then
                        ' Clears this side before resetting the old parent's back-reference. Any
                        ' re-entry through this setter then finds previousValue already Nothing
                        ' and does not detach twice.
                        Me._v訂單明細.Entity = Nothing
                        previousValue.v備註說明 = Nothing
                    End If

                    Me._v訂單明細.Entity = value
                    If (value IsNot Nothing) Then
                        ' Points the new parent's back-reference at this row so that navigation
                        ' works in both directions before anything is submitted.
                        value.v備註說明 = Me
                        ' Writes the field directly, because the O2序號 setter would now throw with
                        ' the reference assigned. For example, a parent with 序號 = 42 leaves _O2序號
                        ' = 42.
                        Me._O2序號 = value.序號
                    Else
                        ' A detached row carries key 0 until it is reattached or deleted through
                        ' DeleteOnNull.
                        Me._O2序號 = 0
                    End If

                    ' Only "v訂單明細" is announced, and no separate notification is raised for the
                    ' key that changed along with it.
                    Me.SendPropertyChanged("v訂單明細")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Overridable, so a subclass can add behaviour to every setter's pre-change step.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                ' Unlike the changing event, each call gets fresh arguments carrying the property
                ' name.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    ''' <summary>
    ''' Transfer-file record whose key and timestamp come from the database. It links to a customer
    ''' by 客戶代號 and stores its payload as XML in 內容.
    ''' </summary>
    <Table(name:="POrder.OT傳檔")> Public Class OT傳檔
        Implements System.ComponentModel.INotifyPropertyChanged, System.ComponentModel.INotifyPropertyChanging

        Private _序 As Integer
        Private _日期 As Date
        Private _客戶代號 As String
        Private _檔名 As String
        Private _內容 As XElement
        Private _狀態 As Byte
        Private _O1序號 As Nullable(Of Integer)
        Private _備註 As String

        Private _db客戶資料 As EntityRef(Of X11客戶資料) = New EntityRef(Of X11客戶資料)()

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Identity column. The database assigns the value on insert, and AutoSync.OnInsert copies
        ''' it back into _序 after SubmitChanges, so a value set before insert is not used as the
        ''' key.
        ''' </summary>
        <Column(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> Public Property 序 As Integer
            Get
                Return Me._序
            End Get
            Set(value As Integer)
                If (Me._序 <> value) Then
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Marked database-generated, so the database supplies this value rather than the one held
        ''' in the field.
        ''' </summary>
        <Column(Storage:="_日期", DbType:="SmallDateTime NOT NULL", IsDbGenerated:=True)> Public Property 日期 As Date
            Get
                Return Me._日期
            End Get
            Set(value As Date)
                If (Me._日期 <> value) Then
                    Me.SendPropertyChanging()
                    Me._日期 = value
                    Me.SendPropertyChanged("日期")
                End If
            End Set
        End Property
        <Column(Storage:="_客戶代號", DbType:="VarChar(8)")> Public Property 客戶代號 As String
            Get
                Return Me._客戶代號
            End Get
            Set(value As String)
                If (String.Equals(Me._客戶代號, value) = False) Then
                    ' Same guard as on other foreign keys: once v客戶資料 is loaded or assigned,
                    ' change the customer through that property.
                    If Me._db客戶資料.HasLoadedOrAssignedValue Then
                        Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property
        <Column(Storage:="_檔名", DbType:="NVarChar(250)")> Public Property 檔名 As String
            Get
                Return Me._檔名
            End Get
            Set(value As String)
                If (String.Equals(Me._檔名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._檔名 = value
                    Me.SendPropertyChanged("檔名")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Xml column left out of the optimistic-concurrency check, so updates are not rejected on
        ''' the basis of this column's content.
        ''' </summary>
        <Column(Storage:="_內容", DbType:="Xml", UpdateCheck:=UpdateCheck.Never)> Public Property 內容 As XElement
            Get
                Return Me._內容
            End Get
            Set(value As XElement)
                ' Object.Equals on XElement compares references. Assigning a different element
                ' with identical XML still counts as a change.
                If (Object.Equals(Me._內容, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._內容 = value
                    Me.SendPropertyChanged("內容")
                End If
            End Set
        End Property
        <Column(Storage:="_狀態", DbType:="TinyInt NOT NULL")> Public Property 狀態 As Byte
            Get
                Return Me._狀態
            End Get
            Set(value As Byte)
                If (Me._狀態 <> value) Then
                    Me.SendPropertyChanging()
                    Me._狀態 = value
                    Me.SendPropertyChanged("狀態")
                End If
            End Set
        End Property
        <Column(Storage:="_O1序號", DbType:="Int")> Public Property O1序號 As Nullable(Of Integer)
            Get
                Return Me._O1序號
            End Get
            Set(value As Nullable(Of Integer))
                ' Nullable Equals treats two Nothing values as equal, but Nothing and 0 as
                ' different.
                If (Me._O1序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._O1序號 = value
                    Me.SendPropertyChanged("O1序號")
                End If
            End Set
        End Property
        <Column(Storage:="_備註", DbType:="NVarChar(300)")> Public Property 備註 As String
            Get
                Return Me._備註
            End Get
            Set(value As String)
                If (String.Equals(Me._備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Many-to-one link to the customer. The customer side keeps a db傳檔 collection that this
        ''' setter updates.
        ''' </summary>
        <Association(Name:="X11客戶資料_OT傳檔", Storage:="_db客戶資料", ThisKey:="客戶代號", OtherKey:="客戶代號", IsForeignKey:=True)>
        Public Property v客戶資料 As X11客戶資料
            Get
                Return Me._db客戶資料.Entity
            End Get
            Set(value As X11客戶資料)
                Dim previousValue As X11客戶資料 = Me._db客戶資料.Entity
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._db客戶資料.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    If (previousValue IsNot Nothing) Then
                        Me._db客戶資料.Entity = Nothing
                        ' Removes this record from the old customer's collection after clearing
                        ' its own reference, so both ends agree.
                        previousValue.db傳檔.Remove(Me)
                    End If
                    Me._db客戶資料.Entity = value
                    If (value IsNot Nothing) Then
                        ' Adds this record to the new customer's collection and copies the key
                        ' directly, bypassing the 客戶代號 setter that would now throw.
                        value.db傳檔.Add(Me)
                        Me._客戶代號 = value.客戶代號
                    Else
                        ' With no customer attached, the foreign-key field goes back to Nothing,
                        ' matching the nullable VarChar column.
                        Me._客戶代號 = Nothing
                    End If
                    Me.SendPropertyChanged("v客戶資料")
                End If
            End Set
        End Property

        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>用Enum 處理 狀態byte</summary>
        Public Property 狀態E As E1_傳檔狀態
            Get
                ' Passes the stored byte to Vic.Func.EnumParse. The setter writes back through 狀態,
                ' so "狀態" is the property name announced, not "狀態E".
                Return Vic.Func.EnumParse(Of E1_傳檔狀態)(狀態)
            End Get
            Set(value As E1_傳檔狀態)
                狀態 = value
            End Set
        End Property

        ''' <summary>
        ''' Rebuilds a PP合版 from the XML in 內容. It returns Nothing when there is no XML or the root
        ''' element has no children. Each known child is copied only if present, so absent elements
        ''' leave R's defaults untouched.
        ''' </summary>
        Public Function ToPP合版() As PP合版
            If 內容 Is Nothing Then Return Nothing
            Dim R As New PP合版
            With 內容
                If .HasElements = False Then Return Nothing

                If .Element("品名") IsNot Nothing Then R.品名 = .Element("品名")
                If .Element("摘要") IsNot Nothing Then R.摘要 = .Element("摘要")
                If .Element("PP序號") IsNot Nothing Then R.PP序號 = .Element("PP序號")
                If .Element("單雙面") IsNot Nothing Then R.單雙面 = .Element("單雙面")
                If .Element("樣式") IsNot Nothing Then R.樣式 = .Element("樣式")
                If .Element("免運費") IsNot Nothing Then R.免運費 = .Element("免運費")
                ' Converts the element's text to an Integer. For example, <單價>120</單價> gives 120,
                ' and non-numeric text makes the conversion throw.
                If .Element("單價") IsNot Nothing Then R.單價 = CInt(.Element("單價"))
                If .Element("數量") IsNot Nothing Then R.數量 = .Element("數量")
                If .Element("單位") IsNot Nothing Then R.單位 = .Element("單位")
                If .Element("種數") IsNot Nothing Then R.種數 = .Element("種數")
                If .Element("模數") IsNot Nothing Then R.模數 = .Element("模數")
                If .Element("大圖") IsNot Nothing Then R.大圖 = .Element("大圖")
                If .Element("尺寸") IsNot Nothing Then R.尺寸 = .Element("尺寸")

                If .Element("送貨方式") IsNot Nothing Then R.送貨方式 = .Element("送貨方式")
                If .Element("美工") IsNot Nothing Then R.美工 = .Element("美工")
                If .Element("說明") IsNot Nothing Then R.說明 = .Element("說明")
                ' Converts the text to a String first, then applies VB's CBool string rules.
                ' "True" and "False" are accepted, and numeric text such as "1" gives True while
                ' "0" gives False.
                If .Element("補做") IsNot Nothing Then R.補做 = CBool(CStr(.Element("補做")))
                If .Element("Addr") IsNot Nothing Then
                    ' Every X12序 child of Addr is passed to Add送貨地址 in document order. An Addr
                    ' element with no such children adds nothing.
                    For Each m In .Element("Addr").Elements("X12序")
                        R.Add送貨地址(m.Value)
                    Next
                End If

                If .Element("NewAddr") IsNot Nothing Then
                    With .Element("NewAddr")
                        ' Element returns Nothing for any missing child of NewAddr, and that
                        ' Nothing is what is passed to Set送貨地址.
                        R.Set送貨地址(.Element("Name"), .Element("Tel"), .Element("Zip"), .Element("City"), .Element("Addr"))
                    End With
                End If

                ' Each repeated 另計 child produces one Add另計 call. The inner elements are not
                ' checked first, so a missing one is passed as Nothing.
                For Each m In .Elements("另計")
                    R.Add另計(m.Element("項目"), m.Element("對應PB"), m.Element("PB序號"))
                Next
            End With
            Return R
        End Function
    End Class
    ''' <summary>
    ''' Row type for POrder.SS送貨方式 with an identity key and no associations, so no setter here
    ''' carries a foreign-key guard.
    ''' </summary>
    <Table(Name:="POrder.SS送貨方式")> Public Class SS送貨方式
        Implements System.ComponentModel.INotifyPropertyChanged, System.ComponentModel.INotifyPropertyChanging

        Private _序號 As Integer
        Private _名稱 As String
        Private _送貨地點 As Byte
        Private _收款 As Boolean
        Private _單獨打包 As Boolean
        Private _運費到付 As Boolean
        Private _查貨網址 As String
        Private _小貼1 As Nullable(Of Integer)
        Private _小貼2 As Nullable(Of Integer)
        Private _小貼3 As Nullable(Of Integer)
        Private _順序 As Nullable(Of Integer)
        Private _停用 As Boolean

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Identity column filled in by the database on insert and synced back after SubmitChanges.
        ''' </summary>
        <Column(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 序號() As Integer
            Get
                Return Me._序號
            End Get
            Set(ByVal value As Integer)
                ' Comparing with = and then testing for False is the same test as <> for this
                ' Integer.
                If ((Me._序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._序號 = value
                    Me.SendPropertyChanged("序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The column is NOT NULL, so leaving 名稱 as Nothing lets the database reject the row on
        ''' insert or update.
        ''' </summary>
        <Column(Storage:="_名稱", DbType:="NVarChar(20) NOT NULL", CanBeNull:=False)> _
        Public Property 名稱() As String
            Get
                Return Me._名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._名稱 = value
                    Me.SendPropertyChanged("名稱")
                End If
            End Set
        End Property

        <Column(Storage:="_送貨地點", DbType:="TinyInt NOT NULL")> _
        Public Property 送貨地點() As Byte
            Get
                Return Me._送貨地點
            End Get
            Set(ByVal value As Byte)
                If ((Me._送貨地點 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._送貨地點 = value
                    Me.SendPropertyChanged("送貨地點")
                End If
            End Set
        End Property
        ''' <summary>
        ''' A read-only view of 送貨地點 through Vic.Func.EnumParse. Changes go through 送貨地點, which
        ''' announces only "送貨地點", so bindings on 送貨地點E are not told to refresh.
        ''' </summary>
        Public ReadOnly Property 送貨地點E As frm.A1.E1_送貨地點
            Get
                Return Vic.Func.EnumParse(Of frm.A1.E1_送貨地點)(送貨地點)
            End Get
        End Property

        <Column(Storage:="_收款", DbType:="Bit NOT NULL")> _
        Public Property 收款() As Boolean
            Get
                Return Me._收款
            End Get
            Set(ByVal value As Boolean)
                If ((Me._收款 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._收款 = value
                    Me.SendPropertyChanged("收款")
                End If
            End Set
        End Property

        <Column(Storage:="_單獨打包", DbType:="Bit NOT NULL")> _
        Public Property 單獨打包() As Boolean
            Get
                Return Me._單獨打包
            End Get
            Set(ByVal value As Boolean)
                If ((Me._單獨打包 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._單獨打包 = value
                    Me.SendPropertyChanged("單獨打包")
                End If
            End Set
        End Property

        <Column(Storage:="_運費到付", DbType:="Bit NOT NULL")> _
        Public Property 運費到付() As Boolean
            Get
                Return Me._運費到付
            End Get
            Set(ByVal value As Boolean)
                If ((Me._運費到付 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._運費到付 = value
                    Me.SendPropertyChanged("運費到付")
                End If
            End Set
        End Property

        <Column(Storage:="_查貨網址", DbType:="NVarChar(300)")> _
        Public Property 查貨網址() As String
            Get
                Return Me._查貨網址
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._查貨網址, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._查貨網址 = value
                    Me.SendPropertyChanged("查貨網址")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 小貼1, 小貼2 and 小貼3 are nullable ints, so Nothing is a distinct state from 0 both here and
        ''' in the Int column.
        ''' </summary>
        <Column(Storage:="_小貼1", DbType:="Int")> _
        Public Property 小貼1() As Nullable(Of Integer)
            Get
                Return Me._小貼1
            End Get
            Set(ByVal value As Nullable(Of Integer))
                If (Me._小貼1.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._小貼1 = value
                    Me.SendPropertyChanged("小貼1")
                End If
            End Set
        End Property

        <Column(Storage:="_小貼2", DbType:="Int")> _
        Public Property 小貼2() As Nullable(Of Integer)
            Get
                Return Me._小貼2
            End Get
            Set(ByVal value As Nullable(Of Integer))
                If (Me._小貼2.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._小貼2 = value
                    Me.SendPropertyChanged("小貼2")
                End If
            End Set
        End Property

        <Column(Storage:="_小貼3", DbType:="Int")> _
        Public Property 小貼3() As Nullable(Of Integer)
            Get
                Return Me._小貼3
            End Get
            Set(ByVal value As Nullable(Of Integer))
                If (Me._小貼3.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._小貼3 = value
                    Me.SendPropertyChanged("小貼3")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable, so a row may have no value here, distinct from 0.
        ''' </summary>
        <Column(Storage:="_順序", DbType:="Int")> _
        Public Property 順序() As Nullable(Of Integer)
            Get
                Return Me._順序
            End Get
            Set(ByVal value As Nullable(Of Integer))
                If (Me._順序.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._順序 = value
                    Me.SendPropertyChanged("順序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Bit NOT NULL, so this always holds True or False and a new row defaults to False.
        ''' </summary>
        <Column(Storage:="_停用", DbType:="Bit NOT NULL")> _
        Public Property 停用() As Boolean
            Get
                Return Me._停用
            End Get
            Set(ByVal value As Boolean)
                If ((Me._停用 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._停用 = value
                    Me.SendPropertyChanged("停用")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as the other classes: the shared empty-name arguments are raised before any
        ''' field write.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Raised after the write with the property name as passed by the setter, so listeners can
        ''' refresh a single binding.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
