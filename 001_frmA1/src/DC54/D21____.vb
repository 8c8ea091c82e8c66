' Maps one row of table Gra.D21出貨單號 for LINQ to SQL and links it both ways to a parent D23裝箱號碼 and
' to its D22出貨明細 rows. Each column setter follows the same order: it skips an unchanged value,
' raises PropertyChanging, writes the backing field, then raises PropertyChanged with the property
' name. That order lets a tracking DataContext see the old value before it changes. The two
' association properties keep both sides of each relationship in step. The vD23裝箱號碼 setter copies
' the parent's key into 裝箱號碼, and the child set's attach and detach callbacks set or clear each
' child's back reference.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping
Imports System.Data.Linq

Namespace DC54
    ''' <summary>
    ''' The Table attribute binds the class to Gra.D21出貨單號. Each Column attribute below maps a
    ''' property to a column through its Storage field, so LINQ to SQL writes the private fields
    ''' directly when it materializes rows, without running the setters or raising events.
    ''' </summary>
    <Table(Name:="Gra.D21出貨單號")> _
    Public Class D21出貨單號
        Implements INotifyPropertyChanging, INotifyPropertyChanged

        Private _出貨單號 As Integer
        Private _裝箱號碼 As Integer
        Private _出貨日期 As Date
        Private _應收月份 As [String]
        Private _客戶代號 As [String]
        Private _客戶稅別 As Byte
        Private _客戶稅率 As Decimal
        Private _服務業務 As Integer
        Private _結帳方式 As Byte
        Private _發票方式 As Byte
        Private _單據備註 As [String]
        Private _送貨方式 As [String]
        Private _X12序號 As Integer
        Private _發票號碼 As [String]
        ''' <summary>
        ''' _發票日期 is the only nullable value-type field, matching the only nullable non-string
        ''' column. Every other Integer, Byte, Decimal, Date and Boolean column here is NOT NULL.
        ''' </summary>
        Private _發票日期 As Nullable(Of Date)
        Private _早班車 As Boolean
        Private _訂單控制 As Byte
        Private _稅前 As Integer
        Private _稅額 As Integer
        Private _稅後 As Integer
        Private _成本 As Integer
        Private _毛利 As Integer
        Private _筆數 As Integer
        Private _已印出 As Boolean
        Private _已備貨 As Boolean
        Private _已出貨 As Boolean
        Private _已簽回 As Boolean
        Private _已沖銷 As Boolean
        Private _XL2序號 As Integer
        Private _折讓 As Integer
        ''' <summary>
        ''' The set is created with attach and detach callbacks. Adding a D22出貨明細 to it points that
        ''' child back at this object, and removing one clears the child's reference. The set object
        ''' itself is never replaced, only refilled through Assign, so the callbacks stay wired.
        ''' </summary>
        Private _dbD22出貨明細 As EntitySet(Of D22出貨明細) = New EntitySet(Of D22出貨明細)(New Action(Of D22出貨明細)(AddressOf Me.attach_dbD22出貨明細), New Action(Of D22出貨明細)(AddressOf Me.detach_dbD22出貨明細))
        ''' <summary>
        ''' The reference starts empty, and HasLoadedOrAssignedValue stays False until a parent is
        ''' loaded or assigned. Only in that state may the 裝箱號碼 setter change the raw key.
        ''' </summary>
        Private _vD23裝箱號碼 As EntityRef(Of D23裝箱號碼) = New EntityRef(Of D23裝箱號碼)()

        ''' <summary>
        ''' 出貨單號 is an identity key generated by the database. On a new object it holds 0 until an
        ''' insert is submitted; AutoSync.OnInsert then reads the generated value back into _出貨單號.
        ''' </summary>
        <Column(storage:="_出貨單號", AutoSync:=AutoSync.onInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
        Public Property 出貨單號() As Integer
            Get
                Return Me._出貨單號
            End Get
            Set(ByVal value As Integer)
                ' The equality guard keeps a write of the current value from raising either event,
                ' so the object is not reported as changed.
                If ((Me._出貨單號 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._出貨單號 = value
                    Me.SendPropertyChanged("出貨單號")
                End If
            End Set
        End Property

        <Column(storage:="_裝箱號碼", DbType:="Int NOT NULL")> _
        Public Property 裝箱號碼() As Integer
            Get
                Return Me._裝箱號碼
            End Get
            Set(ByVal value As Integer)
                If ((Me._裝箱號碼 = value) = False) Then
                    ' Once the parent reference has been loaded or assigned, the raw key may no
                    ' longer be set directly, because it would then disagree with vD23裝箱號碼. Change
                    ' the parent through vD23裝箱號碼 instead, which updates this key itself.
                    If Me._vD23裝箱號碼.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._裝箱號碼 = value
                    Me.SendPropertyChanged("裝箱號碼")
                End If
            End Set
        End Property

        <Column(storage:="_出貨日期", DbType:="Date NOT NULL")> _
        Public Property 出貨日期() As Date
            Get
                Return Me._出貨日期
            End Get
            Set(ByVal value As Date)
                If (Me._出貨日期 <> value) Then
                    Me.SendPropertyChanging()
                    Me._出貨日期 = value
                    Me.SendPropertyChanged("出貨日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' CanBeNull False declares the column as non-nullable to LINQ to SQL. The setter itself
        ''' does not reject Nothing.
        ''' </summary>
        <Column(storage:="_應收月份", DbType:="Char(4) NOT NULL", CanBeNull:=False)> _
        Public Property 應收月份() As [String]
            Get
                Return Me._應收月份
            End Get
            Set(ByVal value As [String])
                ' The shared String.Equals compares by value and accepts Nothing on either side
                ' without throwing. A change from Nothing to Nothing is therefore skipped.
                If (String.Equals(Me._應收月份, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._應收月份 = value
                    Me.SendPropertyChanged("應收月份")
                End If
            End Set
        End Property

        <Column(storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶代號() As [String]
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._客戶代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property

        <Column(storage:="_客戶稅別", DbType:="TinyInt NOT NULL")> _
        Public Property 客戶稅別() As Byte
            Get
                Return Me._客戶稅別
            End Get
            Set(ByVal value As Byte)
                If ((Me._客戶稅別 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶稅別 = value
                    Me.SendPropertyChanged("客戶稅別")
                End If
            End Set
        End Property

        <Column(storage:="_客戶稅率", DbType:="Decimal(5,2) NOT NULL")> _
        Public Property 客戶稅率() As Decimal
            Get
                Return Me._客戶稅率
            End Get
            Set(ByVal value As Decimal)
                If (Me._客戶稅率 <> value) Then
                    Me.SendPropertyChanging()
                    Me._客戶稅率 = value
                    Me.SendPropertyChanged("客戶稅率")
                End If
            End Set
        End Property

        <Column(storage:="_服務業務", DbType:="Int NOT NULL")> _
        Public Property 服務業務() As Integer
            Get
                Return Me._服務業務
            End Get
            Set(ByVal value As Integer)
                If ((Me._服務業務 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._服務業務 = value
                    Me.SendPropertyChanged("服務業務")
                End If
            End Set
        End Property

        <Column(storage:="_結帳方式", DbType:="TinyInt NOT NULL")> _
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

        <Column(storage:="_發票方式", DbType:="TinyInt NOT NULL")> _
        Public Property 發票方式() As Byte
            Get
                Return Me._發票方式
            End Get
            Set(ByVal value As Byte)
                If ((Me._發票方式 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._發票方式 = value
                    Me.SendPropertyChanged("發票方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' No CanBeNull is given here, unlike the NOT NULL string columns, so both the NVarChar(50)
        ''' column and the property allow Nothing.
        ''' </summary>
        <Column(storage:="_單據備註", DbType:="NVarChar(50)")> _
        Public Property 單據備註() As [String]
            Get
                Return Me._單據備註
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._單據備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._單據備註 = value
                    Me.SendPropertyChanged("單據備註")
                End If
            End Set
        End Property

        <Column(storage:="_送貨方式", DbType:="NVarChar(30) NOT NULL", CanBeNull:=False)> _
        Public Property 送貨方式() As [String]
            Get
                Return Me._送貨方式
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._送貨方式, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._送貨方式 = value
                    Me.SendPropertyChanged("送貨方式")
                End If
            End Set
        End Property

        <Column(storage:="_X12序號", DbType:="Int NOT NULL")> _
        Public Property X12序號() As Integer
            Get
                Return Me._X12序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._X12序號 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._X12序號 = value
                    Me.SendPropertyChanged("X12序號")
                End If
            End Set
        End Property

        <Column(storage:="_發票號碼", DbType:="VarChar(20)")> _
        Public Property 發票號碼() As [String]
            Get
                Return Me._發票號碼
            End Get
            Set(ByVal value As [String])
                If (String.Equals(Me._發票號碼, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._發票號碼 = value
                    Me.SendPropertyChanged("發票號碼")
                End If
            End Set
        End Property

        <Column(storage:="_發票日期", DbType:="Date")> _
        Public Property 發票日期() As Nullable(Of Date)
            Get
                Return Me._發票日期
            End Get
            Set(ByVal value As Nullable(Of Date))
                ' Nullable.Equals treats two empty values as equal and an empty value against a
                ' date as different. Clearing an already empty 發票日期 therefore raises no events.
                If (Me._發票日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._發票日期 = value
                    Me.SendPropertyChanged("發票日期")
                End If
            End Set
        End Property

        <Column(storage:="_早班車", DbType:="Bit NOT NULL")> _
        Public Property 早班車() As Boolean
            Get
                Return Me._早班車
            End Get
            Set(ByVal value As Boolean)
                If ((Me._早班車 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._早班車 = value
                    Me.SendPropertyChanged("早班車")
                End If
            End Set
        End Property

        <Column(storage:="_訂單控制", DbType:="TinyInt NOT NULL")> _
        Public Property 訂單控制() As Byte
            Get
                Return Me._訂單控制
            End Get
            Set(ByVal value As Byte)
                If ((Me._訂單控制 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._訂單控制 = value
                    Me.SendPropertyChanged("訂單控制")
                End If
            End Set
        End Property

        <Column(storage:="_稅前", DbType:="Int NOT NULL")> _
        Public Property 稅前() As Integer
            Get
                Return Me._稅前
            End Get
            Set(ByVal value As Integer)
                If ((Me._稅前 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._稅前 = value
                    Me.SendPropertyChanged("稅前")
                End If
            End Set
        End Property

        <Column(storage:="_稅額", DbType:="Int NOT NULL")> _
        Public Property 稅額() As Integer
            Get
                Return Me._稅額
            End Get
            Set(ByVal value As Integer)
                If ((Me._稅額 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._稅額 = value
                    Me.SendPropertyChanged("稅額")
                End If
            End Set
        End Property

        <Column(storage:="_稅後", DbType:="Int NOT NULL")> _
        Public Property 稅後() As Integer
            Get
                Return Me._稅後
            End Get
            Set(ByVal value As Integer)
                If ((Me._稅後 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._稅後 = value
                    Me.SendPropertyChanged("稅後")
                End If
            End Set
        End Property

        <Column(storage:="_成本", DbType:="Int NOT NULL")> _
        Public Property 成本() As Integer
            Get
                Return Me._成本
            End Get
            Set(ByVal value As Integer)
                If ((Me._成本 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._成本 = value
                    Me.SendPropertyChanged("成本")
                End If
            End Set
        End Property

        <Column(storage:="_毛利", DbType:="Int NOT NULL")> _
        Public Property 毛利() As Integer
            Get
                Return Me._毛利
            End Get
            Set(ByVal value As Integer)
                If ((Me._毛利 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._毛利 = value
                    Me.SendPropertyChanged("毛利")
                End If
            End Set
        End Property

        <Column(storage:="_筆數", DbType:="Int NOT NULL")> _
        Public Property 筆數() As Integer
            Get
                Return Me._筆數
            End Get
            Set(ByVal value As Integer)
                If ((Me._筆數 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._筆數 = value
                    Me.SendPropertyChanged("筆數")
                End If
            End Set
        End Property

        <Column(storage:="_已印出", DbType:="Bit NOT NULL")> _
        Public Property 已印出() As Boolean
            Get
                Return Me._已印出
            End Get
            Set(ByVal value As Boolean)
                If ((Me._已印出 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._已印出 = value
                    Me.SendPropertyChanged("已印出")
                End If
            End Set
        End Property

        <Column(storage:="_已備貨", DbType:="Bit NOT NULL")> _
        Public Property 已備貨() As Boolean
            Get
                Return Me._已備貨
            End Get
            Set(ByVal value As Boolean)
                If ((Me._已備貨 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._已備貨 = value
                    Me.SendPropertyChanged("已備貨")
                End If
            End Set
        End Property

        <Column(storage:="_已出貨", DbType:="Bit NOT NULL")> _
        Public Property 已出貨() As Boolean
            Get
                Return Me._已出貨
            End Get
            Set(ByVal value As Boolean)
                If ((Me._已出貨 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._已出貨 = value
                    Me.SendPropertyChanged("已出貨")
                End If
            End Set
        End Property

        <Column(storage:="_已簽回", DbType:="Bit NOT NULL")> _
        Public Property 已簽回() As Boolean
            Get
                Return Me._已簽回
            End Get
            Set(ByVal value As Boolean)
                If ((Me._已簽回 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._已簽回 = value
                    Me.SendPropertyChanged("已簽回")
                End If
            End Set
        End Property

        <Column(storage:="_已沖銷", DbType:="Bit NOT NULL")> _
        Public Property 已沖銷() As Boolean
            Get
                Return Me._已沖銷
            End Get
            Set(ByVal value As Boolean)
                If ((Me._已沖銷 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._已沖銷 = value
                    Me.SendPropertyChanged("已沖銷")
                End If
            End Set
        End Property

        <Column(storage:="_XL2序號", DbType:="Int NOT NULL")> _
        Public Property XL2序號() As Integer
            Get
                Return Me._XL2序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._XL2序號 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._XL2序號 = value
                    Me.SendPropertyChanged("XL2序號")
                End If
            End Set
        End Property

        <Column(storage:="_折讓", DbType:="Int NOT NULL")> _
        Public Property 折讓() As Integer
            Get
                Return Me._折讓
            End Get
            Set(ByVal value As Integer)
                If ((Me._折讓 = value) = False) Then
                    Me.SendPropertyChanging()
                    Me._折讓 = value
                    Me.SendPropertyChanged("折讓")
                End If
            End Set
        End Property

        ''' <summary>
        ''' ThisKey and OtherKey both name 出貨單號. The set therefore holds the D22出貨明細 rows whose 出貨單號
        ''' equals this row's key. D22出貨明細 declares the same association name from its side.
        ''' </summary>
        <Association(Name:="D21出貨單號_D22出貨明細", Storage:="_dbD22出貨明細", ThisKey:="出貨單號", OtherKey:="出貨單號")> _
        Public Property dbD22出貨明細() As EntitySet(Of D22出貨明細)
            Get
                Return Me._dbD22出貨明細
            End Get
            Set(ByVal value As EntitySet(Of D22出貨明細))
                ' Assign refills the existing set with the given entities rather than replacing
                ' the field. The attach and detach callbacks wired at construction therefore stay
                ' in place.
                Me._dbD22出貨明細.Assign(value)
            End Set
        End Property

        ''' <summary>
        ''' IsForeignKey marks this side as the one holding the key. 裝箱號碼 in this row must match
        ''' 裝箱號碼 of a D23裝箱號碼 row.
        ''' </summary>
        <Association(Name:="D23裝箱號碼_D21出貨單號", Storage:="_vD23裝箱號碼", ThisKey:="裝箱號碼", OtherKey:="裝箱號碼", IsForeignKey:=True)> _
        Public Property vD23裝箱號碼() As D23裝箱號碼
            Get
                Return Me._vD23裝箱號碼.Entity
            End Get
            Set(ByVal value As D23裝箱號碼)
                ' Reading Entity may first load the current parent if it is deferred, so the
                ' comparison below uses the real previous value.
                Dim previousValue As D23裝箱號碼 = Me._vD23裝箱號碼.Entity
                ' The body runs when the parent actually changes, or when nothing has been loaded
                ' or assigned yet. In the second case even assigning Nothing to a fresh object
                ' marks the reference as assigned.
                If ((Object.Equals(previousValue, value) = False) _
                            OrElse (Me._vD23裝箱號碼.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    ' The old parent is unlinked on both sides: this reference is dropped, then
                    ' this object is removed from the old parent's dbD21出貨單號 collection.
                    If (previousValue Is Nothing) = False Then
                        Me._vD23裝箱號碼.Entity = Nothing
                        previousValue.dbD21出貨單號.Remove(Me)
                    End If
                    Me._vD23裝箱號碼.Entity = value
                    If (value Is Nothing) = False Then
                        value.dbD21出貨單號.Add(Me)
                        ' The key is copied into the field directly, because the 裝箱號碼 setter would
                        ' now throw, since the reference was just assigned. For example, a parent
                        ' whose 裝箱號碼 is 7 leaves this row's 裝箱號碼 at 7.
                        Me._裝箱號碼 = value.裝箱號碼
                    Else
                        ' Nothing assigned to an Integer field becomes 0, so clearing the parent
                        ' leaves 裝箱號碼 at 0.
                        Me._裝箱號碼 = Nothing
                    End If
                    ' Only the association name is reported. No PropertyChanged is raised for
                    ' 裝箱號碼, although its field changed too.
                    Me.SendPropertyChanged("vD23裝箱號碼")
                End If
            End Set
        End Property

        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' One shared instance with an empty property name is reused for every PropertyChanging
        ''' event, so listeners are not told which property is about to change.
        ''' </summary>
        Private Shared emptyChangingEventArgs As New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' This is called before every field write. LINQ to SQL change tracking listens for it to
        ''' snapshot the original values, so writing a field before this call would lose the old
        ''' value.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Unlike the changing event, each call builds new arguments carrying the specific property
        ''' name.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' This runs when a child is added to dbD22出貨明細. It notifies that this parent is changing,
        ''' then sets the child's vD21出貨單號, whose setter copies this row's 出貨單號 into the child's
        ''' key.
        ''' </summary>
        Private Sub attach_dbD22出貨明細(ByVal entity As D22出貨明細)
            Me.SendPropertyChanging()
            entity.vD21出貨單號 = Me
        End Sub

        ''' <summary>
        ''' This runs when a child is removed from dbD22出貨明細 and clears the child's parent
        ''' reference. The D22出貨明細 association is marked DeleteOnNull, so a child detached this way
        ''' is deleted when changes are submitted.
        ''' </summary>
        Private Sub detach_dbD22出貨明細(ByVal entity As D22出貨明細)
            Me.SendPropertyChanging()
            entity.vD21出貨單號 = Nothing
        End Sub
    End Class
End Namespace
